' Lists national service prefixes, filtered by national service, keyword and search column, and
' opens an edit or add form for the chosen entry. ShowNationalServicePrefix fetches the view from
' theSystem, resets the search controls, fills the service combo, binds the grid and shows the
' form. LoadDataView is the one place that pushes the current filter settings into theView and
' rebinds the grid. Every filter event calls it again. The service combo has a leading "- Select
' All -" entry, so its indexes run one ahead of theSystem.NationalServices.
Imports BrameVo

Public Class frmSelectNationalServicePrefix

#Region " Windows Form Designer generated code "

    Private WithEvents theView As NationalServicePrefixView

#End Region


#Region " Property "

    Private ReadOnly Property SelectedSearchColumn() As NationalServicePrefixView.NationalServicePrefixSearchFiledEnum
        Get
            ' Index 0 maps to Prefix and index 1 to Name. Any other index, including -1 when
            ' nothing is selected, falls back to Prefix.
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return NationalServicePrefixView.NationalServicePrefixSearchFiledEnum.Prefix
                Case 1
                    Return NationalServicePrefixView.NationalServicePrefixSearchFiledEnum.Name
                Case Else
                    Return NationalServicePrefixView.NationalServicePrefixSearchFiledEnum.Prefix
            End Select
        End Get
    End Property

    Private ReadOnly Property SelectedNationalService() As NationalService
        Get
            ' Index 0 is the "- Select All -" entry and -1 means no selection. Both return
            ' Nothing, which LoadDataView passes to theView as the service.
            If cboNationalService.SelectedIndex > 0 Then
                ' Subtracting one skips the "- Select All -" entry: SelectedIndex 2 gives
                ' NationalServices(1), the second service.
                Return CType(theSystem.NationalServices(cboNationalService.SelectedIndex - 1), NationalService)
            Else
                Return Nothing
            End If
        End Get
    End Property

#End Region

#Region " Method "

    Friend Sub ShowAddNationalServicePrefix()
        ' Only this entry point shows the Add button.
        btnAdd.Visible = True
        ShowNationalServicePrefix()
        Me.Text = "O.T.I.I.S. CBS - Add National Service Perfix-"
    End Sub

    Friend Sub ShowNationalServicePrefix()

        ' theView must be set before LoadNationalService, because setting the combo selection
        ' raises SelectedIndexChanged, which runs LoadDataView.
        theView = theSystem.GetAllNationalServicePrefix

        cboSearchBy.SelectedIndex = 0
        tssSelectNationalService.Text = String.Empty

        ' Set current country
        lblCountry.Text = theSystem.CurrentLocation.City.Country.Description

        LoadNationalService()
        LoadDataView()

        Show()
    End Sub

    Private Sub LoadDataView()
        ' All three filter settings are assigned before RefreshFilter, so it applies them
        ' together. SearchCol gets the enum member's name, such as "Prefix".
        theView.NationalService = SelectedNationalService
        theView.RowFilter = Me.txtKeyword.Text.Trim
        theView.SearchCol = SelectedSearchColumn.ToString()
        theView.RefreshFilter()

        bsNationalServicePrefix.DataSource = theView
        dgNationalServicePrefix.AutoGenerateColumns = False
        dgNationalServicePrefix.DataSource = bsNationalServicePrefix

        ' Set Statusbar 
        tssSelectNationalService.Text = "No of National Services: " & CStr(bsNationalServicePrefix.Count)

    End Sub

    Private Sub LoadNationalService()
        cboNationalService.Items.Clear()
        cboNationalService.Items.Add("- Select All -") ' Add select all selection
        For Each theNationalService As NationalService In theSystem.NationalServices
            cboNationalService.Items.Add(theNationalService.Name)
        Next

        If cboNationalService.Items.Count > 0 Then
            cboNationalService.SelectedIndex = 0
        End If
    End Sub

    Private Sub txtKeyword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyword.KeyDown
        If e.KeyCode = Keys.Enter Then
            LoadDataView()
        End If

    End Sub

    Private Sub cboNationalService_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNationalService.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Handles both the Select button and a double-click on the grid. CurrentRow is Nothing when
    ''' the grid has no rows.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgNationalServicePrefix.DoubleClick

        If dgNationalServicePrefix.CurrentRow Is Nothing Then
            tssSelectNationalService.Text = "Invalid selection. Data Not Found"
            Return
        Else
            ' The edit form joins the same MDI parent as this form.
            Dim theForm As New frmNationalServicePrefix
            theForm.MdiParent = Me.MdiParent

            ' Show national service prefix
            theForm.ShowEdit(theView.GetNationalServicePrefix(dgNationalServicePrefix.CurrentRow.DataBoundItem))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim theForm As New frmNationalServicePrefix
        theForm.MdiParent = Me.MdiParent
        theForm.ShowAdd()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        ' Dispose follows Close so the form's resources are released at once.
        Me.Dispose()
    End Sub

#End Region
End Class
