' Read-only wrapper over one site row and its location, together with the client allocations that
' belong to the site. Clients rebuilds its list from the row's child allocation rows on each read.
' AddClientAllocation uses that list to skip a client ID that is already allocated before adding a
' row to the shared tblClientAllocation table.
Imports LordaNor
Public Class Site
    Private _Row As CBSDataSet.view_CYRETRAStblSiteRow
    Private _Location As Location

    Private _SiteName As String
    ReadOnly Property Location() As Location
        Get
            Return _Location
        End Get
    End Property

    ReadOnly Property SiteID() As String
        Get
            Return _Row.SiteID
        End Get
    End Property
    ReadOnly Property SiteName() As String
        Get
            Return _Row.SiteName
        End Get
    End Property

#Region "Client Allocation Functions"
    ReadOnly Property Clients() As ArrayList
        Get
            Dim ClientList As New ArrayList
            For Each ClientAllocationRow As CBSDataSet.tblClientAllocationRow In _Row.GettblClientAllocationRows
                ClientList.Add(New Client(ClientAllocationRow))
            Next
            Return ClientList
        End Get
    End Property


    Friend Sub New(ByVal aRow As CBSDataSet.view_CYRETRAStblSiteRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
    End Sub

    ''' <summary>
    ''' The new row carries only the location code, site ID and the three client fields. A ClientID
    ''' that is already present is ignored rather than updated.
    ''' </summary>
    Sub AddClientAllocation(ByVal ClientID As String, ByVal ClientCode As String, ByVal CompanyName As String)
        Dim ClientAllocation As Client
        ClientAllocation = GetClientAllocation(ClientID)
        If ClientAllocation Is Nothing Then
            Dim Row As CBSDataSet.tblClientAllocationRow
            Row = MyZALDEZOData.tblClientAllocation.NewtblClientAllocationRow
            Row.LocationCode = Location.LocationCode
            Row.SiteID = SiteID
            Row.ClientID = ClientID
            Row.ClientCode = ClientCode
            Row.CompanyName = CompanyName
            MyZALDEZOData.tblClientAllocation.Rows.Add(Row)
        End If

    End Sub

    ''' <summary>
    ''' Compares ClientID against each entry in a freshly built Clients list. It returns the first
    ''' match, or Nothing when no allocation has that ID.
    ''' </summary>
    Function GetClientAllocation(ByVal ClientID As String) As Client
        Dim ClientAllocation As Client
        For Each ClientAllocation In Clients
            If ClientAllocation.ClientID = ClientID Then
                Return ClientAllocation
            End If
        Next
        Return Nothing
    End Function
#End Region

End Class
