Imports System.Windows.Forms
Imports BrameVo
Imports IxreRa

''' <summary>
''' The Tools menu jobs: each list form as frmMain's menu handler opens it, its Add and
''' Select buttons opening the detail form, and the detail form's OK.
''' </summary>
<Collection("Service")>
Public Class ToolsJobsTests
    Implements IDisposable

    ''' <summary>
    ''' Texts of the message boxes the timer closed during a test. Dispose asserts that this list is
    ''' empty, so an error a form caught and showed makes the test fail with that text.
    ''' </summary>
    Private ReadOnly _Messages As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, also inside the modal loop of a message box
    ''' that a click handler opened. Every 50 ms it can close or answer such a box while
    ''' PerformClick has not yet returned.
    ''' </summary>
    Private ReadOnly _CloseMessageBoxes As New Timer With {.Interval = 50}
    ''' <summary>The question a test answers with OK.</summary>
    Private _Confirm As String

    ''' <summary>
    ''' Logs in as frmLogin does. A message box a form shows (an error it caught) is closed and
    ''' kept, so that the test fails with its text instead of waiting for a click; the question a
    ''' test expects is answered with OK.
    ''' </summary>
    Public Sub New()
        ' xUnit makes a new instance of this class for each test, so the system is initialised
        ' again for the admin user before each one.
        IxreRa.Globals.InitialiseSystem("admin")
        AddHandler _CloseMessageBoxes.Tick, Sub(sender, e)
                                                ' The open forms are copied to a list first, because
                                                ' closing one inside the loop would change
                                                ' Application.OpenForms while it is being
                                                ' enumerated.
                                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                    ' A message box is recognised by its runtime type
                                                    ' name containing "MessageBox", not by a type check.
                                                    If f.GetType.Name.Contains("MessageBox") Then
                                                        ' The text comes from a non-public instance field
                                                        ' named msgbox_text when the box's type has one.
                                                        ' Otherwise the form's caption is used, and then a
                                                        ' test's _Confirm must match that caption.
                                                        Dim field As Reflection.FieldInfo = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                                        Dim text As String = If(field Is Nothing, f.Text, CStr(field.GetValue(f)))
                                                        ' Only an exact match with the expected question is
                                                        ' answered. Clearing _Confirm means a second box
                                                        ' with the same text is closed and recorded as
                                                        ' unexpected, and it lets a test assert Null to
                                                        ' prove its question was seen.
                                                        If _Confirm IsNot Nothing AndAlso text = _Confirm Then
                                                            _Confirm = Nothing
                                                            ' First throws when the box has no button captioned
                                                            ' "OK", so answering a question depends on that
                                                            ' caption.
                                                            f.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                                                        Else
                                                            ' Any other box is recorded and closed. Control goes
                                                            ' back to the form that showed it, so the test runs
                                                            ' on and fails later in Dispose.
                                                            _Messages.Add(text)
                                                            f.Close()
                                                        End If
                                                    End If
                                                Next
                                            End Sub
        ' The timer is started only after the handler is attached, and it keeps running through
        ' the whole test until Dispose.
        _CloseMessageBoxes.Start()
    End Sub

    ''' <summary>
    ''' Open forms are closed and unsaved changes dropped, as a change of location drops them.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is disposed before the forms are, so no tick runs while forms are being torn
        ' down.
        _CloseMessageBoxes.Dispose()
        ' Closes and disposes every open form, including detail forms and pickers that a failed
        ' test left open.
        CloseForms()
        ' Unsaved changes are dropped so they cannot reach a later save. This comes before the
        ' assert, so the cleanup also runs when messages were recorded.
        theSystem.FlushCBSData()
        ' Fails with the recorded message texts, so a test that passed its own asserts still fails
        ' if a form showed an error box.
        Assert.Empty(_Messages)
    End Sub

#Region "Helpers"
    ''' <summary>
    ''' Appends the first 8 hex digits of a new GUID in "N" format. For example, prefix "BT" gives a
    ''' 10-character name: "BT" followed by eight characters from 0-9 and a-f.
    ''' </summary>
    Private Shared Function Unique(ByVal prefix As String) As String
        Return prefix & Guid.NewGuid.ToString("N").Substring(0, 8)
    End Function

    ''' <summary>
    ''' Reads one bound column of every grid row, in grid order, through each row's DataRowView. A
    ''' DBNull value becomes "" through ToString.
    ''' </summary>
    Private Shared Function Column(ByVal grid As DataGridView, ByVal name As String) As List(Of String)
        Dim rtn As New List(Of String)
        For Each r As DataGridViewRow In grid.Rows
            rtn.Add(CType(r.DataBoundItem, DataRowView)(name).ToString)
        Next
        Return rtn
    End Function

    ''' <summary>
    ''' Reads a column of the grid's current row. The caller must first make the wanted row current
    ''' with SelectRow, or rely on the row left current after a detail form's OK.
    ''' </summary>
    Private Shared Function Cell(ByVal grid As DataGridView, ByVal name As String) As String
        Return CType(grid.CurrentRow.DataBoundItem, DataRowView)(name).ToString
    End Function

    ''' <summary>
    ''' The main window as frmLogin's OK opens it (at location NSM, period 201001).
    ''' </summary>
    Private Shared Function ShowMain() As frmMain
        ' When another location is current, the switch to NSM goes through frmSelectLocation with
        ' no main window, before frmMain is built, so the new window shows NSM.
        If theSystem.CurrentLocation.LocationCode <> "NSM" Then ChangeLocation(Nothing, "NSM")
        Dim main As New frmMain
        ' Show is used, not ShowDialog, so the test keeps control and drives the menu items
        ' itself.
        main.Show()
        Assert.Equal("NSM", main.tssLocation.Text)
        Return main
    End Function

    ''' <summary>OK refused the entry: the form stays open with the message in its status strip.</summary>
    Private Shared Sub AssertRefused(ByVal form As Form, ByVal ok As Button, ByVal status As ToolStripStatusLabel, ByVal message As String)
        ' AssertRefused clicks OK itself. The form counts as refusing when it is still not
        ' disposed afterwards and its status strip holds exactly the message.
        ok.PerformClick()
        ' The expected message is also the failure text, so a form that closed on OK is reported
        ' with the message it should have shown.
        Assert.False(form.IsDisposed, message)
        Assert.Equal(message, status.Text)
    End Sub
#End Region

    ''' <summary>
    ''' Drives the main window: the menu opens the list as an MDI child, and Add and Select open
    ''' frmBillingType. The data is then saved and fetched again after a round trip to MLV, and
    ''' finally a delete made by another client makes the next save fail.
    ''' </summary>
    <Fact>
    Public Sub BillingTypeAddEditAreSavedAndFetchedAgain()
        Dim name As String = Unique("BT")
        Dim main As frmMain = ShowMain()
        main.AddBillingTypeToolStripMenuItem.PerformClick()
        Dim list As frmSelectBillingType = Opened(Of frmSelectBillingType)()
        ' MdiParent must be the main window, which shows that the menu handler set it.
        Assert.Same(main, list.MdiParent)
        Assert.Contains("Local", Column(list.dgBillingType, "Name"))
        list.btnAdd.PerformClick()
        Dim detail As frmBillingType = Opened(Of frmBillingType)()
        detail.txtName.Text = name
        detail.txtDescription.Text = "added"
        ' OK adds the new row to the list's grid, where SelectRow then finds it by its unique
        ' name.
        detail.btnOK.PerformClick()
        SelectRow(list.dgBillingType, "Name", name)
        list.btnSelect.PerformClick()
        ' Opened returns the last frmBillingType in OpenForms, which is the one Select just
        ' opened.
        detail = Opened(Of frmBillingType)()
        Assert.Equal(name, detail.txtName.Text)
        detail.txtDescription.Text = "edited"
        detail.btnOK.PerformClick()
        ' Cell reads the current row, which is still the edited one after OK.
        Assert.Equal("edited", Cell(list.dgBillingType, "Description"))

        ' Saves, then switches to MLV and back to NSM so the list data is fetched again.
        ' SaveAndRevisit also checks that the main window has no child forms left, which is why
        ' the list is opened again next.
        SaveAndRevisit(main, "MLV")
        main.ViewBillingTypeToolStripMenuItem.PerformClick()
        list = Opened(Of frmSelectBillingType)()
        SelectRow(list.dgBillingType, "Name", name)
        Assert.Equal("edited", Cell(list.dgBillingType, "Description"))
        ' A positive BillingTypeID on the fetched row shows it came back from the store with a key
        ' of its own.
        Assert.True(CInt(CType(list.dgBillingType.CurrentRow.DataBoundItem, DataRowView)("BillingTypeID")) > 0)

        ' Another user deletes it; this client's edit of it is then refused, and kept pending.
        Dim other As New BrameVo.ZALDEZOWebService.ZALDEZOWebService With {.Url = ZALDEZOSystem.WebServiceDisco}
        ' A second web service client, separate from theSystem, fetches NSM's data as stored and
        ' deletes the new row by name. The name from Unique holds no quote, so the filter
        ' expression stays valid.
        Dim stored As DataSet = other.GetCBSDataSet("NSM")
        stored.Tables("tblBillingType").Select("Name = '" & name & "'")(0).Delete()
        ' GetChanges holds only the deletion, which the second client saves, while theSystem still
        ' holds its own copy of the row.
        Assert.True(other.SaveCBSData(stored.GetChanges))
        ' The list still shows the row because this client's data was not fetched again, so Select
        ' can open the deleted row for editing.
        list.btnSelect.PerformClick()
        detail = Opened(Of frmBillingType)()
        detail.txtDescription.Text = "kept"
        detail.btnOK.PerformClick()
        ' With the stored row gone, saving this client's edit returns False.
        Assert.False(theSystem.saveCBSdata())
        ' Single also proves that the failed save neither dropped nor duplicated the row.
        Dim kept As DataRowView = theSystem.GetAllBillingType.Cast(Of DataRowView).Single(Function(r) r("Name").ToString = name)
        Assert.Equal("kept", kept("Description").ToString)
        ' RowState Modified shows that the edit stays pending after the refused save instead of
        ' being accepted.
        Assert.Equal(DataRowState.Modified, kept.Row.RowState)
    End Sub

    ''' <summary>
    ''' Runs without the main window: the list form is shown through its own ShowAdd method, and the
    ''' test drives Add and then Select on it.
    ''' </summary>
    <Fact>
    Public Sub ObretroPrefixAddEdit()
        ' A star followed by four digits, from "*1000" to "*9998", since Digits draws with
        ' Next(1000, 9999).
        Dim prefix As String = "*" & Digits()
        Dim list As New frmSelectObretroPrefix
        list.ShowAddObretroPrefix()
        ' "#2" is a row the seed data holds, so finding it shows the list was filled.
        Assert.Contains("#2", Column(list.dgObretroPrefix, "Prefix"))
        list.btnAdd.PerformClick()
        Dim detail As frmObretroPrefix = Opened(Of frmObretroPrefix)()
        detail.txtPrefix.Text = prefix
        detail.txtName.Text = "Added prefix"
        detail.btnOK.PerformClick()
        SelectRow(list.dgObretroPrefix, "Prefix", prefix)
        list.btnSelect.PerformClick()
        detail = Opened(Of frmObretroPrefix)()
        ' On edit the prefix is shown in the label lblPrefix, not in the text box used on add.
        Assert.Equal(prefix, detail.lblPrefix.Text)
        detail.txtName.Text = "Edited prefix"
        detail.btnOK.PerformClick()
        Assert.Equal("Edited prefix", Cell(list.dgObretroPrefix, "Name"))
    End Sub

    ''' <summary>
    ''' The new time band type's text goes into the description box and appears in the list's Name
    ''' column.
    ''' </summary>
    <Fact>
    Public Sub TimeBandTypeAddEdit()
        Dim name As String = Unique("TBT")
        Dim list As New frmSelectTimeBandType
        list.ShowAddTimeBandType()
        Assert.Contains("Peak", Column(list.dgTimeBandType, "Name"))
        list.btnAdd.PerformClick()
        Dim detail As frmTimeBandType = Opened(Of frmTimeBandType)()
        detail.txtDescription.Text = name
        detail.btnOK.PerformClick()
        SelectRow(list.dgTimeBandType, "Name", name)
        list.btnSelect.PerformClick()
        detail = Opened(Of frmTimeBandType)()
        detail.txtDescription.Text = name & "x"
        detail.btnOK.PerformClick()
        ' The whole Name column is searched for the renamed entry instead of reading the current
        ' row.
        Assert.Contains(name & "x", Column(list.dgTimeBandType, "Name"))
    End Sub

    <Fact>
    Public Sub InternationalDialPrefixAddEdit()
        ' Four digits such as "4821"; the following prefix tests draw theirs the same way.
        Dim prefix As String = Digits()
        Dim list As New frmSelectInternationalDialPrefix
        list.ShowAddInternationalDialPrefix()
        ' "0011" is a seed prefix, and the duplicate-prefix test below relies on it too.
        Assert.Contains("0011", Column(list.dgInternationalDialPrefix, "Prefix"))
        list.btnAdd.PerformClick()
        Dim detail As frmInternationalDialPrefix = Opened(Of frmInternationalDialPrefix)()
        detail.txtPrefix.Text = prefix
        detail.txtDescription.Text = "added"
        detail.btnOK.PerformClick()
        SelectRow(list.dgInternationalDialPrefix, "Prefix", prefix)
        list.btnSelect.PerformClick()
        detail = Opened(Of frmInternationalDialPrefix)()
        detail.txtDescription.Text = "edited"
        detail.btnOK.PerformClick()
        Assert.Equal("edited", Cell(list.dgInternationalDialPrefix, "Description"))
    End Sub

    <Fact>
    Public Sub ISOCountryAddEdit()
        Dim list As New frmSelectISOCountry
        list.ShowAddISOCountry()
        Dim codes As List(Of String) = Column(list.dgISOCountry, "ISOCountryCode")
        Assert.Contains("AU", codes)
        Dim code As String = Nothing
        ' Numbers.Next(26) gives 0 to 25, so the code runs from "QA" to "QZ". The draw repeats
        ' while the grid already lists the code, so the added code is new to the list.
        Do
            code = "Q" & ChrW(AscW("A"c) + Numbers.Next(26))
        Loop While codes.Contains(code)
        list.btnAdd.PerformClick()
        Dim detail As frmISOCountry = Opened(Of frmISOCountry)()
        detail.txtISOCountryCode.Text = code
        detail.txtCountryName.Text = "Added"
        detail.btnOK.PerformClick()
        SelectRow(list.dgISOCountry, "ISOCountryCode", code)
        list.btnSelect.PerformClick()
        detail = Opened(Of frmISOCountry)()
        detail.txtCountryName.Text = "Edited " & code
        detail.btnOK.PerformClick()
        Assert.Equal("Edited " & code, Cell(list.dgISOCountry, "CountryName"))
    End Sub

    <Fact>
    Public Sub RegionPrefixAddEdit()
        Dim prefix As String = Digits()
        Dim list As New frmSelectRegionPrefix
        list.ShowAddRegionPrefix()
        Assert.Contains("44", Column(list.dgRegionPrefix, "Prefix"))
        list.btnAdd.PerformClick()
        Dim detail As frmRegionPrefix = Opened(Of frmRegionPrefix)()
        detail.txtPrefix.Text = prefix
        ' These combo boxes are set directly, without Pick's check that the item was found.
        detail.cboBillingType.SelectedItem = "International"
        detail.cboISOCountry.SelectedItem = "New Zealand"
        detail.btnOK.PerformClick()
        SelectRow(list.dgRegionPrefix, "Prefix", prefix)
        ' The list shows the country by name, in the ISOCountryName column.
        Assert.Equal("New Zealand", Cell(list.dgRegionPrefix, "ISOCountryName"))

        ' Select opens the region prefix itself (the list is not a picker here), showing its
        ' prefix and country; only the billing type is changed.
        list.btnSelect.PerformClick()
        detail = Opened(Of frmRegionPrefix)()
        ' On edit the prefix is shown in a label, and the country combo is preselected from the
        ' row.
        Assert.Equal(prefix, detail.lblPrefix.Text)
        Assert.Equal("New Zealand", detail.cboISOCountry.SelectedItem)
        detail.cboBillingType.SelectedItem = "Mobile"
        detail.btnOK.PerformClick()
        Assert.Equal("Mobile", Cell(list.dgRegionPrefix, "BillingTypeName"))
    End Sub

    <Fact>
    Public Sub AreaAddEdit()
        ' The area gets a unique name. After the rename, the row is looked up again under its new
        ' name, because SelectRow matches on the Name column.
        Dim name As String = Unique("Area")
        Dim list As New frmSelectArea
        list.ShowAddArea()
        Assert.Contains("New York", Column(list.dgArea, "Name"))
        list.btnAdd.PerformClick()
        Dim detail As frmArea = Opened(Of frmArea)()
        detail.cboISOCountry.SelectedItem = "New Zealand"
        detail.cboBillingType.SelectedItem = "International"
        detail.txtDescription.Text = name
        detail.btnOK.PerformClick()
        SelectRow(list.dgArea, "Name", name)
        ' The country chosen in the detail form appears by name in the list.
        Assert.Equal("New Zealand", Cell(list.dgArea, "ISOCountryName"))
        list.btnSelect.PerformClick()
        detail = Opened(Of frmArea)()
        detail.cboBillingType.SelectedItem = "Mobile"
        detail.txtDescription.Text = name & "x"
        detail.btnOK.PerformClick()
        SelectRow(list.dgArea, "Name", name & "x")
        Assert.Equal("Mobile", Cell(list.dgArea, "BillingTypeName"))
    End Sub

    <Fact>
    Public Sub AreaPrefixAddWithTheRegionPrefixPickerAndEdit()
        ' The region prefix for the new area prefix is chosen through frmSelectRegionPrefix, which
        ' the detail form's Search button opens.
        Dim prefix As String = Digits()
        Dim list As New frmSelectAreaPrefix
        list.ShowAddAreaPrefix()
        Assert.Contains("212", Column(list.dgAreaPrefix, "AreaPrefix"))
        list.btnAdd.PerformClick()
        Dim detail As frmAreaPrefix = Opened(Of frmAreaPrefix)()
        ' Select on a search that found nothing keeps the picker open with its message.
        Dim refused As String = Nothing
        ' Registered before the click on Search, because the picker is shown modally and the click
        ' does not return until the picker closes. The timer runs this lambda inside that modal
        ' loop.
        WhenShown(Of frmSelectRegionPrefix)(Sub(picker)
                                                picker.txtKeyword.Text = "99999"
                                                picker.btnSearch.PerformClick()
                                                picker.btnSelect.PerformClick()
                                                ' DialogResult.ToString gives "None" while the
                                                ' picker stays open, and it is joined with the
                                                ' status text so one comparison checks both.
                                                refused = picker.DialogResult.ToString & " " & picker.tssSelectRegionPrefix.Text
                                                picker.txtKeyword.Text = ""
                                                picker.btnSearch.PerformClick()
                                                ' With the keyword cleared, the search lists the
                                                ' region prefixes again, so the "44" row can be made
                                                ' current and Select closes the picker.
                                                SelectRow(picker.dgRegionPrefix, "Prefix", "44")
                                                picker.btnSelect.PerformClick()
                                            End Sub)
        detail.btnSearch.PerformClick()
        ' This runs after Search has returned, that is after the picker closed. "None" proves that
        ' Select on the empty list did not close it.
        Assert.Equal("None Invalid selection. Data Not Found", refused)
        ' The chosen region prefix and its country are copied into the detail form's labels.
        Assert.Equal("44", detail.lblRegionPrefix.Text)
        Assert.Equal("United Kingdom", detail.lblISOCountry.Text)
        detail.cboArea.SelectedItem = "United Kingdom Mobile"
        detail.txtPrefix.Text = prefix
        detail.btnOK.PerformClick()
        SelectRow(list.dgAreaPrefix, "AreaPrefix", prefix)
        Assert.Equal("United Kingdom Mobile", Cell(list.dgAreaPrefix, "AreaName"))

        list.btnSelect.PerformClick()
        detail = Opened(Of frmAreaPrefix)()
        Assert.Equal(prefix, detail.lblPrefix.Text)
        ' Index 0 is the combo's first item, which the form treats as no area, so OK is refused.
        detail.cboArea.SelectedIndex = 0
        detail.btnOK.PerformClick()
        ' The status text is read directly because OK was already clicked. The form stays open, so
        ' the area can be set and OK pressed again.
        Assert.Equal("Area cannot be blank", detail.tssAreaPrefix.Text)
        detail.cboArea.SelectedItem = "London"
        detail.btnOK.PerformClick()
        SelectRow(list.dgAreaPrefix, "AreaPrefix", prefix)
        Assert.Equal("London", Cell(list.dgAreaPrefix, "AreaName"))
    End Sub

    <Fact>
    Public Sub NationalPrefixAddEdit()
        Dim prefix As String = Digits()
        Dim list As New frmSelectNationalPrefix
        list.ShowAdddNationalPrefix()
        Assert.Contains("03", Column(list.dgNationalPrefix, "Prefix"))
        list.btnAdd.PerformClick()
        Dim detail As frmNationalPrefix = Opened(Of frmNationalPrefix)()
        detail.txtPrefix.Text = prefix
        detail.txtName.Text = "Added"
        detail.cboNationalCallType.SelectedItem = "STD"
        detail.btnOK.PerformClick()
        SelectRow(list.dgNationalPrefix, "Prefix", prefix)
        ' The chosen call type appears by name in the NationalCallTypeName column.
        Assert.Equal("STD", Cell(list.dgNationalPrefix, "NationalCallTypeName"))
        list.btnSelect.PerformClick()
        detail = Opened(Of frmNationalPrefix)()
        detail.cboNationalCallType.SelectedItem = "Mobile"
        detail.txtName.Text = "Edited"
        detail.btnOK.PerformClick()
        Assert.Equal("Edited", Cell(list.dgNationalPrefix, "Name"))
        Assert.Equal("Mobile", Cell(list.dgNationalPrefix, "NationalCallTypeName"))
    End Sub

    <Fact>
    Public Sub NationalCallTypeAddEdit()
        Dim name As String = Unique("NCT")
        Dim list As New frmSelectNationalCallType
        list.ShowAddNationalCallType()
        Assert.Contains("STD", Column(list.dgNationalCallType, "Name"))
        list.btnAdd.PerformClick()
        Dim detail As frmNationalCallType = Opened(Of frmNationalCallType)()
        detail.txtName.Text = name
        detail.cboBillingType.SelectedItem = "National"
        detail.btnOK.PerformClick()
        SelectRow(list.dgNationalCallType, "Name", name)
        list.btnSelect.PerformClick()
        detail = Opened(Of frmNationalCallType)()
        detail.cboBillingType.SelectedItem = "Mobile"
        detail.txtDescription.Text = "edited"
        detail.btnOK.PerformClick()
        Assert.Equal("edited", Cell(list.dgNationalCallType, "Description"))
        ' In this list the billing type shows in a column named BillingTypeDesc, not
        ' BillingTypeName as in the other lists.
        Assert.Equal("Mobile", Cell(list.dgNationalCallType, "BillingTypeDesc"))
    End Sub

    <Fact>
    Public Sub NationalServiceAddEdit()
        Dim name As String = Unique("NS")
        Dim list As New frmSelectNationalService
        list.ShowAddNationalService()
        Assert.Contains("Directory Assistance", Column(list.dgNationalService, "Name"))
        list.btnAdd.PerformClick()
        Dim detail As frmNationalService = Opened(Of frmNationalService)()
        detail.txtName.Text = name
        detail.cboBillingType.SelectedItem = "Service"
        detail.btnOK.PerformClick()
        SelectRow(list.dgNationalService, "Name", name)
        list.btnSelect.PerformClick()
        detail = Opened(Of frmNationalService)()
        detail.txtName.Text = name & "x"
        detail.cboBillingType.SelectedItem = "National"
        detail.btnOK.PerformClick()
        ' After the rename, the row is found again under its new name before its billing type is
        ' read.
        SelectRow(list.dgNationalService, "Name", name & "x")
        Assert.Equal("National", Cell(list.dgNationalService, "BillingTypeName"))
    End Sub

    <Fact>
    Public Sub NationalServicePrefixAddEdit()
        Dim prefix As String = Digits()
        Dim list As New frmSelectNationalServicePrefix
        list.ShowAddNationalServicePrefix()
        ' "1223" is a seed prefix, so finding it shows the list was filled.
        Assert.Contains("1223", Column(list.dgNationalServicePrefix, "Prefix"))
        list.btnAdd.PerformClick()
        Dim detail As frmNationalServicePrefix = Opened(Of frmNationalServicePrefix)()
        detail.txtPrefix.Text = prefix
        detail.txtName.Text = "Added"
        detail.cboNationalService.SelectedItem = "Premium Information"
        detail.btnOK.PerformClick()
        SelectRow(list.dgNationalServicePrefix, "Prefix", prefix)
        Assert.Equal("Premium Information", Cell(list.dgNationalServicePrefix, "NationalServiceName"))
        list.btnSelect.PerformClick()
        detail = Opened(Of frmNationalServicePrefix)()
        detail.txtName.Text = "Edited"
        detail.btnOK.PerformClick()
        Assert.Equal("Edited", Cell(list.dgNationalServicePrefix, "Name"))
    End Sub

    <Fact>
    Public Sub LocationServiceAddEdit()
        ' "13" plus four digits makes a six-digit dial number such as "134821", the same length as
        ' the seed row "131234".
        Dim dial As String = "13" & Digits()
        Dim list As New frmSelectLocationService
        list.ShowAdddLocationService()
        Assert.Contains("131234", Column(list.dgLocationService, "DialNumber"))
        list.btnAdd.PerformClick()
        Dim detail As frmLocationService = Opened(Of frmLocationService)()
        detail.txtDialNumber.Text = dial
        detail.txtName.Text = "Added"
        detail.cboBillingType.SelectedItem = "Service"
        detail.btnOK.PerformClick()
        SelectRow(list.dgLocationService, "DialNumber", dial)
        list.btnSelect.PerformClick()
        detail = Opened(Of frmLocationService)()
        detail.txtName.Text = "Edited"
        detail.cboBillingType.SelectedItem = "Local"
        detail.btnOK.PerformClick()
        Assert.Equal("Edited", Cell(list.dgLocationService, "Name"))
        Assert.Equal("Local", Cell(list.dgLocationService, "BillingTypeName"))
    End Sub

    ''' <summary>
    ''' A country prefix alone adds a region prefix, with a city prefix an area prefix under an
    ''' existing region prefix. Editing a region row changes its country, an area row its area.
    ''' </summary>
    <Fact>
    Public Sub InternationalCountryPrefixAddsRegionAndAreaPrefixesAndEditsBoth()
        ' Two random four-digit values: one becomes a new country prefix, the other a city prefix
        ' under the existing region "44".
        Dim region As String = Digits()
        Dim city As String = Digits()
        Dim list As New frmSelectInternationalCountryPrefix
        list.ShowAddInternationalCountryPrefix()
        Assert.Contains("1212", Column(list.dgInternationalCountryPrefix, "RegionAreaPrefix"))
        list.btnAdd.PerformClick()
        Dim detail As frmInternationalCountryPrefix = Opened(Of frmInternationalCountryPrefix)()
        detail.cboISOCountry.SelectedItem = "New Zealand"
        detail.cboBillingType.SelectedItem = "International"
        detail.txtCountryPrefix.Text = region
        ' With no city prefix, OK adds a region prefix for New Zealand.
        detail.btnOK.PerformClick()
        list.btnAdd.PerformClick()
        detail = Opened(Of frmInternationalCountryPrefix)()
        detail.cboISOCountry.SelectedItem = "United Kingdom"
        detail.cboArea.SelectedItem = "London"
        detail.cboBillingType.SelectedItem = "International"
        ' The existing region "44" with a city prefix and the area London adds an area prefix
        ' instead.
        detail.txtCountryPrefix.Text = "44"
        detail.txtCityPrefix.Text = city
        detail.btnOK.PerformClick()
        ' The area prefix is listed as "44" followed by the city digits, for example "444821" for
        ' city "4821", with its area name as Destination.
        SelectRow(list.dgInternationalCountryPrefix, "RegionAreaPrefix", "44" & city)
        Assert.Equal("London", Cell(list.dgInternationalCountryPrefix, "Destination"))

        ' A region row shows its country as Destination, and editing it here changes that country.
        SelectRow(list.dgInternationalCountryPrefix, "RegionAreaPrefix", region)
        Assert.Equal("New Zealand", Cell(list.dgInternationalCountryPrefix, "Destination"))
        list.btnSelect.PerformClick()
        detail = Opened(Of frmInternationalCountryPrefix)()
        detail.cboISOCountry.SelectedItem = "United States"
        detail.btnOK.PerformClick()
        Assert.Equal("United States", Cell(list.dgInternationalCountryPrefix, "Destination"))

        ' The area row is edited next: its city prefix shows in a label and the area combo is
        ' preselected.
        SelectRow(list.dgInternationalCountryPrefix, "RegionAreaPrefix", "44" & city)
        list.btnSelect.PerformClick()
        detail = Opened(Of frmInternationalCountryPrefix)()
        Assert.Equal(city, detail.lblCityPrefix.Text)
        Assert.Equal("London", detail.cboArea.SelectedItem)
        detail.cboArea.SelectedItem = "United Kingdom Mobile"
        detail.btnOK.PerformClick()
        Assert.Equal("United Kingdom Mobile", Cell(list.dgInternationalCountryPrefix, "Destination"))
    End Sub

    ''' <summary>
    ''' Select and Add open the detail form that fits the row's prefix type; a prefix added there
    ''' joins the list and can be selected; the billing type filter keeps that type's rows.
    ''' </summary>
    <Fact>
    Public Sub NumberPlanOpensTheFormOfTheRowsPrefixType()
        ' Number plan rows come in several prefix types, each in its own column, and Select opens
        ' a different detail form for each type.
        Dim list As New frmSelectNumberPlan
        list.ShowAdddNumberPlan()
        SelectRow(list.dgNumberPlan, "RegionAreaPrefix", "44")
        list.btnSelect.PerformClick()
        Assert.Equal("44", Opened(Of frmInternationalCountryPrefix)().lblCountryPrefix.Text)
        SelectRow(list.dgNumberPlan, "RegionAreaPrefix", "447")
        list.btnSelect.PerformClick()
        ' The "447" row opens the same form as region "44" plus city "7", so lblCityPrefix holds
        ' only "7".
        Assert.Equal("7", Opened(Of frmInternationalCountryPrefix)().lblCityPrefix.Text)
        SelectRow(list.dgNumberPlan, "NationalServicePrefix", "190")
        list.btnSelect.PerformClick()
        ' "Premium 190" and "Building services" are the names these seed rows hold.
        Assert.Equal("Premium 190", Opened(Of frmNationalServicePrefix)().txtName.Text)
        SelectRow(list.dgNumberPlan, "LocationServicePrefix", "131234")
        list.btnSelect.PerformClick()
        Assert.Equal("Building services", Opened(Of frmLocationService)().txtName.Text)

        SelectRow(list.dgNumberPlan, "NationalServicePrefix", "190")
        ' Add with a national service prefix row current opens that type's form in add mode, where
        ' the prefix text box is visible.
        list.btnAdd.PerformClick()
        Assert.True(Opened(Of frmNationalServicePrefix)().txtPrefix.Visible)

        Dim prefix As String = Digits()
        ' Add from a national prefix row opens frmNationalPrefix, and the prefix added there joins
        ' the number plan list.
        SelectRow(list.dgNumberPlan, "NationalPrefix", "03")
        list.btnAdd.PerformClick()
        Dim national As frmNationalPrefix = Opened(Of frmNationalPrefix)()
        national.txtPrefix.Text = prefix
        national.txtName.Text = "Added"
        national.cboNationalCallType.SelectedItem = "STD"
        national.btnOK.PerformClick()
        SelectRow(list.dgNumberPlan, "NationalPrefix", prefix)
        list.btnSelect.PerformClick()
        national = Opened(Of frmNationalPrefix)()
        national.txtName.Text = "Edited"
        national.btnOK.PerformClick()
        ' A national prefix row shows its name as Destination.
        Assert.Equal("Edited", Cell(list.dgNumberPlan, "Destination"))

        ' Choosing a billing type filters the list: the "44" row stays, and every remaining row
        ' carries that type.
        list.cboBillingType.SelectedItem = "International"
        Assert.Contains("44", Column(list.dgNumberPlan, "RegionAreaPrefix"))
        Assert.All(Column(list.dgNumberPlan, "BillingTypeName"), Sub(name) Assert.Equal("International", name))
    End Sub

    <Fact>
    Public Sub ExtensionAllocationAddWithTheClientAndExtensionPickersAndEdit()
        Dim list As New frmSelectExtensionAllocation
        list.ShowAddExtensionAllocation()
        Assert.Contains("2001", Column(list.dgExtensionAllocation, "Extension"))
        list.btnAdd.PerformClick()
        Dim detail As frmExtensionAllocation = Opened(Of frmExtensionAllocation)()
        ' A site is chosen before the client and extension pickers are opened.
        detail.cboSite.SelectedItem = "North Sydney Level 11"
        ' Select on a search that found nothing keeps each picker open with its message.
        Dim refused As New List(Of String)
        ' Registered before Search client is clicked, as that picker is modal. The keyword
        ' "ZZZ999" finds no client, and the cleared keyword lists them again so BLU001 can be
        ' picked.
        WhenShown(Of frmSelectMELDATIXClient)(Sub(picker)
                                                  picker.txtKeyword.Text = "ZZZ999"
                                                  picker.btnSearch.PerformClick()
                                                  picker.btnSelect.PerformClick()
                                                  refused.Add(picker.DialogResult.ToString & " " & picker.tssSelectMELDATIXClient.Text)
                                                  picker.txtKeyword.Text = ""
                                                  picker.btnSearch.PerformClick()
                                                  SelectRow(picker.dgMELDATIXClient, "ClientCode", "BLU001")
                                                  picker.btnSelect.PerformClick()
                                              End Sub)
        detail.btnSearchClient.PerformClick()
        ' The first timer disposed itself when it found the client picker, so this one looks only
        ' for the extension picker.
        WhenShown(Of frmSelectExtension)(Sub(picker)
                                             ' The list a search that finds nothing leaves (under Mono the BindingSource drops
                                             ' the keyword filter of the view it is given, so the list is emptied through it).
                                             picker.bsExtension.Filter = "ExtensionNo = '99999'"
                                             picker.btnSelect.PerformClick()
                                             ' The extension picker's status label has this same
                                             ' name, and its text is read in the same way.
                                             refused.Add(picker.DialogResult.ToString & " " & picker.tssSelectMELDATIXClient.Text)
                                             picker.bsExtension.RemoveFilter()
                                             SelectRow(picker.dgExtension, "ExtensionNo", "2005")
                                             picker.btnSelect.PerformClick()
                                         End Sub)
        detail.btnSearchExtension.PerformClick()
        ' Both pickers refused Select on an empty list and stayed open, each showing the same
        ' message.
        Assert.Equal({"None Invalid selection. Data Not Found", "None Invalid selection. Data Not Found"}, refused)
        Assert.Equal("Blue Sky Consulting", detail.lblClient.Text)
        Assert.Equal("2005", detail.lblExtension.Text)
        ' A start day with Continuous ticked leaves EndDate null, which the list shows as "".
        detail.dtpStartDay.Value = New Date(2010, 1, 4)
        detail.chkContinuous.Checked = True
        detail.btnOK.PerformClick()
        SelectRow(list.dgExtensionAllocation, "Extension", "2005")
        Assert.Equal("BLU001", Cell(list.dgExtensionAllocation, "ClientCode"))
        Assert.Equal("", Cell(list.dgExtensionAllocation, "EndDate"))

        list.btnSelect.PerformClick()
        detail = Opened(Of frmExtensionAllocation)()
        detail.dtpStartDay.Value = New Date(2010, 1, 5)
        ' Changing only the start day keeps EndDate as DBNull.
        detail.btnOK.PerformClick()
        Dim row As DataRowView = CType(list.dgExtensionAllocation.CurrentRow.DataBoundItem, DataRowView)
        Assert.Equal(New Date(2010, 1, 5), CDate(row("StartDate")))
        Assert.Equal(DBNull.Value, row("EndDate"))

        ' Unticking Continuous with the blank end picker left alone ends it on the picker's date.
        list.btnSelect.PerformClick()
        detail = Opened(Of frmExtensionAllocation)()
        detail.chkContinuous.Checked = False
        detail.btnOK.PerformClick()
        row = CType(list.dgExtensionAllocation.CurrentRow.DataBoundItem, DataRowView)
        ' The end picker's value, left untouched, is today's date.
        Assert.Equal(Date.Today, CDate(row("EndDate")))

        list.btnSelect.PerformClick()
        detail = Opened(Of frmExtensionAllocation)()
        ' With both dates set, the start moves to 11 January and the allocation ends on 30 June
        ' 2010.
        detail.dtpStartDay.Value = New Date(2010, 1, 11)
        detail.chkContinuous.Checked = False
        detail.dtpEndDate.Value = New Date(2010, 6, 30)
        detail.btnOK.PerformClick()
        row = CType(list.dgExtensionAllocation.CurrentRow.DataBoundItem, DataRowView)
        Assert.Equal(New Date(2010, 1, 11), CDate(row("StartDate")))
        Assert.Equal(New Date(2010, 6, 30), CDate(row("EndDate")))
    End Sub

    ''' <summary>
    ''' Tools > Reload extension allocation (after its OK): the allocations become those of the
    ''' client and extension allocation views, also once saved and fetched again.
    ''' </summary>
    <Fact>
    Public Sub ReloadExtensionAllocationRebuildsTheAllocationsFromTheViews()
        ' The allocation for extension 2004 is added through the object model, not through a form,
        ' and the reload must drop it.
        Dim main As frmMain = ShowMain()
        Dim site As Site = theSystem.CurrentLocation.GetSite("NSM01")
        site.GetClientAllocation("CLI0001").AddExtensionAllocation("2004", New Date(2010, 1, 1), Nothing, True)

        main.ViewExtensionAllocationToolStripMenuItem.PerformClick()
        Dim open As frmSelectExtensionAllocation = Opened(Of frmSelectExtensionAllocation)()
        ' Set before the click so the timer answers this question with OK. Null afterwards proves
        ' the box appeared and was answered.
        _Confirm = "Do you want to reload ExtensionAllocation from MELDATIX?"
        main.ReLoadMELDATIXExtensionAllocationToolStripMenuItem.PerformClick()
        Assert.Null(_Confirm)
        ' The list left open shows the reloaded allocations only, not the deleted ones beside them.
        Dim shown As List(Of String) = Column(open.dgExtensionAllocation, "Extension")
        shown.Sort()
        ' The list is sorted so the comparison ignores the grid's order. Extension 2004 is absent,
        ' so the allocation added above was replaced.
        Assert.Equal({"2001", "2002", "2003", "2100"}, shown)
        ' The reloaded allocations must also survive a save and a fresh fetch for NSM.
        SaveAndRevisit(main, "MLV")

        main.ViewExtensionAllocationToolStripMenuItem.PerformClick()
        Dim list As frmSelectExtensionAllocation = Opened(Of frmSelectExtensionAllocation)()
        Dim extensions As List(Of String) = Column(list.dgExtensionAllocation, "Extension")
        extensions.Sort()
        Assert.Equal({"2001", "2002", "2003", "2100"}, extensions)
        SelectRow(list.dgExtensionAllocation, "Extension", "2100")
        ' After the reload, extension 2100 belongs to client BLU001.
        Assert.Equal("BLU001", Cell(list.dgExtensionAllocation, "ClientCode"))
    End Sub

    <Fact>
    Public Sub DetailFormsRefuseAnEmptyNameOrAMissingChoice()
        ' Pending changes are flushed first, so the final save sees only what these refused forms
        ' left behind.
        theSystem.FlushCBSData()
        Dim billingType As New frmBillingType
        ' Each form is shown through its own ShowAdd method, and fields are filled only up to the
        ' check the test wants reported.
        billingType.ShowAdd()
        AssertRefused(billingType, billingType.btnOK, billingType.tssBillingType, "Name cannot be blank")

        Dim timeBandType As New frmTimeBandType
        timeBandType.ShowAdd()
        AssertRefused(timeBandType, timeBandType.btnOK, timeBandType.tssTimeBandType, "Description cannot be blank")

        Dim isoCountry As New frmISOCountry
        isoCountry.ShowAdd()
        ' The code is filled in so that the next check, the country name, is the one reported.
        isoCountry.txtISOCountryCode.Text = "ZZ"
        AssertRefused(isoCountry, isoCountry.btnOK, isoCountry.tssISOCountry, "Country Name cannot be blank")

        Dim area As New frmArea
        area.ShowAdd(Nothing, Nothing)
        area.txtDescription.Text = "Anywhere"
        AssertRefused(area, area.btnOK, area.tssArea, "Please select ISO Country")

        Dim areaPrefix As New frmAreaPrefix
        areaPrefix.ShowAdd()
        areaPrefix.txtPrefix.Text = "20"
        AssertRefused(areaPrefix, areaPrefix.btnOK, areaPrefix.tssAreaPrefix, "Region Prefix cannot be blank")

        Dim callType As New frmNationalCallType
        callType.ShowAdd()
        callType.cboBillingType.SelectedItem = "National"
        AssertRefused(callType, callType.btnOK, callType.tssNationalCallType, "Name cannot be blank")

        Dim service As New frmNationalService
        service.ShowAdd(Nothing)
        service.txtName.Text = "Anything"
        AssertRefused(service, service.btnOK, service.tssNationalService, "Please select Billing Type")

        Dim allocation As New frmExtensionAllocation
        allocation.ShowAdd()
        ' Index 1 picks a site, so the next check, the client, is the one that refuses.
        allocation.cboSite.SelectedIndex = 1
        AssertRefused(allocation, allocation.btnOK, allocation.tssExtensionAllocation, "Please select Client")

        ' After only refused entries, the save returns False.
        Assert.False(theSystem.saveCBSdata())
    End Sub

    <Fact>
    Public Sub DetailFormsRefuseANonNumericOrExistingPrefix()
        theSystem.FlushCBSData()
        Dim obretro As New frmObretroPrefix
        obretro.ShowAdd()
        obretro.txtName.Text = "Any"
        ' Each prefix form is refused twice: first for a prefix containing a letter, then for one
        ' the seed data already holds.
        obretro.txtPrefix.Text = "12a"
        AssertRefused(obretro, obretro.btnOK, obretro.tssObretroPrefix, "Prefix must be numberic or * or # only")
        obretro.txtPrefix.Text = "#2"
        AssertRefused(obretro, obretro.btnOK, obretro.tssObretroPrefix, "Obretro Prefix is already existing in the system")

        Dim dial As New frmInternationalDialPrefix
        dial.ShowAdd()
        dial.txtPrefix.Text = "00x"
        AssertRefused(dial, dial.btnOK, dial.tssInternationalDialPrefix, "Prefix must be numberic or * or # only")
        dial.txtPrefix.Text = "0011"
        AssertRefused(dial, dial.btnOK, dial.tssInternationalDialPrefix, "Prefix in this Country is already existing in the system.")

        Dim region As New frmRegionPrefix
        region.ShowAdd(Nothing)
        region.cboBillingType.SelectedItem = "International"
        region.txtPrefix.Text = "6x"
        AssertRefused(region, region.btnOK, region.tssRegionPrefix, "Prefix must be numberic or * or # only")
        region.txtPrefix.Text = "64"
        AssertRefused(region, region.btnOK, region.tssRegionPrefix, "This Region Prefix is already existed")
        ' A random six-digit prefix, 100000 to 999998, passes the format and duplicate checks, so
        ' the missing country is reported next.
        region.txtPrefix.Text = TestHelpers.Digits(6)
        AssertRefused(region, region.btnOK, region.tssRegionPrefix, "Please Select Country")

        Dim national As New frmNationalPrefix
        national.ShowAdd(Nothing)
        national.txtName.Text = "Any"
        national.cboNationalCallType.SelectedItem = "STD"
        national.txtPrefix.Text = "0a"
        AssertRefused(national, national.btnOK, national.tssNationalPrefix, "Prefix must be numberic or * or # only")
        national.txtPrefix.Text = "03"
        AssertRefused(national, national.btnOK, national.tssNationalPrefix, "Prefix in this Location is already existing in the system.")

        Dim servicePrefix As New frmNationalServicePrefix
        servicePrefix.ShowAdd()
        servicePrefix.txtName.Text = "Any"
        servicePrefix.cboNationalService.SelectedItem = "Premium Information"
        servicePrefix.txtPrefix.Text = "19x"
        AssertRefused(servicePrefix, servicePrefix.btnOK, servicePrefix.tssNationalServicePrefix, "Prefix must be numberic or * or # only")

        Dim locationService As New frmLocationService
        locationService.ShowAdd(Nothing)
        locationService.txtName.Text = "Any"
        locationService.txtDialNumber.Text = "131234"
        ' The dial number duplicates the seed row "131234" at this location.
        AssertRefused(locationService, locationService.btnOK, locationService.tssLocationService, "Dial Number in this Location is already existing in the system.")

        Dim country As New frmInternationalCountryPrefix
        country.ShowAdd(Nothing)
        country.txtCountryPrefix.Text = "4a"
        AssertRefused(country, country.btnOK, country.tssInternationalCountryPrefix, "Prefix must be numberic or * or # only")
        country.txtCountryPrefix.Text = "44"
        ' "44" without a city prefix is refused as an existing region prefix.
        AssertRefused(country, country.btnOK, country.tssInternationalCountryPrefix, "This Region Prefix is already existed")
        country.cboBillingType.SelectedItem = "International"
        country.txtCountryPrefix.Text = TestHelpers.Digits(6)
        AssertRefused(country, country.btnOK, country.tssInternationalCountryPrefix, "Please Select ISO Country")
        ' A city prefix under the random country prefix is refused, because no region prefix with
        ' those digits exists.
        country.txtCityPrefix.Text = "1"
        AssertRefused(country, country.btnOK, country.tssInternationalCountryPrefix, "This Region Prefix does not exist")

        Dim digits As New frmDigitTranslation
        digits.ShowAdd()
        ' A valid target is set so that the malformed source digits are what gets refused.
        digits.txtDigitTo.Text = "131234"
        digits.txtDigitFrom.Text = "12a"
        AssertRefused(digits, digits.btnOK, digits.tssDigitTranslation, "Digit From must be numeric * or # only")

        Assert.False(theSystem.saveCBSdata())
    End Sub
End Class
