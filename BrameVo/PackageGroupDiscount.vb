' Wraps a group discount row for one location and package. Amount is read-only, while Rate and
' IsActive can be edited. Each setter writes only when the value differs and then stamps the audit
' fields, and the Location and Package wrappers are built from the parent rows at construction.
Imports LordaNor
Public Class PackageGroupDiscount
    Private _Row As LordaNor.CBSDataSet.tblPackageGroupDiscountRow
    Private _Location As Location
    Private _Package As Package
    Public ReadOnly Property Location() As Location
        Get
            Return _Location
        End Get
    End Property
    Public ReadOnly Property Package() As Package
        Get
            Return _Package
        End Get
    End Property

    ''' <summary>
    ''' No setter, so the discount's amount can't be changed through this class.
    ''' </summary>
    Public ReadOnly Property Amount() As Decimal
        Get
            Return _Row.Amount
        End Get
    End Property


    Public Property Rate() As Decimal
        Get
            Return _Row.Rate
        End Get
        Set(ByVal Value As Decimal)
            ' Skipping equal values keeps a no-op assignment from touching the row or its
            ' LastUpdated stamp.
            If _Row.Rate <> Value Then
                _Row.Rate = Value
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
    ''' Writes the local time and current user's name after an effective change.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub
    Friend Sub New(ByVal aRow As CBSDataSet.tblPackageGroupDiscountRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
        _Package = New Package(aRow.tblPackageRow)
    End Sub
    ''' <summary>
    ''' Raises InvalidCastException unless given a DataRowView over a group discount row, including
    ''' when given Nothing.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf .Row Is CBSDataSet.tblPackageGroupDiscountRow Then
                    _Row = CType(.Row, CBSDataSet.tblPackageGroupDiscountRow)
                    _Location = New Location(_Row.view_CYRETRAStblLocationRow)
                    _Package = New Package(_Row.tblPackageRow)
                Else
                    Throw New InvalidCastException
                End If
            End With
        Else
            Throw New InvalidCastException
        End If
    End Sub
End Class
