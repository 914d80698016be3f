' Shows the running executable's file version details in a rich text box, either modelessly with
' the system-info button hidden or as a modal dialog; both entry points fill the text before
' showing the form.
Partial Public Class frmAbout

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Friend Sub ShowAboutOnly()
        Call LoadAboutInfo()

        ' Only the modeless path hides this button; ShowAbout leaves it as designed.
        btnSysInfo.Visible = False

        Me.Show()
    End Sub

    Friend Sub ShowAbout()
        Call LoadAboutInfo()

        Me.ShowDialog()
    End Sub

    Private Sub LoadAboutInfo()
        Dim MyFileVersionInfo As FileVersionInfo

        MyFileVersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)

        Call rtxtAbout.Clear()

        Call rtxtAbout.AppendText("Product Name : " & MyFileVersionInfo.ProductName & ControlChars.CrLf)
        Call rtxtAbout.AppendText("Product Version : " & MyFileVersionInfo.ProductVersion & ControlChars.CrLf)

        Call rtxtAbout.AppendText(MyFileVersionInfo.LegalCopyright & ControlChars.CrLf)
        Call rtxtAbout.AppendText(MyFileVersionInfo.Comments & ControlChars.CrLf)
        Call rtxtAbout.AppendText(MyFileVersionInfo.LegalTrademarks)

        Call rtxtAbout.Select(0, 0)
        Call btnOK.Focus()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Call Me.Close()
        ' A form shown with ShowDialog is only hidden by Close, so Dispose releases it explicitly.
        Call Me.Dispose()
    End Sub
End Class
