''' <summary>
''' Opens the main form and checks its start-up state: the splash shows without its OK button, the
''' high-density 24-port panel is chosen and listed as labels 1 to 24 on one printed page, and a
''' product image is loaded. The test then waits up to 10 for the splash timer to close it, and
''' always closes the form in Finally.
''' </summary>
Public Class StartTests

    <Fact>
    Sub StartShowsSplashAndFirstRun()
        Dim f = OpenMain()
        Try
            Assert.True(f.SplashScreen.Visible)
            Assert.False(f.SplashScreen.btnOK.Visible)
            Assert.True(f.AlphaSnapHighDensityToolStripMenuItem.Checked)
            Assert.Equal("AlphaSnap24PortPanel", f.myLabels.Name)
            Assert.Equal(Enumerable.Range(1, 24).Select(Function(i) CStr(i)), f.lstComplete.Items.Cast(Of String))
            Assert.Equal("Total Labels = 24", f.lblTotalLabels.Text)
            Assert.Equal("Total Printed Pages = 1", f.lblTotalPages.Text)
            Assert.True(f.pictboxProduct.Image IsNot Nothing, Application.StartupPath & " " & AppDomain.CurrentDomain.BaseDirectory)
            ' tmrSplash closes the splash after five ticks of a second.
            Assert.True(WaitFor(Function() f.SplashScreen Is Nothing, 10))
        Finally
            CloseMain(f)
        End Try
    End Sub

End Class
