' Wraps one tblTimeBandTypeRow, exposing a read-only ID, an editable name and a friend-only active
' flag. Those setters write only on change and then stamp LastUpdated and UpdatedBy with the
' current time and user. The friend constructor takes the row directly, and the public one throws
' InvalidCastException unless it is given a DataRowView over a tblTimeBandTypeRow.
Imports LordaNor
Public Class TimeBandType
    Private _Row As CBSDataSet.tblTimeBandTypeRow

    ReadOnly Property TimeBandTypeID() As Integer
        Get
            Return _Row.TimeBandTypeID
        End Get
    End Property
    Property Name() As String
        Get
            Return _Row.Name
        End Get
        Set(ByVal Value As String)
            If _Row.Name <> Value Then
                _Row.Name = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Friend Property IsActive() As Boolean
        Get
            Return _Row.IsActive
        End Get
        Set(ByVal Value As Boolean)
            If _Row.IsActive <> Value Then
                _Row.IsActive = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub
    Friend Sub New(ByVal aRow As CBSDataSet.tblTimeBandTypeRow)
        _Row = aRow
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblTimeBandTypeRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
            Else : Throw New System.InvalidCastException
            End If
        Else : Throw New System.InvalidCastException
        End If
    End Sub

End Class
