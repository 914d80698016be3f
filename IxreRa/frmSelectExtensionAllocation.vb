' Lists extension allocations from theSystem in a grid, filtered by a typed keyword against a
' column picked in a combo box, with the data passing from theView through a binding source to the
' grid. ShowExtensionAllocation or ShowAddExtensionAllocation must run first, because it assigns
' theView, which every later search and selection uses. Picking a row or clicking Add opens a
' separate editor form under the same MDI parent.
Option Strict On
Public Class frmSelectExtensionAllocation

#Region "Variable"
    Private WithEvents theView As BrameVo.ExtensionAllocationView
#End Region
#Region "Property"
    ''' <summary>
    ''' Maps the combo position to a search field; any index other than 1 or 2, including -1 when
    ''' nothing is selected, falls back to Extension.
    ''' </summary>
    Private ReadOnly Property SelectedSearchColumn() As BrameVo.ExtensionAllocationView.ExtensionAllocationSearchFiledEnum
        Get
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return BrameVo.ExtensionAllocationView.ExtensionAllocationSearchFiledEnum.Extension
                Case 1
                    Return BrameVo.ExtensionAllocationView.ExtensionAllocationSearchFiledEnum.ClientCode
                Case 2
                    Return BrameVo.ExtensionAllocationView.ExtensionAllocationSearchFiledEnum.CompanyName
                Case Else
                    Return BrameVo.ExtensionAllocationView.ExtensionAllocationSearchFiledEnum.Extension
            End Select
        End Get
    End Property
#End Region


#Region "Public Methods"
    Friend Sub ShowAddExtensionAllocation()
        ' Only this entry point shows the Add button; ShowExtensionAllocation alone leaves its
        ' visibility as it was.
        btnAdd.Visible = True
        ShowExtensionAllocation()
        Me.Text = "O.T.I.I.S. CBS - Add Extension Allocation -"
    End Sub
    Friend Sub ShowExtensionAllocation()
        theView = theSystem.GetAllExtensionAllocation
        lblLocation.Text = theSystem.CurrentLocation.Description
        tssSelectExtensionAllocation.Text = String.Empty
        ' Setting the index before the first load makes the initial search run by Extension.
        cboSearchBy.SelectedIndex = 0
        LoadDataView()
        Me.Show()
    End Sub
#End Region

#Region "Private Methods"
    Private Sub LoadDataView()
        ' The keyword is trimmed, so surrounding spaces never reach the filter.
        theView.RowFilter = txtKeyword.Text.Trim
        ' SearchCol receives the enum member name as text, so index 1 gives "ClientCode".
        theView.SearchCol = SelectedSearchColumn.ToString
        bsExtensionAllocation.DataSource = theView
        dgExtensionAllocation.AutoGenerateColumns = False
        dgExtensionAllocation.DataSource = bsExtensionAllocation
        ' Count is read after rebinding, so the status reflects the view just loaded.
        tssSelectExtensionAllocation.Text = "No of Extension Allocation: " & bsExtensionAllocation.Count
    End Sub
#End Region

#Region "Event Handlers"
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    ''' <summary>
    ''' A grid double-click follows the same path as the Select button.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgExtensionAllocation.DoubleClick
        If dgExtensionAllocation.CurrentRow Is Nothing Then
            tssSelectExtensionAllocation.Text = "Invalid selection. Data Not Found"
        Else
            Dim frmExtensionAllocation As New frmExtensionAllocation
            frmExtensionAllocation.MdiParent() = Me.MdiParent
            ' The grid row's bound object is handed back to theView to get the allocation the
            ' editor receives.
            frmExtensionAllocation.ShowEdit(theView.GetExtensionAllocation(dgExtensionAllocation.CurrentRow.DataBoundItem))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmExtensionAllocation As New frmExtensionAllocation
        frmExtensionAllocation.MdiParent() = Me.MdiParent
        frmExtensionAllocation.ShowAdd()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtKeyword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyword.KeyDown
        ' Enter in the keyword box runs the same search as the Search button.
        If e.KeyCode = Keys.Enter Then LoadDataView()
    End Sub

#End Region

End Class
