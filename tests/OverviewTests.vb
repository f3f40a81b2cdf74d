Public Class OverviewTests

    <Fact>
    Public Sub OverviewShowsTheGroupAddressesFromTheSettingsAndCloses()
        Ui.Run(Sub()
                   Dim overview As Form1 = Forms.Form1
                   overview.Show()
                   Assert.Equal({"127.0.0.2", "127.0.0.3", "127.0.0.4", "127.0.0.5", "127.0.0.6", "127.0.0.7", "127.0.0.8"},
                                {overview.lblG1IP.Text, overview.lblG2IP.Text, overview.lblG3IP.Text, overview.lblG4IP.Text, overview.lblG5IP.Text, overview.lblG6IP.Text, overview.lblG7IP.Text})
                   overview.ExitToolStripMenuItem.PerformClick()
                   Assert.True(overview.IsDisposed)
               End Sub)
    End Sub
End Class
