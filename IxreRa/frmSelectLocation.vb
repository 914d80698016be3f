' Lets the user pick a location and billing period through four cascading combo boxes: country,
' city, location, then period. Choosing an entry in one box refills the next through its
' SelectedIndexChanged handler, and the Selected properties map each box's index back into
' theSystem's collections. Confirming stores the choice as theSystem's current location and
' period, calls its three flush methods and closes the dialog with OK.
Imports BrameVo

Public Class frmSelectLocation
    ''' <summary>
    ''' The country box has no placeholder entry, so its index maps straight onto
    ''' theSystem.Countries; -1 means nothing is chosen.
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex <= -1 Then
                Return Nothing
            Else
                Return theSystem.Countries(Me.cboCountry.SelectedIndex)
            End If
        End Get
    End Property

    ''' <summary>
    ''' City, location and period boxes start with a placeholder at index 0, so index n maps to item
    ''' n - 1, e.g. index 3 gives Cities(2), while index 0 yields Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedCity() As City
        Get
            If cboCity.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return Me.SelectedCountry.Cities(Me.cboCity.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedLocation() As BrameVo.Location
        Get
            If cboLocation.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' Depends on SelectedCity being set; the location box holds real entries only when
                ' a city was chosen.
                Return Me.SelectedCity.Locations(Me.cboLocation.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedBillingPeriod() As BillingPeriod
        Get
            If cboBillingPeriod.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.BillingPeriods(Me.SelectedLocation).Item(Me.cboBillingPeriod.SelectedIndex - 1)
            End If
        End Get
    End Property


    Friend Sub ShowLocation()
        LoadCountry()
        Me.ShowDialog()
    End Sub

    Private Sub LoadCountry()
        cboCountry.Items.Clear()
        For Each c As Country In theSystem.Countries
            Me.cboCountry.Items.Add(c.Description)
        Next
        ' Setting index 0 fires cboCountry_SelectedIndexChanged, which starts the cascade that
        ' fills the city box.
        If Me.cboCountry.Items.Count > 0 Then
            Me.cboCountry.SelectedIndex = 0
        End If
    End Sub


    Private Sub LoadCity()
        cboCity.Items.Clear()
        ' The placeholder is selected by default, so the location box below keeps only its own
        ' placeholder until a city is picked.
        cboCity.Items.Add("- Select All -")
        For Each c As City In Me.SelectedCountry.Cities
            cboCity.Items.Add(c.Description)
        Next
        If cboCity.Items.Count > 0 Then
            cboCity.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadLocation()
        cboLocation.Items.Clear()
        cboLocation.Items.Add("- Select All -")
        If Not Me.SelectedCity Is Nothing Then
            For Each l As BrameVo.Location In Me.SelectedCity.Locations
                cboLocation.Items.Add(l.Description)
            Next
        End If
        If Me.cboLocation.Items.Count > 0 Then
            Me.cboLocation.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadBillingPeriod()
        cboBillingPeriod.Items.Clear()
        cboBillingPeriod.Items.Add("--Please Select--")
        For Each b As BillingPeriod In theSystem.BillingPeriods(Me.SelectedLocation)
            Me.cboBillingPeriod.Items.Add(b.PeriodCode)
        Next
        If Me.cboBillingPeriod.Items.Count > 0 Then
            Me.cboBillingPeriod.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        Me.LoadCity()
    End Sub

    Private Sub cboCity_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCity.SelectedIndexChanged
        Me.LoadLocation()
    End Sub

    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        ' Picking the placeholder gives no location, so billing periods are loaded only for a real
        ' location.
        If Not Me.SelectedLocation Is Nothing Then
            Me.LoadBillingPeriod()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Not ValidateEntry() Then
            Exit Sub
        End If
        theSystem.CurrentLocation = Me.SelectedLocation
        theSystem.CurrentBillingPeriod = Me.SelectedBillingPeriod
        ' The new location and period are stored before the three flush calls run.
        theSystem.FlushCBSData()
        theSystem.FlushCallData()
        theSystem.FlushCCMCallData()
        ' Taken again from the refetched data, so its sites and clients are those of the new location.
        theSystem.CurrentLocation = Me.SelectedLocation
        ' Setting DialogResult closes the modal dialog opened by ShowDialog in ShowLocation and
        ' returns OK to its caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks location before billing period, reporting only the first missing one in the status
    ''' strip and moving focus to that box.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.SelectedLocation Is Nothing Then
            Me.tssSelectLocation.Text = "Please Select Location"
            Me.cboLocation.SelectAll()
            Me.cboLocation.Focus()
            Return False
        End If
        If Me.SelectedBillingPeriod Is Nothing Then
            Me.tssSelectLocation.Text = "Please Select Billing Period"
            Me.cboBillingPeriod.SelectAll()
            Me.cboBillingPeriod.Focus()
            Return False
        End If
        Return True
    End Function
End Class
