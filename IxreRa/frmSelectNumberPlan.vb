''' <summary>
''' Windows form that lists number-plan entries from a system-wide view, filters them, and opens the
''' matching prefix editor to add or edit an entry. ShowNumberPlan fetches the view, fills the
''' billing-type and prefix-type combos (each with a leading "select all" entry), and binds the
''' grid. ShowAdddNumberPlan does the same but also reveals the Add button. Every filter change goes
''' through LoadDataView, which pushes the current selections into the view and rebinds. Add and
''' Select read the current row's prefix type as a string and compare it with enum member names to
''' choose which editor form to open under this form's MDI parent.
''' </summary>
Public Class frmSelectNumberPlan

    ''' <summary>
    ''' Holds the view bound to the grid; LoadDataView dereferences it, so it must be assigned
    ''' before any filter control raises a change event.
    ''' </summary>
    Private WithEvents theView As BrameVo.NumberPlanView
    Private ReadOnly Property SelectedBillingType() As BrameVo.BillingType
        Get
            ' Index 0 is the "- Select All -" entry, so combo index i maps to BillingTypes(i - 1);
            ' for example, index 3 gives BillingTypes(2). Select All and no selection (-1) both
            ' yield Nothing.
            If Me.cboBillingType.SelectedIndex > 0 Then
                Return DirectCast(Globals.theSystem.BillingTypes(Me.cboBillingType.SelectedIndex - 1), BrameVo.BillingType)
            End If
            Return Nothing
        End Get
    End Property
    Private ReadOnly Property SelectedSearchColumn() As BrameVo.NumberPlanView.NumberPlanSearchFiledEnum
        Get
            ' Index 0 and any unexpected index, including -1, fall back to Prefix.
            Select Case Me.cboSearchBy.SelectedIndex
                Case 0
                    Return BrameVo.NumberPlanView.NumberPlanSearchFiledEnum.Prefix
                Case 1
                    Return BrameVo.NumberPlanView.NumberPlanSearchFiledEnum.Destination
                Case Else
                    Return BrameVo.NumberPlanView.NumberPlanSearchFiledEnum.Prefix
            End Select
        End Get
    End Property
    ''' <summary>
    ''' The caption is set after ShowNumberPlan has already shown the form.
    ''' </summary>
    Friend Sub ShowAdddNumberPlan()
        Me.btnAdd.Visible = True
        Me.ShowNumberPlan()
        Me.Text = "O.T.I.I.S. CBS - Add Number Plan -"
    End Sub
    Friend Sub ShowNumberPlan()
        ' The view is assigned before the combos are filled because setting their SelectedIndex
        ' raises the change handlers, which call LoadDataView.
        Me.theView = theSystem.GetAllNumberPlan
        Me.tssSelectNumberPlan.Text = String.Empty
        Me.LoadBillingType()
        Me.LoadPrefixType()
        Me.cboSearchBy.SelectedIndex = 0
        Me.LoadDataView()
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        Me.theView.BillingType = Me.SelectedBillingType
        Me.theView.PrefixType = CType(Me.cboPrefixType.SelectedIndex, BrameVo.enumPrefixType)
        Me.theView.RowFilter = Me.txtKeyword.Text.Trim
        ' The view takes the enum member name as a string, for example "Destination".
        Me.theView.SearchCol = Me.SelectedSearchColumn.ToString
        Me.bsNumberPlan.DataSource = theView
        Me.dgNumberPlan.AutoGenerateColumns = False
        Me.dgNumberPlan.DataSource = bsNumberPlan
        ' The count comes from the binding source after the view's filters are applied, so it
        ' shows only the matching rows.
        Me.tssSelectNumberPlan.Text = "No of Number Plan: " & Me.bsNumberPlan.Count

    End Sub
    ''' <summary>
    ''' The leading entry keeps combo indexes one ahead of BillingTypes, which SelectedBillingType
    ''' depends on. Setting SelectedIndex at the end raises SelectedIndexChanged, which reloads the
    ''' view.
    ''' </summary>
    Private Sub LoadBillingType()
        Dim BillingType As BrameVo.BillingType
        Me.cboBillingType.Items.Clear()
        Me.cboBillingType.Items.Add("- Select All -")
        For Each BillingType In theSystem.BillingTypes
            Me.cboBillingType.Items.Add(BillingType.Name)
        Next
        Me.cboBillingType.SelectedIndex = 0
    End Sub
    Private Sub LoadPrefixType()
        Dim prefixType As BrameVo.enumPrefixType
        Me.cboPrefixType.Items.Clear()
        Me.cboPrefixType.Items.Add("--Select All--")
        ' Enum.GetValues returns the members ordered by their underlying values, so the combo
        ' lists them in that order after the leading entry.
        For Each prefixType In [Enum].GetValues(GetType(BrameVo.enumPrefixType))
            Me.cboPrefixType.Items.Add(prefixType.ToString)
        Next
        Me.cboPrefixType.SelectedIndex = 0
    End Sub
    Private Sub AddInternationalCountryPrefix()
        Dim frm As New frmInternationalCountryPrefix
        frm.MdiParent = Me.MdiParent
        ' Passes the billing type chosen in the filter, or Nothing when Select All is chosen.
        frm.ShowAdd(SelectedBillingType)
    End Sub
    Private Sub AddNationalPrefix()
        Dim frm As New frmNationalPrefix
        frm.MdiParent = Me.MdiParent
        ' The national prefix editor receives Nothing as its argument.
        frm.ShowAdd(Nothing)
    End Sub
    Private Sub AddNationalServicePrefix()
        Dim frm As New frmNationalServicePrefix
        frm.MdiParent = Me.MdiParent
        frm.ShowAdd()
    End Sub
    Private Sub AddLocationServicePrefix()
        Dim frm As New frmLocationService
        frm.MdiParent = Me.MdiParent
        frm.ShowAdd(SelectedBillingType)
    End Sub

    Private Sub cboBillingType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBillingType.SelectedIndexChanged
        Me.LoadDataView()
    End Sub
    Private Sub cboPrefixType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPrefixType.SelectedIndexChanged
        LoadDataView()
    End Sub
    Private Sub txtKeyword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyword.KeyDown
        ' The keyword is applied only on Enter or the Search button; typing alone does not
        ' refilter.
        If e.KeyCode = Keys.Enter Then
            Me.LoadDataView()
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The editor kind comes from the selected row's prefix type, not from a menu choice. With
        ' no current row, the click does nothing.
        If Not Me.dgNumberPlan.CurrentRow Is Nothing Then
            Dim prefixtype As String = theView.GetPrefixType(Me.dgNumberPlan.CurrentRow.DataBoundItem)
            ' Cases compare the returned string with enum member names; a string matching none of
            ' the four names opens nothing.
            Select Case prefixtype
                Case BrameVo.enumPrefixType.InternationalCountryPrefix.ToString
                    Me.AddInternationalCountryPrefix()
                Case BrameVo.enumPrefixType.NationalPrefix.ToString
                    Me.AddNationalPrefix()
                Case BrameVo.enumPrefixType.NationalServicePrefix.ToString
                    Me.AddNationalServicePrefix()
                Case BrameVo.enumPrefixType.LocationServicePrefix.ToString
                    Me.AddLocationServicePrefix()
            End Select

        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        ' Dispose follows Close so the form's resources are released as soon as the button is
        ' pressed.
        Me.Dispose()
    End Sub
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Me.LoadDataView()
    End Sub

    ''' <summary>
    ''' Also handles a double-click on the grid, so both actions open the editor for the current
    ''' row.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgNumberPlan.DoubleClick, btnSelect.Click
        If Not Me.dgNumberPlan.CurrentRow Is Nothing Then
            Dim prefixtype As String = theView.GetPrefixType(Me.dgNumberPlan.CurrentRow.DataBoundItem)
            Select Case prefixtype
                Case BrameVo.enumPrefixType.InternationalCountryPrefix.ToString
                    Dim frm As New frmInternationalCountryPrefix
                    frm.MdiParent = Me.MdiParent
                    ' An international row is either a region prefix or an area prefix. Only one
                    ' of the two ShowEdit arguments is filled, and the other is Nothing.
                    If Not Me.theView.IsAreaPrefix(Me.dgNumberPlan.CurrentRow.DataBoundItem) Then
                        frm.ShowEdit(Me.theView.GetRegionPrefix(Me.dgNumberPlan.CurrentRow.DataBoundItem), Nothing)
                    Else
                        frm.ShowEdit(Nothing, Me.theView.GetAreaPrefix(Me.dgNumberPlan.CurrentRow.DataBoundItem))
                    End If
                Case BrameVo.enumPrefixType.NationalPrefix.ToString
                    Dim frm As New frmNationalPrefix
                    frm.MdiParent = Me.MdiParent
                    frm.ShowEdit(Me.theView.GetNationalPrefix(Me.dgNumberPlan.CurrentRow.DataBoundItem))
                Case BrameVo.enumPrefixType.NationalServicePrefix.ToString
                    Dim frm As New frmNationalServicePrefix
                    frm.MdiParent = Me.MdiParent
                    frm.ShowEdit(Me.theView.GetNationalServicePrefix(Me.dgNumberPlan.CurrentRow.DataBoundItem))
                Case BrameVo.enumPrefixType.LocationServicePrefix.ToString
                    Dim frm As New frmLocationService
                    frm.MdiParent = Me.MdiParent
                    frm.ShowEdit(Me.theView.GetLocationService(Me.dgNumberPlan.CurrentRow.DataBoundItem))

            End Select

        End If
    End Sub
    ''' <summary>
    ''' These menu items open an Add editor directly, whatever row is selected, and pass the current
    ''' billing-type filter where the editor accepts one.
    ''' </summary>
    Private Sub tsmiRegionPrefix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiRegionPrefix.Click
        AddInternationalCountryPrefix()
    End Sub
    Private Sub tsmiNationalPrefix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiNationalPrefix.Click
        AddNationalPrefix()
    End Sub
    Private Sub tsmiNationalServicePrefix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiNationalServicePrefix.Click
        AddNationalServicePrefix()
    End Sub
    Private Sub tsmiLocationServicePrefix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiLocationServicePrefix.Click
        AddLocationServicePrefix()
    End Sub
End Class
