' The BillingTypeID and Name setters write through to the underlying row and stamp the audit
' fields only when the new value differs. The BillingType wrapper is built once, in the
' constructor, from the parent billing type row.
Imports LordaNor

''' <summary>
''' Wraps one national service. NationalServiceID identifies the row and cannot be changed here.
''' </summary>
Public Class NationalService
    Private _Row As CBSDataSet.tblNationalServiceRow
    Private _BillingType As BillingType

    Public ReadOnly Property NationalServiceID() As Integer
        Get
            Return _Row.NationalServiceID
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
            ' Changing the ID updates the row, but BillingType still wraps the billing type row
            ' read at construction.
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

    ''' <summary>
    ''' Stamps the local time from Now and CurrentUser's name, so CurrentUser must be set before any
    ''' setter changes a value.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblNationalServiceRow)
        _Row = aRow
        _BillingType = New BillingType(aRow.tblBillingTypeRow)
    End Sub
End Class
