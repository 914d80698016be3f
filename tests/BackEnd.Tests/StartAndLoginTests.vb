Imports System.IO
Imports BrameVo

''' <summary>Start, login and change of location, as frmLogin and frmSelectLocation join them.</summary>
<Collection("Service")>
Public Class StartAndLoginTests

    <Fact>
    Public Sub LoginFormChecksPassAndLoginTakesOnlyTheRightPassword()
        ' Each start check returns a message, and only a fragment of it is matched, so the rest of
        ' the wording can change without breaking the test.
        Assert.Contains("Windows XP", IxreRa.Globals.CheckOS)
        Assert.Contains("found", IxreRa.Globals.CheckInternetConnection)
        Assert.Contains("Successfully", IxreRa.Globals.CheckZALDEZOWebService)
        ' CheckVersion is given the folder that holds the IxreRa assembly.
        Assert.Contains("up to date", ZALDEZOSystem.CheckVersion(Path.GetDirectoryName(GetType(IxreRa.frmLogin).Assembly.Location)))

        Assert.True(ZALDEZOSystem.Login("admin", "admin123"))
        ' A password one character short must be refused, so the prefix "admin12" of "admin123"
        ' does not log in.
        Assert.False(ZALDEZOSystem.Login("admin", "admin12"))
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsVersionInfo()
        Using about As New IxreRa.frmAbout
            about.ShowAboutOnly()
            Assert.Contains("Product Name : ", about.rtxtAbout.Text)
            about.Close()
        End Using
    End Sub

    <Fact>
    Public Sub InitialiseSystemTakesTheSavedLocationAndItsSavedOrElseNewestPeriod()
        Try
            ' An empty period code is saved so that InitialiseSystem must choose a period itself
            ' for location MLV.
            SaveProfile("MLV", String.Empty)
            IxreRa.Globals.InitialiseSystem("admin")
            Dim theSystem As ZALDEZOSystem = IxreRa.Globals.theSystem
            Assert.Equal("admin", theSystem.CurrentUser.Username)
            Assert.Equal("MLV", theSystem.CurrentLocation.LocationCode)
            ' The newest period is the largest code by ordinal order; for example, "201002" beats
            ' "201001". Starting from an empty string lets the first code win.
            Dim newest As String = String.Empty
            For Each period As BillingPeriod In theSystem.BillingPeriods(theSystem.CurrentLocation)
                If String.CompareOrdinal(period.PeriodCode, newest) > 0 Then newest = period.PeriodCode
            Next
            Assert.Equal(newest, theSystem.CurrentBillingPeriod.PeriodCode)
        Finally
            ' This restores NSM and 201001 even when an assertion above fails, so later tests in
            ' the shared collection start from the same location; the assertions below confirm the
            ' restore.
            SaveProfile("NSM", "201001")
            IxreRa.Globals.InitialiseSystem("admin")
        End Try
        Assert.Equal("NSM", IxreRa.Globals.theSystem.CurrentLocation.LocationCode)
        Assert.Equal("201001", IxreRa.Globals.theSystem.CurrentBillingPeriod.PeriodCode)
    End Sub

    <Fact>
    Public Sub SelectLocationSwitchesLocationAndPeriodAndRefetchesTheirData()
        ' The system is reinitialised from the profile, so the test starts at the saved location
        ' and not wherever an earlier test left it.
        IxreRa.Globals.InitialiseSystem("admin")
        Dim theSystem As ZALDEZOSystem = IxreRa.Globals.theSystem
        Try
            ' Call details must exist before the switch, so the zero count after it shows that
            ' they were fetched again.
            Assert.True(theSystem.GetAllCallDetail.Count > 0)

            ' The returned message asks for a billing period, yet the assertions that follow
            ' expect the switch to MLV and 201002 to have taken place.
            Assert.Equal("Please Select Billing Period", ChangeLocation(Nothing, "MLV", "201002", selectWithoutPeriod:=True))
            Assert.Equal("MLV", theSystem.CurrentLocation.LocationCode)
            Assert.Equal("201002", theSystem.CurrentBillingPeriod.PeriodCode)
            Dim settings As DataView = theSystem.GetAllLocationParseSetting
            Assert.True(settings.Count > 0)
            For Each row As DataRowView In settings
                Assert.Equal("MLV", CStr(row("LocationCode")))
            Next
            ' An empty call detail list for MLV in 201002 tells the new data apart from the stale
            ' list of the old location.
            Assert.Equal(0, theSystem.GetAllCallDetail.Count)
        Finally
            ' Switching back in Finally leaves NSM and 201001 in place for the other tests that
            ' share the service.
            ChangeLocation(Nothing, "NSM", "201001", selectWithoutPeriod:=True)
        End Try
        Assert.Equal("NSM", theSystem.CurrentLocation.LocationCode)
        Assert.Equal("201001", theSystem.CurrentBillingPeriod.PeriodCode)
        Assert.Equal("NSM", CStr(theSystem.GetAllLocationParseSetting(0)("LocationCode")))
        Assert.True(theSystem.GetAllCallDetail.Count > 0)
    End Sub

    ''' <summary>Writes the saved location and period into the login profile, as the client keeps them.</summary>
    Private Shared Sub SaveProfile(ByVal location As String, ByVal period As String)
        ' Reading the last user name makes the client write its default profile when there is none.
        Dim lastUser As String = ZALDEZOSystem.LastLoginUserName
        ' USERPROFILE points at the temporary folder that ServiceFixture creates, so each run
        ' edits its own copy of the login profile.
        Dim file As String = Path.Combine(Environment.GetEnvironmentVariable("USERPROFILE"), "Application Data", "Obretro", "O.T.I.I.S CBS", "PROFILE", "LoginInfo.xml")
        Dim ds As New DataSet
        ds.ReadXml(file)
        ' Row 0 of tbl_UserInfo is treated as the single saved login record.
        ds.Tables("tbl_UserInfo").Rows(0)("LastLoginLocationCode") = location
        ds.Tables("tbl_UserInfo").Rows(0)("LastLoginPeriodCode") = period
        ' The schema is written along with the data, so the file is read back with the same table
        ' layout.
        ds.WriteXml(file, XmlWriteMode.WriteSchema)
    End Sub
End Class
