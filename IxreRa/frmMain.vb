Imports BrameVo
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " class_constructor "
    Public Sub New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        DispLocationAndPeriod()
    End Sub

#End Region

#Region " Menu_handlers "
    ' ================================================================================================
    '   NAME:         SaveToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Save menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        CloseChildForm()
        'Save data
        If theSystem.saveCBSdata() <> True Then
        End If
    End Sub

    ' ================================================================================================
    '   NAME:         RefreshToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Refresh menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
    End Sub

    ' ================================================================================================
    '   NAME:         ImportExportToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for ImportExportToolStripMenuItem menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ImportExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportExportToolStripMenuItem.Click
    End Sub

    ' ================================================================================================
    '   NAME:         ChangeLocationToolStripMenuItem_Click
    '   DESCRIPTION:  Change location 
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ChangeLocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeLocationToolStripMenuItem.Click
        Dim theForm As frmSelectLocation

        theForm = New frmSelectLocation
        theForm.ShowLocation()

        If theForm.DialogResult() = DialogResult.OK Then
            'redisplay cureent Location and Period parameters
            DispLocationAndPeriod()
            CloseChildForm()
        End If

        theForm.Dispose()
    End Sub

    ' ================================================================================================
    '   NAME:         ExitToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Exit menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
        System.Windows.Forms.Application.Exit()
    End Sub

    ' ================================================================================================
    '   NAME:         AboutMELDATIXCallBillingToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for About MELDATIX Call Billing menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AboutMELDATIXCallBillingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMELDATIXCallBillingToolStripMenuItem.Click
        Dim theForm As frmAbout

        theForm = New frmAbout
        theForm.ShowAboutOnly()
    End Sub

    ' ================================================================================================
    '   NAME:         AddObretroPrefixToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Obretro Prefix menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddObretroPrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddObretroPrefixToolStripMenuItem.Click
        Dim theForm As frmSelectObretroPrefix

        theForm = New frmSelectObretroPrefix
        theForm.MdiParent = Me
        theForm.ShowAddObretroPrefix()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewObretroPrefixToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Obretro Prefix menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewObretroPrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewObretroPrefixToolStripMenuItem.Click
        Dim theForm As frmSelectObretroPrefix

        theForm = New frmSelectObretroPrefix
        theForm.MdiParent = Me
        theForm.ShowObretroPrefix()
    End Sub

    ' ================================================================================================
    '   NAME:         AddInternationalDialPrefixToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add International Dial Prefix menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddInternationalDialPrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddInternationalDialPrefixToolStripMenuItem.Click
        Dim theForm As frmSelectInternationalDialPrefix

        theForm = New frmSelectInternationalDialPrefix
        theForm.MdiParent = Me
        theForm.ShowAddInternationalDialPrefix()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewInternationalDialPrefixToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View International Dial Prefix menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewInternationalDialPrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewInternationalDialPrefixToolStripMenuItem.Click
        Dim theForm As frmSelectInternationalDialPrefix

        theForm = New frmSelectInternationalDialPrefix
        theForm.MdiParent = Me
        theForm.ShowInternationalDialPrefix()
    End Sub

    ' ================================================================================================
    '   NAME:         AddRegionPrefixToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Region Prefix menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddRegionPrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddRegionPrefixToolStripMenuItem.Click
        Dim theForm As frmSelectRegionPrefix

        theForm = New frmSelectRegionPrefix
        theForm.MdiParent = Me
        theForm.ShowAddRegionPrefix()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewRegionPrefixToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Region Prefix menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewRegionPrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewRegionPrefixToolStripMenuItem.Click
        Dim theForm As frmSelectRegionPrefix

        theForm = New frmSelectRegionPrefix
        theForm.MdiParent = Me
        theForm.ShowRegionPrefix()
    End Sub

    ' ================================================================================================
    '   NAME:         AddAreaPrefixToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Area Prefix menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddAreaPrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAreaPrefixToolStripMenuItem.Click
        Dim theForm As frmSelectAreaPrefix

        theForm = New frmSelectAreaPrefix
        theForm.MdiParent = Me
        theForm.ShowAddAreaPrefix()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewAreaPrefixToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Area Prefix menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewAreaPrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewAreaPrefixToolStripMenuItem.Click
        Dim theForm As frmSelectAreaPrefix

        theForm = New frmSelectAreaPrefix
        theForm.MdiParent = Me
        theForm.ShowAreaPrefix()
    End Sub

    ' ================================================================================================
    '   NAME:         AddTimeBandTypeToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Time Band Type menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddTimeBandTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddTimeBandTypeToolStripMenuItem.Click
        Dim theForm As frmSelectTimeBandType

        theForm = New frmSelectTimeBandType
        theForm.MdiParent = Me
        theForm.ShowAddTimeBandType()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewTimeBandTypeToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Time Band Type menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewTimeBandTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewTimeBandTypeToolStripMenuItem.Click
        Dim theForm As frmSelectTimeBandType

        theForm = New frmSelectTimeBandType
        theForm.MdiParent = Me
        theForm.ShowTimeBandType()
    End Sub

    ' ================================================================================================
    '   NAME:         AddNationalPrefixToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add National Prefix menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddNationalPrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNationalPrefixToolStripMenuItem.Click
        Dim theForm As frmSelectNationalPrefix

        theForm = New frmSelectNationalPrefix
        theForm.MdiParent = Me
        theForm.ShowAdddNationalPrefix()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewNationalPrefixToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View National Prefix menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewNationalPrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewNationalPrefixToolStripMenuItem.Click
        Dim theForm As frmSelectNationalPrefix

        theForm = New frmSelectNationalPrefix
        theForm.MdiParent = Me
        theForm.ShowNationalPrefix()
    End Sub

    ' ================================================================================================
    '   NAME:         AddNationalCallTypeToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add National Call Type menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddNationalCallTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNationalCallTypeToolStripMenuItem.Click
        Dim theForm As frmSelectNationalCallType

        theForm = New frmSelectNationalCallType
        theForm.MdiParent = Me
        theForm.ShowAddNationalCallType()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewNationalCallTypeToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View National Call Type menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewNationalCallTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewNationalCallTypeToolStripMenuItem.Click
        Dim theForm As frmSelectNationalCallType

        theForm = New frmSelectNationalCallType
        theForm.MdiParent = Me
        theForm.ShowNationalCallType()
    End Sub

    ' ================================================================================================
    '   NAME:         AddNationalServiceToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add National Service menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddNationalServiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNationalServiceToolStripMenuItem.Click
        Dim theForm As frmSelectNationalService

        theForm = New frmSelectNationalService
        theForm.MdiParent = Me
        theForm.ShowAddNationalService()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewNationalServiceToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View National Service menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewNationalServiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewNationalServiceToolStripMenuItem.Click
        Dim theForm As frmSelectNationalService

        theForm = New frmSelectNationalService
        theForm.MdiParent = Me
        theForm.ShowNationalService()
    End Sub

    ' ================================================================================================
    '   NAME:         AddLocationServiceToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Location Service menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddLocationServiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddLocationServiceToolStripMenuItem.Click
        Dim theForm As frmSelectLocationService

        theForm = New frmSelectLocationService
        theForm.MdiParent = Me
        theForm.ShowAdddLocationService()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewLocationServiceToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Location Service menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewLocationServiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewLocationServiceToolStripMenuItem.Click
        Dim theForm As frmSelectLocationService

        theForm = New frmSelectLocationService
        theForm.MdiParent = Me
        theForm.ShowLocationService()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewNumberPlanToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Number Plan menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      9/6/2007
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewNumberPlanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewNumberPlanToolStripMenuItem.Click
        Dim theForm As frmSelectNumberPlan

        theForm = New frmSelectNumberPlan
        theForm.MdiParent = Me
        theForm.ShowNumberPlan()
    End Sub
    ' ================================================================================================
    '   NAME:         AddNumberPlanToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Number Plan menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      9/6/2007
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddNumberPlanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNumberPlanToolStripMenuItem.Click
        Dim theForm As frmSelectNumberPlan

        theForm = New frmSelectNumberPlan
        theForm.MdiParent = Me
        theForm.ShowAdddNumberPlan()
    End Sub

    ' ================================================================================================
    '   NAME:         AddInternationalCountryPrefixToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add International Country Prefix menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddInternationalCountryPrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddInternationalCountryPrefixToolStripMenuItem.Click
        Dim theForm As frmSelectInternationalCountryPrefix

        theForm = New frmSelectInternationalCountryPrefix
        theForm.MdiParent = Me
        theForm.ShowAddInternationalCountryPrefix()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewInternationalCountryPrefixToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Country Code Prefix menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewInternationalCountryPrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewInternationalCountryPrefixToolStripMenuItem.Click
        Dim theForm As frmSelectInternationalCountryPrefix

        theForm = New frmSelectInternationalCountryPrefix
        theForm.MdiParent = Me
        theForm.ShowInternationalCountryPrefix()
    End Sub

    ' ================================================================================================
    '   NAME:         AddExtensionAllocationToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Extension Allocation menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      1/9/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddExtensionAllocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddExtensionAllocationToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionAllocation

        theForm = New frmSelectExtensionAllocation
        theForm.MdiParent = Me
        theForm.ShowAddExtensionAllocation()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewExtensionAllocationToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Extension Allocation menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      1/9/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewExtensionAllocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewExtensionAllocationToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionAllocation

        theForm = New frmSelectExtensionAllocation
        theForm.MdiParent = Me
        theForm.ShowExtensionAllocation()
    End Sub

    ' ================================================================================================
    '   NAME:         AddNationalRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add National Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddNationalRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNationalRateToolStripMenuItem.Click
        Dim theForm As frmSelectNationalRate

        theForm = New frmSelectNationalRate
        theForm.MdiParent = Me
        theForm.ShowAddNationalRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewNationalRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View National Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewNationalRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewNationalRateToolStripMenuItem.Click
        Dim theForm As frmSelectNationalRate

        theForm = New frmSelectNationalRate
        theForm.MdiParent = Me
        theForm.ShowNationalRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddLocationServiceRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Location Service Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddLocationServiceRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddLocationServiceRateToolStripMenuItem.Click
        Dim theForm As frmSelectLocationServiceRate

        theForm = New frmSelectLocationServiceRate
        theForm.MdiParent = Me
        theForm.ShowAddLocationServiceRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewLocationServiceRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Location Service Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewLocationServiceRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewLocationServiceRateToolStripMenuItem.Click
        Dim theForm As frmSelectLocationServiceRate

        theForm = New frmSelectLocationServiceRate
        theForm.MdiParent = Me
        theForm.ShowLocationServiceRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddNationalServiceRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add National Service Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddNationalServiceRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNationalServiceRateToolStripMenuItem.Click
        Dim theForm As frmSelectNationalServiceRate

        theForm = New frmSelectNationalServiceRate
        theForm.MdiParent = Me
        theForm.ShowAddNationalServiceRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewNationalServiceRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View National Service Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewNationalServiceRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewNationalServiceRateToolStripMenuItem.Click
        Dim theForm As frmSelectNationalServiceRate

        theForm = New frmSelectNationalServiceRate
        theForm.MdiParent = Me
        theForm.ShowNationalServiceRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddRegionRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Region Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddRegionRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCountryRateToolStripMenuItem.Click
        Dim theForm As frmSelectCountryRate

        theForm = New frmSelectCountryRate
        theForm.MdiParent = Me
        theForm.ShowAddCountryRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewRegionRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Region Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewRegionRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewCountryRateToolStripMenuItem.Click
        Dim theForm As frmSelectCountryRate

        theForm = New frmSelectCountryRate
        theForm.MdiParent = Me
        theForm.ShowCountryRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddAreaRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Area Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddAreaRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAreaRateToolStripMenuItem.Click
        Dim theForm As frmSelectAreaRate

        theForm = New frmSelectAreaRate
        theForm.MdiParent = Me
        theForm.ShowAddAreaRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewAreaRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Area Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewAreaRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewAreaRateToolStripMenuItem.Click
        Dim theForm As frmSelectAreaRate

        theForm = New frmSelectAreaRate
        theForm.MdiParent = Me
        theForm.ShowAreaRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddTimeBandToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Time Band menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddTimeBandToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddTimeBandToolStripMenuItem.Click
        Dim theForm As frmSelectTimeBand

        theForm = New frmSelectTimeBand
        theForm.MdiParent = Me
        theForm.ShowAddTimeBand()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewTimeBandToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Time Band menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewTimeBandToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewTimeBandToolStripMenuItem.Click
        Dim theForm As frmSelectTimeBand

        theForm = New frmSelectTimeBand
        theForm.MdiParent = Me
        theForm.ShowTimeBand()
    End Sub

    ' ================================================================================================
    '   NAME:         AddBillingTypeMarkUpToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Location Billing Type MarkUp menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddBillingTypeMarkUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddBillingTypeMarkUpToolStripMenuItem.Click
        Dim theForm As frmSelectLocationBillingTypeMarkUp

        theForm = New frmSelectLocationBillingTypeMarkUp
        theForm.MdiParent = Me
        theForm.ShowAddBillingTypeMarkUp()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewBillingTypeMarkUpToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Location Billing Type MarkUp menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewBillingTypeMarkUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewBillingTypeMarkUpToolStripMenuItem.Click
        Dim theForm As frmSelectLocationBillingTypeMarkUp

        theForm = New frmSelectLocationBillingTypeMarkUp
        theForm.MdiParent = Me
        theForm.ShowBillingTypeMarkUp()
    End Sub

    ' ================================================================================================
    '   NAME:         AddGlobalDialDiscountToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Global Dial Discount menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddGlobalDialDiscountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddGlobalDialDiscountToolStripMenuItem.Click
        Dim theForm As frmSelectLocationGlobalDialDiscount

        theForm = New frmSelectLocationGlobalDialDiscount
        theForm.MdiParent = Me
        theForm.ShowAddGlobalDialDiscount()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewGlobalDialDiscountToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Global Dial Discount menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewGlobalDialDiscountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewGlobalDialDiscountToolStripMenuItem.Click
        Dim theForm As frmSelectLocationGlobalDialDiscount

        theForm = New frmSelectLocationGlobalDialDiscount
        theForm.MdiParent = Me
        theForm.ShowGlobalDialDiscount()
    End Sub

    ' ================================================================================================
    '   NAME:         AddMinimumCallChargeToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Minimum Call Charge menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddMinimumCallChargeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMinimumCallChargeToolStripMenuItem.Click
        Dim theForm As frmSelectLocationMinimumCallCharge

        theForm = New frmSelectLocationMinimumCallCharge
        theForm.MdiParent = Me
        theForm.ShowAddLocationMinimumCallCharge()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewMinimumCallChargeToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Minimum Call Charge menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewMinimumCallChargeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMinimumCallChargeToolStripMenuItem.Click
        Dim theForm As frmSelectLocationMinimumCallCharge

        theForm = New frmSelectLocationMinimumCallCharge
        theForm.MdiParent = Me
        theForm.ShowLocationMinimumCallCharge()
    End Sub

    ' ================================================================================================
    '   NAME:         AddMinimumCallDurationToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Minimum Call Duration menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddMinimumCallDurationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMinimumCallDurationToolStripMenuItem.Click
        Dim theForm As frmSelectLocationMinimumCallDuration

        theForm = New frmSelectLocationMinimumCallDuration
        theForm.MdiParent = Me
        theForm.ShowAddLocationMinimumCallDuration()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewMinimumCallDurationToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Minimum Call Duration menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewMinimumCallDurationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMinimumCallDurationToolStripMenuItem.Click
        Dim theForm As frmSelectLocationMinimumCallDuration

        theForm = New frmSelectLocationMinimumCallDuration
        theForm.MdiParent = Me
        theForm.ShowLocationMinimumCallDuration()
    End Sub

    ' ================================================================================================
    '   NAME:         AddDigitTranslationToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Digit Translation menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddDigitTranslationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddDigitTranslationToolStripMenuItem.Click
        Dim theForm As frmSelectDigitTranslation

        theForm = New frmSelectDigitTranslation
        theForm.MdiParent = Me
        theForm.ShowAddDigitTranslation()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewDigitTranslationToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Digit Translation menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewDigitTranslationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewDigitTranslationToolStripMenuItem.Click
        Dim theForm As frmSelectDigitTranslation

        theForm = New frmSelectDigitTranslation
        theForm.MdiParent = Me
        theForm.ShowDigitTranslation()
    End Sub

    ' ================================================================================================
    '   NAME:         AddLocationParseSettingToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Location Parse Setting menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      22/12/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddLocationParseSettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddLocationParseSettingToolStripMenuItem.Click
        Dim theForm As frmLocationParseSetting

        theForm = New frmLocationParseSetting
        theForm.MdiParent = Me
        theForm.ShowLocationParseSetting()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewLocationParseSettingToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Location Parse Setting menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      22/12/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewLocationParseSettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewLocationParseSettingToolStripMenuItem.Click
        Dim theForm As frmLocationParseSetting

        theForm = New frmLocationParseSetting
        theForm.MdiParent = Me
        theForm.ShowLocationParseSetting()
    End Sub

    ' ================================================================================================
    '   NAME:         AddClientBillingTypeMarkUpToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Client Billing Type MarkUp menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      2/4/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddClientBillingTypeMarkUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddClientBillingTypeMarkUpToolStripMenuItem.Click
        Dim theForm As frmSelectClientBillingTypeMarkUp

        theForm = New frmSelectClientBillingTypeMarkUp
        theForm.MdiParent = Me
        theForm.ShowAddClientBillingTypeMarkUp()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewClientBillingTypeMarkUpToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for view Client Billing Type MarkUp menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      2/4/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewClientBillingTypeMarkUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewClientBillingTypeMarkUpToolStripMenuItem.Click
        Dim theForm As frmSelectClientBillingTypeMarkUp

        theForm = New frmSelectClientBillingTypeMarkUp
        theForm.MdiParent = Me
        theForm.ShowClientBillingTypeMarkUp()
    End Sub

    ' ================================================================================================
    '   NAME:         AddGroupDiscountToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Group Discount menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddGroupDiscountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddGroupDiscountToolStripMenuItem.Click
        Dim theForm As frmSelectClientGroupDiscount

        theForm = New frmSelectClientGroupDiscount
        theForm.MdiParent = Me
        theForm.ShowAddClientGroupDiscount()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewGroupDiscountToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Group Discount menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewGroupDiscountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewGroupDiscountToolStripMenuItem.Click
        Dim theForm As frmSelectClientGroupDiscount

        theForm = New frmSelectClientGroupDiscount
        theForm.MdiParent = Me
        theForm.ShowClientGroupDiscount()
    End Sub

    ' ================================================================================================
    '   NAME:         AddClientNationalRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Client National Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddClientNationalRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddClientNationalRateToolStripMenuItem.Click
        Dim theForm As frmSelectClientNationalRate

        theForm = New frmSelectClientNationalRate
        theForm.MdiParent = Me
        theForm.ShowAddClientNationalRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewClientNationalRateToolStripMenuItem1_Click
    '   DESCRIPTION:  Handler for View Client National Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewClientNationalRateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewClientNationalRateToolStripMenuItem1.Click
        Dim theForm As frmSelectClientNationalRate

        theForm = New frmSelectClientNationalRate
        theForm.MdiParent = Me
        theForm.ShowClientNationalRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddClientNationalServiceRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Client National Service Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddClientNationalServiceRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddClientNationalServiceRateToolStripMenuItem.Click
        Dim theForm As frmSelectClientNationalServiceRate

        theForm = New frmSelectClientNationalServiceRate
        theForm.MdiParent = Me
        theForm.ShowAddClientNationalServiceRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewClientNationalServiceRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Client National Service Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewClientNationalServiceRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewClientNationalServiceRateToolStripMenuItem.Click
        Dim theForm As frmSelectClientNationalServiceRate

        theForm = New frmSelectClientNationalServiceRate
        theForm.MdiParent = Me
        theForm.ShowClientNationalServiceRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddClientLocationServiceRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Client Location Service Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddClientLocationServiceRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddClientLocationServiceRateToolStripMenuItem.Click
        Dim theForm As frmSelectClientLocationServiceRate

        theForm = New frmSelectClientLocationServiceRate
        theForm.MdiParent = Me
        theForm.ShowAddClientLocationServiceRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewClientLocationServiceRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Client Location Service Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewClientLocationServiceRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewClientLocationServiceRateToolStripMenuItem.Click
        Dim theForm As frmSelectClientLocationServiceRate

        theForm = New frmSelectClientLocationServiceRate
        theForm.MdiParent = Me
        theForm.ShowClientLocationServiceRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddClientCountryRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Client Region Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddClientCountryRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddClientCountryRateToolStripMenuItem.Click
        Dim theForm As frmSelectClientCountryRate

        theForm = New frmSelectClientCountryRate
        theForm.MdiParent = Me
        theForm.ShowAddClientCountryRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewClientCountryRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Client Region Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewClientCountryRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewClientCountryRateToolStripMenuItem.Click
        Dim theForm As frmSelectClientCountryRate

        theForm = New frmSelectClientCountryRate
        theForm.MdiParent = Me
        theForm.ShowClientCountryRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewClientAreaRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Client Area Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewClientAreaRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewClientAreaRateToolStripMenuItem.Click
        Dim theForm As frmSelectClientAreaRate

        theForm = New frmSelectClientAreaRate
        theForm.MdiParent = Me
        theForm.ShowClientAreaRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddClientAreaRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Client Area Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddClientAreaRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddClientAreaRateToolStripMenuItem.Click
        Dim theForm As frmSelectClientAreaRate

        theForm = New frmSelectClientAreaRate
        theForm.MdiParent = Me
        theForm.ShowAddClientAreaRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewExtensionBillingTypeMarkUpToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Extension Billing Type MarkUp menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewExtensionBillingTypeMarkUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewExtensionBillingTypeMarkUpToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionBillingTypeMarkUp

        theForm = New frmSelectExtensionBillingTypeMarkUp
        theForm.MdiParent = Me
        theForm.ShowExtensionBillingTypeMarkUp()
    End Sub

    ' ================================================================================================
    '   NAME:         AddExtensionBillingTypeMarkUpToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Extension Billing Type MarkUp menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddExtensionBillingTypeMarkUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddExtensionBillingTypeMarkUpToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionBillingTypeMarkUp

        theForm = New frmSelectExtensionBillingTypeMarkUp
        theForm.MdiParent = Me
        theForm.ShowAddExtensionBillingTypeMarkUp()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewExtensionNationalRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Extension National Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewExtensionNationalRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewExtensionNationalRateToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionNationalRate

        theForm = New frmSelectExtensionNationalRate
        theForm.MdiParent = Me
        theForm.ShowExtensionNationalRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddExtensionNationalRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Extension National Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddExtensionNationalRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddExtensionNationalRateToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionNationalRate

        theForm = New frmSelectExtensionNationalRate
        theForm.MdiParent = Me
        theForm.ShowAddExtensionNationalRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewExtensionNationalServiceRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Extension National Service Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewExtensionNationalServiceRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewExtensionNationalServiceRateToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionNationalServiceRate

        theForm = New frmSelectExtensionNationalServiceRate
        theForm.MdiParent = Me
        theForm.ShowExtensionNationalServiceRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddExtensionNationalServiceRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Extension National Service Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddExtensionNationalServiceRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddExtensionNationalServiceRateToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionNationalServiceRate

        theForm = New frmSelectExtensionNationalServiceRate
        theForm.MdiParent = Me
        theForm.ShowAddExtensionNationalServiceRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewExtensionLocationServiceRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Extension Location Service Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewExtensionLocationServiceRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewExtensionLocationServiceRateToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionLocationServiceRate

        theForm = New frmSelectExtensionLocationServiceRate
        theForm.MdiParent = Me
        theForm.ShowExtensionLocationServiceRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddExtensionLocationServiceRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Extension Location Service Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      25/8/2005
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddExtensionLocationServiceRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddExtensionLocationServiceRateToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionLocationServiceRate

        theForm = New frmSelectExtensionLocationServiceRate
        theForm.MdiParent = Me
        theForm.ShowAddExtensionLocationServiceRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewExtensionCountryRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for View Extension Region Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewExtensionCountryRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewExtensionCountryRateToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionCountryRate

        theForm = New frmSelectExtensionCountryRate
        theForm.MdiParent = Me
        theForm.ShowExtensionCountryRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddExtensionCountryRateToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Add Extension Region Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddExtensionCountryRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddExtensionCountryRateToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionCountryRate

        theForm = New frmSelectExtensionCountryRate
        theForm.MdiParent = Me
        theForm.ShowAddExtensionCountryRate()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewExtensionAreaRateToolStripMenuItem_Click_1
    '   DESCRIPTION:  Handler for View Extension Area Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewExtensionAreaRateToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewExtensionAreaRateToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionAreaRate

        theForm = New frmSelectExtensionAreaRate
        theForm.MdiParent = Me
        theForm.ShowExtensionAreaRate()
    End Sub

    ' ================================================================================================
    '   NAME:         AddExtensionAreaRateToolStripMenuItem_Click_1
    '   DESCRIPTION:  Handler for Add Extension Area Rate menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      28/3/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddExtensionAreaRateToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddExtensionAreaRateToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionAreaRate

        theForm = New frmSelectExtensionAreaRate
        theForm.MdiParent = Me
        theForm.ShowAddExtensionAreaRate()

    End Sub
    ' ================================================================================================
    '   NAME:         CloseAllToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Close all Window menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      21/10/2007
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        For Each it As Form In MdiChildren
            it.Close()
        Next
    End Sub

    ' ================================================================================================
    '   NAME:         CascadeToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Cascade Window menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      21/10/2007
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    ' ================================================================================================
    '   NAME:         ViewCallParsingToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Call Parsing menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      22/8/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewCallParsingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewCallParsingToolStripMenuItem.Click
        Dim theForm As frmCallDetailRecord
        theForm = New frmCallDetailRecord
        theForm.MdiParent = Me
        theForm.ShowCallDetailRecord()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewCallChargeToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Call Charge menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      22/8/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewCallChargeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewCallChargeToolStripMenuItem.Click
        Dim theForm As frmSelectCallCharge

        theForm = New frmSelectCallCharge
        theForm.MdiParent = Me
        theForm.ShowCallCharge()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewClientCallChargeToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Client Call Charge menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      22/8/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewClientCallChargeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewClientCallChargeToolStripMenuItem.Click
        Dim theForm As frmSelectClientCallCharge

        theForm = New frmSelectClientCallCharge
        theForm.MdiParent = Me
        theForm.ShowClientCallCharge()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewExtensionCallChargeToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Extension Call Charge menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      22/8/2006
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewExtensionCallChargeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewExtensionCallChargeToolStripMenuItem.Click
        Dim theForm As frmSelectExtensionCallCharge

        theForm = New frmSelectExtensionCallCharge
        theForm.MdiParent = Me
        theForm.ShowExtensionCallCharge()
    End Sub

    ' ================================================================================================
    '   NAME:         AddBillingTypeToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Billing Type menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      12/3/2007
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub AddBillingTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddBillingTypeToolStripMenuItem.Click
        Dim theForm As frmSelectBillingType

        theForm = New frmSelectBillingType
        theForm.MdiParent = Me
        theForm.ShowAddBillingType()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewBillingTypeToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Billing Type menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      12/3/2007
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewBillingTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewBillingTypeToolStripMenuItem.Click
        Dim theForm As frmSelectBillingType

        theForm = New frmSelectBillingType
        theForm.MdiParent = Me
        theForm.ShowBillingType()
    End Sub

    ' ================================================================================================
    '   NAME:         ViewCallChargeCalculatingToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Call Charge Calculating menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      19/1/2007
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewCallChargeCalculatingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewCallChargeCalculatingToolStripMenuItem.Click
        Dim theForm As frmSelectCallData

        theForm = New frmSelectCallData
        theForm.MdiParent = Me
        theForm.ShowCallData()

    End Sub

    ' ================================================================================================
    '   NAME:         ViewExceptionCallChargeToolStripMenuItem_Click
    '   DESCRIPTION:  Handler for Exception Call Charge menu item
    '   PARAMETERS:   n/a
    '   RETURNS:      n/a
    '   CREATED:      12/6/2008
    '   MODIFICATION HISTORY:
    '   Date        Author/s    Purpose
    '   
    ' ================================================================================================
    Private Sub ViewExceptionCallChargeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewExceptionCallChargeToolStripMenuItem.Click
        Dim theForm As frmSelectExceptionCallCharge

        theForm = New frmSelectExceptionCallCharge
        theForm.MdiParent = Me
        theForm.ShowExceptionCallCharge()

    End Sub

#End Region

End Class
