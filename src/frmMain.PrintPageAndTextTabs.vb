Option Strict Off
Option Explicit On 
Imports System
Imports system.Math
Imports Alpha_Labels.frmMain.LabelTypes
Imports System.Collections.Generic

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '*******************************************************************************************************************************
    '*******************************************************************************************************************************
    '*******************************************************************************************************************************
    '
    '   Main printing routine
    '   Goes through all possible types of label and decides which one to print
    '
    '*******************************************************************************************************************************
    '*******************************************************************************************************************************
    '*******************************************************************************************************************************

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' This line of code gets called whenever the BEGIN button of the PRINT system thing is clicked

        If (myLabels.Name = "CableLabelCable") Then
            ' Only the two cable label layouts print portrait. Every other name, including one no
            ' Case matches, prints landscape.
            e.PageSettings.Landscape = False
        Else
            If (myLabels.Name = "CableLabelNarrow") Then
                e.PageSettings.Landscape = False
            Else
                e.PageSettings.Landscape = True
            End If
        End If

        ' Debug.WriteLine is dropped from Release builds, so these orientation traces appear only
        ' in a debug build.
        Debug.WriteLine("Landscape (start) = " & e.PageSettings.Landscape.ToString)

        ' Mono's printer Graphics places text in points whatever the page unit, so a page sent to the
        ' printer is drawn in points scaled to hundredths of an inch, where text and shapes agree.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Not PrintDocument1.PrintController.IsPreview Then
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.Graphics.ScaleTransform(0.72F, 0.72F)
        End If

        ' This CASE statement finds out which type of label we have to print and calls the appropriate section.
        ' Earlier code handles what to do when user clicks the "Print" button, basically it ensures that there
        ' are some labels to print, and makes sure that the printer is turned on.

        Select Case myLabels.Name

            Case LabelTypes.AlphaSnap12PortPanel.ToString
                PrintAlphaSnap12Port(e)

            Case LabelTypes.AlphaSnap16PortPanel.ToString
                PrintAlphaSnap16Port(e)

            Case LabelTypes.AlphaSnap24PortPanel.ToString
                PrintAlphaSnap24Port(e)

            Case LabelTypes.GlobalPanel.ToString
                PrintGlobalPanel(e)

            Case LabelTypes.LanSlidePanel.ToString
                PrintLanslidePanel(e)

            Case LabelTypes.RapidNetPanelPorts.ToString
                PrintRapidNetPanelAllPorts(e)

            Case LabelTypes.RapidNetPanelSingle.ToString
                PrintRapidNetPanelSingle(e)

            Case LabelTypes.ShieldedECOPanel.ToString
                PrintShieldedECOPanel(e)

            Case LabelTypes.UnshieldedECOPanel.ToString
                PrintUnShieldedECOPanel(e)

            Case LabelTypes.MegabandPanel.ToString
                PrintMegaband24Port(e)

            Case LabelTypes.OneU48PortPanel.ToString
                Print48PortPanel(e)

            Case LabelTypes.ShieldedKeystonePanel.ToString
                PrintSKSPanel(e)

            Case LabelTypes.GlobalPanelSingle.ToString
                PrintGlobalSinglesPanel(e)

            Case LabelTypes.GlobalPanelBottom.ToString
                PrintGlobalPanelBottom(e)

            Case LabelTypes.GlobalPanelBottomPorts.ToString
                PrintGlobalPanelBottomPorts(e)

            Case LabelTypes.IDPanel.ToString
                PrintIDPanelPorts(e)

            Case LabelTypes.RapidNetPanelPortsFourWay.ToString
                PrintFourPortRapidNetPanelPorts(e)

            Case LabelTypes.RapidNetPanelSingleFourWay.ToString
                PrintRapidNetPanelFourPortSingle(e)

            Case LabelTypes.UnshieldedC6ECOPanel.ToString
                PrintUnShieldedC6ECOPanel(e)

            Case LabelTypes.ShieldedC6ECOPanel.ToString
                PrintShieldedC6ECOPanel(e)

            Case LabelTypes.RapidNet12WayPanelPorts.ToString
                Print48PortRapidNetPorts(e)

            Case LabelTypes.SCDuplexFibrePanel.ToString
                PrintSCDuplexPanel(e)

            Case LabelTypes.SCSimplexFibrePanel.ToString
                PrintSCSimplexPanel(e)

            Case LabelTypes.LCFibrePanel.ToString
                PrintLCFibrePanel(e)

            Case LabelTypes.MTRJFibrePanel.ToString
                PrintMTRJPanel(e)
            Case LabelTypes.STFibrePanel.ToString
                PrintSTFibrePanel(e)

            Case LabelTypes.CableLabelCable.ToString
                ' This sets the same orientation chosen above for this layout, so it does not
                ' change the outcome.
                e.PageSettings.Landscape = False
                PrintCableLabel(e)

            Case LabelTypes.CableLabelNarrow.ToString
                e.PageSettings.Landscape = False
                PrintCableLabelNarrow(e)

            Case LabelTypes.AlphaSnapOutlet.ToString
                PrintOutlets(e)

            Case LabelTypes.MegabandOutlet.ToString
                PrintMegabandOutlets(e)

            Case LabelTypes.RapidNetPodOutlet.ToString
                PrintRapidNetPod(e)

            Case LabelTypes.TripleOutlet.ToString
                PrintTripleOutlet(e)

            Case LabelTypes.TwinLegrandOutlet.ToString
                PrintTwinLegrandOutlet(e)

            Case LabelTypes.WindowsillOutlet.ToString
                PrintWindowSillBox(e)

            Case LabelTypes.Angled6COutlet.ToString
                PrintAngled6COutlets(e)

            ' Vertical and easy clip outlets share the AlphaSnap outlet page layout.
            Case LabelTypes.Vertical6COutlet.ToString
                PrintOutlets(e)

            Case LabelTypes.EasyClipOutlet.ToString
                PrintOutlets(e)

            Case LabelTypes.RapidNetFloorBox.ToString
                PrintRapidNetSubFloorBoxPorts(e)

            Case LabelTypes.InterLockMisc.ToString
                PrintInterlockOutlet(e)

            Case LabelTypes.LanLock3WayMisc.ToString
                PrintLanLock3(e)

            Case LabelTypes.LanLock6WayMisc.ToString
                PrintLanLock6(e)

            Case LabelTypes.SubFloorBox12Misc.ToString
                PrintSubFloorBox12(e)

            Case LabelTypes.SubFloorBox16Misc.ToString
                PrintSubFloorBox16(e)

            Case LabelTypes.SubFloorBox24Misc.ToString
                PrintSubFloorBox24(e)

            Case LabelTypes.SubFloorBox8Misc.ToString
                PrintSubFloorBox8(e)

            Case LabelTypes.SwingFrame.ToString
                PrintSwingFrame(e)

            Case LabelTypes.SwingFrameSingle.ToString
                PrintSwingFrameSingle(e)

        End Select

        ' nThisLabel is kept between PrintPage calls. Once it reaches TotalLabels it is set back
        ' to zero, so a later print pass starts again at the first label. Any other value is
        ' carried forward unchanged.
        If nThisLabel = myLabels.TotalLabels Then
            nThisLabel = 0
        End If
        Debug.WriteLine("Landscape (stop) = " & e.PageSettings.Landscape.ToString)
    End Sub

    ''' <summary>
    ''' Mono's preview draws every page upright whatever Landscape says, so a landscape page being
    ''' previewed there is given its paper turned on its side.
    ''' </summary>
    Private Sub PrintDocument1_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles PrintDocument1.QueryPageSettings
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso PrintDocument1.PrintController.IsPreview AndAlso e.PageSettings.Landscape Then
            e.PageSettings.PaperSize = New System.Drawing.Printing.PaperSize(e.PageSettings.PaperSize.PaperName, e.PageSettings.PaperSize.Height, e.PageSettings.PaperSize.Width)
        End If
    End Sub

    ''' <summary>
    ''' Every job starts at the first label, whatever an earlier job, cancelled partway, left in
    ''' nThisLabel.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        nThisLabel = 0
    End Sub

    #Region "Tab page generation and refreshing"

    '*******************************************************************************************************************************

    '*******************************************************************************************************************************

    '*******************************************************************************************************************************

    '
    'printing contents of tabcontrol
    '
    '*******************************************************************************************************************************

    '*******************************************************************************************************************************

    '*******************************************************************************************************************************

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        ' Each tab rebuilds myLabels from its own controls, so the list and page count always
        ' follow the visible tab. Indices 0 to 5 must stay in the same order as the tab pages.
        Select Case TabControl1.SelectedIndex
            Case 0 ' numerical tab
                GenerateNumericalValues()

            Case 1 ' simple tab
                GenerateSimpleValues()

            Case 2 ' advanced tab
                GenerateAdvancedValues()

            Case 3 ' alternative tab
                GenerateAlternativeValues()

            Case 4 ' complete list tab
                GenerateCompleteValues()

            Case 5 ' free text entry tab
                GenerateFreeText()
                ' Focus goes to the free text box only after its labels have been generated.
                txtLabelText.Focus()

        End Select

    End Sub

#End Region

#Region "Complete list generation and refreshing"

    '*******************************************************************************************************************************

    '*******************************************************************************************************************************

    '*******************************************************************************************************************************

    '
    'this should refresh the listbox with all values
    '
    '*******************************************************************************************************************************

    '*******************************************************************************************************************************

    '*******************************************************************************************************************************

    Private Sub RefreshCompleteListing()

        Dim i As Integer

        ' Delete all currently displayed labels

        lstComplete.Items.Clear()

        ' Redisplay all labels
        For i = 0 To myLabels.TotalLabels - 1
            ' The list is cleared first, so each label appears once in the order held by myLabels.
            lstComplete.Items.Add(myLabels(i).ToString)
        Next

        ' The total and the page count are refreshed together with the list, so all three always
        ' describe the same run.
        lblTotalLabels.Text = "Total Labels = " & myLabels.TotalLabels

        ' The page count depends on the current layout's rows and labels per row as well as the
        ' total.
        NumberOfPrintedPages()

    End Sub

    Private Sub NumberOfPrintedPages()
        ' calculate how many pages of labels we have once they've been printed
        lblTotalPages.Text = "Total Printed Pages = " & System.Math.Ceiling(myLabels.TotalLabels / (LabelType.RowsPerPage * LabelType.LabelsPerRow)).ToString
    End Sub

#End Region

#Region "numeric values"

    '*******************************************************************************************************************************

    ' ALL FROM HERE DOWN DOES TEXT CONSTRUCTION

    '*******************************************************************************************************************************

    ' first number from numeric tab

    Private Sub txtNumericFirst_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericFirst.TextChanged

        ' if the value entered into this textbox is not numeric, set up error provider
        If Not IsNumeric(txtNumericFirst.Text) Then
            ErrorProvider1.SetError(txtNumericFirst, "Please enter a numerical value")
        Else
            ' make sure number entered is sensible
            If CDbl(txtNumericFirst.Text) > 10000 Then
                ErrorProvider1.SetError(txtNumericFirst, "Value must be less than 10000")
            Else
                ' set error provider to nothing, i.e. no error
                ErrorProvider1.SetError(txtNumericFirst, "")
                ' generate first few labels, check for errors & print them.
                GenerateNumericalValues()
            End If
        End If

    End Sub

    ' Last number from numeric tab

    Private Sub txtNumericLast_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumericLast.TextChanged

        ' if the value entered into this textbox is not numeric, set up error provider
        If Not IsNumeric(txtNumericLast.Text) Then
            ErrorProvider1.SetError(txtNumericLast, "Please enter a numerical value")
        Else
            ' make sure number entered is sensible
            If CDbl(txtNumericLast.Text) > 10000 Then
                ErrorProvider1.SetError(txtNumericLast, "Value must be less than 10000")
            Else
                ' set error provider to nothing, i.e. no error
                ErrorProvider1.SetError(txtNumericLast, "")
                ' generate first few labels, check for errors & print them.
                GenerateNumericalValues()
            End If
        End If

    End Sub

    ''' <summary>
    ''' This rebuilds myLabels from the numeric tab and refreshes the four previews and the complete
    ''' list. It is called both from the text boxes and when the tab is selected.
    ''' </summary>
    Private Sub GenerateNumericalValues()

        ' The wait cursor is reset to the default at the end whichever branch runs.
        Me.Cursor = Cursors.WaitCursor

        ' If either box is blank, nothing regenerates, no message appears, and the labels from
        ' before stay in myLabels.
        If (txtNumericFirst.Text <> "") And (txtNumericLast.Text <> "") Then 'make sure values are not blank

            ' if either value isn't a number, error....
            If (Not IsNumeric(txtNumericFirst.Text)) Or (Not IsNumeric(txtNumericLast.Text)) Then

                ' The TextChanged handlers only call here with numeric text in their own box. So
                ' this message appears when the other box still holds non-numeric text, or when
                ' the tab is selected while a box holds such text.
                MessageBox.Show("Only numerical values can we used for this style of label.", "Label contents error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            ElseIf ErrorProvider1.GetError(txtNumericFirst) <> "" Or ErrorProvider1.GetError(txtNumericLast) <> "" Then
                ' A number over its limit keeps its error mark, and the labels from before stay.

            Else

                ' CInt rounds a decimal entry to the nearest whole number, and a .5 goes to the
                ' even one. For example, 2.5 becomes 2 and 3.5 becomes 4. IsNumeric above accepts
                ' such entries.
                Labels.GenerateLabels(CInt(txtNumericFirst.Text), CInt(txtNumericLast.Text), bLeadingZeros)

                ' if we do actually have labels to print, mark the ever-so-naughty label display.
                If myLabels.TotalLabels >= 4 Then
                    lblNumeric1.Text = myLabels.Item(0)
                    lblNumeric2.Text = myLabels.Item(1)
                    lblNumeric3.Text = myLabels.Item(2)
                    lblNumeric4.Text = myLabels.Item(3)
                Else
                    ' if we don't have any labels, then clear the label listings.
                    lblNumeric1.Text = ""
                    lblNumeric2.Text = ""
                    lblNumeric3.Text = ""
                    lblNumeric4.Text = ""
                End If

                ' redisplay complete listing of labels
                RefreshCompleteListing()

            End If

        End If

        Me.Cursor = Cursors.Default

    End Sub

#End Region

#Region "simple values"

    '*******************************************************************************************************************************

    ' ALL FROM HERE DOWN DOES TEXT CONSTRUCTION

    '*******************************************************************************************************************************

    ' first static string from simple tab

    Private Sub txtSimpleFirstFixed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSimpleFirstFixed.TextChanged

        ' set second static part of text to be the same as the first static part
        txtSimpleLastFixed.Text = txtSimpleFirstFixed.Text

        ' generate first few labels, check for errors & print them.
        GenerateSimpleValues()

    End Sub

    ' delimiter number from simple tab

    Private Sub cmbSimpleDelimiter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSimpleDelimiter.SelectedIndexChanged

        ' set outboard delimiter to be the same as the inboard    
        txtSimpleDelimiter.Text = cmbSimpleDelimiter.Text

        ' generate first few labels, check for errors & print them.
        GenerateSimpleValues()

    End Sub

    ' First number from simple tab

    Private Sub txtSimpleFirst_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSimpleFirst.TextChanged

        ' if the value entered into this textbox is not numeric, set up error provider
        If Not IsNumeric(txtSimpleFirst.Text) Then
            ErrorProvider1.SetError(txtSimpleFirst, "Please enter a numerical value")
        Else
            ' make sure number entered is sensible
            If CDbl(txtSimpleFirst.Text) > 10000 Then
                ErrorProvider1.SetError(txtSimpleFirst, "Value must be less than 10000")
            Else
                ' set error provider to nothing, i.e. no error
                ErrorProvider1.SetError(txtSimpleFirst, "")
                ' generate first few labels, check for errors & print them.
                GenerateSimpleValues()
            End If
        End If

    End Sub

    ' Last number from simple tab

    Private Sub txtSimpleLast_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSimpleLast.TextChanged

        ' if the value entered into this textbox is not numeric, set up error provider
        If Not IsNumeric(txtSimpleLast.Text) Then
            ErrorProvider1.SetError(txtSimpleLast, "Please enter a numerical value")
        Else
            ' make sure number entered is sensible
            If CDbl(txtSimpleLast.Text) > 10000 Then
                ErrorProvider1.SetError(txtSimpleLast, "Value must be less than 10000")
            Else
                ' set error provider to nothing, i.e. no error
                ErrorProvider1.SetError(txtSimpleLast, "")
                ' generate first few labels, check for errors & print them.
                GenerateSimpleValues()
            End If
        End If

    End Sub

    ' this is where the labels are made and written to the labels

    Private Sub GenerateSimpleValues()

        Me.Cursor = Cursors.WaitCursor

        If (txtSimpleFirst.Text <> "") And (txtSimpleLast.Text <> "") Then 'make sure values are not blank

            ' if either value isn't a number, error....
            If (Not IsNumeric(txtSimpleFirst.Text)) Or (Not IsNumeric(txtSimpleLast.Text)) Then

                MessageBox.Show("Only numerical values can we used for this style of label.", "Label contents error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            ElseIf ErrorProvider1.GetError(txtSimpleFirst) <> "" Or ErrorProvider1.GetError(txtSimpleLast) <> "" Then
                ' A number over its limit keeps its error mark, and the labels from before stay.

            Else

                ' Only the first fixed text and the combo's delimiter reach GenerateLabels. The
                ' mirrored text boxes are for display and are never read here.
                Labels.GenerateLabels(txtSimpleFirstFixed.Text, cmbSimpleDelimiter.Text, CInt(txtSimpleFirst.Text), CInt(txtSimpleLast.Text), bLeadingZeros)

                ' if we do actually have labels to print, mark the ever-so-naughty label display.
                If myLabels.TotalLabels >= 4 Then
                    lblSimple1.Text = myLabels.Item(0)
                    lblSimple2.Text = myLabels.Item(1)
                    lblSimple3.Text = myLabels.Item(2)
                    lblSimple4.Text = myLabels.Item(3)
                Else
                    ' if we don't have any labels, then clear the label listings.
                    lblSimple1.Text = ""
                    lblSimple2.Text = ""
                    lblSimple3.Text = ""
                    lblSimple4.Text = ""
                End If

                ' redisplay complete listing of labels
                RefreshCompleteListing()

            End If

        End If

        Me.Cursor = Cursors.Default

    End Sub

#End Region

#Region "advanced values"

    '*******************************************************************************************************************************

    ' ALL FROM HERE DOWN DOES TEXT CONSTRUCTION

    '*******************************************************************************************************************************

    ' first static string from advanced tab

    Private Sub AddAdvancedComboNumbers()

        Dim i As Integer

        ' does the 'last seq' combobox, the numbers part first

        cmbAdvancedLastSeq.Items.Clear()

        ' The numbers run from 2 to 24, which is 23 entries, with 2 as the default.
        For i = 2 To 24
            cmbAdvancedLastSeq.Items.Add(i)
        Next

        ' After Clear the selected index is -1, so setting it to 0 raises
        ' cmbAdvancedLastSeq_SelectedIndexChanged. That regenerates the labels once before the
        ' caller regenerates them again.
        cmbAdvancedLastSeq.SelectedIndex = 0

    End Sub

    Private Sub AddAdvancedComboLetters()

        Dim i As Integer

        ' does the 'last seq' combobox, the letters part

        cmbAdvancedLastSeq.Items.Clear()

        For i = 2 To 26
            ' Chr(64 + i) for i = 2 to 26 gives Chr(66) to Chr(90), the letters B to Z. That is 25
            ' entries, with B as the default.
            cmbAdvancedLastSeq.Items.Add(Chr(64 + i))
        Next

        cmbAdvancedLastSeq.SelectedIndex = 0

    End Sub

    Private Sub AddAdvancedComboVoiceAndData()

        ' does the 'last seq' combobox, the V and D part

        cmbAdvancedLastSeq.Items.Clear()

        ' Voice and data offers "D" as the only last sequence.
        cmbAdvancedLastSeq.Items.Add("D")

        cmbAdvancedLastSeq.SelectedIndex = 0

    End Sub

    Private Sub txtAdvancedFirstFixed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdvancedFirstFixed.TextChanged

        ' set second static part of text to be the same as the first static part
        txtAdvancedLastFixed.Text = txtAdvancedFirstFixed.Text

        ' generate first few labels, check for errors & print them.
        GenerateAdvancedValues()

    End Sub

    ' delimiter from advanced tab

    Private Sub cmbAdvancedFirstDelimiter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAdvancedFirstDelimiter.SelectedIndexChanged

        ' set outboard delimiter to be the same as the inboard    
        txtAdvancedFirstDelimiter.Text = cmbAdvancedFirstDelimiter.Text

        ' generate first few labels, check for errors & print them.
        GenerateAdvancedValues()

    End Sub

    ' First number from Advanced tab

    Private Sub txtAdvancedFirstNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdvancedFirstNum.TextChanged

        ' if the value entered into this textbox is not numeric, set up error provider
        If Not IsNumeric(txtAdvancedFirstNum.Text) Then
            ErrorProvider1.SetError(txtAdvancedFirstNum, "Please enter a numerical value")
        Else
            ' make sure number entered is sensible
            If CDbl(txtAdvancedFirstNum.Text) > 10000 Then
                ErrorProvider1.SetError(txtAdvancedFirstNum, "Value must be less than 10000")
            Else
                ' set error provider to nothing, i.e. no error
                ErrorProvider1.SetError(txtAdvancedFirstNum, "")
                ' generate first few labels, check for errors & print them.
                GenerateAdvancedValues()
            End If
        End If

    End Sub

    ' Last number from Advanced tab

    Private Sub txtAdvancedLastNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdvancedLastNum.TextChanged

        ' if the value entered into this textbox is not numeric, set up error provider
        If Not IsNumeric(txtAdvancedLastNum.Text) Then
            ErrorProvider1.SetError(txtAdvancedLastNum, "Please enter a numerical value")
        Else
            ' make sure number entered is sensible
            If CDbl(txtAdvancedLastNum.Text) > 10000 Then
                ErrorProvider1.SetError(txtAdvancedLastNum, "Value must be less than 10000")
            Else
                ' set error provider to nothing, i.e. no error
                ErrorProvider1.SetError(txtAdvancedLastNum, "")
                ' generate first few labels, check for errors & print them.
                GenerateAdvancedValues()
            End If
        End If

    End Sub

    ' second delimiter

    Private Sub cmbAdvancedSecondDelimiter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAdvancedSecondDelimiter.SelectedIndexChanged

        ' set outboard delimiter to be the same as the inboard    
        txtAdvancedSecondDelimiter.Text = cmbAdvancedSecondDelimiter.Text

        ' generate first few labels, check for errors & print them.
        GenerateAdvancedValues()

    End Sub

    ''' <summary>
    ''' The choice of first sequence decides which values the last sequence combo holds. The labels
    ''' are then rebuilt from both.
    ''' </summary>
    Private Sub cmbAdvancedFirstSeq_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAdvancedFirstSeq.SelectedIndexChanged

        ' Index 0 fills the last sequence with numbers, 1 with letters and 2 with the single "D".
        ' Any other index, such as -1, leaves the last sequence list as it was.
        Select Case cmbAdvancedFirstSeq.SelectedIndex
            Case 0
                AddAdvancedComboNumbers()
            Case 1
                AddAdvancedComboLetters()
            Case 2
                AddAdvancedComboVoiceAndData()
        End Select

        ' generate first few labels, check for errors & print them.
        GenerateAdvancedValues()

    End Sub

    ''' <summary>
    ''' This also fires when the list is refilled and its index is set to 0.
    ''' </summary>
    Private Sub cmbAdvancedLastSeq_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAdvancedLastSeq.SelectedIndexChanged

        ' generate first few labels, check for errors & print them.
        GenerateAdvancedValues()

    End Sub

    ' this is where the labels are made and written to the labels

    Private Sub GenerateAdvancedValues()

        Me.Cursor = Cursors.WaitCursor

        ' The advanced tab needs both sequence combos to have text as well as both numbers.
        ' Otherwise nothing is regenerated.
        If (txtAdvancedFirstNum.Text <> "") And (txtAdvancedLastNum.Text <> "") And (cmbAdvancedFirstSeq.Text <> "") And (cmbAdvancedLastSeq.Text <> "") Then 'make sure values are not blank

            ' if either value isn't a number, error....
            If (Not IsNumeric(txtAdvancedFirstNum.Text)) Or (Not IsNumeric(txtAdvancedLastNum.Text)) Then

                MessageBox.Show("Only numerical values can we used for this style of label.", "Label contents error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            ElseIf ErrorProvider1.GetError(txtAdvancedFirstNum) <> "" Or ErrorProvider1.GetError(txtAdvancedLastNum) <> "" Then
                ' A number over its limit keeps its error mark, and the labels from before stay.

            Else

                ' The combo boxes' text goes in as strings, such as "B", "24" or "D". The mirrored
                ' delimiter text boxes are not passed.
                Labels.GenerateLabels(txtAdvancedFirstFixed.Text, cmbAdvancedFirstDelimiter.Text, CInt(txtAdvancedFirstNum.Text), CInt(txtAdvancedLastNum.Text), cmbAdvancedSecondDelimiter.Text, cmbAdvancedFirstSeq.Text, cmbAdvancedLastSeq.Text, bLeadingZeros)

                ' if we do actually have labels to print, mark the ever-so-naughty label display.
                If myLabels.TotalLabels >= 4 Then
                    lblAdvanced1.Text = myLabels.Item(0)
                    lblAdvanced2.Text = myLabels.Item(1)
                    lblAdvanced3.Text = myLabels.Item(2)
                    lblAdvanced4.Text = myLabels.Item(3)
                Else
                    ' if we don't have any labels, then clear the label listings.
                    lblAdvanced1.Text = ""
                    lblAdvanced2.Text = ""
                    lblAdvanced3.Text = ""
                    lblAdvanced4.Text = ""
                End If

                ' redisplay complete listing of labels
                RefreshCompleteListing()

            End If

        End If

        Me.Cursor = Cursors.Default

    End Sub

#End Region

#Region "alternative values"

    '*******************************************************************************************************************************

    ' ALL FROM HERE DOWN DOES TEXT CONSTRUCTION

    '*******************************************************************************************************************************

    Private Sub AddAltComboNumbers()

        Dim i As Integer

        ' does the 'last seq' combobox, the numbers part first

        cmbAltLastSeq.Items.Clear()

        ' This gives the numbers 2 to 24, the same as the advanced tab.
        For i = 2 To 24
            cmbAltLastSeq.Items.Add(i)
        Next

        cmbAltLastSeq.SelectedIndex = 0

    End Sub

    Private Sub AddAltComboLetters()

        Dim i As Integer

        ' does the 'last seq' combobox, the letters part

        cmbAltLastSeq.Items.Clear()

        For i = 2 To 26
            ' This gives the letters B to Z, the same as the advanced tab.
            cmbAltLastSeq.Items.Add(Chr(64 + i))
        Next

        cmbAltLastSeq.SelectedIndex = 0

    End Sub

    Private Sub AddAltComboVoiceAndData()

        ' does the 'last seq' combobox, the V and D part

        cmbAltLastSeq.Items.Clear()

        ' Voice and data offers "D" as the only last sequence, the same as the advanced tab.
        cmbAltLastSeq.Items.Add("D")

        cmbAltLastSeq.SelectedIndex = 0

    End Sub

    ' first static string from alternative tab

    Private Sub txtAltFirstConst_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAltFirstConst.TextChanged

        ' set second static part of text to be the same as the first static part
        txtAltLastConst.Text = txtAltFirstConst.Text

        ' generate first few labels, check for errors & print them.
        GenerateAlternativeValues()

    End Sub

    ' delimiter from alternative tab

    Private Sub cmbAltFirstDelim_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAltFirstDelim.SelectedIndexChanged

        ' set outboard delimiter to be the same as the inboard    
        txtAltFirstDelim.Text = cmbAltFirstDelim.Text

        ' generate first few labels, check for errors & print them.
        GenerateAlternativeValues()

    End Sub

    ''' <summary>
    ''' The same three choices as the advanced tab refill cmbAltLastSeq. Setting its index to 0
    ''' raises cmbAltLastSeq_SelectedIndexChanged before the regeneration below.
    ''' </summary>
    Private Sub cmbAltFirstSeq_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAltFirstSeq.SelectedIndexChanged

        Select Case cmbAltFirstSeq.SelectedIndex
            Case 0
                AddAltComboNumbers()
            Case 1
                AddAltComboLetters()
            Case 2
                AddAltComboVoiceAndData()
        End Select

        ' generate first few labels, check for errors & print them.
        GenerateAlternativeValues()

    End Sub

    Private Sub cmbAltLastSeq_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAltLastSeq.SelectedIndexChanged

        ' generate first few labels, check for errors & print them.
        GenerateAlternativeValues()

    End Sub

    ' second delimiter

    Private Sub cmbAltSecondDelim_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAltSecondDelim.SelectedIndexChanged

        ' set outboard delimiter to be the same as the inboard    
        txtAltSecondDelim.Text = cmbAltSecondDelim.Text

        ' generate first few labels, check for errors & print them.
        GenerateAlternativeValues()

    End Sub

#End Region

End Class
