''' <summary>
''' Checks the Assign IP address dialog opened from Form1's menu. It shows group 1's address and the
''' UDP port from the settings. It refuses to save on a wrong password, where letter case counts, or
''' on an empty port. On success it saves both values, updates Form1's label and closes.
''' </summary>
Public Class IpAddressTests

    <Fact>
    Public Sub AssignIpAddressSavesWithThePasswordAndRejectsAWrongOne()
        Ui.Run(Sub()
                   Dim overview As Form1 = Forms.Form1
                   overview.Show()
                   overview.AssignIPAddressToolStripMenuItem.PerformClick()
                   Dim dialog As frmIPAddress = Forms.frmIPAddress
                   Assert.True(WaitFor(Function() dialog.Visible))
                   Assert.Equal("127.0.0.2", dialog.txtG1IP.Text)
                   Assert.Equal("29371", dialog.txtPort.Text)
                   dialog.txtG1IP.Text = "127.0.0.12"

                   dialog.txtIPpass.Text = "change_me_password"
                   Assert.Equal("Error", Answer(dialog.btnChangeIP))
                   ' A refused password is cleared, so each new try must type it again.
                   Assert.Equal("", dialog.txtIPpass.Text)
                   dialog.txtPort.Text = ""
                   dialog.txtIPpass.Text = "CHANGE_ME_PASSWORD"
                   Assert.Equal("Error", Answer(dialog.btnChangeIP))
                   Assert.Equal("127.0.0.2", Settings.IPG1)
                   Assert.Equal("127.0.0.2", overview.lblG1IP.Text)

                   Try
                       dialog.txtPort.Text = "29372"
                       dialog.txtIPpass.Text = "CHANGE_ME_PASSWORD"
                       Assert.Equal("Info", Answer(dialog.btnChangeIP))
                       Assert.True(dialog.IsDisposed)
                       Assert.Equal("127.0.0.12", overview.lblG1IP.Text)
                       ' Reload shows the values were saved, not just set in memory.
                       Settings.Reload()
                       Assert.Equal("127.0.0.12", Settings.IPG1)
                       Assert.Equal(29372, Settings.UDPPort)
                       overview.AssignIPAddressToolStripMenuItem.PerformClick()
                       Assert.Equal("127.0.0.12", Forms.frmIPAddress.txtG1IP.Text)
                   Finally
                       Settings.IPG1 = "127.0.0.2"
                       Settings.UDPPort = 29371
                       Settings.Save()
                   End Try
               End Sub)
    End Sub
End Class
