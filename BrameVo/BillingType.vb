' Wraps a tblBillingType row with an editable name, description and active flag, stamping
' LastUpdated and UpdatedBy whenever one of them actually changes. Area builds one from its parent
' row. The public constructor accepts a data-bound DataRowView so a bound item can be wrapped
' directly.
Imports LordaNor

Public Class BillingType
    Private _Row As CBSDataSet.tblBillingTypeRow

    Public ReadOnly Property BillingTypeID() As Integer
        Get
            Return _Row.BillingTypeID
        End Get
    End Property
    Public Property Name() As String
        Get
            Return _Row.Name
        End Get
        Set(ByVal Value As String)
            ' Because of the <> check, assigning the same name again writes nothing and leaves the
            ' audit columns alone.
            If _Row.Name <> Value Then
                _Row.Name = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    Public Property Description() As String
        Get
            Return _Row.Description
        End Get
        Set(ByVal Value As String)
            If _Row.Description <> Value Then
                _Row.Description = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    Public Property IsActive() As Boolean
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
        _Row.LastUpdated = Now()
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblBillingTypeRow)
        _Row = aRow
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        ' Any bound item other than a DataRowView over a tblBillingType row raises
        ' InvalidCastException.
        If TypeOf (DataBoundItem) Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf (.Row) Is CBSDataSet.tblBillingTypeRow Then
                    _Row = CType(.Row, CBSDataSet.tblBillingTypeRow)
                Else
                    Throw New InvalidCastException
                End If

            End With
        Else
            Throw New InvalidCastException
        End If


    End Sub

End Class
