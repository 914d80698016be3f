' Shows one call record in a window where only the dialed number and billable flag can be changed.
' ShowEdit stores the record, fills the labels and the two editable controls, then shows the form.
' OK validates the number and, outside Add mode, writes both values back onto the stored record
' before closing; Cancel closes without writing anything.
Imports BrameVo

Public Class frmCallData
    Private _CallData As CallData
    Private CurrentMode As Mode

    Private ReadOnly Property MyCallData() As CallData
        Get
            Return _CallData
        End Get
    End Property

    Friend Sub ShowEdit(ByVal CallData As CallData)
        _CallData = CallData

        CurrentMode = Mode.Edit

        lblOriginalExtension.Text = MyCallData.Extension
        lblExtension.Text = MyCallData.AccountCode
        lblDateOfCall.Text = MyCallData.DateTimeOrigination.ToShortDateString
        lblTimeOfCall.Text = MyCallData.DateTimeOrigination.ToShortTimeString
        lblCallDataType.Text = MyCallData.CallDataTypeName
        lblDuration.Text = MyCallData.Duration.ToString

        txtNumberDialed.Text = MyCallData.NumberDialed
        cbIsBillable.Checked = MyCallData.isBillable

        ' Clears any status text left over from earlier use of the form.
        tssCallData.Text = String.Empty

        Me.Show()
    End Sub

    Friend Sub ShowAdd()
        CurrentMode = Mode.Add

        Me.Show()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
        Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A failed check leaves the form open with its message, so the user can correct the entry.
        If Not ValidateEntry() Then
            Exit Sub
        End If

        If CurrentMode = Mode.Add Then
        Else
            With MyCallData
                .NumberDialed = txtNumberDialed.Text.Trim
                .isBillable = cbIsBillable.Checked
            End With
        End If

        Close()
        Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean
        ' Both checks use the trimmed text, so an entry of only spaces counts as blank.
        If txtNumberDialed.Text.Trim.Length <= 0 Then
            tssCallData.Text = "Numberdialed cannot be blank"

            txtNumberDialed.SelectAll()
            txtNumberDialed.Focus()

            Return False
        End If

        If Not CheckNumeric(txtNumberDialed.Text.Trim) Then
            tssCallData.Text = "Prefix must be numberic only"

            txtNumberDialed.SelectAll()
            txtNumberDialed.Focus()

            Return False
        Else
            ' Clears a message left by an earlier failed attempt.
            tssCallData.Text = String.Empty
        End If

        Return True
    End Function

    Private Enum Mode
        Add
        Edit
    End Enum
End Class
