''' <summary>The rules the generating tabs rest on: Labels.GenerateLabels and the input checks.</summary>
Public Class RuleTests

    ' Made before each test's GenerateLabels, which clears the list that every Labels shares.
    Private ReadOnly list As New Labels

    ''' <summary>
    ''' Reads the shared list back through its indexer, from 0 up to TotalLabels, so each assertion
    ''' sees only what the most recent GenerateLabels call left behind.
    ''' </summary>
    Private Function Run() As String()
        Return Enumerable.Range(0, list.TotalLabels).Select(Function(i) list(i)).ToArray()
    End Function

    <Fact>
    Sub LeadingZerosPadEachNumberToTheWidthOfItsLast()
        ' With leading zeros on, the width comes from the last number: 100 has three digits, so 98
        ' becomes "098".
        Labels.GenerateLabels(98, 100, True)
        Assert.Equal({"098", "099", "100"}, Run())
        Labels.GenerateLabels("PP", "-", 8, 10, True)
        Assert.Equal({"PP-08", "PP-09", "PP-10"}, Run())
        Labels.GenerateLabels("A", "/", 9, 10, "-", "1", "2", True)
        Assert.Equal({"A/09-1", "A/09-2", "A/10-1", "A/10-2"}, Run())
        Labels.GenerateLabels("A", "/", "V", "D", "-", 9, 10, True)
        Assert.Equal({"A/V-09", "A/D-09", "A/V-10", "A/D-10"}, Run())
        ' Each range pads on its own. The second range, 9 to 10, pads to two digits and the
        ' fourth, 1 to 100, to three, so the first label reads "1/09/1-001" while the single-value
        ' first range stays "1".
        Labels.GenerateLabels(1, "/", 9, "/", 1, "-", 1, 1, 10, 1, 100, True)
        Assert.Equal({"1/09/1-001", "1/09/1-002"}, Run().Take(2))
        Assert.Equal("1/10/1-100", Run().Last())
    End Sub

    <Fact>
    Sub SequenceAfterTheNumberRunsInsideEachNumber()
        Labels.GenerateLabels("FB", "", 1, 2, "/", "A", "B", False)
        Assert.Equal({"FB1/A", "FB1/B", "FB2/A", "FB2/B"}, Run())
        Labels.GenerateLabels("FB", "", 1, 2, "/", "V", "D", False)
        Assert.Equal({"FB1/V", "FB1/D", "FB2/V", "FB2/D"}, Run())
        ' "X" to "D" yields no labels, and the list is left empty rather than keeping the run
        ' above.
        Labels.GenerateLabels("FB", "", 1, 2, "/", "X", "D", False)
        Assert.Empty(Run())
    End Sub

    <Fact>
    Sub SequenceBeforeTheNumberRunsInsideEachNumber()
        ' The sequence varies fastest: all of 1 to 3 come with 7 before any label with 8.
        Labels.GenerateLabels("FB", "-", "1", "3", "/", 7, 8, False)
        Assert.Equal({"FB-1/7", "FB-2/7", "FB-3/7", "FB-1/8", "FB-2/8", "FB-3/8"}, Run())
        Labels.GenerateLabels("FB", "-", "A", "B", "/", 7, 8, True)
        Assert.Equal({"FB-A/7", "FB-B/7", "FB-A/8", "FB-B/8"}, Run())
        Labels.GenerateLabels("FB", "-", "X", "B", "/", 7, 8, False)
        Assert.Empty(Run())
    End Sub

    <Fact>
    Sub CompleteRunIsEveryCombinationOfItsFourRanges()
        ' The first four numbers start the ranges and the next four end them, so the ranges are
        ' 1–2, 1–12, 1–1 and 1–10, giving 2 × 12 × 1 × 10 = 240 labels, with the last range
        ' varying fastest.
        Labels.GenerateLabels(1, "/", 1, "/", 1, "/", 1, 2, 12, 1, 10, False)
        Assert.Equal(240, Run().Length)
        Assert.Equal({"1/1/1/1", "1/1/1/2"}, Run().Take(2))
        Assert.Equal("2/12/1/10", Run().Last())
        ' The second range here runs from 3 down to 2, and a range whose first value exceeds its
        ' last produces no labels at all.
        Labels.GenerateLabels(1, "/", 3, "/", 1, "/", 1, 2, 2, 1, 10, False)
        Assert.Empty(Run())
    End Sub

    <Fact>
    Sub AssigningALabelReplacesItInPlace()
        Labels.GenerateLabels(1, 3, False)
        ' Assigning through the indexer overwrites position 1 without shifting its neighbours.
        list(1) = "X"
        Assert.Equal({"1", "X", "3"}, Run())
    End Sub

    <Fact>
    Sub NumberOverItsLimitLeavesEveryTabsRunAsItWas()
        Dim f = OpenMain()
        Try
            Dim lastBoxes = {f.txtNumericLast, f.txtSimpleLast, f.txtAdvancedLastNum, f.txtAltLastNum, f.txtCompLastNum1}
            For page = 0 To 4
                f.TabControl1.SelectedIndex = page
                Dim before = Listed(f.lstComplete)
                Assert.NotEmpty(before)
                ' Eleven digits exceed every box's limit in the test below.
                lastBoxes(page).Text = "99999999999"
                f.TabControl1.SelectedIndex = 5
                ' Leaving for tab 5 and coming back must not replace the run captured before the
                ' value that is over its limit was typed.
                f.TabControl1.SelectedIndex = page
                Assert.Equal(before, Listed(f.lstComplete))
            Next
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub EveryNumberBoxFlagsTextAndValuesOverItsLimit()
        Dim f = OpenMain()
        Try
            Dim boxes = {f.txtNumericFirst, f.txtNumericLast, f.txtSimpleFirst, f.txtSimpleLast,
                         f.txtAdvancedFirstNum, f.txtAdvancedLastNum, f.txtAltFirstNum, f.txtAltLastNum,
                         f.txtCompFirstNum1, f.txtCompLastNum1, f.txtCompFirstNum2, f.txtCompLastNum2,
                         f.txtCompFirstNum3, f.txtCompLastNum3, f.txtCompFirstNum4, f.txtCompLastNum4}
            ' Limits pair with boxes by position: 10000 for the first eight boxes, 10 for the
            ' first two complete-run ranges and 100 for the last two. Limit + 1, such as 10001, is
            ' the value checked for the over-limit message.
            Dim limits = {10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10, 10, 10, 10, 100, 100, 100, 100}
            For i = 0 To boxes.Length - 1
                Dim box = boxes(i)
                Dim keep = box.Text
                box.Text = "twelve"
                Assert.Equal("Please enter a numerical value", f.ErrorProvider1.GetError(box))
                box.Text = CStr(limits(i) + 1)
                Assert.Equal("Value must be less than " & limits(i), f.ErrorProvider1.GetError(box))
                ' Restoring the original text must clear the error, so each box is valid again
                ' before the next one is tested.
                box.Text = keep
                Assert.Equal("", f.ErrorProvider1.GetError(box))
            Next
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Sub TextLeftInTheOtherBoxStopsTheRunWithAMessage()
        Dim f = OpenMain()
        Try
            f.txtNumericLast.Text = "x"
            ' Changing the first box checks both boxes while the last still holds "x", and the
            ' message box that results is answered with OK.
            Dim message = WithModal(Sub() f.txtNumericFirst.Text = "3", Sub(m) Press(m, "OK"))
            Assert.Equal("Label contents error: Only numerical values can we used for this style of label.", message)
            ' 24 is the start-up run, so the rejected input generated nothing new.
            Assert.Equal(24, f.myLabels.TotalLabels)
        Finally
            CloseMain(f)
        End Try
    End Sub

End Class
