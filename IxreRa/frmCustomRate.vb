''' <summary>
''' Lets the user add or edit one custom rate entry (sequence, rate, unit, interval) for one of
''' fifteen combinations of rate type and charge level. The caller must first call ShowAddCustomRate
''' or ShowEditCustomRate. Each records the rate type and charge level, casts the passed object into
''' the one matching field, and shows the form; every later branch repeats that same two-level
''' selection. In add mode the stored object is the parent rate, and OK calls its Add...CustomRate
''' method with the converted box values. In edit mode it is the existing custom rate, and OK writes
''' Unit, Rate and Interval onto it through the Update methods. KeyUp handlers give live status
''' messages, ValidateEntry gates OK, and both OK and Cancel close and dispose the form.
''' </summary>
Public Class frmCustomRate

    ''' <summary>
    ''' Set only by the two entry paths, ShowAddForm and ShowEditCustomRate. btnOK_Click branches on
    ''' it to either create a new custom rate through the parent's Add method or overwrite an
    ''' existing record, and ValidateEntry checks the sequence box only in Add.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' The fields come in fifteen pairs, one pair per rate type and charge level. The Default field
    ''' holds the parent rate passed to ShowAddCustomRate, and the CustomRate field holds the
    ''' existing record passed to ShowEditCustomRate. Only the one field picked by the last Show
    ''' call is assigned and the rest keep Nothing, so btnOK_Click must reach the same field by
    ''' repeating the same RateType and ChargeLevel selection.
    ''' </summary>
    Private _DefaultCountryRate As BrameVo.CountryRate
    Private _CountryCustomRate As BrameVo.CountryCustomRate
    Private _DefaultAreaRate As BrameVo.AreaRate
    Private _AreaCustomRate As BrameVo.AreaCustomRate
    Private _DefaultNationalRate As BrameVo.NationalRate
    Private _NationalCustomRate As BrameVo.NationalCustomRate
    Private _DefaultNationalServiceRate As BrameVo.NationalServiceRate
    Private _NationalServiceCustomRate As BrameVo.NationalServiceCustomRate
    Private _DefaultLocationServiceRate As BrameVo.LocationServiceRate
    Private _LocationServiceCustomRate As BrameVo.LocationServiceCustomRate
    Private _DefaultClientCountryRate As BrameVo.ClientCountryRate
    Private _ClientCountryCustomRate As BrameVo.ClientCountryCustomRate
    Private _DefaultClientAreaRate As BrameVo.ClientAreaRate
    Private _ClientAreaCustomRate As BrameVo.ClientAreaCustomRate
    Private _DefaultClientNationalRate As BrameVo.ClientNationalRate
    Private _ClientNationalCustomRate As BrameVo.ClientNationalCustomRate
    Private _DefaultClientNationalServiceRate As BrameVo.ClientNationalServiceRate
    Private _ClientNationalServiceCustomRate As BrameVo.ClientNationalServiceCustomRate
    Private _DefaultClientLocationServiceRate As BrameVo.ClientLocationServiceRate
    Private _ClientLocationServiceCustomRate As BrameVo.ClientLocationServiceCustomRate
    Private _DefaultExtensionCountryRate As BrameVo.ExtensionCountryRate
    Private _ExtensionCountryCustomRate As BrameVo.ExtensionCountryCustomRate
    Private _DefaultExtensionAreaRate As BrameVo.ExtensionAreaRate
    Private _ExtensionAreaCustomRate As BrameVo.ExtensionAreaCustomRate
    Private _DefaultExtensionNationalRate As BrameVo.ExtensionNationalRate
    Private _ExtensionNationalCustomRate As BrameVo.ExtensionNationalCustomRate
    Private _DefaultExtensionNationalServiceRate As BrameVo.ExtensionNationalServiceRate
    Private _ExtensionNationalServiceCustomRate As BrameVo.ExtensionNationalServiceCustomRate
    Private _DefaultExtensionLocationServiceRate As BrameVo.ExtensionLocationServiceRate
    Private _ExtensionLocationServiceCustomRate As BrameVo.ExtensionLocationServiceCustomRate
    ''' <summary>
    ''' Copied from the RateType argument of either Show method. Together with _DefaultChargeLevel
    ''' it picks the one field in use, and both are read back through their properties in every
    ''' Select Case of the form.
    ''' </summary>
    Private _DefaultRateType As BrameVo.enumRateType
    Private _DefaultChargeLevel As BrameVo.enumChargeLevel
    ''' <summary>
    ''' Until a Show method assigns it, this holds the enum's zero value, which is Add.
    ''' </summary>
    Private CurrentMode As Mode

    ''' <summary>
    ''' The Default... properties return the add-mode parent rates. btnOK_Click calls their
    ''' Add...CustomRate methods, so each one is only meaningful after ShowAddCustomRate chose that
    ''' same combination.
    ''' </summary>
    Private ReadOnly Property DefaultCountryRate() As BrameVo.CountryRate
        Get
            Return _DefaultCountryRate
        End Get
    End Property

    ''' <summary>
    ''' The My...CustomRate properties return the edit-mode records. The Show... display methods
    ''' read from them and the Update... methods write through them, so each one is only meaningful
    ''' after ShowEditCustomRate filled its field.
    ''' </summary>
    Private ReadOnly Property MyCountryCustomRate() As BrameVo.CountryCustomRate
        Get
            Return _CountryCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultAreaRate() As BrameVo.AreaRate
        Get
            Return _DefaultAreaRate
        End Get
    End Property

    Private ReadOnly Property MyAreaCustomRate() As BrameVo.AreaCustomRate
        Get
            Return _AreaCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultNationalRate() As BrameVo.NationalRate
        Get
            Return _DefaultNationalRate
        End Get
    End Property

    Private ReadOnly Property MyNationalCustomRate() As BrameVo.NationalCustomRate
        Get
            Return _NationalCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultNationalServiceRate() As BrameVo.NationalServiceRate
        Get
            Return _DefaultNationalServiceRate
        End Get
    End Property

    Private ReadOnly Property MyNationalServiceCustomRate() As BrameVo.NationalServiceCustomRate
        Get
            Return _NationalServiceCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultLocationServiceRate() As BrameVo.LocationServiceRate
        Get
            Return _DefaultLocationServiceRate
        End Get
    End Property

    Private ReadOnly Property MyLocationServiceCustomRate() As BrameVo.LocationServiceCustomRate
        Get
            Return _LocationServiceCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultClientCountryRate() As BrameVo.ClientCountryRate
        Get
            Return _DefaultClientCountryRate
        End Get
    End Property

    Private ReadOnly Property MyClientCountryCustomRate() As BrameVo.ClientCountryCustomRate
        Get
            Return _ClientCountryCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultClientAreaRate() As BrameVo.ClientAreaRate
        Get
            Return _DefaultClientAreaRate
        End Get
    End Property

    Private ReadOnly Property MyClientAreaCustomRate() As BrameVo.ClientAreaCustomRate
        Get
            Return _ClientAreaCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultClientNationalRate() As BrameVo.ClientNationalRate
        Get
            Return _DefaultClientNationalRate
        End Get
    End Property

    Private ReadOnly Property MyClientNationalCustomRate() As BrameVo.ClientNationalCustomRate
        Get
            Return _ClientNationalCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultClientNationalServiceRate() As BrameVo.ClientNationalServiceRate
        Get
            Return _DefaultClientNationalServiceRate
        End Get
    End Property

    Private ReadOnly Property MyClientNationalServiceCustomRate() As BrameVo.ClientNationalServiceCustomRate
        Get
            Return _ClientNationalServiceCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultClientLocationServiceRate() As BrameVo.ClientLocationServiceRate
        Get
            Return _DefaultClientLocationServiceRate
        End Get
    End Property

    Private ReadOnly Property MyClientLocationServiceCustomRate() As BrameVo.ClientLocationServiceCustomRate
        Get
            Return _ClientLocationServiceCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultExtensionCountryRate() As BrameVo.ExtensionCountryRate
        Get
            Return _DefaultExtensionCountryRate
        End Get
    End Property

    Private ReadOnly Property MyExtensionCountryCustomRate() As BrameVo.ExtensionCountryCustomRate
        Get
            Return _ExtensionCountryCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultExtensionAreaRate() As BrameVo.ExtensionAreaRate
        Get
            Return _DefaultExtensionAreaRate
        End Get
    End Property

    Private ReadOnly Property MyExtensionAreaCustomRate() As BrameVo.ExtensionAreaCustomRate
        Get
            Return _ExtensionAreaCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultExtensionNationalRate() As BrameVo.ExtensionNationalRate
        Get
            Return _DefaultExtensionNationalRate
        End Get
    End Property

    Private ReadOnly Property MyExtensionNationalCustomRate() As BrameVo.ExtensionNationalCustomRate
        Get
            Return _ExtensionNationalCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultExtensionNationalServiceRate() As BrameVo.ExtensionNationalServiceRate
        Get
            Return _DefaultExtensionNationalServiceRate
        End Get
    End Property

    Private ReadOnly Property MyExtensionNationalServiceCustomRate() As BrameVo.ExtensionNationalServiceCustomRate
        Get
            Return _ExtensionNationalServiceCustomRate
        End Get
    End Property

    Private ReadOnly Property DefaultExtensionLocationServiceRate() As BrameVo.ExtensionLocationServiceRate
        Get
            Return _DefaultExtensionLocationServiceRate
        End Get
    End Property

    Private ReadOnly Property MyExtensionLocationServiceCustomRate() As BrameVo.ExtensionLocationServiceCustomRate
        Get
            Return _ExtensionLocationServiceCustomRate
        End Get
    End Property

    ''' <summary>
    ''' Every Select Case in the form reads this property rather than the backing field, and the
    ''' property adds no logic of its own.
    ''' </summary>
    Private ReadOnly Property DefaultRateType() As BrameVo.enumRateType
        Get
            Return _DefaultRateType
        End Get
    End Property

    Private ReadOnly Property DefaultChargeLevel() As BrameVo.enumChargeLevel
        Get
            Return _DefaultChargeLevel
        End Get
    End Property


#Region " SHOW ADD NEW CUSTOM RATE FORM "
    ''' <summary>
    ''' Entry point for add mode. The caller passes the parent rate as Object and CType casts it to
    ''' the class for the chosen combination, so an object of another class raises
    ''' InvalidCastException before the form is shown. For example, RateType AreaRate with
    ''' ChargeLevel Client stores Rate in _DefaultClientAreaRate and titles the window as a client
    ''' area custom rate.
    ''' </summary>
    Friend Sub ShowAddCustomRate _
        (ByVal ChargeLevel As BrameVo.enumChargeLevel, _
        ByVal RateType As BrameVo.enumRateType, _
        ByVal Rate As Object)

        ' Both values are stored before the Select so that btnOK_Click, which runs later on a
        ' separate event, takes exactly this branch again.
        _DefaultRateType = RateType
        _DefaultChargeLevel = ChargeLevel
        Select Case DefaultRateType
            Case BrameVo.enumRateType.CountryRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        Me.Text = "O.T.I.I.S. CBS - Country Custom Rate -"
                        ' In add mode the parent only sets the title and is kept for OK. The boxes
                        ' are not filled from it, and nothing is created until OK passes
                        ' validation.
                        Me._DefaultCountryRate = CType(Rate, BrameVo.CountryRate)
                    Case BrameVo.enumChargeLevel.Client
                        Me.Text = "O.T.I.I.S. CBS - Client Country Custom Rate -"
                        Me._DefaultClientCountryRate = CType(Rate, BrameVo.ClientCountryRate)
                    Case BrameVo.enumChargeLevel.Extension
                        Me.Text = "O.T.I.I.S. CBS - Extension Country Custom Rate -"
                        Me._DefaultExtensionCountryRate = CType(Rate, BrameVo.ExtensionCountryRate)
                End Select

            Case BrameVo.enumRateType.AreaRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        Me.Text = "O.T.I.I.S. CBS - Area Custom Rate -"
                        Me._DefaultAreaRate = CType(Rate, BrameVo.AreaRate)
                    Case BrameVo.enumChargeLevel.Client
                        Me.Text = "O.T.I.I.S. CBS - Client Area Custom Rate -"
                        Me._DefaultClientAreaRate = CType(Rate, BrameVo.ClientAreaRate)
                    Case BrameVo.enumChargeLevel.Extension
                        Me.Text = "O.T.I.I.S. CBS - Extension Area Custom Rate -"
                        Me._DefaultExtensionAreaRate = CType(Rate, BrameVo.ExtensionAreaRate)
                End Select

            Case BrameVo.enumRateType.NationalRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        Me.Text = "O.T.I.I.S. CBS - National Custom Rate -"
                        Me._DefaultNationalRate = CType(Rate, BrameVo.NationalRate)
                    Case BrameVo.enumChargeLevel.Client
                        Me.Text = "O.T.I.I.S. CBS - Client National Custom Rate -"
                        Me._DefaultClientNationalRate = CType(Rate, BrameVo.ClientNationalRate)
                    Case BrameVo.enumChargeLevel.Extension
                        Me.Text = "O.T.I.I.S. CBS - Extension National Custom Rate -"
                        Me._DefaultExtensionNationalRate = CType(Rate, BrameVo.ExtensionNationalRate)
                End Select


            Case BrameVo.enumRateType.NationalServiceRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        Me.Text = "O.T.I.I.S. CBS - National Service Custom Rate -"
                        Me._DefaultNationalServiceRate = CType(Rate, BrameVo.NationalServiceRate)
                    Case BrameVo.enumChargeLevel.Client
                        Me.Text = "O.T.I.I.S. CBS - Client National Service Custom Rate -"
                        Me._DefaultClientNationalServiceRate = CType(Rate, BrameVo.ClientNationalServiceRate)
                    Case BrameVo.enumChargeLevel.Extension
                        Me.Text = "O.T.I.I.S. CBS - Extension National Service  Rate -"
                        Me._DefaultExtensionNationalServiceRate = CType(Rate, BrameVo.ExtensionNationalServiceRate)
                End Select

            Case BrameVo.enumRateType.LocationServiceRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        Me.Text = "O.T.I.I.S. CBS - Location Service Custom Rate -"
                        Me._DefaultLocationServiceRate = CType(Rate, BrameVo.LocationServiceRate)
                    Case BrameVo.enumChargeLevel.Client
                        Me.Text = "O.T.I.I.S. CBS - Client Location Service Custom Rate -"
                        Me._DefaultClientLocationServiceRate = CType(Rate, BrameVo.ClientLocationServiceRate)
                    Case BrameVo.enumChargeLevel.Extension
                        Me.Text = "O.T.I.I.S. CBS - Extension Location Service  Rate -"
                        Me._DefaultExtensionLocationServiceRate = CType(Rate, BrameVo.ExtensionLocationServiceRate)
                End Select
        End Select

        ' Every combination shares this one call, so the mode switch, the box reset and the
        ' display all happen in a single place.
        ShowAddForm()
    End Sub

    Private Sub ShowAddForm()
        ' The mode is set here rather than in ShowAddCustomRate, so the add path puts both
        ' ValidateEntry and btnOK_Click on the branch that reads txtSequence.
        CurrentMode = Mode.Add
        ' In add mode the user types the sequence, so the read-only label is hidden. The
        ' visibility of txtSequence is not changed here; only the edit path changes it.
        Me.lblSequence.Visible = False
        Me.txtSequence.Text = String.Empty
        ' All four boxes start empty, so ValidateEntry reports "cannot be blank" for each one
        ' until the user types a value.
        Me.txtRate.Text = String.Empty
        Me.txtUnit.Text = String.Empty
        Me.txtInterval.Text = String.Empty
        Me.Show()
        ' The status strip is cleared after Show, so the form opens without a message. The KeyUp
        ' handlers and ValidateEntry write to it later.
        Me.tssCustomRate.Text = String.Empty
    End Sub
