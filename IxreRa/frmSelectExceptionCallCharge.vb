' Lists exception call charges for the current location and lets the user narrow them by prefix,
' result code, keyword and search column. ShowExceptionCallCharge fetches the view once from
' theSystem and fills both combo boxes with a placeholder at index 0. It then sets the first
' search column and calls LoadDataView, which pushes the selections into the view and rebinds the
' grid. Enter in the keyword box, either combo change and the search button all call LoadDataView
' again. The status strip shows the row count and the Amount total read back from the grid.
Imports BrameVo

Public Class frmSelectExceptionCallCharge

    Private WithEvents theView As ExceptionCallChargeView

    Private ReadOnly Property SelectedSearchColumn() As ExceptionCallChargeView.ExceptionCallChargeSearchFiledEnum

        Get
            ' Index 1 is the only one that picks DateOrigination; index 0 and any other index,
            ' including -1 when nothing is selected, fall back to Extension.
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return ExceptionCallChargeView.ExceptionCallChargeSearchFiledEnum.Extension
                Case 1
                    Return ExceptionCallChargeView.ExceptionCallChargeSearchFiledEnum.DateOrigination
                Case Else
                    Return ExceptionCallChargeView.ExceptionCallChargeSearchFiledEnum.Extension
            End Select
        End Get

    End Property

    ''' <summary>
    ''' Index 0 is the placeholder, so item n maps to theSystem.ObretroPrefix(n - 1); Nothing for
    ''' the placeholder or no selection.
    ''' </summary>
    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix

        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1), ObretroPrefix)
            End If
        End Get

    End Property

    ''' <summary>
    ''' Same offset as SelectedObretroPrefix: item n maps to CalculationResultCodes(n - 1).
    ''' </summary>
    Private ReadOnly Property SelectedResult() As BrameVo.CalculateResultCode

        Get
            If cboResult.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.CalculationResultCodes(cboResult.SelectedIndex - 1), CalculateResultCode)
            End If
        End Get

    End Property



    Friend Sub ShowExceptionCallCharge()

        ' The view must exist before the combo boxes load below, because setting their
        ' SelectedIndex raises SelectedIndexChanged, which calls LoadDataView on theView.
        theView = theSystem.GetAllExcpetionCallCharge()

        tssSelectExceptionCallCharge.Text = String.Empty
        lblLocation.Text = theSystem.CurrentLocation.Description

        LoadObretroPrefix()

        ' While the prefixes load, cboResult may still be empty with index -1. SelectedResult
        ' returns Nothing for that, so the early refresh does not index past the list.
        LoadResultType()
        cboSearchBy.SelectedIndex = 0

        LoadDataView()

        Me.Show()

    End Sub

    Private Sub LoadDataView()

        theView.ObretroPrefix = SelectedObretroPrefix
        theView.CalculateResultCode = SelectedResult
        theView.RowFilter = txtKeyword.Text.Trim
        ' SearchCol takes the enum member name as text, for example "Extension" or
        ' "DateOrigination".
        theView.SearchCol = SelectedSearchColumn.ToString

        bsExceptionCallCharge.DataSource = theView
        dgParseCallData.AutoGenerateColumns = False
        dgParseCallData.DataSource = bsExceptionCallCharge

        ' The total is summed from the grid rows after rebinding, so it matches the filtered view.
        tssSelectExceptionCallCharge.Text = "No of Exception Call Charge: " & bsExceptionCallCharge.Count & "  Total amount: " & GetAmountSum()

    End Sub

    Private Function GetAmountSum() As Double
        Dim result As Double
        For i As Integer = 0 To dgParseCallData.RowCount - 1
            ' Each cell of the column named "Amount" is converted with CType, so every row must
            ' hold a value convertible to Double.
            result += CType(dgParseCallData.Rows(i).Cells("Amount").Value, Double)
        Next
        Return result
    End Function

    Private Sub LoadObretroPrefix()

        cboObretroPrefix.Items.Clear()
        ' The placeholder keeps items aligned one past theSystem.ObretroPrefix.
        cboObretroPrefix.Items.Add("- Please Select -")
        Dim currentObretroPrefix As ObretroPrefix
        For Each currentObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(currentObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0

    End Sub

    Private Sub LoadResultType()

        cboResult.Items.Clear()
        ' Uses the same placeholder scheme as cboObretroPrefix: item n maps to
        ' CalculationResultCodes(n - 1).
        cboResult.Items.Add("--Select--")
        Dim currentLocation As CalculateResultCode
        For Each currentLocation In theSystem.CalculationResultCodes
            cboResult.Items.Add(currentLocation.Name)
        Next
        cboResult.SelectedIndex = 0

    End Sub


    Private Sub txtKeyword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyword.KeyDown

        If e.KeyCode = Keys.Enter Then
            LoadDataView()
        End If

    End Sub

    Private Sub cboResult_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboResult.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboObretroPrefix.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        ' Once disposed, this instance cannot be shown again, so ShowExceptionCallCharge needs a
        ' new form afterwards.
        Me.Dispose()
    End Sub
End Class
