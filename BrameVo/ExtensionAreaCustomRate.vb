''' <summary>
''' Wraps one custom rate step row that hangs under an extension area rate, exposing its sequence,
''' unit, rate and interval. Each instance builds its own ExtensionAreaRate from the parent row, and
''' edits through the setters write straight into the row and stamp the audit columns.
''' </summary>
Public Class ExtensionAreaCustomRate

#Region "Fields"

    Private _Row As LordaNor.CBSDataSet.tblExtensionAreaCustomRateRow
    Private _ExtensionAreaRate As ExtensionAreaRate
    Private _Sequence As Integer

#End Region  'Fields

#Region "Properties"
    Public ReadOnly Property ExtensionAreaRate() As ExtensionAreaRate
        Get
            Return _ExtensionAreaRate
        End Get
    End Property

    Public ReadOnly Property Sequence() As Integer
        Get
            Return _Row.Sequence
        End Get
    End Property

    ''' <summary>
    ''' Unit, Rate and Interval share one rule: the row is written and UpdateAuditData runs only
    ''' when the new value differs, so re-assigning an equal value leaves LastUpdated untouched.
    ''' </summary>
    Public Property Unit() As Integer
        Get
            Return _Row.Unit
        End Get
        Set(ByVal Value As Integer)
            If _Row.Unit <> Value Then
                _Row.Unit = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Public Property Rate() As Decimal
        Get
            Return _Row.Rate
        End Get
        Set(ByVal Value As Decimal)
            If _Row.Rate <> Value Then
                _Row.Rate = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Public Property Interval() As Integer
        Get
            Return _Row.Interval
        End Get
        Set(ByVal Value As Integer)
            If _Row.Interval <> Value Then
                _Row.Interval = Value
                UpdateAuditData()
            End If
        End Set
    End Property

#End Region  'Properties

#Region "Methods"

    ''' <summary>
    ''' Stamps LastUpdated with Now and UpdatedBy with the current user's name on every real change.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = Globals.CurrentUser.Username
    End Sub

#Region "Constructors"

    'Constructor to add New 
    Friend Sub New(ByVal aRow As LordaNor.CBSDataSet.tblExtensionAreaCustomRateRow)
        ' The typed row must have a parent area rate row through the relation; a fresh
        ' ExtensionAreaRate wrapper is built for it each time.
        _Row = aRow
        _ExtensionAreaRate = New ExtensionAreaRate(aRow.tblExtensionAreaRateRowParent)
    End Sub

    'Constructor to edit and delete data
    Public Sub New(ByVal DataBoundItem As Object)
        ' Accepts a grid's bound item; it must be a DataRowView whose Row is a custom rate row,
        ' otherwise InvalidCastException is thrown before any field is set.
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is LordaNor.CBSDataSet.tblExtensionAreaCustomRateRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, LordaNor.CBSDataSet.tblExtensionAreaCustomRateRow)
                _ExtensionAreaRate = New ExtensionAreaRate(_Row.tblExtensionAreaRateRowParent)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub
#End Region

#End Region  'Methods

End Class
