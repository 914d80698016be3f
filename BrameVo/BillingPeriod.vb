' Gives read-only access to one row of the billing period view for a location: its period code,
' date range, approval and posting flags, and time and meg markups. There are no setters and only
' a Friend constructor, so instances are created only from typed rows inside the assembly.
Imports LordaNor

Public Class BillingPeriod

    Private _Row As CBSDataSet.view_CYRETRAStblBillingPeriodRow

    Public ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
    End Property

    Public ReadOnly Property PeriodCode() As String
        Get
            Return _Row.PeriodCode
        End Get
    End Property

    Public ReadOnly Property Approved() As Boolean
        Get
            Return _Row.Approved
        End Get
    End Property

    Public ReadOnly Property Posted() As Boolean
        Get
            Return _Row.Posted
        End Get
    End Property

    Public ReadOnly Property TimeMarkup() As Decimal
        Get
            Return _Row.TimeMarkup
        End Get
    End Property

    Public ReadOnly Property MegMarkup() As Decimal
        Get
            Return _Row.MegMarkup
        End Get
    End Property

    Public ReadOnly Property DateFrom() As Date
        Get
            Return _Row.DateFrom
        End Get
    End Property

    Public ReadOnly Property DateTo() As Date
        Get
            Return _Row.DateTo
        End Get
    End Property

    ''' <summary>
    ''' Only the reference to the row is kept, so values read later reflect any change made to that
    ''' row in the dataset.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.view_CYRETRAStblBillingPeriodRow)
        _Row = aRow
    End Sub
End Class
