' Shows the current location's billing type mark ups in a grid, which the user can narrow by an
' optional prefix and an optional billing type, and from which they can edit a row or add a new
' mark up. ShowBillingTypeMarkUp or ShowAddBillingTypeMarkUp must run first, because they store
' the view in theView that every later step filters and binds. Changing either combo copies both
' selections into theView and rebinds the grid. Selecting a row or adding opens
' frmLocationBillingTypeMarkUp under the same MDI parent as this form.
Imports BrameVo

Public Class frmSelectLocationBillingTypeMarkUp

    Private WithEvents theView As LocationBillingTypeMarkUpView

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            ' Item 0 is "- Select All -", so combo index n maps to collection index n - 1. This
            ' relies on LoadObretroPrefix adding names in collection order. Nothing means no
            ' prefix filter.
            If cboObretroPrefix.SelectedIndex > 0 Then
                Return CType(Globals.theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1), ObretroPrefix)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Uses the same offset rule as SelectedObretroPrefix, here against BillingTypes in the order
    ''' LoadBillingType adds them: combo index 3 gives BillingTypes(2).
    ''' </summary>
    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            If cboBillingType.SelectedIndex > 0 Then
                Return CType(Globals.theSystem.BillingTypes(cboBillingType.SelectedIndex - 1), BillingType)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Friend Overloads Sub ShowAddBillingTypeMarkUp()
        ' btnAdd is made visible only on this path, and the plain ShowBillingTypeMarkUp path
        ' leaves it as designed.
        btnAdd.Visible = True
        ShowBillingTypeMarkUp()
        Me.Text = "O.T.I.I.S. CBS - Add Billing Type Mark Up -"
    End Sub

    Friend Overloads Sub ShowBillingTypeMarkUp()
        ' theView must be set before the combos load, because setting their SelectedIndex can
        ' raise SelectedIndexChanged, which calls LoadDataView and uses theView.
        theView = Globals.theSystem.GetAllLocationBillingTypeMarkUp()
        tssSelectLocationBillingTypeMarkUp.Text = String.Empty
        lblLocation.Text = Globals.theSystem.CurrentLocation.Description
        LoadObretroPrefix()
        LoadBillingType()
        LoadDataView()
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        ' Both filters are read from the combos on every call, and Nothing means no filter. They
        ' are applied before the grid is rebound and counted.
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.BillingType = SelectedBillingType
        theView.RefreshFilter()

        bsLocationBillingTypeMarkUp.DataSource = theView
        ' Keeps the designer's grid columns instead of generating one for each bound property.
        dgLocationBillingTypeMarkUp.AutoGenerateColumns = False
        dgLocationBillingTypeMarkUp.DataSource = bsLocationBillingTypeMarkUp

        With tssSelectLocationBillingTypeMarkUp
            .ForeColor = Color.Black
            .Text = "No of Location Billing Type Mark Ups: " & bsLocationBillingTypeMarkUp.Count
        End With
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()

        cboObretroPrefix.Items.Add("- Select All -")
        For Each aObretroPrefix As ObretroPrefix In Globals.theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(aObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadBillingType()
        cboBillingType.Items.Clear()

        cboBillingType.Items.Add("- Select All -")
        For Each aBillingType As BillingType In Globals.theSystem.BillingTypes
            cboBillingType.Items.Add(aBillingType.Name)
        Next
        cboBillingType.SelectedIndex = 0
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboObretroPrefix.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub cboBillingType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBillingType.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgLocationBillingTypeMarkUp.DoubleClick
        ' CurrentRow is Nothing when the grid has no rows. Double-clicking the grid also ends up
        ' here.
        If dgLocationBillingTypeMarkUp.CurrentRow Is Nothing Then
            With tssSelectLocationBillingTypeMarkUp
                .ForeColor = Color.Red
                .Text = "Invalid selection. Data Not Found"
            End With
            Exit Sub
        End If

        Dim aFrmLocationBillingTypeMarkUp As New frmLocationBillingTypeMarkUp
        aFrmLocationBillingTypeMarkUp.MdiParent = Me.MdiParent
        ' The row's bound item is converted back through theView into the mark up object the edit
        ' form expects.
        aFrmLocationBillingTypeMarkUp.ShowEdit(theView.GetLocationBillingTypeMarkUp(dgLocationBillingTypeMarkUp.CurrentRow.DataBoundItem))
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim aFrmLocationBillingTypeMarkUp As New frmLocationBillingTypeMarkUp
        aFrmLocationBillingTypeMarkUp.MdiParent = Me.MdiParent
        ' The current filter choices are passed as defaults, and either may be Nothing when "-
        ' Select All -" is chosen.
        aFrmLocationBillingTypeMarkUp.ShowAdd(SelectedObretroPrefix, SelectedBillingType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
