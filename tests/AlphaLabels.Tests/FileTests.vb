''' <summary>Saving and loading label text, and Help > About.</summary>
Public Class FileTests

    ''' <summary>
    ''' A GUID in "N" format is 32 hex digits with no hyphens, so each call gives a temp path no
    ''' other test uses. The file is not created here; the save dialog or the test writes it.
    ''' </summary>
    Private Function NewFile() As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".csv")
    End Function

    <Fact>
    Sub SaveLabelsWritesOneLabelALineThatImportReadsBack()
        Dim f = OpenMain()
        Dim file = NewFile()
        Try
            ' The free-text controls are used with tab 5 selected, as in JobTests. Clearing first
            ' means the saved file holds only the three lines typed below.
            f.TabControl1.SelectedIndex = 5
            f.btnClearLabel.PerformClick()
            ' "B, C" holds a comma, so the round trip checks that a label is written and read back
            ' as one whole line and not split at the comma.
            For Each line In {"A", "B, C", "D"}
                TypeLine(f.txtLabelText, line)
            Next
            WithModal(Sub() f.btnSaveLabels.PerformClick(), Sub(m) ChooseFile(m, file))
            Assert.Equal({"A", "B, C", "D"}, IO.File.ReadAllLines(file))
            ' The list is cleared before importing, so afterwards both lists can only hold what
            ' came back from the file.
            f.btnClearLabel.PerformClick()
            WithModal(Sub() f.btnImportLabels.PerformClick(), Sub(m) ChooseFile(m, file))
            Assert.Equal({"A", "B, C", "D"}, Listed(f.lstLabels))
            Assert.Equal({"A", "B, C", "D"}, Listed(f.lstComplete))
        Finally
            CloseMain(f)
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Sub FileMenuAndToolbarSaveAndLoadLabelText()
        Dim f = OpenMain()
        Dim fromMenu = NewFile()
        Dim fromToolbar = NewFile()
        Try
            ' Setting only the last number to 3 gives the run 1, 2, 3, as the next assert shows,
            ' so the first number starts at 1 here.
            f.txtNumericLast.Text = "3"
            WithModal(Sub() f.SaveLabelTextToolStripMenuItem.PerformClick(), Sub(m) ChooseFile(m, fromMenu))
            Assert.Equal({"1", "2", "3"}, IO.File.ReadAllLines(fromMenu))
            ' Raising the first number to 2 makes the second file differ from the first, so each
            ' load below can be told apart.
            f.txtNumericFirst.Text = "2"
            WithModal(Sub() f.SaveToolStripButton.PerformClick(), Sub(m) ChooseFile(m, fromToolbar))
            Assert.Equal({"2", "3"}, IO.File.ReadAllLines(fromToolbar))
            ' Loading 1, 2, 3 and then 2, 3 shows that each load replaces the lists rather than
            ' appending to them.
            WithModal(Sub() f.LoadLabelTextToolStripMenuItem.PerformClick(), Sub(m) ChooseFile(m, fromMenu))
            Assert.Equal({"1", "2", "3"}, Listed(f.lstLabels))
            Assert.Equal({"1", "2", "3"}, Listed(f.lstComplete))
            WithModal(Sub() f.OpenToolStripButton.PerformClick(), Sub(m) ChooseFile(m, fromToolbar))
            Assert.Equal({"2", "3"}, Listed(f.lstLabels))
            Assert.Equal({"2", "3"}, Listed(f.lstComplete))
        Finally
            CloseMain(f)
            IO.File.Delete(fromMenu)
            IO.File.Delete(fromToolbar)
        End Try
    End Sub

    <Fact>
    Sub AboutShowsTheSplashWithItsButton()
        Dim f = OpenMain()
        Try
            ' Both values are captured inside the answer callback, because the About box is only
            ' open while WithModal is waiting and is disposed once OK closes it.
            Dim shown As splash = Nothing
            Dim buttonShown As Boolean
            WithModal(Sub() f.AboutToolStripMenuItem1.PerformClick(), Sub(m)
                                                                        shown = TryCast(m, splash)
                                                                        buttonShown = shown IsNot Nothing AndAlso shown.btnOK.Visible
                                                                        Press(m, "OK")
                                                                    End Sub)
            Assert.True(buttonShown)
            ' The splash itself sets FormBorderStyle.None, so FixedSingle here shows that About
            ' changes the border before showing it.
            Assert.Equal(FormBorderStyle.FixedSingle, shown.FormBorderStyle)
            Assert.True(shown.IsDisposed)
        Finally
            CloseMain(f)
        End Try
    End Sub

End Class
