' Wraps one international dial prefix row together with the country it belongs to. Prefix and
' IsActive write into the row without touching the audit fields, while Description also stamps the
' time and CurrentUser's name.
Imports LordaNor

Public Class InternationalDialPrefix

#Region "Private Members"
    Private _Row As CBSDataSet.tblInternationalDialPrefixRow
    ''' <summary>
    ''' This is built once in the constructor from the row's parent country row, so if that relation
    ''' is reassigned later, this object does not reflect it.
    ''' </summary>
    Private _Country As Country

#End Region

#Region "Public Properties"
    Public Property Prefix() As String
        Get
            Return _Row.Prefix
        End Get

        Set(ByVal value As String)
            If _Row.Prefix <> value Then
                _Row.Prefix = value
            End If
        End Set
    End Property

#End Region

#Region "Child Object"
    Public ReadOnly Property Country() As Country
        Get
            Return _Country
        End Get
    End Property

#End Region


#Region "Country Properties"
    Public Property Description() As String

        Get
            If _Row.IsDescriptionNull Then Return String.Empty
            Return _Row.Description
        End Get
        Set(ByVal Value As String)
            ' When the stored description is null, the equality check is skipped and the value is
            ' always written, so setting empty text on a null row still stamps the audit data.
            If Not _Row.IsDescriptionNull AndAlso _Row.Description = Value Then Exit Property
            _Row.Description = Value
            UpdateAuditData()
        End Set
    End Property

    Public Property IsActive() As Boolean
        Get
            Return _Row.IsActive
        End Get
        Set(ByVal value As Boolean)
            If _Row.IsActive = value Then Exit Property
            _Row.IsActive = value
        End Set
    End Property

#End Region

#Region "Helper Methods"
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub
#End Region

#Region "Constructors"
    Friend Sub New(ByVal aRow As CBSDataSet.tblInternationalDialPrefixRow)
        _Row = aRow
        _Country = New Country(aRow.view_CYRETRAStblCountryRow)
    End Sub

    ''' <summary>
    ''' Uses the same DataRowView check as ISOCountry. The country wrapper is built only after the
    ''' row type has been confirmed.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf (DataBoundItem) Is DataRowView Then
            If TypeOf (DirectCast(DataBoundItem, DataRowView).Row) Is CBSDataSet.tblInternationalDialPrefixRow Then
                _Row = DirectCast(DirectCast(DataBoundItem, DataRowView).Row, CBSDataSet.tblInternationalDialPrefixRow)

                _Country = New Country(_Row.view_CYRETRAStblCountryRow)

            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub
#End Region

End Class
