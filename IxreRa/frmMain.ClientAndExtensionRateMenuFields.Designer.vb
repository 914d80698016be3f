Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents AddClientCountryRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewClientCountryRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AreaRateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddClientAreaRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewClientAreaRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NationalServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocationServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddClientNationalServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewClientNationalServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddClientLocationServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewClientLocationServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientGroupDiscountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewGroupDiscountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddGroupDiscountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillingTypeMarkUpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NationalRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NationalServiceRateToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocationServiceRateToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CountryRateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AreaRateToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewExtensionBillingTypeMarkUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddExtensionBillingTypeMarkUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewExtensionNationalRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddExtensionNationalRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewExtensionNationalServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddExtensionNationalServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewExtensionLocationServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddExtensionLocationServiceRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewExtensionCountryRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddExtensionCountryRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewExtensionAreaRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddExtensionAreaRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DigitTranslationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddDigitTranslationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewDigitTranslationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocationParseSettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddLocationParseSettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
