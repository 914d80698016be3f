' Wraps one country row of the cached CBS data set as an editable object. Property writes go
' straight into the row, and every real change is stamped with the time and CurrentUser's name.
' Areas wraps each related area row.
Imports LordaNor

Public Class ISOCountry

#Region "Private Members"
    Private _Row As CBSDataSet.tblISOCountryRow
#End Region

#Region "Public Properties"
    Public Property ISOCountryCode() As String
        Get
            Return _Row.ISOCountryCode
        End Get

        Set(ByVal value As String)
            ' Writing an equal value is skipped, so the audit fields change only on a real edit.
            ' CurrentUser must already be set, because the stamp reads its Username.
            If _Row.ISOCountryCode <> value Then
                _Row.ISOCountryCode = value
                UpdateAuditData()
            End If
        End Set
    End Property

    Public Property CountryName() As String
        Get
            Return _Row.CountryName
        End Get

        Set(ByVal value As String)
            If _Row.CountryName <> value Then
                _Row.CountryName = value
                UpdateAuditData()
            End If
        End Set
    End Property


    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub
#End Region

#Region "Child Objects"

    ''' <summary>
    ''' Each read builds a new list of new Area wrappers, so adding to or removing from the returned
    ''' list changes nothing in the data.
    ''' </summary>
    Public ReadOnly Property Areas() As ArrayList
        Get
            Dim result As New ArrayList

            For Each tblAreaRow As CBSDataSet.tblAreaRow In _Row.GettblAreaRows
                result.Add(New Area(tblAreaRow))
            Next

            Return result
        End Get
    End Property
#End Region

#Region "Constructors"
    Friend Sub New(ByVal aRow As CBSDataSet.tblISOCountryRow)
        _Row = aRow
    End Sub

    ''' <summary>
    ''' Accepts a grid's DataBoundItem. Anything other than a DataRowView over a country row throws
    ''' InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf (DataBoundItem) Is DataRowView Then
            If TypeOf (DirectCast(DataBoundItem, DataRowView).Row) Is CBSDataSet.tblISOCountryRow Then
                _Row = DirectCast(DirectCast(DataBoundItem, DataRowView).Row, CBSDataSet.tblISOCountryRow)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub
#End Region


End Class
