''' <summary>
''' Checks Form1, the overview. Its labels show the seven group addresses from the settings, and
''' Exit disposes it. Its receive loop handles drive reports ("24VAI,...") and drive counts
''' ("11GDV,n") sent by Ui.Send from each group's loopback address. When a drive misses three
''' reports of its group in a row, the group's status turns Tomato and the drive's dial in
''' frmGroupCtrl turns Coral, and one report with the drive present clears both. Every colour change
''' is expected on the test's own thread, and a malformed report must not stop the loop.
''' </summary>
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

    <Fact>
    Public Sub ThreeMissesInARowOfADriveFlagItsGroupAndAPresentBitClearsIt()
        Ui.Run(Sub()
                   Dim overview As Form1 = Forms.Form1
                   overview.Show()
                   ' The status turns GreenYellow without any report being sent, so the test waits
                   ' for that start state before counting misses.
                   Assert.True(WaitFor(Function() overview.statusG1.BackColor = Color.GreenYellow))
                   Dim writers As New HashSet(Of Thread)
                   AddHandler overview.statusG1.BackColorChanged, Sub() writers.Add(Thread.CurrentThread)
                   AddHandler frmGroupCtrl.OutAquaGuage2.BackColorChanged, Sub() writers.Add(Thread.CurrentThread)
                   ' Group 2's drives all report in between, and do not count against group 1's.
                   Send("127.0.0.2", "24VAI,5000,2500,0,0,0,0,1,1")
                   Send("127.0.0.3", "24VAI,0,0,0,0,0,0,3,3")
                   Send("127.0.0.2", "24VAI,5000,2500,0,0,0,0,1,1")
                   Send("127.0.0.3", "24VAI,0,0,0,0,0,0,3,3")
                   ' After two misses, the status must still not be Tomato within 1.5 seconds.
                   Assert.False(WaitFor(Function() overview.statusG1.BackColor = Color.Tomato, 1500))
                   Send("127.0.0.2", "24VAI,5000,2500,0,0,0,0,1,1")
                   Assert.True(WaitFor(Function() overview.statusG1.BackColor = Color.Tomato))
                   Assert.Equal(Color.Coral, frmGroupCtrl.OutAquaGuage2.BackColor)
                   Assert.Equal(Color.Snow, frmGroupCtrl.btnRun2.BackColor)

                   Send("127.0.0.2", "24VAI,5000,2500,0,0,0,0,3,3")
                   Assert.True(WaitFor(Function() overview.statusG1.BackColor = Color.GreenYellow))
                   Assert.Equal(Color.SeaShell, frmGroupCtrl.OutAquaGuage2.BackColor)
                   ' The dial keeps showing the reported 2500 hundredths as 25.
                   Assert.Equal(25.0F, frmGroupCtrl.OutAquaGuage2.Value)
                   Assert.Equal(Color.Snow, frmGroupCtrl.btnRun2.BackColor)
                   Send("127.0.0.2", "24VAI,5000,2500,0,0,0,0,3,3")
                   ' The run button stays Snow after the first good report and turns YellowGreen
                   ' only on the second.
                   Assert.True(WaitFor(Function() frmGroupCtrl.btnRun2.BackColor = Color.YellowGreen))
                   Assert.Equal({Thread.CurrentThread}, writers)
               End Sub)
    End Sub

    <Fact>
    Public Sub AMalformedDrivePacketIsDroppedAndTheReceiveLoopGoesOn()
        Ui.Run(Sub()
                   Forms.Form1.Show()
                   Send("127.0.0.2", "24VAI,1234,0,0,0,0,0,3,3")
                   ' This report has only three fields and must be dropped without ending the
                   ' receive loop, which the drive count sent next proves.
                   Send("127.0.0.2", "24VAI,1,2")
                   Send("127.0.0.2", "11GDV,5")
                   Assert.True(WaitFor(Function() Equals(frmGroupSettings.lstNoOfV.SelectedItem, 5S)))
                   ' 12.34 comes from the first report's 1234 hundredths, so the malformed report
                   ' left the dial unchanged.
                   Assert.Equal(12.34F, frmGroupCtrl.OutAquaGuage1.Value)
               End Sub)
    End Sub
End Class
