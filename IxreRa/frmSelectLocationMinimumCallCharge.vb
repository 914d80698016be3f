' Lists the current location's minimum call charges in a grid, filtered by two combo boxes, and
' opens a detail form to edit or add one. ShowLocationMinimumCallCharge fetches the view from
' theSystem, fills both combos with a leading "- Select All -" entry, then binds and filters the
' grid through LoadDataView. Every combo change reruns LoadDataView. Select or a grid double-click
' sends the current row to the detail form's ShowEdit, while Add sends the current filter choices
' to ShowAdd.
Imports BrameVo

Public Class frmSelectLocationMinimumCallCharge
    Inherits System.Windows.Forms.Form
    Private WithEvents theView As LocationMinimumCallChargeView
    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            ' Index 0 is the "- Select All -" entry, so combo index N maps to list entry N-1. This
            ' relies on LoadObretroPrefix adding names in the same order as
            ' theSystem.ObretroPrefix. Returns Nothing for "all" or for no selection (-1).
            If cboObretroPrefix.SelectedIndex > 0 Then
                Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
            End If

            Return Nothing
        End Get
    End Property
    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            ' Same offset and Nothing rule as SelectedObretroPrefix, matched to the order used in
            ' LoadBillingType.
            If cboBillingType.SelectedIndex > 0 Then
                Return theSystem.BillingTypes(cboBillingType.SelectedIndex - 1)
            End If

            Return Nothing
        End Get
    End Property

    Friend Sub ShowAddLocationMinimumCallCharge()
        ' Add is shown only on this path; ShowLocationMinimumCallCharge alone leaves its
        ' visibility as the designer set it.
        btnAdd.Visible = True
        ShowLocationMinimumCallCharge()
        Me.Text = "O.T.I.I.S. CBS - Add Location Minimum Call Charge -"
    End Sub

    Friend Sub ShowLocationMinimumCallCharge()
        ' theView must be set before the combos load, because setting their SelectedIndex raises
        ' SelectedIndexChanged, which calls LoadDataView on theView.
        theView = theSystem.GetAllLocationMinimumCallCharge
        tssSelectLocationMinimumCallCharge.Text = String.Empty

        lblLocation.Text = theSystem.CurrentLocation.Description

        LoadObretroPrefix()
        LoadBillingType()

        LoadDataView()

        Me.Show()
    End Sub

    Private Sub LoadDataView()
        ' Filters are assigned before RefreshFilter so it uses the current combo choices; a
        ' Nothing filter comes from index 0 or -1.
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.BillingType = SelectedBillingType
        bsLocationMinimumCallCharge.DataSource = theView
        theView.RefreshFilter()

        dgLocationMinimumCallCharge.AutoGenerateColumns = False
        dgLocationMinimumCallCharge.DataSource = bsLocationMinimumCallCharge
        tssSelectLocationMinimumCallCharge.ForeColor = Color.Black
        ' The count is read after RefreshFilter, so it follows the filter just applied; this also
        ' resets any red error text to black.
        tssSelectLocationMinimumCallCharge.Text = "No of Location Minimum Call Charges: " & bsLocationMinimumCallCharge.Count

    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()

        cboObretroPrefix.Items.Add("- Select All -")

        For Each aObretroPrefix As ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(aObretroPrefix.Name)
        Next

        ' After Clear the index is -1, so setting 0 always raises SelectedIndexChanged and reloads
        ' the grid with this filter at "all".
        cboObretroPrefix.SelectedIndex = 0

    End Sub
    Private Sub LoadBillingType()
        cboBillingType.Items.Clear()

        cboBillingType.Items.Add("- Select All -")

        For Each aBillingType As BillingType In theSystem.BillingTypes
            cboBillingType.Items.Add(aBillingType.Name)
        Next

        cboBillingType.SelectedIndex = 0

    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboObretroPrefix.SelectedIndexChanged
        Call LoadDataView()
    End Sub

    Private Sub cboBillingType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBillingType.SelectedIndexChanged
        Call LoadDataView()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgLocationMinimumCallCharge.DoubleClick
        ' CurrentRow is Nothing when the filtered grid has no rows, so there is nothing to edit.
        If dgLocationMinimumCallCharge.CurrentRow Is Nothing Then
            tssSelectLocationMinimumCallCharge.ForeColor = Color.Red
            tssSelectLocationMinimumCallCharge.Text = "Invalid selection. Data Not Found"
            Return
        End If
        Dim myForm As New frmLocationMinimumCallCharge
        myForm.MdiParent = Me.MdiParent
        ' The row's DataBoundItem is handed back to theView, which supplies the charge object the
        ' edit form receives.
        myForm.ShowEdit(theView.GetLocationMinimumCallCharge(dgLocationMinimumCallCharge.CurrentRow.DataBoundItem))
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim myForm As New frmLocationMinimumCallCharge
        myForm.MdiParent = Me.MdiParent
        ' Either argument is Nothing when its combo is at "- Select All -".
        myForm.ShowAdd(SelectedObretroPrefix, SelectedBillingType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
