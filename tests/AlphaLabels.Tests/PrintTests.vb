Imports System.Drawing.Printing

''' <summary>Print Preview and Print, through PrintDocument1_PrintPage and its print routines.</summary>
Public Class PrintTests

    ''' <summary>
    ''' Prints the current run to a preview, on the landscape page that PrintPreview sets, and
    ''' returns its pages.
    ''' </summary>
    Friend Shared Function PreviewImages(ByVal f As frmMain) As IEnumerable(Of Bitmap)
        ' A PreviewPrintController renders each page into an image instead of sending it to a
        ' printer. Landscape is set before Print so every page uses it, and GetPreviewPageInfo
        ' gives one image per page.
        Dim pc As New PreviewPrintController
        f.PrintDocument1.DefaultPageSettings.Landscape = True
        f.PrintDocument1.PrintController = pc
        f.PrintDocument1.Print()
        Return pc.GetPreviewPageInfo().Select(Function(p) CType(p.Image, Bitmap))
    End Function

    ' One type of each layout: single cells, strips of one line, strips that wrap.
    <Theory>
    <InlineData("GlobalSingleToolStripMenuItem", 200)>
    <InlineData("AlphaSnapHighDensityToolStripMenuItem", 500)>
    <InlineData("PortLabelsTwelveWayToolStripMenuItem", 1300)>
    Sub EveryPageButTheLastHoldsLabelsPerPage(ByVal itemName As String, ByVal count As Integer)
        Dim f = OpenMain()
        Try
            ' Each menu item is reached through its WithEvents backing field, "_" plus the item
            ' name, so a name from InlineData can choose it.
            CType(f.GetType().GetField("_" & itemName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), ToolStripMenuItem).PerformClick()
            f.txtNumericLast.Text = CStr(count)
            Dim ends As New List(Of Integer)
            ' This handler is added after the form's own, so it runs after it and records
            ' nThisLabel as left at the end of each page.
            AddHandler f.PrintDocument1.PrintPage, Sub(s, e) ends.Add(f.nThisLabel)
            Dim pages = PreviewImages(f).ToList()
            ' Every page being wider than tall confirms the landscape setting took effect.
            Assert.All(pages, Sub(p) Assert.True(p.Width > p.Height))
            Dim perPage As Integer = f.LabelType.LabelsPerPage
            ' With count labels and perPage a page, there are Ceiling(count / perPage) pages. Page
            ' i ends at (i + 1) × perPage, and after the last page nThisLabel returns to 0.
            Assert.Equal(CInt(Math.Ceiling(count / perPage)), ends.Count)
            For i = 0 To ends.Count - 2
                Assert.Equal((i + 1) * perPage, ends(i))
            Next
            Assert.Equal(0, ends.Last())
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub TextTooBigForTheCellCancelsTheJob()
        Dim f = OpenMain()
        Try
            ' A 48-point size raises the font warning as soon as it is chosen. WithModal returns
            ' the caption, then ": ", then the message text.
            Dim warning = WithModal(Sub() f.FontSizeToolStripComboBox.SelectedItem = CShort(48), Sub(m) Press(m, "OK"))
            Assert.StartsWith("Font Warning: The chosen font is too large", warning)
            Dim cancelled As New List(Of Boolean)
            AddHandler f.PrintDocument1.PrintPage, Sub(s, e) cancelled.Add(e.Cancel)
            ' Printing runs inside WithModal because the job shows an error message box that
            ' blocks until it is answered.
            Dim message = WithModal(Sub() PreviewImages(f), Sub(m) Press(m, "OK"))
            Assert.StartsWith("Printing Error: The text is too large to fit this label.", message)
            ' A single PrintPage call with Cancel set means the job stopped on its first page, and
            ' nThisLabel is reset to 0.
            Assert.Equal({True}, cancelled)
            Assert.Equal(0, f.nThisLabel)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub PrintAfterAJobCancelledPartwayStartsAtTheFirstLabel()
        Dim f = OpenMain()
        Try
            f.myLabels.Clear()
            For i = 1 To 240
                f.myLabels.add("a")
            Next
            ' 241 labels take two pages and 240 take one below, so this layout holds 240 a page
            ' and the oversized label falls on page 2.
            f.myLabels.add(New String("W"c, 20))
            Dim pages As Integer = 0
            AddHandler f.PrintDocument1.PrintPage, Sub(s, e) pages += 1
            ' The preview controller keeps the job off a real printer. The second click is not
            ' wrapped in WithModal, since no window is expected once the text fits.
            f.PrintDocument1.PrintController = New PreviewPrintController
            Dim message = WithModal(Sub() f.PrintToolStripButton.PerformClick(), Sub(m) Press(m, "OK"))
            Assert.StartsWith("Printing Error", message)
            Assert.Equal(2, pages)
            f.myLabels.RemoveAt(240)
            pages = 0
            f.PrintToolStripButton.PerformClick()
            Assert.Equal(1, pages)
            ' One page and nThisLabel back at 0 show the new job began at label 1 rather than
            ' where the cancelled one stopped.
            Assert.Equal(0, f.nThisLabel)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub EveryLabelTypesCellFitsItsStrip()
        For Each detail As clsLabelDetail In New clsLabelDefinitions().LabelDefinitions
            ' A cell's sides are the catalogue's rounded to whole units, so it is held against the rounded strip.
            Assert.True(detail.Size.Width <= Math.Round(detail.StripSize.Width) AndAlso detail.Size.Height <= Math.Round(detail.StripSize.Height), detail.LabelTitle)
        Next
    End Sub

    <Fact>
    Sub PrintPreviewFromToolbarAndFileMenuShowsEveryPage()
        Dim f = OpenMain()
        Try
            f.txtNumericLast.Text = "500"
            Dim pages As Integer = 0
            AddHandler f.PrintDocument1.PrintPage, Sub(s, e) pages += 1
            For Each preview As ToolStripItem In {f.PrintPreviewToolStripButton, f.PrintPreviewToolStripMenuItem1}
                pages = 0
                Dim shown As Form = Nothing
                WithModal(Sub() preview.PerformClick(), Sub(m)
                                                            shown = m
                                                            ' 500 labels at 240 a page is Ceiling(500 / 240) = 3
                                                            ' pages. The callback waits up to 20 seconds for all
                                                            ' three pages before closing the preview.
                                                            WaitFor(Function() pages = 3, 20)
                                                            m.Close()
                                                        End Sub)
                Assert.Same(f.PrintPreviewDialog1, shown)
                Assert.Equal(3, pages)
                ' Both preview entries leave the page in landscape.
                Assert.True(f.PrintDocument1.DefaultPageSettings.Landscape)
            Next
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub ToolbarPrintWritesEveryPageToThePrinter()
        Dim written = NewPdf(Sub(f)
                                 f.RapidNetSubFloorBoxToolStripMenuItem.PerformClick()
                                 ' 700 labels at 300 a page is Ceiling(700 / 300) = 3 PDF pages.
                                 f.txtNumericLast.Text = "700"
                                 f.PrintToolStripButton.PerformClick()
                             End Sub)
        ' RapidNetFloorBox holds 300 labels a page.
        Assert.Equal(3, PdfPages(written))
        ' Its first cell spans 22.9 to 84.9 hundredths of an inch across and 20 to 48 down, so
        ' label 1 is centred at 38.8 by 24.5 points.
        Dim words = Xml.Linq.XDocument.Parse(Run("pdftotext", "-f 1 -l 1 -bbox """ & written & """ -")).Descendants().Where(Function(w) w.Name.LocalName = "word")
        Dim first = words.First(Function(w) w.Value = "1")
        ' The centre of the word "1" may sit 2 points either side across and 3 points either side
        ' down.
        Assert.InRange((CDbl(first.@xMin) + CDbl(first.@xMax)) / 2, 36.8, 40.8)
        Assert.InRange((CDbl(first.@yMin) + CDbl(first.@yMax)) / 2, 21.5, 27.5)
    End Sub

    <Fact>
    Sub PrintAfterPrintPreviewStillReachesThePrinter()
        Dim written = NewPdf(Sub(f)
                                 f.txtNumericLast.Text = "500"
                                 Dim pages As Integer = 0
                                 AddHandler f.PrintDocument1.PrintPage, Sub(s, e) pages += 1
                                 WithModal(Sub() f.PrintPreviewToolStripMenuItem1.PerformClick(), Sub(m)
                                                                                                     WaitFor(Function() pages = 3, 20)
                                                                                                     m.Close()
                                                                                                 End Sub)
                                 ' Printing after the preview window has closed must still write
                                 ' all three pages to the PDF.
                                 f.PrintToolStripButton.PerformClick()
                             End Sub)
        Assert.Equal(3, PdfPages(written))
    End Sub

    ''' <summary>Runs a job on the main form and returns the PDF that the printer stand-in writes for it.</summary>
    Private Function NewPdf(ByVal job As Action(Of frmMain)) As String
        ' The printer writes its PDFs into the PDF folder under HOME.
        Dim folder = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        ' A new CUPS counts its jobs from 1 again and overwrites ~/PDF's old files, so go by write time.
        Dim started = Date.UtcNow
        Dim f = OpenMain()
        Try
            job(f)
        Finally
            CloseMain(f)
        End Try
        Dim written As String = Nothing
        ' Printing finishes outside the test's control, so the test polls for up to 60 seconds. It
        ' waits for a file written after the job began that pdfinfo reports as having at least one
        ' page.
        Assert.True(WaitFor(Function()
                                written = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder).FirstOrDefault(Function(p) IO.File.GetLastWriteTimeUtc(p) > started), Nothing)
                                Return written IsNot Nothing AndAlso PdfPages(written) > 0
                            End Function, 60))
        Return written
    End Function

    Private Function PdfPages(ByVal file As String) As Integer
        ' "Pages:" is 6 characters long, so Substring(6) leaves the count. A missing line, as in a
        ' file still being written, gives 0.
        Dim line = Run("pdfinfo", """" & file & """").Split(ChrW(10)).FirstOrDefault(Function(l) l.StartsWith("Pages:"))
        Return If(line Is Nothing, 0, CInt(line.Substring(6).Trim()))
    End Function

    Private Function Run(ByVal command As String, ByVal arguments As String) As String
        Dim info As New Diagnostics.ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using p = Diagnostics.Process.Start(info)
            ' Standard output is read to the end before WaitForExit, so a full output pipe cannot
            ' stall the child process while the test waits on it.
            Dim text = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return text
        End Using
    End Function

End Class
