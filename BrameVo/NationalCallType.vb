Imports LordaNor

''' <summary>
''' Wraps one national call type of a country. Setters write straight into the row and stamp the
''' audit fields; nothing in this class saves the row.
''' </summary>
Public Class NationalCallType
    Private _Row As CBSDataSet.tblNationalCallTypeRow
    Private _Country As Country
    Private _BillingType As BillingType

    Public ReadOnly Property NationalCallTypeID() As Integer
        Get
            Return _Row.NationalCallTypeID
        End Get
    End Property

    Public ReadOnly Property Country() As Country
        Get
            Return _Country
        End Get
    End Property

    ''' <summary>
    ''' Setting a billing type writes its ID into the row and keeps the given wrapper.
    ''' </summary>
    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal Value As BillingType)
            If _Row.BillingTypeID <> Value.BillingTypeID Then
                _Row.BillingTypeID = Value.BillingTypeID
                UpdateAuditData()
            End If
            _BillingType = Value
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

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    ''' <summary>
    ''' The country and billing type wrappers are built once here, from the related rows.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblNationalCallTypeRow)
        _Row = aRow
        _Country = New Country(aRow.view_CYRETRAStblCountryRow)
        _BillingType = New BillingType(aRow.tblBillingTypeRow)
    End Sub
End Class
