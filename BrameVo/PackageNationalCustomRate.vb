''' <summary>
''' Wraps one sequenced custom rate row under a package national rate. Unit, rate and interval write
''' through to the row and stamp LastUpdated and UpdatedBy only when a value changes, and the parent
''' rate is exposed as a wrapper built from the parent row.
''' </summary>
Public Class PackageNationalCustomRate

    Private _Row As LordaNor.CBSDataSet.tblPackageNationalCustomRateRow
    Private _PackageNationalRate As PackageNationalRate
    Private _Sequence As Integer

    Public ReadOnly Property PackageNationalRate() As PackageNationalRate
        Get
            Return _PackageNationalRate
        End Get
    End Property

    ''' <summary>
    ''' Read-only here. The sequence is set when PackageNationalRate adds the row, and it is the
    ''' value that PackageNationalRate's lookup by sequence compares against.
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
    ''' Builds a new PackageNationalRate from the parent rate row, and that constructor in turn
    ''' wraps the parent's location, package, call type, time band and prefix rows.
    ''' </summary>
    Friend Sub New(ByVal aRow As LordaNor.CBSDataSet.tblPackageNationalCustomRateRow)
        _Row = aRow
        _PackageNationalRate = New PackageNationalRate(aRow.tblPackageNationalRateRowParent)
    End Sub

    ''' <summary>
    ''' Throws InvalidCastException unless the item is a DataRowView over this table's row type.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf DirectCast(DataBoundItem, DataRowView).Row Is LordaNor.CBSDataSet.tblPackageNationalCustomRateRow Then
            _Row = DirectCast(DirectCast(DataBoundItem, DataRowView).Row, LordaNor.CBSDataSet.tblPackageNationalCustomRateRow)
            _PackageNationalRate = New PackageNationalRate(_Row.tblPackageNationalRateRowParent)
        Else
            Throw New InvalidCastException
        End If
    End Sub

End Class
