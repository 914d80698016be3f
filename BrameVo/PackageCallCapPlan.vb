' Wraps a call cap plan row for one location and package, exposing its free amount, charge amount
' and active flag for editing. Each setter writes to the row only when the value differs and then
' stamps the audit fields. Both constructors build Location and Package wrappers from the row's
' parent rows.
Imports LordaNor
Public Class PackageCallCapPlan
    Private _Row As LordaNor.CBSDataSet.tblPackageCallCapPlanRow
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

    Public Property FreeAmount() As Decimal
        Get
            Return _Row.FreeAmount
        End Get
        Set(ByVal Value As Decimal)
            ' The comparison keeps a no-op assignment from touching the row or moving LastUpdated.
            If _Row.FreeAmount <> Value Then
                _Row.FreeAmount = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    Public Property ChargeAmount() As Decimal
        Get
            Return _Row.ChargeAmount
        End Get
        Set(ByVal Value As Decimal)
            If _Row.ChargeAmount <> Value Then
                _Row.ChargeAmount = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the rate classes, this plan's IsActive is public, so any caller can switch it.
    ''' </summary>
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
    ''' Records the local time and the current user's name on the row after an effective change.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub
    ''' <summary>
    ''' The Location and Package wrappers are built once here from the parents related at
    ''' construction.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblPackageCallCapPlanRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
        _Package = New Package(aRow.tblPackageRow)
    End Sub
    ''' <summary>
    ''' Raises InvalidCastException unless the item is a DataRowView over a call cap plan row. This
    ''' covers Nothing as well.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf .Row Is CBSDataSet.tblPackageCallCapPlanRow Then
                    _Row = CType(.Row, CBSDataSet.tblPackageCallCapPlanRow)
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
