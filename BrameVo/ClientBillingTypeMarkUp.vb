' Wraps a client's billing type markup row. Its Client, BillingType and ObretroPrefix are wrappers
' built once in the constructor, while Rate and IsActive are editable columns. Setters change the
' row only when the value differs, then stamp LastUpdated and UpdatedBy through UpdateAuditData.
' Callers pass either the typed row or a DataRowView from data binding.
Imports LordaNor

Public Class ClientBillingTypeMarkUp

#Region "Private Variables"

    Private _Row As CBSDataSet.tblClientBillingTypeMarkupRow
    Private _Client As Client
    Private _BillingType As BillingType
    Private _ObretroPrefix As ObretroPrefix

#End Region

#Region "Public Properties"

    Public ReadOnly Property Client() As Client
        Get
            Return _Client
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
            ' Equal values are not rewritten, so re-saving an unchanged markup rate, such as 1.15
            ' over 1.15, leaves the audit columns as they were.
            If _Row.Rate <> Value Then
                _Row.Rate = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Friend, so only code in this assembly can read or toggle the active flag. A real change is
    ''' audited like Rate.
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
#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Records who changed the row and when, from Now and CurrentUser.Username. It only edits the
    ''' in-memory row and saves nothing to the database.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

#End Region

#Region "Constructors"

    Friend Sub New(ByVal aRow As CBSDataSet.tblClientBillingTypeMarkupRow)
        _Row = aRow
        _Client = New Client(aRow.tblClientAllocationRowParent)
        _BillingType = New BillingType(aRow.tblBillingTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub

    ''' <summary>
    ''' Throws InvalidCastException unless the item is a DataRowView whose Row is a
    ''' tblClientBillingTypeMarkupRow. A Nothing item also throws.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientBillingTypeMarkupRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientBillingTypeMarkupRow)
                _Client = New Client(_Row.tblClientAllocationRowParent)
                _BillingType = New BillingType(_Row.tblBillingTypeRow)
                _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub

#End Region

End Class
