' Stand-in for the maker's ObretroLib library, which is not available: the file handling shared
' by Logger.LogWriter and Logger.WinLogWriter (where the log files go and how an entry is written).
Imports System.IO
Imports System.Text

Namespace Logger

    ''' <summary>
    ''' Writes log entries to dated files in one folder under the user's local application data.
    ''' A failure to write is reported to Trace and never thrown, because the callers log from
    ''' inside their own error handling.
    ''' </summary>
    Friend NotInheritable Class LogFile

        Private Const FileExtension As String = ".log"
        Private Shared ReadOnly WriteLock As New Object

        Private ReadOnly _Directory As String
        Private ReadOnly _AppName As String

        ''' <param name="LogDirectory">A folder relative to the local application data folder;
        ''' both \ and / separate its parts. A rooted path is used as it is.</param>
        ''' <param name="AppName">Starts the name of every log file of this writer.</param>
        Public Sub New(ByVal LogDirectory As String, ByVal AppName As String)
            If String.IsNullOrEmpty(AppName) Then Throw New ArgumentException("An application name is required.", "AppName")
            If AppName.IndexOfAny(Path.GetInvalidFileNameChars) >= 0 Then
                Throw New ArgumentException("The application name """ & AppName & """ cannot start a file name.", "AppName")
            End If
            _Directory = ResolveDirectory(LogDirectory)
            _AppName = AppName
        End Sub

        ''' <summary>The file written today: AppName_yyyyMMdd.log.</summary>
        Public ReadOnly Property CurrentFile() As String
            Get
                Return Path.Combine(_Directory, _AppName & "_" & Date.Now.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & FileExtension)
            End Get
        End Property

        Public Sub Write(ByVal Level As String, ByVal Text As String)
            Dim entry As String = Date.Now.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) _
                & " [" & Level & "] " & If(Text, String.Empty) & Environment.NewLine
            Try
                SyncLock WriteLock
                    IO.Directory.CreateDirectory(_Directory)
                    Using stream As New FileStream(CurrentFile, FileMode.Append, FileAccess.Write, FileShare.ReadWrite)
                        Dim bytes() As Byte = Encoding.UTF8.GetBytes(entry)
                        stream.Write(bytes, 0, bytes.Length)
                    End Using
                End SyncLock
            Catch ex As IOException
                Trace.WriteLine("Could not write the log " & CurrentFile & ": " & ex.Message & Environment.NewLine & entry)
            Catch ex As UnauthorizedAccessException
                Trace.WriteLine("Could not write the log " & CurrentFile & ": " & ex.Message & Environment.NewLine & entry)
            End Try
        End Sub

        ''' <summary>
        ''' Deletes this writer's log files last written more than Hours hours ago. Returns how many
        ''' were deleted. A file that cannot be deleted (in use, no right) is left.
        ''' </summary>
        Public Function DeleteOlderThan(ByVal Hours As Double) As Integer
            If Hours < 0 Then Throw New ArgumentOutOfRangeException("Hours", Hours, "The age must not be negative.")
            If Not IO.Directory.Exists(_Directory) Then Return 0
            Dim limit As Date = Date.Now.AddHours(-Hours)
            Dim deleted As Integer = 0
            For Each file As String In IO.Directory.GetFiles(_Directory, _AppName & "_*" & FileExtension)
                Try
                    If IO.File.GetLastWriteTime(file) < limit Then
                        IO.File.Delete(file)
                        deleted += 1
                    End If
                Catch ex As IOException
                    Trace.WriteLine("Could not delete the old log " & file & ": " & ex.Message)
                Catch ex As UnauthorizedAccessException
                    Trace.WriteLine("Could not delete the old log " & file & ": " & ex.Message)
                End Try
            Next
            Return deleted
        End Function

        Private Shared Function ResolveDirectory(ByVal LogDirectory As String) As String
            Dim baseDir As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
            If String.IsNullOrEmpty(baseDir) Then baseDir = Path.GetTempPath
            If String.IsNullOrEmpty(LogDirectory) Then Return baseDir
            ' The callers give Windows paths such as "O.T.I.I.S\CBS\LOG"; split on both separators
            ' so the same folders are made where / is the separator.
            If Path.IsPathRooted(LogDirectory) Then Return LogDirectory
            Dim parts() As String = LogDirectory.Split(New Char() {"\"c, "/"c}, StringSplitOptions.RemoveEmptyEntries)
            Return Path.Combine(baseDir, String.Join(Path.DirectorySeparatorChar.ToString, parts))
        End Function

    End Class

End Namespace
