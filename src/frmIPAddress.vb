''' <summary>
''' Lets a user edit seven group IP addresses and a UDP port kept in application settings, behind a
''' password check. On load, the text boxes are filled from the saved settings. On the button press,
''' the password is checked, then the port, and only then are all values saved, copied onto Form1's
''' labels and the form closed.
''' </summary>
Public Class frmIPAddress

    Private Sub btnChangeIP_Click(sender As Object, e As EventArgs) Handles btnChangeIP.Click
        If txtIPpass.Text = "CHANGE_ME_PASSWORD" Then
            ' The port is read first, so that nothing changes unless it is a whole number.
            Dim udpPort As Integer
            If Not Integer.TryParse(txtPort.Text, udpPort) Then
                MessageBox.Show("Port Error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            ' Nothing is written until both the password and port checks pass, so a failed attempt
            ' leaves the stored values as they were.
            My.Settings.IPG1 = txtG1IP.Text
            My.Settings.IPG2 = txtG2IP.Text
            My.Settings.IPG3 = txtG3IP.Text
            My.Settings.IPG4 = txtG4IP.Text
            My.Settings.IPG5 = txtG5IP.Text
            My.Settings.IPG6 = txtG6IP.Text
            My.Settings.IPG7 = txtG7IP.Text
            My.Settings.UDPPort = udpPort
            My.Settings.Save()
            MessageBox.Show("Saved IP Address for Groups. You need to restart the GUI to enable the changes", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' These labels update only after the modal message box is dismissed, and they go to
            ' the default Form1 instance.
            Form1.lblG1IP.Text = txtG1IP.Text
            Form1.lblG2IP.Text = txtG2IP.Text
            Form1.lblG3IP.Text = txtG3IP.Text
            Form1.lblG4IP.Text = txtG4IP.Text
            Form1.lblG5IP.Text = txtG5IP.Text
            Form1.lblG6IP.Text = txtG6IP.Text
            Form1.lblG7IP.Text = txtG7IP.Text
            ' Closing happens only on the success path; both error branches leave the form open
            ' for another try.
            Me.Close()
        Else
            MessageBox.Show("Password Error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Clearing the box means the password must be typed again before retrying.
            txtIPpass.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Loaded settings replace the designer's default addresses and port.
    ''' </summary>
    Private Sub frmIPAddress_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtG1IP.Text = My.Settings.IPG1
        txtG2IP.Text = My.Settings.IPG2
        txtG3IP.Text = My.Settings.IPG3
        txtG4IP.Text = My.Settings.IPG4
        txtG5IP.Text = My.Settings.IPG5
        txtG6IP.Text = My.Settings.IPG6
        txtG7IP.Text = My.Settings.IPG7
        ' The port is shown as text here and parsed back with Integer.TryParse on save.
        txtPort.Text = My.Settings.UDPPort.ToString
    End Sub
End Class
