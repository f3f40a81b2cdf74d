<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIPAddress
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.txtG1IP = New System.Windows.Forms.TextBox()
        Me.txtG2IP = New System.Windows.Forms.TextBox()
        Me.txtG3IP = New System.Windows.Forms.TextBox()
        Me.txtG4IP = New System.Windows.Forms.TextBox()
        Me.txtG5IP = New System.Windows.Forms.TextBox()
        Me.txtG6IP = New System.Windows.Forms.TextBox()
        Me.txtG7IP = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnChangeIP = New System.Windows.Forms.Button()
        Me.txtIPpass = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(48, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Group"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(183, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "IP Address"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(31, 120)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(88, 22)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = "Group1"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(31, 148)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(88, 22)
        Me.TextBox2.TabIndex = 3
        Me.TextBox2.Text = "Group2"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(31, 176)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(88, 22)
        Me.TextBox3.TabIndex = 4
        Me.TextBox3.Text = "Group3"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(31, 204)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(88, 22)
        Me.TextBox4.TabIndex = 5
        Me.TextBox4.Text = "Group4"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(31, 232)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(88, 22)
        Me.TextBox5.TabIndex = 6
        Me.TextBox5.Text = "Group5"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(31, 260)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(88, 22)
        Me.TextBox6.TabIndex = 7
        Me.TextBox6.Text = "Group6"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(31, 288)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(88, 22)
        Me.TextBox7.TabIndex = 8
        Me.TextBox7.Text = "Group7"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG1IP
        '
        Me.txtG1IP.Location = New System.Drawing.Point(164, 120)
        Me.txtG1IP.Name = "txtG1IP"
        Me.txtG1IP.Size = New System.Drawing.Size(117, 22)
        Me.txtG1IP.TabIndex = 9
        Me.txtG1IP.Text = "192.168.23.51"
        Me.txtG1IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG2IP
        '
        Me.txtG2IP.Location = New System.Drawing.Point(164, 148)
        Me.txtG2IP.Name = "txtG2IP"
        Me.txtG2IP.Size = New System.Drawing.Size(117, 22)
        Me.txtG2IP.TabIndex = 10
        Me.txtG2IP.Text = "192.168.23.52"
        Me.txtG2IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG3IP
        '
        Me.txtG3IP.Location = New System.Drawing.Point(164, 176)
        Me.txtG3IP.Name = "txtG3IP"
        Me.txtG3IP.Size = New System.Drawing.Size(117, 22)
        Me.txtG3IP.TabIndex = 11
        Me.txtG3IP.Text = "192.168.23.53"
        Me.txtG3IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG4IP
        '
        Me.txtG4IP.Location = New System.Drawing.Point(164, 204)
        Me.txtG4IP.Name = "txtG4IP"
        Me.txtG4IP.Size = New System.Drawing.Size(117, 22)
        Me.txtG4IP.TabIndex = 12
        Me.txtG4IP.Text = "192.168.23.54"
        Me.txtG4IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG5IP
        '
        Me.txtG5IP.Location = New System.Drawing.Point(164, 232)
        Me.txtG5IP.Name = "txtG5IP"
        Me.txtG5IP.Size = New System.Drawing.Size(117, 22)
        Me.txtG5IP.TabIndex = 13
        Me.txtG5IP.Text = "192.168.23.55"
        Me.txtG5IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG6IP
        '
        Me.txtG6IP.Location = New System.Drawing.Point(164, 260)
        Me.txtG6IP.Name = "txtG6IP"
        Me.txtG6IP.Size = New System.Drawing.Size(117, 22)
        Me.txtG6IP.TabIndex = 14
        Me.txtG6IP.Text = "192.168.23.56"
        Me.txtG6IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG7IP
        '
        Me.txtG7IP.Location = New System.Drawing.Point(164, 288)
        Me.txtG7IP.Name = "txtG7IP"
        Me.txtG7IP.Size = New System.Drawing.Size(117, 22)
        Me.txtG7IP.TabIndex = 15
        Me.txtG7IP.Text = "192.168.23.57"
        Me.txtG7IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(28, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(261, 17)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Note: This will not change IP address of "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(67, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(226, 17)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Group Masters.This is to configure"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(67, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 17)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "UI to read from these address."
        '
        'btnChangeIP
        '
        Me.btnChangeIP.Location = New System.Drawing.Point(175, 385)
        Me.btnChangeIP.Name = "btnChangeIP"
        Me.btnChangeIP.Size = New System.Drawing.Size(84, 35)
        Me.btnChangeIP.TabIndex = 19
        Me.btnChangeIP.Text = "Change"
        Me.btnChangeIP.UseVisualStyleBackColor = True
        '
        'txtIPpass
        '
        Me.txtIPpass.Location = New System.Drawing.Point(31, 391)
        Me.txtIPpass.Name = "txtIPpass"
        Me.txtIPpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtIPpass.Size = New System.Drawing.Size(117, 22)
        Me.txtIPpass.TabIndex = 20
        Me.txtIPpass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(30, 371)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 17)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Password"
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(31, 316)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(88, 22)
        Me.TextBox8.TabIndex = 22
        Me.TextBox8.Text = "Port"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(164, 316)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(117, 22)
        Me.txtPort.TabIndex = 23
        Me.txtPort.Text = "1937"
        Me.txtPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmIPAddress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(313, 434)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtIPpass)
        Me.Controls.Add(Me.btnChangeIP)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtG7IP)
        Me.Controls.Add(Me.txtG6IP)
        Me.Controls.Add(Me.txtG5IP)
        Me.Controls.Add(Me.txtG4IP)
        Me.Controls.Add(Me.txtG3IP)
        Me.Controls.Add(Me.txtG2IP)
        Me.Controls.Add(Me.txtG1IP)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIPAddress"
        Me.Text = "IP Address"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents txtG1IP As System.Windows.Forms.TextBox
    Friend WithEvents txtG2IP As System.Windows.Forms.TextBox
    Friend WithEvents txtG3IP As System.Windows.Forms.TextBox
    Friend WithEvents txtG4IP As System.Windows.Forms.TextBox
    Friend WithEvents txtG5IP As System.Windows.Forms.TextBox
    Friend WithEvents txtG6IP As System.Windows.Forms.TextBox
    Friend WithEvents txtG7IP As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnChangeIP As System.Windows.Forms.Button
    Friend WithEvents txtIPpass As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
End Class
