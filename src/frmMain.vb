Option Strict On
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new object moves every Handles-clause
    ''' handler to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Showing the preview prints the assigned PrintDocument through a preview controller. The same
    ''' BeginPrint, PrintPage and EndPrint handlers therefore run for the preview and again for the
    ''' printer. Any counter that PrintPage advances must be reset in BeginPrint, or the real print
    ''' starts where the preview stopped. Each PrintPage call draws one page and sets e.HasMorePages
    ''' to True to ask for another.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' Once Document is set, PrinterSettings returns that document's own PrinterSettings object. A
    ''' printer chosen in this dialog is therefore used by the document's next Print or preview
    ''' without being copied across. ShowDialog returns OK or Cancel, and only OK should be treated
    ''' as a new choice.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' PageSetupDialog.ShowDialog throws ArgumentException unless its Document, PageSettings or
    ''' PrinterSettings has been set first.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    ''' <summary>
    ''' SelectedIndex follows the order of TabPages as added in InitializeComponent, not the order
    ''' of these fields. Code that switches on the index breaks if tabs are reordered, while
    ''' comparing SelectedTab with the tab fields does not. SelectedIndexChanged is raised each time
    ''' the user moves to another tab.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' A TabPage keeps its child controls and their values while another tab is shown. Text typed
    ''' on one tab is still there after switching away and back, and code can read any tab's
    ''' controls whether or not that tab is visible.
    ''' </summary>
    Friend WithEvents tabNumeric As System.Windows.Forms.TabPage
    Friend WithEvents tabSimple As System.Windows.Forms.TabPage
    Friend WithEvents tabAdvanced As System.Windows.Forms.TabPage
    Friend WithEvents tabAlternative As System.Windows.Forms.TabPage
    Friend WithEvents tabComplete As System.Windows.Forms.TabPage
    ''' <summary>
    ''' These Public fields can be read and overwritten by any code holding a reference to this
    ''' form, whereas the Friend controls are visible only inside this assembly.
    ''' </summary>
    Public myLabels As Labels
    ''' <summary>
    ''' A class-typed field is Nothing until something assigns it. Any member access on LabelType
    ''' before then raises NullReferenceException, so code that can run first, such as Load or a
    ''' menu handler, has to check for Nothing.
    ''' </summary>
    Public LabelType As clsLabelDetail
    ''' <summary>
    ''' Like every Integer field, this starts at 0 when the form is constructed. Code reading it
    ''' before any assignment sees 0, which cannot be told apart from a deliberately stored 0. With
    ''' overflow checking on, incrementing past 2147483647 raises OverflowException.
    ''' </summary>
    Public nThisLabel As Integer
    ''' <summary>
    ''' Color is a structure, so until it is assigned this holds Color.Empty, whose ARGB value is 0.
    ''' A brush made from it draws fully transparent rather than black. The same holds for
    ''' FontColour.
    ''' </summary>
    Public LabelColour As System.Drawing.Color
    Public FontColour As System.Drawing.Color
    ''' <summary>
    ''' SetError with an empty string removes the icon from a control. The provider keeps one
    ''' message per control, so a later call replaces the earlier one.
    ''' </summary>
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing while no entry is chosen. Under Option
    ''' Strict On, SelectedItem is an Object and needs CStr or ToString before use as text. The same
    ''' holds for each delimiter and sequence combo box below.
    ''' </summary>
    Friend WithEvents cmbSimpleDelimiter As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' TextBox.Text is never Nothing; an untouched box returns an empty string. A test for "no
    ''' delimiter typed" should therefore compare the length with zero or call String.IsNullOrEmpty.
    ''' </summary>
    Friend WithEvents txtSimpleDelimiter As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Enabled or Visible on a Panel applies to every control inside it. One assignment can
    ''' switch a whole group of inputs on or off, and a child reports Enabled False while its panel
    ''' is disabled, even if its own flag was never changed.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblNumeric1 As System.Windows.Forms.Label
    Friend WithEvents lblNumeric4 As System.Windows.Forms.Label
    Friend WithEvents lblNumeric3 As System.Windows.Forms.Label
    Friend WithEvents lblNumeric2 As System.Windows.Forms.Label
    ''' <summary>
    ''' MainMenu is the older menu class. A form shows it only when it is assigned to the form's
    ''' Menu property, which is separate from the MenuStrip declared further down.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' Text is a String, and Option Strict On forbids assigning it straight to an Integer.
    ''' Integer.TryParse returns False for an empty box, for non-digit text and for values beyond
    ''' the Int32 range. CInt instead throws InvalidCastException for "" or "abc" and
    ''' OverflowException for "99999999999".
    ''' </summary>
    Friend WithEvents txtNumericLast As System.Windows.Forms.TextBox
    Friend WithEvents txtNumericFirst As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtSimpleLast As System.Windows.Forms.TextBox
    Friend WithEvents txtSimpleFirst As System.Windows.Forms.TextBox
    Friend WithEvents txtSimpleLastFixed As System.Windows.Forms.TextBox
    Friend WithEvents txtSimpleFirstFixed As System.Windows.Forms.TextBox
    Friend WithEvents lblSimple4 As System.Windows.Forms.Label
    Friend WithEvents lblSimple3 As System.Windows.Forms.Label
    Friend WithEvents lblSimple2 As System.Windows.Forms.Label
    Friend WithEvents lblSimple1 As System.Windows.Forms.Label
    Friend WithEvents txtAdvancedSecondDelimiter As System.Windows.Forms.TextBox
    Friend WithEvents cmbAdvancedSecondDelimiter As System.Windows.Forms.ComboBox
    Friend WithEvents txtAdvancedFirstDelimiter As System.Windows.Forms.TextBox
    Friend WithEvents txtAdvancedLastNum As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Parsing drops leading zeros: Integer.TryParse("007", n) leaves n = 7. To show the zeros
    ''' again, the number has to be formatted with a width, for example 7.ToString("D3") gives "007"
    ''' and 12.ToString("D3") gives "012".
    ''' </summary>
    Friend WithEvents txtAdvancedFirstNum As System.Windows.Forms.TextBox
    Friend WithEvents cmbAdvancedFirstDelimiter As System.Windows.Forms.ComboBox
    Friend WithEvents txtAdvancedLastFixed As System.Windows.Forms.TextBox
    Friend WithEvents txtAdvancedFirstFixed As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With the default DropDown style the user can type text that is not in Items. That leaves
    ''' SelectedIndex at -1 while Text is not empty, so reading Text and reading SelectedIndex can
    ''' disagree. DropDownList style allows listed entries only.
    ''' </summary>
    Friend WithEvents cmbAdvancedFirstSeq As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAdvancedLastSeq As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms, and Font should be read only
    ''' then. ShowColor is False by default, so the dialog's Color property is not offered to the
    ''' user unless that flag is set first.
    ''' </summary>
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents lblAdvanced4 As System.Windows.Forms.Label
    Friend WithEvents lblAdvanced3 As System.Windows.Forms.Label
    Friend WithEvents lblAdvanced2 As System.Windows.Forms.Label
    Friend WithEvents lblAdvanced1 As System.Windows.Forms.Label
    Friend WithEvents tabFreeText As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Every image added is scaled to ImageSize, which defaults to 16 by 16 pixels. Controls refer
    ''' to the images by index or key, so removing or reordering images changes what those indexes
    ''' show.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadLabelTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveLabelTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PageSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrinterSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetFontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetForegroundColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetBackgroundColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' This button and ToolStripButtonExit are separate objects. One handler can serve both by
    ''' naming each in its Handles clause, and otherwise each needs its own Click handler.
    ''' </summary>
    Friend WithEvents ExitToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PanelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MegabandToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RapidNetSubFloorBoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlphaSnapLowDensityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlphaSnapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlphaSnapHighDensityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlobalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlobalSingleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlobalMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlobalBottomMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlobalBottomPortsMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IDPanelMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanSlideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutletsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiscellaneousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomeNetworksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UnshieldedEcoPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnshieldedC6EcoPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShieldedEcoPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShieldedC6EcoPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RapidNetPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortLabelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SingleLabelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortLabelFourPortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SingleLabelFourPortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShieldedKeystoneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlphaSnapOutletToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MegabandOutletToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Vertical6CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Angled6CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TripleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RapidNetPodToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EasyclipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubFloorBox8PortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubFloorBox12PortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubFloorBox16PortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubFloorBox24PortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LanLock3WayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanLock6WayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InterlockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwinAngledLegrandMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Items are shown in the order of the Items collection. Each ToolStripButton raises its own
    ''' Click, and a button sharing a command with a menu item does nothing unless a handler is
    ''' attached to it as well.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonPrintPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonFont As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonFontColour As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Assigning this strip to the form's MainMenuStrip property gives it Alt-key access and MDI
    ''' menu merging. Submenus live in each item's DropDownItems, and every nested item raises its
    ''' own Click, so each label type entry needs a handler of its own.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintAllLabelTypesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EvenForegroundColourToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CableLabelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WideCableLabelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
#End Region
    ''' <summary>
    ''' Short holds only -32768 to 32767. With Visual Basic's default overflow checking, counting
    ''' past 32767 raises OverflowException. Under Option Strict On, an Integer result must go
    ''' through CShort before it is stored here.
    ''' </summary>
    Public SplashTicks As Short
    ''' <summary>
    ''' Declaring the field creates no splash object; it stays Nothing until assigned. Keeping the
    ''' reference here lets the form's timer or other handlers reach the same instance later to
    ''' update or close it.
    ''' </summary>
    Public SplashScreen As splash
    ''' <summary>
    ''' Both flags start as False and are Private, so only frmMain, including its other Partial
    ''' files, can set them.
    ''' </summary>
    Private bStartUp As Boolean
    Private bLeadingZeros As Boolean
    ''' <summary>
    ''' Every label layout, looked up by the label type's name.
    ''' </summary>
    Private Definitions As clsLabelDefinitions
End Class
