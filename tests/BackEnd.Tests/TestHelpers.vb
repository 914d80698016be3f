Imports System.Windows.Forms
Imports BrameVo
Imports IxreRa

''' <summary>
''' What the test classes do alike: find the form a click opened, change location, save and come
''' back, find a grid row and make it current, close the forms, make random keys.
''' </summary>
Friend Module TestHelpers

#Region "Forms"
    ''' <summary>The form of type T a click opened last.</summary>
    Friend Function Opened(Of T As Form)() As T
        Dim found As T = Nothing
        For Each f As Form In Application.OpenForms
            If TypeOf f Is T Then found = CType(f, T)
        Next
        Assert.NotNull(found)
        Return found
    End Function

    ''' <summary>
    ''' Runs pick on the form of type T once its own ShowDialog shows it. A timer looks for it:
    ''' its ticks come while the dialog waits, where Application.Idle may have come before the
    ''' dialog was visible and not again.
    ''' </summary>
    Friend Sub WhenShown(Of T As Form)(ByVal pick As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub(sender, e)
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is T AndAlso f.Visible Then
                                           timer.Dispose()
                                           pick(CType(f, T))
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Picks the list item by its text, as a user does, and checks it is there.</summary>
    Friend Sub Pick(ByVal cbo As ComboBox, ByVal text As String)
        cbo.SelectedItem = text
        Assert.Equal(text, CStr(cbo.SelectedItem))
    End Sub

    ''' <summary>Every open form is closed and disposed.</summary>
    Friend Sub CloseForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub
#End Region

#Region "Change of location"
    ''' <summary>
    ''' File > Change location of the main window (with no main window, the frmSelectLocation it
    ''' opens): once the form shows, picks the country, city and description of the location code
    ''' and the period, and presses Select; the data is fetched again for them. With
    ''' selectWithoutPeriod, Select is pressed once before the period is picked (the form's own
    ''' check), and the form's message then is returned.
    ''' </summary>
    Friend Function ChangeLocation(ByVal main As frmMain, ByVal code As String, Optional ByVal period As String = "201001", Optional ByVal selectWithoutPeriod As Boolean = False) As String
        Dim target As Location = IxreRa.Globals.theSystem.Locations.Cast(Of Location).First(Function(l) l.LocationCode = code)
        Dim message As String = Nothing
        Dim failure As Exception = Nothing
        WhenShown(Of frmSelectLocation)(Sub(picker)
                                            Try
                                                Pick(picker.cboCountry, target.City.Country.Description)
                                                Pick(picker.cboCity, target.City.Description)
                                                Pick(picker.cboLocation, target.Description)
                                                If selectWithoutPeriod Then
                                                    picker.btnSelect.PerformClick()
                                                    message = picker.tssSelectLocation.Text
                                                End If
                                                Pick(picker.cboBillingPeriod, period)
                                                picker.btnSelect.PerformClick()
                                                Assert.Equal(DialogResult.OK, picker.DialogResult)
                                            Catch ex As Exception
                                                failure = ex
                                                picker.Close()
                                            End Try
                                        End Sub)
        If main IsNot Nothing Then
            main.ChangeLocationToolStripMenuItem.PerformClick()
        Else
            Using picker As New frmSelectLocation
                picker.ShowLocation()
            End Using
        End If
        If failure IsNot Nothing Then Throw failure
        Assert.Equal(code, IxreRa.Globals.theSystem.CurrentLocation.LocationCode)
        If main IsNot Nothing Then Assert.Equal(code, main.tssLocation.Text)
        Return message
    End Function

    ''' <summary>
    ''' File > Save, then File > Change location to the other location and back, period 201001;
    ''' with no main window, the save that File > Save makes, which must succeed. The main window
    ''' is left with no child forms.
    ''' </summary>
    Friend Sub SaveAndRevisit(ByVal main As frmMain, ByVal other As String)
        Dim here As String = IxreRa.Globals.theSystem.CurrentLocation.LocationCode
        If main IsNot Nothing Then
            main.SaveToolStripMenuItem.PerformClick()
        Else
            Assert.True(IxreRa.Globals.theSystem.saveCBSdata())
        End If
        ChangeLocation(main, other)
        ChangeLocation(main, here)
        If main IsNot Nothing Then Assert.Empty(main.MdiChildren)
    End Sub

    ''' <summary>
    ''' What frmSelectLocation's Select does, without the form: the location code and period
    ''' 201001 become current and the data is fetched again for them.
    ''' </summary>
    Friend Sub SwitchLocation(ByVal system As ZALDEZOSystem, ByVal code As String)
        SwitchLocation(system, system.Locations.Cast(Of Location).First(Function(l) l.LocationCode = code))
    End Sub

    ''' <summary>
    ''' The location and the period (if none is given, the location's 201001) become current and
    ''' the data is fetched again for them.
    ''' </summary>
    Friend Sub SwitchLocation(ByVal system As ZALDEZOSystem, ByVal location As Location, Optional ByVal period As BillingPeriod = Nothing)
        system.CurrentLocation = location
        If period Is Nothing Then period = system.BillingPeriods(location).Cast(Of BillingPeriod).First(Function(p) p.PeriodCode = "201001")
        system.CurrentBillingPeriod = period
        system.FlushCBSData()
        system.FlushCallData()
        system.FlushCCMCallData()
    End Sub
#End Region

#Region "Grid rows"
    ''' <summary>The grid row whose bound row has the value in the column, or Nothing.</summary>
    Friend Function FindRow(ByVal grid As DataGridView, ByVal column As String, ByVal value As String) As DataGridViewRow
        For Each row As DataGridViewRow In grid.Rows
            If CType(row.DataBoundItem, DataRowView)(column).ToString = value Then Return row
        Next
        Return Nothing
    End Function

    ''' <summary>Makes the grid row whose bound column holds value the current one.</summary>
    Friend Sub SelectRow(ByVal grid As DataGridView, ByVal column As String, ByVal value As String)
        Dim row As DataGridViewRow = FindRow(grid, column, value)
        Assert.True(row IsNot Nothing, value & " is not in the list")
        grid.CurrentCell = row.Cells(0)
    End Sub
#End Region

#Region "Random keys"
    Friend ReadOnly Numbers As New Random

    ''' <summary>A random number of count digits (the first not 0).</summary>
    Friend Function Digits(Optional ByVal count As Integer = 4) As String
        Return Numbers.Next(CInt(10 ^ (count - 1)), CInt(10 ^ count) - 1).ToString
    End Function
#End Region

End Module
