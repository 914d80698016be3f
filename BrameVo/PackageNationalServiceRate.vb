' Wraps one tblPackageNationalServiceRateRow, which carries rate, unit, connection fee and an
' optional cap for a package, location, national service, time band type and prefix, and manages
' the custom rates tied to it. Both constructors build wrappers for the five parent rows once.
' Setters write only on change and then stamp the audit columns. Custom rates are read either as a
' read-only DataView over the shared tblPackageNationalServiceCustomRate table, filtered by the
' five key values, or as wrappers over the row's related child rows.
' AddPackageNationalServiceCustomRate updates an existing sequence or appends a new row to the
' shared table.
Imports LordaNor
Public Class PackageNationalServiceRate
    Private _Row As CBSDataSet.tblPackageNationalServiceRateRow
    Private _Location As Location
    Private _Package As Package
    Private _NationalService As NationalService
    Private _TimeBandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix

#Region " Properties Of the Package Site Rate"
    ReadOnly Property Location() As Location
        Get
            Return _Location
        End Get
    End Property
    ReadOnly Property Package() As Package
        Get
            Return _Package
        End Get
    End Property
    ReadOnly Property NationalService() As NationalService
        Get
            Return _NationalService
        End Get
    End Property
    ReadOnly Property TimeBandType() As TimeBandType
        Get
            Return _TimeBandType
        End Get
    End Property
    ReadOnly Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
    End Property
    ''' <summary>
    ''' A null cap reads as 0, so callers that must tell "no cap" from a zero cap need
    ''' IsCapAmountNull. The setter also writes when the column is null, even if Value is the 0 the
    ''' getter reports. OrElse keeps CapAmount from being read while it is null, which a typed row
    ''' rejects with an exception.
    ''' </summary>
    Property CapAmount() As Decimal
        Get
            If Not _Row.IsCapAmountNull Then
                Return _Row.CapAmount
            Else
                Return 0
            End If
        End Get
        Set(ByVal Value As Decimal)
            If _Row.IsCapAmountNull OrElse _Row.CapAmount <> Value Then
                _Row.CapAmount = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    Function IsCapAmountNull() As Boolean
        Return _Row.IsCapAmountNull
    End Function
    ''' <summary>
    ''' Clears the cap on the row directly without calling UpdateAuditData, so LastUpdated and
    ''' UpdatedBy are not changed by this call.
    ''' </summary>
    Sub SetCapAmountNull()
        _Row.SetCapAmountNull()
    End Sub
    Property Unit() As Integer
        Get
            Return _Row.Unit
        End Get
        Set(ByVal Value As Integer)
            If _Row.Unit <> Value Then
                _Row.Unit = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    Property Rate() As Decimal
        Get
            Return _Row.Rate
        End Get
        Set(ByVal Value As Decimal)
            If _Row.Rate <> Value Then
                _Row.Rate = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    Property ConnectionFee() As Decimal
        Get
            Return _Row.ConnectionFee
        End Get
        Set(ByVal Value As Decimal)
            If _Row.ConnectionFee <> Value Then
                _Row.ConnectionFee = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Visible only inside the assembly. It follows the same write-on-change and audit rule as the
    ''' public setters.
    ''' </summary>
    Friend Property IsActive() As Boolean
        Get
            Return _Row.IsActive
        End Get
        Set(ByVal Value As Boolean)
            If _Row.IsActive <> Value Then
                _Row.IsActive = Value
                UpdateAuditData()
            End If
        End Set
    End Property
#End Region

