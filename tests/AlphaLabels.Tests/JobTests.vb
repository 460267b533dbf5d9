''' <summary>One test for each job the main window offers, driven through its own controls.</summary>
Public Class JobTests

    <Fact>
    Sub NumericTabMakesTheRun()
        Dim f = OpenMain()
        Try
            ' Each text change regenerates the run at once, with no button press; 5 to 9 gives
            ' five labels.
            f.txtNumericFirst.Text = "5"
            f.txtNumericLast.Text = "9"
            Assert.Equal({"5", "6", "7", "8", "9"}, Listed(f.lstComplete))
            ' The four preview labels show the first four labels of the run.
            Assert.Equal({"5", "6", "7", "8"}, {f.lblNumeric1.Text, f.lblNumeric2.Text, f.lblNumeric3.Text, f.lblNumeric4.Text})
            Assert.Equal("Total Labels = 5", f.lblTotalLabels.Text)
            ' A non-numeric value is reported through ErrorProvider1 on that box rather than
            ' raising an exception.
            f.txtNumericLast.Text = "x"
            Assert.Equal("Please enter a numerical value", f.ErrorProvider1.GetError(f.txtNumericLast))
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub SimpleTabPutsFixedTextAndDelimiterBeforeTheNumber()
        Dim f = OpenMain()
        Try
            f.TabControl1.SelectedIndex = 1
            f.txtSimpleFirstFixed.Text = "PP"
            ' Delimiter index 3 is "-", as the expected labels show.
            f.cmbSimpleDelimiter.SelectedIndex = 3
            f.txtSimpleFirst.Text = "8"
            f.txtSimpleLast.Text = "11"
            Assert.Equal({"PP-8", "PP-9", "PP-10", "PP-11"}, Listed(f.lstComplete))
            Assert.Equal("PP-8", f.lblSimple1.Text)
            ' The last fixed text follows the first fixed text.
            Assert.Equal("PP", f.txtSimpleLastFixed.Text)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub AdvancedTabPutsTheSequenceAfterTheNumber()
        Dim f = OpenMain()
        Try
            f.TabControl1.SelectedIndex = 2
            f.txtAdvancedFirstFixed.Text = "FB"
            f.txtAdvancedFirstNum.Text = "1"
            f.txtAdvancedLastNum.Text = "2"
            f.cmbAdvancedSecondDelimiter.SelectedIndex = 3
            ' With both sequence boxes at index 1, each number gets A, B and C, and the number
            ' changes slowest.
            f.cmbAdvancedFirstSeq.SelectedIndex = 1
            f.cmbAdvancedLastSeq.SelectedIndex = 1
            Assert.Equal({"FB/1-A", "FB/1-B", "FB/1-C", "FB/2-A", "FB/2-B", "FB/2-C"}, Listed(f.lstComplete))
            ' Moving only the first sequence to index 2 changes the letters and gives two entries
            ' per number instead of three.
            f.cmbAdvancedFirstSeq.SelectedIndex = 2
            Assert.Equal({"FB/1-V", "FB/1-D", "FB/2-V", "FB/2-D"}, Listed(f.lstComplete))
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub AlternativeTabPutsTheSequenceBeforeTheNumber()
        Dim f = OpenMain()
        Try
            f.TabControl1.SelectedIndex = 3
            f.txtAltFirstConst.Text = "FB"
            f.cmbAltSecondDelim.SelectedIndex = 3
            f.cmbAltLastSeq.SelectedIndex = 1
            ' Here the number changes fastest: 1, 2, 3 each take the trailing value 1, and then
            ' all three repeat with 2.
            Assert.Equal({"FB/1-1", "FB/2-1", "FB/3-1", "FB/1-2", "FB/2-2", "FB/3-2"}, Listed(f.lstComplete))
            Assert.Equal("FB/1-1", f.lblAlt1.Text)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub CompleteTabJoinsFourRanges()
        Dim f = OpenMain()
        Try
            f.TabControl1.SelectedIndex = 4
            f.txtCompLastNum1.Text = "2"
            f.cmbCompDelim3.SelectedIndex = 3
            ' 16 = 2 × 2 × 2 × 2, so each of the four ranges yields two values here. The last
            ' range changes fastest, and item 15, the last of the sixteen, is 2/2/2-2.
            Assert.Equal(16, f.myLabels.TotalLabels)
            Assert.Equal({"1/1/1-1", "1/1/1-2", "1/1/2-1", "1/1/2-2"}, Listed(f.lstComplete).Take(4))
            Assert.Equal("2/2/2-2", f.lstComplete.Items(15))
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub FreeTextListIsEditedAndImported()
        Dim f = OpenMain()
        Dim file As String = IO.Path.GetTempFileName() & ".csv"
        Try
            f.TabControl1.SelectedIndex = 5
            f.btnClearLabel.PerformClick()
            ' TypeLine adds by pressing Enter, and the other two are added with btnAddLabel; both
            ' paths reach lstComplete.
            TypeLine(f.txtLabelText, "A")
            f.txtLabelText.Text = "B"
            f.btnAddLabel.PerformClick()
            f.txtLabelText.Text = "C"
            f.btnAddLabel.PerformClick()
            Assert.Equal({"A", "B", "C"}, Listed(f.lstComplete))
            f.lstLabels.SelectedIndex = 2
            ' Moving index 2 up swaps C with B.
            f.btnMoveLabelUp.PerformClick()
            Assert.Equal({"A", "C", "B"}, Listed(f.lstLabels))
            f.lstLabels.SelectedIndex = 0
            ' Moving index 0 down swaps A with C, and lstComplete follows the reordering.
            f.btnMoveLabelDown.PerformClick()
            Assert.Equal({"C", "A", "B"}, Listed(f.lstComplete))
            f.lstLabels.SelectedIndex = 1
            ' Index 1 is A, so C and B remain.
            f.btnDeleteLabel.PerformClick()
            Assert.Equal({"C", "B"}, Listed(f.lstLabels))
            IO.File.WriteAllLines(file, {"x", "y, z"})
            ' The import replaces the existing C and B rather than appending to them.
            WithModal(Sub() f.btnImportLabels.PerformClick(), Sub(m) ChooseFile(m, file))
            Assert.Equal({"x", "y, z"}, Listed(f.lstLabels))
            Assert.Equal({"x", "y, z"}, Listed(f.lstComplete))
            f.btnClearLabel.PerformClick()
            Assert.Empty(Listed(f.lstComplete))
        Finally
            CloseMain(f)
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Sub LeadingZerosRegenerateTheCurrentTab()
        Dim f = OpenMain()
        Try
            f.txtNumericLast.Text = "120"
            ' 120 has three digits, so the padding widens every label to three: 1 becomes 001,
            ' while item 119 stays 120. A second click turns the padding off and brings back the
            ' plain 1.
            f.PrintLeadingZerosToolStripMenuItem.PerformClick()
            Assert.Equal({"001", "002", "003", "004"}, Listed(f.lstComplete).Take(4))
            Assert.Equal("120", f.lstComplete.Items(119))
            f.PrintLeadingZerosToolStripMenuItem.PerformClick()
            Assert.Equal("1", f.lstComplete.Items(0))
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub EveryLabelTypeItemChoosesItsEntryAndTicksItselfAlone()
        Dim f = OpenMain()
        Try
            ' Only items that are Available are clicked; the rest are still checked to stay
            ' unticked.
            Dim items = Leaves(f.LabelTypeToolStripMenuItem).ToList()
            For Each item In items.Where(Function(i) i.Available)
                Dim before = f.pictboxProduct.Image
                item.PerformClick()
                ' Exactly one item is ticked after each click: the one just clicked.
                Assert.Equal({item}, items.Where(Function(i) i.Checked))
                Assert.Equal(f.myLabels.Name.ToLower(), f.LabelType.LabelTitle.ToLower())
                Assert.NotSame(before, f.pictboxProduct.Image)
                ' The expected count takes the run as 24 labels. For example, 3 rows of 4 per page
                ' gives Ceiling(24 / 12) = 2 pages.
                Dim pages = Math.Ceiling(24 / (f.LabelType.RowsPerPage * f.LabelType.LabelsPerRow))
                Assert.Equal("Total Printed Pages = " & pages, f.lblTotalPages.Text)
            Next
            ' Global is picked last, and its entry holds 384 labels a page.
            f.GlobalToolStripMenuItem.PerformClick()
            Assert.Equal(384, f.LabelType.LabelsPerPage)
        Finally
            CloseMain(f)
        End Try
    End Sub

    ''' <summary>
    ''' An item with no menu-item children is a leaf. OfType drops separators and other non-menu
    ''' entries, and the method recurses through every level of submenus.
    ''' </summary>
    Private Function Leaves(ByVal item As ToolStripMenuItem) As IEnumerable(Of ToolStripMenuItem)
        Dim children = item.DropDownItems.OfType(Of ToolStripMenuItem)()
        If Not children.Any() Then Return {item}
        Return children.SelectMany(Function(c) Leaves(c))
    End Function

    <Fact>
    Sub PageAndPrinterSetupOpenOnThePrintDocument()
        Dim f = OpenMain()
        Try
            ' WithModal returns the dialog caption, and Cancel closes the dialog; the Same check
            ' then shows the dialog was pointed at PrintDocument1.
            Assert.Equal("Page Setup", WithModal(Sub() f.PageSetupToolStripMenuItem.PerformClick(), Sub(m) Press(m, "Cancel")))
            Assert.Same(f.PrintDocument1, f.PageSetupDialog1.Document)
            Assert.Equal("Print", WithModal(Sub() f.PrinterSetupToolStripMenuItem.PerformClick(), Sub(m) Press(m, "Cancel")))
            Assert.Same(f.PrintDocument1, f.PrintDialog1.Document)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub FontChoicesReachThePreviewLabels()
        Dim f = OpenMain()
        Try
            WithModal(Sub() f.SetFontToolStripMenuItem.PerformClick(), Sub(m) ChooseFontSize(m, 12))
            Assert.Equal(12, f.lblNumeric1.Font.Size)
            WithModal(Sub() f.FontToolStripButton.PerformClick(), Sub(m) ChooseFontSize(m, 14))
            Assert.Equal(14, f.lblAdvanced4.Font.Size)
            ' The size box holds Short values, and a boxed Integer 10 is not Equal to a boxed
            ' Short 10, so IndexOf needs CShort to find it.
            f.FontSizeToolStripComboBox.SelectedIndex = f.FontSizeToolStripComboBox.Items.IndexOf(CShort(10))
            Assert.Equal(10, f.lblSimple2.Font.Size)
            ' Any family other than the current one is picked, so the change is visible on the
            ' label.
            Dim family = f.FontFamilyToolStripComboBox.Items.Cast(Of String).First(Function(n) n <> f.lblComp1.Font.Name)
            f.FontFamilyToolStripComboBox.SelectedItem = family
            Assert.Equal(family, f.lblComp1.Font.Name)
            ' Each style button toggles only its own bit: Bold and Underline give Bold Or
            ' Underline, then a second Bold clears it and Italic adds Italic, leaving Italic Or
            ' Underline.
            f.ToolStripButtonBold.PerformClick()
            f.ToolStripButtonUnderline.PerformClick()
            Assert.Equal(FontStyle.Bold Or FontStyle.Underline, f.lblAlt3.Font.Style)
            f.ToolStripButtonBold.PerformClick()
            f.ToolStripButtonItalic.PerformClick()
            Assert.Equal(FontStyle.Italic Or FontStyle.Underline, f.lblNumeric2.Font.Style)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub ColoursReachThePreviewAndPrintedLabels()
        Dim f = OpenMain()
        Try
            ' Menu and toolbar entries are mixed across foreground and background. Setting
            ' background Lime and then foreground Blue shows that neither choice undoes the other.
            WithModal(Sub() f.SetForegroundColourToolStripMenuItem.PerformClick(), Sub(m) ChooseColour(m, Color.Red))
            Assert.Equal(Color.Red.ToArgb(), f.lblNumeric1.ForeColor.ToArgb())
            WithModal(Sub() f.BackgroundColourToolStripButton.PerformClick(), Sub(m) ChooseColour(m, Color.Yellow))
            Assert.Equal(Color.Yellow.ToArgb(), f.lblComp4.BackColor.ToArgb())
            WithModal(Sub() f.SetBackgroundColourToolStripMenuItem.PerformClick(), Sub(m) ChooseColour(m, Color.Lime))
            WithModal(Sub() f.ForegroundColourToolStripButton.PerformClick(), Sub(m) ChooseColour(m, Color.Blue))
            Assert.Equal(Color.Blue.ToArgb(), f.lblSimple3.ForeColor.ToArgb())
            Assert.Equal(Color.Lime.ToArgb(), f.lblSimple3.BackColor.ToArgb())
            ' The first cell of an AlphaSnap 24 strip starts about 31 by 26 hundredths in.
            Dim page = PrintTests.PreviewImages(f).First()
            ' The printed page is sampled as well as the preview labels, so Lime here shows that
            ' the background colour reaches the drawn cell.
            Assert.Equal(Color.Lime.ToArgb(), page.GetPixel(35, 30).ToArgb())
        Finally
            CloseMain(f)
        End Try
    End Sub

End Class
