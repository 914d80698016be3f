''' <summary>
''' Wires the Click event of its btnOK field to the btnOK_Click handler.
''' </summary>
Public Class frmMinimumCallSetting

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

    End Sub

End Class
