Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents ViewNationalCallTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNationalServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewNationalServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NationalRateToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocationServiceRateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddLocationServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewLocationServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NationalServiceRateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNationalServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewNationalServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNationalRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewNationalRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CountryRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddCountryRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewCountryRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AreaRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAreaRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewAreaRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TimeBandToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddTimeBandToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewTimeBandToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BillingTypeMarkUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddBillingTypeMarkUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewBillingTypeMarkUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinimumCallChargeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MinimumCallDurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddMinimumCallChargeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMinimumCallChargeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddMinimumCallDurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMinimumCallDurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtensionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlobalDialDiscountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddGlobalDialDiscountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewGlobalDialDiscountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FunctionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CallParsingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CallChargeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewCallParsingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
