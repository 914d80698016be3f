' Wraps a digit-translation row that pairs a DigitFrom string with a DigitTo string for a
' location, and writes edits straight into the row. Unlike the rate wrappers, its setters never
' touch LastUpdated or UpdatedBy; they only skip the write when the value is unchanged.
Imports LordaNor
Public Class DigitTranslation
    Private _Row As CBSDataSet.tblDigitTranslationRow

    Private _Location As Location
    ''' <summary>
    ''' Private, so the location built in the constructor is reachable only inside this class.
    ''' </summary>
    Private ReadOnly Property Location() As Location
        Get
            Return _Location
        End Get
    End Property

    Public Property DigitFrom() As String
        Get
            Return _Row.DigitFrom
        End Get
        Set(ByVal Value As String)
            ' String comparison with <> skips the write when the text is unchanged.
            If _Row.DigitFrom <> Value Then
                _Row.DigitFrom = Value
            End If
        End Set
    End Property

    Public Property DigitTo() As String
        Get
            Return _Row.DigitTo
        End Get
        Set(ByVal Value As String)
            If _Row.DigitTo <> Value Then
                _Row.DigitTo = Value
            End If
        End Set
    End Property

    Friend Property IsActive() As Boolean
        Get
            Return _Row.IsActive
        End Get
        Set(ByVal Value As Boolean)
            If _Row.IsActive <> Value Then
                _Row.IsActive = Value
            End If
        End Set
    End Property

    Friend Sub New(ByVal aRow As CBSDataSet.tblDigitTranslationRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
    End Sub
    ''' <summary>
    ''' Binding constructor: anything other than a DataRowView, including Nothing or a view over
    ''' another table's row, raises InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblDigitTranslationRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblDigitTranslationRow)
            _Location = New Location(_Row.view_CYRETRAStblLocationRow)
        Else
            Throw New InvalidCastException()
        End If
    End Sub

End Class
