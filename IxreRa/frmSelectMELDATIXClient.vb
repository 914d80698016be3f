' A modal picker for choosing a MELDATIX client. ShowClient fetches the client view from
' theSystem, fills the client-type list and shows the dialog. Each reload copies the client type,
' keyword and search column onto that view and rebinds the grid. Select stores the client behind
' the current grid row and closes with OK.
Imports System.Windows.Forms
Imports BrameVo

Public Class frmSelectMELDATIXClient
    ''' <summary>
    ''' Holds the filter settings between reloads; btnSelect also uses it to resolve grid rows back
    ''' into clients.
    ''' </summary>
    Private WithEvents theView As MELDATIXClientView
    Private _MELDATIXClient As MELDATIXClient
    Private ReadOnly Property SelectedSearchColumn() As MELDATIXClientView.MELDATIXClientSearchFiledEnum
        Get
            ' The order of the search-by items matters: index 0 gives ClientCode, 1 gives
            ' CompanyName, and any other index falls back to ClientCode.
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return MELDATIXClientView.MELDATIXClientSearchFiledEnum.ClientCode
                Case 1
                    Return MELDATIXClientView.MELDATIXClientSearchFiledEnum.CompanyName
                Case Else
                    Return MELDATIXClientView.MELDATIXClientSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property
    Private ReadOnly Property SelectedClientType() As BrameVo.ClientType
        Get
            ' Index 0 is the "- Select All -" entry, so it and -1 mean no type filter; index 2
            ' maps to ClientTypes(1).
            If cboClientType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.ClientTypes(cboClientType.SelectedIndex - 1)
            End If
        End Get
    End Property
    Public ReadOnly Property SelectedMELDATIXClient() As MELDATIXClient
        Get
            Return _MELDATIXClient
        End Get
    End Property
    Friend Sub ShowClient()
        ' theView must be set before LoadClientType, because setting its SelectedIndex raises the
        ' handler that calls LoadDataView.
        theView = theSystem.GetAllMELDATIXClient
        LoadClientType()
        cboSearchBy.SelectedIndex = 0

        LoadDataView()

        ' Blocks until closed; SelectedMELDATIXClient stays Nothing unless Select found a row.
        ShowDialog()
    End Sub
    Private Sub LoadDataView()
        theView.ClientType = SelectedClientType()
        theView.RowFilter = txtKeyword.Text.Trim
        ' The enum's name, such as "ClientCode", is passed as the column text.
        theView.SearchCol = SelectedSearchColumn.ToString

        bsMELDATIXClient.DataSource = theView
        dgMELDATIXClient.AutoGenerateColumns = False
        dgMELDATIXClient.DataSource = bsMELDATIXClient

        tssSelectMELDATIXClient.Text = "No of MELDATIX Client: " & bsMELDATIXClient.Count
    End Sub

    Private Sub LoadClientType()
        Dim theClientType As BrameVo.ClientType
        cboClientType.Items.Clear()
        cboClientType.Items.Add("- Select All -")
        For Each theClientType In theSystem.ClientTypes
            cboClientType.Items.Add(theClientType.Description)
        Next
        ' After Clear the index is -1, so this change raises SelectedIndexChanged.
        cboClientType.SelectedIndex = 0
    End Sub

    Private Sub cboClientType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClientType.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If dgMELDATIXClient.CurrentRow Is Nothing Then
            tssSelectMELDATIXClient.Text = "Invalid selection. Data Not Found"
        Else
            ' The row's bound item is passed back to the view to get the client object.
            _MELDATIXClient = theView.GetMELDATIXClient(dgMELDATIXClient.CurrentRow.DataBoundItem)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' A grid double-click re-runs the search instead of selecting.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click, dgMELDATIXClient.DoubleClick
        LoadDataView()
    End Sub

End Class
