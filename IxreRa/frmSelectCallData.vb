' Shows a filterable grid of call data and opens follow-up forms from it. ShowCallData must be
' called first, because it fills theView, which every other method uses. LoadDataView reads the
' keyword box, the search-by combo and the billable combo, filters theView with them, binds the
' result to the grid and reports the row count. Search and billable changes rerun it, Select opens
' the current row in frmCallData, and Calculate computes all call charges before opening
' frmSelectCallCharge.
Imports BrameVo.CallDataView
Public Class frmSelectCallData

#Region " Class Scope Variable "
    Private WithEvents theView As BrameVo.CallDataView

#End Region
#Region " Properties "
    ''' <summary>
    ''' Converts the combo index to an enum member whose name becomes the view's search column, so
    ''' index 2 yields "NumberDialed".
    ''' </summary>
    Private ReadOnly Property SelectedSearchColumn() As BrameVo.CallDataView.CallDataSearchFiledEnum
        Get
            ' The index follows the order of cboSearchBy's items. Case Else also covers -1, since
            ' nothing selects an item before the first search, so the default search field is
            ' Extension (the call's original extension, as frmCallData shows it).
            Select Case cboSearchBy.SelectedIndex
                Case 0 : Return BrameVo.CallDataView.CallDataSearchFiledEnum.Extension
                Case 1 : Return BrameVo.CallDataView.CallDataSearchFiledEnum.AccountCode
                Case 2 : Return BrameVo.CallDataView.CallDataSearchFiledEnum.NumberDialed
                Case Else
                    Return BrameVo.CallDataView.CallDataSearchFiledEnum.Extension
            End Select

        End Get
    End Property

#End Region

#Region " Methods "

    Friend Sub ShowCallData()
        ' The data is fetched only here; later searches only refilter this same view.
        theView = theSystem.GetAllCallData()
        ' This is set before the handler below is attached, so it does not trigger a second load.
        cboIsBillable.SelectedIndex = 0

        '------------------------------
        ' Load Data to the List
        '------------------------------
        LoadDataView()

        '------------------------
        ' Add Event handler
        '-------------------------
        AddHandler cboIsBillable.SelectedIndexChanged, AddressOf cboIsBillable_SelectedIndexChanged

        ' Show form
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        '----------------------------------------------------------
        ' Configure the View
        '----------------------------------------------------------

        theView.RowFilter = txtKeyword.Text.Trim
        theView.SearchCol = SelectedSearchColumn.ToString()
        ' The raw combo index is passed, so the order of cboIsBillable's items must match what the
        ' view expects.
        theView.IsBillable = cboIsBillable.SelectedIndex
        ' Refreshed only after all three criteria are set, so the filter applies them together.
        theView.RefreshFilter()

        '---------------------------
        ' Bind Data
        '---------------------------
        bsParseCallData.DataSource = theView
        ' The grid shows only its designer-defined columns.
        dgParseCallData.AutoGenerateColumns = False
        dgParseCallData.DataSource = bsParseCallData

        ' This counts the filtered rows, for example "No of Record: 12".
        tssSelectCallData.Text = "No of Record: " & CStr(bsParseCallData.Count)

    End Sub

#End Region

#Region " Control Events"
    Private Sub cboIsBillable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        theSystem.CalcualateAllCallCharge()

        Dim o As New frmSelectCallCharge
        ' The new form shares this form's MDI container.
        o.MdiParent = Me.MdiParent
        o.ShowCallCharge()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, _
                                                                                        dgParseCallData.DoubleClick
        ' An empty or unselected grid stops here with a status message.
        If dgParseCallData.CurrentRow Is Nothing Then
            tssSelectCallData.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If


        Dim o As New frmCallData
        o.MdiParent = Me.MdiParent
        ' GetCallData turns the bound row into the record passed to frmCallData's editor.
        o.ShowEdit(theView.GetCallData(dgParseCallData.CurrentRow.DataBoundItem))

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub
#End Region

End Class
