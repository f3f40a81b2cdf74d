''' <summary>
''' Lets a user view and change eight frequency values for one of seven groups, which are kept in
''' the application's saved settings. The form's title picks the group: the caller must set it to
''' one of seven exact strings before the form loads. Load then fills the eight boxes from that
''' group's settings. The button needs the password, parses all eight boxes and checks every value
''' against 60. It writes them back to the same group's settings only if all pass.
''' </summary>
Public Class frmSetFrequency

    Private Sub btnSetFreq_Click(sender As Object, e As EventArgs) Handles btnSetFreq.Click

        ' The password box is compared by exact, case-sensitive match with a fixed text. Any
        ' mismatch, including an empty box, goes to the password error branch and nothing is
        ' parsed or saved.
        If txtpasswordbox.Text = "CHANGE_ME_PASSWORD" Then
            ' In this VB declaration the single As Double applies to all eight names, so each
            ' variable is a Double and starts at 0.
            Dim f1, f2, f3, f4, f5, f6, f7, f8 As Double
            ' Val reads only the leading numeric part and accepts only a period as the decimal
            ' separator, so the machine's separator, which Load writes, is turned into one first.
            ' Empty text becomes 0, "45Hz" becomes 45, and "abc" becomes 0.
            Dim separator As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            ' Worked example in a culture that uses a comma: Load shows 50.5 as "50,5", the
            ' Replace turns it into "50.5", and Val returns 50.5. In a period culture the Replace
            ' changes nothing.
            f1 = Val(txtFreqV1.Text.Replace(separator, "."))
            f2 = Val(txtFreqV2.Text.Replace(separator, "."))
            f3 = Val(txtFreqV3.Text.Replace(separator, "."))
            f4 = Val(txtFreqV4.Text.Replace(separator, "."))
            f5 = Val(txtFreqV5.Text.Replace(separator, "."))
            f6 = Val(txtFreqV6.Text.Replace(separator, "."))
            f7 = Val(txtFreqV7.Text.Replace(separator, "."))
            f8 = Val(txtFreqV8.Text.Replace(separator, "."))

            ' And evaluates all eight comparisons and requires each to hold. One value over the
            ' limit rejects the whole set, so a group is never saved partly. For example, 60
            ' passes and 60.5 fails.
            If f1 <= 60 And f2 <= 60 And f3 <= 60 And f4 <= 60 And f5 <= 60 And f6 <= 60 And f7 <= 60 And f8 <= 60 Then


                ' The title must match a Case string exactly, including case and the underscore.
                ' The digit after Group selects which block of settings is written, from G1 to G7.
                Select Case Me.Text

                    Case "Group1 Control_Set frequency"
                        ' Box V1 to V8 maps to setting V1Freq to V8Freq of the chosen group. The
                        ' same box-to-setting order is used in Load, so values round-trip to the
                        ' same slot.
                        My.Settings.G1V1Freq = f1
                        My.Settings.G1V2Freq = f2
                        My.Settings.G1V3Freq = f3
                        My.Settings.G1V4Freq = f4
                        My.Settings.G1V5Freq = f5
                        My.Settings.G1V6Freq = f6
                        My.Settings.G1V7Freq = f7
                        My.Settings.G1V8Freq = f8
                        ' Assigning to My.Settings only changes the in-memory values. Save
                        ' persists them so the next start of the application reads the new
                        ' frequencies.
                        My.Settings.Save()
                    Case "Group2 Control_Set frequency"
                        My.Settings.G2V1Freq = f1
                        My.Settings.G2V2Freq = f2
                        My.Settings.G2V3Freq = f3
                        My.Settings.G2V4Freq = f4
                        My.Settings.G2V5Freq = f5
                        My.Settings.G2V6Freq = f6
                        My.Settings.G2V7Freq = f7
                        My.Settings.G2V8Freq = f8
                        My.Settings.Save()
                    Case "Group3 Control_Set frequency"
                        My.Settings.G3V1Freq = f1
                        My.Settings.G3V2Freq = f2
                        My.Settings.G3V3Freq = f3
                        My.Settings.G3V4Freq = f4
                        My.Settings.G3V5Freq = f5
                        My.Settings.G3V6Freq = f6
                        My.Settings.G3V7Freq = f7
                        My.Settings.G3V8Freq = f8
                        My.Settings.Save()
                    Case "Group4 Control_Set frequency"
                        My.Settings.G4V1Freq = f1
                        My.Settings.G4V2Freq = f2
                        My.Settings.G4V3Freq = f3
                        My.Settings.G4V4Freq = f4
                        My.Settings.G4V5Freq = f5
                        My.Settings.G4V6Freq = f6
                        My.Settings.G4V7Freq = f7
                        My.Settings.G4V8Freq = f8
                        My.Settings.Save()
                    Case "Group5 Control_Set frequency"
                        My.Settings.G5V1Freq = f1
                        My.Settings.G5V2Freq = f2
                        My.Settings.G5V3Freq = f3
                        My.Settings.G5V4Freq = f4
                        My.Settings.G5V5Freq = f5
                        My.Settings.G5V6Freq = f6
                        My.Settings.G5V7Freq = f7
                        My.Settings.G5V8Freq = f8
                        My.Settings.Save()
                    Case "Group6 Control_Set frequency"
                        My.Settings.G6V1Freq = f1
                        My.Settings.G6V2Freq = f2
                        My.Settings.G6V3Freq = f3
                        My.Settings.G6V4Freq = f4
                        My.Settings.G6V5Freq = f5
                        My.Settings.G6V6Freq = f6
                        My.Settings.G6V7Freq = f7
                        My.Settings.G6V8Freq = f8
                        My.Settings.Save()
                    Case "Group7 Control_Set frequency"
                        My.Settings.G7V1Freq = f1
                        My.Settings.G7V2Freq = f2
                        My.Settings.G7V3Freq = f3
                        My.Settings.G7V4Freq = f4
                        My.Settings.G7V5Freq = f5
                        My.Settings.G7V6Freq = f6
                        My.Settings.G7V7Freq = f7
                        My.Settings.G7V8Freq = f8
                        My.Settings.Save()
                End Select

                MessageBox.Show("Frequency Changed Successfully. You need to restart the GUI to enable the changes", "Info!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The password is cleared before closing, so it is not left in the box if this
                ' form instance is shown again.
                txtpasswordbox.Text = ""

                ' Closing only follows a successful check. The error branches below keep the form
                ' open with the typed frequencies intact for correction.
                Me.Close()

            Else
                MessageBox.Show("Frequency can not be greater than 60Hz", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Only the password is cleared here. The user can fix the rejected value but must
                ' type the password again before the next attempt.
                txtpasswordbox.Text = ""
            End If
        Else
            ' A wrong password leaves the frequency boxes untouched. Only the password box is
            ' reset.
            MessageBox.Show("Password Error!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtpasswordbox.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Fills the eight boxes from the group named by the form title. If the title matches none of
    ''' the seven strings, the boxes keep whatever text the designer gave them.
    ''' </summary>
    Private Sub frmSetFrequency_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' This Select Case must stay in step with the one in btnSetFreq_Click. A group added here
        ' but not there would display values that could never be saved.
        Select Case Me.Text
            Case "Group1 Control_Set frequency"
                ' ToString uses the current culture, so a fractional value can appear with a
                ' comma. The click handler reverses that before calling Val.
                txtFreqV1.Text = My.Settings.G1V1Freq.ToString
                txtFreqV2.Text = My.Settings.G1V2Freq.ToString
                txtFreqV3.Text = My.Settings.G1V3Freq.ToString
                txtFreqV4.Text = My.Settings.G1V4Freq.ToString
                txtFreqV5.Text = My.Settings.G1V5Freq.ToString
                txtFreqV6.Text = My.Settings.G1V6Freq.ToString
                txtFreqV7.Text = My.Settings.G1V7Freq.ToString
                txtFreqV8.Text = My.Settings.G1V8Freq.ToString

            Case "Group2 Control_Set frequency"
                txtFreqV1.Text = My.Settings.G2V1Freq.ToString
                txtFreqV2.Text = My.Settings.G2V2Freq.ToString
                txtFreqV3.Text = My.Settings.G2V3Freq.ToString
                txtFreqV4.Text = My.Settings.G2V4Freq.ToString
                txtFreqV5.Text = My.Settings.G2V5Freq.ToString
                txtFreqV6.Text = My.Settings.G2V6Freq.ToString
                txtFreqV7.Text = My.Settings.G2V7Freq.ToString
                txtFreqV8.Text = My.Settings.G2V8Freq.ToString

            Case "Group3 Control_Set frequency"
                txtFreqV1.Text = My.Settings.G3V1Freq.ToString
                txtFreqV2.Text = My.Settings.G3V2Freq.ToString
                txtFreqV3.Text = My.Settings.G3V3Freq.ToString
                txtFreqV4.Text = My.Settings.G3V4Freq.ToString
                txtFreqV5.Text = My.Settings.G3V5Freq.ToString
                txtFreqV6.Text = My.Settings.G3V6Freq.ToString
                txtFreqV7.Text = My.Settings.G3V7Freq.ToString
                txtFreqV8.Text = My.Settings.G3V8Freq.ToString
            Case "Group4 Control_Set frequency"
                txtFreqV1.Text = My.Settings.G4V1Freq.ToString
                txtFreqV2.Text = My.Settings.G4V2Freq.ToString
                txtFreqV3.Text = My.Settings.G4V3Freq.ToString
                txtFreqV4.Text = My.Settings.G4V4Freq.ToString
                txtFreqV5.Text = My.Settings.G4V5Freq.ToString
                txtFreqV6.Text = My.Settings.G4V6Freq.ToString
                txtFreqV7.Text = My.Settings.G4V7Freq.ToString
                txtFreqV8.Text = My.Settings.G4V8Freq.ToString
            Case "Group5 Control_Set frequency"
                txtFreqV1.Text = My.Settings.G5V1Freq.ToString
                txtFreqV2.Text = My.Settings.G5V2Freq.ToString
                txtFreqV3.Text = My.Settings.G5V3Freq.ToString
                txtFreqV4.Text = My.Settings.G5V4Freq.ToString
                txtFreqV5.Text = My.Settings.G5V5Freq.ToString
                txtFreqV6.Text = My.Settings.G5V6Freq.ToString
                txtFreqV7.Text = My.Settings.G5V7Freq.ToString
                txtFreqV8.Text = My.Settings.G5V8Freq.ToString

            Case "Group6 Control_Set frequency"
                txtFreqV1.Text = My.Settings.G6V1Freq.ToString
                txtFreqV2.Text = My.Settings.G6V2Freq.ToString
                txtFreqV3.Text = My.Settings.G6V3Freq.ToString
                txtFreqV4.Text = My.Settings.G6V4Freq.ToString
                txtFreqV5.Text = My.Settings.G6V5Freq.ToString
                txtFreqV6.Text = My.Settings.G6V6Freq.ToString
                txtFreqV7.Text = My.Settings.G6V7Freq.ToString
                txtFreqV8.Text = My.Settings.G6V8Freq.ToString

            ' Group7 is the last case. Titles for any further group fall through with no settings
            ' read.
            Case "Group7 Control_Set frequency"
                txtFreqV1.Text = My.Settings.G7V1Freq.ToString
                txtFreqV2.Text = My.Settings.G7V2Freq.ToString
                txtFreqV3.Text = My.Settings.G7V3Freq.ToString
                txtFreqV4.Text = My.Settings.G7V4Freq.ToString
                txtFreqV5.Text = My.Settings.G7V5Freq.ToString
                txtFreqV6.Text = My.Settings.G7V6Freq.ToString
                txtFreqV7.Text = My.Settings.G7V7Freq.ToString
                txtFreqV8.Text = My.Settings.G7V8Freq.ToString
        End Select
    End Sub
End Class
