''' <summary>
''' Checks the group settings by driving the program's forms on Ui's thread. A drive count that a
''' group master reports over UDP must become the selected entry of frmGroupSettings.lstNoOfV. The
''' frequency form, reached through a group window's settings, must save nothing when one value is
''' rejected or the password is wrong. OnFrequencyForm starts Ui.OnOpen watchers for the settings
''' dialog and then the frequency form before clicking the menu item, so each action runs while the
''' dialog that opened its form is still showing. Results are checked in memory and again after
''' Settings.Reload.
''' </summary>
Public Class GroupSettingsTests

    <Fact>
    Public Sub ADriveCountReportedToTheOverviewIsSelectedInTheGroupSettingsList()
        Ui.Run(Sub()
                   Forms.Form1.Show()
                   ' The count arrives as the Short 3S, and Equals on two boxed values also
                   ' compares their types, so an Integer 3 in the list would not match.
                   Send("127.0.0.2", "11GDV,3")
                   Assert.True(WaitFor(Function() Equals(frmGroupSettings.lstNoOfV.SelectedItem, 3S)))
               End Sub)
    End Sub

    ''' <summary>Opens the frequency form from the group window's settings and runs the action on it.</summary>
    Private Shared Sub OnFrequencyForm(ByVal group As frmGroupCtrl, ByVal action As Action(Of frmSetFrequency))
        ' The settings dialog is closed only after PerformClick returns, and btnSetFrequency's
        ' click returns only when the frequency form's ShowDialog ends, that is, after the second
        ' watcher's action has closed it.
        OnOpen("Group Settings", Sub(settingsDialog)
                                     CType(settingsDialog, frmGroupSettings).btnSetFrequency.PerformClick()
                                     settingsDialog.Close()
                                 End Sub)
        OnOpen(group.Text & "_Set frequency", Sub(form)
                                                  action(CType(form, frmSetFrequency))
                                                  form.Close()
                                              End Sub)
        ' Both watchers are started first because the dialogs they look for open during this
        ' click.
        group.SettingsToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub TheFrequencyFormOfAGroupWindowSavesOnlyValidFrequenciesWithThePassword()
        Ui.Run(Sub()
                   Dim overview As Form1 = Forms.Form1
                   overview.Show()
                   Click(overview.VFD2)
                   Dim group As frmGroupCtrl = Forms.frmGroupCtrl
                   Assert.Equal("Group2 Control", group.Text)
                   Dim steps As New List(Of String)
                   OnFrequencyForm(group, Sub(form)
                                              form.txtFreqV1.Text = "45"
                                              form.txtFreqV2.Text = "61"
                                              form.txtpasswordbox.Text = "CHANGE_ME_PASSWORD"
                                              ' Answer gives the message box caption, and the
                                              ' G2V1Freq appended to it shows whether that click
                                              ' stored anything.
                                              steps.Add(Answer(form.btnSetFreq) & " " & Settings.G2V1Freq)
                                              form.txtFreqV2.Text = "50.5"
                                              form.txtpasswordbox.Text = "CHANGE_ME_PASSWORD!"
                                              steps.Add(Answer(form.btnSetFreq) & " " & Settings.G2V1Freq)
                                              form.txtpasswordbox.Text = "CHANGE_ME_PASSWORD"
                                              steps.Add(Answer(form.btnSetFreq) & " " & Settings.G2V1Freq)
                                          End Sub)
                   ' Trace: with 61 in the second box, "Error!" comes up and not even the accepted
                   ' 45 is stored. A password with a trailing "!" gives "Error", still with
                   ' nothing stored. 50.5 with the right password gives "Info!" and stores 45.
                   Assert.Equal({"Error! 0", "Error 0", "Info! 45"}, steps)
                   Settings.Reload()
                   ' Reload rereads the saved values, so these hold only if the form saved them;
                   ' group 1's 0.0 shows that group 2's save left it alone.
                   Assert.Equal({45.0, 50.5, 0.0}, {Settings.G2V1Freq, Settings.G2V2Freq, Settings.G1V1Freq})

                   Click(overview.VFD1)
                   ' Group 1's form is filled with its own unsaved 0, not with group 2's 45.
                   OnFrequencyForm(Forms.frmGroupCtrl, Sub(form) steps.Add(form.txtFreqV1.Text))
                   ' With a comma as the decimal separator, a saved fraction shows with it and is saved again unchanged.
                   Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                   Click(overview.VFD2)
                   OnFrequencyForm(Forms.frmGroupCtrl, Sub(form)
                                                           steps.Add(form.txtFreqV1.Text & " " & form.txtFreqV2.Text)
                                                           form.txtpasswordbox.Text = "CHANGE_ME_PASSWORD"
                                                           Answer(form.btnSetFreq)
                                                       End Sub)
                   ' Skip(3) passes over the three save steps. Under de-DE the stored 50.5 is
                   ' shown as "50,5", and saving it again keeps 50.5.
                   Assert.Equal({"0", "45 50,5"}, steps.Skip(3))
                   Assert.Equal(50.5, Settings.G2V2Freq)
               End Sub)
    End Sub
End Class
