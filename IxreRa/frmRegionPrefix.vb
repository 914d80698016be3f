' Adds a new region prefix, or changes the billing type and ISO country of an existing one.
' ShowAdd or ShowEdit sets the mode and source data, fills both combo boxes from theSystem's
' lists, shows the form and focuses the first editable control. On OK, ValidateEntry runs; then
' either theSystem.AddRegionPrefix creates the prefix or the chosen IDs are written onto the
' edited object. OK and Cancel both close and dispose the form. Each combo holds a placeholder at
' index 0, so combo indices sit one above the matching list positions.
Imports BrameVo

Public Class frmRegionPrefix

#Region "Private Variables"
    Private _RegionPrefix As BrameVo.RegionPrefix
    Private _DefaultBillingType As BrameVo.BillingType
    Private _SelectedBillingType As BrameVo.BillingType
    Private _SelectedISOCountries As BrameVo.ISOCountry

    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum
    ''' <summary>
    ''' Must be set before LoadBillingType and LoadISOCountry run, because both read it to choose
    ''' the initial selection.
    ''' </summary>
    Private CurrentMode As Mode
#End Region

#Region "Public Properties"
    Private ReadOnly Property MyRegionPrefix() As BrameVo.RegionPrefix
        Get
            Return _RegionPrefix
        End Get
    End Property
    Private ReadOnly Property DefaultBillingType() As BrameVo.BillingType
        Get
            Return _DefaultBillingType
        End Get
    End Property

    Private ReadOnly Property SelectedBillingType() As BrameVo.BillingType
        Get
            ' Undoes the placeholder offset: combo index 3 maps to theSystem.BillingTypes(2). This
            ' relies on the combo items being added in the collection's order, as LoadBillingType
            ' does.
            If Me.cboBillingType.SelectedIndex > 0 Then
                Return CType(theSystem.BillingTypes(Me.cboBillingType.SelectedIndex - 1), BrameVo.BillingType)
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedISOCountry() As BrameVo.ISOCountry
        Get
            If Me.cboISOCountry.SelectedIndex > 0 Then
                Return CType(theSystem.ISOCountries(Me.cboISOCountry.SelectedIndex - 1), BrameVo.ISOCountry)
            Else
                Return Nothing
            End If
        End Get
    End Property
#End Region

#Region "Friend Methods"
    ''' <summary>
    ''' In edit mode the prefix itself cannot change. The text box is hidden and disabled, and a
    ''' label shows the stored value instead.
    ''' </summary>
    Friend Sub ShowEdit(ByVal RegionPrefix As BrameVo.RegionPrefix)

        _RegionPrefix = RegionPrefix
        Me.CurrentMode = Mode.Edit

        Me.LoadBillingType()
        Me.LoadISOCountry()

        Me.txtPrefix.Visible = False
        Me.lblPrefix.Visible = True
        Me.lblPrefix.Text = Me.MyRegionPrefix.RegionPrefix
        Me.txtPrefix.Enabled = False
        Me.tssRegionPrefix.Text = String.Empty

        Me.Show()

        Me.cboBillingType.Focus()
    End Sub
    Friend Sub ShowAdd(ByVal DefaultBillingType As BrameVo.BillingType)

        _DefaultBillingType = DefaultBillingType
        Me.CurrentMode = Mode.Add

        Me.LoadBillingType()
        Me.LoadISOCountry()

        Me.lblPrefix.Visible = False
        Me.txtPrefix.Visible = True
        Me.txtPrefix.Text = String.Empty
        Me.tssRegionPrefix.Text = String.Empty

        Me.Show()

        Me.txtPrefix.Focus()
    End Sub
#End Region

