Imports System.IO
Imports System.Windows.Forms
Imports BrameVo

''' <summary>
''' The Functions (call charge) menu: parsing the seed's raw call detail records of NSM 201001,
''' calculating their charges, the charge views, Import UNB and saving the call data. Figures are
''' worked out by hand from the seed (stubs/ZALDEZOWebService/data) and the rules in Location.vb.
''' </summary>
<Collection("Service")>
Public Class CallChargeJobsTests

    Private Const Seed As String = "9b5c2e10-7a4d-4f6e-8c21-0000000000"

    Private Shared Function Find(ByVal view As DataView, ByVal pkid As String) As DataRowView
        For Each row As DataRowView In view
            If row("pkid").ToString = pkid Then Return row
        Next
        Return Nothing
    End Function

    Private Shared Function Calculated() As ZALDEZOSystem
        Dim theSystem As New ZALDEZOSystem("admin")
        theSystem.ParseCallData()
        theSystem.CalcualateAllCallCharge()
        Return theSystem
    End Function

    <Fact>
    Public Sub ParseMakesOneCallPerRecordExceptFilteredPartitions()
        Dim theSystem As New ZALDEZOSystem("admin")
        theSystem.ParseCallData()
        Dim calls As CallDataView = theSystem.GetAllCallData
        calls.RefreshFilter()

        ' 12 records; record 10 (2001 to 2002) ends on PT_Internal, a filter partition.
        Assert.Equal(11, calls.Count)
        Assert.Null(Find(calls, Seed & "10"))
        ' Record 1: the leading "0" is the NDLeftStrip of NSM's parse setting.
        Dim first As DataRowView = Find(calls, Seed & "01")
        Assert.Equal("2001", CStr(first("Extension")))
        Assert.Equal("98765432", CStr(first("NumberDialed")))
        Assert.Equal(125, CInt(first("Duration")))
        ' Record 8 dials the voice mail number 2999 (type 5).
        Assert.Equal(5, CInt(Find(calls, Seed & "08")("CallDataTypeID")))
        ' Record 12 dials "#2" + account code 2001 + "#" + number: the prefix is put back.
        Dim accountCall As DataRowView = Find(calls, Seed & "12")
        Assert.Equal("2001", CStr(accountCall("AccountCode")))
        Assert.Equal("#20412345678", CStr(accountCall("NumberDialed")))
    End Sub

    <Fact>
    Public Sub ParseWithNoPilotPointBillsEveryCall()
        Dim theSystem As New ZALDEZOSystem("admin")
        Dim setting As LocationParseSetting = theSystem.CurrentLocation.GetLocationParseSetting
        Dim pilotPoint As String = setting.PilotPoint
        setting.PilotPoint = ""
        Try
            theSystem.ParseCallData()
            Dim calls As CallDataView = theSystem.GetAllCallData
            calls.RefreshFilter()
            ' No record has a last redirect number, so none is held back as a pilot point call.
            Assert.Equal(11, calls.Count)
        Finally
            setting.PilotPoint = pilotPoint
        End Try
    End Sub

    <Fact>
    Public Sub CalculatePricesACallByItsExtensionRateTimeBandAndMarkup()
        Dim theSystem As ZALDEZOSystem = Calculated()
        ' Record 2: extension 2002 dials mobile 0412345678 on Wednesday 14:00 for 65 s. Peak band
        ' (Mon-Fri 08:00-17:59), so extension 2002's peak mobile rate: 0.10 fee + 2 units of 60 s
        ' at 0.28 = 0.66; extension 2002's mobile markup 1.20 gives 0.792.
        Dim charge As DataRowView = Find(theSystem.GetAllCallCharge, Seed & "02")
        Assert.Equal(0.66D, CDec(charge("CallAmount")))
        Assert.Equal(0.792D, CDec(charge("ChargeAmount")))
        ' Record 7 dials the global dial discount prefix 1414 then Melbourne 03: location STD peak
        ' rate 0.15 fee + 3 units at 0.20 = 0.75, times the 0.90 discount = 0.675.
        Assert.Equal(0.675D, CDec(Find(theSystem.GetAllCallCharge, Seed & "07")("ChargeAmount")))
    End Sub

    <Fact>
    Public Sub CustomRateTiersReplaceTheRateOfTheirCalls()
        Dim theSystem As ZALDEZOSystem = Calculated()
        ' Record 11: 2001 dials 1414 then mobile 0412000111, Tuesday 11:00, 150 s; no extension or
        ' client mobile rate, so NSM's peak mobile rate with its two tiers: 0.15 fee + 2 x 0.15
        ' (30 s units to 60 s) + 2 x 0.25 (60 s units to the end) = 0.95, times 0.90 = 0.855. It is
        ' the second call with a global dial discount in the run.
        Assert.Equal(0.855D, CDec(Find(theSystem.GetAllCallCharge, Seed & "11")("ChargeAmount")))

        ' A tier of 30 s units at 0.20 on extension 2002's peak mobile rate: record 2's 65 s take
        ' 3 units, 0.10 fee + 0.60 = 0.70, times 1.20 = 0.84 instead of 0.792.
        Dim rate As ExtensionNationalRate = theSystem.CurrentLocation.GetClient("CLI0001").GetExtensionNationalRate("2002", 3, 1, "")
        rate.AddExtensionNationalCustomRate(1, 0.2D, 30, 0)
        Try
            theSystem.CalcualateAllCallCharge()
            Assert.Equal(0.84D, CDec(Find(theSystem.GetAllCallCharge, Seed & "02")("ChargeAmount")))
        Finally
            theSystem.FlushCBSData()
        End Try
    End Sub

    <Fact>
    Public Sub ACallWithNoMatchingRateIsAnException()
        Dim theSystem As ZALDEZOSystem = Calculated()
        ' Record 12 is an account code call: prefix "#2", and NSM has no "#2" mobile rate.
        Dim exception As DataRowView = Find(theSystem.GetAllExcpetionCallCharge, Seed & "12")
        Assert.Equal(6, CInt(exception("CalculateResultCode")))
        Assert.Equal("Rate not found", CStr(exception("CalculateResultName")))
        Assert.Null(Find(theSystem.GetAllCallCharge, Seed & "12"))
    End Sub

    <Fact>
    Public Sub ImportUNBAddsARowPerLineAndStopsAtAShortLine()
        Dim theSystem As New ZALDEZOSystem("admin")
        Dim unb As String = Path.GetTempFileName
        File.WriteAllLines(unb, {"1 2003 A B 21/01/10 09:30:00 00:02:05 0298765001", "1 2003 short", "1 2003 A B 21/01/10 09:40:00 00:00:10 0298765002"})
        Dim before As Integer = theSystem.GetAllCallData.Count

        ' A line of fewer than eight fields throws; the lines before it stay imported.
        Assert.Throws(Of IndexOutOfRangeException)(Sub() theSystem.ImportUNB(unb))
        Dim calls As CallDataView = theSystem.GetAllCallData
        Assert.Equal(before + 1, calls.Count)
        Dim imported As DataRowView = calls.Cast(Of DataRowView).Single(Function(r) r("NumberDialed").ToString = "0298765001")
        Assert.Equal("2003", CStr(imported("Extension")))
        Assert.Equal(#1/21/2010 9:30:00 AM#, CDate(imported("DateTimeOrigination")))
        Assert.Equal(125, CInt(imported("Duration")))
        Assert.Equal(6, CInt(imported("CallDataTypeID")))
    End Sub

    <Fact>
    Public Sub SavedCallDataAndChargesComeBackAfterAChangeOfLocation()
        Dim theSystem As New ZALDEZOSystem("admin")
        theSystem.ParseCallData()
        Dim number As String = "9" & (Guid.NewGuid.GetHashCode And &HFFFFFF).ToString("D8")
        Dim unb As String = Path.GetTempFileName
        File.WriteAllLines(unb, {"1 2001 A B 21/01/10 10:00:00 00:01:00 " & number})
        theSystem.ImportUNB(unb)
        theSystem.CalcualateAllCallCharge()
        Dim calls As Integer = theSystem.GetAllCallData.Count
        Dim amount As Decimal = CDec(theSystem.GetAllCallCharge.Cast(Of DataRowView).Single(Function(r) r("NumberDialed").ToString = number)("ChargeAmount"))

        Assert.True(theSystem.saveCBSdata())
        Dim nsm As Location = theSystem.CurrentLocation
        Dim period As BillingPeriod = theSystem.CurrentBillingPeriod
        SwitchLocation(theSystem, "MLV")
        Assert.DoesNotContain(theSystem.GetAllCallData.Cast(Of DataRowView), Function(r) r("NumberDialed").ToString = number)
        SwitchLocation(theSystem, nsm, period)

        Assert.Equal(calls, theSystem.GetAllCallData.Count)
        Assert.Equal(amount, CDec(theSystem.GetAllCallCharge.Cast(Of DataRowView).Single(Function(r) r("NumberDialed").ToString = number)("ChargeAmount")))
    End Sub

    <Fact>
    Public Sub ParseAndCalculateFromTheirForms()
        IxreRa.Globals.InitialiseSystem("admin")
        Try
            Dim records As New IxreRa.frmCallDetailRecord
            records.ShowCallDetailRecord()
            Assert.Equal("No of Call Detail: 12", records.tssSelectLocation.Text)
            records.btnParse.PerformClick()

            Dim calls As IxreRa.frmSelectCallData = Opened(Of IxreRa.frmSelectCallData)()
            Assert.Equal("No of Record: 11", calls.tssSelectCallData.Text)
            ' "Extension" searches the billed extension: record 12's account code 2001.
            calls.cboSearchBy.SelectedIndex = 1
            calls.txtKeyword.Text = "2001"
            calls.btnSearch.PerformClick()
            calls.dgParseCallData.CurrentCell = calls.dgParseCallData.Rows(0).Cells("Extension")
            Assert.Equal(1, calls.dgParseCallData.Rows.Count)
            Assert.Equal(Seed & "12", calls.dgParseCallData.CurrentRow.Cells("pkid").Value.ToString)
            calls.btnSelect.PerformClick()
            Dim edit As IxreRa.frmCallData = Opened(Of IxreRa.frmCallData)()
            edit.txtNumberDialed.Text = " "
            edit.btnOK.PerformClick()
            Assert.Equal("Numberdialed cannot be blank", edit.tssCallData.Text)
            edit.txtNumberDialed.Text = "0412345678"
            edit.cbIsBillable.Checked = False
            edit.btnOK.PerformClick()

            calls.btnCalculate.PerformClick()
            ' Records 1, 2, 3, 4, 7 and 11 are charged; record 12, no longer billable, is not
            ' calculated at all.
            Dim charges As IxreRa.frmSelectCallCharge = Opened(Of IxreRa.frmSelectCallCharge)()
            Assert.Equal("No of Call Charge: 6", charges.tssSelectCallCharge.Text)
            Assert.Null(Find(IxreRa.Globals.theSystem.GetAllExcpetionCallCharge, Seed & "12"))
            charges.dgCallCharge.CurrentCell = charges.dgCallCharge.Rows(0).Cells("Extension")
            charges.btnSelect.PerformClick()
            Assert.Equal(CStr(charges.dgCallCharge.CurrentRow.Cells("Extension").Value), Opened(Of IxreRa.frmCallCharge)().lblExtension.Text)
        Finally
            CloseForms()
        End Try
    End Sub

    <Fact>
    Public Sub ChargeViewsListTheResultsAndDrillFromClientToCallsAndExtensions()
        Calculated()
        IxreRa.Globals.InitialiseSystem("admin")
        Try
            Dim clients As New IxreRa.frmSelectClientCallCharge
            clients.ShowClientCallCharge()
            Assert.Equal("No of Client Call Charge: 2", clients.tssSelectClientCallCharge.Text)
            clients.dgClientCallCharge.CurrentCell = clients.dgClientCallCharge.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("ClientID").Value = "CLI0001").Cells("ClientID")
            clients.btnSelect.PerformClick()
            ' Acme (CLI0001): records 1 (0.45), 4 (1.00) and 11 (0.855) of 2001, 2 (0.792) of 2002.
            Dim client As IxreRa.frmClientCallCharge = Opened(Of IxreRa.frmClientCallCharge)()
            Assert.Equal(3.097D, CDec(client.lblTotalAmount.Text))
            client.btnShow.PerformClick()
            Assert.Equal("No of Call Charge: 4", Opened(Of IxreRa.frmSelectCallCharge)().tssSelectCallCharge.Text)
            ' Another site: Acme is not among its clients, so the client falls back to all and the grid follows the site.
            Dim charges As IxreRa.frmSelectCallCharge = Opened(Of IxreRa.frmSelectCallCharge)()
            Pick(charges.cboSite, "North Sydney Level 11")
            Assert.Equal(0, charges.cboClient.SelectedIndex)
            Assert.Equal("No of Call Charge: 2", charges.tssSelectCallCharge.Text)
            client.btnShowAllExtensionCallCharges.PerformClick()
            Dim extensions As IxreRa.frmSelectExtensionCallCharge = Opened(Of IxreRa.frmSelectExtensionCallCharge)()
            Assert.Equal("No of Extension Call Charge: 2", extensions.tssSelectExtensionCallCharge.Text)
            ' Another site: Acme is not among its clients, so the client falls back to all and the list follows the site.
            Pick(extensions.cboSite, "North Sydney Level 11")
            Assert.Equal(0, extensions.cboClient.SelectedIndex)
            Assert.Equal(1, extensions.cboExtension.Items.Count)
            Assert.Equal("No of Extension Call Charge: 1", extensions.tssSelectExtensionCallCharge.Text)
            extensions.dgExtensionCallCharge.CurrentCell = extensions.dgExtensionCallCharge.Rows(0).Cells("Extension")
            extensions.btnSelect.PerformClick()
            Assert.Equal(CStr(extensions.dgExtensionCallCharge.CurrentRow.Cells("Extension").Value), Opened(Of IxreRa.frmExtensionCallCharge)().lblExtension.Text)

            ' Records 5 (free trial), 6 (team), 8 (no destination), 9 (unknown extension) and 12.
            Dim exceptions As New IxreRa.frmSelectExceptionCallCharge
            exceptions.ShowExceptionCallCharge()
            Assert.StartsWith("No of Exception Call Charge: 5 ", exceptions.tssSelectExceptionCallCharge.Text)
        Finally
            CloseForms()
        End Try
    End Sub
End Class
