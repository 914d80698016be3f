Imports System.Windows.Forms.VisualStyles
Imports System.Windows.Forms
Imports System.Drawing.Printing

Imports BrameVo.clsLogger
Imports BrameVo.clsConst

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Windows Forms designer owns this file and rewrites it when the form is edited, so hand
    ''' changes made here can be lost. Put logic in a separate part of the partial class frmMain
    ''' instead. Because of the DesignerGenerated attribute, if no part of frmMain declares Sub New,
    ''' the VB compiler supplies one that calls InitializeComponent.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents so that handlers in frmMain can bind to it with a
    ''' Handles clause. Assigning a different object to one of these fields detaches those handlers
    ''' from the old object and attaches them to the new one. An item that reaches the menu without
    ''' being assigned to its field gets none of them. Renaming a field breaks every Handles clause
    ''' that names it.
    ''' </summary>
    Friend WithEvents mnusMain As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Friend access lets any type in the same assembly reach these items, so check callers outside
    ''' this form before renaming a field or narrowing its access.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The numbers on separators are only part of their names. Where a separator appears is set by
    ''' the order in which it is added to its parent's items, not by the number, so the gaps and
    ''' out-of-order numbers below carry no meaning.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImportExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChangeLocationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocationSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMELDATIXCallBillingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObretroPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddObretroPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewObretroPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimeBandTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddTimeBandTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewTimeBandTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternationDialPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddInternationalDialPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewInternationalDialPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegionPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddRegionPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewRegionPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AreaPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAreaPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewAreaPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NationalPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NationalCallTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NationalServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocalServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNationalPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewNationalPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddLocationServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewLocationServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNationalCallTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewLocationParseSettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumberPlanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNumberPlanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewNumberPlanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InternationalCountryPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddInternationalCountryPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewInternationalCountryPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
