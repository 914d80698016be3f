''' <summary>
''' Wraps one sequenced custom rate row under a package national service rate. Unit, rate and
''' interval pass through to the row, and each setter returns early on an unchanged value and
''' otherwise stamps LastUpdated and UpdatedBy with the current user's name. The parent service rate
''' is built as a wrapper from the row's parent relation when this object is created.
''' </summary>
Public Class PackageNationalServiceCustomRate

    Private _Row As LordaNor.CBSDataSet.tblPackageNationalServiceCustomRateRow
    Private _PackageNationalServiceRate As PackageNationalServiceRate
    Private _Sequence As Integer

    Public ReadOnly Property PackageNationalServiceRate() As PackageNationalServiceRate
        Get
            Return _PackageNationalServiceRate
        End Get
    End Property

    ''' <summary>
    ''' Read from the row on each call and has no setter, so the sequence that identifies this
    ''' custom rate within its parent cannot be changed through this wrapper.
    ''' </summary>
    Public ReadOnly Property Sequence() As Integer
        Get
            Return _Row.Sequence
        End Get
    End Property

    Public Property Unit() As Integer
        Get
            Return _Row.Unit
        End Get
        Set(ByVal Value As Integer)
            If _Row.Unit = Value Then Exit Property
            _Row.Unit = Value
            UpdateAuditData()
        End Set
    End Property

    Public Property Rate() As Decimal
        Get
            Return _Row.Rate
        End Get
        Set(ByVal Value As Decimal)
            If _Row.Rate = Value Then Exit Property
            _Row.Rate = Value
            UpdateAuditData()
        End Set
    End Property

    Public Property Interval() As Integer
        Get
            Return _Row.Interval
        End Get
        Set(ByVal Value As Integer)
            If _Row.Interval = Value Then Exit Property
            _Row.Interval = Value
            UpdateAuditData()
        End Set
    End Property

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = Globals.CurrentUser.Username
    End Sub

    ''' <summary>
    ''' Creates a new PackageNationalServiceRate from the parent service rate row, so each custom
    ''' rate holds its own parent object even when several share one parent row.
    ''' </summary>
    Friend Sub New(ByVal aRow As LordaNor.CBSDataSet.tblPackageNationalServiceCustomRateRow)
        _Row = aRow
        _PackageNationalServiceRate = New PackageNationalServiceRate(aRow.tblPackageNationalServiceRateRowParent)
    End Sub

    ''' <summary>
    ''' Accepts only a DataRowView over this table's row type, as handed out by a bound view; any
    ''' other item throws InvalidCastException before any field is set.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf DirectCast(DataBoundItem, DataRowView).Row Is LordaNor.CBSDataSet.tblPackageNationalServiceCustomRateRow Then
            _Row = DirectCast(DirectCast(DataBoundItem, DataRowView).Row, LordaNor.CBSDataSet.tblPackageNationalServiceCustomRateRow)
            _PackageNationalServiceRate = New PackageNationalServiceRate(_Row.tblPackageNationalServiceRateRowParent)
        Else
            Throw New InvalidCastException
        End If
    End Sub

End Class
