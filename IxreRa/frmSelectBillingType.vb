''' <summary>
''' Lists billing types in a grid and opens a separate billing type form to edit the chosen row or
''' add a new one. ShowBillingType fetches the data into the binding source, binds the grid, writes
''' the record count to the status strip and shows the form; ShowAddBillingType also reveals the add
''' button first. Each opened form shares this form's MDI parent.
''' </summary>
Public Class frmSelectBillingType
    Friend Sub ShowAddBillingType()
        Me.btnAdd.Visible = True
        Me.ShowBillingType()
        Me.Text = "O.T.I.I.S. CBS - Add Billing Type -"
    End Sub

    Friend Sub ShowBillingType()
        bsBillingType.DataSource = theSystem.GetAllBillingType()
        Me.tssSelectBillingType.Text = String.Empty
        LoadDataView()
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        Me.dgBillingType.AutoGenerateColumns = False
        Me.dgBillingType.DataSource = bsBillingType
        Me.tssSelectBillingType.Text = "No of Billing Types: " & bsBillingType.Count
    End Sub

    ''' <summary>
    ''' Also handles grid double-click; with no current row it only reports on the status strip and
    ''' opens nothing.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgBillingType.DoubleClick
        If dgBillingType.CurrentRow Is Nothing Then
            tssSelectBillingType.Text = "Invalid selection. Data Not Found"
            Return
        End If
        Dim frmBillingType As New frmBillingType
        frmBillingType.MdiParent = Me.MdiParent
        frmBillingType.ShowEdit(New BrameVo.BillingType(dgBillingType.CurrentRow.DataBoundItem))
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmBillingType As New frmBillingType
        frmBillingType.MdiParent = Me.MdiParent
        frmBillingType.ShowAdd()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
