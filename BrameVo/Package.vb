' Wraps one package row so callers can read its ID and edit its name and active flag. Each edit
' writes straight into the underlying DataRow and then stamps who made the change and when.
Imports LordaNor
Public Class Package
    Dim _Row As CBSDataSet.tblPackageRow
    Public ReadOnly Property PackageID() As Integer
        Get
            Return _Row.PackageID
        End Get
    End Property

    Public Property PackageName() As String
        Get
            Return _Row.PackageName
        End Get
        Set(ByVal Value As String)
            ' Comparing first means that assigning the current name leaves the row and its audit
            ' stamp untouched.
            If _Row.PackageName <> Value Then
                _Row.PackageName = Value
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
    ''' <summary>
    ''' Stamps LastUpdated with the local time and UpdatedBy with the current user, and is called
    ''' only after a value has actually changed.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub
    Friend Sub New(ByVal aRow As CBSDataSet.tblPackageRow)
        _Row = aRow
    End Sub
    ''' <summary>
    ''' Accepts a bound grid item. Anything that is not a DataRowView over a package row, including
    ''' Nothing, raises InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf .Row Is CBSDataSet.tblPackageRow Then
                    _Row = CType(.Row, CBSDataSet.tblPackageRow)
                Else
                    Throw New InvalidCastException
                End If
            End With
        Else
            Throw New InvalidCastException
        End If
    End Sub
End Class