#Region "Private Methods"
    Private Sub LoadBillingType()
        Dim theBillingType As BrameVo.BillingType

        ' The placeholder goes first, shifting every billing type up one slot. Items are appended
        ' without clearing the combo.
        Me.cboBillingType.Items.Add("- Please Select -")
        For Each theBillingType In theSystem.BillingTypes
            Me.cboBillingType.Items.Add(theBillingType.Name)
        Next

        If Me.CurrentMode = Mode.Add Then
            ' The placeholder is selected before the default is tried. Selection is by display
            ' name, so with duplicate names the first match is chosen.
            Me.cboBillingType.SelectedIndex = 0
            If Not DefaultBillingType Is Nothing Then
                Me.cboBillingType.SelectedItem = DefaultBillingType.Name
            End If
        Else
            Me.cboBillingType.SelectedItem = Me.MyRegionPrefix.BillingType.Name
        End If
    End Sub
    Private Sub LoadISOCountry()
        Dim theISOCountry As BrameVo.ISOCountry

        Me.cboISOCountry.Items.Add("- Please Select -")
        For Each theISOCountry In theSystem.ISOCountries
            Me.cboISOCountry.Items.Add(theISOCountry.CountryName)
        Next

        If Me.CurrentMode = Mode.Add Then
            Me.cboISOCountry.SelectedIndex = 0
        Else
            ' The stored object keeps only a country code, so the code is resolved to a name
            ' before the combo item can be matched.
            Me.cboISOCountry.SelectedItem = ZALDEZOSystem.GetISOCountry(Me.MyRegionPrefix.ISOCountryCode).CountryName
        End If
    End Sub
#End Region

#Region "Events"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' ValidateEntry has already set the status message and focused the offending control, so
        ' OK just stops here.
        If Not Me.ValidateEntry Then Exit Sub

        If Me.CurrentMode = Mode.Add Then
            theSystem.AddRegionPrefix(Me.SelectedISOCountry, Me.SelectedBillingType, Me.txtPrefix.Text.Trim)
        Else
            ' Edit mode changes the existing object in place. No add or save call is made on
            ' theSystem here.
            MyRegionPrefix.BillingTypeID = Me.SelectedBillingType.BillingTypeID
            Me.MyRegionPrefix.ISOCountryCode = Me.SelectedISOCountry.ISOCountryCode
        End If

        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub txtPrefix_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrefix.KeyUp
        ' Runs on every key release, so the message disappears as soon as the text becomes valid
        ' again. ValidateEntry repeats the same check on OK.
        If Not Globals.CheckPrefix(Me.txtPrefix.Text.Trim) Then
            Me.tssRegionPrefix.Text = "Prefix must be numberic or * or # only"
            Me.txtPrefix.SelectAll()
            Me.txtPrefix.Focus()
            Exit Sub
        Else
            Me.tssRegionPrefix.Text = String.Empty
        End If
    End Sub
#End Region

#Region "Private Function"
    ''' <summary>
    ''' Checks run in this order: billing type; then, in add mode only, blank, allowed characters
    ''' and uniqueness; then country. The first failure returns False, so only one message shows at
    ''' a time. For example, a blank prefix with no country chosen reports only "Prefix cannot be
    ''' blank".
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.SelectedBillingType Is Nothing Then
            Me.tssRegionPrefix.Text = "Please Select Billing Type"
            Me.cboBillingType.SelectAll()
            Me.cboBillingType.Focus()
            Return False
        End If

        If Me.CurrentMode = Mode.Add Then
            If Me.txtPrefix.Text.Trim.Length <= 0 Then
                Me.tssRegionPrefix.Text = "Prefix cannot be blank"
                Me.txtPrefix.SelectAll()
                Me.txtPrefix.Focus()
                Return False
            End If
            If Not Globals.CheckPrefix(Me.txtPrefix.Text.Trim) Then
                Me.tssRegionPrefix.Text = "Prefix must be numberic or * or # only"
                Me.txtPrefix.SelectAll()
                Me.txtPrefix.Focus()
                Return False
            End If

            ' Check exists or not
            If Not theSystem.GetRegionPrefix(Me.txtPrefix.Text.Trim) Is Nothing Then
                Me.tssRegionPrefix.Text = "This Region Prefix is already existed"
                Me.txtPrefix.SelectAll()
                Me.txtPrefix.Focus()
                Return False
            End If
        End If

        ' Country is checked last, so a missing country is reported only after the earlier fields
        ' pass.
        If Me.SelectedISOCountry Is Nothing Then
            Me.tssRegionPrefix.Text = "Please Select Country"
            Me.cboISOCountry.Focus()
            Return False
        End If

        Return True
    End Function
#End Region

End Class
