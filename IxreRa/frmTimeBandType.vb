''' <summary>
''' Form that either adds a new time band type or renames an existing one. The caller chooses the
''' mode by calling ShowAdd or ShowEdit, which set CurrentMode and fill the controls before showing
''' the form. OK validates the trimmed description, then hands it to
''' Globals.theSystem.AddTimeBandType or writes it to the Name of the object given to ShowEdit. OK
''' and Cancel both close and dispose the form.
''' </summary>
Public Class frmTimeBandType

#Region "Private Fields"

    ''' <summary>
    ''' Only ShowEdit sets this, so in Add mode it stays Nothing; that is why OK touches it only in
    ''' Edit mode.
    ''' </summary>
    Private _TimeBandType As BrameVo.TimeBandType
    Private CurrentMode As Mode
#End Region

#Region "Private Properties"

    Private ReadOnly Property MyTimeBandType() As BrameVo.TimeBandType
        Get
            Return _TimeBandType
        End Get
    End Property

#End Region

#Region "Private Enum"

    Private Enum Mode
        Add
        Edit
    End Enum

#End Region

#Region "Public Methods"
    ''' <summary>
    ''' Launching the fom for modifying the selected time band type.
    ''' </summary>
    ''' <param name="TimeBandType"></param>
    ''' <remarks></remarks>
    Friend Sub ShowEdit(ByVal TimeBandType As BrameVo.TimeBandType)
        _TimeBandType = TimeBandType
        CurrentMode = Mode.Edit

        Me.lblID.Text = Me.MyTimeBandType.TimeBandTypeID.ToString
        Me.txtDescription.Text = Me.MyTimeBandType.Name
        Me.tssTimeBandType.Text = String.Empty

        Show()
    End Sub

    ''' <summary>
    ''' Launching the form for adding a new time band type
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        Me.lblID.Text = "--Calculated--"
        Me.txtDescription.Text = String.Empty
        Me.tssTimeBandType.Text = String.Empty

        Show()
    End Sub

#End Region
#Region "Form Events"

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If Not ValidateEntry() Then Exit Sub
        If CurrentMode = Mode.Add Then
            Globals.theSystem.AddTimeBandType(Me.txtDescription.Text.Trim)
        Else
            ' This writes straight into the object passed to ShowEdit, so the caller's instance
            ' carries the new name; this form makes no other call to store it.
            Me.MyTimeBandType.Name = Me.txtDescription.Text.Trim
        End If
        Me.Close()
        Me.Dispose()
    End Sub

#End Region
#Region "Private Methods"

    Private Function ValidateEntry() As Boolean
        ' A description of only spaces trims to length zero and is rejected. The message shows in
        ' the status strip, and the form stays open for correction.
        If Me.txtDescription.Text.Trim.Length <= 0 Then
            Me.tssTimeBandType.Text = "Description cannot be blank"
            Me.txtDescription.SelectAll()
            Me.txtDescription.Focus()
            ValidateEntry = False
            Exit Function
        End If

        Return True 'everything's fine

    End Function

#End Region
End Class
