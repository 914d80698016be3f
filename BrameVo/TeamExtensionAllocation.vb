' Read-only wrapper over one team allocation view row, exposing its reference number, extension,
' codes, contact details and start and end dates as stored. The Site wrapper is built once in the
' constructor from the row's parent site row. Site in turn builds its own Location, so creating an
' allocation also resolves that site's location.
Imports LordaNor
Public Class TeamExtensionAllocation
    Private _Row As CBSDataSet.view_ZALDEZOTeamAllocationRow
    Private _Site As Site

    ReadOnly Property RefNo() As Integer
        Get
            Return _Row.RefNo
        End Get
    End Property
    ReadOnly Property Site() As Site
        Get
            Return _Site
        End Get
    End Property
    ReadOnly Property Extension() As String
        Get
            Return _Row.ExtensionNo
        End Get
    End Property

    ReadOnly Property CBSCode() As String
        Get
            Return _Row.CBSCode
        End Get
    End Property
    ReadOnly Property DepartmentCode() As String
        Get
            Return _Row.DepartmentCode
        End Get
    End Property
    ReadOnly Property ContactName() As String
        Get
            Return _Row.ContactName
        End Get
    End Property
    ReadOnly Property ContactNo() As Integer
        Get
            Return _Row.ContactNo
        End Get
    End Property
    ReadOnly Property StartDate() As DateTime
        Get
            Return _Row.StartDate
        End Get
    End Property
    ReadOnly Property EndDate() As DateTime
        Get
            Return _Row.EndDate
        End Get
    End Property

    Friend Sub New(ByVal aRow As CBSDataSet.view_ZALDEZOTeamAllocationRow)
        _Row = aRow
        _Site = New Site(aRow.view_CYRETRAStblSiteRow)
    End Sub

End Class
