Imports LordaNor

''' <summary>
''' Wraps one national prefix of a location. LocationCode and Prefix identify the row and cannot be
''' changed here.
''' </summary>
Public Class NationalPrefix
    Private _Row As CBSDataSet.tblNationalPrefixRow
    Private _Location As Location
    Private _NationalCallType As NationalCallType

    Public ReadOnly Property Location() As Location
        Get
            Return _Location
        End Get
    End Property

    Public ReadOnly Property Prefix() As String
        Get
            Return _Row.Prefix
        End Get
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

    ''' <summary>
    ''' Setting a call type writes its ID into the row and keeps the given wrapper.
    ''' </summary>
    Public Property NationalCallType() As NationalCallType
        Get
            Return _NationalCallType
        End Get
        Set(ByVal Value As NationalCallType)
            If _Row.NationalCallTypeID <> Value.NationalCallTypeID Then
                _Row.NationalCallTypeID = Value.NationalCallTypeID
                UpdateAuditData()
            End If
            _NationalCallType = Value
        End Set
    End Property

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    ''' <summary>
    ''' The location and call type wrappers are built once here, from the related rows.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblNationalPrefixRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
        _NationalCallType = New NationalCallType(aRow.tblNationalCallTypeRow)
    End Sub
End Class
