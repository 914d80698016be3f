' Wraps a markup row with wrappers for its location, package, billing type and prefix parent rows,
' built at construction. Rate and IsActive write to the row only when the value changes, and then
' stamp LastUpdated and UpdatedBy with the current time and user.
Imports LordaNor
''' <summary>
''' Markup rate for one location, package, billing type and ObretroPrefix. Only Rate and IsActive
''' can be changed through this class.
''' </summary>
Public Class PackageBillingTYpeMarkUp
    Private _Row As LordaNor.CBSDataSet.tblPackageBillingTypeMarkupRow
    Private _Location As Location
    Private _Package As Package
    Private _BillingType As BillingType
    Private _ObretroPrefix As ObretroPrefix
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
    Public ReadOnly Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
    End Property
    Public ReadOnly Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
    End Property

    Public Property Rate() As Decimal
        Get
            Return _Row.Rate
        End Get
        Set(ByVal Value As Decimal)
            ' Assigning the current rate skips both the write and the audit stamp.
            If _Row.Rate <> Value Then
                _Row.Rate = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Friend, so toggling a markup on or off is limited to this assembly, while Rate is public.
    ''' </summary>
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
    ''' <summary>
    ''' The parent wrappers are fixed at construction and keep pointing at the parent rows related
    ''' at that moment.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblPackageBillingTypeMarkupRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
        _Package = New Package(aRow.tblPackageRow)
        _BillingType = New BillingType(aRow.tblBillingTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub
    ''' <summary>
    ''' Accepts a grid's bound item. Nothing, a non-DataRowView, or a view over another table all
    ''' raise InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf .Row Is CBSDataSet.tblPackageBillingTypeMarkupRow Then
                    _Row = CType(.Row, CBSDataSet.tblPackageBillingTypeMarkupRow)
                    _Location = New Location(_Row.view_CYRETRAStblLocationRow)
                    _Package = New Package(_Row.tblPackageRow)
                    _BillingType = New BillingType(_Row.tblBillingTypeRow)
                    _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
                Else
                    Throw New InvalidCastException
                End If
            End With
        Else
            Throw New InvalidCastException
        End If
    End Sub
End Class
