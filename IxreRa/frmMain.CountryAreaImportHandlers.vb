' Handles the main window's menu commands for countries, national service prefixes, areas and
' imports. Each view or add command creates a fresh selection form as an MDI child of this window
' and calls its show method for the chosen mode, so several such windows can be open at once.
' Import commands hand their work to the shared theSystem object: the file import after a file is
' picked, and the extension allocation reload after the user confirms. Two helpers show the
' current location and billing period codes in the status strip and close every open child window.
Imports System.Xml.Xsl
Imports BrameVo
Imports System.Data.SqlClient
Imports BrameVo.ObretroLib.ZALDEZOSystem
Imports ObretroLib


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click makes a new form instance, so repeated clicks open separate windows rather than
    ''' reusing one.
    ''' </summary>
    Private Sub AddISOCountryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddISOCountryToolStripMenuItem.Click

        Dim f As frmSelectISOCountry

        f = New frmSelectISOCountry
        f.MdiParent = Me
        f.ShowAddISOCountry()

    End Sub

    Private Sub AddNationalServicePrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNationalServicePrefixToolStripMenuItem.Click

        Dim f As frmSelectNationalServicePrefix

        f = New frmSelectNationalServicePrefix
        f.MdiParent = Me
        f.ShowAddNationalServicePrefix()

    End Sub

    Private Sub ViewISOCountryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewISOCountryToolStripMenuItem.Click

        Dim f As frmSelectISOCountry

        f = New frmSelectISOCountry
        f.MdiParent = Me
        f.ShowISOCountry()

    End Sub

    Private Sub ViewNationalServicePrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewNationalServicePrefixToolStripMenuItem.Click

        Dim f As frmSelectNationalServicePrefix

        f = New frmSelectNationalServicePrefix
        f.MdiParent = Me
        f.ShowNationalServicePrefix()

    End Sub

    Private Sub AddAreaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAreaToolStripMenuItem.Click

        Dim f As frmSelectArea
        f = New frmSelectArea
        f.MdiParent = Me
        f.ShowAddArea()

    End Sub

    Private Sub ViewAreaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewAreaToolStripMenuItem.Click

        Dim f As frmSelectArea
        f = New frmSelectArea
        f.MdiParent = Me
        f.ShowArea()

    End Sub

    Private Sub ImportUNBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportUNBToolStripMenuItem.Click
        Dim lsPickFile As New OpenFileDialog

        ' Only files ending in .UNB are listed, and the dialog offers no all-files option.
        lsPickFile.Filter = "Text Files (*.UNB)|*.UNB"

        ' On Cancel nothing is imported; otherwise the full path of the picked file is passed to
        ' theSystem.
        If lsPickFile.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            theSystem.ImportUNB(lsPickFile.FileName)
        End If
    End Sub


    Private Sub DispLocationAndPeriod()
        ' Both CurrentLocation and CurrentBillingPeriod must already be set, since their codes are
        ' read without a null check.
        tssLocation.Text = theSystem.CurrentLocation.LocationCode
        tssPeriod.Text = theSystem.CurrentBillingPeriod.PeriodCode
    End Sub

    Private Sub CloseChildForm()
        Dim i As Form

        For Each i In MdiChildren
            ' Each child is closed and then disposed so its resources are released right away.
            i.Close()
            i.Dispose()
        Next

    End Sub

    Private Sub TestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestToolStripMenuItem.Click
        theSystem.testCode()
    End Sub

    Private Sub ReLoadMELDATIXExtensionAllocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReLoadMELDATIXExtensionAllocationToolStripMenuItem.Click

        Dim l_result As DialogResult

        ' The default button is OK, so pressing Enter confirms the reload; Cancel or closing the
        ' box leaves the data untouched.
        l_result = MessageBox.Show("Do you want to reload ExtensionAllocation from MELDATIX?", "",
                                            MessageBoxButtons.OKCancel,
                                            MessageBoxIcon.Warning,
                                            MessageBoxDefaultButton.Button1)
        If l_result = Windows.Forms.DialogResult.OK Then
            theSystem.ImportExtensionAllocation()
        End If

    End Sub

End Class
