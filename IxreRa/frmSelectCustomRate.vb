' Shows the custom rates that belong to one parent rate, and opens the add or edit form for them.
' A caller passes a charge level, a rate type and the parent rate object to ShowAddCustomRate.
' That method keeps the rate in the one field matching that pair, titles the window and loads the
' grid. LoadDataView asks that stored rate for its custom rate view, binds it to the grid through
' bsCustomRate and writes the row count into the status strip. The add and select handlers branch
' on the same pair and hand either the parent rate or a wrapped grid row to a new frmCustomRate.
' ShowAddCustomRate must run first, because every other path reads the pair and the rate it
' stores.
Option Strict On

Imports BrameVo.modScman

''' <summary>
''' The four Select Case cascades in this class cover the same fifteen pairs of rate type and charge
''' level. A new rate type or charge level has to be added to ShowAddCustomRate, LoadDataView,
''' btnAdd_Click and btnSelect_Click together, or that pair falls through every branch and nothing
''' happens for it.
''' </summary>
Public Class frmSelectCustomRate
    ''' <summary>
    ''' There are fifteen parent rate slots, one per pair of rate type and charge level.
    ''' ShowAddCustomRate fills only the slot matching the pair it is given, so the other fourteen
    ''' stay Nothing for the life of the form.
    ''' </summary>
    Private _DefaultCountryRate As BrameVo.CountryRate
    Private _DefaultAreaRate As BrameVo.AreaRate
    Private _DefaultNationalRate As BrameVo.NationalRate
    Private _DefaultNationalServiceRate As BrameVo.NationalServiceRate
    Private _DefaultLocationServiceRate As BrameVo.LocationServiceRate
    Private _DefaultClientCountryRate As BrameVo.ClientCountryRate
    Private _DefaultClientAreaRate As BrameVo.ClientAreaRate
    Private _DefaultClientNationalRate As BrameVo.ClientNationalRate
    Private _DefaultClientNationalServiceRate As BrameVo.ClientNationalServiceRate
    Private _DefaultClientLocationServiceRate As BrameVo.ClientLocationServiceRate
    Private _DefaultExtensionCountryRate As BrameVo.ExtensionCountryRate
    Private _DefaultExtensionAreaRate As BrameVo.ExtensionAreaRate
    Private _DefaultExtensionNationalRate As BrameVo.ExtensionNationalRate
    Private _DefaultExtensionNationalServiceRate As BrameVo.ExtensionNationalServiceRate
    Private _DefaultExtensionLocationServiceRate As BrameVo.ExtensionLocationServiceRate
    ''' <summary>
    ''' The rate type and charge level picked in ShowAddCustomRate. Together they decide which of
    ''' the fifteen fields is live, and which BrameVo methods and classes every later branch uses.
    ''' </summary>
    Private _DefaultRateType As BrameVo.enumRateType
    Private _DefaultChargeLevel As BrameVo.enumChargeLevel

#Region "Global Property Region"
    ''' <summary>
    ''' These are private read-only accessors over the fields. Only ShowAddCustomRate assigns the
    ''' fields, so the chosen pair and parent rate stay fixed between calls to it.
    ''' </summary>
    Private ReadOnly Property DefaultCountryRate() As BrameVo.CountryRate
        Get
            Return _DefaultCountryRate
        End Get
    End Property
    Private ReadOnly Property DefaultAreaRate() As BrameVo.AreaRate
        Get
            Return _DefaultAreaRate
        End Get
    End Property
    Private ReadOnly Property DefaultNationalRate() As BrameVo.NationalRate
        Get
            Return _DefaultNationalRate
        End Get
    End Property
    Private ReadOnly Property DefaultNationalServiceRate() As BrameVo.NationalServiceRate
        Get
            Return _DefaultNationalServiceRate
        End Get
    End Property
    Private ReadOnly Property DefaultLocationServiceRate() As BrameVo.LocationServiceRate
        Get
            Return _DefaultLocationServiceRate
        End Get
    End Property
    ''' <summary>
    ''' These are client-level parents, read only when DefaultChargeLevel is Client.
    ''' </summary>
    Private ReadOnly Property DefaultClientCountryRate() As BrameVo.ClientCountryRate
        Get
            Return _DefaultClientCountryRate
        End Get
    End Property
    Private ReadOnly Property DefaultClientAreaRate() As BrameVo.ClientAreaRate
        Get
            Return _DefaultClientAreaRate
        End Get
    End Property
    Private ReadOnly Property DefaultClientNationalRate() As BrameVo.ClientNationalRate
        Get
            Return _DefaultClientNationalRate
        End Get
    End Property
    Private ReadOnly Property DefaultClientNationalServiceRate() As BrameVo.ClientNationalServiceRate
        Get
            Return _DefaultClientNationalServiceRate
        End Get
    End Property
    Private ReadOnly Property DefaultClientLocationServiceRate() As BrameVo.ClientLocationServiceRate
        Get
            Return _DefaultClientLocationServiceRate
        End Get
    End Property
    ''' <summary>
    ''' These are extension-level parents, read only when DefaultChargeLevel is Extension.
    ''' </summary>
    Private ReadOnly Property DefaultExtensionCountryRate() As BrameVo.ExtensionCountryRate
        Get
            Return _DefaultExtensionCountryRate
        End Get
    End Property
    Private ReadOnly Property DefaultExtensionAreaRate() As BrameVo.ExtensionAreaRate
        Get
            Return _DefaultExtensionAreaRate
        End Get
    End Property
    Private ReadOnly Property DefaultExtensionNationalRate() As BrameVo.ExtensionNationalRate
        Get
            Return _DefaultExtensionNationalRate
        End Get
    End Property
    Private ReadOnly Property DefaultExtensionNationalServiceRate() As BrameVo.ExtensionNationalServiceRate
        Get
            Return _DefaultExtensionNationalServiceRate
        End Get
    End Property
    Private ReadOnly Property DefaultExtensionLocationServiceRate() As BrameVo.ExtensionLocationServiceRate
        Get
            Return _DefaultExtensionLocationServiceRate
        End Get
    End Property
    ''' <summary>
    ''' The outer key of every cascade in the class.
    ''' </summary>
    Private ReadOnly Property DefaultRateType() As BrameVo.enumRateType
        Get
            Return _DefaultRateType
        End Get
    End Property
    ''' <summary>
    ''' The inner key of every cascade; it picks the location, client or extension variant of the
    ''' chosen rate type.
    ''' </summary>
    Private ReadOnly Property DefaultChargeLevel() As BrameVo.enumChargeLevel
        Get
            Return _DefaultChargeLevel
        End Get
    End Property
