' Wires the main form's text tabs, label list, menus and toolbar to the label engine. Typing in a
' number box checks it with ErrorProvider1 and, only when it passes, rebuilds that tab's labels
' through Labels.GenerateLabels, previews the first four and calls RefreshCompleteListing. The
' list tab keeps lstLabels and myLabels in the same order so one index addresses both, and import,
' save, move, add and delete all rely on that pairing. Label-type menu items store one key in both
' LabelType and myLabels.Name, and the print handlers read that name back to pick page
' orientation.
Option Strict On

Imports System.Drawing.Printing
Imports System.IO
Imports System.Environment

Partial Public Class frmMain
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Checks the alternative style's first number on each keystroke. Text that IsNumeric rejects,
   ''' including an empty box, gets an error mark. A value above 10000 gets another, while 10000
   ''' itself and negative or decimal values pass. Only a passing value clears the mark and triggers
   ''' a rebuild, so GenerateAlternativeValues can treat a cleared mark as proof that this box is
   ''' usable.
   ''' </summary>
   Private Sub txtAltFirstNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAltFirstNum.TextChanged
       If IsNumeric(txtAltFirstNum.Text) = False Then
           ErrorProvider1.SetError(Me.txtAltFirstNum, "Please enter a numerical value")
       Else
           If CDbl(txtAltFirstNum.Text) > 10000 Then
               ErrorProvider1.SetError(Me.txtAltFirstNum, "Value must be less than 10000")
           Else
               ErrorProvider1.SetError(Me.txtAltFirstNum, "")
               GenerateAlternativeValues()
           End If
       End If
   End Sub

   ''' <summary>
   ''' Same checks and limit as txtAltFirstNum_TextChanged, applied to the last number; both boxes
   ''' feed one rebuild, so changing either one regenerates the whole range.
   ''' </summary>
   Private Sub txtAltLastNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAltLastNum.TextChanged
       If IsNumeric(txtAltLastNum.Text) = False Then
           ErrorProvider1.SetError(Me.txtAltLastNum, "Please enter a numerical value")
       Else
           If CDbl(txtAltLastNum.Text) > 10000 Then
               ErrorProvider1.SetError(Me.txtAltLastNum, "Value must be less than 10000")
           Else
               ErrorProvider1.SetError(Me.txtAltLastNum, "")
               GenerateAlternativeValues()
           End If
       End If
   End Sub

   ''' <summary>
   ''' Builds alternative-style labels from the constant text, two delimiters, two sequence choices
   ''' and the first and last numbers. The number boxes, the tab click and the leading-zeros menu
   ''' all call it, so it rechecks its inputs itself instead of trusting the caller.
   ''' </summary>
   Private Sub GenerateAlternativeValues()

       Me.Cursor = Cursors.WaitCursor

       ' Nothing happens until all four inputs hold text, so an empty sequence combo keeps the
       ' previous labels and shows no message.
       If (txtAltFirstNum.Text <> "") And (txtAltLastNum.Text <> "") And (cmbAltFirstSeq.Text <> "") And (cmbAltLastSeq.Text <> "") Then
           ' The TextChanged handlers only call in with numeric text, so this message appears only
           ' when the tab click or the leading-zeros menu runs while a box holds non-numeric text.
           If IsNumeric(txtAltFirstNum.Text) = False Or IsNumeric(txtAltLastNum.Text) = False Then
               MessageBox.Show("Only numerical values can we used for this style of label.", "Label contents error", MessageBoxButtons.OK, MessageBoxIcon.Error)
           ElseIf ErrorProvider1.GetError(txtAltFirstNum) <> "" Or ErrorProvider1.GetError(txtAltLastNum) <> "" Then
               ' A number over its limit keeps its error mark, and the labels from before stay.
           Else
               ' CInt rounds any decimal that passed the checks to a whole number, sending halves
               ' to the even neighbour: 2.5 becomes 2 and 3.5 becomes 4. bLeadingZeros is set by
               ' PrintLeadingZerosToolStripMenuItem_Click.
               Labels.GenerateLabels(txtAltFirstConst.Text, cmbAltFirstDelim.Text, cmbAltFirstSeq.Text, cmbAltLastSeq.Text, cmbAltSecondDelim.Text, CInt(txtAltFirstNum.Text), CInt(txtAltLastNum.Text), bLeadingZeros)

               ' The four previews show myLabels items 0 to 3. With fewer than four labels, all
               ' four are blanked rather than partly filled, so a range from 1 to 3 shows no
               ' preview at all.
               If myLabels.TotalLabels >= 4 Then
                   lblAlt1.Text = myLabels.Item(0)
                   lblAlt2.Text = myLabels.Item(1)
                   lblAlt3.Text = myLabels.Item(2)
                   lblAlt4.Text = myLabels.Item(3)
               Else
                   lblAlt1.Text = ""
                   lblAlt2.Text = ""
                   lblAlt3.Text = ""
                   lblAlt4.Text = ""
               End If
               ' Runs after every successful build so the full listing matches the previews.
               RefreshCompleteListing()
           End If
       End If

       ' Reached on every path that returns normally, including the skipped cases above, so the
       ' wait cursor does not stick.
       Me.Cursor = Cursors.Default

   End Sub

   ''' <summary>
   ''' The complete style has four number parts, each with its own bound: parts one and two accept
   ''' up to 10 and parts three and four up to 100, the limit itself included. This box, like its
   ''' seven siblings, triggers a rebuild only when its own value passes.
   ''' </summary>
   Private Sub txtCompFirstNum1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompFirstNum1.TextChanged
       If IsNumeric(txtCompFirstNum1.Text) = False Then
           ErrorProvider1.SetError(Me.txtCompFirstNum1, "Please enter a numerical value")
       Else
           If CDbl(txtCompFirstNum1.Text) > 10 Then
               ErrorProvider1.SetError(Me.txtCompFirstNum1, "Value must be less than 10")
           Else
               ErrorProvider1.SetError(Me.txtCompFirstNum1, "")
               GenerateCompleteValues()
           End If
       End If
   End Sub

   Private Sub txtCompFirstNum2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompFirstNum2.TextChanged
       If IsNumeric(txtCompFirstNum2.Text) = False Then
           ErrorProvider1.SetError(Me.txtCompFirstNum2, "Please enter a numerical value")
       Else
           If CDbl(txtCompFirstNum2.Text) > 10 Then
               ErrorProvider1.SetError(Me.txtCompFirstNum2, "Value must be less than 10")
           Else
               ErrorProvider1.SetError(Me.txtCompFirstNum2, "")
               GenerateCompleteValues()
           End If
       End If
   End Sub

   Private Sub txtCompFirstNum3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompFirstNum3.TextChanged
       If IsNumeric(txtCompFirstNum3.Text) = False Then
           ErrorProvider1.SetError(Me.txtCompFirstNum3, "Please enter a numerical value")
       Else
           ' Parts three and four take the larger range of 100, unlike parts one and two.
           If CDbl(txtCompFirstNum3.Text) > 100 Then
               ErrorProvider1.SetError(Me.txtCompFirstNum3, "Value must be less than 100")
           Else
               ErrorProvider1.SetError(Me.txtCompFirstNum3, "")
               GenerateCompleteValues()
           End If
       End If
   End Sub

   Private Sub txtCompFirstNum4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompFirstNum4.TextChanged
       If IsNumeric(txtCompFirstNum4.Text) = False Then
           ErrorProvider1.SetError(Me.txtCompFirstNum4, "Please enter a numerical value")
       Else
           If CDbl(txtCompFirstNum4.Text) > 100 Then
               ErrorProvider1.SetError(Me.txtCompFirstNum4, "Value must be less than 100")
           Else
               ErrorProvider1.SetError(Me.txtCompFirstNum4, "")
               GenerateCompleteValues()
           End If
       End If
   End Sub

   ''' <summary>
   ''' The last-number boxes repeat the first-number bounds part for part, so each first and last
   ''' pair shares one limit.
   ''' </summary>
   Private Sub txtCompLastNum1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompLastNum1.TextChanged
       If IsNumeric(txtCompLastNum1.Text) = False Then
           ErrorProvider1.SetError(Me.txtCompLastNum1, "Please enter a numerical value")
       Else
           If CDbl(txtCompLastNum1.Text) > 10 Then
               ErrorProvider1.SetError(Me.txtCompLastNum1, "Value must be less than 10")
           Else
               ErrorProvider1.SetError(Me.txtCompLastNum1, "")
               GenerateCompleteValues()
           End If
       End If
   End Sub

   Private Sub txtCompLastNum2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompLastNum2.TextChanged
       If IsNumeric(txtCompLastNum2.Text) = False Then
           ErrorProvider1.SetError(Me.txtCompLastNum2, "Please enter a numerical value")
       Else
           If CDbl(txtCompLastNum2.Text) > 10 Then
               ErrorProvider1.SetError(Me.txtCompLastNum2, "Value must be less than 10")
           Else
               ErrorProvider1.SetError(Me.txtCompLastNum2, "")
               GenerateCompleteValues()
           End If
       End If
   End Sub

   Private Sub txtCompLastNum3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompLastNum3.TextChanged
       If IsNumeric(txtCompLastNum3.Text) = False Then
           ErrorProvider1.SetError(Me.txtCompLastNum3, "Please enter a numerical value")
       Else
           If CDbl(txtCompLastNum3.Text) > 100 Then
               ErrorProvider1.SetError(Me.txtCompLastNum3, "Value must be less than 100")
           Else
               ErrorProvider1.SetError(Me.txtCompLastNum3, "")
               GenerateCompleteValues()
           End If
       End If
   End Sub

   Private Sub txtCompLastNum4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompLastNum4.TextChanged
       If IsNumeric(txtCompLastNum4.Text) = False Then
           ErrorProvider1.SetError(Me.txtCompLastNum4, "Please enter a numerical value")
       Else
           If CDbl(txtCompLastNum4.Text) > 100 Then
               ErrorProvider1.SetError(Me.txtCompLastNum4, "Value must be less than 100")
           Else
               ErrorProvider1.SetError(Me.txtCompLastNum4, "")
               GenerateCompleteValues()
           End If
       End If
   End Sub

   ''' <summary>
   ''' The chosen delimiter is copied into the matching text box, but GenerateCompleteValues reads
   ''' the combo's own text, not this box. Three delimiters sit between the four number parts.
   ''' </summary>
   Private Sub cmbCompDelim1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCompDelim1.SelectedIndexChanged
       txtCompDelim1.Text = cmbCompDelim1.Text
       GenerateCompleteValues()
   End Sub

   Private Sub cmbCompDelim2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCompDelim2.SelectedIndexChanged
       txtCompDelim2.Text = cmbCompDelim2.Text
       GenerateCompleteValues()
   End Sub

   Private Sub cmbCompDelim3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCompDelim3.SelectedIndexChanged
       txtCompDelim3.Text = cmbCompDelim3.Text
       GenerateCompleteValues()
   End Sub

   ''' <summary>
   ''' Builds complete-style labels from four first-number parts, three delimiters and four
   ''' last-number parts. Like GenerateAlternativeValues, it rechecks emptiness, numeric text and
   ''' error marks itself, because the tab click and the leading-zeros menu reach it without the
   ''' TextChanged checks.
   ''' </summary>
   Private Sub GenerateCompleteValues()

       Me.Cursor = Cursors.WaitCursor

       ' Only the eight number boxes must be filled; an empty delimiter combo is passed on as
       ' empty text.
       If (txtCompFirstNum1.Text <> "") And (txtCompFirstNum2.Text <> "") And (txtCompFirstNum3.Text <> "") And (txtCompFirstNum4.Text <> "") And (txtCompLastNum1.Text <> "") And (txtCompLastNum2.Text <> "") And (txtCompLastNum3.Text <> "") And (txtCompLastNum4.Text <> "") Then
           If IsNumeric(txtCompFirstNum1.Text) = False Or IsNumeric(txtCompFirstNum2.Text) = False Or IsNumeric(txtCompFirstNum3.Text) = False Or IsNumeric(txtCompFirstNum4.Text) = False Or IsNumeric(txtCompLastNum1.Text) = False Or IsNumeric(txtCompLastNum2.Text) = False Or IsNumeric(txtCompLastNum3.Text) = False Or IsNumeric(txtCompLastNum4.Text) = False Then
               MessageBox.Show("Only numerical values can we used for this style of label.", "Label contents error", MessageBoxButtons.OK, MessageBoxIcon.Error)
           ElseIf ErrorProvider1.GetError(txtCompFirstNum1) <> "" Or ErrorProvider1.GetError(txtCompFirstNum2) <> "" Or ErrorProvider1.GetError(txtCompFirstNum3) <> "" Or ErrorProvider1.GetError(txtCompFirstNum4) <> "" Or ErrorProvider1.GetError(txtCompLastNum1) <> "" Or ErrorProvider1.GetError(txtCompLastNum2) <> "" Or ErrorProvider1.GetError(txtCompLastNum3) <> "" Or ErrorProvider1.GetError(txtCompLastNum4) <> "" Then
               ' A number over its limit keeps its error mark, and the labels from before stay.
           Else
               ' Arguments go part by part: first number 1, delimiter 1, first 2, delimiter 2,
               ' first 3, delimiter 3, first 4, then the four last-number parts in order and the
               ' leading-zeros flag. Swapping two number parts would still compile but would shift
               ' values into the wrong parameters.
               Labels.GenerateLabels(CInt(txtCompFirstNum1.Text), cmbCompDelim1.Text, CInt(txtCompFirstNum2.Text), cmbCompDelim2.Text, CInt(txtCompFirstNum3.Text), cmbCompDelim3.Text, CInt(txtCompFirstNum4.Text), CInt(txtCompLastNum1.Text), CInt(txtCompLastNum2.Text), CInt(txtCompLastNum3.Text), CInt(txtCompLastNum4.Text), bLeadingZeros)

               ' Same four-item preview rule as the alternative tab.
               If myLabels.TotalLabels >= 4 Then
                   lblComp1.Text = myLabels.Item(0)
                   lblComp2.Text = myLabels.Item(1)
                   lblComp3.Text = myLabels.Item(2)
                   lblComp4.Text = myLabels.Item(3)
               Else
                   lblComp1.Text = ""
                   lblComp2.Text = ""
                   lblComp3.Text = ""
                   lblComp4.Text = ""
               End If
               RefreshCompleteListing()
           End If
       End If

       Me.Cursor = Cursors.Default

   End Sub

   ''' <summary>
   ''' Takes no arguments and, unlike the other generators here, does no preview or listing refresh
   ''' of its own.
   ''' </summary>
   Public Sub GenerateFreeText()
       Labels.GenerateFreeTextLabels()
   End Sub

   ''' <summary>
   ''' Copies the menu item's checked state into bLeadingZeros and rebuilds only the tab on show, so
   ''' the setting takes effect there at once; other tabs pick it up on their next rebuild.
   ''' </summary>
   Private Sub PrintLeadingZerosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintLeadingZerosToolStripMenuItem.Click
       bLeadingZeros = PrintLeadingZerosToolStripMenuItem.Checked

       ' The case numbers must follow TabControl1's page order: 0 numerical, 1 simple, 2 advanced,
       ' 3 alternative, 4 complete. Index 5 is the page FreeTextToolStripMenuItem_Click opens, and
       ' nothing is rebuilt for it.
       Select Case TabControl1.SelectedIndex
           Case 0
               GenerateNumericalValues()
           Case 1
               GenerateSimpleValues()
           Case 2
               GenerateAdvancedValues()
           Case 3
               GenerateAlternativeValues()
           Case 4
               GenerateCompleteValues()
           Case 5
       End Select

   End Sub

   ''' <summary>
   ''' Clicking a tab page rebuilds its labels from the inputs already on it, so values entered
   ''' earlier take effect without retyping.
   ''' </summary>
   Private Sub tabSimple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabSimple.Click
       GenerateSimpleValues()
   End Sub

   Private Sub tabNumeric_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabNumeric.Click
       GenerateNumericalValues()
   End Sub

   Private Sub tabAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabAdvanced.Click
       GenerateAdvancedValues()
   End Sub

   Private Sub tabAlternative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabAlternative.Click
       GenerateAlternativeValues()
   End Sub

   Private Sub tabComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabComplete.Click
       GenerateCompleteValues()
   End Sub

   ''' <summary>
   ''' Moves the selected label up one place in both myLabels and lstLabels. With index 3 selected,
   ''' item 3 is removed and reinserted at 2, the list box is rebuilt from myLabels, and the
   ''' selection lands on 2. Nothing moves when there is no selection or the first item is selected.
   ''' </summary>
   Private Sub btnMoveLabelUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMoveLabelUp.Click

       If lstLabels.SelectedIndex <> -1 Then
           ' CShort throws an OverflowException for a selected index above 32767.
           Dim i As Int16 = CShort(lstLabels.SelectedIndex)
           If i > 0 Then
               Dim strLabel As String = ""
               Dim j As Integer
               strLabel = myLabels.Item(i)
               myLabels.RemoveAt(i)
               myLabels.InsertAt(i - 1, strLabel)
               ' Rebuilding the whole list from myLabels, rather than moving one list item, keeps
               ' both collections in the same order after the swap.
               lstLabels.Items.Clear()
               For j = 0 To myLabels.TotalLabels - 1
                   lstLabels.Items.Add(myLabels.Item(j).ToString)
               Next
               ' Keeping the moved item selected lets repeated clicks go on moving it.
               lstLabels.SelectedIndex = i - 1
               RefreshCompleteListing()
           End If
       End If
   End Sub

   ''' <summary>
   ''' Mirror of btnMoveLabelUp_Click. The bound comes from lstLabels.Items.Count, which works only
   ''' because the list and myLabels always hold the same number of items.
   ''' </summary>
   Private Sub btnMoveLabelDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMoveLabelDown.Click

       If lstLabels.SelectedIndex <> -1 Then
           Dim i As Int16 = CShort(lstLabels.SelectedIndex)
           If i < lstLabels.Items.Count - 1 Then
               Dim strLabel As String = ""
               Dim j As Integer
               strLabel = myLabels.Item(i)
               myLabels.RemoveAt(i)
               myLabels.InsertAt(i + 1, strLabel)
               lstLabels.Items.Clear()
               For j = 0 To myLabels.TotalLabels - 1
                   lstLabels.Items.Add(myLabels.Item(j).ToString)
               Next

               lstLabels.SelectedIndex = i + 1
               RefreshCompleteListing()
           End If
       End If


   End Sub

   ''' <summary>
   ''' Adds to both collections so each lstLabels index still points at the same myLabels entry. The
   ''' text is added as it stands, even when empty.
   ''' </summary>
   Private Sub btnAddLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLabel.Click
       lstLabels.Items.Add(txtLabelText.Text)
       myLabels.Add(txtLabelText.Text)
       RefreshCompleteListing()
   End Sub

   ''' <summary>
   ''' myLabels is trimmed first because removing the list item changes lstLabels.SelectedIndex. In
   ''' this order both removals use the same index. With no selection, nothing is removed but the
   ''' listing is still refreshed.
   ''' </summary>
   Private Sub btnDeleteLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteLabel.Click
       If lstLabels.SelectedIndex >= 0 Then
           myLabels.RemoveAt(lstLabels.SelectedIndex)
           lstLabels.Items.RemoveAt(lstLabels.SelectedIndex)
       End If
       RefreshCompleteListing()
   End Sub

   Private Sub btnClearLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLabel.Click
       lstLabels.Items.Clear()
       myLabels.Clear()
       RefreshCompleteListing()
   End Sub

   ''' <summary>
   ''' Replaces all labels with the lines of a chosen file, one label per line in file order, which
   ''' is the format btnSaveLabels_Click writes. Lines are not split on commas, so a line such as
   ''' a,b becomes a single label. The Open toolbar button shares this handler.
   ''' </summary>
   Private Sub btnImportLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportLabels.Click, OpenToolStripButton.Click
       Dim myFileDialog As New OpenFileDialog
       myFileDialog.Filter = "CSV Files (*.csv)|*.csv"
       myFileDialog.InitialDirectory = GetFolderPath(SpecialFolder.Personal)
       If myFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
           Dim myFileStream As New StreamReader(myFileDialog.FileName)
           Dim strLine As String
           ' Both collections are cleared only after a file is confirmed, so cancelling the dialog
           ' leaves the current labels untouched.
           lstLabels.Items.Clear()
           myLabels.Clear()
           ' ReadLine returns Nothing at end of file, which ends the loop and is kept out of the
           ' lists. Blank lines come back as empty text and become empty labels.
           Do
               strLine = myFileStream.ReadLine
               If strLine IsNot Nothing Then
                   lstLabels.Items.Add(strLine)
                   myLabels.Add(strLine)
               End If
           Loop Until strLine Is Nothing
           RefreshCompleteListing()
           myFileStream.Close()
       End If

   End Sub

   ''' <summary>
   ''' The Save button, the menu item and the toolbar button share this handler. StreamWriter
   ''' replaces any file already at the chosen path.
   ''' </summary>
   Private Sub btnSaveLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveLabels.Click, SaveLabelTextToolStripMenuItem.Click, SaveToolStripButton.Click
       Dim mySaveDialog As New SaveFileDialog
       mySaveDialog.Filter = "CSV Files (*.csv)|*.csv"
       mySaveDialog.InitialDirectory = GetFolderPath(SpecialFolder.Personal)
       If mySaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
           ' One label a line, in order: what btnImportLabels_Click reads back.
           Dim myFileStream As New StreamWriter(mySaveDialog.FileName)
           For i As Integer = 0 To myLabels.TotalLabels - 1
               myFileStream.WriteLine(myLabels.Item(i))
           Next
           myFileStream.Close()
       End If

   End Sub

   ''' <summary>
   ''' The two cable label names print in portrait and every other type in landscape, by comparing
   ''' myLabels.Name with fixed names. Any exception while setting the orientation is swallowed, and
   ''' printing still starts with PrintDocument1's existing settings. PrintToolStripMenuItem_Click
   ''' repeats this logic, so the two must change together.
   ''' </summary>
   Private Sub PrintToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
       Try
           If myLabels.Name = "CableLabelCable" Then
               PrintDocument1.DefaultPageSettings.Landscape = False
           ElseIf myLabels.Name = "CableLabelNarrow" Then
               PrintDocument1.DefaultPageSettings.Landscape = False
           Else
               PrintDocument1.DefaultPageSettings.Landscape = True
           End If
       Catch ex As Exception
       End Try
       PrintDocument1.Print()
   End Sub

   Private Sub PrintPreviewToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButton.Click
       PrintPreview()
   End Sub

   ''' <summary>
   ''' The toolbar buttons and the menu items further down call the same routines, so a change to
   ''' SetFont or the colour routines affects both.
   ''' </summary>
   Private Sub FontToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontToolStripButton.Click
       SetFont()
   End Sub

   Private Sub BackgroundColourToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackgroundColourToolStripButton.Click
       SetBackGroundColour()
   End Sub

   Private Sub ForegroundColourToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForegroundColourToolStripButton.Click
       SetForeGroundColour()
   End Sub

   Private Sub EvenForegroundColourToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EvenForegroundColourToolStripButton.Click
       SetEvenForeGroundColour()
   End Sub

   ''' <summary>
   ''' Bold, italic and underline all call ProcessFontEmphasis with no argument, so the routine gets
   ''' nothing telling it which button was clicked.
   ''' </summary>
   Private Sub ToolStripButtonBold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonBold.Click
       ProcessFontEmphasis()
   End Sub

   Private Sub ToolStripButtonItalic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonItalic.Click
       ProcessFontEmphasis()
   End Sub

   Private Sub ToolStripButtonUnderline_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonUnderline.Click
       ProcessFontEmphasis()
   End Sub

   ''' <summary>
   ''' Skipped while bStartUp is True, so filling the combo at start-up does not rebuild anything.
   ''' The new Font changes only the family and keeps the current size and style. CheckFit then runs
   ''' for the current type in myLabels.Name before ConfigureLabels.
   ''' </summary>
   Private Sub FontFamilyToolStripComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontFamilyToolStripComboBox.SelectedIndexChanged
       If bStartUp = False Then
           Labels.Font = New Font(FontFamilyToolStripComboBox.SelectedItem.ToString, Labels.Font.Size, Labels.Font.Style)
           CheckFit(myLabels.Name)
           ConfigureLabels()
       End If

   End Sub

   Private Sub FontSizeToolStripComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontSizeToolStripComboBox.SelectedIndexChanged
       If bStartUp = False Then
           ' The size comes from the selected item's text, and CSng throws if that text is not a
           ' number. The font's name and style are kept.
           Labels.Font = New Font(Labels.Font.Name, CSng(FontSizeToolStripComboBox.SelectedItem.ToString), Labels.Font.Style)
           CheckFit(myLabels.Name)
           ConfigureLabels()
       End If

   End Sub

   Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click
       ' Attaching PrintDocument1 first makes the dialog work on the same document the print
       ' handlers use. The dialog's result is not checked.
       PageSetupDialog1.Document = PrintDocument1
       PageSetupDialog1.ShowDialog()
   End Sub

   Private Sub PrinterSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrinterSetupToolStripMenuItem.Click
       PrintDialog1.Document = PrintDocument1
       ' Lets the dialog offer network printers as well.
       PrintDialog1.ShowNetwork = True
       PrintDialog1.ShowDialog()
   End Sub

   Private Sub PrintPreviewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem1.Click
       PrintPreview()
   End Sub

   Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
       Try
           If myLabels.Name = "CableLabelCable" Then
               PrintDocument1.DefaultPageSettings.Landscape = False
           ElseIf myLabels.Name = "CableLabelNarrow" Then
               PrintDocument1.DefaultPageSettings.Landscape = False
           Else
               PrintDocument1.DefaultPageSettings.Landscape = True
           End If
       Catch ex As Exception
       End Try
       PrintDocument1.Print()
   End Sub

   Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
       PrintPreview()
   End Sub

   Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, ExitToolStripButton.Click
       ' The dialogs, the error provider and the print document are disposed here because End
       ' stops the program at once without calling Dispose.
       PrintPreviewDialog1.Dispose()
       PageSetupDialog1.Dispose()
       PrintDialog1.Dispose()
       ErrorProvider1.Dispose()
       PrintDocument1.Dispose()
       End
   End Sub

   Private Sub FreeTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreeTextToolStripMenuItem.Click
       ' Page 5 is the one PrintLeadingZerosToolStripMenuItem_Click leaves without a rebuild.
       TabControl1.SelectedIndex = 5
   End Sub

   Private Sub SetFontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetFontToolStripMenuItem.Click
       SetFont()

   End Sub

   Private Sub SetForegroundColourToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetForegroundColourToolStripMenuItem.Click
       SetForeGroundColour()
   End Sub

   Private Sub SetBackgroundColourToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBackgroundColourToolStripMenuItem.Click
       SetBackGroundColour()
   End Sub

   Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
       ' Reuses the splash form as the About box by showing its OK button and giving it a fixed
       ' border and its own title. It is disposed only when closed with OK.
       Dim splash As New splash
       splash.btnOK.Visible = True
       splash.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
       splash.Text = "Ahout Alpha Label V5"
       If splash.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
           splash.Dispose()
           splash = Nothing
       End If
   End Sub

   Private Sub HelpForAlphaLabelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpForAlphaLabelsToolStripMenuItem.Click
       ' The three help items open the same file: at its default page, its table of contents and
       ' its index.
       Help.ShowHelp(Me, "Alpha Label.chm")
   End Sub

   Private Sub HelpContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpContentsToolStripMenuItem.Click
       Help.ShowHelp(Me, "Alpha Label.chm", HelpNavigator.TableOfContents)
   End Sub

   Private Sub HelpIndexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpIndexToolStripMenuItem.Click
       Help.ShowHelpIndex(Me, "Alpha Label.chm")
   End Sub

   ''' <summary>
   ''' Unchecks each label-type item listed here, so a selection handler can tick only its own item
   ''' and leave one tick across the menus. An item left off this list would stay ticked beside a
   ''' new choice.
   ''' </summary>
   Private Sub SwitchAllLabelsOff()

       AlphaSnapLowDensityToolStripMenuItem.Checked = False
       AlphaSnapToolStripMenuItem.Checked = False
       AlphaSnapHighDensityToolStripMenuItem.Checked = False
       GlobalToolStripMenuItem.Checked = False
       GlobalSingleToolStripMenuItem.Checked = False
       LanSlideToolStripMenuItem.Checked = False
       UnshieldedEcoPanelToolStripMenuItem.Checked = False
       ShieldedEcoPanelToolStripMenuItem.Checked = False
       PortLabelToolStripMenuItem.Checked = False
       SingleLabelsToolStripMenuItem.Checked = False
       ShieldedKeystoneToolStripMenuItem.Checked = False
       MegabandToolStripMenuItem.Checked = False
       GlobalBottomMenuToolStripMenuItem.Checked = False
       GlobalBottomPortsMenuToolStripMenuItem.Checked = False
       PortLabelFourPortToolStripMenuItem.Checked = False
       SingleLabelFourPortToolStripMenuItem.Checked = False
       IDPanelMenuToolStripMenuItem.Checked = False
       UnshieldedC6EcoPanelToolStripMenuItem.Checked = False
       ShieldedC6EcoPanelToolStripMenuItem.Checked = False
       PortLabelsTwelveWayToolStripMenuItem.Checked = False
       AlphaSnapOutletToolStripMenuItem.Checked = False
       MegabandOutletToolStripMenuItem.Checked = False
       TripleToolStripMenuItem.Checked = False
       WindowsillToolStripMenuItem.Checked = False
       RapidNetPodToolStripMenuItem.Checked = False
       Vertical6CToolStripMenuItem.Checked = False
       Angled6CToolStripMenuItem.Checked = False
       EasyclipToolStripMenuItem.Checked = False
       TwinAngledLegrandMenuItem.Checked = False
       RapidNetPodToolStripMenuItem.Checked = False
       RapidNetSubFloorBoxToolStripMenuItem.Checked = False
       WideCableLabelToolStripMenuItem.Checked = False
       NarrowCableLabel127mmToolStripMenuItem.Checked = False
       SubFloorBox8PortToolStripMenuItem.Checked = False
       SubFloorBox12PortToolStripMenuItem.Checked = False
       SubFloorBox16PortToolStripMenuItem.Checked = False
       SubFloorBox24PortToolStripMenuItem.Checked = False
       LanLock3WayToolStripMenuItem.Checked = False
       LanLock6WayToolStripMenuItem.Checked = False
       InterlockToolStripMenuItem.Checked = False
       SwingFrameToolStripMenuItem.Checked = False
       SwingFrameSingleToolStripMenuItem.Checked = False

       PortSTIIToolStripMenuItem.Checked = False
       PortSCSimplexToolStripMenuItem.Checked = False
       PortLCToolStripMenuItem.Checked = False
       PortMTRJToolStripMenuItem.Checked = False
   End Sub

   ''' <summary>
   ''' Each label-type handler runs the same steps in order: clear all ticks, tick itself, fetch its
   ''' definition from Definitions.LabelDefinitions by key, store the same key in myLabels.Name,
   ''' then run CheckFit and LoadImage. The key appears twice, and both copies must match. CType
   ''' throws if the entry is not a clsLabelDetail.
   ''' </summary>
   Private Sub SingleLabelFourPortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SingleLabelFourPortToolStripMenuItem.Click
       SwitchAllLabelsOff()
       SingleLabelFourPortToolStripMenuItem.Checked = True
       LabelType = CType(Me.Definitions.LabelDefinitions.Item("RapidNetPanelSingleFourWay"), clsLabelDetail)
       myLabels.Name = "RapidNetPanelSingleFourWay"
       CheckFit(myLabels.Name)
       LoadImage()
   End Sub

   ''' <summary>
   ''' Same steps as SingleLabelFourPortToolStripMenuItem_Click with the RapidNetPanelPortsFourWay
   ''' key.
   ''' </summary>
   Private Sub PortLabelFourPortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortLabelFourPortToolStripMenuItem.Click
       SwitchAllLabelsOff()
       PortLabelFourPortToolStripMenuItem.Checked = True
       LabelType = CType(Me.Definitions.LabelDefinitions.Item("RapidNetPanelPortsFourWay"), clsLabelDetail)
       myLabels.Name = "RapidNetPanelPortsFourWay"
       CheckFit(myLabels.Name)
       LoadImage()
   End Sub

   ''' <summary>
   ''' Same steps with the IDPanel key.
   ''' </summary>
   Private Sub IDPanelMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IDPanelMenuToolStripMenuItem.Click
       SwitchAllLabelsOff()
       IDPanelMenuToolStripMenuItem.Checked = True
       LabelType = CType(Me.Definitions.LabelDefinitions.Item("IDPanel"), clsLabelDetail)
       myLabels.Name = "IDPanel"
       CheckFit(myLabels.Name)
       LoadImage()
   End Sub

   ''' <summary>
   ''' Same steps with the MegabandPanel key.
   ''' </summary>
   Private Sub MegabandToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MegabandToolStripMenuItem.Click
       SwitchAllLabelsOff()
       MegabandToolStripMenuItem.Checked = True
       LabelType = CType(Me.Definitions.LabelDefinitions.Item("MegabandPanel"), clsLabelDetail)
       myLabels.Name = "MegabandPanel"
       CheckFit(myLabels.Name)
       LoadImage()
   End Sub


   ''' <summary>
   ''' Same steps with the AlphaSnap12PortPanel key; the next two handlers use the 16-port and
   ''' 24-port keys.
   ''' </summary>
   Private Sub AlphaSnapLowDensityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlphaSnapLowDensityToolStripMenuItem.Click
       SwitchAllLabelsOff()
       AlphaSnapLowDensityToolStripMenuItem.Checked = True
       LabelType = CType(Me.Definitions.LabelDefinitions.Item("AlphaSnap12PortPanel"), clsLabelDetail)
       myLabels.Name = "AlphaSnap12PortPanel"
       CheckFit(myLabels.Name)
       LoadImage()
   End Sub

   Private Sub AlphaSnapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlphaSnapToolStripMenuItem.Click
       SwitchAllLabelsOff()
       AlphaSnapToolStripMenuItem.Checked = True
       LabelType = CType(Me.Definitions.LabelDefinitions.Item("AlphaSnap16PortPanel"), clsLabelDetail)
       myLabels.Name = "AlphaSnap16PortPanel"
       CheckFit(myLabels.Name)
       LoadImage()
   End Sub

   Private Sub AlphaSnapHighDensityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlphaSnapHighDensityToolStripMenuItem.Click
       SwitchAllLabelsOff()
       AlphaSnapHighDensityToolStripMenuItem.Checked = True
       LabelType = CType(Me.Definitions.LabelDefinitions.Item("AlphaSnap24PortPanel"), clsLabelDetail)
       myLabels.Name = "AlphaSnap24PortPanel"
       CheckFit(myLabels.Name)
       LoadImage()
   End Sub

   ''' <summary>
   ''' Same steps with the GlobalPanel key.
   ''' </summary>
   Private Sub GlobalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlobalToolStripMenuItem.Click
       SwitchAllLabelsOff()
       GlobalToolStripMenuItem.Checked = True
       LabelType = CType(Me.Definitions.LabelDefinitions.Item("GlobalPanel"), clsLabelDetail)
       myLabels.Name = "GlobalPanel"
       CheckFit(myLabels.Name)
       LoadImage()
   End Sub

   ''' <summary>
   ''' Same steps with the GlobalPanelBottomPorts key; this item's tick is cleared through
   ''' GlobalBottomPortsMenuToolStripMenuItem in SwitchAllLabelsOff.
   ''' </summary>
   Private Sub GlobalBottomPortsMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlobalBottomPortsMenuToolStripMenuItem.Click
       SwitchAllLabelsOff()
       GlobalBottomPortsMenuToolStripMenuItem.Checked = True
       LabelType = CType(Me.Definitions.LabelDefinitions.Item("GlobalPanelBottomPorts"), clsLabelDetail)
       myLabels.Name = "GlobalPanelBottomPorts"
       CheckFit(myLabels.Name)
       LoadImage()
   End Sub

   ''' <summary>
   ''' Same steps with the GlobalPanelSingle key. The name stored in myLabels.Name is what the print
   ''' handlers later compare against.
   ''' </summary>
   Private Sub GlobalSingleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlobalSingleToolStripMenuItem.Click
       SwitchAllLabelsOff()
       GlobalSingleToolStripMenuItem.Checked = True
       LabelType = CType(Me.Definitions.LabelDefinitions.Item("GlobalPanelSingle"), clsLabelDetail)
       myLabels.Name = "GlobalPanelSingle"
       CheckFit(myLabels.Name)
       LoadImage()
   End Sub

End Class
