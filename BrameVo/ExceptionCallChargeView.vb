' Shows the call charges in MyZALDEZOCallData.tblCallCharge whose ResultCode is not 1, as a
' DataView over a flattened view table built once in the constructor. Each copied charge carries
' the ObretroPrefix, billing type and result names from its parent rows. Null text columns become
' empty strings, and the origination time is also split into date and time text. Every property
' setter rebuilds the base row filter at once from the prefix, the result code and a Like search
' on one column.
Imports ObretroLib
Imports LordaNor
Public Class ExceptionCallChargeView
    Inherits DataView
    Private WithEvents _SourceTable As CBSDataSetView.tblExceptionCallChargeViewDataTable
    Friend WithEvents _OriginalTable As CBSCallDataSet.tblCallChargeDataTable
    Private _ObretroPrefix As ObretroPrefix
    Private _CalculateResultCode As CalculateResultCode
    ''' <summary>
    ''' Search text rather than a DataView expression; the base RowFilter is set only from
    ''' RefreshFilter.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    ''' <summary>
    ''' Name of the view column that the search text is matched against with Like.
    ''' </summary>
    Private _SearchCol As String = String.Empty
    Enum ExceptionCallChargeSearchFiledEnum
        Extension
        DateOrigination
    End Enum
    Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal Value As ObretroPrefix)
            _ObretroPrefix = Value
            Call RefreshFilter()
        End Set
    End Property
    Property CalculateResultCode() As CalculateResultCode
        Get
            Return _CalculateResultCode
        End Get
        Set(ByVal Value As CalculateResultCode)
            _CalculateResultCode = Value
            Call RefreshFilter()
        End Set
    End Property
    ''' <summary>
    ''' Text set here by a bound control becomes a Like search on SearchCol, combined with the
    ''' prefix and result code conditions. The getter returns that text, not the effective filter.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal Value As String)
            ' A BindingSource given this view (under Mono) sets its own filter here, Nothing.
            _RowFilter = If(Value, String.Empty)
            Call RefreshFilter()
        End Set
    End Property

    Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal Value As String)
            _SearchCol = Value
            Call RefreshFilter()
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        _OriginalTable = MyZALDEZOCallData.tblCallCharge
        Call LoadTable()
    End Sub
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblExceptionCallChargeViewDataTable
        For Each nRow As CBSCallDataSet.tblCallChargeRow In MyZALDEZOCallData.tblCallCharge.Select("ResultCode <> 1")
            Dim vNewrow As CBSDataSetView.tblExceptionCallChargeViewRow = _SourceTable.NewtblExceptionCallChargeViewRow
            vNewrow.pkid = nRow.pkid
            vNewrow.PeriodCode = nRow.PeriodCode
            vNewrow.LocationCode = nRow.LocationCode
            ' Null text columns become empty strings in the copy, so the Like filter and the
            ' display see a value instead of DBNull.
            If Not nRow.IsSiteIDNull Then
                vNewrow.SiteID = nRow.SiteID
            Else
                vNewrow.SiteID = ""
            End If
            If Not nRow.IsClientIDNull Then
                vNewrow.ClientID = nRow.ClientID
            Else
                vNewrow.ClientID = ""
            End If
            vNewrow.Extension = nRow.Extension

            If Not nRow.IsOriginalExtensionNull Then
                vNewrow.OriginalExtension = nRow.OriginalExtension
            Else
                vNewrow.OriginalExtension = ""
            End If

            vNewrow.ObretroPrefix = nRow.ObretroPrefix
            vNewrow.ObretroPrefixName = nRow.tblObretroPrefixStampRowParent.Name
            ' BillingTypeID stays null when the charge has none; only its name is blanked.
            If Not nRow.IsBillingTypeIDNull Then
                vNewrow.BillingTypeID = nRow.BillingTypeID
                vNewrow.BillingTypeName = nRow.tblBillingTypeStampRowParent.Name
            Else
                vnewrow.BillingTypeName = ""
            End If
            If Not nRow.IsDestinationNull Then
                vNewrow.Destination = nRow.Destination
            Else
                vNewrow.Destination = ""
            End If
            vNewrow.DateTimeOrigination = nRow.DateTimeOrigination
            ' Date and time are also stored as text so that DateOrigination can be searched with
            ' Like. FormatDateTime follows the current culture, so this text depends on the
            ' machine's regional settings.
            vNewrow.DateOrigination = FormatDateTime(nRow.DateTimeOrigination, DateFormat.ShortDate)
            vNewrow.TimeOrigination = FormatDateTime(nRow.DateTimeOrigination, DateFormat.LongTime)
            vNewrow.NumberDialed = nRow.NumberDialed
            vNewrow.Duration = nRow.Duration
            vNewrow.ChargeableDuration = nRow.ChargeableDuration
            vNewrow.ChargeAmount = nRow.ChargeAmount
            vNewrow.CallAmount = nRow.CallAmount

            vNewrow.CalculateResultCode = nRow.ResultCode
            vNewrow.CalculateResultName = nRow.tblCalculateResultCodeRow.Name
            _SourceTable.Rows.Add(vNewrow)
        Next
        ' Leaves the copied rows Unchanged so the view's row states start clean.
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub
    Private Function GetRateStamp(ByVal pkid As Guid) As RateStamp
        For Each nRow As CBSCallDataSet.tblRateStampRow In MyZALDEZOCallData.tblRateStamp.Select
            If nRow.pkid = pkid Then
                Return New RateStamp(nRow)
            End If
        Next
        Return Nothing
    End Function
    Private Sub RefreshFilter()
        Dim SearchString As SearchQuery = New SearchQuery
        If Me.ObretroPrefix IsNot Nothing Then
            SearchString.addEqual("ObretroPrefix", Me.ObretroPrefix.Prefix)
        End If
        If Me.CalculateResultCode IsNot Nothing Then
            SearchString.addEqual("CalculateResultCode", Me.CalculateResultCode.ResultCode)
        End If
        ' For example, SearchCol "Extension" with RowFilter "12" adds a Like condition on
        ' Extension alongside any equality on ObretroPrefix and CalculateResultCode; an empty
        ' RowFilter adds none.
        If _RowFilter.Length > 0 Then
            SearchString.addLike(_SearchCol, _RowFilter)
        End If
        MyBase.RowFilter = SearchString.GetString
    End Sub
End Class
