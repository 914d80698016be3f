' Wraps one typed tblObretroPrefixRow and exposes its Prefix, Name and IsActive columns as
' editable properties. Each setter writes to the row only when the new value differs. After a real
' change it stamps LastUpdated and UpdatedBy through UpdateAuditData, so assigning an unchanged
' value leaves the audit columns alone.
Imports LordaNor
Public Class ObretroPrefix
    Private _Row As CBSDataSet.tblObretroPrefixRow


    Property Prefix() As String
        Get
            Return _Row.Prefix
        End Get
        Set(ByVal Value As String)
            If _Row.Prefix <> Value Then
                _Row.Prefix = Value
                UpdateAuditData()
            End If
        End Set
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

    Property IsActive() As Boolean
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
    Friend Sub New(ByVal aRow As CBSDataSet.tblObretroPrefixRow)
        _Row = aRow
    End Sub
    ''' <summary>
    ''' Accepts an item taken from a data-bound control. It throws InvalidCastException unless the
    ''' item is a DataRowView whose row is a tblObretroPrefixRow, so this constructor never stores a
    ''' row from another table.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblObretroPrefixRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
            Else : Throw New System.InvalidCastException
            End If
        Else : Throw New System.InvalidCastException
        End If
    End Sub

End Class
