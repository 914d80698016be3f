Imports BrameVo
''' <summary>
''' Lists time bands for the current location, filtered by the two combo boxes, and opens the time
''' band form to edit the chosen row or to add a new one.
''' </summary>
Public Class frmSelectTimeBand


    ''' <summary>
    ''' Set by ShowTimeBand before the combos are filled, since their change handlers call
    ''' LoadDataView, which reads this view.
    ''' </summary>
    Private WithEvents theView As TimeBandView


    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            ' Index 0 is the "- Select All -" entry, so it means no prefix filter; any other index
            ' is shifted down one, e.g. item 3 maps to theSystem.ObretroPrefix(2). The combo
            ' items must stay in the collection's order.
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Uses the same offset rule as SelectedObretroPrefix; Nothing means no type filter.
    ''' </summary>
    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.TimeBandTypes(cboTimeBandType.SelectedIndex - 1)
            End If
        End Get
    End Property

    ''' <summary>
    ''' The Add button is made visible before ShowTimeBand runs, so the form first appears in add
    ''' mode, and its caption is then replaced.
    ''' </summary>
    Friend Sub ShowAddTimeBand()
        btnAdd.Visible = True
        ShowTimeBand()
        Me.Text = "O.T.I.I.S. CBS - Add Time Band -"
    End Sub

    Friend Sub ShowTimeBand()
        ' This must come before LoadObretroPrefix and LoadTimeBandType, because setting a combo's
        ' SelectedIndex can raise SelectedIndexChanged and so call LoadDataView.
        theView = theSystem.GetAllTimeBand
        tssSelectTimeBand.Text = String.Empty
        lblLocation.Text = theSystem.CurrentLocation.Description
        LoadObretroPrefix()
        LoadTimeBandType()
        LoadDataView()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Pushes both combo selections into the view as filters, where Nothing means no filter, and
    ''' rebinds the grid through bsTimeBand.
    ''' </summary>
    Private Sub LoadDataView()

        theView.TimeBandType = SelectedTimeBandType
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.RefreshFilter()

        bsTimeBand.DataSource = theView

        ' With automatic column generation off, only the columns defined on the grid are shown.
        dgTimeBand.AutoGenerateColumns = False
        dgTimeBand.DataSource = bsTimeBand

        ' Resets the red error colour that btnSelect_Click may have left, then shows the count
        ' read after the filter refresh.
        tssSelectTimeBand.ForeColor = Color.Black
        tssSelectTimeBand.Text = "No of Time Bands: " & bsTimeBand.Count
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Select All -")

        For Each thing As ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(thing.Name)

        Next thing
        ' Index 0 is "- Select All -", so the list starts without a prefix filter.
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Select All -")

        For Each thing As TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(thing.Name)
        Next thing
        cboTimeBandType.SelectedIndex = 0
    End Sub

    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTimeBandType.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboObretroPrefix.SelectedIndexChanged
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Handles both the Select button and a double-click on the grid. CurrentRow is Nothing when
    ''' the grid has no rows.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgTimeBand.DoubleClick
        If dgTimeBand.CurrentRow Is Nothing Then
            tssSelectTimeBand.ForeColor = Color.Red
            tssSelectTimeBand.Text = "Invalid selection. Data Not Found"
        Else

            Dim frm As New frmTimeBand
            frm.MdiParent = MdiParent
            ' The row's bound item is handed to theView.GetTimeBand to get the time band that is
            ' opened for editing.
            frm.ShowEdit(theView.GetTimeBand(dgTimeBand.CurrentRow.DataBoundItem))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frm As New frmTimeBand
        frm.MdiParent = MdiParent
        ' The current combo filters are passed on, so a "- Select All -" choice arrives as
        ' Nothing.
        frm.ShowAdd(theSystem.CurrentLocation, SelectedTimeBandType, SelectedObretroPrefix)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
