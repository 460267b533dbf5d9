' Draws labels onto print pages for the form's print job, and sets up the form and the controls
' that choose label style. Most Print routines handle one PrintPage call. They look up the
' clsLabelDetail named by myLabels.Name, cancel the job if LabelTooBig reports the title won't
' fit, and print the title with PrintLabelName. They then lay labels out in a grid starting at the
' form-level index nThisLabel, advancing it as they go. While labels remain, HasMorePages is set
' true, so the next PrintPage call resumes where this page stopped. Many product routines only
' forward to PrintMegabandOutlets or PrintPortStrips, so their layouts differ only by definition
' values; the rest loads the form and pushes colour and font choices from Labels into the
' on-screen preview labels.
Option Strict On
Imports System.Drawing.Printing
Imports System.Windows.Forms.DialogResult
Imports System.Math
Imports System.Enum
Imports System.Reflection

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out one page of single cells, each the size of the definition's StripSize, in a grid
    ''' LabelsPerRow wide and RowsPerPage deep, starting at nThisLabel. The single-cell wrappers
    ''' further down forward here, so a change to this method changes all of them.
    ''' </summary>
    Private Sub PrintMegabandOutlets(ByVal e As PrintPageEventArgs)

        e.PageSettings.Landscape = True


        Dim bTooBig As Boolean
        Dim nLabelsPerRow As Integer
        Dim nRow As Integer
        Dim nCol As Integer
        Dim nTop As Integer
        Dim thisLabelDetail As clsLabelDetail
        Dim nLabelLeft As Integer
        Dim myBrush As SolidBrush
        Dim labelSize As SizeF
        Dim textSize As SizeF
        Dim StringWidth As Integer
        Dim StringHeight As Integer
        ' The grid's top-left corner on the page, in the page Graphics' drawing units.
        Dim MyLeftMargin As Integer = 20
        Dim MyTopMargin As Integer = 20
        nLabelsPerRow = 4

        myBrush = New SolidBrush(Labels.Colour)

        ' The definition is found by the name held in myLabels, so myLabels.Name must be a key of
        ' LabelDefinitions; CType throws if the item found is not a clsLabelDetail.
        thisLabelDetail = CType(Definitions.LabelDefinitions.Item(myLabels.Name), clsLabelDetail)

        ' StripSize is a SizeF, so the positions built from it below are fractional and need CInt
        ' before they are stored as Integer coordinates.
        labelSize = thisLabelDetail.StripSize

        ' Verify the label will fit

        bTooBig = LabelTooBig(thisLabelDetail.LabelTitle)

        ' The title fit is checked before anything is drawn. Setting Cancel stops the whole print
        ' job rather than just this page, which leaves the user free to edit the text and print
        ' again.
        If bTooBig = True Then
            MessageBox.Show("The text is too large to fit this label.  Please reduce the amount of text or the size of the font.", "Printing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' allow the user to change the text
            e.Cancel = True
            Exit Sub          'If there was a error then exit the sub
        End If

        ' The label name is printed at the top of every page, before the grid.
        PrintLabelName(e.Graphics)

        ' Do...Loop While runs the body before testing, so each call draws at least one label; a
        ' page should only be requested while nThisLabel is below TotalLabels.
        Do
            With e.Graphics
                ' The text is measured on the page's own Graphics with the same font that
                ' DrawString uses, so the centring matches what is drawn.
                textSize = e.Graphics.MeasureString(myLabels.Item(nThisLabel), Labels.Font)

                ' Half the text size, rounded, is taken off the cell centre below. Example: a cell
                ' 100 wide at left 20 with text 41 wide gives CInt(20.5) = 20 (CInt rounds halves
                ' to even), so x = 20 + 50 - 20 = 50.
                StringWidth = CInt(textSize.Width / 2)
                StringHeight = CInt(textSize.Height / 2)

                ' Cell origin is the margin plus size times the row or column index; e.g. row 2
                ' with a height of 30 gives a top of 20 + 60 = 80.
                nTop = CInt(MyTopMargin + (labelSize.Height * nRow))
                nLabelLeft = CInt(MyLeftMargin + (labelSize.Width * nCol))

                ' The background brush is made and disposed per cell. The fill goes first so the
                ' outline and text land on top of it.
                Using bgBrush As New SolidBrush(Labels.BackgroundColour)
                    .FillRectangle(bgBrush, nLabelLeft, nTop, labelSize.Width, labelSize.Height)
                End Using

                ' Outlines each cell in black over its fill.
                .DrawRectangle(System.Drawing.Pens.Black, nLabelLeft, nTop, labelSize.Width, labelSize.Height)

                .DrawString(myLabels.Item(nThisLabel), _
                            Labels.Font, _
                            myBrush, _
                            nLabelLeft + (labelSize.Width / 2) - StringWidth, _
                            nTop + (labelSize.Height / 2) - StringHeight)
            End With

            ' The column and the label index advance together. nThisLabel is a form field, so its
            ' value carries over into the next PrintPage call.
            nCol += 1
            nThisLabel += 1

            ' Wraps to a new row once the column count reaches LabelsPerRow: with 4 per row, the
            ' fourth label leaves nCol = 4, 4 Mod 4 = 0, so nRow becomes 1 and nCol 0.
            If nCol Mod thisLabelDetail.LabelsPerRow = 0 Then
                nRow += 1
                nCol = 0
            End If

        Loop While Not (nRow = thisLabelDetail.RowsPerPage Or nThisLabel = myLabels.TotalLabels)

        '  Decide if this will be the last set of labels or if we need to print again

        nRow = 0
        '  More than just one page to print
        If nThisLabel = myLabels.TotalLabels Then
            ' Example: with 4 per row and 3 rows, 30 labels print as pages of 12, 12 and 6, and
            ' only after the third page does nThisLabel equal TotalLabels.
            e.HasMorePages = False
        Else
            ' True makes the print framework raise PrintPage again, which comes back into this
            ' method at the saved nThisLabel.
            e.HasMorePages = True
        End If

        ' Asks the preview dialog to repaint.
        PrintPreviewDialog1.Invalidate()

    End Sub
#Region "Window Sill Boxes"
    ''' <summary>
    ''' Same grid as PrintMegabandOutlets, but cells take the definition's Size, a Rectangle, so
    ''' positions stay Integer until centring needs Single.
    ''' </summary>
    Private Sub PrintWindowSillBox(ByVal e As PrintPageEventArgs)

        e.PageSettings.Landscape = True


        Dim bTooBig As Boolean
        Dim nLabelsPerRow As Integer
        Dim nRow As Integer
        Dim nCol As Integer
        Dim nTop As Integer
        Dim thisLabelDetail As clsLabelDetail
        Dim nLabelLeft As Integer
        Dim myBrush As SolidBrush
        Dim labelSize As Rectangle
        Dim textSize As SizeF
        Dim StringWidth As Integer
        Dim StringHeight As Integer
        Dim MyLeftMargin As Integer = 20
        Dim MyTopMargin As Integer = 20
        nLabelsPerRow = 4

        myBrush = New SolidBrush(Labels.Colour)
        thisLabelDetail = CType(Definitions.LabelDefinitions.Item(myLabels.Name), clsLabelDetail)

        ' Only the Rectangle's Width and Height are used; its location plays no part in the
        ' layout.
        labelSize = thisLabelDetail.Size

        ' Verify the label will fit

        bTooBig = LabelTooBig(thisLabelDetail.LabelTitle)

        If bTooBig = True Then
            MessageBox.Show("The text is too large to fit this label.  Please reduce the amount of text or the size of the font.", "Printing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' allow the user to change the text
            e.Cancel = True
            Exit Sub          'If there was a error then exit the sub
        End If

        PrintLabelName(e.Graphics)

        Do
            With e.Graphics
                textSize = e.Graphics.MeasureString(myLabels.Item(nThisLabel), Labels.Font)

                StringWidth = CInt(textSize.Width / 2)
                StringHeight = CInt(textSize.Height / 2)

                ' All terms are Integer here, so unlike the SizeF case no rounding is needed.
                nTop = MyTopMargin + (labelSize.Height * nRow)
                nLabelLeft = MyLeftMargin + (labelSize.Width * nCol)

                ' The fill goes before the outline and the text so both stay visible.
                .FillRectangle(New SolidBrush(Labels.BackgroundColour), nLabelLeft, nTop, labelSize.Width, labelSize.Height)

                .DrawRectangle(System.Drawing.Pens.Black, nLabelLeft, nTop, labelSize.Width, labelSize.Height)

                ' In VB, / always divides as Double, so an odd width keeps its half unit; CSng
                ' narrows the result for DrawString.
                .DrawString(myLabels.Item(nThisLabel), _
                            Labels.Font, _
                            myBrush, _
                            CSng(nLabelLeft + (labelSize.Width / 2) - StringWidth), _
                            CSng(nTop + (labelSize.Height / 2) - StringHeight))
            End With

            nCol += 1
            nThisLabel += 1

            ' Same row wrap as above, driven by the definition's LabelsPerRow.
            If nCol Mod thisLabelDetail.LabelsPerRow = 0 Then
                nRow += 1
                nCol = 0
            End If

        Loop While Not (nRow = thisLabelDetail.RowsPerPage Or nThisLabel = myLabels.TotalLabels)

        '  Decide if this will be the last set of labels or if we need to print again

        nRow = 0
        '  More than just one page to print
        If nThisLabel = myLabels.TotalLabels Then
            ' All labels are drawn, so the job ends after this page.
            e.HasMorePages = False
        Else
            ' Labels remain, so another PrintPage call follows.
            e.HasMorePages = True
        End If

        PrintPreviewDialog1.Invalidate()

    End Sub
#End Region
#Region " Overmoulded RJ45 "

    ''' <summary>
    ''' Prints one page of overmoulded RJ45 cells. It leaves page orientation and the title alone,
    ''' and it fills with LabelColour and writes with FontColour instead of the colours held in
    ''' Labels.
    ''' </summary>
    Private Sub PrintOvermouldedRJ45(ByVal e As PrintPageEventArgs)

        Dim bTooBig As Boolean
        Dim nLabelsPerRow As Integer
        Dim nRow As Integer
        Dim nCol As Integer
        Dim nTop As Integer
        Dim thisLabelDetail As clsLabelDetail
        Dim nLabelLeft As Integer
        Dim labelSize As Rectangle
        Dim textSize As SizeF
        Dim StringHeight As Integer
        Dim StringWidth As Integer
        ' x and y act as the left and top margins of the grid.
        Dim x As Integer = 20
        Dim y As Integer = 20
        nLabelsPerRow = 4
        ' Looked up by myLabels.Name, as in the other routines; only Size and LabelTitle are read
        ' from it here.
        thisLabelDetail = CType(Definitions.LabelDefinitions.Item(myLabels.Name), clsLabelDetail)
        labelSize = thisLabelDetail.Size

        ' Verify the label will fit

        bTooBig = LabelTooBig(thisLabelDetail.LabelTitle)

        ' Same fit check and job cancel as the other layouts.
        If bTooBig = True Then
            MessageBox.Show("The text is too large to fit this label.  Please reduce the amount of text or the size of the font.", "Printing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' allow the user to change the text
            e.Cancel = True
            Exit Sub          'If there was a error then exit the sub
        End If

        Do

            With e.Graphics
                ' get the text height and width
                textSize = e.Graphics.MeasureString(myLabels.Item(nThisLabel), Labels.Font)
                StringWidth = CInt(textSize.Width / 2)
                StringHeight = CInt(textSize.Height / 2)
                ' Cell origin from the fixed 20-unit offsets plus size times the row or column
                ' index.
                nTop = y + (labelSize.Height * nRow)
                nLabelLeft = x + (labelSize.Width * nCol)

                ' Both brushes are created and disposed per cell by the Using block.
                Using fillBrush As New SolidBrush(LabelColour), textBrush As New SolidBrush(FontColour)
                    ' fill in rectangle with the required colour
                    .FillRectangle(fillBrush, nLabelLeft, nTop, labelSize.Width, labelSize.Height)

                    ' draw box around the area to be filled
                    .DrawRectangle(Pens.Black, nLabelLeft, nTop, labelSize.Width, labelSize.Height)

                    ' draw the text
                    .DrawString(myLabels.Item(nThisLabel), _
                                Labels.Font, _
                                textBrush, _
                                CSng(nLabelLeft + (labelSize.Width / 2) - StringWidth), _
                                CSng(nTop + (labelSize.Height / 2) - StringHeight))
                End Using
            End With
            nCol += 1
            nThisLabel += 1

            ' Columns wrap at a fixed 40 and the page ends after 25 rows, values taken here rather
            ' than from the definition, so a page holds up to 40 × 25 = 1000 cells.
            If nCol Mod 40 = 0 Then
                nRow += 1
                nCol = 0
            End If

        Loop While Not (nRow = 25 Or nThisLabel = myLabels.TotalLabels)

        '  Decide if this will be the last set of labels or if we need to print again

        nRow = 0
        '  More than just one page to print
        If nThisLabel = myLabels.TotalLabels Then
            ' Nothing left to print, so the job ends.
            e.HasMorePages = False
        Else
            ' Labels remain, so PrintPage is raised again.
            e.HasMorePages = True
        End If

        PrintPreviewDialog1.Invalidate()

    End Sub
#End Region
#Region "Cable Label"

    ''' <summary>
    ''' Prints a portrait page of cable labels. Rows are pushed apart by an extra nYOffset, and
    ''' cells are filled but get no outline.
    ''' </summary>
    Private Sub PrintCableLabel(ByVal e As PrintPageEventArgs)

        ' Cable labels print in portrait, unlike the landscape layouts around them.
        e.PageSettings.Landscape = False


        Dim bTooBig As Boolean
        Dim nLabelsPerRow As Integer
        Dim nRow As Integer
        Dim nCol As Integer
        Dim nTop As Integer
        Dim thisLabelDetail As clsLabelDetail
        Dim nLabelLeft As Integer
        Dim myBrush As SolidBrush
        Dim labelSize As Rectangle
        Dim textSize As SizeF
        Dim StringWidth As Integer
        Dim StringHeight As Integer
        Dim nYOffset As Double
        ' The margins here are wider than the 20-unit ones of the landscape grids.
        Dim MyLeftMargin As Integer = 36
        Dim MyTopMargin As Integer = 50
        nLabelsPerRow = 4
        ' The extra gap between rows is 24.6 × 4 = 98.4 units, added once per row index.
        nYOffset = 24.6 * nLabelsPerRow

        myBrush = New SolidBrush(Labels.Colour)
        ' The definition is looked up under myLabels.Name.
        thisLabelDetail = CType(Definitions.LabelDefinitions.Item(myLabels.Name), clsLabelDetail)
        labelSize = thisLabelDetail.Size
        ' Verify the label will fit

        bTooBig = LabelTooBig(thisLabelDetail.LabelTitle)

        If bTooBig = True Then
            MessageBox.Show("The text is too large to fit this label.  Please reduce the amount of text or the size of the font.", "Printing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' allow the user to change the text
            e.Cancel = True
            Exit Sub          'If there was a error then exit the sub
        End If

        ' Title first, then the grid.
        PrintLabelName(e.Graphics)

        Do
            With e.Graphics
                textSize = e.Graphics.MeasureString(myLabels.Item(nThisLabel), Labels.Font)

                StringWidth = CInt(textSize.Width / 2)
                StringHeight = CInt(textSize.Height / 2)

                ' The Double offset makes the sum a Double, hence the CInt. Example: height 30,
                ' row 2 gives 50 + 60 + 196.8 = 306.8, which rounds to 307.
                nTop = CInt(MyTopMargin + (labelSize.Height * nRow) + (nYOffset * nRow))
                nLabelLeft = MyLeftMargin + (labelSize.Width * nCol)

                ' No DrawRectangle follows, so cable labels get a fill but no outline.
                .FillRectangle(New SolidBrush(Labels.BackgroundColour), nLabelLeft, nTop, labelSize.Width, labelSize.Height)

                ' Text is centred in the cell with the rounded half-sizes from above.
                .DrawString(myLabels.Item(nThisLabel), _
                            Labels.Font, _
                            myBrush, _
                            CSng(nLabelLeft + (labelSize.Width / 2) - StringWidth), _
                            CSng(nTop + (labelSize.Height / 2) - StringHeight))
            End With

            nCol += 1
            nThisLabel += 1

            ' Row wrap uses the definition's LabelsPerRow.
            If nCol Mod thisLabelDetail.LabelsPerRow = 0 Then
                nRow += 1
                nCol = 0
            End If

        Loop While Not (nRow = thisLabelDetail.RowsPerPage Or nThisLabel = myLabels.TotalLabels)

        '  Decide if this will be the last set of labels or if we need to print again

        nRow = 0
        '  More than just one page to print
        If nThisLabel = myLabels.TotalLabels Then
            ' Every label has been printed.
            e.HasMorePages = False
        Else
            ' More labels remain for another page.
            e.HasMorePages = True
        End If

        PrintPreviewDialog1.Invalidate()

    End Sub

    ''' <summary>
    ''' Same as PrintCableLabel but with a 15-unit left margin. The too-big case uses Else instead
    ''' of an early exit, so the debug line at the end runs on both paths.
    ''' </summary>
    Private Sub PrintCableLabelNarrow(ByVal e As PrintPageEventArgs)

        e.PageSettings.Landscape = False


        Dim bTooBig As Boolean
        Dim nLabelsPerRow As Integer
        Dim nRow As Integer
        Dim nCol As Integer
        Dim nTop As Integer
        Dim thisLabelDetail As clsLabelDetail
        Dim nLabelLeft As Integer
        Dim myBrush As SolidBrush
        Dim labelSize As Rectangle
        Dim textSize As SizeF
        Dim StringWidth As Integer
        Dim StringHeight As Integer
        Dim nYOffset As Double
        ' Narrower left margin; the top margin matches PrintCableLabel.
        Dim MyLeftMargin As Integer = 15
        Dim MyTopMargin As Integer = 50
        nLabelsPerRow = 4
        ' Same 98.4-unit row gap as PrintCableLabel.
        nYOffset = 24.6 * nLabelsPerRow

        myBrush = New SolidBrush(Labels.Colour)
        thisLabelDetail = CType(Definitions.LabelDefinitions.Item(myLabels.Name), clsLabelDetail)
        labelSize = thisLabelDetail.Size
        ' Verify the label will fit

        bTooBig = LabelTooBig(thisLabelDetail.LabelTitle)

        ' On this path nothing is drawn and HasMorePages is not touched.
        If bTooBig = True Then
            MessageBox.Show("The text is too large to fit this label.  Please reduce the amount of text or the size of the font.", "Printing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' allow the user to change the text
            e.Cancel = True
        Else

            ' The title is printed only once the fit check passes.
            PrintLabelName(e.Graphics)

            Do
                With e.Graphics
                    textSize = e.Graphics.MeasureString(myLabels.Item(nThisLabel), Labels.Font)

                    StringWidth = CInt(textSize.Width / 2)
                    StringHeight = CInt(textSize.Height / 2)

                    ' Row top includes the accumulated gap, as in PrintCableLabel.
                    nTop = CInt(MyTopMargin + (labelSize.Height * nRow) + (nYOffset * nRow))
                    nLabelLeft = MyLeftMargin + (labelSize.Width * nCol)


                    .FillRectangle(New SolidBrush(Labels.BackgroundColour), nLabelLeft, nTop, labelSize.Width, labelSize.Height)

                    .DrawString(myLabels.Item(nThisLabel), _
                                Labels.Font, _
                                myBrush, _
                                CSng(nLabelLeft + (labelSize.Width / 2) - StringWidth), _
                                CSng(nTop + (labelSize.Height / 2) - StringHeight))
                End With

                nCol += 1
                nThisLabel += 1

                ' Wrap after LabelsPerRow cells.
                If nCol Mod thisLabelDetail.LabelsPerRow = 0 Then
                    nRow += 1
                    nCol = 0
                End If

            Loop While Not (nRow = thisLabelDetail.RowsPerPage Or nThisLabel = myLabels.TotalLabels)

            '  Decide if this will be the last set of labels or if we need to print again

            nRow = 0
            '  More than just one page to print
            If nThisLabel = myLabels.TotalLabels Then
                ' Last page.
                e.HasMorePages = False
            Else
                ' Another page follows.
                e.HasMorePages = True
            End If

            PrintPreviewDialog1.Invalidate()
        End If

        ' Writes the page orientation to the debug output after either outcome.
        System.Diagnostics.Debug.WriteLine("Landscape (Cable stop) = " & e.PageSettings.Landscape.ToString)
    End Sub
#End Region

    ''' <summary>
    ''' Same grid as PrintWindowSillBox, except that the text and background brushes are made once
    ''' per page and reused for every cell.
    ''' </summary>
    Private Sub PrintInterlockOutlet(ByVal e As PrintPageEventArgs)

        e.PageSettings.Landscape = True


        Dim bTooBig As Boolean
        Dim nLabelsPerRow As Integer
        Dim nRow As Integer
        Dim nCol As Integer
        Dim nTop As Integer
        Dim thisLabelDetail As clsLabelDetail
        Dim nLabelLeft As Integer
        Dim myBrush As SolidBrush
        Dim MyBackGroundBrush As SolidBrush
        Dim labelSize As Rectangle
        Dim textSize As SizeF
        Dim StringWidth As Integer
        Dim StringHeight As Integer
        Dim MyLeftMargin As Integer = 20
        Dim MyTopMargin As Integer = 20
        nLabelsPerRow = 4

        myBrush = New SolidBrush(Labels.Colour)
        ' One background brush serves every cell on the page.
        MyBackGroundBrush = New SolidBrush(Labels.BackgroundColour)
        thisLabelDetail = CType(Definitions.LabelDefinitions.Item(myLabels.Name), clsLabelDetail)
        ' Cells use the Rectangle Size of the definition.
        labelSize = thisLabelDetail.Size
        ' Verify the label will fit

        bTooBig = LabelTooBig(thisLabelDetail.LabelTitle)

        ' Same fit check and job cancel.
        If bTooBig = True Then
            MessageBox.Show("The text is too large to fit this label.  Please reduce the amount of text or the size of the font.", "Printing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' allow the user to change the text
            e.Cancel = True
            Exit Sub          'If there was a error then exit the sub
        End If

        PrintLabelName(e.Graphics)

        Do
            With e.Graphics
                textSize = e.Graphics.MeasureString(myLabels.Item(nThisLabel), Labels.Font)

                StringWidth = CInt(textSize.Width / 2)
                StringHeight = CInt(textSize.Height / 2)

                ' Integer origin from the margins and the cell size.
                nTop = MyTopMargin + (labelSize.Height * nRow)
                nLabelLeft = MyLeftMargin + (labelSize.Width * nCol)

                ' The shared background brush is filled before the outline and the text.
                .FillRectangle(MyBackGroundBrush, nLabelLeft, nTop, labelSize.Width, labelSize.Height)

                .DrawRectangle(System.Drawing.Pens.Black, nLabelLeft, nTop, labelSize.Width, labelSize.Height)

                .DrawString(myLabels.Item(nThisLabel), _
                            Labels.Font, _
                            myBrush, _
                            CSng(nLabelLeft + (labelSize.Width / 2) - StringWidth), _
                            CSng(nTop + (labelSize.Height / 2) - StringHeight))
            End With

            nCol += 1
            nThisLabel += 1

            ' Wrap to the next row after LabelsPerRow cells.
            If nCol Mod thisLabelDetail.LabelsPerRow = 0 Then
                nRow += 1
                nCol = 0
            End If

        Loop While Not (nRow = thisLabelDetail.RowsPerPage Or nThisLabel = myLabels.TotalLabels)

        '  Decide if this will be the last set of labels or if we need to print again

        nRow = 0
        '  More than just one page to print
        If nThisLabel = myLabels.TotalLabels Then
            ' All labels are printed.
            e.HasMorePages = False
        Else
            ' Labels remain for the next page.
            e.HasMorePages = True
        End If

        PrintPreviewDialog1.Invalidate()

    End Sub

#Region " Single Cells "

    ' One label a cell of StripSize, LabelsPerRow cells a row: the layout of PrintMegabandOutlets.

    Private Sub PrintGlobalSinglesPanel(ByVal e As PrintPageEventArgs)
        ' Forwards unchanged; the cell size and counts come from whichever definition
        ' myLabels.Name names.
        PrintMegabandOutlets(e)
    End Sub

    ''' <summary>
    ''' Same single-cell layout, driven by its own definition.
    ''' </summary>
    Private Sub PrintGlobalPanelBottom(ByVal e As PrintPageEventArgs)
        PrintMegabandOutlets(e)
    End Sub

    ''' <summary>
    ''' Same single-cell layout, driven by its own definition.
    ''' </summary>
    Private Sub PrintSwingFrameSingle(ByVal e As PrintPageEventArgs)
        PrintMegabandOutlets(e)
    End Sub

#End Region

#Region " Port Strips "

    ''' <summary>
    ''' Prints one landscape page of port strips per call, starting at nThisLabel. A strip of
    ''' StripSize holds Count cells of Size spread evenly along it; where fewer than Count fit
    ''' across, the cells wrap to a further line inside the strip. LabelsPerRow \ Count strips make
    ''' a row and RowsPerPage rows a page.
    ''' </summary>
    Private Sub PrintPortStrips(ByVal e As PrintPageEventArgs)

        ' Port strips always print in landscape.
        e.PageSettings.Landscape = True

        Dim bTooBig As Boolean
        Dim nRow As Integer
        Dim nStrip As Integer
        Dim nCell As Integer
        Dim nStripsPerRow As Integer
        Dim nCellsAcross As Integer
        Dim nLines As Integer
        Dim nGapX As Single
        Dim nGapY As Single
        Dim nStripLeft As Single
        Dim nStripTop As Single
        Dim nTop As Single
        Dim nLabelLeft As Single
        Dim thisLabelDetail As clsLabelDetail
        Dim myBrush As SolidBrush
        Dim labelSize As Rectangle
        Dim stripSize As SizeF
        Dim textSize As SizeF
        Dim MyLeftMargin As Integer = 20
        Dim MyTopMargin As Integer = 20

        ' The text brush is made once per page; the background brush is made per cell below.
        myBrush = New SolidBrush(Labels.Colour)

        ' The definition found under myLabels.Name supplies Size, StripSize, Count, LabelsPerRow
        ' and RowsPerPage.
        thisLabelDetail = CType(Definitions.LabelDefinitions.Item(myLabels.Name), clsLabelDetail)

        labelSize = thisLabelDetail.Size
        ' Size is one cell; StripSize is the whole strip that holds Count cells.
        stripSize = thisLabelDetail.StripSize

        ' Verify the label will fit

        bTooBig = LabelTooBig(thisLabelDetail.LabelTitle)

        ' Same fit check and job cancel as the other layouts.
        If bTooBig = True Then
            MessageBox.Show("The text is too large to fit this label.  Please reduce the amount of text or the size of the font.", "Printing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' allow the user to change the text
            e.Cancel = True
            Exit Sub          'If there was a error then exit the sub
        End If

        ' Cells that fit across the strip, the lines they take, and the even gaps around them.
        ' Example: 12 cells 63 wide on a strip 394 wide give two lines of six.
        nCellsAcross = Min(CInt(thisLabelDetail.Count), CInt(Floor(stripSize.Width / labelSize.Width)))
        ' Ceiling of a Double division counts a part-filled last line: 16 cells with 6 across give
        ' 16 / 6 ≈ 2.67, so 3 lines.
        nLines = CInt(Ceiling(thisLabelDetail.Count / nCellsAcross))
        ' Leftover width is shared among one more gap than there are cells, so the space at each
        ' end matches the space between cells: 394 - 6 × 63 = 16 over 7 gaps ≈ 2.29 each.
        nGapX = (stripSize.Width - nCellsAcross * labelSize.Width) / (nCellsAcross + 1)
        ' Same for height: a strip 100 high with two lines of 40 cells gives (100 - 80) / 3 ≈
        ' 6.67.
        nGapY = (stripSize.Height - nLines * labelSize.Height) / (nLines + 1)
        ' Integer division: LabelsPerRow 48 with Count 12 gives 4 strips per row, and any
        ' remainder is dropped.
        nStripsPerRow = thisLabelDetail.LabelsPerRow \ thisLabelDetail.Count

        ' The title is printed once per page, before the strips.
        PrintLabelName(e.Graphics)

        ' The outer loop handles one strip per pass; the inner loop handles one cell.
        Do
            ' Strips sit edge to edge from the margin, with no gap between them.
            nStripLeft = MyLeftMargin + stripSize.Width * nStrip
            nStripTop = MyTopMargin + stripSize.Height * nRow

            With e.Graphics
                ' Each strip is outlined before its cells are drawn inside it.
                .DrawRectangle(System.Drawing.Pens.Black, nStripLeft, nStripTop, stripSize.Width, stripSize.Height)

                ' Each cell of the strip takes the next label.
                Do
                    ' Each label is measured separately, since its text differs from the others.
                    textSize = .MeasureString(myLabels.Item(nThisLabel), Labels.Font)

                    nLabelLeft = nStripLeft + nGapX + (nGapX + labelSize.Width) * (nCell Mod nCellsAcross)
                    nTop = nStripTop + nGapY + (nGapY + labelSize.Height) * (nCell \ nCellsAcross)

                    ' Fill before the outline and text so they stay on top.
                    .FillRectangle(New SolidBrush(Labels.BackgroundColour), nLabelLeft, nTop, labelSize.Width, labelSize.Height)

                    .DrawRectangle(System.Drawing.Pens.Black, nLabelLeft, nTop, labelSize.Width, labelSize.Height)

                    ' Centring here uses the unrounded Single sizes, unlike the rounded half-sizes
                    ' of the other layouts.
                    .DrawString(myLabels.Item(nThisLabel), _
                                Labels.Font, _
                                myBrush, _
                                nLabelLeft + (labelSize.Width - textSize.Width) / 2, _
                                nTop + (labelSize.Height - textSize.Height) / 2)

                    ' The inner loop stops once the strip has Count cells or the labels run out,
                    ' so the last strip of a job may be only part filled.
                    nCell += 1
                    nThisLabel += 1

                Loop While Not (nCell = thisLabelDetail.Count Or nThisLabel = myLabels.TotalLabels)
            End With

            ' The cell counter is reset so the next strip starts at its first cell.
            nCell = 0
            nStrip += 1

            ' After nStripsPerRow strips the next strip starts a new row at the left margin.
            If nStrip = nStripsPerRow Then
                nRow += 1
                nStrip = 0
            End If

        Loop While Not (nRow = thisLabelDetail.RowsPerPage Or nThisLabel = myLabels.TotalLabels)

        '  More than just one page to print
        If nThisLabel = myLabels.TotalLabels Then
            ' Every label is placed, so this is the last page.
            e.HasMorePages = False
        Else
            ' More labels remain, so PrintPage is raised again and resumes at nThisLabel.
            e.HasMorePages = True
        End If

        PrintPreviewDialog1.Invalidate()

    End Sub

    ''' <summary>
    ''' This and the wrappers below only forward; each product's strip layout comes entirely from
    ''' the definition under myLabels.Name.
    ''' </summary>
    Private Sub PrintAlphaSnap12Port(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintAlphaSnap16Port(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintAlphaSnap24Port(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintGlobalPanel(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintGlobalPanelBottomPorts(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintLanslidePanel(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintRapidNetPanelAllPorts(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintShieldedECOPanel(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintUnShieldedECOPanel(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintShieldedC6ECOPanel(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintUnShieldedC6ECOPanel(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintMegaband24Port(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintSKSPanel(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintIDPanelPorts(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintFourPortRapidNetPanelPorts(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintRapidNetPanelFourPortSingle(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub Print48PortRapidNetPorts(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintSCSimplexPanel(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintLCFibrePanel(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintMTRJPanel(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintSTFibrePanel(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintRapidNetSubFloorBoxPorts(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintSwingFrame(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintTripleOutlet(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintTwinLegrandOutlet(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintLanLock3(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintLanLock6(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintSubFloorBox8(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintSubFloorBox12(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintSubFloorBox16(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

    Private Sub PrintSubFloorBox24(ByVal e As PrintPageEventArgs)
        PrintPortStrips(e)
    End Sub

#End Region

#Region " Sc Duplex Panels"

    ''' <summary>
    ''' Sets landscape and prints only the label name. HasMorePages is left at its default of false,
    ''' so the job ends after this one page.
    ''' </summary>
    Private Sub PrintSCDuplexPanel(ByVal e As PrintPageEventArgs)
        e.PageSettings.Landscape = True

        PrintLabelName(e.Graphics)

    End Sub

#End Region

    ''' <summary>
    ''' Builds the window title from the assembly version, fills the font, size and delimiter
    ''' controls, shows the splash, and selects the default label type before start-up ends.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' used to keep the form centered
        Me.WindowState = FormWindowState.Normal
        Dim strVer As String
        Dim nMajor, nMinor, nRevision As Integer


        ' Major, minor and revision come from the running assembly; the build part is left out of
        ' the title.
        nMajor = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.Major
        nMinor = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.Minor
        nRevision = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.Revision
        strVer = " - V" & nMajor.ToString & "." & nMinor.ToString & "." & nRevision.ToString
        Me.Text = "DrariLio Alpha Label" & strVer

        ' The size combo is narrowed before PopulateSizes fills it.
        FontSizeToolStripComboBox.Width = 50
        PopulateFonts()
        PopulateSizes()

        ' Show plus DoEvents paints the main form before the splash opens over it.
        Me.Show()
        Application.DoEvents()

        ' The splash is shown without blocking; tmrSplash_Tick closes it later.
        SplashScreen = New splash
        SplashScreen.Show()
        ' tmrSplash hides and disposes of the splash after five ticks.
        tmrSplash.Enabled = True
        Application.DoEvents()
        ' A default label type and its menu tick are in place before the combo boxes are filled.
        LabelType = CType(Definitions.LabelDefinitions.Item("AlphaSnap24PortPanel"), clsLabelDetail)
        SwitchAllLabelsOff()
        AlphaSnapHighDensityToolStripMenuItem.Checked = True
        ' The help file is expected beside the executable, in the start-up folder.
        HelpProvider1.HelpNamespace = Application.StartupPath & "\Alpha Label.chm"

        ' Fills the delimiter and sequence combos and selects their defaults.
        PopulateComboBoxes()

        ' Opens on the first tab.
        TabControl1.SelectedIndex = 0

        ' The default type is set again here, and myLabels.Name gets the same key, so that
        ' CheckFit, LoadImage and printing all read one definition.
        SwitchAllLabelsOff()
        LabelType = CType(Definitions.LabelDefinitions.Item("AlphaSnap24PortPanel"), clsLabelDetail)
        AlphaSnapHighDensityToolStripMenuItem.Checked = True

        myLabels.Name = "AlphaSnap24PortPanel"
        ' Shows the default product picture, which also updates the page count.
        LoadImage()
        CheckFit(myLabels.Name)
        GenerateNumericalValues()

        ' Cleared last, so every step above ran while bStartUp was still set.
        bStartUp = False

    End Sub

    ''' <summary>
    ''' Each delimiter combo gets the same six entries: blank, /, \, -, _ and . ; index 1 selects
    ''' "/". Each sequence combo gets "1", "A" and "V", with "1" selected.
    ''' </summary>
    Private Sub PopulateComboBoxes()
        ' Advanced labels' combo boxes
        cmbAdvancedFirstDelimiter.Items.Add("")
        cmbAdvancedFirstDelimiter.Items.Add("/")
        cmbAdvancedFirstDelimiter.Items.Add("\")
        cmbAdvancedFirstDelimiter.Items.Add("-")
        cmbAdvancedFirstDelimiter.Items.Add("_")
        cmbAdvancedFirstDelimiter.Items.Add(".")
        cmbAdvancedFirstDelimiter.SelectedIndex = 1

        cmbAdvancedSecondDelimiter.Items.Add("")
        cmbAdvancedSecondDelimiter.Items.Add("/")
        cmbAdvancedSecondDelimiter.Items.Add("\")
        cmbAdvancedSecondDelimiter.Items.Add("-")
        cmbAdvancedSecondDelimiter.Items.Add("_")
        cmbAdvancedSecondDelimiter.Items.Add(".")
        cmbAdvancedSecondDelimiter.SelectedIndex = 1

        cmbAdvancedFirstSeq.Items.Add("1")
        cmbAdvancedFirstSeq.Items.Add("A")
        cmbAdvancedFirstSeq.Items.Add("V")
        cmbAdvancedFirstSeq.SelectedIndex = 0
        ' The number list for the advanced group is added right after its sequence combo.
        AddAdvancedComboNumbers()

        cmbAltFirstDelim.Items.Add("")
        cmbAltFirstDelim.Items.Add("/")
        cmbAltFirstDelim.Items.Add("\")
        cmbAltFirstDelim.Items.Add("-")
        cmbAltFirstDelim.Items.Add("_")
        cmbAltFirstDelim.Items.Add(".")
        cmbAltFirstDelim.SelectedIndex = 1

        cmbAltSecondDelim.Items.Add("")
        cmbAltSecondDelim.Items.Add("/")
        cmbAltSecondDelim.Items.Add("\")
        cmbAltSecondDelim.Items.Add("-")
        cmbAltSecondDelim.Items.Add("_")
        cmbAltSecondDelim.Items.Add(".")
        cmbAltSecondDelim.SelectedIndex = 1

        cmbAltFirstSeq.Items.Add("1")
        cmbAltFirstSeq.Items.Add("A")
        cmbAltFirstSeq.Items.Add("V")
        cmbAltFirstSeq.SelectedIndex = 0
        ' The number list for the alternate group is added right after its sequence combo.
        AddAltComboNumbers()

        cmbCompDelim1.Items.Add("")
        cmbCompDelim1.Items.Add("/")
        cmbCompDelim1.Items.Add("\")
        cmbCompDelim1.Items.Add("-")
        cmbCompDelim1.Items.Add("_")
        cmbCompDelim1.Items.Add(".")
        cmbCompDelim1.SelectedIndex = 1

        cmbCompDelim2.Items.Add("")
        cmbCompDelim2.Items.Add("/")
        cmbCompDelim2.Items.Add("\")
        cmbCompDelim2.Items.Add("-")
        cmbCompDelim2.Items.Add("_")
        cmbCompDelim2.Items.Add(".")
        cmbCompDelim2.SelectedIndex = 1

        cmbCompDelim3.Items.Add("")
        cmbCompDelim3.Items.Add("/")
        cmbCompDelim3.Items.Add("\")
        cmbCompDelim3.Items.Add("-")
        cmbCompDelim3.Items.Add("_")
        cmbCompDelim3.Items.Add(".")
        cmbCompDelim3.SelectedIndex = 1

        cmbSimpleDelimiter.Items.Add("")
        cmbSimpleDelimiter.Items.Add("/")
        cmbSimpleDelimiter.Items.Add("\")
        cmbSimpleDelimiter.Items.Add("-")
        cmbSimpleDelimiter.Items.Add("_")
        cmbSimpleDelimiter.Items.Add(".")
        cmbSimpleDelimiter.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' Counts timer ticks while the splash is up.
    ''' </summary>
    Private Sub tmrSplash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSplash.Tick
        ' Under Option Strict, Short + 1 is an Integer, so CShort is needed to store it back.
        SplashTicks = CShort(SplashTicks + 1)
        ' On the fifth tick the counter resets so a later enable starts from zero; the timer
        ' stops, and the splash is hidden, disposed and released.
        If SplashTicks >= 5 Then
            SplashTicks = 0
            tmrSplash.Enabled = False
            SplashScreen.Hide()
            SplashScreen.Dispose()
            SplashScreen = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Enter adds the typed text as a new label; every other key is typed as normal.
    ''' </summary>
    Private Sub txtLabelText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLabelText.KeyPress
        ' also add the label to the list of labels
        If e.KeyChar = ChrW(13) Then
            ' The same text goes to the visible list and to myLabels, which keeps the two in step.
            lstLabels.Items.Add(txtLabelText.Text)
            myLabels.Add(txtLabelText.Text)
            ' Selecting all of the text means the next typing replaces it.
            txtLabelText.SelectionStart = 0
            txtLabelText.SelectionLength = txtLabelText.Text.Length
            ' Marking the Enter key handled keeps it from reaching the text box.
            e.Handled = True
        Else
            e.Handled = False
        End If

    End Sub

    ''' <summary>
    ''' Shows the picture for the current LabelType, then recounts the pages.
    ''' </summary>
    Private Sub LoadImage()
        ' This sub routine is used to switch the image on the screen
        Try
            ' The file is images\<ImageIndex>.jpg under the start-up folder, with ImageIndex taken
            ' from the current LabelType.
            pictboxProduct.Image = Image.FromFile(System.IO.Path.Combine(Application.StartupPath, "images", LabelType.ImageIndex & ".jpg"))

        Catch ex As Exception
            ' A missing or unreadable picture leaves the box empty rather than showing the last type's.
            pictboxProduct.Image = Nothing
        End Try
        ' Runs whether or not the picture loaded, so the page count follows every type change that
        ' calls LoadImage.
        NumberOfPrintedPages()
    End Sub
#Region "Common Dialog"

    ''' <summary>
    ''' Lets the user pick the label text colour, starting from the current one.
    ''' </summary>
    Private Sub SetForeGroundColour()
        Dim ColorDialog1 As New ColorDialog() ' Define a new colour dialog
        ' Set the colour to be default to the current one
        ColorDialog1.Color = Labels.Colour
        ' Allow only solid colours 
        ColorDialog1.SolidColorOnly = True

        If ColorDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then

            ' Set the new foreground colour
            Labels.Colour = ColorDialog1.Color

            ' Pushes the new colour onto the preview labels.
            ConfigureLabels()

        End If
    End Sub
    ''' <summary>
    ''' Stores the even-label colour only; unlike the other colour setters, it does not refresh the
    ''' preview labels.
    ''' </summary>
    Private Sub SetEvenForeGroundColour()
        Dim ColorDialog1 As New ColorDialog() ' Define a new colour dialog
        ' Set the colour to be default to the current one
        ColorDialog1.Color = Labels.EvenColour
        ' Allow only solid colours 
        ColorDialog1.SolidColorOnly = True

        If ColorDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Set the new even foreground colour
            Labels.EvenColour = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Picks the background colour starting from the current one; only OK changes it.
    ''' </summary>
    Private Sub SetBackGroundColour()
        ' used to set the background behind the label text
        Dim ColorDialog1 As New ColorDialog() ' Define a new colour dialog
        ' Set the colour to be default to the current one
        ColorDialog1.Color = Labels.BackgroundColour
        ' Allow only solid colours 
        ColorDialog1.SolidColorOnly = True

        If ColorDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Set the new background colour
            Labels.BackgroundColour = ColorDialog1.Color

            ' Refreshes the previews with the new background.
            ConfigureLabels()

        End If


    End Sub

    ''' <summary>
    ''' The result of ShowDialog isn't checked, so Labels.Font is reassigned from the dialog's Font
    ''' either way.
    ''' </summary>
    Private Sub SetFont()
        ' set the label text font
        FontDialog1.Font = Labels.Font
        FontDialog1.ShowHelp = True
        FontDialog1.ShowDialog()
        Labels.Font = FontDialog1.Font
        ' Fit is re-checked because a new font changes the size of the text.
        CheckFit(myLabels.Name)
        ConfigureLabels()
    End Sub

    ''' <summary>
    ''' Copies the text colour, background and font from Labels onto the four preview labels of each
    ''' of the five groups; call it after any change to Labels so the previews match.
    ''' </summary>
    Private Sub ConfigureLabels()
        lblNumeric1.ForeColor = Labels.Colour
        lblNumeric2.ForeColor = Labels.Colour
        lblNumeric3.ForeColor = Labels.Colour
        lblNumeric4.ForeColor = Labels.Colour
        lblNumeric1.BackColor = Labels.BackgroundColour
        lblNumeric2.BackColor = Labels.BackgroundColour
        lblNumeric3.BackColor = Labels.BackgroundColour
        lblNumeric4.BackColor = Labels.BackgroundColour
        lblNumeric1.Font = Labels.Font
        lblNumeric2.Font = Labels.Font
        lblNumeric3.Font = Labels.Font
        lblNumeric4.Font = Labels.Font

        lblSimple1.ForeColor = Labels.Colour
        lblSimple2.ForeColor = Labels.Colour
        lblSimple3.ForeColor = Labels.Colour
        lblSimple4.ForeColor = Labels.Colour
        lblSimple1.BackColor = Labels.BackgroundColour
        lblSimple2.BackColor = Labels.BackgroundColour
        lblSimple3.BackColor = Labels.BackgroundColour
        lblSimple4.BackColor = Labels.BackgroundColour
        lblSimple1.Font = Labels.Font
        lblSimple2.Font = Labels.Font
        lblSimple3.Font = Labels.Font
        lblSimple4.Font = Labels.Font

        lblAdvanced1.ForeColor = Labels.Colour
        lblAdvanced2.ForeColor = Labels.Colour
        lblAdvanced3.ForeColor = Labels.Colour
        lblAdvanced4.ForeColor = Labels.Colour
        lblAdvanced1.BackColor = Labels.BackgroundColour
        lblAdvanced2.BackColor = Labels.BackgroundColour
        lblAdvanced3.BackColor = Labels.BackgroundColour
        lblAdvanced4.BackColor = Labels.BackgroundColour
        lblAdvanced1.Font = Labels.Font
        lblAdvanced2.Font = Labels.Font
        lblAdvanced3.Font = Labels.Font
        lblAdvanced4.Font = Labels.Font

        lblAlt1.ForeColor = Labels.Colour
        lblAlt2.ForeColor = Labels.Colour
        lblAlt3.ForeColor = Labels.Colour
        lblAlt4.ForeColor = Labels.Colour
        lblAlt1.BackColor = Labels.BackgroundColour
        lblAlt2.BackColor = Labels.BackgroundColour
        lblAlt3.BackColor = Labels.BackgroundColour
        lblAlt4.BackColor = Labels.BackgroundColour
        lblAlt1.Font = Labels.Font
        lblAlt2.Font = Labels.Font
        lblAlt3.Font = Labels.Font
        lblAlt4.Font = Labels.Font

        lblComp1.ForeColor = Labels.Colour
        lblComp2.ForeColor = Labels.Colour
        lblComp3.ForeColor = Labels.Colour
        lblComp4.ForeColor = Labels.Colour
        lblComp1.BackColor = Labels.BackgroundColour
        lblComp2.BackColor = Labels.BackgroundColour
        lblComp3.BackColor = Labels.BackgroundColour
        lblComp4.BackColor = Labels.BackgroundColour
        lblComp1.Font = Labels.Font
        lblComp2.Font = Labels.Font
        lblComp3.Font = Labels.Font
        lblComp4.Font = Labels.Font

    End Sub

    ''' <summary>
    ''' Style starts as Regular and gains each flag whose button is checked, so the result reflects
    ''' only the three buttons and not the font's earlier style.
    ''' </summary>
    Private Sub ProcessFontEmphasis()
        Dim style As FontStyle = FontStyle.Regular

        If ToolStripButtonBold.Checked = True Then
            style = style Or FontStyle.Bold
        Else
            style = style And Not FontStyle.Bold
        End If

        If ToolStripButtonItalic.Checked = True Then
            style = style Or FontStyle.Italic
        Else
            style = style And Not FontStyle.Italic
        End If

        If ToolStripButtonUnderline.Checked = True Then
            style = style Or FontStyle.Underline
        Else
            style = style And Not FontStyle.Underline
        End If

        ' The new Font keeps the current family, size and unit; only the style changes.
        Labels.Font = New Font(Labels.Font.FontFamily, Labels.Font.Size, style, Labels.Font.Unit)

        ' The previews pick up the new style.
        ConfigureLabels()

    End Sub

#End Region
#Region "Load Sizes into ComboBox"

    ''' <summary>
    ''' Adds the name of every installed font family to the family combo.
    ''' </summary>
    Private Sub PopulateFonts()
        Dim FontFamily As FontFamily
        Dim ifc As New Drawing.Text.InstalledFontCollection
        ' get the installed fonts
        Dim ff() As FontFamily = ifc.Families
        For Each FontFamily In ff
            FontFamilyToolStripComboBox.Items.Add(FontFamily.Name)
            ' When the loop ends, the combo shows "Arial".
            FontFamilyToolStripComboBox.Text = "Arial"
        Next
    End Sub
    ''' <summary>
    ''' Adds the even sizes 6 to 48, which is 22 entries, and shows 8 as the default.
    ''' </summary>
    Private Sub PopulateSizes()
        Dim ss As Short
        ' insert the sizes into the combo
        For ss = 6 To 48 Step 2
            FontSizeToolStripComboBox.Items.Add(ss)
        Next
        FontSizeToolStripComboBox.Text = "8"
    End Sub

#End Region

    ''' <summary>
    ''' The menu item forwards to the import button's handler with the same sender and arguments.
    ''' </summary>
    Private Sub LoadLabelTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadLabelTextToolStripMenuItem.Click
        btnImportLabels_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Switches to the twelve-way port type: clears every type tick, ticks this one, and points
    ''' both LabelType and myLabels at the same definition.
    ''' </summary>
    Private Sub PortLabelsTwelveWayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortLabelsTwelveWayToolStripMenuItem.Click
        SwitchAllLabelsOff()
        PortLabelsTwelveWayToolStripMenuItem.Checked = True
        LabelType = CType(Definitions.LabelDefinitions.Item("RapidNet12WayPanelPorts"), clsLabelDetail)
        myLabels.Name = "RapidNet12WayPanelPorts"
        ' Fit is checked against the new definition before its picture is loaded.
        CheckFit(myLabels.Name)
        LoadImage()
    End Sub

End Class
