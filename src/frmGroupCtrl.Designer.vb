<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGroupCtrl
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
        Me.btnStopV1 = New System.Windows.Forms.Button()
        Me.btnRunV1 = New System.Windows.Forms.Button()
        Me.btnRunV2 = New System.Windows.Forms.Button()
        Me.btnStopV2 = New System.Windows.Forms.Button()
        Me.grpV1 = New System.Windows.Forms.GroupBox()
        Me.DialV1 = New AquaControls.AquaGauge()
        Me.grpV2 = New System.Windows.Forms.GroupBox()
        Me.DialV2 = New AquaControls.AquaGauge()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerEnquiry = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnSetV1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.nmcKdV1 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nmcKiV1 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.nmcKpV1 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.nmcID1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.nmcID2 = New System.Windows.Forms.NumericUpDown()
        Me.btnSetV2 = New System.Windows.Forms.Button()
        Me.txtIP = New System.Windows.Forms.TextBox()
        Me.btnExpand = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.grpV1.SuspendLayout()
        Me.grpV2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.nmcKdV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcKiV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcKpV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcID1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcID2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnStopV1
        '
        Me.btnStopV1.BackColor = System.Drawing.Color.Snow
        Me.btnStopV1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnStopV1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStopV1.Location = New System.Drawing.Point(103, 206)
        Me.btnStopV1.Margin = New System.Windows.Forms.Padding(2)
        Me.btnStopV1.Name = "btnStopV1"
        Me.btnStopV1.Size = New System.Drawing.Size(74, 53)
        Me.btnStopV1.TabIndex = 7
        Me.btnStopV1.TabStop = False
        Me.btnStopV1.Text = "STOP"
        Me.ToolTip1.SetToolTip(Me.btnStopV1, "Stop  VFD1")
        Me.btnStopV1.UseVisualStyleBackColor = False
        '
        'btnRunV1
        '
        Me.btnRunV1.BackColor = System.Drawing.Color.Snow
        Me.btnRunV1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRunV1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRunV1.Location = New System.Drawing.Point(21, 206)
        Me.btnRunV1.Margin = New System.Windows.Forms.Padding(2)
        Me.btnRunV1.Name = "btnRunV1"
        Me.btnRunV1.Size = New System.Drawing.Size(71, 53)
        Me.btnRunV1.TabIndex = 8
        Me.btnRunV1.TabStop = False
        Me.btnRunV1.Text = "RUN"
        Me.ToolTip1.SetToolTip(Me.btnRunV1, "Run VFD1")
        Me.btnRunV1.UseVisualStyleBackColor = False
        '
        'btnRunV2
        '
        Me.btnRunV2.BackColor = System.Drawing.Color.Snow
        Me.btnRunV2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRunV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRunV2.Location = New System.Drawing.Point(18, 206)
        Me.btnRunV2.Margin = New System.Windows.Forms.Padding(2)
        Me.btnRunV2.Name = "btnRunV2"
        Me.btnRunV2.Size = New System.Drawing.Size(71, 53)
        Me.btnRunV2.TabIndex = 10
        Me.btnRunV2.TabStop = False
        Me.btnRunV2.Text = "RUN"
        Me.ToolTip1.SetToolTip(Me.btnRunV2, "Run VFD2")
        Me.btnRunV2.UseVisualStyleBackColor = False
        '
        'btnStopV2
        '
        Me.btnStopV2.BackColor = System.Drawing.Color.Snow
        Me.btnStopV2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnStopV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStopV2.Location = New System.Drawing.Point(97, 206)
        Me.btnStopV2.Margin = New System.Windows.Forms.Padding(2)
        Me.btnStopV2.Name = "btnStopV2"
        Me.btnStopV2.Size = New System.Drawing.Size(74, 53)
        Me.btnStopV2.TabIndex = 9
        Me.btnStopV2.TabStop = False
        Me.btnStopV2.Text = "STOP"
        Me.ToolTip1.SetToolTip(Me.btnStopV2, "Stop  VFD2")
        Me.btnStopV2.UseVisualStyleBackColor = False
        '
        'grpV1
        '
        Me.grpV1.Controls.Add(Me.DialV1)
        Me.grpV1.Controls.Add(Me.btnStopV1)
        Me.grpV1.Controls.Add(Me.btnRunV1)
        Me.grpV1.Location = New System.Drawing.Point(4, 30)
        Me.grpV1.Margin = New System.Windows.Forms.Padding(2)
        Me.grpV1.Name = "grpV1"
        Me.grpV1.Padding = New System.Windows.Forms.Padding(2)
        Me.grpV1.Size = New System.Drawing.Size(197, 267)
        Me.grpV1.TabIndex = 19
        Me.grpV1.TabStop = False
        Me.grpV1.Text = "VFD1"
        '
        'DialV1
        '
        Me.DialV1.BackColor = System.Drawing.SystemColors.Menu
        Me.DialV1.DialColor = System.Drawing.SystemColors.Menu
        Me.DialV1.DialText = ""
        Me.DialV1.Glossiness = 11.36364!
        Me.DialV1.Location = New System.Drawing.Point(8, 18)
        Me.DialV1.MaxValue = 60.0!
        Me.DialV1.MinValue = 0.0!
        Me.DialV1.Name = "DialV1"
        Me.DialV1.NoOfDivisions = 12
        Me.DialV1.NoOfSubDivisions = 4
        Me.DialV1.RecommendedValue = 0.0!
        Me.DialV1.Size = New System.Drawing.Size(184, 184)
        Me.DialV1.TabIndex = 24
        Me.DialV1.TabStop = False
        Me.DialV1.ThresholdPercent = 0!
        Me.ToolTip1.SetToolTip(Me.DialV1, "Output Frequency of VFD1")
        Me.DialV1.Value = 0!
        '
        'grpV2
        '
        Me.grpV2.Controls.Add(Me.DialV2)
        Me.grpV2.Controls.Add(Me.btnStopV2)
        Me.grpV2.Controls.Add(Me.btnRunV2)
        Me.grpV2.Location = New System.Drawing.Point(214, 30)
        Me.grpV2.Margin = New System.Windows.Forms.Padding(2)
        Me.grpV2.Name = "grpV2"
        Me.grpV2.Padding = New System.Windows.Forms.Padding(2)
        Me.grpV2.Size = New System.Drawing.Size(197, 267)
        Me.grpV2.TabIndex = 9
        Me.grpV2.TabStop = False
        Me.grpV2.Text = "VFD2"
        '
        'DialV2
        '
        Me.DialV2.BackColor = System.Drawing.SystemColors.Menu
        Me.DialV2.DialColor = System.Drawing.SystemColors.Menu
        Me.DialV2.DialText = ""
        Me.DialV2.Glossiness = 11.36364!
        Me.DialV2.Location = New System.Drawing.Point(7, 18)
        Me.DialV2.MaxValue = 60.0!
        Me.DialV2.MinValue = 0.0!
        Me.DialV2.Name = "DialV2"
        Me.DialV2.NoOfDivisions = 12
        Me.DialV2.NoOfSubDivisions = 4
        Me.DialV2.RecommendedValue = 0.0!
        Me.DialV2.Size = New System.Drawing.Size(180, 180)
        Me.DialV2.TabIndex = 23
        Me.DialV2.TabStop = False
        Me.DialV2.ThresholdPercent = 0!
        Me.ToolTip1.SetToolTip(Me.DialV2, "Output Frequency of VFD2")
        Me.DialV2.Value = 0!
        '
        'TimerEnquiry
        '
        Me.TimerEnquiry.Interval = 1500
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnSetV1)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 301)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(197, 175)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "VFD1 Settings"
        Me.GroupBox1.Visible = False
        '
        'btnSetV1
        '
        Me.btnSetV1.Location = New System.Drawing.Point(123, 144)
        Me.btnSetV1.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSetV1.Name = "btnSetV1"
        Me.btnSetV1.Size = New System.Drawing.Size(54, 22)
        Me.btnSetV1.TabIndex = 1
        Me.btnSetV1.Text = "Set"
        Me.btnSetV1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.5!))
        Me.TableLayoutPanel1.Controls.Add(Me.nmcKdV1, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.nmcKiV1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.nmcKpV1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.nmcID1, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(9, 21)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(183, 119)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'nmcKdV1
        '
        Me.nmcKdV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nmcKdV1.DecimalPlaces = 2
        Me.nmcKdV1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmcKdV1.Location = New System.Drawing.Point(123, 71)
        Me.nmcKdV1.Margin = New System.Windows.Forms.Padding(2)
        Me.nmcKdV1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nmcKdV1.Name = "nmcKdV1"
        Me.nmcKdV1.Size = New System.Drawing.Size(47, 20)
        Me.nmcKdV1.TabIndex = 29
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 28)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Kp Constant"
        '
        'nmcKiV1
        '
        Me.nmcKiV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nmcKiV1.DecimalPlaces = 2
        Me.nmcKiV1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmcKiV1.Location = New System.Drawing.Point(123, 48)
        Me.nmcKiV1.Margin = New System.Windows.Forms.Padding(2)
        Me.nmcKiV1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nmcKiV1.Name = "nmcKiV1"
        Me.nmcKiV1.Size = New System.Drawing.Size(47, 20)
        Me.nmcKiV1.TabIndex = 28
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 51)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Ki Constant"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 74)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Kd Constant"
        '
        'nmcKpV1
        '
        Me.nmcKpV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nmcKpV1.Location = New System.Drawing.Point(129, 25)
        Me.nmcKpV1.Margin = New System.Windows.Forms.Padding(2)
        Me.nmcKpV1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.nmcKpV1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nmcKpV1.Name = "nmcKpV1"
        Me.nmcKpV1.Size = New System.Drawing.Size(35, 20)
        Me.nmcKpV1.TabIndex = 27
        Me.nmcKpV1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(31, 5)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Slave ID"
        '
        'nmcID1
        '
        Me.nmcID1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nmcID1.Location = New System.Drawing.Point(129, 2)
        Me.nmcID1.Margin = New System.Windows.Forms.Padding(2)
        Me.nmcID1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nmcID1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nmcID1.Name = "nmcID1"
        Me.nmcID1.Size = New System.Drawing.Size(35, 20)
        Me.nmcID1.TabIndex = 31
        Me.nmcID1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox2.Controls.Add(Me.btnSetV2)
        Me.GroupBox2.Location = New System.Drawing.Point(214, 301)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(197, 175)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "VFD2 Settings"
        Me.GroupBox2.Visible = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.5!))
        Me.TableLayoutPanel2.Controls.Add(Me.NumericUpDown1, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.NumericUpDown2, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.NumericUpDown3, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.nmcID2, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(7, 22)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(180, 119)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown1.Location = New System.Drawing.Point(120, 71)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(47, 20)
        Me.NumericUpDown1.TabIndex = 29
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Kp Constant"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown2.DecimalPlaces = 2
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown2.Location = New System.Drawing.Point(120, 48)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(47, 20)
        Me.NumericUpDown2.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 51)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Ki Constant"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(21, 74)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Kd Constant"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown3.Location = New System.Drawing.Point(126, 25)
        Me.NumericUpDown3.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(35, 20)
        Me.NumericUpDown3.TabIndex = 27
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(30, 5)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Slave ID"
        '
        'nmcID2
        '
        Me.nmcID2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nmcID2.Location = New System.Drawing.Point(126, 2)
        Me.nmcID2.Margin = New System.Windows.Forms.Padding(2)
        Me.nmcID2.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nmcID2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nmcID2.Name = "nmcID2"
        Me.nmcID2.Size = New System.Drawing.Size(35, 20)
        Me.nmcID2.TabIndex = 32
        Me.nmcID2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnSetV2
        '
        Me.btnSetV2.Location = New System.Drawing.Point(121, 145)
        Me.btnSetV2.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSetV2.Name = "btnSetV2"
        Me.btnSetV2.Size = New System.Drawing.Size(50, 22)
        Me.btnSetV2.TabIndex = 2
        Me.btnSetV2.Text = "Set"
        Me.btnSetV2.UseVisualStyleBackColor = True
        '
        'txtIP
        '
        Me.txtIP.Location = New System.Drawing.Point(475, 566)
        Me.txtIP.Margin = New System.Windows.Forms.Padding(2)
        Me.txtIP.Name = "txtIP"
        Me.txtIP.Size = New System.Drawing.Size(93, 20)
        Me.txtIP.TabIndex = 26
        Me.txtIP.Visible = False
        '
        'btnExpand
        '
        Me.btnExpand.Location = New System.Drawing.Point(1033, 301)
        Me.btnExpand.Margin = New System.Windows.Forms.Padding(2)
        Me.btnExpand.Name = "btnExpand"
        Me.btnExpand.Size = New System.Drawing.Size(31, 20)
        Me.btnExpand.TabIndex = 3
        Me.btnExpand.Text = ">"
        Me.btnExpand.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(416, 24)
        Me.MenuStrip1.TabIndex = 27
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'frmGroupCtrl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 303)
        Me.Controls.Add(Me.btnExpand)
        Me.Controls.Add(Me.txtIP)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpV2)
        Me.Controls.Add(Me.grpV1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "frmGroupCtrl"
        Me.Text = "VFD Control"
        Me.grpV1.ResumeLayout(False)
        Me.grpV2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.nmcKdV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcKiV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcKpV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcID1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcID2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnStopV1 As System.Windows.Forms.Button
    Friend WithEvents btnRunV1 As System.Windows.Forms.Button
    Friend WithEvents btnRunV2 As System.Windows.Forms.Button
    Friend WithEvents btnStopV2 As System.Windows.Forms.Button
    Friend WithEvents grpV1 As System.Windows.Forms.GroupBox
    Friend WithEvents grpV2 As System.Windows.Forms.GroupBox
    Friend WithEvents DialV1 As AquaControls.AquaGauge
    Friend WithEvents DialV2 As AquaControls.AquaGauge
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TimerEnquiry As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nmcKdV1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmcKiV1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmcKpV1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents btnSetV1 As System.Windows.Forms.Button
    Friend WithEvents btnSetV2 As System.Windows.Forms.Button
    Friend WithEvents btnExpand As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents nmcID1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmcID2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
