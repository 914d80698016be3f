''' <summary>
''' Lists areas in a grid filtered by billing type, ISO country and a keyword, and opens the area
''' editor for a chosen row or for a new area. ShowArea and ShowAddArea take a fresh area view from
''' theSystem, fill both filter combos, apply the filters and show the form. LoadDataView pushes the
''' current filter values into the shared theView and rebinds the grid. It runs on each combo
''' change, on Search and on Enter in the keyword box. Each filter combo starts with a "- Select All
''' -" entry, so combo index n maps to list item n-1.
''' </summary>
Public Class frmSelectArea

    Private WithEvents theView As BrameVo.AreaView

#Region "Property"

    Private ReadOnly Property SelectedSearchColumn() As BrameVo.AreaView.AreaSearchFiledEnum
        Get
            ' Only index 1 searches by Name; index 0 and any other index, including -1 with
            ' nothing selected, search by ISO country name.
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return BrameVo.AreaView.AreaSearchFiledEnum.ISOCountryName
                Case 1
                    Return BrameVo.AreaView.AreaSearchFiledEnum.Name
                Case Else
                    Return BrameVo.AreaView.AreaSearchFiledEnum.ISOCountryName
            End Select
        End Get
    End Property

    Private ReadOnly Property SelectedBillingType() As BrameVo.BillingType
        Get
            If cboBillingType.SelectedIndex > 0 Then
                ' Subtracts one to skip the "- Select All -" entry, so index 3 gives
                ' BillingTypes(2); that entry or no selection returns Nothing.
                Return theSystem.BillingTypes(cboBillingType.SelectedIndex() - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedISOCountry() As BrameVo.ISOCountry
        Get
            If cboISOCountry.SelectedIndex > 0 Then
                ' Same offset as the billing type, so index 1 gives ISOCountries(0).
                Return theSystem.ISOCountries(cboISOCountry.SelectedIndex() - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

#End Region

#Region "Utilities"

    Friend Sub ShowAddArea()
        btnAdd.Visible = True

        ShowArea()
        Me.Text = "O.T.I.I.S. CBS - Add Area -"
    End Sub

    Friend Sub ShowArea()
        'show all records in first page
        theView = theSystem.GetAllArea
        tssSelectArea.Text = String.Empty
        cboSearchBy.SelectedIndex = 0

        LoadBillingType()
        LoadISOCountry()
        LoadDataView()

        Me.Show()
    End Sub

    Private Sub LoadDataView()
        theView.BillingType = SelectedBillingType
        theView.ISOCountry = SelectedISOCountry
        ' The trimmed keyword and the search column are handed to the view, which applies them.
        theView.RowFilter = txtKeyword.Text.Trim
        theView.SearchCol = SelectedSearchColumn.ToString
        bsArea.DataSource = theView
        dgArea.AutoGenerateColumns = False
        dgArea.DataSource = bsArea
        ' bsArea.Count is taken after rebinding, so it counts only the rows that pass the current
        ' filters.
        tssSelectArea.Text = "No of Area : " & bsArea.Count
    End Sub

    Private Sub LoadISOCountry()
        cboISOCountry.Items.Clear()
        cboISOCountry.Items.Add("- Select All -")
        For Each c As BrameVo.ISOCountry In theSystem.ISOCountries
            cboISOCountry.Items.Add(c.CountryName)

        Next

        cboISOCountry.SelectedIndex = 0
    End Sub

    Private Sub LoadBillingType()
        cboBillingType.Items.Clear()
        cboBillingType.Items.Add("- Select All -")
        For Each c As BrameVo.BillingType In theSystem.BillingTypes
            cboBillingType.Items.Add(c.Name)

        Next

        If cboBillingType.Items.Count > 0 Then
            cboBillingType.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboBillingType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBillingType.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub cboISOCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboISOCountry.SelectedIndexChanged
        LoadDataView()
    End Sub

#End Region

#Region " Control Event "

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Also handles a double-click on the grid.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgArea.DoubleClick
        'verify if any record selected
        If dgArea.CurrentRow Is Nothing Then
            tssSelectArea.Text = "Invalid selection. Data Not Found"
        Else
            Dim fSubject As New frmArea
            fSubject.MdiParent = Me.MdiParent
            ' The row's bound item is passed to theView.GetArea to obtain the area to edit.
            fSubject.ShowEdit(theView.GetArea(dgArea.CurrentRow.DataBoundItem))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim fArea As New frmArea
        fArea.MdiParent = Me.MdiParent
        ' The new area starts with the current filter choices, either of which may be Nothing.
        fArea.ShowAdd(SelectedISOCountry, SelectedBillingType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtKeyword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyword.KeyDown
        ' Enter applies the keyword just as the Search button does.
        If e.KeyCode = Keys.Enter Then
            LoadDataView()
        End If
    End Sub

#End Region

End Class