#End Region

#Region " SHOW EDIT CUSTOM RATE FORM "
    ''' <summary>
    ''' Entry point for edit mode. Rate must be the existing custom rate record of the matching
    ''' class, not its parent, and CType fails on any other class. The sequence of an existing
    ''' record is shown but never edited, because the Update methods write only Unit, Rate and
    ''' Interval.
    ''' </summary>
    Friend Sub ShowEditCustomRate _
        (ByVal ChargeLevel As BrameVo.enumChargeLevel, _
        ByVal RateType As BrameVo.enumRateType, _
        ByVal Rate As Object)

        CurrentMode = Mode.Edit
        _DefaultRateType = RateType
        _DefaultChargeLevel = ChargeLevel
        ' The sequence box is hidden and the label shown instead. ValidateEntry skips the sequence
        ' checks in edit mode and btnOK_Click never reads txtSequence there, so any leftover text
        ' in it has no effect.
        Me.txtSequence.Visible = False
        Me.lblSequence.Visible = True
        Select Case DefaultRateType
            Case BrameVo.enumRateType.CountryRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        ' Each branch stores the record first and then fills the boxes. The
                        ' Show... call reads through the My... property of the field just set, so
                        ' swapping these two lines would read Nothing.
                        _CountryCustomRate = CType(Rate, BrameVo.CountryCustomRate)
                        ShowCountryCustomRate()
                    Case BrameVo.enumChargeLevel.Client
                        _ClientCountryCustomRate = CType(Rate, BrameVo.ClientCountryCustomRate)
                        ShowClientCountryCustomRate()
                    Case BrameVo.enumChargeLevel.Extension
                        _ExtensionCountryCustomRate = CType(Rate, BrameVo.ExtensionCountryCustomRate)
                        ShowExtensionCountryCustomRate()
                End Select

            Case BrameVo.enumRateType.AreaRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        _AreaCustomRate = CType(Rate, BrameVo.AreaCustomRate)
                        ShowAreaCustomRate()
                    Case BrameVo.enumChargeLevel.Client
                        _ClientAreaCustomRate = CType(Rate, BrameVo.ClientAreaCustomRate)
                        ShowClientAreaCustomRate()
                    Case BrameVo.enumChargeLevel.Extension
                        _ExtensionAreaCustomRate = CType(Rate, BrameVo.ExtensionAreaCustomRate)
                        ShowExtensionAreaCustomRate()
                End Select

            ' National rate: the same store-then-display pattern, for the three national record
            ' classes.
            Case BrameVo.enumRateType.NationalRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        _NationalCustomRate = CType(Rate, BrameVo.NationalCustomRate)
                        ShowNationalCustomRate()
                    Case BrameVo.enumChargeLevel.Client
                        _ClientNationalCustomRate = CType(Rate, BrameVo.ClientNationalCustomRate)
                        ShowClientNationalCustomRate()
                    Case BrameVo.enumChargeLevel.Extension
                        _ExtensionNationalCustomRate = CType(Rate, BrameVo.ExtensionNationalCustomRate)
                        ShowExtensionNationalCustomRate()
                End Select

            Case BrameVo.enumRateType.NationalServiceRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        _NationalServiceCustomRate = CType(Rate, BrameVo.NationalServiceCustomRate)
                        ShowNationalServiceCustomRate()
                    Case BrameVo.enumChargeLevel.Client
                        _ClientNationalServiceCustomRate = CType(Rate, BrameVo.ClientNationalServiceCustomRate)
                        ShowClientNationalServiceCustomRate()
                    Case BrameVo.enumChargeLevel.Extension
                        _ExtensionNationalServiceCustomRate = CType(Rate, BrameVo.ExtensionNationalServiceCustomRate)
                        ShowExtensionNationalServiceCustomRate()

                End Select
            ' Location service rate: the last of the five rate types. A combination that matches
            ' no Case leaves every field and box as it was.
            Case BrameVo.enumRateType.LocationServiceRate
                Select Case DefaultChargeLevel
                    Case BrameVo.enumChargeLevel.Location
                        _LocationServiceCustomRate = CType(Rate, BrameVo.LocationServiceCustomRate)
                        ShowLocationServiceCustomRate()
                    Case BrameVo.enumChargeLevel.Client
                        _ClientLocationServiceCustomRate = CType(Rate, BrameVo.ClientLocationServiceCustomRate)
                        ShowClientLocationServiceCustomRate()
                    Case BrameVo.enumChargeLevel.Extension
                        _ExtensionLocationServiceCustomRate = CType(Rate, BrameVo.ExtensionLocationServiceCustomRate)
                        ShowExtensionLocationServiceCustomRate()

                End Select
        End Select
        ' The form is shown only after the branch has filled the boxes, so it opens with the
        ' record's values. The status strip is then cleared, as in add mode.
        Me.Show()
        Me.tssCustomRate.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Copies the stored record into the title, the sequence label and the three boxes using
    ''' ToString. These same boxes are parsed back by CInt and CDec in UpdateCountryCustomRate when
    ''' OK is pressed.
    ''' </summary>
    Private Sub ShowCountryCustomRate()
        Me.Text = "O.T.I.I.S. CBS - Country Custom Rate -"
        Me.lblSequence.Text = MyCountryCustomRate.Sequence.ToString
        Me.txtRate.Text = MyCountryCustomRate.Rate.ToString
        Me.txtUnit.Text = MyCountryCustomRate.Unit.ToString
        Me.txtInterval.Text = MyCountryCustomRate.Interval.ToString
    End Sub

    ''' <summary>
    ''' Same display pattern as ShowCountryCustomRate, reading the client-level country record held
    ''' in _ClientCountryCustomRate.
    ''' </summary>
    Private Sub ShowClientCountryCustomRate()
        Me.Text = "O.T.I.I.S. CBS - Client Country Custom Rate -"
        Me.lblSequence.Text = MyClientCountryCustomRate.Sequence.ToString
        Me.txtRate.Text = MyClientCountryCustomRate.Rate.ToString
        Me.txtUnit.Text = MyClientCountryCustomRate.Unit.ToString
        Me.txtInterval.Text = MyClientCountryCustomRate.Interval.ToString
    End Sub

    ''' <summary>
    ''' Same display pattern, reading the extension-level country record. The label gets the
    ''' sequence because txtSequence is hidden in edit mode.
    ''' </summary>
    Private Sub ShowExtensionCountryCustomRate()
        Me.Text = "O.T.I.I.S. CBS - Extension Country Custom Rate -"
        Me.lblSequence.Text = MyExtensionCountryCustomRate.Sequence.ToString
        Me.txtRate.Text = MyExtensionCountryCustomRate.Rate.ToString
        Me.txtUnit.Text = MyExtensionCountryCustomRate.Unit.ToString
        Me.txtInterval.Text = MyExtensionCountryCustomRate.Interval.ToString
    End Sub

    ''' <summary>
    ''' Same display pattern for the location-level area record held in _AreaCustomRate.
    ''' </summary>
    Private Sub ShowAreaCustomRate()
        Me.Text = "O.T.I.I.S. CBS - Area Custom Rate -"
        Me.lblSequence.Text = MyAreaCustomRate.Sequence.ToString
        Me.txtRate.Text = MyAreaCustomRate.Rate.ToString
        Me.txtUnit.Text = MyAreaCustomRate.Unit.ToString
        Me.txtInterval.Text = MyAreaCustomRate.Interval.ToString
    End Sub

    Private Sub ShowClientAreaCustomRate()
        Me.Text = "O.T.I.I.S. CBS - Client Area Custom Rate -"
        Me.lblSequence.Text = MyClientAreaCustomRate.Sequence.ToString
        Me.txtRate.Text = MyClientAreaCustomRate.Rate.ToString
        Me.txtUnit.Text = MyClientAreaCustomRate.Unit.ToString
        Me.txtInterval.Text = MyClientAreaCustomRate.Interval.ToString
    End Sub

    Private Sub ShowExtensionAreaCustomRate()
        Me.Text = "O.T.I.I.S. CBS - Extension Area Custom Rate -"
        Me.lblSequence.Text = MyExtensionAreaCustomRate.Sequence.ToString
        Me.txtRate.Text = MyExtensionAreaCustomRate.Rate.ToString
        Me.txtUnit.Text = MyExtensionAreaCustomRate.Unit.ToString
        Me.txtInterval.Text = MyExtensionAreaCustomRate.Interval.ToString
    End Sub

    ''' <summary>
    ''' Same display pattern for the location-level national record. The title names the
    ''' combination, since the window gives no other sign of which record is open.
    ''' </summary>
    Private Sub ShowNationalCustomRate()
        Me.Text = "O.T.I.I.S. CBS - National Custom Rate -"
        Me.lblSequence.Text = MyNationalCustomRate.Sequence.ToString
        Me.txtRate.Text = MyNationalCustomRate.Rate.ToString
        Me.txtUnit.Text = MyNationalCustomRate.Unit.ToString
        Me.txtInterval.Text = MyNationalCustomRate.Interval.ToString
    End Sub

    Private Sub ShowClientNationalCustomRate()
        Me.Text = "O.T.I.I.S. CBS - Client National Custom Rate -"
        Me.lblSequence.Text = MyClientNationalCustomRate.Sequence.ToString
        Me.txtRate.Text = MyClientNationalCustomRate.Rate.ToString
        Me.txtUnit.Text = MyClientNationalCustomRate.Unit.ToString
        Me.txtInterval.Text = MyClientNationalCustomRate.Interval.ToString
    End Sub

    Private Sub ShowExtensionNationalCustomRate()
        Me.Text = "O.T.I.I.S. CBS - Extension National Custom Rate -"
        Me.lblSequence.Text = MyExtensionNationalCustomRate.Sequence.ToString
        Me.txtRate.Text = MyExtensionNationalCustomRate.Rate.ToString
        Me.txtUnit.Text = MyExtensionNationalCustomRate.Unit.ToString
        Me.txtInterval.Text = MyExtensionNationalCustomRate.Interval.ToString
    End Sub


    ''' <summary>
    ''' Same display pattern for the location-level national service record held in
    ''' _NationalServiceCustomRate.
    ''' </summary>
    Private Sub ShowNationalServiceCustomRate()
        Me.Text = "O.T.I.I.S. CBS - NationalService Custom Rate -"
        Me.lblSequence.Text = MyNationalServiceCustomRate.Sequence.ToString
        Me.txtRate.Text = MyNationalServiceCustomRate.Rate.ToString
        Me.txtUnit.Text = MyNationalServiceCustomRate.Unit.ToString
        Me.txtInterval.Text = MyNationalServiceCustomRate.Interval.ToString
    End Sub


    Private Sub ShowClientNationalServiceCustomRate()
        Me.Text = "O.T.I.I.S. CBS - Client NationalService Custom Rate -"
        Me.lblSequence.Text = MyClientNationalServiceCustomRate.Sequence.ToString
        Me.txtRate.Text = MyClientNationalServiceCustomRate.Rate.ToString
        Me.txtUnit.Text = MyClientNationalServiceCustomRate.Unit.ToString
        Me.txtInterval.Text = MyClientNationalServiceCustomRate.Interval.ToString
    End Sub


    Private Sub ShowExtensionNationalServiceCustomRate()
        Me.Text = "O.T.I.I.S. CBS - Extension NationalService Custom Rate -"
        Me.lblSequence.Text = MyExtensionNationalServiceCustomRate.Sequence.ToString
        Me.txtRate.Text = MyExtensionNationalServiceCustomRate.Rate.ToString
        Me.txtUnit.Text = MyExtensionNationalServiceCustomRate.Unit.ToString
        Me.txtInterval.Text = MyExtensionNationalServiceCustomRate.Interval.ToString
    End Sub


    ''' <summary>
    ''' Same display pattern for the location-level location service record held in
    ''' _LocationServiceCustomRate.
    ''' </summary>
    Private Sub ShowLocationServiceCustomRate()
        Me.Text = "O.T.I.I.S. CBS - LocationService Custom Rate -"
        Me.lblSequence.Text = MyLocationServiceCustomRate.Sequence.ToString
        Me.txtRate.Text = MyLocationServiceCustomRate.Rate.ToString
        Me.txtUnit.Text = MyLocationServiceCustomRate.Unit.ToString
        Me.txtInterval.Text = MyLocationServiceCustomRate.Interval.ToString
    End Sub


    Private Sub ShowClientLocationServiceCustomRate()
        Me.Text = "O.T.I.I.S. CBS - Client LocationService Custom Rate -"
        Me.lblSequence.Text = MyClientLocationServiceCustomRate.Sequence.ToString
        Me.txtRate.Text = MyClientLocationServiceCustomRate.Rate.ToString
        Me.txtUnit.Text = MyClientLocationServiceCustomRate.Unit.ToString
        Me.txtInterval.Text = MyClientLocationServiceCustomRate.Interval.ToString
    End Sub


    ''' <summary>
    ''' Last display method, for the extension-level location service record. Like the others, it
    ''' leaves the status strip to the caller.
    ''' </summary>
    Private Sub ShowExtensionLocationServiceCustomRate()
        Me.Text = "O.T.I.I.S. CBS - Extension LocationService Custom Rate -"
        Me.lblSequence.Text = MyExtensionLocationServiceCustomRate.Sequence.ToString
        Me.txtRate.Text = MyExtensionLocationServiceCustomRate.Rate.ToString
        Me.txtUnit.Text = MyExtensionLocationServiceCustomRate.Unit.ToString
        Me.txtInterval.Text = MyExtensionLocationServiceCustomRate.Interval.ToString
    End Sub
