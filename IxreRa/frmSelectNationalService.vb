' Lists national services from a view supplied by globals.theSystem, filters them by billing type
' and keyword, and opens frmNationalService to edit the chosen row or add a new one.
' ShowNationalService must run first because it assigns theView. LoadDataView then copies the
' combo box and keyword choices into that view and rebinds the grid. Search, Enter in the keyword
' box and a billing type change all re-run LoadDataView.
Imports BrameVo

Public Class frmSelectNationalService
    Private WithEvents theView As NationalServiceView

    Private ReadOnly Property SelectedSearchColumn() As NationalServiceView.NationalServiceSearchFiledEnum
        Get
            Dim i As Integer = cboSearchBy.SelectedIndex
            ' Only index 0 is listed; any other index, including -1, falls back to Name.
            Select Case i
                Case 0
                    Return NationalServiceView.NationalServiceSearchFiledEnum.Name
            End Select
            Return NationalServiceView.NationalServiceSearchFiledEnum.Name
        End Get
    End Property

    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            ' Index 0 is the "- Select All -" entry added by LoadBillingType, so the list is
            ' offset by one; for example, index 3 maps to BillingTypes(2). Nothing is returned for
            ' that entry or when no item is selected.
            If cboBillingType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return globals.theSystem.BillingTypes(cboBillingType.SelectedIndex - 1)
            End If
        End Get
    End Property

    Friend Sub ShowAddNationalService()
        Me.btnAdd.Visible = True
        ShowNationalService()
        Me.Text = "O.T.I.I.S. CBS - Add National Service -"
    End Sub

    Friend Sub ShowNationalService()
        theView = globals.theSystem.GetAllNationalService
        Me.tssSelectNationalService.Text = String.Empty
        ' Moving the index from -1 to 0 raises SelectedIndexChanged, which calls LoadDataView, so
        ' theView must already be assigned on the line above.
        LoadBillingType()
        Me.cboSearchBy.SelectedIndex = 0
        LoadDataView()
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        theView.BillingType = SelectedBillingType
        theView.NationalServiceSearchType = SelectedSearchColumn
        ' The trimmed keyword is handed to the view, together with the enum name (for example
        ' "Name") as SearchCol.
        theView.RowFilter = txtKeyword.Text.Trim
        theView.SearchCol = SelectedSearchColumn.ToString

        Me.bsNationalService.DataSource = theView
        Me.dgNationalService.AutoGenerateColumns = False
        Me.dgNationalService.DataSource = Me.bsNationalService
        ' The count comes from the binding source after filtering, so it shows only the matching
        ' rows.
        Me.tssSelectNationalService.Text = "No of National Services: " & Me.bsNationalService.Count
    End Sub

    Private Sub LoadBillingType()
        Me.cboBillingType.Items.Clear()
        Me.cboBillingType.Items.Add("- Select All -")
        For Each aBillingType As BrameVo.BillingType In globals.theSystem.BillingTypes
            Me.cboBillingType.Items.Add(aBillingType.Name)
        Next
        If Me.cboBillingType.Items.Count > 0 Then
            Me.cboBillingType.SelectedIndex = 0
        End If
    End Sub

    Private Sub txtKeyword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyword.KeyDown
        If e.KeyCode = Keys.Enter Then
            LoadDataView()
        End If
    End Sub

    Private Sub cboBillingType_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBillingType.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgNationalService.DoubleClick
        If dgNationalService.CurrentRow Is Nothing Then
            Me.tssSelectNationalService.Text = "Invalid selection. Data Not Found"
        Else
            Dim frm As New frmNationalService
            frm.MdiParent = Me.MdiParent
            ' The grid row's bound item is handed back to the view to get the national service
            ' object to edit.
            frm.ShowEdit(Me.theView.GetNationalService(Me.dgNationalService.CurrentRow.DataBoundItem))
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frm As New frmNationalService
        frm.MdiParent = Me.MdiParent
        ' The new service starts with the billing type currently filtered on, which is Nothing
        ' under "- Select All -".
        frm.ShowAdd(SelectedBillingType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
