' Lets the user browse national call types, filter them by billing type and by a keyword in a
' chosen column, and open one for editing or start a new one. ShowNationalCallType (or
' ShowAddNationalCallType, which also reveals the Add button) loads the view from theSystem, fills
' the combos and shows the form. Every filter change, Search click or Enter in the keyword box
' goes through LoadDataView, which pushes the current choices into theView and rebinds the grid.
' Selecting or adding opens a frmNationalCallType under the same MDI parent.
Imports BrameVo
Imports BrameVo.NationalCallTypeView
Public Class frmSelectNationalCallType
    Private WithEvents theView As NationalCallTypeView
#Region "Public Properties"
    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            ' Item 0 is the "- Select All -" entry, so index 0 or no selection means no
            ' billing-type filter. Otherwise the index is shifted down by one, so index 2 maps to
            ' BillingTypes(1). This relies on LoadBillingType filling the combo in the same order
            ' as theSystem.BillingTypes.
            If Me.cboBillingType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.BillingTypes(Me.cboBillingType.SelectedIndex - 1), BillingType)
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedSearchColumn() As NationalCallTypeView.NationalCallTypeSearchFiledEnum
        Get
            Select Case Me.cboSearchBy.SelectedIndex
                Case 0
                    Return NationalCallTypeSearchFiledEnum.Name
                Case 1
                    Return NationalCallTypeSearchFiledEnum.Description
                ' Any unexpected index falls back to searching by name.
                Case Else
                    Return NationalCallTypeSearchFiledEnum.Name
            End Select
        End Get
    End Property
#End Region
#Region "Public Methods"
    Friend Sub ShowAddNationalCallType()
        Me.btnAdd.Visible = True
        Me.ShowNationalCallType()
        Me.Text = "O.T.I.I.S. CBS - Add National Call Type -"
    End Sub
    Friend Sub ShowNationalCallType()
        ' theView must be set before LoadBillingType runs, because setting the combo's
        ' SelectedIndex raises SelectedIndexChanged, which calls LoadDataView and uses theView.
        theView = theSystem.GetAllNationalCallType()
        Me.cboSearchBy.SelectedIndex = 0
        Me.tssSelectNationalCallType.Text = String.Empty
        Me.lblCountry.Text = theSystem.CurrentLocation.City.Country.Description
        Me.LoadBillingType()
        Me.LoadDataView()
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        Me.theView.BillingType = Me.SelectedBillingType
        Me.theView.RowFilter = Me.txtKeyword.Text.Trim()
        Me.theView.SeaarchCol = Me.SelectedSearchColumn.ToString()
        Me.theView.RefreshFilter()
        Me.bsNationalCallType.DataSource = Me.theView
        ' The grid uses its designer-defined columns rather than generating columns from the view.
        Me.dgNationalCallType.AutoGenerateColumns = False
        Me.dgNationalCallType.DataSource = Me.bsNationalCallType
        Me.tssSelectNationalCallType.Text = "No of National Call Types: " & bsNationalCallType.Count
    End Sub
#End Region
#Region "Private Methods"
    Private Sub LoadBillingType()
        Me.cboBillingType.Items.Clear()
        Me.cboBillingType.Items.Add("- Select All -")
        Dim theBillingType As BillingType
        For Each theBillingType In theSystem.BillingTypes
            Me.cboBillingType.Items.Add(theBillingType.Name)
        Next
        Me.cboBillingType.SelectedIndex = 0
    End Sub
#End Region
#Region "Form Event"
    Private Sub cboBillingType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBillingType.SelectedIndexChanged

        Me.LoadDataView()

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Me.LoadDataView()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgNationalCallType.DoubleClick
        ' The same handler also serves a grid double-click, which can happen when there is no
        ' current row.
        If Me.dgNationalCallType.CurrentRow Is Nothing Then
            Me.tssSelectNationalCallType.Text = "Invalid selection. Data Not Found"
        Else
            Dim EditNationalCallType As New frmNationalCallType
            EditNationalCallType.MdiParent = Me.MdiParent
            EditNationalCallType.ShowEdit(theView.GetNationalCallType(Me.dgNationalCallType.CurrentRow.DataBoundItem))
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
#End Region
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim AddNationalCallType As New frmNationalCallType
        AddNationalCallType.MdiParent = Me.MdiParent
        AddNationalCallType.ShowAdd()
    End Sub

    Private Sub txtKeyword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyword.KeyDown
        ' Pressing Enter in the keyword box runs the same search as the Search button.
        If e.KeyCode = Keys.Enter Then
            Me.LoadDataView()
        End If
    End Sub
End Class
