Imports LordaNor
''' <summary>
''' Wrapper over a charge level row from the call data set, as a stamp records it.
''' </summary>
Public Class ChargingLevel
    Private _Row As CBSCallDataSet.tblChargeLevelRow

    Friend Sub New(ByVal aRow As CBSCallDataSet.tblChargeLevelRow)
        _Row = aRow
    End Sub
End Class
