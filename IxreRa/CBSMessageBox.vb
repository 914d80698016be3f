''' <summary>
''' Wraps MessageBox.Show so every dialog shown through it gets a caption of the form "C.B.S - title
''' -", passing the buttons, icon and default button through unchanged.
''' </summary>
Friend Module CBSMessageBox
    Public Function Show(ByVal msg As String, ByVal title As String,
          Optional ByVal button As MessageBoxButtons = MessageBoxButtons.OK,
          Optional ByVal Icon As MessageBoxIcon = MessageBoxIcon.None, _
          Optional ByVal DefaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult

        Return MessageBox.Show(msg, "C.B.S - " & title & " -", button, Icon, DefaultButton)

    End Function
End Module