#End Region

#Region " ON CLICK "
    ''' <summary>
    ''' Validation runs first. On failure it exits with the form still open, keeping the message and
    ''' focus that ValidateEntry set. Conversion happens only after that, so CInt and CDec receive
    ''' text already checked as non-blank and numeric, and with no '.' in the integer boxes.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub
        ' Add branch. Arguments go in the order Sequence, Rate, Unit, Interval, which differs from
        ' the order Unit, Rate, Interval used by the Update methods. For example, boxes holding 3,
        ' 0.50, 60 and 30 produce Add...(3, 0.50D, 60, 30).
        If CurrentMode = Mode.Add Then
            Select Case DefaultRateType
                Case BrameVo.enumRateType.CountryRate
                    Select Case DefaultChargeLevel
                        Case BrameVo.enumChargeLevel.Location
                            ' The sequence goes through CInt, and since ValidateEntry has already
                            ' rejected any '.', no rounding takes place. The trimmed text matches
                            ' what ValidateEntry tested.
                            DefaultCountryRate.AddCountryCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                        Case BrameVo.enumChargeLevel.Client
                            DefaultClientCountryRate.AddClientCountryCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                        Case BrameVo.enumChargeLevel.Extension
                            DefaultExtensionCountryRate.AddExtensionCountryCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                    End Select

                ' Area rate: the same call shape, sent to the parent area rate for the chosen
                ' charge level.
                Case BrameVo.enumRateType.AreaRate
                    Select Case DefaultChargeLevel
                        Case BrameVo.enumChargeLevel.Location
                            DefaultAreaRate.AddAreaCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                        Case BrameVo.enumChargeLevel.Client
                            DefaultClientAreaRate.AddClientAreaCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                        Case BrameVo.enumChargeLevel.Extension
                            DefaultExtensionAreaRate.AddExtensionAreaCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                    End Select

                Case BrameVo.enumRateType.NationalRate
                    Select Case DefaultChargeLevel
                        Case BrameVo.enumChargeLevel.Location
                            DefaultNationalRate.AddNationalCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                        Case BrameVo.enumChargeLevel.Client
                            DefaultClientNationalRate.AddClientNationalCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                        Case BrameVo.enumChargeLevel.Extension
                            DefaultExtensionNationalRate.AddExtensionNationalCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                    End Select

                ' National service rate: the same call shape, sent to the national service parent
                ' for the chosen level.
                Case BrameVo.enumRateType.NationalServiceRate
                    Select Case DefaultChargeLevel
                        Case BrameVo.enumChargeLevel.Location
                            DefaultNationalServiceRate.AddNationalServiceCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                        Case BrameVo.enumChargeLevel.Client
                            DefaultClientNationalServiceRate.AddClientNationalServiceCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                        Case BrameVo.enumChargeLevel.Extension
                            DefaultExtensionNationalServiceRate.AddExtensionNationalServiceCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                    End Select
                Case BrameVo.enumRateType.LocationServiceRate
                    Select Case DefaultChargeLevel
                        Case BrameVo.enumChargeLevel.Location
                            DefaultLocationServiceRate.AddLocationServiceCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                        Case BrameVo.enumChargeLevel.Client
                            DefaultClientLocationServiceRate.AddClientLocationServiceCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                        Case BrameVo.enumChargeLevel.Extension
                            DefaultExtensionLocationServiceRate.AddExtensionLocationServiceCustomRate(CInt(txtSequence.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim), CInt(txtInterval.Text.Trim))
                    End Select

            End Select
        Else
            ' Edit branch. No sequence is passed, because the record keeps the sequence it was
            ' loaded with and only the three editable values are written.
            Select Case DefaultRateType
                Case BrameVo.enumRateType.CountryRate
                    Select Case DefaultChargeLevel
                        Case BrameVo.enumChargeLevel.Location
                            UpdateCountryCustomRate()
                        Case BrameVo.enumChargeLevel.Client
                            UpdateClientCountryCustomRate()
                        Case BrameVo.enumChargeLevel.Extension
                            UpdateExtensionCountryCustomRate()
                    End Select

                Case BrameVo.enumRateType.AreaRate
                    Select Case DefaultChargeLevel
                        Case BrameVo.enumChargeLevel.Location
                            UpdateAreaCustomRate()
                        Case BrameVo.enumChargeLevel.Client
                            UpdateClientAreaCustomRate()
                        Case BrameVo.enumChargeLevel.Extension
                            UpdateExtensionAreaCustomRate()
                    End Select

                Case BrameVo.enumRateType.NationalRate
                    Select Case DefaultChargeLevel
                        Case BrameVo.enumChargeLevel.Location
                            UpdateNationalCustomRate()
                        Case BrameVo.enumChargeLevel.Client
                            UpdateClientNationalCustomRate()
                        Case BrameVo.enumChargeLevel.Extension
                            UpdateExtensionNationalCustomRate()
                    End Select

                Case BrameVo.enumRateType.NationalServiceRate
                    Select Case DefaultChargeLevel
                        Case BrameVo.enumChargeLevel.Location
                            UpdateNationalServiceCustomRate()
                        Case BrameVo.enumChargeLevel.Client
                            UpdateClientNationalServiceCustomRate()
                        Case BrameVo.enumChargeLevel.Extension
                            UpdateExtensionNationalServiceCustomRate()
                    End Select
                Case BrameVo.enumRateType.LocationServiceRate
                    Select Case DefaultChargeLevel
                        Case BrameVo.enumChargeLevel.Location
                            UpdateLocationServiceCustomRate()
                        Case BrameVo.enumChargeLevel.Client
                            UpdateClientLocationServiceCustomRate()
                        Case BrameVo.enumChargeLevel.Extension
                            UpdateExtensionLocationServiceCustomRate()
                    End Select
            End Select
        End If
        ' Reached only after a successful add or update. The form is closed and disposed, so this
        ' instance is not shown again.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Overwrites Unit, Rate and Interval on the record stored by ShowEditCustomRate, leaving
    ''' Sequence as loaded. Trim drops surrounding spaces, so " 60 " becomes 60, which is the same
    ''' trimmed text ValidateEntry checked.
    ''' </summary>
    Private Sub UpdateCountryCustomRate()
        With MyCountryCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    ''' <summary>
    ''' Same write-back for the client-level country record. Unit and Interval passed FitsInteger,
    ''' so CInt receives whole numbers within Integer range.
    ''' </summary>
    Private Sub UpdateClientCountryCustomRate()
        With MyClientCountryCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    ''' <summary>
    ''' Same write-back for the extension-level country record, through
    ''' MyExtensionCountryCustomRate.
    ''' </summary>
    Private Sub UpdateExtensionCountryCustomRate()
        With MyExtensionCountryCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    ''' <summary>
    ''' Same write-back for the location-level area record. Rate allows a decimal point, so "0.75"
    ''' becomes 0.75D through CDec.
    ''' </summary>
    Private Sub UpdateAreaCustomRate()
        With MyAreaCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    Private Sub UpdateClientAreaCustomRate()
        With MyClientAreaCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    Private Sub UpdateExtensionAreaCustomRate()
        With MyExtensionAreaCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    ''' <summary>
    ''' Same write-back for the location-level national record, through MyNationalCustomRate.
    ''' </summary>
    Private Sub UpdateNationalCustomRate()
        With MyNationalCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    Private Sub UpdateClientNationalCustomRate()
        With MyClientNationalCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    Private Sub UpdateExtensionNationalCustomRate()
        With MyExtensionNationalCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    ''' <summary>
    ''' Same write-back for the location-level national service record.
    ''' </summary>
    Private Sub UpdateNationalServiceCustomRate()
        With MyNationalServiceCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    Private Sub UpdateClientNationalServiceCustomRate()
        With MyClientNationalServiceCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    Private Sub UpdateExtensionNationalServiceCustomRate()
        With MyExtensionNationalServiceCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    ''' <summary>
    ''' Same write-back for the location-level location service record, through
    ''' MyLocationServiceCustomRate.
    ''' </summary>
    Private Sub UpdateLocationServiceCustomRate()
        With MyLocationServiceCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    Private Sub UpdateClientLocationServiceCustomRate()
        With MyClientLocationServiceCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    ''' <summary>
    ''' Last write-back method, for the extension-level location service record. Like the others, it
    ''' assumes ShowEditCustomRate filled its field.
    ''' </summary>
    Private Sub UpdateExtensionLocationServiceCustomRate()
        With MyExtensionLocationServiceCustomRate
            .Unit = CInt(txtUnit.Text.Trim)
            .Rate = CDec(txtRate.Text.Trim)
            .Interval = CInt(txtInterval.Text.Trim)
        End With
    End Sub

    ''' <summary>
    ''' Closes without calling any Add or Update method, so the stored rate objects are not changed
    ''' by this form.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs after each key release to give immediate feedback. It only sets the status message and
    ''' reselects the box; it does not change the text or block OK. An empty box passes here, so
    ''' blank input is caught only by ValidateEntry.
    ''' </summary>
    Private Sub txtSequence_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSequence.KeyUp
        If txtSequence.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtSequence.Text.Trim) Then
            Me.tssCustomRate.Text = "Sequence must be numeric"
            Me.txtSequence.SelectAll()
            Me.txtSequence.Focus()
            Exit Sub
        ElseIf InStr(txtSequence.Text, ".") Then
            Me.tssCustomRate.Text = "Sequence cannot be a decimal number"
            Me.txtSequence.SelectAll()
            Me.txtSequence.Focus()
            Exit Sub
        Else
            ' Clears the status strip once this box is acceptable. Because all boxes share one
            ' status strip, this can also clear a message that another box left.
            Me.tssCustomRate.Text = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' Rate has no '.' check, so decimal rates such as 0.75 raise no message; only non-numeric text
    ''' is flagged.
    ''' </summary>
    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        If txtRate.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtRate.Text.Trim) Then
            Me.tssCustomRate.Text = "Rate must be numeric"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
            Exit Sub
        Else
            Me.tssCustomRate.Text = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' Applies the same two checks as txtSequence_KeyUp, numeric and then no '.', with Unit
    ''' messages.
    ''' </summary>
    Private Sub txtUnit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp
        If txtUnit.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtUnit.Text.Trim) Then
            Me.tssCustomRate.Text = "Unit must be numeric"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Exit Sub
        ElseIf InStr(txtUnit.Text, ".") Then
            Me.tssCustomRate.Text = "Unit cannot be a decimal number"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Exit Sub
        Else
            Me.tssCustomRate.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Applies the same two checks for Interval. Values that fit as text but overflow an Integer
    ''' are caught only by ValidateEntry.
    ''' </summary>
    Private Sub txtInterval_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInterval.KeyUp
        If txtInterval.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtInterval.Text.Trim) Then
            Me.tssCustomRate.Text = "Interval must be numeric"
            Me.txtInterval.SelectAll()
            Me.txtInterval.Focus()
            Exit Sub
        ElseIf InStr(txtInterval.Text, ".") Then
            Me.tssCustomRate.Text = "Interval cannot be a decimal number"
            Me.txtInterval.SelectAll()
            Me.txtInterval.Focus()
            Exit Sub
        Else
            Me.tssCustomRate.Text = String.Empty
        End If
    End Sub
#End Region

#Region " VALIDATION "
    ''' <summary>
    ''' Runs before any conversion in btnOK_Click and stops at the first failing box, showing one
    ''' message and focusing that box. The order is Sequence (add mode only), Unit, Rate, Interval.
    ''' This differs from the tab order, which is Sequence, Rate, Unit, Interval. Zero and negative
    ''' numbers pass. The rules are non-blank, numeric and, except for Rate, no '.'. Unit and
    ''' Interval must also fit in an Integer.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        ' The sequence is checked only in add mode. In edit mode txtSequence is hidden, and
        ' btnOK_Click neither shows nor reads its text.
        If CurrentMode = Mode.Add Then
            ' Blank is tested before IsNumeric, so an empty box gets the blank message rather than
            ' the numeric one.
            If Me.txtSequence.Text.Trim.Length <= 0 Then
                Me.tssCustomRate.Text = "Sequence cannot be blank"
                Me.txtSequence.SelectAll()
                Me.txtSequence.Focus()
                Return False
            ElseIf Not IsNumeric(Me.txtSequence.Text.Trim) Then
                Me.tssCustomRate.Text = "Sequence must be numeric"
                Me.txtSequence.SelectAll()
                Me.txtSequence.Focus()
                Return False
            ElseIf InStr(txtSequence.Text, ".") Then
                Me.tssCustomRate.Text = "Sequence cannot be a decimal number"
                Me.txtSequence.SelectAll()
                Me.txtSequence.Focus()
                Return False
            End If
        End If
        ' Unit and Interval allow 16 characters, so a number above 2,147,483,647 can be typed.
        ' The range checks below stop it before CInt runs in btnOK_Click. Sequence allows 3
        ' characters, at most 999, which always fits.
        If Me.txtUnit.Text.Trim.Length <= 0 Then
            Me.tssCustomRate.Text = "Unit cannot be blank"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Return False
        ElseIf Not IsNumeric(Me.txtUnit.Text.Trim) Then
            Me.tssCustomRate.Text = "Unit must be numeric"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Return False
        ElseIf InStr(txtUnit.Text, ".") Then
            Me.tssCustomRate.Text = "Unit cannot be a decimal number"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(Me.txtUnit.Text.Trim) Then
            Me.tssCustomRate.Text = "Unit is out of range"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Return False
        ElseIf Me.txtRate.Text.Trim.Length <= 0 Then
            Me.tssCustomRate.Text = "Rate cannot be blank"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
            Return False
        ElseIf Not IsNumeric(Me.txtRate.Text.Trim) Then
            Me.tssCustomRate.Text = "Rate must be numeric"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
            Return False
        ElseIf Me.txtInterval.Text.Trim.Length <= 0 Then
            Me.tssCustomRate.Text = "Interval cannot be blank"
            Me.txtInterval.SelectAll()
            Me.txtInterval.Focus()
            Return False
        ElseIf Not IsNumeric(Me.txtInterval.Text.Trim) Then
            Me.tssCustomRate.Text = "Interval must be numeric"
            Me.txtInterval.SelectAll()
            Me.txtInterval.Focus()
            Return False
        ElseIf InStr(txtInterval.Text, ".") Then
            Me.tssCustomRate.Text = "Interval cannot be a decimal number"
            Me.txtInterval.SelectAll()
            Me.txtInterval.Focus()
            Return False
        ElseIf Not FitsInteger(Me.txtInterval.Text.Trim) Then
            Me.tssCustomRate.Text = "Interval is out of range"
            Me.txtInterval.SelectAll()
            Me.txtInterval.Focus()
            Return False
        Else
            ' Reached only when every check for the current mode has passed. A message from an
            ' earlier failure stays in the status strip, since this branch does not clear it.
            Return True
        End If

    End Function

#End Region
End Class
