' Gives a flattened, filterable copy of the master area table with billing type and country names
' added. LoadTable builds it from MyZALDEZOData.tblArea and binds it as this view's Table. The
' RowChanged handler keeps the copy in step with master adds and edits, matching rows by AreaID.
' The ISOCountry and BillingType selections and the search text with its column all feed the
' filter, and each setter rebuilds the base filter through RefreshFilter.
Imports LordaNor.CBSDataSet
Imports ObretroLib
Imports BrameVo.CBSDataSetView


Public Class AreaView
    Inherits DataView



    Private WithEvents _SourceTable As tblAreaViewDataTable

    ''' <summary>
    ''' Because this field is declared WithEvents, the change handler is attached when the
    ''' constructor assigns it and detached when Dispose sets it to Nothing.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblAreaDataTable

    Public Enum AreaSearchFiledEnum
        Name
        ISOCountryName
    End Enum


    Private _BillingType As BillingType
    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal Value As BillingType)
            _BillingType = Value
            RefreshFilter()
        End Set
    End Property
    Private _ISOCountry As ISOCountry
    Public Property ISOCountry() As ISOCountry
        Get
            Return _ISOCountry
        End Get
        Set(ByVal Value As ISOCountry)
            _ISOCountry = Value
            RefreshFilter()
        End Set
    End Property

    Private _RowFilter As String = String.Empty
    ''' <summary>
    ''' Holds the user's search text rather than a filter expression; the base filter actually
    ''' applied is built by RefreshFilter from this text, SearchCol and the two selections.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal Value As String)
            ' A BindingSource given this view (under Mono) sets its own filter here, Nothing.
            _RowFilter = If(Value, String.Empty)
            RefreshFilter()
        End Set
    End Property

    Private _SearchCol As String = String.Empty
    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal Value As String)
            _SearchCol = Value
            RefreshFilter()
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        _OriginalTable = MyZALDEZOData.tblArea
        LoadTable()
    End Sub

    ''' <summary>
    ''' Add appends a view row and Change refreshes the row with the same AreaID; other actions
    ''' leave the copy as it is.
    ''' </summary>
    Private Sub _OriginalTable_tblAreaRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblAreaRowChangeEvent) Handles _OriginalTable.tblAreaRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If

    End Sub

    ''' <summary>
    ''' Uses the same mapping as the loop in LoadTable, so a column changed in one must be changed
    ''' in the other.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As tblAreaRow)
        With aRow
            Dim NewRow As tblAreaViewRow
            NewRow = _SourceTable.NewtblAreaViewRow
            NewRow.BillingTypeID = .BillingTypeID
            NewRow.BillingTypeName = .tblBillingTypeRow.Name
            NewRow.ISOCountryCode = .ISOCountryCode
            NewRow.ISOCountryName = .tblISOCountryRow.CountryName
            NewRow.AreaID = .AreaID
            NewRow.Name = .Name
            _SourceTable.Rows.Add(NewRow)
        End With
    End Sub

    ''' <summary>
    ''' Matches on AreaID only and rewrites every other column, including the billing type and
    ''' country names read again from the parent rows.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As tblAreaRow)
        'Find and Update the Row
        For Each cRow As tblAreaViewRow In _SourceTable.Select()
            If cRow.AreaID = Row.AreaID Then
                With cRow
                    .BillingTypeID = Row.BillingTypeID
                    .BillingTypeName = Row.tblBillingTypeRow.Name
                    .ISOCountryCode = Row.ISOCountryCode
                    .ISOCountryName = Row.tblISOCountryRow.CountryName
                    .Name = Row.Name
                End With
            End If
        Next

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub LoadTable()
        _SourceTable = New tblAreaViewDataTable
        For Each aRow As tblAreaRow In MyZALDEZOData.tblArea.Select
            With aRow
                Dim NewRow As tblAreaViewRow
                NewRow = _SourceTable.NewtblAreaViewRow
                NewRow.BillingTypeID = .BillingTypeID
                NewRow.BillingTypeName = .tblBillingTypeRow.Name
                NewRow.ISOCountryCode = .ISOCountryCode
                NewRow.ISOCountryName = .tblISOCountryRow.CountryName
                NewRow.AreaID = .AreaID
                NewRow.Name = .Name
                _SourceTable.Rows.Add(NewRow)
            End With
        Next
        _SourceTable.AcceptChanges()

        Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Expects the bound row to be a tblAreaViewRow; an item that is not a DataRowView gives
    ''' Nothing.
    ''' </summary>
    Public Function GetArea(ByVal DataBoundItem As Object) As Area
        If TypeOf DataBoundItem Is DataRowView Then
            Dim aRow As DataRowView = CType(DataBoundItem, DataRowView)
            Dim AreaID As Integer = CType(aRow.Row, tblAreaViewRow).AreaID
            Return GetArea(AreaID)
        Else
            Return Nothing
        End If

    End Function

    Private Function GetArea(ByVal AreaID As Integer) As Area
        For Each Row As tblAreaRow In MyZALDEZOData.tblArea.Select
            If Row.AreaID = AreaID Then
                Return New Area(Row)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Each input that is set adds its own condition: equal on ISOCountryCode and BillingTypeID,
    ''' and like on SearchCol when the text is not empty. Example: with BillingType set and text
    ''' "Nor" on SearchCol "Name", the query holds two conditions.
    ''' </summary>
    Private Sub RefreshFilter()
        Dim oSearchQuery As New SearchQuery
        If Not Me.ISOCountry Is Nothing Then
            oSearchQuery.addEqual("ISOCountryCode", Me.ISOCountry.ISOCountryCode)
        End If
        If Not Me.BillingType Is Nothing Then
            oSearchQuery.addEqual("BillingTypeID", Me.BillingType.BillingTypeID)
        End If
        If _RowFilter.Length > 0 Then
            oSearchQuery.addLike(_SearchCol, _RowFilter)
        End If
        MyBase.RowFilter = oSearchQuery.GetString
    End Sub
End Class
