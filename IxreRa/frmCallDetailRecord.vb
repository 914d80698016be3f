Option Explicit On

Public Class frmCallDetailRecord

    ''' <summary>
    ''' Fills the location and period labels from the current system state and binds the grid before
    ''' showing the form, so it never appears empty.
    ''' </summary>
    Friend Sub ShowCallDetailRecord()
        lblLocation.Text = theSystem.CurrentLocation.Description
        lblPeriod.Text = theSystem.CurrentBillingPeriod.PeriodCode
        LoadData()
        Me.Show()
    End Sub

    Private Sub LoadData()
        bsCallDetail.DataSource = theSystem.GetAllCallDetail
        ' Turned off before the grid is bound, so only the columns set up in the designer appear.
        dgCallDetail.AutoGenerateColumns = False
        dgCallDetail.DataSource = bsCallDetail
        tssSelectLocation.Text = "No of Call Detail: " & bsCallDetail.Count
    End Sub

    Private Sub btnParse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParse.Click
        ' This grid is not reloaded after parsing.
        theSystem.ParseCallData()
        Dim fCallData As New frmSelectCallData
        ' Share this form's MDI parent so the selection screen opens in the same container.
        fCallData.MdiParent = Me.MdiParent
        fCallData.ShowCallData()
    End Sub

    ''' <summary>
    ''' Wired to btnClose despite its name.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
