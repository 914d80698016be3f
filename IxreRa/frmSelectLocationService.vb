' Lists the location services of the current location in a grid and lets the user filter them,
' open one or add one. A caller opens the form through ShowLocationService or
' ShowAdddLocationService, which get the view from Globals.theSystem, fill the billing-type combo
' and bind the grid. Changing the billing type, clicking Search or pressing Enter in the keyword
' box each reapply the filters through LoadDataView. Selecting or double-clicking a row, or
' clicking Add, opens a frmLocationService in the same MDI parent.
Imports BrameVo
Imports ObretroLib

Public Class frmSelectLocationService

    ''' <summary>
    ''' Shared by every handler, and it must be assigned before LoadDataView runs because
    ''' LoadDataView dereferences it.
    ''' </summary>
    Dim WithEvents theView As LocationServiceView

    Private ReadOnly Property SelectedSearchColumn() As LocationServiceView.LocationSearchFiledEnum
        Get
            ' Indexes 0 to 2 must match the order of the items in cboSearchBy, and no selection
            ' (-1) or any other index falls back to Name.
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return LocationServiceView.LocationSearchFiledEnum.Name
                Case 1
                    Return LocationServiceView.LocationSearchFiledEnum.DialNumber
                Case 2
                    Return LocationServiceView.LocationSearchFiledEnum.Description
                Case Else
                    Return LocationServiceView.LocationSearchFiledEnum.Name
            End Select
        End Get
    End Property

    Private ReadOnly Property SelectedBillingType() As BillingType
        Get

            ' Index 0 is the "- Select All -" entry added by LoadBillingType, so combo index k
            ' maps to BillingTypes(k - 1), and index 2 gives BillingTypes(1); index 0 or no
            ' selection returns Nothing.
            If cboBillingType.SelectedIndex > 0 Then
                Return Globals.theSystem.BillingTypes(cboBillingType.SelectedIndex - 1)
            End If
            Return Nothing

        End Get
    End Property

    Friend Sub ShowAdddLocationService()
        btnAdd.Visible = True
        ShowLocationService()
        Me.Text = "O.T.I.I.S. CBS - Add Location Service -"
    End Sub

    Friend Sub ShowLocationService()
        theView = Globals.theSystem.GetAllLocationService
        tssSelectLocationService.Text = String.Empty
        lblLocation.Text = Globals.theSystem.CurrentLocation.Description
        ' theView is assigned above first because setting the billing combo's index here raises
        ' SelectedIndexChanged, which calls LoadDataView.
        LoadBillingType()

        cboSearchBy.SelectedIndex = 0
        LoadDataView()
        Show()
    End Sub

    Private Sub LoadDataView()
        theView.BillingType = SelectedBillingType
        theView.RefreshFilter()
        theView.RowFilter = txtKeyword.Text.Trim
        theView.SearchCol = SelectedSearchColumn.ToString
        bsLocationService.DataSource = theView
        dgLocationService.AutoGenerateColumns = False
        dgLocationService.DataSource = bsLocationService
        ' Count is read after binding, so the status line shows the rows left by the filters just
        ' set.
        tssSelectLocationService.Text = "No of Location Services: " & bsLocationService.Count
    End Sub

    Private Sub LoadBillingType()
        cboBillingType.Items.Clear()
        cboBillingType.Items.Add("- Select All -")
        For Each aBillingType As BillingType In Globals.theSystem.BillingTypes
            cboBillingType.Items.Add(aBillingType.Name)
        Next
        If cboBillingType.Items.Count > 0 Then
            cboBillingType.SelectedIndex = 0
        End If
    End Sub


    Private Sub cboBillingType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBillingType.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgLocationService.DoubleClick
        ' CurrentRow is Nothing when the grid has no rows, for example after a keyword that
        ' matches nothing.
        If dgLocationService.CurrentRow Is Nothing Then
            tssSelectLocationService.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        With New frmLocationService
            .MdiParent = MdiParent
            .ShowEdit(theView.GetLocationService(dgLocationService.CurrentRow.DataBoundItem))
        End With
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        With New frmLocationService
            .MdiParent = MdiParent
            ' Passes the billing type currently filtered on, which is Nothing when "- Select All
            ' -" is chosen.
            .ShowAdd(SelectedBillingType)
        End With
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtKeyword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyword.KeyDown
        ' Enter runs the same search as the Search button.
        If e.KeyCode = Keys.Enter Then
            LoadDataView()
        End If
    End Sub
End Class
