Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents NarrowCableLabel127mmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FibrePanelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortSTIIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortSCSimplexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortLCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortMTRJToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtPrintedLabelTypes As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButtonBold As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonItalic As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonUnderline As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents HelpForAlphaLabelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpIndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lstComplete As System.Windows.Forms.ListBox
    Friend WithEvents PrintLeadingZerosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pictboxProduct As System.Windows.Forms.PictureBox
    Friend WithEvents lblTotalPages As System.Windows.Forms.Label
    Friend WithEvents lblTotalLabels As System.Windows.Forms.Label
    Friend WithEvents FontFamilyToolStripComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents FontSizeToolStripComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents imglstProducts As System.Windows.Forms.ImageList
    Friend WithEvents SwingFrameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PortLabelsTwelveWayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwingFrameSingleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
