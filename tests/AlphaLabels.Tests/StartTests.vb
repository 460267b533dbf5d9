Public Class StartTests

    <Fact>
    Sub StartShowsSplashAndFirstRun()
        Dim f = OpenMain()
        Try
            Assert.True(f.SplashScreen.Visible)
            Assert.False(f.SplashScreen.Button1.Visible)
            Assert.True(f.AlphaSnapHighDensityToolStripMenuItem.Checked)
            Assert.Equal("AlphaSnap24PortPanel", f.myLabels.Name)
            Assert.Equal(Enumerable.Range(1, 24).Select(Function(i) CStr(i)), f.lstComplete.Items.Cast(Of String))
            Assert.Equal("Total Labels = 24", f.Label13.Text)
            Assert.Equal("Total Printed Pages = 1", f.Label14.Text)
            Assert.True(f.pictboxProduct.Image IsNot Nothing, Application.StartupPath & " " & AppDomain.CurrentDomain.BaseDirectory)
            ' Timer1 closes the splash after five ticks of a second.
            Assert.True(WaitFor(Function() f.SplashScreen Is Nothing, 10))
        Finally
            CloseMain(f)
        End Try
    End Sub

End Class
