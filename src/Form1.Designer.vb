<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssignIPAddressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRunG1 = New System.Windows.Forms.Button()
        Me.btnRunG2 = New System.Windows.Forms.Button()
        Me.btnRunG3 = New System.Windows.Forms.Button()
        Me.btnRunG4 = New System.Windows.Forms.Button()
        Me.btnRunG5 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnStopG7 = New System.Windows.Forms.Button()
        Me.btnStopG6 = New System.Windows.Forms.Button()
        Me.btnStopG5 = New System.Windows.Forms.Button()
        Me.btnStopG4 = New System.Windows.Forms.Button()
        Me.btnStopG3 = New System.Windows.Forms.Button()
        Me.btnStopG2 = New System.Windows.Forms.Button()
        Me.btnStopG1 = New System.Windows.Forms.Button()
        Me.statusG5 = New System.Windows.Forms.Panel()
        Me.VFD5 = New System.Windows.Forms.PictureBox()
        Me.statusG3 = New System.Windows.Forms.Panel()
        Me.VFD3 = New System.Windows.Forms.PictureBox()
        Me.statusG1 = New System.Windows.Forms.Panel()
        Me.VFD1 = New System.Windows.Forms.PictureBox()
        Me.statusG4 = New System.Windows.Forms.Panel()
        Me.VFD4 = New System.Windows.Forms.PictureBox()
        Me.statusG2 = New System.Windows.Forms.Panel()
        Me.VFD2 = New System.Windows.Forms.PictureBox()
        Me.statusG6 = New System.Windows.Forms.Panel()
        Me.VFD6 = New System.Windows.Forms.PictureBox()
        Me.statusG7 = New System.Windows.Forms.Panel()
        Me.VFD7 = New System.Windows.Forms.PictureBox()
        Me.btnRunG7 = New System.Windows.Forms.Button()
        Me.btnRunG6 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblG7IP = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblG6IP = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblG1IP = New System.Windows.Forms.Label()
        Me.lblG5IP = New System.Windows.Forms.Label()
        Me.lblG4IP = New System.Windows.Forms.Label()
        Me.lblG3IP = New System.Windows.Forms.Label()
        Me.lblG2IP = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnOverView = New System.Windows.Forms.Button()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnCloseUDP = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.statusG5.SuspendLayout()
        CType(Me.VFD5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.statusG3.SuspendLayout()
        CType(Me.VFD3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.statusG1.SuspendLayout()
        CType(Me.VFD1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.statusG4.SuspendLayout()
        CType(Me.VFD4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.statusG2.SuspendLayout()
        CType(Me.VFD2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.statusG6.SuspendLayout()
        CType(Me.VFD6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.statusG7.SuspendLayout()
        CType(Me.VFD7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1049, 28)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(44, 24)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(102, 24)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AssignIPAddressToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(74, 24)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'AssignIPAddressToolStripMenuItem
        '
        Me.AssignIPAddressToolStripMenuItem.Name = "AssignIPAddressToolStripMenuItem"
        Me.AssignIPAddressToolStripMenuItem.Size = New System.Drawing.Size(194, 24)
        Me.AssignIPAddressToolStripMenuItem.Text = "Assign IP Address"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(62, 24)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'btnRunG1
        '
        Me.btnRunG1.Location = New System.Drawing.Point(76, 50)
        Me.btnRunG1.Name = "btnRunG1"
        Me.btnRunG1.Size = New System.Drawing.Size(74, 45)
        Me.btnRunG1.TabIndex = 2
        Me.btnRunG1.Text = "RUN"
        Me.ToolTip1.SetToolTip(Me.btnRunG1, "Open Controls of Group1")
        Me.btnRunG1.UseVisualStyleBackColor = True
        Me.btnRunG1.Visible = False
        '
        'btnRunG2
        '
        Me.btnRunG2.Location = New System.Drawing.Point(437, 50)
        Me.btnRunG2.Name = "btnRunG2"
        Me.btnRunG2.Size = New System.Drawing.Size(74, 45)
        Me.btnRunG2.TabIndex = 3
        Me.btnRunG2.Text = "RUN"
        Me.ToolTip1.SetToolTip(Me.btnRunG2, "Open Controls of Group2")
        Me.btnRunG2.UseVisualStyleBackColor = True
        Me.btnRunG2.Visible = False
        '
        'btnRunG3
        '
        Me.btnRunG3.Location = New System.Drawing.Point(19, 176)
        Me.btnRunG3.Name = "btnRunG3"
        Me.btnRunG3.Size = New System.Drawing.Size(74, 45)
        Me.btnRunG3.TabIndex = 4
        Me.btnRunG3.Text = "RUN"
        Me.ToolTip1.SetToolTip(Me.btnRunG3, "Open Controls of Group3")
        Me.btnRunG3.UseVisualStyleBackColor = True
        Me.btnRunG3.Visible = False
        '
        'btnRunG4
        '
        Me.btnRunG4.Location = New System.Drawing.Point(263, 176)
        Me.btnRunG4.Name = "btnRunG4"
        Me.btnRunG4.Size = New System.Drawing.Size(74, 45)
        Me.btnRunG4.TabIndex = 5
        Me.btnRunG4.Text = "RUN"
        Me.ToolTip1.SetToolTip(Me.btnRunG4, "Open Controls of Group4")
        Me.btnRunG4.UseVisualStyleBackColor = True
        Me.btnRunG4.Visible = False
        '
        'btnRunG5
        '
        Me.btnRunG5.Location = New System.Drawing.Point(502, 176)
        Me.btnRunG5.Name = "btnRunG5"
        Me.btnRunG5.Size = New System.Drawing.Size(74, 45)
        Me.btnRunG5.TabIndex = 6
        Me.btnRunG5.Text = "RUN"
        Me.ToolTip1.SetToolTip(Me.btnRunG5, "Open Controls of Group5")
        Me.btnRunG5.UseVisualStyleBackColor = True
        Me.btnRunG5.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.btnStopG7)
        Me.GroupBox1.Controls.Add(Me.btnStopG6)
        Me.GroupBox1.Controls.Add(Me.btnStopG5)
        Me.GroupBox1.Controls.Add(Me.btnStopG4)
        Me.GroupBox1.Controls.Add(Me.btnStopG3)
        Me.GroupBox1.Controls.Add(Me.btnStopG2)
        Me.GroupBox1.Controls.Add(Me.btnStopG1)
        Me.GroupBox1.Controls.Add(Me.statusG5)
        Me.GroupBox1.Controls.Add(Me.statusG3)
        Me.GroupBox1.Controls.Add(Me.statusG1)
        Me.GroupBox1.Controls.Add(Me.statusG4)
        Me.GroupBox1.Controls.Add(Me.statusG2)
        Me.GroupBox1.Controls.Add(Me.statusG6)
        Me.GroupBox1.Controls.Add(Me.statusG7)
        Me.GroupBox1.Controls.Add(Me.btnRunG7)
        Me.GroupBox1.Controls.Add(Me.btnRunG6)
        Me.GroupBox1.Controls.Add(Me.btnRunG1)
        Me.GroupBox1.Controls.Add(Me.btnRunG2)
        Me.GroupBox1.Controls.Add(Me.btnRunG5)
        Me.GroupBox1.Controls.Add(Me.btnRunG3)
        Me.GroupBox1.Controls.Add(Me.btnRunG4)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(731, 390)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Controls"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(577, 224)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 17)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Group5"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(339, 224)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 17)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "Group4"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(96, 224)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 17)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Group3"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(150, 335)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 17)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "Group6"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(511, 335)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 17)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Group7"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(515, 98)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 17)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Group2"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(150, 98)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 17)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Group1"
        '
        'btnStopG7
        '
        Me.btnStopG7.Location = New System.Drawing.Point(565, 287)
        Me.btnStopG7.Name = "btnStopG7"
        Me.btnStopG7.Size = New System.Drawing.Size(74, 45)
        Me.btnStopG7.TabIndex = 27
        Me.btnStopG7.Text = "STOP"
        Me.btnStopG7.UseVisualStyleBackColor = True
        Me.btnStopG7.Visible = False
        '
        'btnStopG6
        '
        Me.btnStopG6.Location = New System.Drawing.Point(204, 287)
        Me.btnStopG6.Name = "btnStopG6"
        Me.btnStopG6.Size = New System.Drawing.Size(74, 45)
        Me.btnStopG6.TabIndex = 26
        Me.btnStopG6.Text = "STOP"
        Me.btnStopG6.UseVisualStyleBackColor = True
        Me.btnStopG6.Visible = False
        '
        'btnStopG5
        '
        Me.btnStopG5.Location = New System.Drawing.Point(628, 177)
        Me.btnStopG5.Name = "btnStopG5"
        Me.btnStopG5.Size = New System.Drawing.Size(74, 45)
        Me.btnStopG5.TabIndex = 25
        Me.btnStopG5.Text = "STOP"
        Me.btnStopG5.UseVisualStyleBackColor = True
        Me.btnStopG5.Visible = False
        '
        'btnStopG4
        '
        Me.btnStopG4.Location = New System.Drawing.Point(389, 176)
        Me.btnStopG4.Name = "btnStopG4"
        Me.btnStopG4.Size = New System.Drawing.Size(74, 45)
        Me.btnStopG4.TabIndex = 24
        Me.btnStopG4.Text = "STOP"
        Me.btnStopG4.UseVisualStyleBackColor = True
        Me.btnStopG4.Visible = False
        '
        'btnStopG3
        '
        Me.btnStopG3.Location = New System.Drawing.Point(150, 176)
        Me.btnStopG3.Name = "btnStopG3"
        Me.btnStopG3.Size = New System.Drawing.Size(74, 45)
        Me.btnStopG3.TabIndex = 23
        Me.btnStopG3.Text = "STOP"
        Me.btnStopG3.UseVisualStyleBackColor = True
        Me.btnStopG3.Visible = False
        '
        'btnStopG2
        '
        Me.btnStopG2.Location = New System.Drawing.Point(565, 50)
        Me.btnStopG2.Name = "btnStopG2"
        Me.btnStopG2.Size = New System.Drawing.Size(74, 45)
        Me.btnStopG2.TabIndex = 22
        Me.btnStopG2.Text = "STOP"
        Me.btnStopG2.UseVisualStyleBackColor = True
        Me.btnStopG2.Visible = False
        '
        'btnStopG1
        '
        Me.btnStopG1.Location = New System.Drawing.Point(204, 50)
        Me.btnStopG1.Name = "btnStopG1"
        Me.btnStopG1.Size = New System.Drawing.Size(74, 45)
        Me.btnStopG1.TabIndex = 21
        Me.btnStopG1.Text = "STOP"
        Me.btnStopG1.UseVisualStyleBackColor = True
        Me.btnStopG1.Visible = False
        '
        'statusG5
        '
        Me.statusG5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.statusG5.Controls.Add(Me.VFD5)
        Me.statusG5.Location = New System.Drawing.Point(580, 178)
        Me.statusG5.Name = "statusG5"
        Me.statusG5.Size = New System.Drawing.Size(42, 42)
        Me.statusG5.TabIndex = 20
        '
        'VFD5
        '
        Me.VFD5.Image = CType(resources.GetObject("VFD5.Image"), System.Drawing.Image)
        Me.VFD5.Location = New System.Drawing.Point(4, 4)
        Me.VFD5.Name = "VFD5"
        Me.VFD5.Size = New System.Drawing.Size(35, 36)
        Me.VFD5.TabIndex = 12
        Me.VFD5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VFD5, "Open Controls of Group5")
        '
        'statusG3
        '
        Me.statusG3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.statusG3.Controls.Add(Me.VFD3)
        Me.statusG3.Location = New System.Drawing.Point(99, 179)
        Me.statusG3.Name = "statusG3"
        Me.statusG3.Size = New System.Drawing.Size(42, 42)
        Me.statusG3.TabIndex = 19
        '
        'VFD3
        '
        Me.VFD3.Image = CType(resources.GetObject("VFD3.Image"), System.Drawing.Image)
        Me.VFD3.Location = New System.Drawing.Point(4, 4)
        Me.VFD3.Name = "VFD3"
        Me.VFD3.Size = New System.Drawing.Size(35, 36)
        Me.VFD3.TabIndex = 10
        Me.VFD3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VFD3, "Open Controls of Group3")
        '
        'statusG1
        '
        Me.statusG1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.statusG1.Controls.Add(Me.VFD1)
        Me.statusG1.Location = New System.Drawing.Point(156, 50)
        Me.statusG1.Name = "statusG1"
        Me.statusG1.Size = New System.Drawing.Size(42, 42)
        Me.statusG1.TabIndex = 19
        '
        'VFD1
        '
        Me.VFD1.Image = CType(resources.GetObject("VFD1.Image"), System.Drawing.Image)
        Me.VFD1.Location = New System.Drawing.Point(4, 4)
        Me.VFD1.Name = "VFD1"
        Me.VFD1.Size = New System.Drawing.Size(35, 36)
        Me.VFD1.TabIndex = 8
        Me.VFD1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VFD1, "Open Controls of Group1")
        '
        'statusG4
        '
        Me.statusG4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.statusG4.Controls.Add(Me.VFD4)
        Me.statusG4.Location = New System.Drawing.Point(342, 178)
        Me.statusG4.Name = "statusG4"
        Me.statusG4.Size = New System.Drawing.Size(42, 42)
        Me.statusG4.TabIndex = 19
        '
        'VFD4
        '
        Me.VFD4.Image = CType(resources.GetObject("VFD4.Image"), System.Drawing.Image)
        Me.VFD4.Location = New System.Drawing.Point(4, 4)
        Me.VFD4.Name = "VFD4"
        Me.VFD4.Size = New System.Drawing.Size(35, 36)
        Me.VFD4.TabIndex = 11
        Me.VFD4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VFD4, "Open Controls of Group4")
        '
        'statusG2
        '
        Me.statusG2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.statusG2.Controls.Add(Me.VFD2)
        Me.statusG2.Location = New System.Drawing.Point(517, 53)
        Me.statusG2.Name = "statusG2"
        Me.statusG2.Size = New System.Drawing.Size(42, 42)
        Me.statusG2.TabIndex = 19
        '
        'VFD2
        '
        Me.VFD2.Image = CType(resources.GetObject("VFD2.Image"), System.Drawing.Image)
        Me.VFD2.Location = New System.Drawing.Point(4, 4)
        Me.VFD2.Name = "VFD2"
        Me.VFD2.Size = New System.Drawing.Size(35, 36)
        Me.VFD2.TabIndex = 9
        Me.VFD2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VFD2, "Open Controls of Group2")
        '
        'statusG6
        '
        Me.statusG6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.statusG6.Controls.Add(Me.VFD6)
        Me.statusG6.Location = New System.Drawing.Point(156, 288)
        Me.statusG6.Name = "statusG6"
        Me.statusG6.Size = New System.Drawing.Size(42, 42)
        Me.statusG6.TabIndex = 18
        '
        'VFD6
        '
        Me.VFD6.Image = CType(resources.GetObject("VFD6.Image"), System.Drawing.Image)
        Me.VFD6.Location = New System.Drawing.Point(4, 4)
        Me.VFD6.Name = "VFD6"
        Me.VFD6.Size = New System.Drawing.Size(35, 36)
        Me.VFD6.TabIndex = 15
        Me.VFD6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VFD6, "Open Controls of Group6")
        '
        'statusG7
        '
        Me.statusG7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.statusG7.Controls.Add(Me.VFD7)
        Me.statusG7.Location = New System.Drawing.Point(514, 288)
        Me.statusG7.Name = "statusG7"
        Me.statusG7.Size = New System.Drawing.Size(42, 42)
        Me.statusG7.TabIndex = 17
        '
        'VFD7
        '
        Me.VFD7.Image = CType(resources.GetObject("VFD7.Image"), System.Drawing.Image)
        Me.VFD7.Location = New System.Drawing.Point(4, 4)
        Me.VFD7.Name = "VFD7"
        Me.VFD7.Size = New System.Drawing.Size(35, 36)
        Me.VFD7.TabIndex = 16
        Me.VFD7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VFD7, "Open Controls of Group7")
        '
        'btnRunG7
        '
        Me.btnRunG7.Location = New System.Drawing.Point(437, 287)
        Me.btnRunG7.Name = "btnRunG7"
        Me.btnRunG7.Size = New System.Drawing.Size(74, 45)
        Me.btnRunG7.TabIndex = 14
        Me.btnRunG7.Text = "RUN"
        Me.ToolTip1.SetToolTip(Me.btnRunG7, "Open Controls of Group7")
        Me.btnRunG7.UseVisualStyleBackColor = True
        Me.btnRunG7.Visible = False
        '
        'btnRunG6
        '
        Me.btnRunG6.Location = New System.Drawing.Point(76, 287)
        Me.btnRunG6.Name = "btnRunG6"
        Me.btnRunG6.Size = New System.Drawing.Size(74, 45)
        Me.btnRunG6.TabIndex = 13
        Me.btnRunG6.Text = "RUN"
        Me.ToolTip1.SetToolTip(Me.btnRunG6, "Open Controls of Group6")
        Me.btnRunG6.UseVisualStyleBackColor = True
        Me.btnRunG6.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblG7IP)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.lblG6IP)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.lblG1IP)
        Me.GroupBox2.Controls.Add(Me.lblG5IP)
        Me.GroupBox2.Controls.Add(Me.lblG4IP)
        Me.GroupBox2.Controls.Add(Me.lblG3IP)
        Me.GroupBox2.Controls.Add(Me.lblG2IP)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(763, 33)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(249, 284)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "IP Address"
        '
        'lblG7IP
        '
        Me.lblG7IP.AutoSize = True
        Me.lblG7IP.Location = New System.Drawing.Point(125, 255)
        Me.lblG7IP.Name = "lblG7IP"
        Me.lblG7IP.Size = New System.Drawing.Size(100, 17)
        Me.lblG7IP.TabIndex = 14
        Me.lblG7IP.Text = "192.168.23.57"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 255)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 17)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Group7"
        '
        'lblG6IP
        '
        Me.lblG6IP.AutoSize = True
        Me.lblG6IP.Location = New System.Drawing.Point(125, 223)
        Me.lblG6IP.Name = "lblG6IP"
        Me.lblG6IP.Size = New System.Drawing.Size(100, 17)
        Me.lblG6IP.TabIndex = 13
        Me.lblG6IP.Text = "192.168.23.56"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 223)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 17)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Group6"
        '
        'lblG1IP
        '
        Me.lblG1IP.AutoSize = True
        Me.lblG1IP.Location = New System.Drawing.Point(125, 64)
        Me.lblG1IP.Name = "lblG1IP"
        Me.lblG1IP.Size = New System.Drawing.Size(100, 17)
        Me.lblG1IP.TabIndex = 11
        Me.lblG1IP.Text = "192.168.23.51"
        '
        'lblG5IP
        '
        Me.lblG5IP.AutoSize = True
        Me.lblG5IP.Location = New System.Drawing.Point(125, 190)
        Me.lblG5IP.Name = "lblG5IP"
        Me.lblG5IP.Size = New System.Drawing.Size(100, 17)
        Me.lblG5IP.TabIndex = 10
        Me.lblG5IP.Text = "192.168.23.55"
        '
        'lblG4IP
        '
        Me.lblG4IP.AutoSize = True
        Me.lblG4IP.Location = New System.Drawing.Point(125, 158)
        Me.lblG4IP.Name = "lblG4IP"
        Me.lblG4IP.Size = New System.Drawing.Size(100, 17)
        Me.lblG4IP.TabIndex = 9
        Me.lblG4IP.Text = "192.168.23.54"
        '
        'lblG3IP
        '
        Me.lblG3IP.AutoSize = True
        Me.lblG3IP.Location = New System.Drawing.Point(125, 127)
        Me.lblG3IP.Name = "lblG3IP"
        Me.lblG3IP.Size = New System.Drawing.Size(100, 17)
        Me.lblG3IP.TabIndex = 8
        Me.lblG3IP.Text = "192.168.23.53"
        '
        'lblG2IP
        '
        Me.lblG2IP.AutoSize = True
        Me.lblG2IP.Location = New System.Drawing.Point(125, 97)
        Me.lblG2IP.Name = "lblG2IP"
        Me.lblG2IP.Size = New System.Drawing.Size(100, 17)
        Me.lblG2IP.TabIndex = 7
        Me.lblG2IP.Text = "192.168.23.52"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(136, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 17)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "IP Address"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 17)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Group Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 190)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Group5"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Group2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Group1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 158)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Group4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Group3"
        '
        'btnOverView
        '
        Me.btnOverView.Location = New System.Drawing.Point(42, 47)
        Me.btnOverView.Name = "btnOverView"
        Me.btnOverView.Size = New System.Drawing.Size(86, 45)
        Me.btnOverView.TabIndex = 21
        Me.btnOverView.Text = "Over View"
        Me.ToolTip1.SetToolTip(Me.btnOverView, "Open Controls of Group7")
        Me.btnOverView.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(35, 36)
        Me.PictureBox8.TabIndex = 9
        Me.PictureBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox8, "Open Controls of Group2")
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(35, 36)
        Me.PictureBox9.TabIndex = 9
        Me.PictureBox9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox9, "Open Controls of Group2")
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(35, 36)
        Me.PictureBox10.TabIndex = 9
        Me.PictureBox10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox10, "Open Controls of Group2")
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(35, 36)
        Me.PictureBox11.TabIndex = 9
        Me.PictureBox11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox11, "Open Controls of Group2")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnCloseUDP)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Panel4)
        Me.GroupBox3.Controls.Add(Me.Panel3)
        Me.GroupBox3.Controls.Add(Me.Panel2)
        Me.GroupBox3.Controls.Add(Me.Panel1)
        Me.GroupBox3.Controls.Add(Me.btnOverView)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 449)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(706, 127)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Over View"
        '
        'btnCloseUDP
        '
        Me.btnCloseUDP.Location = New System.Drawing.Point(590, 57)
        Me.btnCloseUDP.Name = "btnCloseUDP"
        Me.btnCloseUDP.Size = New System.Drawing.Size(83, 24)
        Me.btnCloseUDP.TabIndex = 15
        Me.btnCloseUDP.Text = "Close UDP"
        Me.btnCloseUDP.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(233, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(117, 17)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Check Warning"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(428, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 17)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Check Error"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(428, 34)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 17)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Healthy Group"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(233, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 17)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Not Connected"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.IndianRed
        Me.Panel4.Controls.Add(Me.PictureBox11)
        Me.Panel4.Location = New System.Drawing.Point(380, 77)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(42, 42)
        Me.Panel4.TabIndex = 20
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.GreenYellow
        Me.Panel3.Controls.Add(Me.PictureBox10)
        Me.Panel3.Location = New System.Drawing.Point(380, 21)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(42, 42)
        Me.Panel3.TabIndex = 24
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel2.Controls.Add(Me.PictureBox9)
        Me.Panel2.Location = New System.Drawing.Point(185, 79)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(42, 42)
        Me.Panel2.TabIndex = 23
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel1.Controls.Add(Me.PictureBox8)
        Me.Panel1.Location = New System.Drawing.Point(185, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(42, 42)
        Me.Panel1.TabIndex = 22
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1049, 577)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "VFD Controller"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.statusG5.ResumeLayout(False)
        CType(Me.VFD5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.statusG3.ResumeLayout(False)
        CType(Me.VFD3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.statusG1.ResumeLayout(False)
        CType(Me.VFD1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.statusG4.ResumeLayout(False)
        CType(Me.VFD4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.statusG2.ResumeLayout(False)
        CType(Me.VFD2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.statusG6.ResumeLayout(False)
        CType(Me.VFD6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.statusG7.ResumeLayout(False)
        CType(Me.VFD7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRunG1 As System.Windows.Forms.Button
    Friend WithEvents btnRunG2 As System.Windows.Forms.Button
    Friend WithEvents btnRunG3 As System.Windows.Forms.Button
    Friend WithEvents btnRunG4 As System.Windows.Forms.Button
    Friend WithEvents btnRunG5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblG1IP As System.Windows.Forms.Label
    Friend WithEvents lblG5IP As System.Windows.Forms.Label
    Friend WithEvents lblG4IP As System.Windows.Forms.Label
    Friend WithEvents lblG3IP As System.Windows.Forms.Label
    Friend WithEvents lblG2IP As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents VFD1 As System.Windows.Forms.PictureBox
    Friend WithEvents VFD5 As System.Windows.Forms.PictureBox
    Friend WithEvents VFD4 As System.Windows.Forms.PictureBox
    Friend WithEvents VFD3 As System.Windows.Forms.PictureBox
    Friend WithEvents VFD2 As System.Windows.Forms.PictureBox
    Friend WithEvents VFD7 As System.Windows.Forms.PictureBox
    Friend WithEvents VFD6 As System.Windows.Forms.PictureBox
    Friend WithEvents btnRunG7 As System.Windows.Forms.Button
    Friend WithEvents btnRunG6 As System.Windows.Forms.Button
    Friend WithEvents lblG7IP As System.Windows.Forms.Label
    Friend WithEvents lblG6IP As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents AssignIPAddressToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents statusG2 As System.Windows.Forms.Panel
    Friend WithEvents statusG6 As System.Windows.Forms.Panel
    Friend WithEvents statusG7 As System.Windows.Forms.Panel
    Friend WithEvents statusG3 As System.Windows.Forms.Panel
    Friend WithEvents statusG1 As System.Windows.Forms.Panel
    Friend WithEvents statusG4 As System.Windows.Forms.Panel
    Friend WithEvents statusG5 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOverView As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnCloseUDP As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnStopG7 As System.Windows.Forms.Button
    Friend WithEvents btnStopG6 As System.Windows.Forms.Button
    Friend WithEvents btnStopG5 As System.Windows.Forms.Button
    Friend WithEvents btnStopG4 As System.Windows.Forms.Button
    Friend WithEvents btnStopG3 As System.Windows.Forms.Button
    Friend WithEvents btnStopG2 As System.Windows.Forms.Button
    Friend WithEvents btnStopG1 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label

End Class
