' Stand-in for the maker's ObretroLib library, which is not available: Logger.LogWriter, the
' shared error log that LordaNor's ZALDEZODB and IxreRa's Globals write to.
Namespace Logger

    ''' <summary>
    ''' One error log for the whole process: files ObretroLib/LOG/&lt;program&gt;_yyyyMMdd.log under
    ''' the user's local application data, &lt;program&gt; being the name of the running program.
    ''' </summary>
    Public NotInheritable Class LogWriter

        Private Const LogDirectory As String = "ObretroLib\LOG"
        Private Shared _File As LogFile
        Private Shared ReadOnly CreateLock As New Object

        Private Sub New()
        End Sub

        ''' <summary>Appends Text, with the time, to today's error log. Never throws.</summary>
        Public Shared Sub ErrLog(ByVal Text As String)
            File.Write("ERROR", Text)
        End Sub

        Private Shared ReadOnly Property File() As LogFile
            Get
                SyncLock CreateLock
                    If _File Is Nothing Then _File = New LogFile(LogDirectory, ProgramName())
                    Return _File
                End SyncLock
            End Get
        End Property

        Private Shared Function ProgramName() As String
            Dim entry As Reflection.Assembly = Reflection.Assembly.GetEntryAssembly
            Dim name As String = Nothing
            If entry IsNot Nothing Then name = entry.GetName.Name
            If String.IsNullOrEmpty(name) Then name = AppDomain.CurrentDomain.FriendlyName
            For Each c As Char In IO.Path.GetInvalidFileNameChars
                name = name.Replace(c, "_"c)
            Next
            If String.IsNullOrEmpty(name) Then name = "ObretroLib"
            Return name
        End Function

    End Class

End Namespace
