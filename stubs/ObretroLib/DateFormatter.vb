' Stand-in for the maker's ObretroLib library, which is not available: DateFormatter, which reads
' the date, time and duration text of the call records in a UNB file (BrameVo's
' ZALDEZOSystem.ImportUNB).
Imports System.Globalization

''' <summary>Parses fixed date and time layouts; text that does not fit throws FormatException.</summary>
Public NotInheritable Class DateFormatter

    ' Day/month/two-digit year then 24-hour time. One-digit day, month or hour is accepted, and
    ' the date parts may be separated by / - or .
    Private Shared ReadOnly DateTimeFormats() As String = BuildDateTimeFormats()

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Reads "dd/MM/yy HH:mm:ss" (e.g. "25/12/09 14:05:30") as a Date. A two-digit year is taken
    ''' as 1930-2029.
    ''' </summary>
    Public Shared Function ConvertDateTimeStringDD_MM_YY_H24_mm_SSToDate(ByVal Text As String) As Date
        If Text Is Nothing Then Throw New ArgumentNullException("Text")
        Dim result As Date
        If Not Date.TryParseExact(Text.Trim, DateTimeFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, result) Then
            Throw New FormatException("""" & Text & """ is not a date and time of the form dd/MM/yy HH:mm:ss.")
        End If
        Return result
    End Function

    ''' <summary>
    ''' Reads a duration "HH:mm:ss" (e.g. "01:02:03") as a number of seconds (3723). Minutes and
    ''' seconds must be 0-59; the hours may be any number of digits.
    ''' </summary>
    Public Shared Function ConvertTimeStringH24_mm_SSToSec(ByVal Text As String) As Integer
        If Text Is Nothing Then Throw New ArgumentNullException("Text")
        Dim parts() As String = Text.Trim.Split(":"c)
        If parts.Length <> 3 Then Throw New FormatException("""" & Text & """ is not a time of the form HH:mm:ss.")
        Dim hours As Integer = ReadPart(parts(0), Text, (Integer.MaxValue - 3599) \ 3600)
        Dim minutes As Integer = ReadPart(parts(1), Text, 59)
        Dim seconds As Integer = ReadPart(parts(2), Text, 59)
        Return hours * 3600 + minutes * 60 + seconds
    End Function

    Private Shared Function ReadPart(ByVal Part As String, ByVal Text As String, ByVal Max As Integer) As Integer
        Dim value As Integer
        If Part.Length = 0 OrElse Part.Length > 9 Then Throw New FormatException("""" & Text & """ is not a time of the form HH:mm:ss.")
        For Each c As Char In Part
            If c < "0"c OrElse c > "9"c Then Throw New FormatException("""" & Text & """ is not a time of the form HH:mm:ss.")
        Next
        value = Integer.Parse(Part, NumberStyles.None, CultureInfo.InvariantCulture)
        If value > Max Then Throw New FormatException("""" & Text & """ is not a time of the form HH:mm:ss: " & Part & " is out of range.")
        Return value
    End Function

    Private Shared Function BuildDateTimeFormats() As String()
        Dim formats As New List(Of String)
        For Each separator As String In New String() {"/", "-", "."}
            ' d, M and H read one or two digits.
            formats.Add("d'" & separator & "'M'" & separator & "'yy H:mm:ss")
        Next
        Return formats.ToArray
    End Function

End Class
