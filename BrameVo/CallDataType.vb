' Wraps one call data type row as a read-only ID and description pair. It can be built from a
' typed row or from a data-bound item.
Imports LordaNor

Public Class CallDataType
    Private _Row As CBSCallDataSet.tblCallDataTypeRow

    Public ReadOnly Property CallDataTypeID() As Integer
        Get
            Return _Row.CallDataTypeID
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return _Row.Description
        End Get
    End Property

#Region "Friend Constructor"
    Friend Sub New(ByVal aRow As CBSCallDataSet.tblCallDataTypeRow)
        _Row = aRow
    End Sub
#End Region

#Region " Public Constructor"
    ''' <summary>
    ''' Accepts only a DataRowView over a call data type row, such as a bound grid row's item.
    ''' Anything else throws InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSCallDataSet.tblCallDataTypeRow Then
                Me._Row = DirectCast(CType(DataBoundItem, DataRowView).Row, CBSCallDataSet.tblCallDataTypeRow)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub
#End Region

End Class
