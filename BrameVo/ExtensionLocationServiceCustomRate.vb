' Wraps one custom-rate step row under an extension location service rate, identified by Sequence,
' and exposes Unit, Rate and Interval. The setters leave the row untouched when the value is
' unchanged; otherwise they write it and record who changed it and when.
Imports LordaNor

Public Class ExtensionLocationServiceCustomRate
#Region " Members & Properties "
    Private _Row As CBSDataSet.tblExtensionLocationServiceCustomRateRow
    Private _ExtensionLocationServiceRate As ExtensionLocationServiceRate
    Private _Sequence As Integer
#End Region

#Region " Public Constructors & Readonly Properties "
    Public ReadOnly Property ExtensionLocationServiceRate() As ExtensionLocationServiceRate
        Get
            Return _ExtensionLocationServiceRate
        End Get
    End Property

    Public ReadOnly Property Sequence() As Integer
        Get
            Return _Row.Sequence
        End Get
    End Property

    Public Property Unit() As Integer
        Get
            Return _Row.Unit
        End Get
        Set(ByVal Value As Integer)
            ' The early exit keeps LastUpdated and UpdatedBy from moving when a bound control
            ' writes back the same value.
            If _Row.Unit = Value Then Exit Property
            _Row.Unit = Value
            UpdateAuditData()
        End Set
    End Property

    Public Property Rate() As Decimal
        Get
            Return _Row.Rate
        End Get
        Set(ByVal Value As Decimal)
            If _Row.Rate = Value Then Exit Property
            _Row.Rate = Value
            UpdateAuditData()
        End Set
    End Property

    Public Property Interval() As Integer
        Get
            Return _Row.Interval
        End Get
        Set(ByVal Value As Integer)
            If _Row.Interval = Value Then Exit Property
            _Row.Interval = Value
            UpdateAuditData()
        End Set
    End Property

    ''' <summary>
    ''' Records the current time and CurrentUser's name.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblExtensionLocationServiceCustomRateRow)
        _Row = aRow
        ' Needs a parent location service rate row, because the parent wrapper is built from the
        ' relation straight away.
        _ExtensionLocationServiceRate = New ExtensionLocationServiceRate(aRow.tblExtensionLocationServiceRateRowParent)
    End Sub

    ''' <summary>
    ''' For data-bound items: only a DataRowView over this row type is accepted, and any other
    ''' object raises InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblExtensionLocationServiceCustomRateRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
                _ExtensionLocationServiceRate = New ExtensionLocationServiceRate(_Row.tblExtensionLocationServiceRateRowParent)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub
#End Region
End Class
