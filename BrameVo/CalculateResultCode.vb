' Read-only wrapper over a tblCalculateResultCode row in the call dataset, giving a numeric result
' code and its name; only code inside the assembly can construct it.
Imports LordaNor

Public Class CalculateResultCode
    Private _Row As CBSCallDataSet.tblCalculateResultCodeRow
    Public ReadOnly Property ResultCode() As Integer
        Get
            Return _Row.ResultCode
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return _Row.Name
        End Get
    End Property

    Friend Sub New(ByVal aRow As CBSCallDataSet.tblCalculateResultCodeRow)
        _Row = aRow
    End Sub
End Class
