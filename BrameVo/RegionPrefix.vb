' Wraps one tblRegionPrefixRow and its billing type. Its prefix, country code, billing type ID and
' active flag are editable and stamp the audit columns only on real changes. It also lists the
' area prefixes related to the region and adds new ones to the shared tblAreaPrefix table. A
' prefix that already exists for this region, compared after trimming and ignoring case, is
' skipped.
Imports LordaNor
Public Class RegionPrefix
    Private _Row As CBSDataSet.tblRegionPrefixRow
    Private _BillingType As BillingType

    Property RegionPrefix() As String
        Get
            Return _Row.RegionPrefix
        End Get
        Set(ByVal Value As String)
            If _Row.RegionPrefix <> Value Then
                _Row.RegionPrefix = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    Property ISOCountryCode() As String
        Get
            Return _Row.ISOCountryCode
        End Get
        Set(ByVal Value As String)
            If _Row.ISOCountryCode <> Value Then
                _Row.ISOCountryCode = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    ReadOnly Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
    End Property
    ''' <summary>
    ''' BillingType is wrapped once at construction, so changing BillingTypeID here does not change
    ''' the object that BillingType returns.
    ''' </summary>
    Property BillingTypeID() As Integer
        Get
            Return _Row.BillingTypeID
        End Get
        Set(ByVal Value As Integer)
            If _Row.BillingTypeID <> Value Then
                _Row.BillingTypeID = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Property IsActive() As Boolean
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
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub
#Region " AreaPrefix"
    ''' <summary>
    ''' Builds new AreaPrefix wrappers from the row's related child rows on every access, so each
    ''' call returns a separate snapshot list.
    ''' </summary>
    ReadOnly Property AreaPrefixes() As ArrayList
        Get
            Dim AreaPrefixList As New ArrayList
            For Each AreaPrefixRow As CBSDataSet.tblAreaPrefixRow In _Row.GettblAreaPrefixRows
                AreaPrefixList.Add(New AreaPrefix(AreaPrefixRow))
            Next
            Return AreaPrefixList

        End Get
    End Property
#End Region

    Friend Sub New(ByVal aRow As CBSDataSet.tblRegionPrefixRow)
        _Row = aRow
        _BillingType = New BillingType(aRow.tblBillingTypeRow)
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblRegionPrefixRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
                _BillingType = New BillingType(_Row.tblBillingTypeRow)
            Else : Throw New System.InvalidCastException
            End If
        Else : Throw New System.InvalidCastException
        End If
    End Sub

#Region " Shared Functions"
    ''' <summary>
    ''' Does nothing when GetAreaPrefix already finds the prefix for this region, so the Area
    ''' argument is ignored for an existing prefix. Otherwise it adds an active row keyed to this
    ''' region's prefix and the given area, with created and updated audit values set to now and the
    ''' current user.
    ''' </summary>
    Sub AddAreaPrefix(ByVal Area As Area, ByVal Prefix As String)
        Dim ThisAreaPrefix As AreaPrefix
        ThisAreaPrefix = GetAreaPrefix(Prefix)

        If Not ThisAreaPrefix Is Nothing Then
        Else
            Dim AreaPrefixRow As CBSDataSet.tblAreaPrefixRow
            AreaPrefixRow = MyZALDEZOData.tblAreaPrefix.NewtblAreaPrefixRow
            AreaPrefixRow.RegionPrefix = RegionPrefix
            AreaPrefixRow.AreaPrefix = Prefix
            AreaPrefixRow.AreaID = Area.AreaID
            AreaPrefixRow.IsActive = True
            AreaPrefixRow.CreatedBy = CurrentUser.Username
            AreaPrefixRow.DateCreated = Now
            AreaPrefixRow.LastUpdated = Now
            AreaPrefixRow.UpdatedBy = CurrentUser.Username
            MyZALDEZOData.tblAreaPrefix.Rows.Add(AreaPrefixRow)
        End If
    End Sub

    ''' <summary>
    ''' Scans the whole shared table rather than this row's children. It matches the region prefix
    ''' exactly and the area prefix after trimming and upper-casing both sides; for example " 21a"
    ''' matches a stored "21A" in this region only. Prefix must not be Nothing, because Trim is
    ''' called on it.
    ''' </summary>
    Function GetAreaPrefix(ByVal Prefix As String) As AreaPrefix
        Dim AreaPrefixRow As CBSDataSet.tblAreaPrefixRow
        For Each AreaPrefixRow In MyZALDEZOData.tblAreaPrefix.Select
            If AreaPrefixRow.RegionPrefix = RegionPrefix AndAlso AreaPrefixRow.AreaPrefix.Trim.ToUpper = Prefix.Trim.ToUpper Then
                Return New AreaPrefix(AreaPrefixRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

End Class
