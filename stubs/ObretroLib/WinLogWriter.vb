' Stand-in for the maker's ObretroLib library, which is not available: Logger.WinLogWriter, the
' Windows client's own log, made by IxreRa's Globals with its log folder and application name.
Namespace Logger

    ''' <summary>
    ''' Writes an application's log files AppName_yyyyMMdd.log into LogDirectory under the user's
    ''' local application data (for IxreRa: O.T.I.I.S\CBS\LOG).
    ''' </summary>
    Public Class WinLogWriter

        Private ReadOnly _File As LogFile

        ''' <param name="LogDirectory">Folder under the local application data; \ or / separate
        ''' its parts.</param>
        ''' <param name="AppName">Starts the name of each log file.</param>
        Public Sub New(ByVal LogDirectory As String, ByVal AppName As String)
            _File = New LogFile(LogDirectory, AppName)
        End Sub

        ''' <summary>Deletes this application's log files last written more than Hours hours ago.</summary>
        Public Sub CleanUpLogDirectory(ByVal Hours As Integer)
            _File.DeleteOlderThan(Hours)
        End Sub

        ''' <summary>Appends Text, with the time, to today's log file. Never throws.</summary>
        Public Sub ErrLog(ByVal Text As String)
            _File.Write("ERROR", Text)
        End Sub

    End Class

End Namespace
