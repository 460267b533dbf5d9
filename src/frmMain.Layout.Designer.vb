Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabNumeric = New System.Windows.Forms.TabPage
        Me.txtPrintedLabelTypes = New System.Windows.Forms.TextBox
        Me.txtNumericLast = New System.Windows.Forms.TextBox
        Me.txtNumericFirst = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblNumeric4 = New System.Windows.Forms.Label
        Me.lblNumeric3 = New System.Windows.Forms.Label
        Me.lblNumeric2 = New System.Windows.Forms.Label
        Me.lblNumeric1 = New System.Windows.Forms.Label
        Me.tabSimple = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblSimple4 = New System.Windows.Forms.Label
        Me.lblSimple3 = New System.Windows.Forms.Label
        Me.lblSimple2 = New System.Windows.Forms.Label
        Me.lblSimple1 = New System.Windows.Forms.Label
        Me.txtSimpleDelimiter = New System.Windows.Forms.TextBox
        Me.txtSimpleLast = New System.Windows.Forms.TextBox
        Me.txtSimpleFirst = New System.Windows.Forms.TextBox
        Me.cmbSimpleDelimiter = New System.Windows.Forms.ComboBox
        Me.txtSimpleLastFixed = New System.Windows.Forms.TextBox
        Me.txtSimpleFirstFixed = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tabAdvanced = New System.Windows.Forms.TabPage
        Me.cmbAdvancedLastSeq = New System.Windows.Forms.ComboBox
        Me.cmbAdvancedFirstSeq = New System.Windows.Forms.ComboBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblAdvanced4 = New System.Windows.Forms.Label
        Me.lblAdvanced3 = New System.Windows.Forms.Label
        Me.lblAdvanced2 = New System.Windows.Forms.Label
        Me.lblAdvanced1 = New System.Windows.Forms.Label
        Me.txtAdvancedSecondDelimiter = New System.Windows.Forms.TextBox
        Me.cmbAdvancedSecondDelimiter = New System.Windows.Forms.ComboBox
        Me.txtAdvancedFirstDelimiter = New System.Windows.Forms.TextBox
        Me.txtAdvancedLastNum = New System.Windows.Forms.TextBox
        Me.txtAdvancedFirstNum = New System.Windows.Forms.TextBox
        Me.cmbAdvancedFirstDelimiter = New System.Windows.Forms.ComboBox
        Me.txtAdvancedLastFixed = New System.Windows.Forms.TextBox
        Me.txtAdvancedFirstFixed = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.tabAlternative = New System.Windows.Forms.TabPage
        Me.cmbAltLastSeq = New System.Windows.Forms.ComboBox
        Me.cmbAltFirstSeq = New System.Windows.Forms.ComboBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblAlt4 = New System.Windows.Forms.Label
        Me.lblAlt3 = New System.Windows.Forms.Label
        Me.lblAlt2 = New System.Windows.Forms.Label
        Me.lblAlt1 = New System.Windows.Forms.Label
        Me.txtAltLastNum = New System.Windows.Forms.TextBox
        Me.txtAltFirstNum = New System.Windows.Forms.TextBox
        Me.txtAltSecondDelim = New System.Windows.Forms.TextBox
        Me.cmbAltSecondDelim = New System.Windows.Forms.ComboBox
        Me.txtAltFirstDelim = New System.Windows.Forms.TextBox
        Me.cmbAltFirstDelim = New System.Windows.Forms.ComboBox
        Me.txtAltLastConst = New System.Windows.Forms.TextBox
        Me.txtAltFirstConst = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.tabComplete = New System.Windows.Forms.TabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.lblComp4 = New System.Windows.Forms.Label
        Me.lblComp3 = New System.Windows.Forms.Label
        Me.lblComp2 = New System.Windows.Forms.Label
        Me.lblComp1 = New System.Windows.Forms.Label
        Me.txtCompLastNum4 = New System.Windows.Forms.TextBox
        Me.txtCompFirstNum4 = New System.Windows.Forms.TextBox
        Me.txtCompDelim3 = New System.Windows.Forms.TextBox
        Me.cmbCompDelim3 = New System.Windows.Forms.ComboBox
        Me.txtCompLastNum3 = New System.Windows.Forms.TextBox
        Me.txtCompFirstNum3 = New System.Windows.Forms.TextBox
        Me.txtCompDelim2 = New System.Windows.Forms.TextBox
        Me.cmbCompDelim2 = New System.Windows.Forms.ComboBox
        Me.txtCompDelim1 = New System.Windows.Forms.TextBox
        Me.txtCompLastNum2 = New System.Windows.Forms.TextBox
        Me.txtCompFirstNum2 = New System.Windows.Forms.TextBox
        Me.cmbCompDelim1 = New System.Windows.Forms.ComboBox
        Me.txtCompLastNum1 = New System.Windows.Forms.TextBox
        Me.txtCompFirstNum1 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.tabFreeText = New System.Windows.Forms.TabPage
        Me.btnMoveLabelDown = New System.Windows.Forms.Button
        Me.btnMoveLabelUp = New System.Windows.Forms.Button
        Me.btnSaveLabels = New System.Windows.Forms.Button
        Me.btnImportLabels = New System.Windows.Forms.Button
        Me.btnClearLabel = New System.Windows.Forms.Button
        Me.btnDeleteLabel = New System.Windows.Forms.Button
        Me.btnAddLabel = New System.Windows.Forms.Button
        Me.lstLabels = New System.Windows.Forms.ListBox
        Me.txtLabelText = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tmrSplash = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrinterSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.RapidNetSubFloorBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FreeTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetFontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetForegroundColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetBackgroundColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LabelStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PanelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MegabandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.GlobalMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GlobalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GlobalSingleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GlobalBottomPortsMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GlobalBottomMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.AlphaSnapLowDensityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlphaSnapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlphaSnapHighDensityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.RapidNetPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PortLabelFourPortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SingleLabelFourPortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator
        Me.PortLabelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SingleLabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator
        Me.PortLabelsTwelveWayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.UnshieldedEcoPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnshieldedC6EcoPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShieldedEcoPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShieldedC6EcoPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.ShieldedKeystoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.LanSlideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IDPanelMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlphaSnapOutletToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OutletsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TripleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EasyclipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MegabandOutletToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.Vertical6CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Angled6CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.TwinAngledLegrandMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.RapidNetPodToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MiscellaneousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SubFloorBox8PortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SubFloorBox12PortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SubFloorBox16PortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SubFloorBox24PortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.LanLock3WayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LanLock6WayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InterlockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HomeNetworksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SwingFrameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SwingFrameSingleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.FontToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.BackgroundColourToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ForegroundColourToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.LoadLabelTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveLabelTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintPreviewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintAllLabelTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintLeadingZerosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LabelTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FibrePanelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PortSTIIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PortSCSimplexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PortLCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PortMTRJToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CableLabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WideCableLabelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NarrowCableLabel127mmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpForAlphaLabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpIndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.FontFamilyToolStripComboBox = New System.Windows.Forms.ToolStripComboBox
        Me.FontSizeToolStripComboBox = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonBold = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonItalic = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonUnderline = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.EvenForegroundColourToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonOpen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonPrintPreview = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonFont = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonFontColour = New System.Windows.Forms.ToolStripButton
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.lstComplete = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.pictboxProduct = New System.Windows.Forms.PictureBox
        Me.lblTotalLabels = New System.Windows.Forms.Label
        Me.lblTotalPages = New System.Windows.Forms.Label
        Me.imglstProducts = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.tabNumeric.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tabSimple.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tabAdvanced.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tabAlternative.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.tabComplete.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.tabFreeText.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.pictboxProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabNumeric)
        Me.TabControl1.Controls.Add(Me.tabSimple)
        Me.TabControl1.Controls.Add(Me.tabAdvanced)
        Me.TabControl1.Controls.Add(Me.tabAlternative)
        Me.TabControl1.Controls.Add(Me.tabComplete)
        Me.TabControl1.Controls.Add(Me.tabFreeText)
        Me.TabControl1.Location = New System.Drawing.Point(6, 61)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(583, 236)
        Me.TabControl1.TabIndex = 11
        '
        'tabNumeric
        '
        Me.tabNumeric.Controls.Add(Me.txtPrintedLabelTypes)
        Me.tabNumeric.Controls.Add(Me.txtNumericLast)
        Me.tabNumeric.Controls.Add(Me.txtNumericFirst)
        Me.tabNumeric.Controls.Add(Me.Label4)
        Me.tabNumeric.Controls.Add(Me.Label3)
        Me.tabNumeric.Controls.Add(Me.Panel1)
        Me.HelpProvider1.SetHelpKeyword(Me.tabNumeric, "html\hs30.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.tabNumeric, System.Windows.Forms.HelpNavigator.Topic)
        Me.tabNumeric.Location = New System.Drawing.Point(4, 22)
        Me.tabNumeric.Name = "tabNumeric"
        Me.HelpProvider1.SetShowHelp(Me.tabNumeric, True)
        Me.tabNumeric.Size = New System.Drawing.Size(575, 210)
        Me.tabNumeric.TabIndex = 0
        Me.tabNumeric.Text = "Numeric Only"
        Me.tabNumeric.ToolTipText = "1,2,3,4,..."
        '
        'txtPrintedLabelTypes
        '
        Me.txtPrintedLabelTypes.Location = New System.Drawing.Point(350, 13)
        Me.txtPrintedLabelTypes.Multiline = True
        Me.txtPrintedLabelTypes.Name = "txtPrintedLabelTypes"
        Me.txtPrintedLabelTypes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPrintedLabelTypes.Size = New System.Drawing.Size(198, 87)
        Me.txtPrintedLabelTypes.TabIndex = 15
        Me.txtPrintedLabelTypes.Visible = False
        '
        'txtNumericLast
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtNumericLast, "html\hs30.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtNumericLast, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtNumericLast.Location = New System.Drawing.Point(148, 80)
        Me.txtNumericLast.Name = "txtNumericLast"
        Me.HelpProvider1.SetShowHelp(Me.txtNumericLast, True)
        Me.txtNumericLast.Size = New System.Drawing.Size(60, 20)
        Me.txtNumericLast.TabIndex = 1
        Me.txtNumericLast.Text = "24"
        '
        'txtNumericFirst
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtNumericFirst, "html\hs30.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtNumericFirst, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me.txtNumericFirst, "")
        Me.txtNumericFirst.Location = New System.Drawing.Point(148, 44)
        Me.txtNumericFirst.Name = "txtNumericFirst"
        Me.HelpProvider1.SetShowHelp(Me.txtNumericFirst, True)
        Me.txtNumericFirst.Size = New System.Drawing.Size(60, 20)
        Me.txtNumericFirst.TabIndex = 0
        Me.txtNumericFirst.Text = "1"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(36, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Last Label Number"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(36, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "First Label Number"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblNumeric4)
        Me.Panel1.Controls.Add(Me.lblNumeric3)
        Me.Panel1.Controls.Add(Me.lblNumeric2)
        Me.Panel1.Controls.Add(Me.lblNumeric1)
        Me.Panel1.Location = New System.Drawing.Point(96, 124)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(368, 52)
        Me.Panel1.TabIndex = 8
        '
        'lblNumeric4
        '
        Me.lblNumeric4.BackColor = System.Drawing.Color.White
        Me.lblNumeric4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeric4.Location = New System.Drawing.Point(276, 12)
        Me.lblNumeric4.Name = "lblNumeric4"
        Me.lblNumeric4.Size = New System.Drawing.Size(84, 28)
        Me.lblNumeric4.TabIndex = 11
        Me.lblNumeric4.Text = "4"
        Me.lblNumeric4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNumeric3
        '
        Me.lblNumeric3.BackColor = System.Drawing.Color.White
        Me.lblNumeric3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeric3.Location = New System.Drawing.Point(188, 12)
        Me.lblNumeric3.Name = "lblNumeric3"
        Me.lblNumeric3.Size = New System.Drawing.Size(84, 28)
        Me.lblNumeric3.TabIndex = 10
        Me.lblNumeric3.Text = "3"
        Me.lblNumeric3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNumeric2
        '
        Me.lblNumeric2.BackColor = System.Drawing.Color.White
        Me.lblNumeric2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeric2.Location = New System.Drawing.Point(100, 12)
        Me.lblNumeric2.Name = "lblNumeric2"
        Me.lblNumeric2.Size = New System.Drawing.Size(84, 28)
        Me.lblNumeric2.TabIndex = 9
        Me.lblNumeric2.Text = "2"
        Me.lblNumeric2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNumeric1
        '
        Me.lblNumeric1.BackColor = System.Drawing.Color.White
        Me.lblNumeric1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeric1.Location = New System.Drawing.Point(12, 12)
        Me.lblNumeric1.Name = "lblNumeric1"
        Me.lblNumeric1.Size = New System.Drawing.Size(84, 28)
        Me.lblNumeric1.TabIndex = 8
        Me.lblNumeric1.Text = "1"
        Me.lblNumeric1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabSimple
        '
        Me.tabSimple.Controls.Add(Me.Panel2)
        Me.tabSimple.Controls.Add(Me.txtSimpleDelimiter)
        Me.tabSimple.Controls.Add(Me.txtSimpleLast)
        Me.tabSimple.Controls.Add(Me.txtSimpleFirst)
        Me.tabSimple.Controls.Add(Me.cmbSimpleDelimiter)
        Me.tabSimple.Controls.Add(Me.txtSimpleLastFixed)
        Me.tabSimple.Controls.Add(Me.txtSimpleFirstFixed)
        Me.tabSimple.Controls.Add(Me.Label6)
        Me.tabSimple.Controls.Add(Me.Label5)
        Me.HelpProvider1.SetHelpKeyword(Me.tabSimple, "html\hs40.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.tabSimple, System.Windows.Forms.HelpNavigator.Topic)
        Me.tabSimple.Location = New System.Drawing.Point(4, 22)
        Me.tabSimple.Name = "tabSimple"
        Me.HelpProvider1.SetShowHelp(Me.tabSimple, True)
        Me.tabSimple.Size = New System.Drawing.Size(575, 210)
        Me.tabSimple.TabIndex = 1
        Me.tabSimple.Text = "Simple"
        Me.tabSimple.ToolTipText = "A1,A2,A3,A4,..."
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblSimple4)
        Me.Panel2.Controls.Add(Me.lblSimple3)
        Me.Panel2.Controls.Add(Me.lblSimple2)
        Me.Panel2.Controls.Add(Me.lblSimple1)
        Me.Panel2.Location = New System.Drawing.Point(96, 124)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(368, 52)
        Me.Panel2.TabIndex = 9
        '
        'lblSimple4
        '
        Me.lblSimple4.BackColor = System.Drawing.Color.White
        Me.lblSimple4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimple4.Location = New System.Drawing.Point(276, 12)
        Me.lblSimple4.Name = "lblSimple4"
        Me.lblSimple4.Size = New System.Drawing.Size(84, 28)
        Me.lblSimple4.TabIndex = 11
        Me.lblSimple4.Text = "4"
        Me.lblSimple4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSimple3
        '
        Me.lblSimple3.BackColor = System.Drawing.Color.White
        Me.lblSimple3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimple3.Location = New System.Drawing.Point(188, 12)
        Me.lblSimple3.Name = "lblSimple3"
        Me.lblSimple3.Size = New System.Drawing.Size(84, 28)
        Me.lblSimple3.TabIndex = 10
        Me.lblSimple3.Text = "3"
        Me.lblSimple3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSimple2
        '
        Me.lblSimple2.BackColor = System.Drawing.Color.White
        Me.lblSimple2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimple2.Location = New System.Drawing.Point(100, 12)
        Me.lblSimple2.Name = "lblSimple2"
        Me.lblSimple2.Size = New System.Drawing.Size(84, 28)
        Me.lblSimple2.TabIndex = 9
        Me.lblSimple2.Text = "2"
        Me.lblSimple2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSimple1
        '
        Me.lblSimple1.BackColor = System.Drawing.Color.White
        Me.lblSimple1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimple1.Location = New System.Drawing.Point(12, 12)
        Me.lblSimple1.Name = "lblSimple1"
        Me.lblSimple1.Size = New System.Drawing.Size(84, 28)
        Me.lblSimple1.TabIndex = 8
        Me.lblSimple1.Text = "1"
        Me.lblSimple1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSimpleDelimiter
        '
        Me.txtSimpleDelimiter.Location = New System.Drawing.Point(212, 80)
        Me.txtSimpleDelimiter.Name = "txtSimpleDelimiter"
        Me.txtSimpleDelimiter.ReadOnly = True
        Me.txtSimpleDelimiter.Size = New System.Drawing.Size(36, 20)
        Me.txtSimpleDelimiter.TabIndex = 3
        '
        'txtSimpleLast
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtSimpleLast, "html\hs40.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtSimpleLast, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtSimpleLast.Location = New System.Drawing.Point(252, 80)
        Me.txtSimpleLast.Name = "txtSimpleLast"
        Me.HelpProvider1.SetShowHelp(Me.txtSimpleLast, True)
        Me.txtSimpleLast.Size = New System.Drawing.Size(60, 20)
        Me.txtSimpleLast.TabIndex = 4
        Me.txtSimpleLast.Text = "24"
        '
        'txtSimpleFirst
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtSimpleFirst, "html\hs40.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtSimpleFirst, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtSimpleFirst.Location = New System.Drawing.Point(252, 44)
        Me.txtSimpleFirst.Name = "txtSimpleFirst"
        Me.HelpProvider1.SetShowHelp(Me.txtSimpleFirst, True)
        Me.txtSimpleFirst.Size = New System.Drawing.Size(60, 20)
        Me.txtSimpleFirst.TabIndex = 2
        Me.txtSimpleFirst.Text = "1"
        '
        'cmbSimpleDelimiter
        '
        Me.cmbSimpleDelimiter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HelpProvider1.SetHelpKeyword(Me.cmbSimpleDelimiter, "html\hs40.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.cmbSimpleDelimiter, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbSimpleDelimiter.Location = New System.Drawing.Point(212, 44)
        Me.cmbSimpleDelimiter.Name = "cmbSimpleDelimiter"
        Me.HelpProvider1.SetShowHelp(Me.cmbSimpleDelimiter, True)
        Me.cmbSimpleDelimiter.Size = New System.Drawing.Size(36, 21)
        Me.cmbSimpleDelimiter.TabIndex = 1
        '
        'txtSimpleLastFixed
        '
        Me.txtSimpleLastFixed.Location = New System.Drawing.Point(148, 80)
        Me.txtSimpleLastFixed.Name = "txtSimpleLastFixed"
        Me.txtSimpleLastFixed.ReadOnly = True
        Me.txtSimpleLastFixed.Size = New System.Drawing.Size(60, 20)
        Me.txtSimpleLastFixed.TabIndex = 3
        '
        'txtSimpleFirstFixed
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtSimpleFirstFixed, "html\hs40.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtSimpleFirstFixed, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtSimpleFirstFixed.Location = New System.Drawing.Point(148, 44)
        Me.txtSimpleFirstFixed.Name = "txtSimpleFirstFixed"
        Me.HelpProvider1.SetShowHelp(Me.txtSimpleFirstFixed, True)
        Me.txtSimpleFirstFixed.Size = New System.Drawing.Size(60, 20)
        Me.txtSimpleFirstFixed.TabIndex = 0
        Me.txtSimpleFirstFixed.Text = "HT"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(36, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 16)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Last Label Number"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(36, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "First Label Number"
        '
        'tabAdvanced
        '
        Me.tabAdvanced.Controls.Add(Me.cmbAdvancedLastSeq)
        Me.tabAdvanced.Controls.Add(Me.cmbAdvancedFirstSeq)
        Me.tabAdvanced.Controls.Add(Me.Panel3)
        Me.tabAdvanced.Controls.Add(Me.txtAdvancedSecondDelimiter)
        Me.tabAdvanced.Controls.Add(Me.cmbAdvancedSecondDelimiter)
        Me.tabAdvanced.Controls.Add(Me.txtAdvancedFirstDelimiter)
        Me.tabAdvanced.Controls.Add(Me.txtAdvancedLastNum)
        Me.tabAdvanced.Controls.Add(Me.txtAdvancedFirstNum)
        Me.tabAdvanced.Controls.Add(Me.cmbAdvancedFirstDelimiter)
        Me.tabAdvanced.Controls.Add(Me.txtAdvancedLastFixed)
        Me.tabAdvanced.Controls.Add(Me.txtAdvancedFirstFixed)
        Me.tabAdvanced.Controls.Add(Me.Label7)
        Me.tabAdvanced.Controls.Add(Me.Label8)
        Me.HelpProvider1.SetHelpKeyword(Me.tabAdvanced, "html\hs50.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.tabAdvanced, System.Windows.Forms.HelpNavigator.Topic)
        Me.tabAdvanced.Location = New System.Drawing.Point(4, 22)
        Me.tabAdvanced.Name = "tabAdvanced"
        Me.HelpProvider1.SetShowHelp(Me.tabAdvanced, True)
        Me.tabAdvanced.Size = New System.Drawing.Size(575, 210)
        Me.tabAdvanced.TabIndex = 2
        Me.tabAdvanced.Text = "Advanced"
        Me.tabAdvanced.ToolTipText = "A/A/1,A/A/2,A/B/1,A/B/2,..."
        '
        'cmbAdvancedLastSeq
        '
        Me.cmbAdvancedLastSeq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HelpProvider1.SetHelpKeyword(Me.cmbAdvancedLastSeq, "html\hs50.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.cmbAdvancedLastSeq, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbAdvancedLastSeq.Location = New System.Drawing.Point(356, 80)
        Me.cmbAdvancedLastSeq.Name = "cmbAdvancedLastSeq"
        Me.HelpProvider1.SetShowHelp(Me.cmbAdvancedLastSeq, True)
        Me.cmbAdvancedLastSeq.Size = New System.Drawing.Size(60, 21)
        Me.cmbAdvancedLastSeq.TabIndex = 6
        '
        'cmbAdvancedFirstSeq
        '
        Me.cmbAdvancedFirstSeq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HelpProvider1.SetHelpKeyword(Me.cmbAdvancedFirstSeq, "html\hs50.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.cmbAdvancedFirstSeq, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbAdvancedFirstSeq.Location = New System.Drawing.Point(356, 44)
        Me.cmbAdvancedFirstSeq.Name = "cmbAdvancedFirstSeq"
        Me.HelpProvider1.SetShowHelp(Me.cmbAdvancedFirstSeq, True)
        Me.cmbAdvancedFirstSeq.Size = New System.Drawing.Size(60, 21)
        Me.cmbAdvancedFirstSeq.TabIndex = 4
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblAdvanced4)
        Me.Panel3.Controls.Add(Me.lblAdvanced3)
        Me.Panel3.Controls.Add(Me.lblAdvanced2)
        Me.Panel3.Controls.Add(Me.lblAdvanced1)
        Me.Panel3.Location = New System.Drawing.Point(96, 124)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(368, 52)
        Me.Panel3.TabIndex = 21
        '
        'lblAdvanced4
        '
        Me.lblAdvanced4.BackColor = System.Drawing.Color.White
        Me.lblAdvanced4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdvanced4.Location = New System.Drawing.Point(276, 12)
        Me.lblAdvanced4.Name = "lblAdvanced4"
        Me.lblAdvanced4.Size = New System.Drawing.Size(84, 28)
        Me.lblAdvanced4.TabIndex = 11
        Me.lblAdvanced4.Text = "4"
        Me.lblAdvanced4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdvanced3
        '
        Me.lblAdvanced3.BackColor = System.Drawing.Color.White
        Me.lblAdvanced3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdvanced3.Location = New System.Drawing.Point(188, 12)
        Me.lblAdvanced3.Name = "lblAdvanced3"
        Me.lblAdvanced3.Size = New System.Drawing.Size(84, 28)
        Me.lblAdvanced3.TabIndex = 10
        Me.lblAdvanced3.Text = "3"
        Me.lblAdvanced3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdvanced2
        '
        Me.lblAdvanced2.BackColor = System.Drawing.Color.White
        Me.lblAdvanced2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdvanced2.Location = New System.Drawing.Point(100, 12)
        Me.lblAdvanced2.Name = "lblAdvanced2"
        Me.lblAdvanced2.Size = New System.Drawing.Size(84, 28)
        Me.lblAdvanced2.TabIndex = 9
        Me.lblAdvanced2.Text = "2"
        Me.lblAdvanced2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdvanced1
        '
        Me.lblAdvanced1.BackColor = System.Drawing.Color.White
        Me.lblAdvanced1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdvanced1.Location = New System.Drawing.Point(12, 12)
        Me.lblAdvanced1.Name = "lblAdvanced1"
        Me.lblAdvanced1.Size = New System.Drawing.Size(84, 28)
        Me.lblAdvanced1.TabIndex = 8
        Me.lblAdvanced1.Text = "1"
        Me.lblAdvanced1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAdvancedSecondDelimiter
        '
        Me.txtAdvancedSecondDelimiter.Location = New System.Drawing.Point(316, 80)
        Me.txtAdvancedSecondDelimiter.Name = "txtAdvancedSecondDelimiter"
        Me.txtAdvancedSecondDelimiter.ReadOnly = True
        Me.txtAdvancedSecondDelimiter.Size = New System.Drawing.Size(36, 20)
        Me.txtAdvancedSecondDelimiter.TabIndex = 18
        '
        'cmbAdvancedSecondDelimiter
        '
        Me.cmbAdvancedSecondDelimiter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HelpProvider1.SetHelpKeyword(Me.cmbAdvancedSecondDelimiter, "html\hs50.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.cmbAdvancedSecondDelimiter, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbAdvancedSecondDelimiter.Location = New System.Drawing.Point(316, 44)
        Me.cmbAdvancedSecondDelimiter.Name = "cmbAdvancedSecondDelimiter"
        Me.HelpProvider1.SetShowHelp(Me.cmbAdvancedSecondDelimiter, True)
        Me.cmbAdvancedSecondDelimiter.Size = New System.Drawing.Size(36, 21)
        Me.cmbAdvancedSecondDelimiter.TabIndex = 3
        '
        'txtAdvancedFirstDelimiter
        '
        Me.txtAdvancedFirstDelimiter.Location = New System.Drawing.Point(212, 80)
        Me.txtAdvancedFirstDelimiter.Name = "txtAdvancedFirstDelimiter"
        Me.txtAdvancedFirstDelimiter.ReadOnly = True
        Me.txtAdvancedFirstDelimiter.Size = New System.Drawing.Size(36, 20)
        Me.txtAdvancedFirstDelimiter.TabIndex = 16
        '
        'txtAdvancedLastNum
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtAdvancedLastNum, "html\hs50.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtAdvancedLastNum, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtAdvancedLastNum.Location = New System.Drawing.Point(252, 80)
        Me.txtAdvancedLastNum.Name = "txtAdvancedLastNum"
        Me.HelpProvider1.SetShowHelp(Me.txtAdvancedLastNum, True)
        Me.txtAdvancedLastNum.Size = New System.Drawing.Size(60, 20)
        Me.txtAdvancedLastNum.TabIndex = 5
        Me.txtAdvancedLastNum.Text = "12"
        '
        'txtAdvancedFirstNum
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtAdvancedFirstNum, "html\hs50.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtAdvancedFirstNum, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtAdvancedFirstNum.Location = New System.Drawing.Point(252, 44)
        Me.txtAdvancedFirstNum.Name = "txtAdvancedFirstNum"
        Me.HelpProvider1.SetShowHelp(Me.txtAdvancedFirstNum, True)
        Me.txtAdvancedFirstNum.Size = New System.Drawing.Size(60, 20)
        Me.txtAdvancedFirstNum.TabIndex = 2
        Me.txtAdvancedFirstNum.Text = "1"
        '
        'cmbAdvancedFirstDelimiter
        '
        Me.cmbAdvancedFirstDelimiter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HelpProvider1.SetHelpKeyword(Me.cmbAdvancedFirstDelimiter, "html\hs50.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.cmbAdvancedFirstDelimiter, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbAdvancedFirstDelimiter.Location = New System.Drawing.Point(212, 44)
        Me.cmbAdvancedFirstDelimiter.Name = "cmbAdvancedFirstDelimiter"
        Me.HelpProvider1.SetShowHelp(Me.cmbAdvancedFirstDelimiter, True)
        Me.cmbAdvancedFirstDelimiter.Size = New System.Drawing.Size(36, 21)
        Me.cmbAdvancedFirstDelimiter.TabIndex = 1
        '
        'txtAdvancedLastFixed
        '
        Me.txtAdvancedLastFixed.Location = New System.Drawing.Point(148, 80)
        Me.txtAdvancedLastFixed.Name = "txtAdvancedLastFixed"
        Me.txtAdvancedLastFixed.ReadOnly = True
        Me.txtAdvancedLastFixed.Size = New System.Drawing.Size(60, 20)
        Me.txtAdvancedLastFixed.TabIndex = 12
        '
        'txtAdvancedFirstFixed
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtAdvancedFirstFixed, "html\hs50.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtAdvancedFirstFixed, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtAdvancedFirstFixed.Location = New System.Drawing.Point(148, 44)
        Me.txtAdvancedFirstFixed.Name = "txtAdvancedFirstFixed"
        Me.HelpProvider1.SetShowHelp(Me.txtAdvancedFirstFixed, True)
        Me.txtAdvancedFirstFixed.Size = New System.Drawing.Size(60, 20)
        Me.txtAdvancedFirstFixed.TabIndex = 0
        Me.txtAdvancedFirstFixed.Text = "HT"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(36, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Last Label Number"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(36, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "First Label Number"
        '
        'tabAlternative
        '
        Me.tabAlternative.Controls.Add(Me.cmbAltLastSeq)
        Me.tabAlternative.Controls.Add(Me.cmbAltFirstSeq)
        Me.tabAlternative.Controls.Add(Me.Panel4)
        Me.tabAlternative.Controls.Add(Me.txtAltLastNum)
        Me.tabAlternative.Controls.Add(Me.txtAltFirstNum)
        Me.tabAlternative.Controls.Add(Me.txtAltSecondDelim)
        Me.tabAlternative.Controls.Add(Me.cmbAltSecondDelim)
        Me.tabAlternative.Controls.Add(Me.txtAltFirstDelim)
        Me.tabAlternative.Controls.Add(Me.cmbAltFirstDelim)
        Me.tabAlternative.Controls.Add(Me.txtAltLastConst)
        Me.tabAlternative.Controls.Add(Me.txtAltFirstConst)
        Me.tabAlternative.Controls.Add(Me.Label9)
        Me.tabAlternative.Controls.Add(Me.Label10)
        Me.HelpProvider1.SetHelpKeyword(Me.tabAlternative, "html\hs60.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.tabAlternative, System.Windows.Forms.HelpNavigator.Topic)
        Me.tabAlternative.Location = New System.Drawing.Point(4, 22)
        Me.tabAlternative.Name = "tabAlternative"
        Me.HelpProvider1.SetShowHelp(Me.tabAlternative, True)
        Me.tabAlternative.Size = New System.Drawing.Size(575, 210)
        Me.tabAlternative.TabIndex = 3
        Me.tabAlternative.Text = "Alternative"
        Me.tabAlternative.ToolTipText = "A/1/A,A/2/A,A/1/B,A/2/B,..."
        '
        'cmbAltLastSeq
        '
        Me.cmbAltLastSeq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HelpProvider1.SetHelpKeyword(Me.cmbAltLastSeq, "html\hs60.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.cmbAltLastSeq, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbAltLastSeq.Location = New System.Drawing.Point(252, 80)
        Me.cmbAltLastSeq.Name = "cmbAltLastSeq"
        Me.HelpProvider1.SetShowHelp(Me.cmbAltLastSeq, True)
        Me.cmbAltLastSeq.Size = New System.Drawing.Size(60, 21)
        Me.cmbAltLastSeq.TabIndex = 5
        '
        'cmbAltFirstSeq
        '
        Me.cmbAltFirstSeq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HelpProvider1.SetHelpKeyword(Me.cmbAltFirstSeq, "html\hs60.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.cmbAltFirstSeq, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbAltFirstSeq.Location = New System.Drawing.Point(252, 44)
        Me.cmbAltFirstSeq.Name = "cmbAltFirstSeq"
        Me.HelpProvider1.SetShowHelp(Me.cmbAltFirstSeq, True)
        Me.cmbAltFirstSeq.Size = New System.Drawing.Size(60, 21)
        Me.cmbAltFirstSeq.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblAlt4)
        Me.Panel4.Controls.Add(Me.lblAlt3)
        Me.Panel4.Controls.Add(Me.lblAlt2)
        Me.Panel4.Controls.Add(Me.lblAlt1)
        Me.Panel4.Location = New System.Drawing.Point(96, 124)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(368, 52)
        Me.Panel4.TabIndex = 33
        '
        'lblAlt4
        '
        Me.lblAlt4.BackColor = System.Drawing.Color.White
        Me.lblAlt4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlt4.Location = New System.Drawing.Point(276, 12)
        Me.lblAlt4.Name = "lblAlt4"
        Me.lblAlt4.Size = New System.Drawing.Size(84, 28)
        Me.lblAlt4.TabIndex = 11
        Me.lblAlt4.Text = "4"
        Me.lblAlt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlt3
        '
        Me.lblAlt3.BackColor = System.Drawing.Color.White
        Me.lblAlt3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlt3.Location = New System.Drawing.Point(188, 12)
        Me.lblAlt3.Name = "lblAlt3"
        Me.lblAlt3.Size = New System.Drawing.Size(84, 28)
        Me.lblAlt3.TabIndex = 10
        Me.lblAlt3.Text = "3"
        Me.lblAlt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlt2
        '
        Me.lblAlt2.BackColor = System.Drawing.Color.White
        Me.lblAlt2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlt2.Location = New System.Drawing.Point(100, 12)
        Me.lblAlt2.Name = "lblAlt2"
        Me.lblAlt2.Size = New System.Drawing.Size(84, 28)
        Me.lblAlt2.TabIndex = 9
        Me.lblAlt2.Text = "2"
        Me.lblAlt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlt1
        '
        Me.lblAlt1.BackColor = System.Drawing.Color.White
        Me.lblAlt1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlt1.Location = New System.Drawing.Point(12, 12)
        Me.lblAlt1.Name = "lblAlt1"
        Me.lblAlt1.Size = New System.Drawing.Size(84, 28)
        Me.lblAlt1.TabIndex = 8
        Me.lblAlt1.Text = "1"
        Me.lblAlt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAltLastNum
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtAltLastNum, "html\hs60.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtAltLastNum, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtAltLastNum.Location = New System.Drawing.Point(356, 80)
        Me.txtAltLastNum.Name = "txtAltLastNum"
        Me.HelpProvider1.SetShowHelp(Me.txtAltLastNum, True)
        Me.txtAltLastNum.Size = New System.Drawing.Size(60, 20)
        Me.txtAltLastNum.TabIndex = 6
        Me.txtAltLastNum.Text = "2"
        '
        'txtAltFirstNum
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtAltFirstNum, "html\hs60.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtAltFirstNum, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtAltFirstNum.Location = New System.Drawing.Point(356, 44)
        Me.txtAltFirstNum.Name = "txtAltFirstNum"
        Me.HelpProvider1.SetShowHelp(Me.txtAltFirstNum, True)
        Me.txtAltFirstNum.Size = New System.Drawing.Size(60, 20)
        Me.txtAltFirstNum.TabIndex = 4
        Me.txtAltFirstNum.Text = "1"
        '
        'txtAltSecondDelim
        '
        Me.txtAltSecondDelim.Location = New System.Drawing.Point(316, 80)
        Me.txtAltSecondDelim.Name = "txtAltSecondDelim"
        Me.txtAltSecondDelim.ReadOnly = True
        Me.txtAltSecondDelim.Size = New System.Drawing.Size(36, 20)
        Me.txtAltSecondDelim.TabIndex = 30
        '
        'cmbAltSecondDelim
        '
        Me.cmbAltSecondDelim.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HelpProvider1.SetHelpKeyword(Me.cmbAltSecondDelim, "html\hs60.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.cmbAltSecondDelim, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbAltSecondDelim.Location = New System.Drawing.Point(316, 44)
        Me.cmbAltSecondDelim.Name = "cmbAltSecondDelim"
        Me.HelpProvider1.SetShowHelp(Me.cmbAltSecondDelim, True)
        Me.cmbAltSecondDelim.Size = New System.Drawing.Size(36, 21)
        Me.cmbAltSecondDelim.TabIndex = 3
        '
        'txtAltFirstDelim
        '
        Me.txtAltFirstDelim.Location = New System.Drawing.Point(212, 80)
        Me.txtAltFirstDelim.Name = "txtAltFirstDelim"
        Me.txtAltFirstDelim.ReadOnly = True
        Me.txtAltFirstDelim.Size = New System.Drawing.Size(36, 20)
        Me.txtAltFirstDelim.TabIndex = 28
        '
        'cmbAltFirstDelim
        '
        Me.cmbAltFirstDelim.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HelpProvider1.SetHelpKeyword(Me.cmbAltFirstDelim, "html\hs60.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.cmbAltFirstDelim, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbAltFirstDelim.Location = New System.Drawing.Point(212, 44)
        Me.cmbAltFirstDelim.Name = "cmbAltFirstDelim"
        Me.HelpProvider1.SetShowHelp(Me.cmbAltFirstDelim, True)
        Me.cmbAltFirstDelim.Size = New System.Drawing.Size(36, 21)
        Me.cmbAltFirstDelim.TabIndex = 1
        '
        'txtAltLastConst
        '
        Me.txtAltLastConst.Location = New System.Drawing.Point(148, 80)
        Me.txtAltLastConst.Name = "txtAltLastConst"
        Me.txtAltLastConst.ReadOnly = True
        Me.txtAltLastConst.Size = New System.Drawing.Size(60, 20)
        Me.txtAltLastConst.TabIndex = 24
        '
        'txtAltFirstConst
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtAltFirstConst, "html\hs60.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtAltFirstConst, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtAltFirstConst.Location = New System.Drawing.Point(148, 44)
        Me.txtAltFirstConst.Name = "txtAltFirstConst"
        Me.HelpProvider1.SetShowHelp(Me.txtAltFirstConst, True)
        Me.txtAltFirstConst.Size = New System.Drawing.Size(60, 20)
        Me.txtAltFirstConst.TabIndex = 0
        Me.txtAltFirstConst.Text = "HT"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(36, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Last Label Number"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(36, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 16)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "First Label Number"
        '
        'tabComplete
        '
        Me.tabComplete.Controls.Add(Me.Panel5)
        Me.tabComplete.Controls.Add(Me.txtCompLastNum4)
        Me.tabComplete.Controls.Add(Me.txtCompFirstNum4)
        Me.tabComplete.Controls.Add(Me.txtCompDelim3)
        Me.tabComplete.Controls.Add(Me.cmbCompDelim3)
        Me.tabComplete.Controls.Add(Me.txtCompLastNum3)
        Me.tabComplete.Controls.Add(Me.txtCompFirstNum3)
        Me.tabComplete.Controls.Add(Me.txtCompDelim2)
        Me.tabComplete.Controls.Add(Me.cmbCompDelim2)
        Me.tabComplete.Controls.Add(Me.txtCompDelim1)
        Me.tabComplete.Controls.Add(Me.txtCompLastNum2)
        Me.tabComplete.Controls.Add(Me.txtCompFirstNum2)
        Me.tabComplete.Controls.Add(Me.cmbCompDelim1)
        Me.tabComplete.Controls.Add(Me.txtCompLastNum1)
        Me.tabComplete.Controls.Add(Me.txtCompFirstNum1)
        Me.tabComplete.Controls.Add(Me.Label11)
        Me.tabComplete.Controls.Add(Me.Label12)
        Me.HelpProvider1.SetHelpKeyword(Me.tabComplete, "html\hs70.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.tabComplete, System.Windows.Forms.HelpNavigator.Topic)
        Me.tabComplete.Location = New System.Drawing.Point(4, 22)
        Me.tabComplete.Name = "tabComplete"
        Me.HelpProvider1.SetShowHelp(Me.tabComplete, True)
        Me.tabComplete.Size = New System.Drawing.Size(575, 210)
        Me.tabComplete.TabIndex = 4
        Me.tabComplete.Text = "Complete"
        Me.tabComplete.ToolTipText = "1/1/1/1,1/2/1/1,1/3/1/1,1/4/1/1,..."
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lblComp4)
        Me.Panel5.Controls.Add(Me.lblComp3)
        Me.Panel5.Controls.Add(Me.lblComp2)
        Me.Panel5.Controls.Add(Me.lblComp1)
        Me.Panel5.Location = New System.Drawing.Point(96, 124)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(368, 52)
        Me.Panel5.TabIndex = 49
        '
        'lblComp4
        '
        Me.lblComp4.BackColor = System.Drawing.Color.White
        Me.lblComp4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComp4.Location = New System.Drawing.Point(276, 12)
        Me.lblComp4.Name = "lblComp4"
        Me.lblComp4.Size = New System.Drawing.Size(84, 28)
        Me.lblComp4.TabIndex = 11
        Me.lblComp4.Text = "4"
        Me.lblComp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblComp3
        '
        Me.lblComp3.BackColor = System.Drawing.Color.White
        Me.lblComp3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComp3.Location = New System.Drawing.Point(188, 12)
        Me.lblComp3.Name = "lblComp3"
        Me.lblComp3.Size = New System.Drawing.Size(84, 28)
        Me.lblComp3.TabIndex = 10
        Me.lblComp3.Text = "3"
        Me.lblComp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblComp2
        '
        Me.lblComp2.BackColor = System.Drawing.Color.White
        Me.lblComp2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComp2.Location = New System.Drawing.Point(100, 12)
        Me.lblComp2.Name = "lblComp2"
        Me.lblComp2.Size = New System.Drawing.Size(84, 28)
        Me.lblComp2.TabIndex = 9
        Me.lblComp2.Text = "2"
        Me.lblComp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblComp1
        '
        Me.lblComp1.BackColor = System.Drawing.Color.White
        Me.lblComp1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComp1.Location = New System.Drawing.Point(12, 12)
        Me.lblComp1.Name = "lblComp1"
        Me.lblComp1.Size = New System.Drawing.Size(84, 28)
        Me.lblComp1.TabIndex = 8
        Me.lblComp1.Text = "1"
        Me.lblComp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCompLastNum4
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtCompLastNum4, "html\hs70.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtCompLastNum4, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtCompLastNum4.Location = New System.Drawing.Point(460, 80)
        Me.txtCompLastNum4.Name = "txtCompLastNum4"
        Me.HelpProvider1.SetShowHelp(Me.txtCompLastNum4, True)
        Me.txtCompLastNum4.Size = New System.Drawing.Size(60, 20)
        Me.txtCompLastNum4.TabIndex = 10
        Me.txtCompLastNum4.Text = "2"
        '
        'txtCompFirstNum4
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtCompFirstNum4, "html\hs70.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtCompFirstNum4, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtCompFirstNum4.Location = New System.Drawing.Point(460, 44)
        Me.txtCompFirstNum4.Name = "txtCompFirstNum4"
        Me.HelpProvider1.SetShowHelp(Me.txtCompFirstNum4, True)
        Me.txtCompFirstNum4.Size = New System.Drawing.Size(60, 20)
        Me.txtCompFirstNum4.TabIndex = 6
        Me.txtCompFirstNum4.Text = "1"
        '
        'txtCompDelim3
        '
        Me.txtCompDelim3.Location = New System.Drawing.Point(420, 80)
        Me.txtCompDelim3.Name = "txtCompDelim3"
        Me.txtCompDelim3.ReadOnly = True
        Me.txtCompDelim3.Size = New System.Drawing.Size(36, 20)
        Me.txtCompDelim3.TabIndex = 46
        '
        'cmbCompDelim3
        '
        Me.cmbCompDelim3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HelpProvider1.SetHelpKeyword(Me.cmbCompDelim3, "html\hs70.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.cmbCompDelim3, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbCompDelim3.Location = New System.Drawing.Point(420, 44)
        Me.cmbCompDelim3.Name = "cmbCompDelim3"
        Me.HelpProvider1.SetShowHelp(Me.cmbCompDelim3, True)
        Me.cmbCompDelim3.Size = New System.Drawing.Size(36, 21)
        Me.cmbCompDelim3.TabIndex = 5
        '
        'txtCompLastNum3
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtCompLastNum3, "html\hs70.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtCompLastNum3, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtCompLastNum3.Location = New System.Drawing.Point(356, 80)
        Me.txtCompLastNum3.Name = "txtCompLastNum3"
        Me.HelpProvider1.SetShowHelp(Me.txtCompLastNum3, True)
        Me.txtCompLastNum3.Size = New System.Drawing.Size(60, 20)
        Me.txtCompLastNum3.TabIndex = 9
        Me.txtCompLastNum3.Text = "2"
        '
        'txtCompFirstNum3
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtCompFirstNum3, "html\hs70.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtCompFirstNum3, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtCompFirstNum3.Location = New System.Drawing.Point(356, 44)
        Me.txtCompFirstNum3.Name = "txtCompFirstNum3"
        Me.HelpProvider1.SetShowHelp(Me.txtCompFirstNum3, True)
        Me.txtCompFirstNum3.Size = New System.Drawing.Size(60, 20)
        Me.txtCompFirstNum3.TabIndex = 4
        Me.txtCompFirstNum3.Text = "1"
        '
        'txtCompDelim2
        '
        Me.txtCompDelim2.Location = New System.Drawing.Point(316, 80)
        Me.txtCompDelim2.Name = "txtCompDelim2"
        Me.txtCompDelim2.ReadOnly = True
        Me.txtCompDelim2.Size = New System.Drawing.Size(36, 20)
        Me.txtCompDelim2.TabIndex = 42
        '
        'cmbCompDelim2
        '
        Me.cmbCompDelim2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HelpProvider1.SetHelpKeyword(Me.cmbCompDelim2, "html\hs70.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.cmbCompDelim2, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbCompDelim2.Location = New System.Drawing.Point(316, 44)
        Me.cmbCompDelim2.Name = "cmbCompDelim2"
        Me.HelpProvider1.SetShowHelp(Me.cmbCompDelim2, True)
        Me.cmbCompDelim2.Size = New System.Drawing.Size(36, 21)
        Me.cmbCompDelim2.TabIndex = 3
        '
        'txtCompDelim1
        '
        Me.txtCompDelim1.Location = New System.Drawing.Point(212, 80)
        Me.txtCompDelim1.Name = "txtCompDelim1"
        Me.txtCompDelim1.ReadOnly = True
        Me.txtCompDelim1.Size = New System.Drawing.Size(36, 20)
        Me.txtCompDelim1.TabIndex = 7
        '
        'txtCompLastNum2
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtCompLastNum2, "html\hs70.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtCompLastNum2, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtCompLastNum2.Location = New System.Drawing.Point(252, 80)
        Me.txtCompLastNum2.Name = "txtCompLastNum2"
        Me.HelpProvider1.SetShowHelp(Me.txtCompLastNum2, True)
        Me.txtCompLastNum2.Size = New System.Drawing.Size(60, 20)
        Me.txtCompLastNum2.TabIndex = 8
        Me.txtCompLastNum2.Text = "2"
        '
        'txtCompFirstNum2
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtCompFirstNum2, "html\hs70.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtCompFirstNum2, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtCompFirstNum2.Location = New System.Drawing.Point(252, 44)
        Me.txtCompFirstNum2.Name = "txtCompFirstNum2"
        Me.HelpProvider1.SetShowHelp(Me.txtCompFirstNum2, True)
        Me.txtCompFirstNum2.Size = New System.Drawing.Size(60, 20)
        Me.txtCompFirstNum2.TabIndex = 2
        Me.txtCompFirstNum2.Text = "1"
        '
        'cmbCompDelim1
        '
        Me.cmbCompDelim1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HelpProvider1.SetHelpKeyword(Me.cmbCompDelim1, "html\hs70.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.cmbCompDelim1, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbCompDelim1.Location = New System.Drawing.Point(212, 44)
        Me.cmbCompDelim1.Name = "cmbCompDelim1"
        Me.HelpProvider1.SetShowHelp(Me.cmbCompDelim1, True)
        Me.cmbCompDelim1.Size = New System.Drawing.Size(36, 21)
        Me.cmbCompDelim1.TabIndex = 1
        '
        'txtCompLastNum1
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtCompLastNum1, "html\hs70.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtCompLastNum1, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtCompLastNum1.Location = New System.Drawing.Point(148, 80)
        Me.txtCompLastNum1.Name = "txtCompLastNum1"
        Me.HelpProvider1.SetShowHelp(Me.txtCompLastNum1, True)
        Me.txtCompLastNum1.Size = New System.Drawing.Size(60, 20)
        Me.txtCompLastNum1.TabIndex = 7
        Me.txtCompLastNum1.Text = "1"
        '
        'txtCompFirstNum1
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtCompFirstNum1, "html\hs70.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtCompFirstNum1, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtCompFirstNum1.Location = New System.Drawing.Point(148, 44)
        Me.txtCompFirstNum1.Name = "txtCompFirstNum1"
        Me.HelpProvider1.SetShowHelp(Me.txtCompFirstNum1, True)
        Me.txtCompFirstNum1.Size = New System.Drawing.Size(60, 20)
        Me.txtCompFirstNum1.TabIndex = 0
        Me.txtCompFirstNum1.Text = "1"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(36, 84)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 16)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Last Label Number"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(36, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 16)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "First Label Number"
        '
        'tabFreeText
        '
        Me.tabFreeText.Controls.Add(Me.btnMoveLabelDown)
        Me.tabFreeText.Controls.Add(Me.btnMoveLabelUp)
        Me.tabFreeText.Controls.Add(Me.btnSaveLabels)
        Me.tabFreeText.Controls.Add(Me.btnImportLabels)
        Me.tabFreeText.Controls.Add(Me.btnClearLabel)
        Me.tabFreeText.Controls.Add(Me.btnDeleteLabel)
        Me.tabFreeText.Controls.Add(Me.btnAddLabel)
        Me.tabFreeText.Controls.Add(Me.lstLabels)
        Me.tabFreeText.Controls.Add(Me.txtLabelText)
        Me.tabFreeText.Controls.Add(Me.Label1)
        Me.HelpProvider1.SetHelpKeyword(Me.tabFreeText, "html\hs80.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.tabFreeText, System.Windows.Forms.HelpNavigator.Topic)
        Me.tabFreeText.Location = New System.Drawing.Point(4, 22)
        Me.tabFreeText.Name = "tabFreeText"
        Me.HelpProvider1.SetShowHelp(Me.tabFreeText, True)
        Me.tabFreeText.Size = New System.Drawing.Size(575, 210)
        Me.tabFreeText.TabIndex = 5
        Me.tabFreeText.Text = "Free Text"
        '
        'btnMoveLabelDown
        '
        Me.HelpProvider1.SetHelpKeyword(Me.btnMoveLabelDown, "html\hs84.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.btnMoveLabelDown, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnMoveLabelDown.Location = New System.Drawing.Point(522, 52)
        Me.btnMoveLabelDown.Name = "btnMoveLabelDown"
        Me.HelpProvider1.SetShowHelp(Me.btnMoveLabelDown, True)
        Me.btnMoveLabelDown.Size = New System.Drawing.Size(37, 23)
        Me.btnMoveLabelDown.TabIndex = 8
        Me.btnMoveLabelDown.Text = "Dn"
        '
        'btnMoveLabelUp
        '
        Me.HelpProvider1.SetHelpKeyword(Me.btnMoveLabelUp, "html\hs84.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.btnMoveLabelUp, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnMoveLabelUp.Location = New System.Drawing.Point(522, 20)
        Me.btnMoveLabelUp.Name = "btnMoveLabelUp"
        Me.HelpProvider1.SetShowHelp(Me.btnMoveLabelUp, True)
        Me.btnMoveLabelUp.Size = New System.Drawing.Size(37, 23)
        Me.btnMoveLabelUp.TabIndex = 7
        Me.btnMoveLabelUp.Text = "Up"
        '
        'btnSaveLabels
        '
        Me.HelpProvider1.SetHelpKeyword(Me.btnSaveLabels, "html\hs86.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.btnSaveLabels, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnSaveLabels.Location = New System.Drawing.Point(132, 140)
        Me.btnSaveLabels.Name = "btnSaveLabels"
        Me.HelpProvider1.SetShowHelp(Me.btnSaveLabels, True)
        Me.btnSaveLabels.Size = New System.Drawing.Size(92, 24)
        Me.btnSaveLabels.TabIndex = 5
        Me.btnSaveLabels.Text = "Save Labels"
        '
        'btnImportLabels
        '
        Me.HelpProvider1.SetHelpKeyword(Me.btnImportLabels, "html\hs85.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.btnImportLabels, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnImportLabels.Location = New System.Drawing.Point(24, 140)
        Me.btnImportLabels.Name = "btnImportLabels"
        Me.HelpProvider1.SetShowHelp(Me.btnImportLabels, True)
        Me.btnImportLabels.Size = New System.Drawing.Size(92, 24)
        Me.btnImportLabels.TabIndex = 4
        Me.btnImportLabels.Text = "&Import Labels"
        '
        'btnClearLabel
        '
        Me.HelpProvider1.SetHelpKeyword(Me.btnClearLabel, "html\hs83.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.btnClearLabel, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnClearLabel.Location = New System.Drawing.Point(240, 104)
        Me.btnClearLabel.Name = "btnClearLabel"
        Me.HelpProvider1.SetShowHelp(Me.btnClearLabel, True)
        Me.btnClearLabel.Size = New System.Drawing.Size(92, 24)
        Me.btnClearLabel.TabIndex = 3
        Me.btnClearLabel.Text = "&Clear All"
        '
        'btnDeleteLabel
        '
        Me.HelpProvider1.SetHelpKeyword(Me.btnDeleteLabel, "html\hs82.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.btnDeleteLabel, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnDeleteLabel.Location = New System.Drawing.Point(132, 104)
        Me.btnDeleteLabel.Name = "btnDeleteLabel"
        Me.HelpProvider1.SetShowHelp(Me.btnDeleteLabel, True)
        Me.btnDeleteLabel.Size = New System.Drawing.Size(92, 24)
        Me.btnDeleteLabel.TabIndex = 2
        Me.btnDeleteLabel.Text = "&Delete Label"
        '
        'btnAddLabel
        '
        Me.HelpProvider1.SetHelpKeyword(Me.btnAddLabel, "html\hs81.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.btnAddLabel, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnAddLabel.Location = New System.Drawing.Point(24, 104)
        Me.btnAddLabel.Name = "btnAddLabel"
        Me.HelpProvider1.SetShowHelp(Me.btnAddLabel, True)
        Me.btnAddLabel.Size = New System.Drawing.Size(92, 24)
        Me.btnAddLabel.TabIndex = 1
        Me.btnAddLabel.Text = "&Add Label"
        '
        'lstLabels
        '
        Me.HelpProvider1.SetHelpKeyword(Me.lstLabels, "html\hs80.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.lstLabels, System.Windows.Forms.HelpNavigator.Topic)
        Me.lstLabels.Location = New System.Drawing.Point(352, 20)
        Me.lstLabels.Name = "lstLabels"
        Me.HelpProvider1.SetShowHelp(Me.lstLabels, True)
        Me.lstLabels.Size = New System.Drawing.Size(168, 147)
        Me.lstLabels.TabIndex = 6
        '
        'txtLabelText
        '
        Me.HelpProvider1.SetHelpKeyword(Me.txtLabelText, "html\hs80.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtLabelText, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtLabelText.Location = New System.Drawing.Point(148, 44)
        Me.txtLabelText.Name = "txtLabelText"
        Me.HelpProvider1.SetShowHelp(Me.txtLabelText, True)
        Me.txtLabelText.Size = New System.Drawing.Size(184, 20)
        Me.txtLabelText.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(36, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label Text"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.DataMember = ""
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        Me.ImageList1.Images.SetKeyName(5, "")
        Me.ImageList1.Images.SetKeyName(6, "")
        Me.ImageList1.Images.SetKeyName(7, "")
        '
        'tmrSplash
        '
        Me.tmrSplash.Interval = 1000
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(149, 6)
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.PageSetupToolStripMenuItem.Text = "Pa&ge Setup"
        '
        'PrinterSetupToolStripMenuItem
        '
        Me.PrinterSetupToolStripMenuItem.Name = "PrinterSetupToolStripMenuItem"
        Me.PrinterSetupToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.PrinterSetupToolStripMenuItem.Text = "Printer S&etup"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(149, 6)
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator4})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(57, 6)
        '
        'RapidNetSubFloorBoxToolStripMenuItem
        '
        Me.RapidNetSubFloorBoxToolStripMenuItem.Name = "RapidNetSubFloorBoxToolStripMenuItem"
        Me.RapidNetSubFloorBoxToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.RapidNetSubFloorBoxToolStripMenuItem.Text = "RapidNet Sub-floor Box"
        '
        'FreeTextToolStripMenuItem
        '
        Me.FreeTextToolStripMenuItem.Name = "FreeTextToolStripMenuItem"
        Me.FreeTextToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.FreeTextToolStripMenuItem.Text = "&Free Text"
        '
        'SetFontToolStripMenuItem
        '
        Me.SetFontToolStripMenuItem.Image = My.Resources.Resource1.Font
        Me.SetFontToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.SetFontToolStripMenuItem.Name = "SetFontToolStripMenuItem"
        Me.SetFontToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SetFontToolStripMenuItem.Text = "Set Font"
        '
        'SetForegroundColourToolStripMenuItem
        '
        Me.SetForegroundColourToolStripMenuItem.Image = My.Resources.Resource1.Foreground
        Me.SetForegroundColourToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.SetForegroundColourToolStripMenuItem.Name = "SetForegroundColourToolStripMenuItem"
        Me.SetForegroundColourToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SetForegroundColourToolStripMenuItem.Text = "Set Foreground Colour"
        '
        'SetBackgroundColourToolStripMenuItem
        '
        Me.SetBackgroundColourToolStripMenuItem.Image = My.Resources.Resource1.background
        Me.SetBackgroundColourToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.SetBackgroundColourToolStripMenuItem.Name = "SetBackgroundColourToolStripMenuItem"
        Me.SetBackgroundColourToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SetBackgroundColourToolStripMenuItem.Text = "Set Background Colour"
        '
        'LabelStyleToolStripMenuItem
        '
        Me.LabelStyleToolStripMenuItem.Name = "LabelStyleToolStripMenuItem"
        Me.LabelStyleToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.LabelStyleToolStripMenuItem.Text = "Label Style"
        '
        'PanelsToolStripMenuItem
        '
        Me.PanelsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MegabandToolStripMenuItem, Me.ToolStripSeparator22, Me.GlobalMenuToolStripMenuItem, Me.ToolStripSeparator17, Me.AlphaSnapLowDensityToolStripMenuItem, Me.AlphaSnapToolStripMenuItem, Me.AlphaSnapHighDensityToolStripMenuItem, Me.ToolStripSeparator18, Me.RapidNetPanelToolStripMenuItem, Me.ToolStripSeparator19, Me.UnshieldedEcoPanelToolStripMenuItem, Me.UnshieldedC6EcoPanelToolStripMenuItem, Me.ShieldedEcoPanelToolStripMenuItem, Me.ShieldedC6EcoPanelToolStripMenuItem, Me.ToolStripSeparator20, Me.ShieldedKeystoneToolStripMenuItem, Me.ToolStripSeparator21, Me.LanSlideToolStripMenuItem, Me.IDPanelMenuToolStripMenuItem})
        Me.PanelsToolStripMenuItem.Name = "PanelsToolStripMenuItem"
        Me.PanelsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PanelsToolStripMenuItem.Text = "Copper Panels"
        '
        'MegabandToolStripMenuItem
        '
        Me.MegabandToolStripMenuItem.Name = "MegabandToolStripMenuItem"
        Me.MegabandToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.MegabandToolStripMenuItem.Text = "Megaband"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(246, 6)
        '
        'GlobalMenuToolStripMenuItem
        '
        Me.GlobalMenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GlobalToolStripMenuItem, Me.GlobalSingleToolStripMenuItem, Me.GlobalBottomPortsMenuToolStripMenuItem, Me.GlobalBottomMenuToolStripMenuItem})
        Me.GlobalMenuToolStripMenuItem.Name = "GlobalMenuToolStripMenuItem"
        Me.GlobalMenuToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.GlobalMenuToolStripMenuItem.Text = "Global Panels"
        '
        'GlobalToolStripMenuItem
        '
        Me.GlobalToolStripMenuItem.Name = "GlobalToolStripMenuItem"
        Me.GlobalToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.GlobalToolStripMenuItem.Text = "Global Port Labels"
        '
        'GlobalSingleToolStripMenuItem
        '
        Me.GlobalSingleToolStripMenuItem.Name = "GlobalSingleToolStripMenuItem"
        Me.GlobalSingleToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.GlobalSingleToolStripMenuItem.Text = "Global Single Labels"
        '
        'GlobalBottomPortsMenuToolStripMenuItem
        '
        Me.GlobalBottomPortsMenuToolStripMenuItem.Name = "GlobalBottomPortsMenuToolStripMenuItem"
        Me.GlobalBottomPortsMenuToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.GlobalBottomPortsMenuToolStripMenuItem.Text = "Bottom Global Ports Label"
        '
        'GlobalBottomMenuToolStripMenuItem
        '
        Me.GlobalBottomMenuToolStripMenuItem.Name = "GlobalBottomMenuToolStripMenuItem"
        Me.GlobalBottomMenuToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.GlobalBottomMenuToolStripMenuItem.Text = "Bottom Global Label"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(246, 6)
        '
        'AlphaSnapLowDensityToolStripMenuItem
        '
        Me.AlphaSnapLowDensityToolStripMenuItem.Name = "AlphaSnapLowDensityToolStripMenuItem"
        Me.AlphaSnapLowDensityToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.AlphaSnapLowDensityToolStripMenuItem.Text = "Alpha Snap (12 Port Low Density)"
        '
        'AlphaSnapToolStripMenuItem
        '
        Me.AlphaSnapToolStripMenuItem.Name = "AlphaSnapToolStripMenuItem"
        Me.AlphaSnapToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.AlphaSnapToolStripMenuItem.Text = "Alpha Snap (16 Port Low Density)"
        '
        'AlphaSnapHighDensityToolStripMenuItem
        '
        Me.AlphaSnapHighDensityToolStripMenuItem.Name = "AlphaSnapHighDensityToolStripMenuItem"
        Me.AlphaSnapHighDensityToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.AlphaSnapHighDensityToolStripMenuItem.Text = "Alpha Snap (High Density)"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(246, 6)
        '
        'RapidNetPanelToolStripMenuItem
        '
        Me.RapidNetPanelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PortLabelFourPortToolStripMenuItem, Me.SingleLabelFourPortToolStripMenuItem, Me.ToolStripSeparator30, Me.PortLabelToolStripMenuItem, Me.SingleLabelsToolStripMenuItem, Me.ToolStripSeparator31, Me.PortLabelsTwelveWayToolStripMenuItem})
        Me.RapidNetPanelToolStripMenuItem.Name = "RapidNetPanelToolStripMenuItem"
        Me.RapidNetPanelToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.RapidNetPanelToolStripMenuItem.Text = "RapidNet"
        '
        'PortLabelFourPortToolStripMenuItem
        '
        Me.PortLabelFourPortToolStripMenuItem.Name = "PortLabelFourPortToolStripMenuItem"
        Me.PortLabelFourPortToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.PortLabelFourPortToolStripMenuItem.Text = "Port Labels - Four Way"
        '
        'SingleLabelFourPortToolStripMenuItem
        '
        Me.SingleLabelFourPortToolStripMenuItem.Name = "SingleLabelFourPortToolStripMenuItem"
        Me.SingleLabelFourPortToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.SingleLabelFourPortToolStripMenuItem.Text = "Single Labels - Four Way"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(203, 6)
        '
        'PortLabelToolStripMenuItem
        '
        Me.PortLabelToolStripMenuItem.Name = "PortLabelToolStripMenuItem"
        Me.PortLabelToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.PortLabelToolStripMenuItem.Text = "Port Labels - Six Way"
        '
        'SingleLabelsToolStripMenuItem
        '
        Me.SingleLabelsToolStripMenuItem.Name = "SingleLabelsToolStripMenuItem"
        Me.SingleLabelsToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.SingleLabelsToolStripMenuItem.Text = "Single Labels - Six Way"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(203, 6)
        '
        'PortLabelsTwelveWayToolStripMenuItem
        '
        Me.PortLabelsTwelveWayToolStripMenuItem.Name = "PortLabelsTwelveWayToolStripMenuItem"
        Me.PortLabelsTwelveWayToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.PortLabelsTwelveWayToolStripMenuItem.Text = "Port Labels - Twelve Way"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(246, 6)
        '
        'UnshieldedEcoPanelToolStripMenuItem
        '
        Me.UnshieldedEcoPanelToolStripMenuItem.Name = "UnshieldedEcoPanelToolStripMenuItem"
        Me.UnshieldedEcoPanelToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.UnshieldedEcoPanelToolStripMenuItem.Text = "Unshielded C5E Eco"
        '
        'UnshieldedC6EcoPanelToolStripMenuItem
        '
        Me.UnshieldedC6EcoPanelToolStripMenuItem.Name = "UnshieldedC6EcoPanelToolStripMenuItem"
        Me.UnshieldedC6EcoPanelToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.UnshieldedC6EcoPanelToolStripMenuItem.Text = "Unshielded C6 Eco"
        '
        'ShieldedEcoPanelToolStripMenuItem
        '
        Me.ShieldedEcoPanelToolStripMenuItem.Name = "ShieldedEcoPanelToolStripMenuItem"
        Me.ShieldedEcoPanelToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.ShieldedEcoPanelToolStripMenuItem.Text = "Shielded C5E Eco"
        '
        'ShieldedC6EcoPanelToolStripMenuItem
        '
        Me.ShieldedC6EcoPanelToolStripMenuItem.Name = "ShieldedC6EcoPanelToolStripMenuItem"
        Me.ShieldedC6EcoPanelToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.ShieldedC6EcoPanelToolStripMenuItem.Text = "Shielded C6 Eco"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(246, 6)
        '
        'ShieldedKeystoneToolStripMenuItem
        '
        Me.ShieldedKeystoneToolStripMenuItem.Name = "ShieldedKeystoneToolStripMenuItem"
        Me.ShieldedKeystoneToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.ShieldedKeystoneToolStripMenuItem.Text = "Shielded Keystone"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(246, 6)
        '
        'LanSlideToolStripMenuItem
        '
        Me.LanSlideToolStripMenuItem.Name = "LanSlideToolStripMenuItem"
        Me.LanSlideToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.LanSlideToolStripMenuItem.Text = "LanSlide"
        '
        'IDPanelMenuToolStripMenuItem
        '
        Me.IDPanelMenuToolStripMenuItem.Name = "IDPanelMenuToolStripMenuItem"
        Me.IDPanelMenuToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.IDPanelMenuToolStripMenuItem.Text = "ID Patch Panel"
        '
        'AlphaSnapOutletToolStripMenuItem
        '
        Me.AlphaSnapOutletToolStripMenuItem.Name = "AlphaSnapOutletToolStripMenuItem"
        Me.AlphaSnapOutletToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AlphaSnapOutletToolStripMenuItem.Text = "Alpha Snap"
        '
        'OutletsToolStripMenuItem
        '
        Me.OutletsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlphaSnapOutletToolStripMenuItem, Me.TripleToolStripMenuItem, Me.EasyclipToolStripMenuItem, Me.MegabandOutletToolStripMenuItem, Me.WindowsillToolStripMenuItem, Me.ToolStripSeparator24, Me.Vertical6CToolStripMenuItem, Me.Angled6CToolStripMenuItem, Me.ToolStripSeparator25, Me.TwinAngledLegrandMenuItem, Me.ToolStripSeparator26, Me.RapidNetPodToolStripMenuItem, Me.RapidNetSubFloorBoxToolStripMenuItem})
        Me.OutletsToolStripMenuItem.Name = "OutletsToolStripMenuItem"
        Me.OutletsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.OutletsToolStripMenuItem.Text = "Outlets"
        '
        'TripleToolStripMenuItem
        '
        Me.TripleToolStripMenuItem.Name = "TripleToolStripMenuItem"
        Me.TripleToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.TripleToolStripMenuItem.Text = "Triple"
        '
        'EasyclipToolStripMenuItem
        '
        Me.EasyclipToolStripMenuItem.Name = "EasyclipToolStripMenuItem"
        Me.EasyclipToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.EasyclipToolStripMenuItem.Text = "Easyclip"
        '
        'MegabandOutletToolStripMenuItem
        '
        Me.MegabandOutletToolStripMenuItem.Name = "MegabandOutletToolStripMenuItem"
        Me.MegabandOutletToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.MegabandOutletToolStripMenuItem.Text = "Megaband"
        '
        'WindowsillToolStripMenuItem
        '
        Me.WindowsillToolStripMenuItem.Name = "WindowsillToolStripMenuItem"
        Me.WindowsillToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.WindowsillToolStripMenuItem.Text = "Windowsill"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(195, 6)
        '
        'Vertical6CToolStripMenuItem
        '
        Me.Vertical6CToolStripMenuItem.Name = "Vertical6CToolStripMenuItem"
        Me.Vertical6CToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.Vertical6CToolStripMenuItem.Text = "6C"
        '
        'Angled6CToolStripMenuItem
        '
        Me.Angled6CToolStripMenuItem.Name = "Angled6CToolStripMenuItem"
        Me.Angled6CToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.Angled6CToolStripMenuItem.Text = "Angled 6C"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(195, 6)
        '
        'TwinAngledLegrandMenuItem
        '
        Me.TwinAngledLegrandMenuItem.Name = "TwinAngledLegrandMenuItem"
        Me.TwinAngledLegrandMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.TwinAngledLegrandMenuItem.Text = "Twin Angled Legrand"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(195, 6)
        '
        'RapidNetPodToolStripMenuItem
        '
        Me.RapidNetPodToolStripMenuItem.Name = "RapidNetPodToolStripMenuItem"
        Me.RapidNetPodToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.RapidNetPodToolStripMenuItem.Text = "RapidNet Pod"
        '
        'MiscellaneousToolStripMenuItem
        '
        Me.MiscellaneousToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SubFloorBox8PortToolStripMenuItem, Me.SubFloorBox12PortToolStripMenuItem, Me.SubFloorBox16PortToolStripMenuItem, Me.SubFloorBox24PortToolStripMenuItem, Me.ToolStripSeparator11, Me.LanLock3WayToolStripMenuItem, Me.LanLock6WayToolStripMenuItem, Me.InterlockToolStripMenuItem})
        Me.MiscellaneousToolStripMenuItem.Name = "MiscellaneousToolStripMenuItem"
        Me.MiscellaneousToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.MiscellaneousToolStripMenuItem.Text = "Miscellaneous"
        '
        'SubFloorBox8PortToolStripMenuItem
        '
        Me.SubFloorBox8PortToolStripMenuItem.Name = "SubFloorBox8PortToolStripMenuItem"
        Me.SubFloorBox8PortToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SubFloorBox8PortToolStripMenuItem.Text = "Sub floor box (8 port)"
        '
        'SubFloorBox12PortToolStripMenuItem
        '
        Me.SubFloorBox12PortToolStripMenuItem.Name = "SubFloorBox12PortToolStripMenuItem"
        Me.SubFloorBox12PortToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SubFloorBox12PortToolStripMenuItem.Text = "Sub floor box (12 port)"
        '
        'SubFloorBox16PortToolStripMenuItem
        '
        Me.SubFloorBox16PortToolStripMenuItem.Name = "SubFloorBox16PortToolStripMenuItem"
        Me.SubFloorBox16PortToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SubFloorBox16PortToolStripMenuItem.Text = "Sub floor box (16 port)"
        '
        'SubFloorBox24PortToolStripMenuItem
        '
        Me.SubFloorBox24PortToolStripMenuItem.Name = "SubFloorBox24PortToolStripMenuItem"
        Me.SubFloorBox24PortToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SubFloorBox24PortToolStripMenuItem.Text = "Sub floor box (24 port)"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(189, 6)
        '
        'LanLock3WayToolStripMenuItem
        '
        Me.LanLock3WayToolStripMenuItem.Name = "LanLock3WayToolStripMenuItem"
        Me.LanLock3WayToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.LanLock3WayToolStripMenuItem.Text = "3 way Lanlock"
        Me.LanLock3WayToolStripMenuItem.Visible = False
        '
        'LanLock6WayToolStripMenuItem
        '
        Me.LanLock6WayToolStripMenuItem.Name = "LanLock6WayToolStripMenuItem"
        Me.LanLock6WayToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.LanLock6WayToolStripMenuItem.Text = "6 way Lanlock"
        Me.LanLock6WayToolStripMenuItem.Visible = False
        '
        'InterlockToolStripMenuItem
        '
        Me.InterlockToolStripMenuItem.Name = "InterlockToolStripMenuItem"
        Me.InterlockToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.InterlockToolStripMenuItem.Text = "Interlock"
        '
        'HomeNetworksToolStripMenuItem
        '
        Me.HomeNetworksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SwingFrameToolStripMenuItem, Me.SwingFrameSingleToolStripMenuItem})
        Me.HomeNetworksToolStripMenuItem.Name = "HomeNetworksToolStripMenuItem"
        Me.HomeNetworksToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.HomeNetworksToolStripMenuItem.Text = "Home Networks"
        '
        'SwingFrameToolStripMenuItem
        '
        Me.SwingFrameToolStripMenuItem.Name = "SwingFrameToolStripMenuItem"
        Me.SwingFrameToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.SwingFrameToolStripMenuItem.Text = "Swing frame (ports)"
        '
        'SwingFrameSingleToolStripMenuItem
        '
        Me.SwingFrameSingleToolStripMenuItem.Name = "SwingFrameSingleToolStripMenuItem"
        Me.SwingFrameSingleToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.SwingFrameSingleToolStripMenuItem.Text = "Swing frame (single)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(194, 6)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(194, 6)
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(194, 6)
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(194, 6)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(194, 6)
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(194, 6)
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ExitToolStripButton
        '
        Me.ExitToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ExitToolStripButton.Image = My.Resources.Resource1._Exit
        Me.ExitToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExitToolStripButton.Name = "ExitToolStripButton"
        Me.ExitToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ExitToolStripButton.Text = "ToolStripButton8"
        Me.ExitToolStripButton.ToolTipText = "Exit Alpha Label"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = My.Resources.Resource1.Open
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Tag = "0"
        Me.OpenToolStripButton.Text = "Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = My.Resources.Resource1.Save
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Tag = "1"
        Me.SaveToolStripButton.Text = "Save"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = My.Resources.Resource1.Printer
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Tag = "2"
        Me.PrintToolStripButton.Text = "Print"
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButton.Image = My.Resources.Resource1.Print_Preview
        Me.PrintPreviewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        Me.PrintPreviewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintPreviewToolStripButton.Tag = "3"
        Me.PrintPreviewToolStripButton.Text = "Print Preview"
        '
        'FontToolStripButton
        '
        Me.FontToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FontToolStripButton.Image = My.Resources.Resource1.Font
        Me.FontToolStripButton.ImageTransparentColor = System.Drawing.Color.White
        Me.FontToolStripButton.Name = "FontToolStripButton"
        Me.FontToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FontToolStripButton.Tag = "6"
        Me.FontToolStripButton.Text = "Set Font"
        '
        'BackgroundColourToolStripButton
        '
        Me.BackgroundColourToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BackgroundColourToolStripButton.Image = My.Resources.Resource1.background
        Me.BackgroundColourToolStripButton.ImageTransparentColor = System.Drawing.Color.White
        Me.BackgroundColourToolStripButton.Name = "BackgroundColourToolStripButton"
        Me.BackgroundColourToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.BackgroundColourToolStripButton.Tag = "4"
        Me.BackgroundColourToolStripButton.Text = "Set Background Colour"
        '
        'ForegroundColourToolStripButton
        '
        Me.ForegroundColourToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ForegroundColourToolStripButton.Image = My.Resources.Resource1.Foreground
        Me.ForegroundColourToolStripButton.ImageTransparentColor = System.Drawing.Color.White
        Me.ForegroundColourToolStripButton.Name = "ForegroundColourToolStripButton"
        Me.ForegroundColourToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ForegroundColourToolStripButton.Tag = "5"
        Me.ForegroundColourToolStripButton.Text = "Set Foreground Colour"
        '
        'LoadLabelTextToolStripMenuItem
        '
        Me.LoadLabelTextToolStripMenuItem.Image = My.Resources.Resource1.Open
        Me.LoadLabelTextToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.LoadLabelTextToolStripMenuItem.Name = "LoadLabelTextToolStripMenuItem"
        Me.LoadLabelTextToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LoadLabelTextToolStripMenuItem.Text = "&Load Label Text"
        '
        'SaveLabelTextToolStripMenuItem
        '
        Me.SaveLabelTextToolStripMenuItem.Image = My.Resources.Resource1.Save
        Me.SaveLabelTextToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveLabelTextToolStripMenuItem.Name = "SaveLabelTextToolStripMenuItem"
        Me.SaveLabelTextToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.SaveLabelTextToolStripMenuItem.Text = "&Save Label Text"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = My.Resources.Resource1.Printer
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeyDisplayString = "(Ctrl P)"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = My.Resources.Resource1.Print_Preview
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resource1._Exit
        Me.ExitToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.EditToolStripMenuItem1, Me.LabelTypeToolStripMenuItem, Me.HelpToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(967, 24)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadLabelTextToolStripMenuItem, Me.SaveLabelTextToolStripMenuItem, Me.ToolStripSeparator14, Me.PageSetupToolStripMenuItem, Me.PrinterSetupToolStripMenuItem, Me.PrintPreviewToolStripMenuItem1, Me.PrintToolStripMenuItem, Me.ToolStripSeparator15, Me.ExitToolStripMenuItem, Me.PrintAllLabelTypesToolStripMenuItem})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem1.Text = "&File"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(178, 6)
        '
        'PrintPreviewToolStripMenuItem1
        '
        Me.PrintPreviewToolStripMenuItem1.Image = My.Resources.Resource1.Print_Preview
        Me.PrintPreviewToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripMenuItem1.Name = "PrintPreviewToolStripMenuItem1"
        Me.PrintPreviewToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.PrintPreviewToolStripMenuItem1.Text = "Print Pre&view"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(178, 6)
        '
        'PrintAllLabelTypesToolStripMenuItem
        '
        Me.PrintAllLabelTypesToolStripMenuItem.Name = "PrintAllLabelTypesToolStripMenuItem"
        Me.PrintAllLabelTypesToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.PrintAllLabelTypesToolStripMenuItem.Text = "Print All Label Types"
        Me.PrintAllLabelTypesToolStripMenuItem.Visible = False
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FreeTextToolStripMenuItem, Me.ToolStripSeparator16, Me.SetFontToolStripMenuItem, Me.SetForegroundColourToolStripMenuItem, Me.SetBackgroundColourToolStripMenuItem, Me.PrintLeadingZerosToolStripMenuItem})
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem1.Text = "&Edit"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(193, 6)
        '
        'PrintLeadingZerosToolStripMenuItem
        '
        Me.PrintLeadingZerosToolStripMenuItem.CheckOnClick = True
        Me.PrintLeadingZerosToolStripMenuItem.Name = "PrintLeadingZerosToolStripMenuItem"
        Me.PrintLeadingZerosToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.PrintLeadingZerosToolStripMenuItem.Text = "Print Leading Zeros"
        '
        'LabelTypeToolStripMenuItem
        '
        Me.LabelTypeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PanelsToolStripMenuItem, Me.FibrePanelsToolStripMenuItem, Me.OutletsToolStripMenuItem, Me.MiscellaneousToolStripMenuItem, Me.HomeNetworksToolStripMenuItem, Me.CableLabelsToolStripMenuItem})
        Me.LabelTypeToolStripMenuItem.Name = "LabelTypeToolStripMenuItem"
        Me.LabelTypeToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.LabelTypeToolStripMenuItem.Text = "Label Type"
        '
        'FibrePanelsToolStripMenuItem
        '
        Me.FibrePanelsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PortSTIIToolStripMenuItem, Me.PortSCSimplexToolStripMenuItem, Me.PortLCToolStripMenuItem, Me.PortMTRJToolStripMenuItem})
        Me.FibrePanelsToolStripMenuItem.Name = "FibrePanelsToolStripMenuItem"
        Me.FibrePanelsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.FibrePanelsToolStripMenuItem.Text = "Fibre Panels"
        '
        'PortSTIIToolStripMenuItem
        '
        Me.PortSTIIToolStripMenuItem.Name = "PortSTIIToolStripMenuItem"
        Me.PortSTIIToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.PortSTIIToolStripMenuItem.Text = "24 Port ST II"
        '
        'PortSCSimplexToolStripMenuItem
        '
        Me.PortSCSimplexToolStripMenuItem.Name = "PortSCSimplexToolStripMenuItem"
        Me.PortSCSimplexToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.PortSCSimplexToolStripMenuItem.Text = "24 Port SC Simplex"
        '
        'PortLCToolStripMenuItem
        '
        Me.PortLCToolStripMenuItem.Name = "PortLCToolStripMenuItem"
        Me.PortLCToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.PortLCToolStripMenuItem.Text = "24 Port LC"
        '
        'PortMTRJToolStripMenuItem
        '
        Me.PortMTRJToolStripMenuItem.Name = "PortMTRJToolStripMenuItem"
        Me.PortMTRJToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.PortMTRJToolStripMenuItem.Text = "24 Port MTRJ"
        '
        'CableLabelsToolStripMenuItem
        '
        Me.CableLabelsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WideCableLabelToolStripMenuItem, Me.NarrowCableLabel127mmToolStripMenuItem})
        Me.CableLabelsToolStripMenuItem.Name = "CableLabelsToolStripMenuItem"
        Me.CableLabelsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CableLabelsToolStripMenuItem.Text = "Cable Labels"
        '
        'WideCableLabelToolStripMenuItem
        '
        Me.WideCableLabelToolStripMenuItem.Name = "WideCableLabelToolStripMenuItem"
        Me.WideCableLabelToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.WideCableLabelToolStripMenuItem.Text = "Wide Cable Label (25.4mm)"
        Me.WideCableLabelToolStripMenuItem.ToolTipText = "SharpMark SLL10L"
        '
        'NarrowCableLabel127mmToolStripMenuItem
        '
        Me.NarrowCableLabel127mmToolStripMenuItem.Name = "NarrowCableLabel127mmToolStripMenuItem"
        Me.NarrowCableLabel127mmToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.NarrowCableLabel127mmToolStripMenuItem.Text = "Narrow Cable Label (12.7mm)"
        Me.NarrowCableLabel127mmToolStripMenuItem.ToolTipText = "SharpMark SLL4L"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpForAlphaLabelsToolStripMenuItem, Me.HelpContentsToolStripMenuItem, Me.HelpIndexToolStripMenuItem, Me.ToolStripSeparator28, Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'HelpForAlphaLabelsToolStripMenuItem
        '
        Me.HelpForAlphaLabelsToolStripMenuItem.Name = "HelpForAlphaLabelsToolStripMenuItem"
        Me.HelpForAlphaLabelsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.HelpForAlphaLabelsToolStripMenuItem.Text = "Help for Alpha Labels"
        '
        'HelpContentsToolStripMenuItem
        '
        Me.HelpContentsToolStripMenuItem.Name = "HelpContentsToolStripMenuItem"
        Me.HelpContentsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.HelpContentsToolStripMenuItem.Text = "Help Contents"
        '
        'HelpIndexToolStripMenuItem
        '
        Me.HelpIndexToolStripMenuItem.Name = "HelpIndexToolStripMenuItem"
        Me.HelpIndexToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.HelpIndexToolStripMenuItem.Text = "Help Index"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(184, 6)
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(187, 22)
        Me.AboutToolStripMenuItem1.Text = "&About"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ExitToolStripButton, Me.ToolStripSeparator23, Me.PrintToolStripButton, Me.PrintPreviewToolStripButton, Me.ToolStripSeparator13, Me.FontToolStripButton, Me.FontFamilyToolStripComboBox, Me.FontSizeToolStripComboBox, Me.ToolStripSeparator29, Me.ToolStripButtonBold, Me.ToolStripButtonItalic, Me.ToolStripButtonUnderline, Me.ToolStripSeparator27, Me.BackgroundColourToolStripButton, Me.ForegroundColourToolStripButton, Me.EvenForegroundColourToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(967, 25)
        Me.ToolStrip1.TabIndex = 14
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'FontFamilyToolStripComboBox
        '
        Me.FontFamilyToolStripComboBox.AutoToolTip = True
        Me.FontFamilyToolStripComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FontFamilyToolStripComboBox.Name = "FontFamilyToolStripComboBox"
        Me.FontFamilyToolStripComboBox.Size = New System.Drawing.Size(125, 25)
        Me.FontFamilyToolStripComboBox.ToolTipText = "Set font family"
        '
        'FontSizeToolStripComboBox
        '
        Me.FontSizeToolStripComboBox.AutoSize = False
        Me.FontSizeToolStripComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FontSizeToolStripComboBox.Name = "FontSizeToolStripComboBox"
        Me.FontSizeToolStripComboBox.Size = New System.Drawing.Size(50, 23)
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonBold
        '
        Me.ToolStripButtonBold.CheckOnClick = True
        Me.ToolStripButtonBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonBold.Image = My.Resources.Resource1.bold
        Me.ToolStripButtonBold.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBold.Name = "ToolStripButtonBold"
        Me.ToolStripButtonBold.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonBold.Text = "Bold"
        '
        'ToolStripButtonItalic
        '
        Me.ToolStripButtonItalic.CheckOnClick = True
        Me.ToolStripButtonItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonItalic.Image = My.Resources.Resource1.italic
        Me.ToolStripButtonItalic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonItalic.Name = "ToolStripButtonItalic"
        Me.ToolStripButtonItalic.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonItalic.Text = "Italic"
        '
        'ToolStripButtonUnderline
        '
        Me.ToolStripButtonUnderline.CheckOnClick = True
        Me.ToolStripButtonUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonUnderline.Image = My.Resources.Resource1.underline
        Me.ToolStripButtonUnderline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonUnderline.Name = "ToolStripButtonUnderline"
        Me.ToolStripButtonUnderline.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonUnderline.Text = "Underline"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(6, 25)
        '
        'EvenForegroundColourToolStripButton
        '
        Me.EvenForegroundColourToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EvenForegroundColourToolStripButton.Image = My.Resources.Resource1.Foreground
        Me.EvenForegroundColourToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EvenForegroundColourToolStripButton.Name = "EvenForegroundColourToolStripButton"
        Me.EvenForegroundColourToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.EvenForegroundColourToolStripButton.Text = "Set Even Foreground Colour"
        Me.EvenForegroundColourToolStripButton.Visible = False
        '
        'ToolStripButtonOpen
        '
        Me.ToolStripButtonOpen.Name = "ToolStripButtonOpen"
        Me.ToolStripButtonOpen.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripButtonSave
        '
        Me.ToolStripButtonSave.Name = "ToolStripButtonSave"
        Me.ToolStripButtonSave.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripButtonExit
        '
        Me.ToolStripButtonExit.Name = "ToolStripButtonExit"
        Me.ToolStripButtonExit.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonPrint
        '
        Me.ToolStripButtonPrint.Name = "ToolStripButtonPrint"
        Me.ToolStripButtonPrint.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripButtonPrintPreview
        '
        Me.ToolStripButtonPrintPreview.Name = "ToolStripButtonPrintPreview"
        Me.ToolStripButtonPrintPreview.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripButtonFont
        '
        Me.ToolStripButtonFont.Name = "ToolStripButtonFont"
        Me.ToolStripButtonFont.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripButtonFontColour
        '
        Me.ToolStripButtonFontColour.Name = "ToolStripButtonFontColour"
        Me.ToolStripButtonFontColour.Size = New System.Drawing.Size(23, 23)
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\Documents and Settings\LabelUser\My Documents\Visual Studio 2005\Projects\Alpha " & _
            "Labels\Alpha Labels\Help\Alpha Label.chm"
        '
        'lstComplete
        '
        Me.lstComplete.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstComplete.FormattingEnabled = True
        Me.lstComplete.Location = New System.Drawing.Point(598, 84)
        Me.lstComplete.Name = "lstComplete"
        Me.lstComplete.Size = New System.Drawing.Size(359, 394)
        Me.lstComplete.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(600, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Complete Label Listing"
        '
        'pictboxProduct
        '
        Me.pictboxProduct.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pictboxProduct.BackColor = System.Drawing.Color.White
        Me.pictboxProduct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pictboxProduct.Location = New System.Drawing.Point(6, 303)
        Me.pictboxProduct.Name = "pictboxProduct"
        Me.pictboxProduct.Size = New System.Drawing.Size(583, 254)
        Me.pictboxProduct.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pictboxProduct.TabIndex = 17
        Me.pictboxProduct.TabStop = False
        '
        'lblTotalLabels
        '
        Me.lblTotalLabels.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotalLabels.AutoSize = True
        Me.lblTotalLabels.Location = New System.Drawing.Point(595, 521)
        Me.lblTotalLabels.Name = "lblTotalLabels"
        Me.lblTotalLabels.Size = New System.Drawing.Size(77, 13)
        Me.lblTotalLabels.TabIndex = 18
        Me.lblTotalLabels.Text = "Total Labels = "
        '
        'lblTotalPages
        '
        Me.lblTotalPages.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotalPages.AutoSize = True
        Me.lblTotalPages.Location = New System.Drawing.Point(595, 544)
        Me.lblTotalPages.Name = "lblTotalPages"
        Me.lblTotalPages.Size = New System.Drawing.Size(112, 13)
        Me.lblTotalPages.TabIndex = 19
        Me.lblTotalPages.Text = "Total Printed Pages = "
        '
        'imglstProducts
        '
        Me.imglstProducts.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imglstProducts.ImageSize = New System.Drawing.Size(16, 16)
        Me.imglstProducts.TransparentColor = System.Drawing.Color.Transparent
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(967, 568)
        Me.Controls.Add(Me.lblTotalPages)
        Me.Controls.Add(Me.lblTotalLabels)
        Me.Controls.Add(Me.pictboxProduct)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lstComplete)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.HelpProvider1.SetHelpKeyword(Me, "html\hs10.htm")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DrariLio Alpha Label V6.5"
        Me.TabControl1.ResumeLayout(False)
        Me.tabNumeric.ResumeLayout(False)
        Me.tabNumeric.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.tabSimple.ResumeLayout(False)
        Me.tabSimple.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.tabAdvanced.ResumeLayout(False)
        Me.tabAdvanced.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.tabAlternative.ResumeLayout(False)
        Me.tabAlternative.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.tabComplete.ResumeLayout(False)
        Me.tabComplete.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.tabFreeText.ResumeLayout(False)
        Me.tabFreeText.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.pictboxProduct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
