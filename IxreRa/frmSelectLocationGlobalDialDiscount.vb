' Lists the current location's global dial discounts in a grid and opens an edit or add form from
' it. ShowGlobalDialDiscount loads the view from theSystem, binds it through the binding source
' and shows the form, while ShowAddGlobalDialDiscount also reveals Add. Select, double-click and
' Add each open a new frmLocationGlobalDialDiscount under the same MDI parent.
Imports System.Windows.Forms
Imports BrameVo
Imports ObretroLib

Public Class frmSelectLocationGlobalDialDiscount

    Private WithEvents theView As LocationGlobalDialDiscountView

    Friend Sub ShowAddGlobalDialDiscount()
        Me.btnAdd.Visible = True
        Me.ShowGlobalDialDiscount()
        ' This title is set after the form is already shown, so it replaces the title that was
        ' showing.
        Me.Text = "O.T.I.I.S. CBS - Add Global Dial Discount -"
    End Sub
    Friend Sub ShowGlobalDialDiscount()
        theView = theSystem.GetAllLocationGlobalDialDiscount
        Me.tssSelectGlobalDialDiscount.Text = String.Empty
        Me.lblLocation.Text = theSystem.CurrentLocation.Description
        Me.LoadDataView()
        Me.Show()
    End Sub
    Private Sub LoadDataView()
        Me.bsGlobalDialDiscount.DataSource = theView
        Me.dgGlobalDialDiscount.AutoGenerateColumns = False
        Me.dgGlobalDialDiscount.DataSource = bsGlobalDialDiscount
        Me.tssSelectGlobalDialDiscount.ForeColor = Color.Black
        ' Counts the bound rows; three discounts give "No of Global Dial Discounts: 3".
        Me.tssSelectGlobalDialDiscount.Text = "No of Global Dial Discounts: " & Me.bsGlobalDialDiscount.Count
    End Sub
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgGlobalDialDiscount.DoubleClick
        ' With no current row, as in an empty grid, the status turns red and no editor opens.
        If Me.dgGlobalDialDiscount.CurrentRow Is Nothing Then
            Me.tssSelectGlobalDialDiscount.ForeColor = Color.Red
            Me.tssSelectGlobalDialDiscount.Text = "Invalid selection. Data Not Found"
        Else
            With New frmLocationGlobalDialDiscount
                .MdiParent = Me.MdiParent
                ' The bound row object is passed back to theView to get the item to edit.
                .ShowEdit(theView.GetLocationGlobalDialDiscount(Me.dgGlobalDialDiscount.CurrentRow.DataBoundItem))
            End With
        End If
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        With New frmLocationGlobalDialDiscount
            .MdiParent = Me.MdiParent
            .ShowAdd()
        End With
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
