Public Class frmAreaPrefix

    Private _AreaPrefix As BrameVo.AreaPrefix
    Private ReadOnly Property MyAreaPrefix() As BrameVo.AreaPrefix
        Get
            Return _AreaPrefix
        End Get
    End Property
    Private _ISOCountry As BrameVo.ISOCountry
    Private ReadOnly Property SelectedISOCountry() As BrameVo.ISOCountry
        Get
            Return _ISOCountry
        End Get
    End Property
    Private _RegionPrefix As BrameVo.RegionPrefix
    Private ReadOnly Property SelectedRegionPrefix() As BrameVo.RegionPrefix
        Get
            Return _RegionPrefix
        End Get
    End Property
    Private _SelectedArea As BrameVo.Area
    Private ReadOnly Property SelectedArea() As BrameVo.Area
        Get
            ' Index 0 is the "- Please Select -" placeholder, so it means no area, and each later
            ' index is one past its position in the area list. This works only while LoadArea
            ' fills the combo in the same order and from the same source chosen here.
            If Me.cboArea.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' Same choice of source as LoadArea: the country's areas when a country is set,
                ' otherwise every area of the system.
                If Not SelectedISOCountry Is Nothing Then
                    Return SelectedISOCountry.Areas(Me.cboArea.SelectedIndex - 1)
                Else
                    Return theSystem.Areas(Me.cboArea.SelectedIndex - 1)
                End If
            End If
        End Get
    End Property
    ''' <summary>
    ''' To show the current form in Edit mode
    ''' </summary>
    Friend Sub ShowEdit(ByVal AreaPrefix As BrameVo.AreaPrefix)
        _AreaPrefix = AreaPrefix
        ' Set before LoadArea, which branches on the mode.
        CurrentMode = Mode.Edit
        Me.btnSearch.Enabled = False
        Me.lblRegionPrefix.Text = MyAreaPrefix.RegionPrefix.RegionPrefix
        ' Must be set before LoadArea, which reads it to decide which areas to list.
        _ISOCountry = BrameVo.ZALDEZOSystem.GetISOCountry(MyAreaPrefix.RegionPrefix.ISOCountryCode)
        Me.lblISOCountry.Text = SelectedISOCountry.CountryName
        Call LoadArea()
        ' The label and the text box sit in the same place, so the prefix is read-only in Edit
        ' mode and only its area can change.
        Me.txtPrefix.Visible = False
        Me.lblPrefix.Visible = True
        Me.lblPrefix.Text = MyAreaPrefix.AreaPrefix

        Me.tssAreaPrefix.Text = String.Empty

        Me.Show()

    End Sub
    ''' <summary>
    ''' To show the current form in Add mode
    ''' </summary>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add

        ' Runs with whatever country is already held, so a form with no country yet lists every
        ' area of the system.
        Call LoadArea()
        Me.lblRegionPrefix.Text = String.Empty
        Me.lblISOCountry.Text = String.Empty
        Me.txtPrefix.Visible = True
        Me.lblPrefix.Visible = False

        Me.txtPrefix.Text = String.Empty

        Me.tssAreaPrefix.Text = String.Empty

        Me.Show()

    End Sub
    ''' <summary>
    ''' Using to form mode edit or add
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum
    Private CurrentMode As Mode
    ''' <summary>
    ''' To get list of area in combo box
    ''' </summary>
    Private Sub LoadArea()

        Dim k As Integer

        cboArea.Items.Clear()
        ' we need to add the blank for the required filed
        cboArea.Items.Add("- Please Select -")

        If Not SelectedISOCountry Is Nothing Then
            'Get the area of this ISO Country by its Code 
            k = 0
            For Each myarea As BrameVo.Area In SelectedISOCountry.Areas
                cboArea.Items.Add(myarea.Name)
                k += 1
            Next
            ' In Edit mode the current area is selected by name, so if two areas share a name the
            ' first one in the list is picked.
            If CurrentMode = Mode.Add Then
                ' k counts the country's areas, and zero means the combo holds only the
                ' placeholder.
                If k <= 0 Then
                    Me.tssAreaPrefix.Text = "There is no Area in this Region Prefix, please select another Region Prefix"
                Else
                    Me.tssAreaPrefix.Text = String.Empty
                End If
                cboArea.SelectedIndex = 0
            Else
                cboArea.SelectedItem = MyAreaPrefix.Area.Name
            End If
        Else
            'Get all the areas of the system
            For Each myarea As BrameVo.Area In theSystem.Areas
                cboArea.Items.Add(myarea.Name)
            Next
            cboArea.SelectedIndex = 0
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        '###############################################
        ' Define the btnCancel_Click Event 
        ' Purpose   : when press cancel button it will close the Form
        '###############################################

        Me.Close()
        Me.Dispose()

    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If Not ValidateEntry() Then
            Exit Sub

        Else
            ' we have to get the parent before we can Save
            If CurrentMode = Mode.Add Then

                Call SelectedRegionPrefix.AddAreaPrefix(SelectedArea, _
                                        Me.txtPrefix.Text.Trim)

            Else
                ' Edit mode moves the existing prefix to the chosen area by its ID, and its digits
                ' stay unchanged.
                If Me.SelectedArea Is Nothing Then
                    Me.tssAreaPrefix.Text = "Area cannot be blank"
                    Me.cboArea.Focus()
                    Exit Sub
                End If
                Me.MyAreaPrefix.AreaID = SelectedArea.AreaID
            End If

            Me.Close()
            Me.Dispose()
        End If


    End Sub
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        Dim frmSelectRegionPrefix As New frmSelectRegionPrefix
        ' procedure for the users to do a lookup for a single RegionPrefix

        frmSelectRegionPrefix.ShowDialogRegionPrefix()

        ' test to see if the user cancelled the form
        If frmSelectRegionPrefix.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Assign the selected region prefix into the current form
            Me.lblRegionPrefix.Text = frmSelectRegionPrefix.MyRegionPrefix.RegionPrefix
            _RegionPrefix = frmSelectRegionPrefix.MyRegionPrefix

            If frmSelectRegionPrefix.MyRegionPrefix.ISOCountryCode.Trim.Length > 0 Then
                _ISOCountry = BrameVo.ZALDEZOSystem.GetISOCountry(frmSelectRegionPrefix.MyRegionPrefix.ISOCountryCode)
                Me.lblISOCountry.Text = SelectedISOCountry.CountryName

                ' Rebuilds the combo for the new country, which drops any area picked before.
                Call LoadArea()

            End If

        End If
        'Close the form once done

        frmSelectRegionPrefix.Dispose()
    End Sub
    Private Sub txtPrefix_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrefix.KeyUp
        If Not CheckPrefix(txtPrefix.Text.Trim) Then
            Me.tssAreaPrefix.Text = "Prefix must be numberic or * or # only"
            txtPrefix.SelectAll()
            txtPrefix.Focus()
        End If


    End Sub

    Private Function ValidateEntry() As Boolean

        ' Every check applies only to Add mode, so Edit mode always passes.
        If CurrentMode = Mode.Add Then

            If Me.lblRegionPrefix.Text.Trim.Length <= 0 Then
                ' Setup the error message and focus
                Me.tssAreaPrefix.Text = "Region Prefix cannot be blank"
                btnSearch.Focus()
                Return False
            End If

            ' A count of one means the combo holds only the placeholder.
            If Me.cboArea.Items.Count <= 1 Then
                ' Setup the error message and focus
                Me.tssAreaPrefix.Text = "There are no Area in this Region Prefix, please select another Region Prefix"
                btnSearch.Focus()
                Return False
            End If

            If Me.SelectedArea Is Nothing Then
                ' Setup the error message and focus
                Me.tssAreaPrefix.Text = "Area cannot be blank"
                Me.cboArea.SelectAll()
                Me.cboArea.Focus()
                Return False
            End If

            If Me.txtPrefix.Text.Trim.Length <= 0 Then
                ' Setup the error message and focus
                Me.tssAreaPrefix.Text = "Prefix cannot be blank"
                txtPrefix.SelectAll()
                txtPrefix.Focus()
                Return False
            End If

            ' The text is trimmed here the same way it is when saved, so the check covers the
            ' exact value that gets stored.
            If Not CheckPrefix(Me.txtPrefix.Text.Trim) Then
                Me.tssAreaPrefix.Text = "Prefix must be numberic or * or # only"
                txtPrefix.SelectAll()
                txtPrefix.Focus()
                Return False
            End If

        End If

        Return True

    End Function
End Class
