Imports LordaNor
''' <summary>
''' Read-only wrapper over one city row. Each collection read builds a new list of new wrappers.
''' </summary>
Public Class City
    Private _Row As CBSDataSet.view_CYRETRAStblCityRow
    Private _Country As Country

    Public ReadOnly Property CityCode() As String
        Get
            Return _Row.CityCode
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return _Row.Description
        End Get
    End Property

    Public ReadOnly Property Country() As Country
        Get
            Return _Country
        End Get
    End Property

    Public ReadOnly Property Locations() As ArrayList
        Get
            Return GetAllLocations()
        End Get
    End Property

    ''' <summary>
    ''' The country wrapper is built once here, from the related country row.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.view_CYRETRAStblCityRow)
        _Row = aRow
        _Country = New Country(aRow.view_CYRETRAStblCountryRow)
    End Sub

    ''' <summary>
    ''' One new Location wrapper for each location row of this city.
    ''' </summary>
    Public Function GetAllLocations() As ArrayList
        Dim aList As New ArrayList
        For Each aRow As CBSDataSet.view_CYRETRAStblLocationRow In _Row.Getview_CYRETRAStblLocationRows
            aList.Add(New Location(aRow))
        Next
        Return aList
    End Function
End Class
