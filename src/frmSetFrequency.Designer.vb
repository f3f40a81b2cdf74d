<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetFrequency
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
        Me.components = New System.ComponentModel.Container()
        Me.txtpasswordbox = New System.Windows.Forms.TextBox()
        Me.btnSetFreq = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtFreqV8 = New System.Windows.Forms.TextBox()
        Me.txtFreqV7 = New System.Windows.Forms.TextBox()
        Me.txtFreqV6 = New System.Windows.Forms.TextBox()
        Me.txtFreqV5 = New System.Windows.Forms.TextBox()
        Me.txtFreqV4 = New System.Windows.Forms.TextBox()
        Me.txtFreqV3 = New System.Windows.Forms.TextBox()
        Me.txtFreqV2 = New System.Windows.Forms.TextBox()
        Me.txtFreqV1 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtpasswordbox
        '
        Me.txtpasswordbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpasswordbox.Location = New System.Drawing.Point(44, 45)
        Me.txtpasswordbox.Name = "txtpasswordbox"
        Me.txtpasswordbox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpasswordbox.Size = New System.Drawing.Size(105, 26)
        Me.txtpasswordbox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtpasswordbox, "Enetr Password to set Frequency")
        '
        'btnSetFreq
        '
        Me.btnSetFreq.Location = New System.Drawing.Point(190, 27)
        Me.btnSetFreq.Name = "btnSetFreq"
        Me.btnSetFreq.Size = New System.Drawing.Size(104, 44)
        Me.btnSetFreq.TabIndex = 1
        Me.btnSetFreq.Text = "Set Frequency"
        Me.ToolTip1.SetToolTip(Me.btnSetFreq, "Set Frequency")
        Me.btnSetFreq.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(42, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Enter Password"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtFreqV8)
        Me.Panel1.Controls.Add(Me.txtFreqV7)
        Me.Panel1.Controls.Add(Me.txtFreqV6)
        Me.Panel1.Controls.Add(Me.txtFreqV5)
        Me.Panel1.Controls.Add(Me.txtFreqV4)
        Me.Panel1.Controls.Add(Me.txtFreqV3)
        Me.Panel1.Controls.Add(Me.txtFreqV2)
        Me.Panel1.Controls.Add(Me.txtFreqV1)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(12, 99)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(304, 295)
        Me.Panel1.TabIndex = 3
        '
        'txtFreqV8
        '
        Me.txtFreqV8.Location = New System.Drawing.Point(169, 256)
        Me.txtFreqV8.Name = "txtFreqV8"
        Me.txtFreqV8.Size = New System.Drawing.Size(100, 22)
        Me.txtFreqV8.TabIndex = 21
        Me.txtFreqV8.Text = "0.0"
        Me.txtFreqV8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFreqV8.Visible = False
        '
        'txtFreqV7
        '
        Me.txtFreqV7.Location = New System.Drawing.Point(169, 228)
        Me.txtFreqV7.Name = "txtFreqV7"
        Me.txtFreqV7.Size = New System.Drawing.Size(100, 22)
        Me.txtFreqV7.TabIndex = 20
        Me.txtFreqV7.Text = "0.0"
        Me.txtFreqV7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFreqV7.Visible = False
        '
        'txtFreqV6
        '
        Me.txtFreqV6.Location = New System.Drawing.Point(169, 200)
        Me.txtFreqV6.Name = "txtFreqV6"
        Me.txtFreqV6.Size = New System.Drawing.Size(100, 22)
        Me.txtFreqV6.TabIndex = 19
        Me.txtFreqV6.Text = "0.0"
        Me.txtFreqV6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFreqV5
        '
        Me.txtFreqV5.Location = New System.Drawing.Point(169, 172)
        Me.txtFreqV5.Name = "txtFreqV5"
        Me.txtFreqV5.Size = New System.Drawing.Size(100, 22)
        Me.txtFreqV5.TabIndex = 18
        Me.txtFreqV5.Text = "0.0"
        Me.txtFreqV5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFreqV4
        '
        Me.txtFreqV4.Location = New System.Drawing.Point(169, 144)
        Me.txtFreqV4.Name = "txtFreqV4"
        Me.txtFreqV4.Size = New System.Drawing.Size(100, 22)
        Me.txtFreqV4.TabIndex = 17
        Me.txtFreqV4.Text = "0.0"
        Me.txtFreqV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFreqV3
        '
        Me.txtFreqV3.Location = New System.Drawing.Point(170, 116)
        Me.txtFreqV3.Name = "txtFreqV3"
        Me.txtFreqV3.Size = New System.Drawing.Size(100, 22)
        Me.txtFreqV3.TabIndex = 16
        Me.txtFreqV3.Text = "0.0"
        Me.txtFreqV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFreqV2
        '
        Me.txtFreqV2.Location = New System.Drawing.Point(169, 88)
        Me.txtFreqV2.Name = "txtFreqV2"
        Me.txtFreqV2.Size = New System.Drawing.Size(100, 22)
        Me.txtFreqV2.TabIndex = 15
        Me.txtFreqV2.Text = "0.0"
        Me.txtFreqV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFreqV1
        '
        Me.txtFreqV1.Location = New System.Drawing.Point(169, 60)
        Me.txtFreqV1.Name = "txtFreqV1"
        Me.txtFreqV1.Size = New System.Drawing.Size(100, 22)
        Me.txtFreqV1.TabIndex = 14
        Me.txtFreqV1.Text = "0.0"
        Me.txtFreqV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(21, 256)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 22)
        Me.TextBox9.TabIndex = 13
        Me.TextBox9.Text = "VFD8"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox9.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(21, 228)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 22)
        Me.TextBox8.TabIndex = 12
        Me.TextBox8.Text = "VFD7"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox8.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(21, 200)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 22)
        Me.TextBox7.TabIndex = 11
        Me.TextBox7.Text = "VFD6"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(21, 172)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 22)
        Me.TextBox6.TabIndex = 10
        Me.TextBox6.Text = "VFD5"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(21, 144)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 22)
        Me.TextBox5.TabIndex = 9
        Me.TextBox5.Text = "VFD4"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(21, 116)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 22)
        Me.TextBox4.TabIndex = 8
        Me.TextBox4.Text = "VFD3"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(21, 88)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 22)
        Me.TextBox3.TabIndex = 7
        Me.TextBox3.Text = "VFD2"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(21, 60)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 22)
        Me.TextBox2.TabIndex = 6
        Me.TextBox2.Text = "VFD1"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(167, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Frequency(Hz)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "VFD Number"
        '
        'frmSetFrequency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(331, 405)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSetFreq)
        Me.Controls.Add(Me.txtpasswordbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetFrequency"
        Me.Text = "Set Frequency"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtpasswordbox As System.Windows.Forms.TextBox
    Friend WithEvents btnSetFreq As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents txtFreqV1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFreqV8 As System.Windows.Forms.TextBox
    Friend WithEvents txtFreqV7 As System.Windows.Forms.TextBox
    Friend WithEvents txtFreqV6 As System.Windows.Forms.TextBox
    Friend WithEvents txtFreqV5 As System.Windows.Forms.TextBox
    Friend WithEvents txtFreqV4 As System.Windows.Forms.TextBox
    Friend WithEvents txtFreqV3 As System.Windows.Forms.TextBox
    Friend WithEvents txtFreqV2 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
