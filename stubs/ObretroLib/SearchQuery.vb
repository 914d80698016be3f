' Stand-in for the maker's ObretroLib library, which is not available: SearchQuery, which BrameVo's
' *View classes use to build the RowFilter expression of a DataView.
Imports System.Globalization
Imports System.Text

''' <summary>
''' Collects conditions on the columns of a DataView and joins them with AND into a RowFilter
''' expression. With no condition GetString is a filter that keeps every row.
''' </summary>
Public Class SearchQuery

    Private ReadOnly _Conditions As New List(Of String)

    ''' <summary>
    ''' Adds "Field = Value". Text is quoted (a ' doubled); numbers and booleans are written as
    ''' such, invariant (an enum member by its number); a date as #...#, a Guid through Convert;
    ''' Nothing or DBNull as IS NULL.
    ''' </summary>
    Public Sub addEqual(ByVal Field As String, ByVal Value As Object)
        If Value Is Nothing OrElse TypeOf Value Is DBNull Then
            _Conditions.Add(ColumnName(Field) & " IS NULL")
        Else
            _Conditions.Add(ColumnName(Field) & " = " & Literal(Value))
        End If
    End Sub

    ''' <summary>
    ''' Adds a condition that Field contains Text: LIKE '%Text%', with the LIKE wildcards * and %
    ''' and the brackets in Text matched as themselves. The column is compared as text, so a
    ''' number column can be searched too.
    ''' </summary>
    Public Sub addLike(ByVal Field As String, ByVal Text As String)
        _Conditions.Add("Convert(" & ColumnName(Field) & ", 'System.String') LIKE '%" & EscapeLike(If(Text, String.Empty)) & "%'")
    End Sub

    ''' <summary>
    ''' The conditions joined with AND, or "True" when none was added. The *View classes override
    ''' RowFilter to return the user's search text, and DataView's setter compares a new filter with
    ''' that text, so "" would be taken as no change and leave the last filter in place.
    ''' </summary>
    Public Function GetString() As String
        If _Conditions.Count = 0 Then Return "True"
        Return String.Join(" AND ", _Conditions.ToArray)
    End Function

    ''' <summary>The column name in brackets, with ] and \ escaped as the expression syntax asks.</summary>
    Private Shared Function ColumnName(ByVal Field As String) As String
        If String.IsNullOrEmpty(Field) OrElse Field.Trim.Length = 0 Then
            Throw New ArgumentException("A column name is required.", "Field")
        End If
        Return "[" & Field.Replace("\", "\\").Replace("]", "\]") & "]"
    End Function

    Private Shared Function Quote(ByVal Text As String) As String
        Return "'" & Text.Replace("'", "''") & "'"
    End Function

    Private Shared Function Literal(ByVal Value As Object) As String
        ' An enum member is compared by its number (its name would be ToString's text).
        If TypeOf Value Is [Enum] Then Return Convert.ToInt64(Value, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)
        Select Case Type.GetTypeCode(Value.GetType)
            Case TypeCode.String, TypeCode.Char
                Return Quote(Value.ToString)
            Case TypeCode.Boolean
                Return If(CBool(Value), "True", "False")
            Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, _
                 TypeCode.UInt32, TypeCode.Int64, TypeCode.UInt64, TypeCode.Decimal
                Return Convert.ToString(Value, CultureInfo.InvariantCulture)
            Case TypeCode.Single, TypeCode.Double
                Return Convert.ToDouble(Value).ToString("R", CultureInfo.InvariantCulture)
            Case TypeCode.DateTime
                Return "#" & CDate(Value).ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "#"
        End Select
        If TypeOf Value Is Guid Then Return "Convert(" & Quote(Value.ToString) & ", 'System.Guid')"
        Return Quote(Convert.ToString(Value, CultureInfo.InvariantCulture))
    End Function

    ''' <summary>Text for inside '%...%': ' doubled, and [ ] * % each put in brackets.</summary>
    Private Shared Function EscapeLike(ByVal Text As String) As String
        Dim sb As New StringBuilder(Text.Length + 8)
        For Each c As Char In Text
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("["c).Append(c).Append("]"c)
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString
    End Function

End Class
