''' <summary>
''' Program entry point: runs StartCBSClient on a single-threaded apartment thread.
''' </summary>
Module StartUp

    <STAThread()> _
    Public Sub Main()
        StartCBSClient()
    End Sub
End Module
