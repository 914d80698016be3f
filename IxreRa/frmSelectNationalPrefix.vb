' Lists the national prefixes of the current location's country, filtered by national call type
' and by a keyword matched in a chosen column, and opens a frmNationalPrefix to edit or add one.
' ShowNationalPrefix must run first: it fetches the view, fills the call-type combo and binds the
' grid. ShowAdddNationalPrefix does the same but also shows the Add button. Every later filter
' change (call type, Search click, Enter in the keyword box) goes through LoadDataView, which
' copies the form's state into the view and rebinds the grid.
Imports BrameVo
Imports System.Windows.Forms
Public Class frmSelectNationalPrefix

#Region " Win Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

#Region " My Fields "
    ''' <summary>
    ''' Assigned only in ShowNationalPrefix, and every other method uses it without a null check.
    ''' </summary>
    Private WithEvents theView As NationalPrefixView
#End Region
#Region " My Properties "
    Private ReadOnly Property SelectedNationalCallType() As NationalCallType
        Get
            ' Index 0 is the "- Select All -" entry, so item n maps to NationalCallTypes(n - 1):
            ' for example, index 2 gives the second call type. Index 0 or -1 (no selection) gives
            ' Nothing.
            If cboNationalCallType.SelectedIndex > 0 Then
                Return CType(theSystem.CurrentLocation.City.Country.NationalCallTypes(cboNationalCallType.SelectedIndex - 1), NationalCallType)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedSearchColumn() As NationalPrefixView.NationalPrefixSearchFiledEnum
        Get

            ' The combo order is Name, Prefix, Description, and any other index falls back to
            ' Name.
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return NationalPrefixView.NationalPrefixSearchFiledEnum.Name
                Case 1
                    Return NationalPrefixView.NationalPrefixSearchFiledEnum.Prefix
                Case 2
                    Return NationalPrefixView.NationalPrefixSearchFiledEnum.Description
                Case Else
                    Return NationalPrefixView.NationalPrefixSearchFiledEnum.Name
            End Select

        End Get

    End Property
#End Region
    Friend Sub ShowAdddNationalPrefix()
        btnAdd.Visible = True
        ShowNationalPrefix()
        Me.Text = "O.T.I.I.S. CBS - Add National Prefix -"
    End Sub
    Friend Sub ShowNationalPrefix()
        theView = theSystem.GetAllNationalPrefix()
        tssSelectNationalPrefix.Text = String.Empty
        lblLocation.Text = theSystem.CurrentLocation.Description
        LoadNationalCallType()
        cboSearchBy.SelectedIndex = 0
        LoadDataView()

        Me.Show()
    End Sub

    Private Sub LoadDataView()

        theView.NationalCallType = SelectedNationalCallType()
        theView.RefreshFilter()
        theView.RowFilter = txtKeyword.Text.Trim

        theView.SearchCol = SelectedSearchColumn.ToString

        bsNationalPrefix.DataSource = theView

        dgNationalPrefix.AutoGenerateColumns = False
        dgNationalPrefix.DataSource = bsNationalPrefix

        ' The count is the number of rows the binding source exposes after the filters are
        ' applied.
        tssSelectNationalPrefix.Text = "No of National Prefix: " & bsNationalPrefix.Count
    End Sub

    Private Sub LoadNationalCallType()
        Dim nct As NationalCallType
        cboNationalCallType.Items.Clear()
        cboNationalCallType.Items.Add("- Select All -")
        For Each nct In theSystem.CurrentLocation.City.Country.NationalCallTypes
            cboNationalCallType.Items.Add(nct.Name)
        Next
        cboNationalCallType.SelectedIndex = 0
    End Sub

    Private Sub cboNationalCallType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNationalCallType.SelectedIndexChanged
        LoadDataView()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmNewNationalPrefix As New frmNationalPrefix
        frmNewNationalPrefix.MdiParent = Me.MdiParent
        ' The new prefix gets Nothing as its call type when "- Select All -" is chosen.
        frmNewNationalPrefix.ShowAdd(SelectedNationalCallType)
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub


    ''' <summary>
    ''' A grid double-click takes the same path. CurrentRow is Nothing on an empty grid, so a status
    ''' message is shown instead.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgNationalPrefix.DoubleClick
        If dgNationalPrefix.CurrentRow Is Nothing Then
            tssSelectNationalPrefix.Text = "Invalid selection. Data Not Found"
        Else
            Dim frmEditNationalPrefix As New frmNationalPrefix
            frmEditNationalPrefix.MdiParent = Me.MdiParent
            frmEditNationalPrefix.ShowEdit(theView.GetNationalPrefix(dgNationalPrefix.CurrentRow.DataBoundItem))

        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtKeyword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyword.KeyDown
        ' Only Enter runs the search; other keys just edit the keyword.
        If e.KeyCode = Keys.Enter Then
            LoadDataView()
        End If
    End Sub
End Class
