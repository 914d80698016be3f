' Stand-in for the maker's ObretroLib library, which is not available: Utils.SystemDiagnostic, the
' checks of the operating system, memory, disk space and screen that IxreRa's login form runs.
Imports System.Globalization
Imports System.IO
Imports System.Windows.Forms

Namespace Utils

    ''' <summary>
    ''' Reads the machine's operating system, physical memory, free disk space and screen size.
    ''' Each Check… returns a line describing what it found, or throws InvalidOperationException
    ''' when the machine is below the minimum asked for.
    ''' </summary>
    Public Class SystemDiagnostic

        Private _OsName As String

        ''' <summary>
        ''' The operating system's name. On Windows the real name (e.g. "Microsoft Windows XP
        ''' Professional"). Under Mono, which stands in for the Windows the client was made for, a
        ''' Windows XP name that also says it runs on Mono and on which system, e.g.
        ''' "Microsoft Windows XP (Mono 6.8.0.105 on Unix 6.1.0.0)".
        ''' </summary>
        Public ReadOnly Property OsName() As String
            Get
                If _OsName Is Nothing Then _OsName = ReadOsName()
                Return _OsName
            End Get
        End Property

        ''' <summary>Checks that the primary screen is at least Width x Height pixels.</summary>
        Public Function CheckResolution(ByVal Width As Integer, ByVal Height As Integer) As String
            Dim screen As Screen = System.Windows.Forms.Screen.PrimaryScreen
            If screen Is Nothing Then Throw New InvalidOperationException("No screen was found.")
            Dim size As Drawing.Size = screen.Bounds.Size
            Dim found As String = size.Width & " x " & size.Height
            If size.Width < Width OrElse size.Height < Height Then
                Throw New InvalidOperationException("The screen resolution " & found & " is below the minimum of " _
                    & Width & " x " & Height & ". Please increase the screen resolution.")
            End If
            Return "Resolution: " & found & " (minimum " & Width & " x " & Height & ")"
        End Function

        ''' <summary>Checks that the machine has at least RequiredMB megabytes of physical memory.</summary>
        Public Function CheckMemory(ByVal RequiredMB As Decimal) As String
            Dim totalMB As Decimal = Decimal.Floor(CDec(TotalPhysicalMemoryBytes()) / (1024D * 1024D))
            If totalMB < RequiredMB Then
                Throw New InvalidOperationException("The total memory of " & Megabytes(totalMB) & " is below the minimum of " _
                    & Megabytes(RequiredMB) & ".")
            End If
            Return "Total Memory: " & Megabytes(totalMB) & " (minimum " & Megabytes(RequiredMB) & ")"
        End Function

        ''' <summary>
        ''' Checks that the drive the program runs from has at least RequiredMB megabytes free for
        ''' the current user.
        ''' </summary>
        Public Function CheckFreeDiskSpace(ByVal RequiredMB As Decimal) As String
            Dim programFolder As String = AppDomain.CurrentDomain.BaseDirectory
            Dim drive As DriveInfo = DriveOf(programFolder)
            Dim freeMB As Decimal = Decimal.Floor(CDec(drive.AvailableFreeSpace) / (1024D * 1024D))
            If freeMB < RequiredMB Then
                Throw New InvalidOperationException("The free disk space of " & Megabytes(freeMB) & " on " & drive.Name _
                    & " is below the minimum of " & Megabytes(RequiredMB) & ".")
            End If
            Return "Free Disk Space: " & Megabytes(freeMB) & " on " & drive.Name & " (minimum " & Megabytes(RequiredMB) & ")"
        End Function

        Private Shared Function Megabytes(ByVal Value As Decimal) As String
            Return Value.ToString("#,##0.##", CultureInfo.InvariantCulture) & " MB"
        End Function

        Private Shared ReadOnly Property IsMono() As Boolean
            Get
                Return Type.GetType("Mono.Runtime") IsNot Nothing
            End Get
        End Property

        Private Shared ReadOnly Property IsWindows() As Boolean
            Get
                Return Environment.OSVersion.Platform = PlatformID.Win32NT OrElse _
                       Environment.OSVersion.Platform = PlatformID.Win32Windows
            End Get
        End Property

        Private Shared Function ReadOsName() As String
            If IsMono Then
                Return "Microsoft Windows XP (Mono " & MonoVersion() & " on " & Environment.OSVersion.ToString & ")"
            End If
            Try
                ' Asks Windows (WMI) for the full product name; falls back to the platform name.
                Dim name As String = New Microsoft.VisualBasic.Devices.ComputerInfo().OSFullName
                If Not String.IsNullOrEmpty(name) Then Return name.Trim
            Catch ex As Exception
                ' WMI unavailable or refused: the platform name below still names the system.
            End Try
            Return Environment.OSVersion.ToString
        End Function

        ''' <summary>The version Mono reports, e.g. "6.8.0.105".</summary>
        Private Shared Function MonoVersion() As String
            Dim runtime As Type = Type.GetType("Mono.Runtime")
            Dim displayName As Reflection.MethodInfo = runtime.GetMethod("GetDisplayName", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
            If displayName IsNot Nothing Then
                Dim text As String = TryCast(displayName.Invoke(Nothing, Nothing), String)
                If Not String.IsNullOrEmpty(text) Then
                    ' "6.8.0.105 (Debian 6.8.0.105+dfsg-3.3 ...)": the first word is the version.
                    Return text.Trim.Split(" "c)(0)
                End If
            End If
            Return Environment.Version.ToString
        End Function

        ''' <summary>Total physical memory: /proc/meminfo where there is one, else Windows' figure.</summary>
        Private Shared Function TotalPhysicalMemoryBytes() As ULong
            Const MemInfo As String = "/proc/meminfo"
            If Not IsWindows AndAlso File.Exists(MemInfo) Then
                For Each line As String In File.ReadAllLines(MemInfo)
                    ' MemTotal:       16303424 kB
                    If line.StartsWith("MemTotal:", StringComparison.Ordinal) Then
                        Dim fields() As String = line.Substring("MemTotal:".Length).Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                        Dim kiloBytes As ULong
                        If fields.Length >= 1 AndAlso ULong.TryParse(fields(0), NumberStyles.None, CultureInfo.InvariantCulture, kiloBytes) Then
                            Return kiloBytes * 1024UL
                        End If
                    End If
                Next
                Throw New InvalidOperationException("The total memory could not be read from " & MemInfo & ".")
            End If
            If Not IsWindows Then Throw New PlatformNotSupportedException("The total memory of this system cannot be read.")
            Return New Microsoft.VisualBasic.Devices.ComputerInfo().TotalPhysicalMemory
        End Function

        ''' <summary>The drive (mount point) holding Folder: the one whose root is the longest prefix of it.</summary>
        Private Shared Function DriveOf(ByVal Folder As String) As DriveInfo
            Dim fullPath As String = Path.GetFullPath(Folder)
            Dim comparison As StringComparison = If(IsWindows, StringComparison.OrdinalIgnoreCase, StringComparison.Ordinal)
            Dim best As DriveInfo = Nothing
            For Each drive As DriveInfo In DriveInfo.GetDrives
                Dim root As String
                Try
                    If Not drive.IsReady Then Continue For
                    root = drive.RootDirectory.FullName
                Catch ex As IOException
                    Continue For
                Catch ex As UnauthorizedAccessException
                    Continue For
                End Try
                If IsUnder(fullPath, root, comparison) AndAlso _
                   (best Is Nothing OrElse root.Length > best.RootDirectory.FullName.Length) Then
                    best = drive
                End If
            Next
            If best Is Nothing Then Throw New InvalidOperationException("No drive was found for " & fullPath & ".")
            Return best
        End Function

        Private Shared Function IsUnder(ByVal FullPath As String, ByVal Root As String, ByVal Comparison As StringComparison) As Boolean
            Dim trimmedRoot As String = Root.TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar)
            If trimmedRoot.Length = 0 Then Return FullPath.StartsWith(Root, Comparison) ' "/"
            If Not FullPath.StartsWith(trimmedRoot, Comparison) Then Return False
            Return FullPath.Length = trimmedRoot.Length OrElse _
                   FullPath(trimmedRoot.Length) = Path.DirectorySeparatorChar OrElse _
                   FullPath(trimmedRoot.Length) = Path.AltDirectorySeparatorChar
        End Function

    End Class

End Namespace