#End Region

#Region "Display Region"
    ''' <summary>
    ''' This is the entry point of the form. Rate is typed Object so that one signature serves all
    ''' fifteen pairs, and the inner CType casts it to the class the pair expects. A Nothing Rate
    ''' casts to Nothing and then fails in LoadDataView when its custom rate list is requested. A
    ''' pair that no Case matches leaves every field and the window title unchanged, though the form
    ''' is still shown.
    ''' </summary>
    Friend Sub ShowAddCustomRate(ByVal ChargeLevel As BrameVo.enumChargeLevel, ByVal RateType As BrameVo.enumRateType, ByVal Rate As Object)
        ' The pair is stored before the Select, so the cascade here and the later event handlers
        ' all read the same pair through the properties.
        _DefaultChargeLevel = ChargeLevel
        _DefaultRateType = RateType
        Select Case DefaultRateType
            ' For example, RateType CountryRate with ChargeLevel Client stores Rate in
            ' _DefaultClientCountryRate and sets the client country title; the other fourteen
            ' fields stay Nothing.
            Case BrameVo.enumRateType.CountryRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        _DefaultCountryRate = CType(Rate, BrameVo.CountryRate)
                        Me.Text = "O.T.I.I.S. CBS - Select Country Custom Rate -"
                    Case BrameVo.enumChargeLevel.Client
                        ' Under Option Strict On, a Rate of another class throws
                        ' InvalidCastException here before the form is shown, for example a plain
                        ' CountryRate passed with charge level Client.
                        _DefaultClientCountryRate = CType(Rate, BrameVo.ClientCountryRate)
                        Me.Text = "O.T.I.I.S. CBS - Select Client Country Custom Rate -"
                    Case BrameVo.enumChargeLevel.Extension
                        _DefaultExtensionCountryRate = CType(Rate, BrameVo.ExtensionCountryRate)
                        Me.Text = "O.T.I.I.S. CBS - Select Extension Country Custom Rate -"
                End Select
            Case BrameVo.enumRateType.AreaRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        _DefaultAreaRate = CType(Rate, BrameVo.AreaRate)
                        Me.Text = "O.T.I.I.S. CBS - Select Area Custom Rate -"
                    Case BrameVo.enumChargeLevel.Client
                        _DefaultClientAreaRate = CType(Rate, BrameVo.ClientAreaRate)
                        Me.Text = "O.T.I.I.S. CBS - Select Client Area Custom Rate -"
                    Case BrameVo.enumChargeLevel.Extension
                        _DefaultExtensionAreaRate = CType(Rate, BrameVo.ExtensionAreaRate)
                        Me.Text = "O.T.I.I.S. CBS - Select Extension Area Custom Rate -"
                End Select
            Case BrameVo.enumRateType.NationalRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        _DefaultNationalRate = CType(Rate, BrameVo.NationalRate)
                        Me.Text = "O.T.I.I.S. CBS - Select National Custom Rate -"
                    Case BrameVo.enumChargeLevel.Client
                        _DefaultClientNationalRate = CType(Rate, BrameVo.ClientNationalRate)
                        Me.Text = "O.T.I.I.S. CBS - Select Client National Custom Rate -"
                    Case BrameVo.enumChargeLevel.Extension
                        _DefaultExtensionNationalRate = CType(Rate, BrameVo.ExtensionNationalRate)
                        Me.Text = "O.T.I.I.S. CBS - Select Extension National Custom Rate -"
                End Select
            Case BrameVo.enumRateType.NationalServiceRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        _DefaultNationalServiceRate = CType(Rate, BrameVo.NationalServiceRate)
                        Me.Text = "O.T.I.I.S. CBS - Select National Service Custom Rate -"
                    Case BrameVo.enumChargeLevel.Client
                        _DefaultClientNationalServiceRate = CType(Rate, BrameVo.ClientNationalServiceRate)
                        Me.Text = "O.T.I.I.S. CBS - Select Client National Service Custom Rate -"
                    Case BrameVo.enumChargeLevel.Extension
                        _DefaultExtensionNationalServiceRate = CType(Rate, BrameVo.ExtensionNationalServiceRate)
                        Me.Text = "O.T.I.I.S. CBS - Select Extension National Service Custom Rate -"
                End Select
            Case BrameVo.enumRateType.LocationServiceRate  'Airlines // Location Service Rate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        _DefaultLocationServiceRate = CType(Rate, BrameVo.LocationServiceRate)
                        Me.Text = "O.T.I.I.S. CBS - Select Location Service Custom Rate -"
                    Case BrameVo.enumChargeLevel.Client
                        _DefaultClientLocationServiceRate = CType(Rate, BrameVo.ClientLocationServiceRate)
                        Me.Text = "O.T.I.I.S. CBS - Select Client Location Service Custom Rate -"
                    Case BrameVo.enumChargeLevel.Extension
                        _DefaultExtensionLocationServiceRate = CType(Rate, BrameVo.ExtensionLocationServiceRate)
                        Me.Text = "O.T.I.I.S. CBS - Select Extension Location Service Custom Rate -"
                End Select
        End Select
        ' The status is cleared before loading, so a pair that matches no branch in LoadDataView
        ' leaves an empty status rather than a count from an earlier call on this form.
        tssSelectCustomAreaRate.Text = ""
        ' The grid is bound before Show, so the form appears already filled.
        LoadDataView()
        ' Show, not ShowDialog, returns at once, so the caller keeps running while the list stays
        ' open.
        Me.Show()
    End Sub
    ''' <summary>
    ''' Fetches the custom rate view from the one stored parent rate, binds it and reports how many
    ''' rows it holds. Each branch calls the Get method of the parent that matches the pair. The
    ''' field read must be the one ShowAddCustomRate filled, because any other field is Nothing.
    ''' </summary>
    Private Sub LoadDataView()
        Select Case DefaultRateType
            Case BrameVo.enumRateType.CountryRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        BindCustomRate(DefaultCountryRate.GetAllCountryCustomRate)
                        ' bsCustomRate.Count is read after BindCustomRate, so it counts the rows
                        ' the bound view exposes under its filter. A view of ten rows whose
                        ' RowFilter keeps four reports "No of Country Custom Rate: 4".
                        tssSelectCustomAreaRate.Text = "No of Country Custom Rate: " & CStr(bsCustomRate.Count)
                    Case BrameVo.enumChargeLevel.Client
                        BindCustomRate(DefaultClientCountryRate.GetAllClientCountryCustomRate)
                        tssSelectCustomAreaRate.Text = "No of Client Country Custom Rate: " & CStr(bsCustomRate.Count)
                    Case BrameVo.enumChargeLevel.Extension
                        BindCustomRate(DefaultExtensionCountryRate.GetAllExtensionCountryCustomRate)
                        tssSelectCustomAreaRate.Text = "No of Extension Country Custom Rate: " & CStr(bsCustomRate.Count)
                End Select
            Case BrameVo.enumRateType.AreaRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        ' Each Get method returns a DataView, as BindCustomRate's parameter
                        ' requires; that view's RowFilter carries over to the binding source.
                        BindCustomRate(DefaultAreaRate.GetAllAreaCustomRate)
                        tssSelectCustomAreaRate.Text = "No of Area Custom Rate: " & CStr(bsCustomRate.Count)
                    Case BrameVo.enumChargeLevel.Client
                        BindCustomRate(DefaultClientAreaRate.GetAllClientAreaCustomRate)
                        tssSelectCustomAreaRate.Text = "No of Client Area Custom Rate: " & CStr(bsCustomRate.Count)
                    Case BrameVo.enumChargeLevel.Extension
                        BindCustomRate(DefaultExtensionAreaRate.GetAllExtensionAreaCustomRate)
                        tssSelectCustomAreaRate.Text = "No of Extension Area Custom Rate: " & CStr(bsCustomRate.Count)
                End Select
            Case BrameVo.enumRateType.NationalRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        BindCustomRate(DefaultNationalRate.GetAllNationalCustomRate)
                        tssSelectCustomAreaRate.Text = "No of National Custom Rate: " & CStr(bsCustomRate.Count)
                    Case BrameVo.enumChargeLevel.Client
                        BindCustomRate(DefaultClientNationalRate.GetAllClientNationalCustomRate)
                        tssSelectCustomAreaRate.Text = "No of Client National Custom Rate: " & CStr(bsCustomRate.Count)
                    Case BrameVo.enumChargeLevel.Extension
                        BindCustomRate(DefaultExtensionNationalRate.GetAllExtensionNationalCustomRate)
                        tssSelectCustomAreaRate.Text = "No of Extension National Custom Rate: " & CStr(bsCustomRate.Count)
                End Select
            Case BrameVo.enumRateType.NationalServiceRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        BindCustomRate(DefaultNationalServiceRate.GetAllNationalServiceCustomRate)
                        tssSelectCustomAreaRate.Text = "No of National Service Custom Rate: " & CStr(bsCustomRate.Count)
                    Case BrameVo.enumChargeLevel.Client
                        BindCustomRate(DefaultClientNationalServiceRate.GetAllClientNationalServiceCustomRate)
                        tssSelectCustomAreaRate.Text = "No of Client National Service Custom Rate: " & CStr(bsCustomRate.Count)
                    Case BrameVo.enumChargeLevel.Extension
                        BindCustomRate(DefaultExtensionNationalServiceRate.GetAllExtensionNationalServiceCustomRate)
                        tssSelectCustomAreaRate.Text = "No of Extension National Service Custom Rate: " & CStr(bsCustomRate.Count)
                End Select
            Case BrameVo.enumRateType.LocationServiceRate  'Airlines // Location Service Rate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        BindCustomRate(DefaultLocationServiceRate.GetAllLocationServiceCustomRate)
                        tssSelectCustomAreaRate.Text = "No of Location Service Custom Rate: " & CStr(bsCustomRate.Count)
                    Case BrameVo.enumChargeLevel.Client
                        BindCustomRate(DefaultClientLocationServiceRate.GetAllClientLocationServiceCustomRate)
                        tssSelectCustomAreaRate.Text = "No of Client Location Service Custom Rate: " & CStr(bsCustomRate.Count)
                    Case BrameVo.enumChargeLevel.Extension
                        BindCustomRate(DefaultExtensionLocationServiceRate.GetAllExtensionLocationServiceCustomRate)
                        tssSelectCustomAreaRate.Text = "No of Extension Location Service Custom Rate: " & CStr(bsCustomRate.Count)
                End Select
        End Select
        ' This is turned off before DataSource is set, so binding does not add a column for every
        ' field of the view and the grid keeps only the columns already defined on it.
        dgCustomRate.AutoGenerateColumns = False
        ' The grid is bound to bsCustomRate rather than to the view itself, so the filter held by
        ' the binding source applies to what the grid shows.
        dgCustomRate.DataSource = bsCustomRate
    End Sub
    ''' <summary>
    ''' Binds one rate's custom rate view. The binding source hands its own Filter to a view it takes
    ''' as DataSource (under Mono an empty one clears the view's RowFilter), so it is given the
    ''' view's filter first.
    ''' </summary>
    Private Sub BindCustomRate(ByVal CustomRates As DataView)
        bsCustomRate.Filter = CustomRates.RowFilter
        ' Setting DataSource replaces any view bound by an earlier call, so a second
        ' ShowAddCustomRate on the same form shows only the new parent's rates.
        bsCustomRate.DataSource = CustomRates
    End Sub
#End Region

#Region "Events Region"
    ''' <summary>
    ''' Opens a new frmCustomRate to add a custom rate under the stored parent. It passes the same
    ''' pair and parent object, so that form works against the rate this list was opened for.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim AddCustomRate As New frmCustomRate
        ' Copying MdiParent makes the new form a sibling MDI child of this one. If this form has
        ' no MDI parent, the new form opens as a top-level window.
        AddCustomRate.MdiParent = Me.MdiParent
        ' A pair that no Case matches opens nothing; the new form is created but never shown.
        Select Case DefaultRateType
            Case BrameVo.enumRateType.CountryRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        ' Each branch passes the property typed to the class stored for that pair,
                        ' which is the same object ShowAddCustomRate received.
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultCountryRate)
                    Case BrameVo.enumChargeLevel.Client
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultClientCountryRate)
                    Case BrameVo.enumChargeLevel.Extension
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultExtensionCountryRate)
                End Select
            Case BrameVo.enumRateType.AreaRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultAreaRate)
                    Case BrameVo.enumChargeLevel.Client
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultClientAreaRate)
                    Case BrameVo.enumChargeLevel.Extension
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultExtensionAreaRate)
                End Select
            Case BrameVo.enumRateType.NationalRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultNationalRate)
                    Case BrameVo.enumChargeLevel.Client
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultClientNationalRate)
                    Case BrameVo.enumChargeLevel.Extension
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultExtensionNationalRate)
                End Select
            Case BrameVo.enumRateType.NationalServiceRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultNationalServiceRate)
                    Case BrameVo.enumChargeLevel.Client
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultClientNationalServiceRate)
                    Case BrameVo.enumChargeLevel.Extension
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultExtensionNationalServiceRate)
                End Select
            Case BrameVo.enumRateType.LocationServiceRate  'Airlines // Location Service Rate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultLocationServiceRate)
                    Case BrameVo.enumChargeLevel.Client
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultClientLocationServiceRate)
                    Case BrameVo.enumChargeLevel.Extension
                        AddCustomRate.ShowAddCustomRate(DefaultChargeLevel, DefaultRateType, DefaultExtensionLocationServiceRate)
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Runs for the Select button and for a double-click on the grid. It wraps the grid's current
    ''' row in the custom rate class matching the pair and opens frmCustomRate to edit it.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCustomRate.DoubleClick
        ' CurrentRow is Nothing when the grid has no rows, for example a parent with zero custom
        ' rates. The status strip then shows the message in red, and no editor opens.
        If dgCustomRate.CurrentRow Is Nothing Then
            tssSelectCustomAreaRate.ForeColor = Color.Red
            tssSelectCustomAreaRate.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        ' The form is created only after the row check, so an empty grid does not leave an unused
        ' form instance.
        Dim EditCustomRate As New frmCustomRate
        EditCustomRate.MdiParent = Me.MdiParent
        Select Case DefaultRateType
            Case BrameVo.enumRateType.CountryRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        ' DataBoundItem is the list item behind the current row; with a DataView
                        ' source that is a DataRowView. Because Option Strict allows no implicit
                        ' narrowing from Object, each custom rate constructor here must accept it
                        ' as Object.
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.CountryCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                    Case BrameVo.enumChargeLevel.Client
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.ClientCountryCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                    Case BrameVo.enumChargeLevel.Extension
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.ExtensionCountryCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                End Select
            ' With AreaRate and Extension, for instance, the row becomes an
            ' ExtensionAreaCustomRate. The class used in each branch must match the view that
            ' LoadDataView bound for the same pair.
            Case BrameVo.enumRateType.AreaRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.AreaCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                    Case BrameVo.enumChargeLevel.Client
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.ClientAreaCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                    Case BrameVo.enumChargeLevel.Extension
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.ExtensionAreaCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                End Select
            Case BrameVo.enumRateType.NationalRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.NationalCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                    Case BrameVo.enumChargeLevel.Client
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.ClientNationalCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                    Case BrameVo.enumChargeLevel.Extension
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.ExtensionNationalCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                End Select
            Case BrameVo.enumRateType.NationalServiceRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.NationalServiceCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                    Case BrameVo.enumChargeLevel.Client
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.ClientNationalServiceCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                    Case BrameVo.enumChargeLevel.Extension
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.ExtensionNationalServiceCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                End Select
            Case BrameVo.enumRateType.LocationServiceRate   'Airlines // Location Service Rate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.LocationServiceCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                    Case BrameVo.enumChargeLevel.Client
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.ClientLocationServiceCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                    Case BrameVo.enumChargeLevel.Extension
                        EditCustomRate.ShowEditCustomRate(DefaultChargeLevel, DefaultRateType, New BrameVo.ExtensionLocationServiceCustomRate(dgCustomRate.CurrentRow.DataBoundItem))
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Close ends the form, and Dispose then releases it and its bound controls. This instance
    ''' cannot be shown again, so the next list needs a new frmSelectCustomRate.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

End Class
