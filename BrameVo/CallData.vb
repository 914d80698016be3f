' Wraps one raw call record row and exposes its columns as read-write properties that write
' straight through to the row. A second constructor stamps location and period codes onto the row
' as it is wrapped. The Row property hands the underlying row to code in the same assembly.
Imports LordaNor

Public Class CallData
    Private _Row As CBSCallDataSet.tblCallDataRow

    Friend Sub New(ByVal aRow As CBSCallDataSet.tblCallDataRow)
        _Row = aRow
    End Sub

    ''' <summary>
    ''' Overwrites the row's LocationCode and PeriodCode at construction, so the wrapped row always
    ''' carries the codes passed in.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSCallDataSet.tblCallDataRow, ByVal LocationCode As String, ByVal PeriodCode As String)
        _Row = aRow
        _Row.LocationCode = LocationCode
        _Row.PeriodCode = PeriodCode
    End Sub

    ''' <summary>
    ''' Gives code in the same assembly the underlying row so it can be added to or removed from its
    ''' table.
    ''' </summary>
    Friend ReadOnly Property Row() As CBSCallDataSet.tblCallDataRow
        Get
            Return _Row
        End Get
    End Property

    Public Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
        Set(ByVal Value As String)
            _Row.LocationCode = Value
        End Set
    End Property

    Public Property PeriodCode() As String
        Get
            Return _Row.PeriodCode
        End Get
        Set(ByVal Value As String)
            _Row.PeriodCode = Value
        End Set
    End Property

    Public Property Extension() As String
        Get
            Return _Row.Extension
        End Get
        Set(ByVal Value As String)
            _Row.Extension = Value
        End Set
    End Property

    Public Property DateTimeOrigination() As Date
        Get
            Return _Row.DateTimeOrigination
        End Get
        Set(ByVal Value As Date)
            _Row.DateTimeOrigination = Value
        End Set
    End Property

    Public Property Duration() As Integer
        Get
            Return _Row.Duration
        End Get
        Set(ByVal Value As Integer)
            _Row.Duration = Value
        End Set
    End Property

    Public Property NumberDialed() As String
        Get
            Return _Row.NumberDialed
        End Get
        Set(ByVal Value As String)
            _Row.NumberDialed = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns an empty string rather than throwing when the column is DBNull. Setting an empty
    ''' string stores an empty value, not DBNull.
    ''' </summary>
    Public Property AccountCode() As String
        Get
            If _Row.IsAccountCodeNull Then
                Return String.Empty
            Else
                Return _Row.AccountCode
            End If
        End Get
        Set(ByVal Value As String)
            _Row.AccountCode = Value
        End Set
    End Property

    Public Property pkid() As System.Guid
        Get
            Return _Row.pkid
        End Get
        Set(ByVal Value As System.Guid)
            _Row.pkid = Value
        End Set
    End Property

    Public Property CallDataTypeID() As Integer
        Get
            Return _Row.CallDataTypeID
        End Get
        Set(ByVal Value As Integer)
            _Row.CallDataTypeID = Value
        End Set
    End Property

    ''' <summary>
    ''' Read through the parent type row, so it requires the record to have a matching call data
    ''' type.
    ''' </summary>
    Public ReadOnly Property CallDataTypeName() As String
        Get
            Return _Row.tblCallDataTypeRow.Description
        End Get
    End Property

    Public Property isBillable() As Boolean
        Get
            Return _Row.isBillable
        End Get
        Set(ByVal Value As Boolean)
            _Row.isBillable = Value
        End Set
    End Property

End Class
