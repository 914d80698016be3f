Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.mnusMain = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ImportExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ChangeLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BillingTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddBillingTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewBillingTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ObretroPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddObretroPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewObretroPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimeBandTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddTimeBandTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewTimeBandTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.InternationDialPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddInternationalDialPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewInternationalDialPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ISOCountryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddISOCountryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewISOCountryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegionPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddRegionPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewRegionPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AreaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddAreaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewAreaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AreaPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddAreaPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewAreaPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.NationalPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNationalPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewNationalPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NationalCallTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNationalCallTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewNationalCallTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.NationalServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNationalServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewNationalServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NationalServicePrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNationalServicePrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewNationalServicePrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LocalServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddLocationServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewLocationServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.InternationalCountryPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NumberPlanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNumberPlanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewNumberPlanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.ExtensionAllocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddExtensionAllocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewExtensionAllocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReLoadMELDATIXExtensionAllocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExtensionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BillingTypeMarkUpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddExtensionBillingTypeMarkUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewExtensionBillingTypeMarkUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.NationalRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddExtensionNationalRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewExtensionNationalRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NationalServiceRateToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddExtensionNationalServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewExtensionNationalServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LocationServiceRateToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddExtensionLocationServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewExtensionLocationServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.CountryRateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddExtensionCountryRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewExtensionCountryRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AreaRateToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddExtensionAreaRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewExtensionAreaRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientBillingTypeMarkUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddClientBillingTypeMarkUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewClientBillingTypeMarkUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientGroupDiscountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddGroupDiscountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewGroupDiscountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ClientNationalRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddClientNationalRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewClientNationalRateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NationalServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddClientNationalServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewClientNationalServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LocationServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddClientLocationServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewClientLocationServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.ClientCountryRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddClientCountryRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewClientCountryRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AreaRateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddClientAreaRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewClientAreaRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LocationSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NationalRateToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNationalRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewNationalRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NationalServiceRateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNationalServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewNationalServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LocationServiceRateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddLocationServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewLocationServiceRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.CountryRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddCountryRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewCountryRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AreaRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddAreaRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewAreaRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.TimeBandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddTimeBandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewTimeBandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.BillingTypeMarkUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddBillingTypeMarkUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewBillingTypeMarkUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GlobalDialDiscountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddGlobalDialDiscountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewGlobalDialDiscountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.MinimumCallChargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddMinimumCallChargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMinimumCallChargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MinimumCallDurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddMinimumCallDurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMinimumCallDurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.DigitTranslationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddDigitTranslationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewDigitTranslationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LocationParseSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddLocationParseSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewLocationParseSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FunctionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CallParsingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewCallParsingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CallChargeCalculatingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewCallChargeCalculatingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.CallChargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewCallChargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientCallChargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewClientCallChargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExtensionCallChargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewExtensionCallChargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExceptionCallChargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewExceptionCallChargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportUNBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutMELDATIXCallBillingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SystemInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tssPeriodcodeTitle = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssPeriod = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssdummy = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssLocationTitle = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssLocation = New System.Windows.Forms.ToolStripStatusLabel()
        Me.AddInternationalCountryPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewInternationalCountryPrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnusMain.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnusMain
        '
        Me.mnusMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.UsersToolStripMenuItem, Me.ExtensionToolStripMenuItem, Me.ClientsToolStripMenuItem, Me.LocationSettingsToolStripMenuItem, Me.FunctionsToolStripMenuItem, Me.WindowToolStripMenuItem, Me.HelpToolStripMenuItem, Me.TestToolStripMenuItem})
        Me.mnusMain.Location = New System.Drawing.Point(0, 0)
        Me.mnusMain.Name = "mnusMain"
        Me.mnusMain.Size = New System.Drawing.Size(963, 24)
        Me.mnusMain.TabIndex = 22
        Me.mnusMain.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.RefreshToolStripMenuItem, Me.ToolStripSeparator1, Me.ImportExportToolStripMenuItem, Me.ToolStripSeparator2, Me.ChangeLocationToolStripMenuItem, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Enabled = False
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(151, 6)
        '
        'ImportExportToolStripMenuItem
        '
        Me.ImportExportToolStripMenuItem.Enabled = False
        Me.ImportExportToolStripMenuItem.Name = "ImportExportToolStripMenuItem"
        Me.ImportExportToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ImportExportToolStripMenuItem.Text = "Export"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(151, 6)
        '
        'ChangeLocationToolStripMenuItem
        '
        Me.ChangeLocationToolStripMenuItem.Name = "ChangeLocationToolStripMenuItem"
        Me.ChangeLocationToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ChangeLocationToolStripMenuItem.Text = "Change Location"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(151, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ExitToolStripMenuItem.Text = "Exit "
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BillingTypeToolStripMenuItem, Me.ObretroPrefixToolStripMenuItem, Me.TimeBandTypeToolStripMenuItem, Me.ToolStripSeparator4, Me.InternationDialPrefixToolStripMenuItem, Me.ISOCountryToolStripMenuItem, Me.RegionPrefixToolStripMenuItem, Me.AreaToolStripMenuItem, Me.AreaPrefixToolStripMenuItem, Me.ToolStripSeparator5, Me.NationalPrefixToolStripMenuItem, Me.NationalCallTypeToolStripMenuItem, Me.ToolStripSeparator7, Me.NationalServiceToolStripMenuItem, Me.NationalServicePrefixToolStripMenuItem, Me.LocalServiceToolStripMenuItem, Me.ToolStripSeparator6, Me.InternationalCountryPrefixToolStripMenuItem, Me.NumberPlanToolStripMenuItem, Me.ToolStripSeparator19, Me.ExtensionAllocationToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'BillingTypeToolStripMenuItem
        '
        Me.BillingTypeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddBillingTypeToolStripMenuItem, Me.ViewBillingTypeToolStripMenuItem})
        Me.BillingTypeToolStripMenuItem.Name = "BillingTypeToolStripMenuItem"
        Me.BillingTypeToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.BillingTypeToolStripMenuItem.Text = "Billing Type"
        '
        'AddBillingTypeToolStripMenuItem
        '
        Me.AddBillingTypeToolStripMenuItem.Name = "AddBillingTypeToolStripMenuItem"
        Me.AddBillingTypeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AddBillingTypeToolStripMenuItem.Text = "Add Billing Type"
        '
        'ViewBillingTypeToolStripMenuItem
        '
        Me.ViewBillingTypeToolStripMenuItem.Name = "ViewBillingTypeToolStripMenuItem"
        Me.ViewBillingTypeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ViewBillingTypeToolStripMenuItem.Text = "View Billing Type"
        '
        'ObretroPrefixToolStripMenuItem
        '
        Me.ObretroPrefixToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddObretroPrefixToolStripMenuItem, Me.ViewObretroPrefixToolStripMenuItem})
        Me.ObretroPrefixToolStripMenuItem.Name = "ObretroPrefixToolStripMenuItem"
        Me.ObretroPrefixToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ObretroPrefixToolStripMenuItem.Text = "Obretro Prefix"
        '
        'AddObretroPrefixToolStripMenuItem
        '
        Me.AddObretroPrefixToolStripMenuItem.Name = "AddObretroPrefixToolStripMenuItem"
        Me.AddObretroPrefixToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.AddObretroPrefixToolStripMenuItem.Text = "Add Obretro Prefix"
        '
        'ViewObretroPrefixToolStripMenuItem
        '
        Me.ViewObretroPrefixToolStripMenuItem.Name = "ViewObretroPrefixToolStripMenuItem"
        Me.ViewObretroPrefixToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ViewObretroPrefixToolStripMenuItem.Text = "View Obretro Prefix"
        '
        'TimeBandTypeToolStripMenuItem
        '
        Me.TimeBandTypeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddTimeBandTypeToolStripMenuItem, Me.ViewTimeBandTypeToolStripMenuItem})
        Me.TimeBandTypeToolStripMenuItem.Name = "TimeBandTypeToolStripMenuItem"
        Me.TimeBandTypeToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.TimeBandTypeToolStripMenuItem.Text = "Time Band Type"
        '
        'AddTimeBandTypeToolStripMenuItem
        '
        Me.AddTimeBandTypeToolStripMenuItem.Name = "AddTimeBandTypeToolStripMenuItem"
        Me.AddTimeBandTypeToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.AddTimeBandTypeToolStripMenuItem.Text = "Add Time Band Type"
        '
        'ViewTimeBandTypeToolStripMenuItem
        '
        Me.ViewTimeBandTypeToolStripMenuItem.Name = "ViewTimeBandTypeToolStripMenuItem"
        Me.ViewTimeBandTypeToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ViewTimeBandTypeToolStripMenuItem.Text = "View Time Band Type"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(206, 6)
        '
        'InternationDialPrefixToolStripMenuItem
        '
        Me.InternationDialPrefixToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddInternationalDialPrefixToolStripMenuItem, Me.ViewInternationalDialPrefixToolStripMenuItem})
        Me.InternationDialPrefixToolStripMenuItem.Name = "InternationDialPrefixToolStripMenuItem"
        Me.InternationDialPrefixToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.InternationDialPrefixToolStripMenuItem.Text = "Internation Dial Prefix"
        '
        'AddInternationalDialPrefixToolStripMenuItem
        '
        Me.AddInternationalDialPrefixToolStripMenuItem.Name = "AddInternationalDialPrefixToolStripMenuItem"
        Me.AddInternationalDialPrefixToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.AddInternationalDialPrefixToolStripMenuItem.Text = "Add International Dial Prefix"
        '
        'ViewInternationalDialPrefixToolStripMenuItem
        '
        Me.ViewInternationalDialPrefixToolStripMenuItem.Name = "ViewInternationalDialPrefixToolStripMenuItem"
        Me.ViewInternationalDialPrefixToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ViewInternationalDialPrefixToolStripMenuItem.Text = "View International Dial Prefix"
        '
        'ISOCountryToolStripMenuItem
        '
        Me.ISOCountryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddISOCountryToolStripMenuItem, Me.ViewISOCountryToolStripMenuItem})
        Me.ISOCountryToolStripMenuItem.Name = "ISOCountryToolStripMenuItem"
        Me.ISOCountryToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ISOCountryToolStripMenuItem.Text = "ISO Country"
        '
        'AddISOCountryToolStripMenuItem
        '
        Me.AddISOCountryToolStripMenuItem.Name = "AddISOCountryToolStripMenuItem"
        Me.AddISOCountryToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.AddISOCountryToolStripMenuItem.Text = "Add ISO Country"
        '
        'ViewISOCountryToolStripMenuItem
        '
        Me.ViewISOCountryToolStripMenuItem.Name = "ViewISOCountryToolStripMenuItem"
        Me.ViewISOCountryToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ViewISOCountryToolStripMenuItem.Text = "View ISO Country"
        '
        'RegionPrefixToolStripMenuItem
        '
        Me.RegionPrefixToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddRegionPrefixToolStripMenuItem, Me.ViewRegionPrefixToolStripMenuItem})
        Me.RegionPrefixToolStripMenuItem.Name = "RegionPrefixToolStripMenuItem"
        Me.RegionPrefixToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.RegionPrefixToolStripMenuItem.Text = "Region Prefix"
        '
        'AddRegionPrefixToolStripMenuItem
        '
        Me.AddRegionPrefixToolStripMenuItem.Name = "AddRegionPrefixToolStripMenuItem"
        Me.AddRegionPrefixToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.AddRegionPrefixToolStripMenuItem.Text = "Add Region Prefix"
        '
        'ViewRegionPrefixToolStripMenuItem
        '
        Me.ViewRegionPrefixToolStripMenuItem.Name = "ViewRegionPrefixToolStripMenuItem"
        Me.ViewRegionPrefixToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ViewRegionPrefixToolStripMenuItem.Text = "View Region Prefix"
        '
        'AreaToolStripMenuItem
        '
        Me.AreaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAreaToolStripMenuItem, Me.ViewAreaToolStripMenuItem})
        Me.AreaToolStripMenuItem.Name = "AreaToolStripMenuItem"
        Me.AreaToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.AreaToolStripMenuItem.Text = "Area"
        '
        'AddAreaToolStripMenuItem
        '
        Me.AddAreaToolStripMenuItem.Name = "AddAreaToolStripMenuItem"
        Me.AddAreaToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.AddAreaToolStripMenuItem.Text = "Add Area"
        '
        'ViewAreaToolStripMenuItem
        '
        Me.ViewAreaToolStripMenuItem.Name = "ViewAreaToolStripMenuItem"
        Me.ViewAreaToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.ViewAreaToolStripMenuItem.Text = "View Area"
        '
        'AreaPrefixToolStripMenuItem
        '
        Me.AreaPrefixToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAreaPrefixToolStripMenuItem, Me.ViewAreaPrefixToolStripMenuItem})
        Me.AreaPrefixToolStripMenuItem.Name = "AreaPrefixToolStripMenuItem"
        Me.AreaPrefixToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.AreaPrefixToolStripMenuItem.Text = "Area Prefix"
        '
        'AddAreaPrefixToolStripMenuItem
        '
        Me.AddAreaPrefixToolStripMenuItem.Name = "AddAreaPrefixToolStripMenuItem"
        Me.AddAreaPrefixToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.AddAreaPrefixToolStripMenuItem.Text = "Add Area Prefix"
        '
        'ViewAreaPrefixToolStripMenuItem
        '
        Me.ViewAreaPrefixToolStripMenuItem.Name = "ViewAreaPrefixToolStripMenuItem"
        Me.ViewAreaPrefixToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ViewAreaPrefixToolStripMenuItem.Text = "View Area Prefix"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(206, 6)
        '
        'NationalPrefixToolStripMenuItem
        '
        Me.NationalPrefixToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNationalPrefixToolStripMenuItem, Me.ViewNationalPrefixToolStripMenuItem})
        Me.NationalPrefixToolStripMenuItem.Name = "NationalPrefixToolStripMenuItem"
        Me.NationalPrefixToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.NationalPrefixToolStripMenuItem.Text = "National Prefix"
        '
        'AddNationalPrefixToolStripMenuItem
        '
        Me.AddNationalPrefixToolStripMenuItem.Name = "AddNationalPrefixToolStripMenuItem"
        Me.AddNationalPrefixToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.AddNationalPrefixToolStripMenuItem.Text = "Add National Prefix"
        '
        'ViewNationalPrefixToolStripMenuItem
        '
        Me.ViewNationalPrefixToolStripMenuItem.Name = "ViewNationalPrefixToolStripMenuItem"
        Me.ViewNationalPrefixToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ViewNationalPrefixToolStripMenuItem.Text = "View National Prefix"
        '
        'NationalCallTypeToolStripMenuItem
        '
        Me.NationalCallTypeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNationalCallTypeToolStripMenuItem, Me.ViewNationalCallTypeToolStripMenuItem})
        Me.NationalCallTypeToolStripMenuItem.Name = "NationalCallTypeToolStripMenuItem"
        Me.NationalCallTypeToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.NationalCallTypeToolStripMenuItem.Text = "National Call Type"
        '
        'AddNationalCallTypeToolStripMenuItem
        '
        Me.AddNationalCallTypeToolStripMenuItem.Name = "AddNationalCallTypeToolStripMenuItem"
        Me.AddNationalCallTypeToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.AddNationalCallTypeToolStripMenuItem.Text = "Add National Call Type"
        '
        'ViewNationalCallTypeToolStripMenuItem
        '
        Me.ViewNationalCallTypeToolStripMenuItem.Name = "ViewNationalCallTypeToolStripMenuItem"
        Me.ViewNationalCallTypeToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ViewNationalCallTypeToolStripMenuItem.Text = "View National Call Type"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(206, 6)
        '
        'NationalServiceToolStripMenuItem
        '
        Me.NationalServiceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNationalServiceToolStripMenuItem, Me.ViewNationalServiceToolStripMenuItem})
        Me.NationalServiceToolStripMenuItem.Name = "NationalServiceToolStripMenuItem"
        Me.NationalServiceToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.NationalServiceToolStripMenuItem.Text = "National Service"
        '
        'AddNationalServiceToolStripMenuItem
        '
        Me.AddNationalServiceToolStripMenuItem.Name = "AddNationalServiceToolStripMenuItem"
        Me.AddNationalServiceToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.AddNationalServiceToolStripMenuItem.Text = "Add National Service"
        '
        'ViewNationalServiceToolStripMenuItem
        '
        Me.ViewNationalServiceToolStripMenuItem.Name = "ViewNationalServiceToolStripMenuItem"
        Me.ViewNationalServiceToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ViewNationalServiceToolStripMenuItem.Text = "View National Service"
        '
        'NationalServicePrefixToolStripMenuItem
        '
        Me.NationalServicePrefixToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNationalServicePrefixToolStripMenuItem, Me.ViewNationalServicePrefixToolStripMenuItem})
        Me.NationalServicePrefixToolStripMenuItem.Name = "NationalServicePrefixToolStripMenuItem"
        Me.NationalServicePrefixToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.NationalServicePrefixToolStripMenuItem.Text = "National Service Prefix"
        '
        'AddNationalServicePrefixToolStripMenuItem
        '
        Me.AddNationalServicePrefixToolStripMenuItem.Name = "AddNationalServicePrefixToolStripMenuItem"
        Me.AddNationalServicePrefixToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AddNationalServicePrefixToolStripMenuItem.Text = "Add National Service Prefix"
        '
        'ViewNationalServicePrefixToolStripMenuItem
        '
        Me.ViewNationalServicePrefixToolStripMenuItem.Name = "ViewNationalServicePrefixToolStripMenuItem"
        Me.ViewNationalServicePrefixToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ViewNationalServicePrefixToolStripMenuItem.Text = "View National Service Prefix"
        '
        'LocalServiceToolStripMenuItem
        '
        Me.LocalServiceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddLocationServiceToolStripMenuItem, Me.ViewLocationServiceToolStripMenuItem})
        Me.LocalServiceToolStripMenuItem.Name = "LocalServiceToolStripMenuItem"
        Me.LocalServiceToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.LocalServiceToolStripMenuItem.Text = "Location Service"
        '
        'AddLocationServiceToolStripMenuItem
        '
        Me.AddLocationServiceToolStripMenuItem.Name = "AddLocationServiceToolStripMenuItem"
        Me.AddLocationServiceToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AddLocationServiceToolStripMenuItem.Text = "Add Location Service"
        '
        'ViewLocationServiceToolStripMenuItem
        '
        Me.ViewLocationServiceToolStripMenuItem.Name = "ViewLocationServiceToolStripMenuItem"
        Me.ViewLocationServiceToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ViewLocationServiceToolStripMenuItem.Text = "View Location Service"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(206, 6)
        '
        'InternationalCountryPrefixToolStripMenuItem
        '
        Me.InternationalCountryPrefixToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddInternationalCountryPrefixToolStripMenuItem, Me.ViewInternationalCountryPrefixToolStripMenuItem})
        Me.InternationalCountryPrefixToolStripMenuItem.Name = "InternationalCountryPrefixToolStripMenuItem"
        Me.InternationalCountryPrefixToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.InternationalCountryPrefixToolStripMenuItem.Text = "International Country Prefix"
        '
        'NumberPlanToolStripMenuItem
        '
        Me.NumberPlanToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNumberPlanToolStripMenuItem, Me.ViewNumberPlanToolStripMenuItem})
        Me.NumberPlanToolStripMenuItem.Name = "NumberPlanToolStripMenuItem"
        Me.NumberPlanToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.NumberPlanToolStripMenuItem.Text = "Number Plan"
        '
        'AddNumberPlanToolStripMenuItem
        '
        Me.AddNumberPlanToolStripMenuItem.Name = "AddNumberPlanToolStripMenuItem"
        Me.AddNumberPlanToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.AddNumberPlanToolStripMenuItem.Text = "Add Number Plan"
        '
        'ViewNumberPlanToolStripMenuItem
        '
        Me.ViewNumberPlanToolStripMenuItem.Name = "ViewNumberPlanToolStripMenuItem"
        Me.ViewNumberPlanToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ViewNumberPlanToolStripMenuItem.Text = "View Number Plan"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(206, 6)
        '
        'ExtensionAllocationToolStripMenuItem
        '
        Me.ExtensionAllocationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddExtensionAllocationToolStripMenuItem, Me.ViewExtensionAllocationToolStripMenuItem, Me.ReLoadMELDATIXExtensionAllocationToolStripMenuItem})
        Me.ExtensionAllocationToolStripMenuItem.Name = "ExtensionAllocationToolStripMenuItem"
        Me.ExtensionAllocationToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ExtensionAllocationToolStripMenuItem.Text = "Extension Allocation"
        '
        'AddExtensionAllocationToolStripMenuItem
        '
        Me.AddExtensionAllocationToolStripMenuItem.Name = "AddExtensionAllocationToolStripMenuItem"
        Me.AddExtensionAllocationToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.AddExtensionAllocationToolStripMenuItem.Text = "Add Extension Allocation"
        '
        'ViewExtensionAllocationToolStripMenuItem
        '
        Me.ViewExtensionAllocationToolStripMenuItem.Name = "ViewExtensionAllocationToolStripMenuItem"
        Me.ViewExtensionAllocationToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.ViewExtensionAllocationToolStripMenuItem.Text = "View Extension Allocation"
        '
        'ReLoadMELDATIXExtensionAllocationToolStripMenuItem
        '
        Me.ReLoadMELDATIXExtensionAllocationToolStripMenuItem.Name = "ReLoadMELDATIXExtensionAllocationToolStripMenuItem"
        Me.ReLoadMELDATIXExtensionAllocationToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.ReLoadMELDATIXExtensionAllocationToolStripMenuItem.Text = "Reload MELDATIX Extension Allocation"
        '
        'UsersToolStripMenuItem
        '
        Me.UsersToolStripMenuItem.Enabled = False
        Me.UsersToolStripMenuItem.Name = "UsersToolStripMenuItem"
        Me.UsersToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.UsersToolStripMenuItem.Text = "Users"
        '
        'ExtensionToolStripMenuItem
        '
        Me.ExtensionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BillingTypeMarkUpToolStripMenuItem1, Me.ToolStripSeparator16, Me.NationalRateToolStripMenuItem, Me.NationalServiceRateToolStripMenuItem2, Me.LocationServiceRateToolStripMenuItem2, Me.ToolStripSeparator17, Me.CountryRateToolStripMenuItem1, Me.AreaRateToolStripMenuItem2})
        Me.ExtensionToolStripMenuItem.Name = "ExtensionToolStripMenuItem"
        Me.ExtensionToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ExtensionToolStripMenuItem.Text = "Extension"
        '
        'BillingTypeMarkUpToolStripMenuItem1
        '
        Me.BillingTypeMarkUpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddExtensionBillingTypeMarkUpToolStripMenuItem, Me.ViewExtensionBillingTypeMarkUpToolStripMenuItem})
        Me.BillingTypeMarkUpToolStripMenuItem1.Name = "BillingTypeMarkUpToolStripMenuItem1"
        Me.BillingTypeMarkUpToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.BillingTypeMarkUpToolStripMenuItem1.Text = "Billing Type Mark Up"
        '
        'AddExtensionBillingTypeMarkUpToolStripMenuItem
        '
        Me.AddExtensionBillingTypeMarkUpToolStripMenuItem.Name = "AddExtensionBillingTypeMarkUpToolStripMenuItem"
        Me.AddExtensionBillingTypeMarkUpToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.AddExtensionBillingTypeMarkUpToolStripMenuItem.Text = "Add Billing Type Mark Up"
        '
        'ViewExtensionBillingTypeMarkUpToolStripMenuItem
        '
        Me.ViewExtensionBillingTypeMarkUpToolStripMenuItem.Name = "ViewExtensionBillingTypeMarkUpToolStripMenuItem"
        Me.ViewExtensionBillingTypeMarkUpToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ViewExtensionBillingTypeMarkUpToolStripMenuItem.Text = "View Billing Type Mark Up"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(175, 6)
        '
        'NationalRateToolStripMenuItem
        '
        Me.NationalRateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddExtensionNationalRateToolStripMenuItem, Me.ViewExtensionNationalRateToolStripMenuItem})
        Me.NationalRateToolStripMenuItem.Name = "NationalRateToolStripMenuItem"
        Me.NationalRateToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.NationalRateToolStripMenuItem.Text = "National Rate"
        '
        'AddExtensionNationalRateToolStripMenuItem
        '
        Me.AddExtensionNationalRateToolStripMenuItem.Name = "AddExtensionNationalRateToolStripMenuItem"
        Me.AddExtensionNationalRateToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AddExtensionNationalRateToolStripMenuItem.Text = "Add National Rate"
        '
        'ViewExtensionNationalRateToolStripMenuItem
        '
        Me.ViewExtensionNationalRateToolStripMenuItem.Name = "ViewExtensionNationalRateToolStripMenuItem"
        Me.ViewExtensionNationalRateToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ViewExtensionNationalRateToolStripMenuItem.Text = "View National Rate"
        '
        'NationalServiceRateToolStripMenuItem2
        '
        Me.NationalServiceRateToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddExtensionNationalServiceRateToolStripMenuItem, Me.ViewExtensionNationalServiceRateToolStripMenuItem})
        Me.NationalServiceRateToolStripMenuItem2.Name = "NationalServiceRateToolStripMenuItem2"
        Me.NationalServiceRateToolStripMenuItem2.Size = New System.Drawing.Size(178, 22)
        Me.NationalServiceRateToolStripMenuItem2.Text = "National Service Rate"
        '
        'AddExtensionNationalServiceRateToolStripMenuItem
        '
        Me.AddExtensionNationalServiceRateToolStripMenuItem.Name = "AddExtensionNationalServiceRateToolStripMenuItem"
        Me.AddExtensionNationalServiceRateToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.AddExtensionNationalServiceRateToolStripMenuItem.Text = "Add National Service Rate"
        '
        'ViewExtensionNationalServiceRateToolStripMenuItem
        '
        Me.ViewExtensionNationalServiceRateToolStripMenuItem.Name = "ViewExtensionNationalServiceRateToolStripMenuItem"
        Me.ViewExtensionNationalServiceRateToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ViewExtensionNationalServiceRateToolStripMenuItem.Text = "View National Service Rate"
        '
        'LocationServiceRateToolStripMenuItem2
        '
        Me.LocationServiceRateToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddExtensionLocationServiceRateToolStripMenuItem, Me.ViewExtensionLocationServiceRateToolStripMenuItem})
        Me.LocationServiceRateToolStripMenuItem2.Name = "LocationServiceRateToolStripMenuItem2"
        Me.LocationServiceRateToolStripMenuItem2.Size = New System.Drawing.Size(178, 22)
        Me.LocationServiceRateToolStripMenuItem2.Text = "Location Service Rate"
        '
        'AddExtensionLocationServiceRateToolStripMenuItem
        '
        Me.AddExtensionLocationServiceRateToolStripMenuItem.Name = "AddExtensionLocationServiceRateToolStripMenuItem"
        Me.AddExtensionLocationServiceRateToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.AddExtensionLocationServiceRateToolStripMenuItem.Text = "Add Location Service Rate"
        '
        'ViewExtensionLocationServiceRateToolStripMenuItem
        '
        Me.ViewExtensionLocationServiceRateToolStripMenuItem.Name = "ViewExtensionLocationServiceRateToolStripMenuItem"
        Me.ViewExtensionLocationServiceRateToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ViewExtensionLocationServiceRateToolStripMenuItem.Text = "View Location Service Rate"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(175, 6)
        '
        'CountryRateToolStripMenuItem1
        '
        Me.CountryRateToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddExtensionCountryRateToolStripMenuItem, Me.ViewExtensionCountryRateToolStripMenuItem})
        Me.CountryRateToolStripMenuItem1.Name = "CountryRateToolStripMenuItem1"
        Me.CountryRateToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.CountryRateToolStripMenuItem1.Text = "Country Rate"
        '
        'AddExtensionCountryRateToolStripMenuItem
        '
        Me.AddExtensionCountryRateToolStripMenuItem.Name = "AddExtensionCountryRateToolStripMenuItem"
        Me.AddExtensionCountryRateToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AddExtensionCountryRateToolStripMenuItem.Text = "Add Country Rate"
        '
        'ViewExtensionCountryRateToolStripMenuItem
        '
        Me.ViewExtensionCountryRateToolStripMenuItem.Name = "ViewExtensionCountryRateToolStripMenuItem"
        Me.ViewExtensionCountryRateToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ViewExtensionCountryRateToolStripMenuItem.Text = "View Country Rate"
        '
        'AreaRateToolStripMenuItem2
        '
        Me.AreaRateToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddExtensionAreaRateToolStripMenuItem, Me.ViewExtensionAreaRateToolStripMenuItem})
        Me.AreaRateToolStripMenuItem2.Name = "AreaRateToolStripMenuItem2"
        Me.AreaRateToolStripMenuItem2.Size = New System.Drawing.Size(178, 22)
        Me.AreaRateToolStripMenuItem2.Text = "Area Rate"
        '
        'AddExtensionAreaRateToolStripMenuItem
        '
        Me.AddExtensionAreaRateToolStripMenuItem.Name = "AddExtensionAreaRateToolStripMenuItem"
        Me.AddExtensionAreaRateToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.AddExtensionAreaRateToolStripMenuItem.Text = "Add Area Rate"
        '
        'ViewExtensionAreaRateToolStripMenuItem
        '
        Me.ViewExtensionAreaRateToolStripMenuItem.Name = "ViewExtensionAreaRateToolStripMenuItem"
        Me.ViewExtensionAreaRateToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ViewExtensionAreaRateToolStripMenuItem.Text = "View Area Rate"
        '
        'ClientsToolStripMenuItem
        '
        Me.ClientsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientBillingTypeMarkUpToolStripMenuItem, Me.ClientGroupDiscountToolStripMenuItem, Me.ToolStripSeparator14, Me.ClientNationalRateToolStripMenuItem, Me.NationalServiceRateToolStripMenuItem, Me.LocationServiceRateToolStripMenuItem, Me.ToolStripSeparator15, Me.ClientCountryRateToolStripMenuItem, Me.AreaRateToolStripMenuItem1})
        Me.ClientsToolStripMenuItem.Name = "ClientsToolStripMenuItem"
        Me.ClientsToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.ClientsToolStripMenuItem.Text = "Clients"
        '
        'ClientBillingTypeMarkUpToolStripMenuItem
        '
        Me.ClientBillingTypeMarkUpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddClientBillingTypeMarkUpToolStripMenuItem, Me.ViewClientBillingTypeMarkUpToolStripMenuItem})
        Me.ClientBillingTypeMarkUpToolStripMenuItem.Name = "ClientBillingTypeMarkUpToolStripMenuItem"
        Me.ClientBillingTypeMarkUpToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ClientBillingTypeMarkUpToolStripMenuItem.Text = "Billing Type Mark Up"
        '
        'AddClientBillingTypeMarkUpToolStripMenuItem
        '
        Me.AddClientBillingTypeMarkUpToolStripMenuItem.Name = "AddClientBillingTypeMarkUpToolStripMenuItem"
        Me.AddClientBillingTypeMarkUpToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.AddClientBillingTypeMarkUpToolStripMenuItem.Text = "Add Billing Type Mark Up"
        '
        'ViewClientBillingTypeMarkUpToolStripMenuItem
        '
        Me.ViewClientBillingTypeMarkUpToolStripMenuItem.Name = "ViewClientBillingTypeMarkUpToolStripMenuItem"
        Me.ViewClientBillingTypeMarkUpToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ViewClientBillingTypeMarkUpToolStripMenuItem.Text = "View Billing Type Mark Up"
        '
        'ClientGroupDiscountToolStripMenuItem
        '
        Me.ClientGroupDiscountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddGroupDiscountToolStripMenuItem, Me.ViewGroupDiscountToolStripMenuItem})
        Me.ClientGroupDiscountToolStripMenuItem.Name = "ClientGroupDiscountToolStripMenuItem"
        Me.ClientGroupDiscountToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ClientGroupDiscountToolStripMenuItem.Text = "Group Discount"
        '
        'AddGroupDiscountToolStripMenuItem
        '
        Me.AddGroupDiscountToolStripMenuItem.Name = "AddGroupDiscountToolStripMenuItem"
        Me.AddGroupDiscountToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.AddGroupDiscountToolStripMenuItem.Text = "Add Group Discount"
        '
        'ViewGroupDiscountToolStripMenuItem
        '
        Me.ViewGroupDiscountToolStripMenuItem.Name = "ViewGroupDiscountToolStripMenuItem"
        Me.ViewGroupDiscountToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ViewGroupDiscountToolStripMenuItem.Text = "View Group Discount"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(175, 6)
        '
        'ClientNationalRateToolStripMenuItem
        '
        Me.ClientNationalRateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddClientNationalRateToolStripMenuItem, Me.ViewClientNationalRateToolStripMenuItem1})
        Me.ClientNationalRateToolStripMenuItem.Name = "ClientNationalRateToolStripMenuItem"
        Me.ClientNationalRateToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ClientNationalRateToolStripMenuItem.Text = "National Rate"
        '
        'AddClientNationalRateToolStripMenuItem
        '
        Me.AddClientNationalRateToolStripMenuItem.Name = "AddClientNationalRateToolStripMenuItem"
        Me.AddClientNationalRateToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AddClientNationalRateToolStripMenuItem.Text = "Add National Rate"
        '
        'ViewClientNationalRateToolStripMenuItem1
        '
        Me.ViewClientNationalRateToolStripMenuItem1.Name = "ViewClientNationalRateToolStripMenuItem1"
        Me.ViewClientNationalRateToolStripMenuItem1.Size = New System.Drawing.Size(164, 22)
        Me.ViewClientNationalRateToolStripMenuItem1.Text = "View National Rate"
        '
        'NationalServiceRateToolStripMenuItem
        '
        Me.NationalServiceRateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddClientNationalServiceRateToolStripMenuItem, Me.ViewClientNationalServiceRateToolStripMenuItem})
        Me.NationalServiceRateToolStripMenuItem.Name = "NationalServiceRateToolStripMenuItem"
        Me.NationalServiceRateToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.NationalServiceRateToolStripMenuItem.Text = "National Service Rate"
        '
        'AddClientNationalServiceRateToolStripMenuItem
        '
        Me.AddClientNationalServiceRateToolStripMenuItem.Name = "AddClientNationalServiceRateToolStripMenuItem"
        Me.AddClientNationalServiceRateToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.AddClientNationalServiceRateToolStripMenuItem.Text = "Add National Service Rate"
        '
        'ViewClientNationalServiceRateToolStripMenuItem
        '
        Me.ViewClientNationalServiceRateToolStripMenuItem.Name = "ViewClientNationalServiceRateToolStripMenuItem"
        Me.ViewClientNationalServiceRateToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ViewClientNationalServiceRateToolStripMenuItem.Text = "View National Service Rate"
        '
        'LocationServiceRateToolStripMenuItem
        '
        Me.LocationServiceRateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddClientLocationServiceRateToolStripMenuItem, Me.ViewClientLocationServiceRateToolStripMenuItem})
        Me.LocationServiceRateToolStripMenuItem.Name = "LocationServiceRateToolStripMenuItem"
        Me.LocationServiceRateToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.LocationServiceRateToolStripMenuItem.Text = "Location Service Rate"
        '
        'AddClientLocationServiceRateToolStripMenuItem
        '
        Me.AddClientLocationServiceRateToolStripMenuItem.Name = "AddClientLocationServiceRateToolStripMenuItem"
        Me.AddClientLocationServiceRateToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.AddClientLocationServiceRateToolStripMenuItem.Text = "Add Location Service Rate"
        '
        'ViewClientLocationServiceRateToolStripMenuItem
        '
        Me.ViewClientLocationServiceRateToolStripMenuItem.Name = "ViewClientLocationServiceRateToolStripMenuItem"
        Me.ViewClientLocationServiceRateToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ViewClientLocationServiceRateToolStripMenuItem.Text = "View Location Service Rate"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(175, 6)
        '
        'ClientCountryRateToolStripMenuItem
        '
        Me.ClientCountryRateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddClientCountryRateToolStripMenuItem, Me.ViewClientCountryRateToolStripMenuItem})
        Me.ClientCountryRateToolStripMenuItem.Name = "ClientCountryRateToolStripMenuItem"
        Me.ClientCountryRateToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ClientCountryRateToolStripMenuItem.Text = "Country Rate"
        '
        'AddClientCountryRateToolStripMenuItem
        '
        Me.AddClientCountryRateToolStripMenuItem.Name = "AddClientCountryRateToolStripMenuItem"
        Me.AddClientCountryRateToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AddClientCountryRateToolStripMenuItem.Text = "Add Country Rate"
        '
        'ViewClientCountryRateToolStripMenuItem
        '
        Me.ViewClientCountryRateToolStripMenuItem.Name = "ViewClientCountryRateToolStripMenuItem"
        Me.ViewClientCountryRateToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ViewClientCountryRateToolStripMenuItem.Text = "View Country Rate"
        '
        'AreaRateToolStripMenuItem1
        '
        Me.AreaRateToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddClientAreaRateToolStripMenuItem, Me.ViewClientAreaRateToolStripMenuItem})
        Me.AreaRateToolStripMenuItem1.Name = "AreaRateToolStripMenuItem1"
        Me.AreaRateToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.AreaRateToolStripMenuItem1.Text = "Area Rate"
        '
        'AddClientAreaRateToolStripMenuItem
        '
        Me.AddClientAreaRateToolStripMenuItem.Name = "AddClientAreaRateToolStripMenuItem"
        Me.AddClientAreaRateToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.AddClientAreaRateToolStripMenuItem.Text = "Add Area Rate"
        '
        'ViewClientAreaRateToolStripMenuItem
        '
        Me.ViewClientAreaRateToolStripMenuItem.Name = "ViewClientAreaRateToolStripMenuItem"
        Me.ViewClientAreaRateToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ViewClientAreaRateToolStripMenuItem.Text = "View Area Rate"
        '
        'LocationSettingsToolStripMenuItem
        '
        Me.LocationSettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NationalRateToolStripMenuItem2, Me.NationalServiceRateToolStripMenuItem1, Me.LocationServiceRateToolStripMenuItem1, Me.ToolStripSeparator9, Me.CountryRateToolStripMenuItem, Me.AreaRateToolStripMenuItem, Me.ToolStripSeparator10, Me.TimeBandToolStripMenuItem, Me.ToolStripSeparator8, Me.BillingTypeMarkUpToolStripMenuItem, Me.GlobalDialDiscountToolStripMenuItem, Me.ToolStripSeparator11, Me.MinimumCallChargeToolStripMenuItem, Me.MinimumCallDurationToolStripMenuItem, Me.ToolStripSeparator18, Me.DigitTranslationToolStripMenuItem, Me.LocationParseSettingToolStripMenuItem})
        Me.LocationSettingsToolStripMenuItem.Name = "LocationSettingsToolStripMenuItem"
        Me.LocationSettingsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.LocationSettingsToolStripMenuItem.Text = "Location"
        '
        'NationalRateToolStripMenuItem2
        '
        Me.NationalRateToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNationalRateToolStripMenuItem, Me.ViewNationalRateToolStripMenuItem})
        Me.NationalRateToolStripMenuItem2.Name = "NationalRateToolStripMenuItem2"
        Me.NationalRateToolStripMenuItem2.Size = New System.Drawing.Size(181, 22)
        Me.NationalRateToolStripMenuItem2.Text = "National Rate"
        '
        'AddNationalRateToolStripMenuItem
        '
        Me.AddNationalRateToolStripMenuItem.Name = "AddNationalRateToolStripMenuItem"
        Me.AddNationalRateToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AddNationalRateToolStripMenuItem.Text = "Add National Rate"
        '
        'ViewNationalRateToolStripMenuItem
        '
        Me.ViewNationalRateToolStripMenuItem.Name = "ViewNationalRateToolStripMenuItem"
        Me.ViewNationalRateToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ViewNationalRateToolStripMenuItem.Text = "View National Rate"
        '
        'NationalServiceRateToolStripMenuItem1
        '
        Me.NationalServiceRateToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNationalServiceRateToolStripMenuItem, Me.ViewNationalServiceRateToolStripMenuItem})
        Me.NationalServiceRateToolStripMenuItem1.Name = "NationalServiceRateToolStripMenuItem1"
        Me.NationalServiceRateToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.NationalServiceRateToolStripMenuItem1.Text = "National Service Rate"
        '
        'AddNationalServiceRateToolStripMenuItem
        '
        Me.AddNationalServiceRateToolStripMenuItem.Name = "AddNationalServiceRateToolStripMenuItem"
        Me.AddNationalServiceRateToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.AddNationalServiceRateToolStripMenuItem.Text = "Add National Service Rate"
        '
        'ViewNationalServiceRateToolStripMenuItem
        '
        Me.ViewNationalServiceRateToolStripMenuItem.Name = "ViewNationalServiceRateToolStripMenuItem"
        Me.ViewNationalServiceRateToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ViewNationalServiceRateToolStripMenuItem.Text = "View National Service Rate"
        '
        'LocationServiceRateToolStripMenuItem1
        '
        Me.LocationServiceRateToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddLocationServiceRateToolStripMenuItem, Me.ViewLocationServiceRateToolStripMenuItem})
        Me.LocationServiceRateToolStripMenuItem1.Name = "LocationServiceRateToolStripMenuItem1"
        Me.LocationServiceRateToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.LocationServiceRateToolStripMenuItem1.Text = "Location Service Rate"
        '
        'AddLocationServiceRateToolStripMenuItem
        '
        Me.AddLocationServiceRateToolStripMenuItem.Name = "AddLocationServiceRateToolStripMenuItem"
        Me.AddLocationServiceRateToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.AddLocationServiceRateToolStripMenuItem.Text = "Add Location Service Rate"
        '
        'ViewLocationServiceRateToolStripMenuItem
        '
        Me.ViewLocationServiceRateToolStripMenuItem.Name = "ViewLocationServiceRateToolStripMenuItem"
        Me.ViewLocationServiceRateToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ViewLocationServiceRateToolStripMenuItem.Text = "View Location Service Rate"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(178, 6)
        '
        'CountryRateToolStripMenuItem
        '
        Me.CountryRateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddCountryRateToolStripMenuItem, Me.ViewCountryRateToolStripMenuItem})
        Me.CountryRateToolStripMenuItem.Name = "CountryRateToolStripMenuItem"
        Me.CountryRateToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.CountryRateToolStripMenuItem.Text = "Country Rate"
        '
        'AddCountryRateToolStripMenuItem
        '
        Me.AddCountryRateToolStripMenuItem.Name = "AddCountryRateToolStripMenuItem"
        Me.AddCountryRateToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AddCountryRateToolStripMenuItem.Text = "Add Country Rate"
        '
        'ViewCountryRateToolStripMenuItem
        '
        Me.ViewCountryRateToolStripMenuItem.Name = "ViewCountryRateToolStripMenuItem"
        Me.ViewCountryRateToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ViewCountryRateToolStripMenuItem.Text = "View Country Rate"
        '
        'AreaRateToolStripMenuItem
        '
        Me.AreaRateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAreaRateToolStripMenuItem, Me.ViewAreaRateToolStripMenuItem})
        Me.AreaRateToolStripMenuItem.Name = "AreaRateToolStripMenuItem"
        Me.AreaRateToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.AreaRateToolStripMenuItem.Text = "Area Rate"
        '
        'AddAreaRateToolStripMenuItem
        '
        Me.AddAreaRateToolStripMenuItem.Name = "AddAreaRateToolStripMenuItem"
        Me.AddAreaRateToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.AddAreaRateToolStripMenuItem.Text = "Add Area Rate"
        '
        'ViewAreaRateToolStripMenuItem
        '
        Me.ViewAreaRateToolStripMenuItem.Name = "ViewAreaRateToolStripMenuItem"
        Me.ViewAreaRateToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ViewAreaRateToolStripMenuItem.Text = "View Area Rate"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(178, 6)
        '
        'TimeBandToolStripMenuItem
        '
        Me.TimeBandToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddTimeBandToolStripMenuItem, Me.ViewTimeBandToolStripMenuItem})
        Me.TimeBandToolStripMenuItem.Name = "TimeBandToolStripMenuItem"
        Me.TimeBandToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.TimeBandToolStripMenuItem.Text = "Time Band"
        '
        'AddTimeBandToolStripMenuItem
        '
        Me.AddTimeBandToolStripMenuItem.Name = "AddTimeBandToolStripMenuItem"
        Me.AddTimeBandToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.AddTimeBandToolStripMenuItem.Text = "Add Time Band"
        '
        'ViewTimeBandToolStripMenuItem
        '
        Me.ViewTimeBandToolStripMenuItem.Name = "ViewTimeBandToolStripMenuItem"
        Me.ViewTimeBandToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ViewTimeBandToolStripMenuItem.Text = "View Time Band"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(178, 6)
        '
        'BillingTypeMarkUpToolStripMenuItem
        '
        Me.BillingTypeMarkUpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddBillingTypeMarkUpToolStripMenuItem, Me.ViewBillingTypeMarkUpToolStripMenuItem})
        Me.BillingTypeMarkUpToolStripMenuItem.Name = "BillingTypeMarkUpToolStripMenuItem"
        Me.BillingTypeMarkUpToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.BillingTypeMarkUpToolStripMenuItem.Text = "Billing Type Mark Up"
        '
        'AddBillingTypeMarkUpToolStripMenuItem
        '
        Me.AddBillingTypeMarkUpToolStripMenuItem.Name = "AddBillingTypeMarkUpToolStripMenuItem"
        Me.AddBillingTypeMarkUpToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.AddBillingTypeMarkUpToolStripMenuItem.Text = "Add Billing Type Mark Up"
        '
        'ViewBillingTypeMarkUpToolStripMenuItem
        '
        Me.ViewBillingTypeMarkUpToolStripMenuItem.Name = "ViewBillingTypeMarkUpToolStripMenuItem"
        Me.ViewBillingTypeMarkUpToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ViewBillingTypeMarkUpToolStripMenuItem.Text = "View Billing Type Mark Up"
        '
        'GlobalDialDiscountToolStripMenuItem
        '
        Me.GlobalDialDiscountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddGlobalDialDiscountToolStripMenuItem, Me.ViewGlobalDialDiscountToolStripMenuItem})
        Me.GlobalDialDiscountToolStripMenuItem.Name = "GlobalDialDiscountToolStripMenuItem"
        Me.GlobalDialDiscountToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.GlobalDialDiscountToolStripMenuItem.Text = "Global Dial Discount"
        '
        'AddGlobalDialDiscountToolStripMenuItem
        '
        Me.AddGlobalDialDiscountToolStripMenuItem.Name = "AddGlobalDialDiscountToolStripMenuItem"
        Me.AddGlobalDialDiscountToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.AddGlobalDialDiscountToolStripMenuItem.Text = "Add Global Dial Discount"
        '
        'ViewGlobalDialDiscountToolStripMenuItem
        '
        Me.ViewGlobalDialDiscountToolStripMenuItem.Name = "ViewGlobalDialDiscountToolStripMenuItem"
        Me.ViewGlobalDialDiscountToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ViewGlobalDialDiscountToolStripMenuItem.Text = "View Global Dial Discount"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(178, 6)
        '
        'MinimumCallChargeToolStripMenuItem
        '
        Me.MinimumCallChargeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddMinimumCallChargeToolStripMenuItem, Me.ViewMinimumCallChargeToolStripMenuItem})
        Me.MinimumCallChargeToolStripMenuItem.Name = "MinimumCallChargeToolStripMenuItem"
        Me.MinimumCallChargeToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.MinimumCallChargeToolStripMenuItem.Text = "Minimum Call Charge"
        '
        'AddMinimumCallChargeToolStripMenuItem
        '
        Me.AddMinimumCallChargeToolStripMenuItem.Name = "AddMinimumCallChargeToolStripMenuItem"
        Me.AddMinimumCallChargeToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.AddMinimumCallChargeToolStripMenuItem.Text = "Add Minimum Call Charge"
        '
        'ViewMinimumCallChargeToolStripMenuItem
        '
        Me.ViewMinimumCallChargeToolStripMenuItem.Name = "ViewMinimumCallChargeToolStripMenuItem"
        Me.ViewMinimumCallChargeToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ViewMinimumCallChargeToolStripMenuItem.Text = "View Minimum Call Charge"
        '
        'MinimumCallDurationToolStripMenuItem
        '
        Me.MinimumCallDurationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddMinimumCallDurationToolStripMenuItem, Me.ViewMinimumCallDurationToolStripMenuItem})
        Me.MinimumCallDurationToolStripMenuItem.Name = "MinimumCallDurationToolStripMenuItem"
        Me.MinimumCallDurationToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.MinimumCallDurationToolStripMenuItem.Text = "Minimum Call Duration"
        '
        'AddMinimumCallDurationToolStripMenuItem
        '
        Me.AddMinimumCallDurationToolStripMenuItem.Name = "AddMinimumCallDurationToolStripMenuItem"
        Me.AddMinimumCallDurationToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.AddMinimumCallDurationToolStripMenuItem.Text = "Add Minimum Call Duration"
        '
        'ViewMinimumCallDurationToolStripMenuItem
        '
        Me.ViewMinimumCallDurationToolStripMenuItem.Name = "ViewMinimumCallDurationToolStripMenuItem"
        Me.ViewMinimumCallDurationToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ViewMinimumCallDurationToolStripMenuItem.Text = "View Minimum Call Duration"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(178, 6)
        '
        'DigitTranslationToolStripMenuItem
        '
        Me.DigitTranslationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddDigitTranslationToolStripMenuItem, Me.ViewDigitTranslationToolStripMenuItem})
        Me.DigitTranslationToolStripMenuItem.Name = "DigitTranslationToolStripMenuItem"
        Me.DigitTranslationToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.DigitTranslationToolStripMenuItem.Text = "Digit Translation"
        '
        'AddDigitTranslationToolStripMenuItem
        '
        Me.AddDigitTranslationToolStripMenuItem.Name = "AddDigitTranslationToolStripMenuItem"
        Me.AddDigitTranslationToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.AddDigitTranslationToolStripMenuItem.Text = "Add Digit Translation"
        '
        'ViewDigitTranslationToolStripMenuItem
        '
        Me.ViewDigitTranslationToolStripMenuItem.Name = "ViewDigitTranslationToolStripMenuItem"
        Me.ViewDigitTranslationToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ViewDigitTranslationToolStripMenuItem.Text = "View Digit Translation"
        '
        'LocationParseSettingToolStripMenuItem
        '
        Me.LocationParseSettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddLocationParseSettingToolStripMenuItem, Me.ViewLocationParseSettingToolStripMenuItem})
        Me.LocationParseSettingToolStripMenuItem.Name = "LocationParseSettingToolStripMenuItem"
        Me.LocationParseSettingToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LocationParseSettingToolStripMenuItem.Text = "Location Parse Setting"
        '
        'AddLocationParseSettingToolStripMenuItem
        '
        Me.AddLocationParseSettingToolStripMenuItem.Name = "AddLocationParseSettingToolStripMenuItem"
        Me.AddLocationParseSettingToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.AddLocationParseSettingToolStripMenuItem.Text = "Add Location Parse Setting"
        '
        'ViewLocationParseSettingToolStripMenuItem
        '
        Me.ViewLocationParseSettingToolStripMenuItem.Name = "ViewLocationParseSettingToolStripMenuItem"
        Me.ViewLocationParseSettingToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.ViewLocationParseSettingToolStripMenuItem.Text = "View Location Parse Setting"
        '
        'FunctionsToolStripMenuItem
        '
        Me.FunctionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CallParsingToolStripMenuItem, Me.CallChargeCalculatingToolStripMenuItem, Me.ToolStripSeparator13, Me.CallChargeToolStripMenuItem, Me.ClientCallChargeToolStripMenuItem, Me.ExtensionCallChargeToolStripMenuItem, Me.ToolStripSeparator12, Me.ExceptionCallChargeToolStripMenuItem, Me.ImportUNBToolStripMenuItem})
        Me.FunctionsToolStripMenuItem.Name = "FunctionsToolStripMenuItem"
        Me.FunctionsToolStripMenuItem.Size = New System.Drawing.Size(74, 20)
        Me.FunctionsToolStripMenuItem.Text = "Call Charge"
        '
        'CallParsingToolStripMenuItem
        '
        Me.CallParsingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewCallParsingToolStripMenuItem})
        Me.CallParsingToolStripMenuItem.Name = "CallParsingToolStripMenuItem"
        Me.CallParsingToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CallParsingToolStripMenuItem.Text = "Call Parsing"
        '
        'ViewCallParsingToolStripMenuItem
        '
        Me.ViewCallParsingToolStripMenuItem.Name = "ViewCallParsingToolStripMenuItem"
        Me.ViewCallParsingToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ViewCallParsingToolStripMenuItem.Text = "View Call Parsing"
        '
        'CallChargeCalculatingToolStripMenuItem
        '
        Me.CallChargeCalculatingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewCallChargeCalculatingToolStripMenuItem})
        Me.CallChargeCalculatingToolStripMenuItem.Name = "CallChargeCalculatingToolStripMenuItem"
        Me.CallChargeCalculatingToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CallChargeCalculatingToolStripMenuItem.Text = "Call Charge Calculating"
        '
        'ViewCallChargeCalculatingToolStripMenuItem
        '
        Me.ViewCallChargeCalculatingToolStripMenuItem.Name = "ViewCallChargeCalculatingToolStripMenuItem"
        Me.ViewCallChargeCalculatingToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ViewCallChargeCalculatingToolStripMenuItem.Text = "View Call Charge Calculating"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(181, 6)
        '
        'CallChargeToolStripMenuItem
        '
        Me.CallChargeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewCallChargeToolStripMenuItem})
        Me.CallChargeToolStripMenuItem.Name = "CallChargeToolStripMenuItem"
        Me.CallChargeToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CallChargeToolStripMenuItem.Text = "Call Charge"
        '
        'ViewCallChargeToolStripMenuItem
        '
        Me.ViewCallChargeToolStripMenuItem.Name = "ViewCallChargeToolStripMenuItem"
        Me.ViewCallChargeToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ViewCallChargeToolStripMenuItem.Text = "View Call Charge"
        '
        'ClientCallChargeToolStripMenuItem
        '
        Me.ClientCallChargeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewClientCallChargeToolStripMenuItem})
        Me.ClientCallChargeToolStripMenuItem.Name = "ClientCallChargeToolStripMenuItem"
        Me.ClientCallChargeToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ClientCallChargeToolStripMenuItem.Text = "Client Call Charge"
        '
        'ViewClientCallChargeToolStripMenuItem
        '
        Me.ViewClientCallChargeToolStripMenuItem.Name = "ViewClientCallChargeToolStripMenuItem"
        Me.ViewClientCallChargeToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ViewClientCallChargeToolStripMenuItem.Text = "View Client Call Charge"
        '
        'ExtensionCallChargeToolStripMenuItem
        '
        Me.ExtensionCallChargeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewExtensionCallChargeToolStripMenuItem})
        Me.ExtensionCallChargeToolStripMenuItem.Name = "ExtensionCallChargeToolStripMenuItem"
        Me.ExtensionCallChargeToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ExtensionCallChargeToolStripMenuItem.Text = "Extension Call Charge"
        '
        'ViewExtensionCallChargeToolStripMenuItem
        '
        Me.ViewExtensionCallChargeToolStripMenuItem.Name = "ViewExtensionCallChargeToolStripMenuItem"
        Me.ViewExtensionCallChargeToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ViewExtensionCallChargeToolStripMenuItem.Text = "View Extension Call Charge"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(181, 6)
        '
        'ExceptionCallChargeToolStripMenuItem
        '
        Me.ExceptionCallChargeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewExceptionCallChargeToolStripMenuItem})
        Me.ExceptionCallChargeToolStripMenuItem.Name = "ExceptionCallChargeToolStripMenuItem"
        Me.ExceptionCallChargeToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ExceptionCallChargeToolStripMenuItem.Text = "Exception Call Charge"
        '
        'ViewExceptionCallChargeToolStripMenuItem
        '
        Me.ViewExceptionCallChargeToolStripMenuItem.Name = "ViewExceptionCallChargeToolStripMenuItem"
        Me.ViewExceptionCallChargeToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ViewExceptionCallChargeToolStripMenuItem.Text = "View Exception Call Charge"
        '
        'ImportUNBToolStripMenuItem
        '
        Me.ImportUNBToolStripMenuItem.Name = "ImportUNBToolStripMenuItem"
        Me.ImportUNBToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ImportUNBToolStripMenuItem.Text = "Import UNB(test)"
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideToolStripMenuItem, Me.CascadeToolStripMenuItem, Me.CloseAllToolStripMenuItem})
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.WindowToolStripMenuItem.Text = "Window"
        '
        'HideToolStripMenuItem
        '
        Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
        Me.HideToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.HideToolStripMenuItem.Text = "Hide"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.CascadeToolStripMenuItem.Text = "Cascade"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.CloseAllToolStripMenuItem.Text = "Close All"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutMELDATIXCallBillingToolStripMenuItem, Me.SystemInformationToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutMELDATIXCallBillingToolStripMenuItem
        '
        Me.AboutMELDATIXCallBillingToolStripMenuItem.Name = "AboutMELDATIXCallBillingToolStripMenuItem"
        Me.AboutMELDATIXCallBillingToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.AboutMELDATIXCallBillingToolStripMenuItem.Text = "About O.T.I.I.S Call Billing System"
        '
        'SystemInformationToolStripMenuItem
        '
        Me.SystemInformationToolStripMenuItem.Name = "SystemInformationToolStripMenuItem"
        Me.SystemInformationToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.SystemInformationToolStripMenuItem.Text = "System Information"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.TestToolStripMenuItem.Text = "test"
        Me.TestToolStripMenuItem.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssPeriodcodeTitle, Me.tssPeriod, Me.tssdummy, Me.tssLocationTitle, Me.tssLocation})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 553)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(963, 22)
        Me.StatusStrip1.TabIndex = 24
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssPeriodcodeTitle
        '
        Me.tssPeriodcodeTitle.Name = "tssPeriodcodeTitle"
        Me.tssPeriodcodeTitle.Size = New System.Drawing.Size(41, 17)
        Me.tssPeriodcodeTitle.Text = "Period:"
        '
        'tssPeriod
        '
        Me.tssPeriod.Name = "tssPeriod"
        Me.tssPeriod.Size = New System.Drawing.Size(43, 17)
        Me.tssPeriod.Text = "000000"
        '
        'tssdummy
        '
        Me.tssdummy.Name = "tssdummy"
        Me.tssdummy.Size = New System.Drawing.Size(25, 17)
        Me.tssdummy.Text = "      "
        '
        'tssLocationTitle
        '
        Me.tssLocationTitle.Name = "tssLocationTitle"
        Me.tssLocationTitle.Size = New System.Drawing.Size(51, 17)
        Me.tssLocationTitle.Text = "Location:"
        '
        'tssLocation
        '
        Me.tssLocation.Name = "tssLocation"
        Me.tssLocation.Size = New System.Drawing.Size(20, 17)
        Me.tssLocation.Text = "loc"
        '
        'AddInternationalCountryPrefixToolStripMenuItem
        '
        Me.AddInternationalCountryPrefixToolStripMenuItem.Name = "AddInternationalCountryPrefixToolStripMenuItem"
        Me.AddInternationalCountryPrefixToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.AddInternationalCountryPrefixToolStripMenuItem.Text = "Add International Country Prefix"
        '
        'ViewInternationalCountryPrefixToolStripMenuItem
        '
        Me.ViewInternationalCountryPrefixToolStripMenuItem.Name = "ViewInternationalCountryPrefixToolStripMenuItem"
        Me.ViewInternationalCountryPrefixToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.ViewInternationalCountryPrefixToolStripMenuItem.Text = "View International Country Prefix"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(963, 575)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.mnusMain)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.mnusMain
        Me.Name = "frmMain"
        Me.Text = "O.T.I.I.S. CBS - Main -"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.mnusMain.ResumeLayout(False)
        Me.mnusMain.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
