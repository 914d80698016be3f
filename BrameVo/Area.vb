' Wraps one typed tblArea row as an area object: its columns become properties, and the audit
' columns are stamped whenever an editable value actually changes. The ISOCountry and BillingType
' wrappers are built from the row's parent rows when the object is constructed. Code inside the
' assembly can build an instance from the typed row directly. Other callers pass a data-bound
' item, which must be a DataRowView holding a tblArea row.
Imports LordaNor

Public Class Area

    ''' <summary>
    ''' Every property reads and writes this row directly, so each edit lands in the row the dataset
    ''' already holds.
    ''' </summary>
    Private _Row As CBSDataSet.tblAreaRow
    Private _ISOCountry As ISOCountry
    Private _BillingType As BillingType

    Public ReadOnly Property ISOCountry() As ISOCountry
        Get
            Return _ISOCountry
        End Get
    End Property

    ''' <summary>
    ''' The ISOCountry wrapper is built once in the constructor, and this setter does not rebuild
    ''' it. BillingTypeID and BillingType behave the same way.
    ''' </summary>
    Public Property ISOCountryCode() As String
        Get
            Return _Row.ISOCountryCode
        End Get
        Set(ByVal Value As String)
            ' The row is written and audited only on a real change, so assigning the code it
            ' already holds leaves LastUpdated and UpdatedBy untouched.
            If _Row.ISOCountryCode <> Value Then
                _Row.ISOCountryCode = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Public ReadOnly Property AreaID() As Integer
        Get
            Return _Row.AreaID
        End Get
    End Property

    Public ReadOnly Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
    End Property

    Public Property BillingTypeID() As Integer
        Get
            Return _Row.BillingTypeID
        End Get
        Set(ByVal Value As Integer)
            If _Row.BillingTypeID <> Value Then
                _Row.BillingTypeID = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Public Property Name() As String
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
    ''' Stamps the row with the current local time and the signed-in user's name; each setter calls
    ''' it after changing a column.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now()
        _Row.UpdatedBy = CurrentUser.Username

    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblAreaRow)
        _Row = aRow
        _ISOCountry = New ISOCountry(_Row.tblISOCountryRow)
        _BillingType = New BillingType(_Row.tblBillingTypeRow)

    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        ' Anything but a DataRowView over a tblArea row raises InvalidCastException, so a binding
        ' to the wrong table fails at construction.
        If TypeOf (DataBoundItem) Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf (.Row) Is CBSDataSet.tblAreaRow Then
                    _Row = CType(.Row, CBSDataSet.tblAreaRow)
                    _ISOCountry = New ISOCountry(_Row.tblISOCountryRow)
                    _BillingType = New BillingType(_Row.tblBillingTypeRow)
                Else
                    Throw New InvalidCastException
                End If

            End With
        Else
            Throw New InvalidCastException
        End If
    End Sub

End Class
