Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " ToolStrip Clicking Procedures "

    Private Sub GlobalBottomMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlobalBottomMenuToolStripMenuItem.Click
        ' Clearing every item first and then checking this one leaves exactly one label type
        ' ticked. Reversing the two steps would untick the item just chosen.
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        GlobalBottomMenuToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("GlobalPanelBottom"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "GlobalPanelBottom"

        ' myLabels.Name must be set first, because CheckFit looks up the definition by this key.
        ' The key must also match LabelDefinitions exactly, or the lookup finds nothing.
        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub LanSlideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LanSlideToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        LanSlideToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("LanSlidePanel"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "LanSlidePanel"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub UnshieldedEcoPanelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnshieldedEcoPanelToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        UnshieldedEcoPanelToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("UnshieldedECOPanel"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "UnshieldedECOPanel"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub UnshieldedC6EcoPanelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnshieldedC6EcoPanelToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        UnshieldedC6EcoPanelToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("UnshieldedC6ECOPanel"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "UnshieldedC6ECOPanel"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub ShieldedEcoPanelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShieldedEcoPanelToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        ShieldedEcoPanelToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("ShieldedECOPanel"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "ShieldedECOPanel"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub ShieldedC6EcoPanelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShieldedC6EcoPanelToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        ShieldedC6EcoPanelToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("ShieldedC6ECOPanel"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "ShieldedC6ECOPanel"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub PortLabelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortLabelToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        PortLabelToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("RapidNetPanelPorts"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "RapidNetPanelPorts"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub SingleLabelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SingleLabelsToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        SingleLabelsToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("RapidNetPanelSingle"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "RapidNetPanelSingle"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub ShieldedKeystoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShieldedKeystoneToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        ShieldedKeystoneToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("ShieldedKeystonePanel"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "ShieldedKeystonePanel"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub AlphaSnapOutletToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlphaSnapOutletToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        AlphaSnapOutletToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("AlphaSnapOutlet"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "AlphaSnapOutlet"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub EasyclipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EasyclipToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        EasyclipToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("EasyClipOutlet"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "EasyClipOutlet"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub MegabandOutletToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MegabandOutletToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        MegabandOutletToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("MegabandOutlet"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "MegabandOutlet"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub TripleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TripleToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        TripleToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("TripleOutlet"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "TripleOutlet"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub WindowsillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsillToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        WindowsillToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("WindowsillOutlet"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "WindowsillOutlet"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub RapidNetPodToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RapidNetPodToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        RapidNetPodToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("RapidNetPodOutlet"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "RapidNetPodOutlet"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub Vertical6CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vertical6CToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        Vertical6CToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("Vertical6COutlet"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "Vertical6COutlet"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub Angled6CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Angled6CToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        Angled6CToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("Angled6COutlet"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "Angled6COutlet"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub RapidNetSubFloorBoxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RapidNetSubFloorBoxToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        RapidNetSubFloorBoxToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("RapidNetFloorBox"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "RapidNetFloorBox"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub TwinAngledLegrandMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwinAngledLegrandMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        TwinAngledLegrandMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("TwinLegrandOutlet"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "TwinLegrandOutlet"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub WideCableLabelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WideCableLabelToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        WideCableLabelToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("CableLabelCable"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "CableLabelCable"

        ' PrintPreview and the print-all loop test for this exact key to choose portrait, so it
        ' must not change on its own.
        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub NarrowCableLabel127mmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NarrowCableLabel127mmToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        NarrowCableLabel127mmToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("CableLabelNarrow"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "CableLabelNarrow"

        ' As with the wide cable label, this exact key selects portrait in PrintPreview and in the
        ' print-all loop.
        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub SubFloorBox8PortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubFloorBox8PortToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        SubFloorBox8PortToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("SubFloorBox8Misc"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "SubFloorBox8Misc"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub SubFloorBox12PortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubFloorBox12PortToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        SubFloorBox12PortToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("SubFloorBox12Misc"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "SubFloorBox12Misc"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub SubFloorBox16PortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubFloorBox16PortToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        SubFloorBox16PortToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("SubFloorBox16Misc"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "SubFloorBox16Misc"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub SubFloorBox24PortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubFloorBox24PortToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        SubFloorBox24PortToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("SubFloorBox24Misc"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "SubFloorBox24Misc"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub LanLock3WayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LanLock3WayToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        LanLock3WayToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("LanLock3WayMisc"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "LanLock3WayMisc"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub LanLock6WayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LanLock6WayToolStripMenuItem.Click
        SwitchAllLabelsOff()

        LanLock6WayToolStripMenuItem.Checked = True

        LabelType = CType(Definitions.LabelDefinitions("LanLock6WayMisc"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "LanLock6WayMisc"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub InterlockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterlockToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        InterlockToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("InterLockMisc"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "InterLockMisc"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub SwingFrameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwingFrameToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        SwingFrameToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("SwingFrame"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "SwingFrame"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub SwingFrameSingleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwingFrameSingleToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        SwingFrameSingleToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("SwingFrameSingle"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "SwingFrameSingle"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub PortSTIIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortSTIIToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        PortSTIIToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("STFibrePanel"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "STFibrePanel"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub PortSCSimplexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortSCSimplexToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        PortSCSimplexToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("SCSimplexFibrePanel"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "SCSimplexFibrePanel"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub PortLCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortLCToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        PortLCToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("LCFibrePanel"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "LCFibrePanel"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

    Private Sub PortMTRJToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortMTRJToolStripMenuItem.Click
        SwitchAllLabelsOff()
        ' Switch On the Specific Menu Item
        PortMTRJToolStripMenuItem.Checked = True

        ' Create a New Label Definition Object and Populate it
        LabelType = CType(Definitions.LabelDefinitions("MTRJFibrePanel"), clsLabelDetail)
        ' Populate the Labels object
        myLabels.Name = "MTRJFibrePanel"

        CheckFit(myLabels.Name)

        LoadImage()
    End Sub

#End Region

#Region " Print Preview "
    Private Sub PrintPreview()
        ' The preview swaps in its own print controller; the printer's is put back afterwards.
        Dim printerController As System.Drawing.Printing.PrintController = PrintDocument1.PrintController
        ' Changes the settings for the cable label page if necessary
        Try
            ' Only these two keys print in portrait; every other name, including an unknown one,
            ' falls through to landscape. Renaming either cable key in the definitions or the menu
            ' handlers would silently switch it to landscape.
            If myLabels.Name = "CableLabelCable" Then
                ' DefaultPageSettings is what the preview renders from, so orientation must be set
                ' before ShowDialog.
                PrintDocument1.DefaultPageSettings.Landscape = False
            ElseIf myLabels.Name = "CableLabelNarrow" Then
                PrintDocument1.DefaultPageSettings.Landscape = False
            Else
                PrintDocument1.DefaultPageSettings.Landscape = True
            End If
            ' Debug.WriteLine is compiled only into debug builds, so this has no effect in a
            ' release build.
            Debug.WriteLine(myLabels.TotalLabels)
            With PrintPreviewDialog1
                .WindowState = FormWindowState.Maximized
                ' ShowDialog blocks until the preview is closed; the preview drives the PrintPage
                ' calls that advance nThisLabel.
                .ShowDialog()
            End With
        Catch
            ' The message includes the error number and description from Err.
            Dim sMessage As String = "There was an error displaying the message box." & vbCrLf & Err().Number & vbCrLf & Err().Description
            MessageBox.Show(sMessage, "Print Preview Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            nThisLabel = 0
            PrintDocument1.PrintController = printerController
        End Try
    End Sub

    Private Sub CheckFit(ByVal sKey As String)
        Dim oLabelDetail As New clsLabelDetail
        oLabelDetail = CType(Definitions.LabelDefinitions(sKey), clsLabelDetail)
        Dim LabelRec As Rectangle = oLabelDetail.Size
        ' Measured in hundredths of an inch, the units a printed page is drawn in, so the result
        ' matches the printed output rather than the screen.
        Dim Measure As Graphics = Graphics.FromImage(New Bitmap(1, 1))
        Measure.PageUnit = GraphicsUnit.Inch
        Measure.PageScale = 0.01F
        Debug.WriteLine(myLabels.Name)
        ' Only the text at the current index nThisLabel is measured, against the font in
        ' Labels.Font.
        Dim textSize As SizeF = Measure.MeasureString(myLabels(nThisLabel), Labels.Font)
        Measure.Dispose()
        ' A warning only; the menu selection still goes ahead. Exceeding either width or height
        ' alone is enough to trigger it.
        If textSize.Width > LabelRec.Width Or textSize.Height > LabelRec.Height Then
            MessageBox.Show("The chosen font is too large for this type of label.  Either reduce the amount of text or reduce the font size.", "Font Warning", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    Private Function LabelTooBig(ByVal sLabelName As String) As Boolean

        Dim oLabelDetail As New clsLabelDetail
        LabelTooBig = False
        oLabelDetail = CType(Definitions.LabelDefinitions(sLabelName), clsLabelDetail)
        Dim LabelRec As Rectangle = oLabelDetail.Size
        Dim Measure As Graphics = Graphics.FromImage(New Bitmap(1, 1))
        Measure.PageUnit = GraphicsUnit.Inch
        Measure.PageScale = 0.01F
        Debug.WriteLine(myLabels.Name)
        Dim textSize As SizeF = Measure.MeasureString(myLabels(nThisLabel), Labels.Font)
        Measure.Dispose()
        ' The same measurement as CheckFit. A True result is what makes the print routines cancel
        ' the job.
        If textSize.Width > LabelRec.Width Or textSize.Height > LabelRec.Height Then
            LabelTooBig = True
        End If

    End Function

    Private Sub PrintLabelName(ByRef graph As Graphics)
        Dim brsh As New SolidBrush(Color.Black)
        Dim fnt As New Font("Arial", 6, FontStyle.Italic)
        ' A small 6-point italic tag at (4, 4) in page units marks which label type the sheet is
        ' for.
        graph.DrawString(myLabels.Name, fnt, brsh, 4, 4)
        fnt.Dispose()
        brsh.Dispose()

    End Sub

    Private Sub PrintLabelName(ByRef e As System.Drawing.Printing.PrintPageEventArgs)
        Dim brsh As New SolidBrush(Color.Black)
        Dim fnt As New Font("Arial", 6, FontStyle.Italic)
        ' Prints the page orientation next to the name, so each sheet shows whether it was laid
        ' out landscape or portrait.
        e.Graphics.DrawString("Landscpae = " & e.PageSettings.Landscape.ToString & " - " & myLabels.Name, fnt, brsh, 4, 4)
        fnt.Dispose()
        brsh.Dispose()

    End Sub

    Private Sub PrintAllLabelTypesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllLabelTypesToolStripMenuItem.Click
        ' Each entry is converted to clsLabelDetail; an entry of any other type would raise
        ' InvalidCastException and stop the loop.
        For Each oLabel As clsLabelDetail In Definitions.LabelDefinitions
            LabelType = oLabel
            ' The print routines look up LabelDefinitions by myLabels.Name, so LabelTitle must
            ' equal the key each definition is stored under.
            myLabels.Name = oLabel.LabelTitle
            ' The Cable Labels must be printed as Portrait, the rest are Landscape
            If myLabels.Name = "CableLabelCable" Then
                ' Orientation has to be set before Print, because the document takes its page
                ' settings from DefaultPageSettings when the job starts.
                PrintDocument1.DefaultPageSettings.Landscape = False
            ElseIf myLabels.Name = "CableLabelNarrow" Then
                PrintDocument1.DefaultPageSettings.Landscape = False
            Else
                PrintDocument1.DefaultPageSettings.Landscape = True
            End If
            PrintDocument1.Print()
            ' A title is logged only after its Print call returns, so the text box lists the jobs
            ' that were sent.
            txtPrintedLabelTypes.Text &= oLabel.LabelTitle & vbCrLf

        Next
    End Sub

#End Region

#Region " Rapid Net Panel - Individual Ports "

    ''' <summary>
    ''' Draws one page per call. Page position resets each time, but the label index nThisLabel
    ''' carries over between pages.
    ''' </summary>
    Public Sub PrintRapidNetPanelSingle(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Prints all labels required, filling all the pages that are needed as required

        Dim bTooBig As Boolean ' Local Private Function that works out if the label fits

        Dim Vmargin As Integer ' distance from the top margin

        Dim nTextY As Integer ' vertical position for the label text
        Dim nTextX As Integer ' horizontal position for the label text

        Dim oLabelDetail As clsLabelDetail ' Holds all the Label Definitions

        Dim nLabelsDrawn As Integer = 0 ' no labels drawn yet
        Dim CurrentRow As Integer = 0 ' starting at the top

        ' The horizontal size of a sticker sheet is 215.9 mm, A4 is 210 mm

        Dim textSize As SizeF

        Dim nTextcentre As Integer
        Dim nTextMiddle As Integer

        ' Measurements are in 1/100ths of an inch
        Dim LeftMargin As Integer = 20
        Dim TopMargin As Integer = 20

        Dim nborder As Integer = 1

        Dim nLeftMargin As Integer = 2

        Dim OutletsAcross As Integer = 4 ' Number of Outlets across the page

        ' With 4 outlets across this gives 2, which is added to each text's top position.
        Vmargin = CInt(OutletsAcross / 2)

        Dim Brsh As SolidBrush

        Dim nCellTop As Integer
        Dim nCellLeft As Integer

        Dim LabelRec As Rectangle
        Dim labelSize As SizeF

        e.PageSettings.Landscape = True
        oLabelDetail = CType(Definitions.LabelDefinitions(myLabels.Name), clsLabelDetail)

        ' Unit Single Port is 13mm wide, 46mm high

        LabelRec = oLabelDetail.Size
        ' The brush colour is fixed once per page, so a colour change partway through the job only
        ' shows from the next page.
        Brsh = New SolidBrush(Labels.Colour)

        labelSize = oLabelDetail.StripSize

        ' The fit check runs before anything is drawn on the page. Setting e.Cancel cancels the
        ' whole print job, not just this page.
        bTooBig = LabelTooBig(oLabelDetail.LabelTitle)
        If bTooBig = True Then
            MessageBox.Show("The text is too large to fit this label.  Please reduce the amount of text or the size of the font.", "Printing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
        Else

            ' The sheet tag is drawn before the cells, so a cell placed at the top-left corner is
            ' drawn over it.
            PrintLabelName(e.Graphics)

            Try
                ' The test sits after the body, so each page draws at least one cell. The page
                ' ends when RowsPerPage rows are full or nThisLabel reaches TotalLabels exactly;
                ' nThisLabel is a form field, so the next PrintPage call picks up at the following
                ' label.
                Do
                    ' The Text will be centred, so it's width and height will vary
                    ' Need to take into account half the width of each count
                    nTextcentre = CInt(textSize.Width / 2)
                    nTextMiddle = CInt(textSize.Height / 2)

                    ' Cell location
                    ' Set the next printing area left

                    ' Draws each the text for each unit - units per page times page = total labels to print,
                    ' hence if the units printed is less than that number, it is not finished

                    nCellTop = CInt(TopMargin + labelSize.Height * CurrentRow) ' Vertical position for the cell

                    ' For example, with labelSize.Width 50 and the fourth cell in the row
                    ' (nLabelsDrawn 3), X = 20 + 150 = 170.
                    nCellLeft = CInt(LeftMargin + labelSize.Width * nLabelsDrawn)          ' Horizontal position for the cell

                    ' Creates the Cell/Label with a black border and a white background
                    Using BGBrsh As New SolidBrush(Labels.BackgroundColour)
                        e.Graphics.FillRectangle(BGBrsh, nCellLeft, nCellTop, labelSize.Width, labelSize.Height)
                    End Using
                    ' Every cell gets a black outline whatever the background colour.
                    e.Graphics.DrawRectangle(Pens.Black, nCellLeft, nCellTop, labelSize.Width, labelSize.Height)

                    ' Measures the Size of the string for this particular printer
                    textSize = e.Graphics.MeasureString(myLabels.Item(nThisLabel), Labels.Font)

                    ' Vertically Position for the text - It is equal to the vertical (top) position for the label
                    ' Plus the margin
                    nTextY = TopMargin + LabelRec.Height * CurrentRow + Vmargin

                    ' Text positions step by Size while the boxes above step by StripSize, so text
                    ' stays centred in its box only when the two widths and heights agree.
                    nTextX = LeftMargin + LabelRec.Width * nLabelsDrawn   ' Sets the horizontal print point
                    ' nTextX is the horzontal starting point of the text and labelrec.width is the total width
                    ' of the label for the text
                    e.Graphics.DrawString(myLabels.Item(nThisLabel), Labels.Font, Brsh, CSng(nTextX + LabelRec.Width / 2 - textSize.Width / 2), CSng(nTextY + LabelRec.Height / 2 - textSize.Height / 2))

                    ' nLabelsDrawn is the column within the current row and restarts on each row;
                    ' nThisLabel is the index across the whole job.
                    nLabelsDrawn += 1 ' Increment the number of blanks drawn
                    nThisLabel += 1

                    ' Work out the number of rows drawn.
                    If nLabelsDrawn Mod (oLabelDetail.LabelsPerRow / oLabelDetail.Count) = 0 Then
                        CurrentRow += 1
                        nLabelsDrawn = 0
                    End If

                Loop Until CurrentRow = oLabelDetail.RowsPerPage Or nThisLabel = myLabels.TotalLabels
            Catch ex As Exception
                ' The exception is shown and the whole job is cancelled, as for text that is too
                ' big, so the same failure is not met again on page after page.
                MessageBox.Show(ex.ToString())
                e.Cancel = True
            End Try
            Brsh.Dispose()

            CurrentRow = 0

            ' An exact match ends the job; any other value asks for another page.
            If nThisLabel = myLabels.TotalLabels Then
                e.HasMorePages = False
            Else
                e.HasMorePages = True
            End If
            ' Repaints the preview so it shows the page just drawn.
            PrintPreviewDialog1.Invalidate()

        End If

    End Sub
#End Region

#Region " Single Outlets "

    Private Sub Print48PortPanel(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        e.PageSettings.Landscape = True
        PrintLabelName(e.Graphics)
    End Sub

    ''' <summary>
    ''' Lays out cells of LabelDefinitions(myLabels.Name).Size in a grid from a 20-unit border, one
    ''' page per call, continuing from nThisLabel.
    ''' </summary>
    Private Sub PrintOutlets(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        e.PageSettings.Landscape = True
        Dim bTooBig As Boolean ' Local Private Function that works out if the label fits
        Dim nLabelsDrawn As Integer = 0 ' Set out how many blank sections have been drawn
        Dim OutletsAcross As Integer = 4 ' Number of Outlets across the page
        Dim oLabelDetail As clsLabelDetail ' Holds all the Label Definitions
        Dim Brsh As SolidBrush
        Dim LabelRec As Rectangle
        Dim nLabelsDrawnY As Integer = 0 ' Set out how many Vertical Lines have been drawn
        Dim textsize As SizeF
        Dim nLabelsDrawnYbox As Integer
        Dim nLabelsDrawnXbox As Integer
        Dim nborderwidth As Integer = 20
        Dim nBorderY As Integer = 20
        ' Each Quad Outlet Box is 75mm wide and 30 or 50 mm high
        ' There are a maximum of 3 columns on the page
        ' There are 7 rows per page for 30mm high labels or 4 rows per page if 52.5mm high

        Brsh = New SolidBrush(Labels.Colour)
        oLabelDetail = CType(Definitions.LabelDefinitions(myLabels.Name), clsLabelDetail)

        LabelRec = oLabelDetail.Size

        bTooBig = LabelTooBig(oLabelDetail.LabelTitle)
        If bTooBig = True Then
            MessageBox.Show("The text is too large to fit this label.  Please reduce the amount of text or the size of the font.", "Printing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
        Else

            PrintLabelName(e.Graphics)

            Do

                ' Measured on the page's own Graphics so the centring matches what is printed.
                textsize = e.Graphics.MeasureString(myLabels.Item(nThisLabel), Labels.Font)
                ' The Text will be centred, so it's width and height will vary
                ' Need to take into account half the width of each count
                Dim ncentreWidthX As Integer = CInt(textsize.Width / 2)
                ' CInt rounds halves to even, so a text height of 25 gives 12 rather than 13 and
                ' the text can sit up to half a unit off centre.
                Dim nmiddleheight As Integer = CInt(textsize.Height / 2)

                ' Set the next printing area left

                ' Draws each the text for each unit - units per page times page = total labels to print,
                ' hence if the units printed is less than that number, it is not finished
                nLabelsDrawnYbox = nBorderY + LabelRec.Height * nLabelsDrawnY
                ' nborderwidth is the horz starting position for the sheet. LabelRec.Width is the size of each unit
                '  times the units drawn so far
                nLabelsDrawnXbox = (nborderwidth + LabelRec.Width * nLabelsDrawn)
                e.Graphics.FillRectangle(New SolidBrush(Labels.BackgroundColour), nLabelsDrawnXbox, nLabelsDrawnYbox, LabelRec.Width, LabelRec.Height) 'Creates the Cell/Label with a black border and a white background
                e.Graphics.DrawRectangle(System.Drawing.Pens.Black, nLabelsDrawnXbox, nLabelsDrawnYbox, LabelRec.Width, LabelRec.Height)
                ' For example, a box at X 610 that is 295 wide, holding text 120 wide, puts the
                ' text at 610 + 147.5 - 60 = 697.5.
                e.Graphics.DrawString(myLabels.Item(nThisLabel), Labels.Font, Brsh, CSng(nLabelsDrawnXbox + LabelRec.Width / 2 - ncentreWidthX), CSng(nLabelsDrawnYbox + LabelRec.Height / 2 - nmiddleheight))

                nLabelsDrawn += 1 ' Increment the number of blanks drawn
                nThisLabel += 1

                ' With LabelsPerRow 3, the third cell makes nLabelsDrawn 3, 3 Mod 3 is 0, and
                ' drawing moves to the next row.
                If nLabelsDrawn Mod oLabelDetail.LabelsPerRow = 0 Then
                    nLabelsDrawnY += 1
                    nLabelsDrawn = 0
                End If

            Loop Until nLabelsDrawnY = oLabelDetail.RowsPerPage Or nThisLabel = myLabels.TotalLabels

            nLabelsDrawnY = 0

            ' Only an exact match ends the job; otherwise the next page continues from nThisLabel.
            If nThisLabel = myLabels.TotalLabels Then
                e.HasMorePages = False
            Else
                e.HasMorePages = True
            End If
            PrintPreviewDialog1.Invalidate()

        End If

    End Sub
#End Region

#Region " Angled 6C Outlets "

    ''' <summary>
    ''' Same layout as PrintOutlets, except the text colour is refreshed for every cell.
    ''' </summary>
    Private Sub PrintAngled6COutlets(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        e.PageSettings.Landscape = True
        Dim bTooBig As Boolean ' Local Private Function that works out if the label fits
        Dim nLabelsDrawn As Integer = 0 ' Set out how many blank sections have been drawn
        Dim OutletsAcross As Integer = 4 ' Number of Outlets across the page
        Dim oLabelDetail As clsLabelDetail ' Holds all the Label Definitions
        Dim Brsh As SolidBrush
        Dim LabelRec As Rectangle
        Dim nLabelsDrawnY As Integer = 0 ' Set out how many Vertical Lines have been drawn
        Dim textsize As SizeF
        Dim nLabelsDrawnYbox As Integer
        Dim nLabelsDrawnXbox As Integer
        Dim nborderwidth As Integer = 20
        Dim nBorderY As Integer = 20
        ' Each Quad Outlet Box is 75mm wide and 30 or 50 mm high
        ' There are a maximum of 3 columns on the page
        ' There are 7 rows per page for 30mm high labels or 4 rows per page if 52.5mm high

        Brsh = New SolidBrush(Labels.Colour)
        oLabelDetail = CType(Definitions.LabelDefinitions(myLabels.Name), clsLabelDetail)

        LabelRec = oLabelDetail.Size


        bTooBig = LabelTooBig(oLabelDetail.LabelTitle)
        If bTooBig = True Then
            MessageBox.Show("The text is too large to fit this label.  Please reduce the amount of text or the size of the font.", "Printing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
        Else

            PrintLabelName(e.Graphics)
            Do

                textsize = e.Graphics.MeasureString(myLabels.Item(nThisLabel), Labels.Font)
                ' The Text will be centred, so it's width and height will vary
                ' Need to take into account half the width of each count
                Dim ncentreWidthX As Integer = CInt(textsize.Width / 2)
                Dim nmiddleheight As Integer = CInt(textsize.Height / 2)

                ' Set the next printing area left

                ' Draws each the text for each unit - units per page times page = total labels to print,
                ' hence if the units printed is less than that number, it is not finished
                nLabelsDrawnYbox = nBorderY + LabelRec.Height * nLabelsDrawnY
                ' nborderwidth is the horz starting position for the sheet. LabelRec.Width is the size of each unit
                '  times the units drawn so far
                nLabelsDrawnXbox = (nborderwidth + LabelRec.Width * nLabelsDrawn)
                e.Graphics.FillRectangle(New SolidBrush(Labels.BackgroundColour), nLabelsDrawnXbox, nLabelsDrawnYbox, LabelRec.Width, LabelRec.Height) 'Creates the Cell/Label with a black border and a white background
                e.Graphics.DrawRectangle(System.Drawing.Pens.Black, nLabelsDrawnXbox, nLabelsDrawnYbox, LabelRec.Width, LabelRec.Height)
                ' Reapplied for each cell so the current Labels.Colour is used even if it changes
                ' during the page.
                Brsh.Color = Labels.Colour
                e.Graphics.DrawString(myLabels.Item(nThisLabel), Labels.Font, Brsh, CSng(nLabelsDrawnXbox + LabelRec.Width / 2 - ncentreWidthX), CSng(nLabelsDrawnYbox + LabelRec.Height / 2 - nmiddleheight))

                nLabelsDrawn += 1 ' Increment the number of blanks drawn
                nThisLabel += 1

                ' A row ends after LabelsPerRow cells, and the page ends after RowsPerPage rows.
                If nLabelsDrawn Mod oLabelDetail.LabelsPerRow = 0 Then
                    nLabelsDrawnY += 1
                    nLabelsDrawn = 0
                End If

            Loop Until nLabelsDrawnY = oLabelDetail.RowsPerPage Or nThisLabel = myLabels.TotalLabels

            nLabelsDrawnY = 0

            If nThisLabel = myLabels.TotalLabels Then
                e.HasMorePages = False
            Else
                e.HasMorePages = True
            End If
            PrintPreviewDialog1.Invalidate()

        End If
    End Sub

#End Region

#Region " Individual Rapid Net POD "

    ''' <summary>
    ''' Cells here are sized by StripSize, a SizeF, rather than by the Rectangle in Size.
    ''' </summary>
    Private Sub PrintRapidNetPod(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' All you need to get these to work is the label pod type in the XML file and the
        ' string Global to call the pod type.

        e.PageSettings.Landscape = True
        Dim bTooBig As Boolean ' Local Private Function that works out if the label fits
        Dim nLabelsDrawn As Integer = 0 ' Set out how many blank sections have been drawn
        Dim OutletsAcross As Integer = 4 ' Number of Outlets across the page
        Dim oLabelDetail As clsLabelDetail ' Holds all the Label Definitions
        Dim Brsh As SolidBrush
        Dim LabelRec As SizeF
        Dim nLabelsDrawnY As Integer = 0 ' Set out how many Vertical Lines have been drawn
        Dim textsize As SizeF
        Dim nLabelsDrawnYbox As Integer
        Dim nLabelsDrawnXbox As Integer
        Dim nborderwidth As Integer = 20
        Dim nBorderY As Integer = 20
        ' Each Quad Outlet Box is 75mm wide and 30 or 50 mm high
        ' There are a maximum of 3 columns on the page
        ' There are 7 rows per page for 30mm high labels or 4 rows per page if 52.5mm high

        Brsh = New SolidBrush(Labels.Colour)
        oLabelDetail = CType(Definitions.LabelDefinitions(myLabels.Name), clsLabelDetail)

        ' Cell width and height keep their fractional parts, while the positions below are rounded
        ' to whole units.
        LabelRec = oLabelDetail.StripSize

        bTooBig = LabelTooBig(oLabelDetail.LabelTitle)
        If bTooBig = True Then
            MessageBox.Show("The text is too large to fit this label.  Please reduce the amount of text or the size of the font.", "Printing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
        Else

            PrintLabelName(e.Graphics)
            Do

                textsize = e.Graphics.MeasureString(myLabels.Item(nThisLabel), Labels.Font)
                ' The Text will be centred, so it's width and height will vary
                ' Need to take into account half the width of each count
                Dim ncentreWidthX As Integer = CInt(textsize.Width / 2)
                Dim nmiddleheight As Integer = CInt(textsize.Height / 2)

                ' Set the next printing area left

                ' Draws each the text for each unit - units per page times page = total labels to print,
                ' hence if the units printed is less than that number, it is not finished
                nLabelsDrawnYbox = CInt(nBorderY + LabelRec.Height * nLabelsDrawnY)
                ' nborderwidth is the horz starting position for the sheet. LabelRec.Width is the size of each unit
                '  times the units drawn so far
                nLabelsDrawnXbox = CInt(nborderwidth + LabelRec.Width * nLabelsDrawn)
                ' Positions are rounded with CInt while sizes stay fractional. For example, a
                ' width of 50.5 at column 3 gives 20 + 151.5 = 171.5, which rounds to 172, so
                ' neighbouring cells can overlap or leave a gap of under one unit.
                e.Graphics.FillRectangle(New SolidBrush(Labels.BackgroundColour), CSng(nLabelsDrawnXbox), CSng(nLabelsDrawnYbox), LabelRec.Width, LabelRec.Height) 'Creates the Cell/Label with a black border and a white background
                e.Graphics.DrawRectangle(System.Drawing.Pens.Black, CSng(nLabelsDrawnXbox), CSng(nLabelsDrawnYbox), LabelRec.Width, LabelRec.Height)

                ' The coordinates are already Single because LabelRec is a SizeF, so no CSng is
                ' needed here.
                e.Graphics.DrawString(myLabels.Item(nThisLabel), Labels.Font, Brsh, nLabelsDrawnXbox + LabelRec.Width / 2 - ncentreWidthX, nLabelsDrawnYbox + LabelRec.Height / 2 - nmiddleheight)

                nLabelsDrawn += 1 ' Increment the number of blanks drawn
                ' The index carries across pages through the form field.
                nThisLabel += 1

                If nLabelsDrawn Mod oLabelDetail.LabelsPerRow = 0 Then
                    nLabelsDrawnY += 1
                    nLabelsDrawn = 0
                End If

            Loop Until nLabelsDrawnY = oLabelDetail.RowsPerPage Or nThisLabel = myLabels.TotalLabels

            nLabelsDrawnY = 0

            ' The job stops only when every label up to TotalLabels has been drawn.
            If nThisLabel = myLabels.TotalLabels Then
                e.HasMorePages = False
            Else
                e.HasMorePages = True
            End If
            PrintPreviewDialog1.Invalidate()

        End If

    End Sub
#End Region
End Class
