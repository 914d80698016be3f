' Read-only wrapper over one row of the free-trial extension allocation view, giving the extension
' number, prospect and trial start and end dates. The site is built once from the related site row
' at construction, and only Friend code can create the object.
Imports LordaNor
Public Class FreeTrialExtensionAllocation

    Private _Row As CBSDataSet.view_FreeTrialExtensionAllocationRow
    Private _Site As Site
    Public ReadOnly Property Site() As Site
        Get
            Return _Site
        End Get
    End Property

    Public ReadOnly Property Extension() As String
        Get
            Return _Row.ExtensionNo
        End Get
    End Property

    Public ReadOnly Property ProspectID() As Integer
        Get
            Return _Row.ProspectID
        End Get
    End Property

    Public ReadOnly Property StartDate() As Date
        Get
            Return _Row.StartDate
        End Get
    End Property

    Public ReadOnly Property EndDate() As Date
        Get
            Return _Row.Enddate
        End Get
    End Property

    Friend Sub New(ByVal aRow As CBSDataSet.view_FreeTrialExtensionAllocationRow)
        _Row = aRow
        _Site = New Site(aRow.view_CYRETRAStblSiteRowParent)
    End Sub

End Class
