' Read-only view over one client row, exposing its ID, code and company name plus a Site wrapper
' built from the related site row.
Imports LordaNor
Public Class MELDATIXClient
    Private _Row As LordaNor.CBSDataSet.view_CYRETRAStblClientRow
    Private _Site As Site
    Public ReadOnly Property Site() As Site
        Get
            Return _Site
        End Get
    End Property
    Public ReadOnly Property ClientID() As String
        Get
            Return _Row.ClientID
        End Get
    End Property


    Public ReadOnly Property ClientCode() As String
        Get
            Return _Row.ClientCode
        End Get
    End Property

    Public ReadOnly Property CompanyName() As String
        Get
            Return _Row.CompanyName
        End Get
    End Property
    Friend Sub New(ByVal aRow As LordaNor.CBSDataSet.view_CYRETRAStblClientRow)
        _Row = aRow
        ' The Site wrapper is built once here, so it stays bound to the site row that was related
        ' when this object was created.
        _Site = New Site(aRow.view_CYRETRAStblSiteRow)
    End Sub
End Class
