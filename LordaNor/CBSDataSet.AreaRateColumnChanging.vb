' Extends the typed dataset's area-rate table so code runs before the cap amount column changes.
Partial Class CBSDataSet
    Partial Class tblAreaRateDataTable

        ''' <summary>
        ''' Raised before the proposed value is stored in the row.
        ''' </summary>
        Private Sub tblAreaRateDataTable_ColumnChanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            ' Matched by column name.
            If (e.Column.ColumnName = Me.CapAmountColumn.ColumnName) Then
            End If

        End Sub

    End Class

End Class
