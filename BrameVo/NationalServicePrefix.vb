Imports LordaNor

''' <summary>
''' Wraps one national service prefix of a country. Country and Prefix identify the row and cannot
''' be changed here.
''' </summary>
Public Class NationalServicePrefix
    Private _Row As CBSDataSet.tblNationalServicePrefixRow
    Private _Country As Country
    Private _NationalService As NationalService

    Public ReadOnly Property Country() As Country
        Get
            Return _Country
        End Get
    End Property

    Public ReadOnly Property Prefix() As String
        Get
            Return _Row.Prefix
        End Get
    End Property

    Public ReadOnly Property NationalService() As NationalService
        Get
            Return _NationalService
        End Get
    End Property

    ''' <summary>
    ''' NationalService was captured at construction. Changing this ID updates the row but not the
    ''' NationalService property of this instance.
    ''' </summary>
    Public Property NationalServiceID() As Integer
        Get
            Return _Row.NationalServiceID
        End Get
        Set(ByVal Value As Integer)
            If _Row.NationalServiceID <> Value Then
                _Row.NationalServiceID = Value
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

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblNationalServicePrefixRow)
        _Row = aRow
        _Country = New Country(aRow.view_CYRETRAStblCountryRow)
        _NationalService = New NationalService(aRow.tblNationalServiceRow)
    End Sub
End Class