#Region " Methods and suporting code"
    ''' <summary>
    ''' Stamps the row with the current local time and the current user's name. Every setter in this
    ''' class calls it only after the value actually changed.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub
#End Region

#Region " New Sub New Codes"
    ''' <summary>
    ''' Resolves all five parent rows through the typed row's relations and wraps each once. Later
    ''' edits to the key columns of the row are not reflected in these fields until a new instance
    ''' is built.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblPackageNationalServiceRateRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
        _NationalService = New NationalService(aRow.tblNationalServiceRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
        _Package = New Package(aRow.tblPackageRow)
    End Sub

    ''' <summary>
    ''' Does the same work as the friend constructor, but for an item from a data-bound control. It
    ''' throws InvalidCastException unless the item is a DataRowView over a
    ''' tblPackageNationalServiceRateRow.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblPackageNationalServiceRateRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
                _Location = New Location(_Row.view_CYRETRAStblLocationRow)
                _NationalService = New NationalService(_Row.tblNationalServiceRow)
                _TimeBandType = New TimeBandType(_Row.tblTimeBandTypeRow)
                _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
                _Package = New Package(_Row.tblPackageRow)
            Else : Throw New System.InvalidCastException
            End If
        Else : Throw New System.InvalidCastException
        End If
    End Sub

#End Region

#Region "Manager Custom Rate"
    ''' <summary>
    ''' Returns a fresh view that cannot add, edit or delete rows, filtered over the whole shared
    ''' custom-rate table by this rate's package ID, location code, national service ID, time band
    ''' type ID and prefix. The string keys are quoted in the filter, while the time band type ID is
    ''' inserted as a bare number.
    ''' </summary>
    Function GetAllPackageNationalServiceCustomRate() As DataView
        Dim NSCustomRateView As New DataView(MyZALDEZOData.tblPackageNationalServiceCustomRate)
        NSCustomRateView.AllowDelete = False
        NSCustomRateView.AllowEdit = False
        NSCustomRateView.AllowNew = False
        NSCustomRateView.RowFilter = "PackageID ='" & Package.PackageID & "' AND LocationCode = '" & Location.LocationCode & "' AND NationalServiceID ='" & NationalService.NationalServiceID & "' AND TimeBandTypeID =" & TimeBandType.TimeBandTypeID & "AND ObretroPrefix ='" & ObretroPrefix.Prefix & "'"
        Return NSCustomRateView
    End Function

    ''' <summary>
    ''' Works as an upsert by sequence. If a related row with this sequence exists, its rate, unit
    ''' and interval are overwritten through the wrapper. Otherwise a new row keyed to this rate's
    ''' five parent values is filled, with both created and updated audit values set to now and the
    ''' current user, and added to the shared table.
    ''' </summary>
    Sub AddPackageNationalServiceCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, ByVal Interval As Integer)
        Dim CallCustomRate As PackageNationalServiceCustomRate
        CallCustomRate = GetPackageNationalServiceCustomRate(Squence)
        If Not CallCustomRate Is Nothing Then
            CallCustomRate.Rate = Rate
            CallCustomRate.Unit = Unit
            CallCustomRate.Interval = Interval
        Else
            Dim Row As CBSDataSet.tblPackageNationalServiceCustomRateRow
            Row = MyZALDEZOData.tblPackageNationalServiceCustomRate.NewtblPackageNationalServiceCustomRateRow
            Row.LocationCode = Location.LocationCode
            Row.PackageID = Package.PackageID
            Row.NationalServiceID = NationalService.NationalServiceID
            Row.TimeBandTypeID = TimeBandType.TimeBandTypeID
            Row.ObretroPrefix = ObretroPrefix.Prefix
            Row.Sequence = Squence
            Row.Rate = Rate
            Row.Unit = Unit
            Row.Interval = Interval
            Row.CreatedBy = CurrentUser.Username
            Row.DateCreated = Now
            Row.UpdatedBy = CurrentUser.Username
            Row.LastUpdated = Now
            MyZALDEZOData.tblPackageNationalServiceCustomRate.Rows.Add(Row)
        End If
    End Sub

    ''' <summary>
    ''' Performs a linear search over this row's related custom-rate rows. It returns a new wrapper
    ''' around the first row whose sequence matches, or Nothing when none does.
    ''' </summary>
    Function GetPackageNationalServiceCustomRate(ByVal Sequence As Integer) As PackageNationalServiceCustomRate
        For Each PackageNationalServiceCustomRateRow As CBSDataSet.tblPackageNationalServiceCustomRateRow In _Row.GettblPackageNationalServiceCustomRateRows
            If PackageNationalServiceCustomRateRow.Sequence = Sequence Then
                Return New PackageNationalServiceCustomRate(PackageNationalServiceCustomRateRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a new wrapper for each related custom-rate row, in the order the relation yields
    ''' them. The list is empty when there are no related rows.
    ''' </summary>
    Function GetPackageNationalServiceCustomRate() As ArrayList
        Dim NationalCustomRateList As New ArrayList
        For Each PackageNationalServiceCustomRateRow As CBSDataSet.tblPackageNationalServiceCustomRateRow In _Row.GettblPackageNationalServiceCustomRateRows
            NationalCustomRateList.Add(New PackageNationalServiceCustomRate(PackageNationalServiceCustomRateRow))
        Next
        Return NationalCustomRateList
    End Function

#End Region

End Class
