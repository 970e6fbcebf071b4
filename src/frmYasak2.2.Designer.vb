Partial Class frmYasak2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYasak2))
		Me.Check1_0 = New System.Windows.Forms.CheckBox
		Me.Check1_1 = New System.Windows.Forms.CheckBox
		Me.Check1_2 = New System.Windows.Forms.CheckBox
		Me.Check1_3 = New System.Windows.Forms.CheckBox
		Me.Check1_4 = New System.Windows.Forms.CheckBox
		Me.Check1_5 = New System.Windows.Forms.CheckBox
		Me.Check1_6 = New System.Windows.Forms.CheckBox
		Me.Check1_7 = New System.Windows.Forms.CheckBox
		Me.Check1_8 = New System.Windows.Forms.CheckBox
		Me.Check1_9 = New System.Windows.Forms.CheckBox
		Me.Check1_10 = New System.Windows.Forms.CheckBox
		Me.Check1_11 = New System.Windows.Forms.CheckBox
		Me.Check1_12 = New System.Windows.Forms.CheckBox
		Me.Check1_13 = New System.Windows.Forms.CheckBox
		Me.Check1_14 = New System.Windows.Forms.CheckBox
		Me.Check1_15 = New System.Windows.Forms.CheckBox
		Me.Check1_16 = New System.Windows.Forms.CheckBox
		Me.Check1_17 = New System.Windows.Forms.CheckBox
		Me.Check1_18 = New System.Windows.Forms.CheckBox
		Me.Check1_19 = New System.Windows.Forms.CheckBox
		Me.Check1_20 = New System.Windows.Forms.CheckBox
		Me.Check1_21 = New System.Windows.Forms.CheckBox
		Me.Check1_22 = New System.Windows.Forms.CheckBox
		Me.Check1_23 = New System.Windows.Forms.CheckBox
		Me.Check1_24 = New System.Windows.Forms.CheckBox
		Me.Check1_25 = New System.Windows.Forms.CheckBox
		Me.Check1_26 = New System.Windows.Forms.CheckBox
		Me.Check1_27 = New System.Windows.Forms.CheckBox
		Me.Check1_28 = New System.Windows.Forms.CheckBox
		Me.Check1_29 = New System.Windows.Forms.CheckBox
		Me.Check1_30 = New System.Windows.Forms.CheckBox
		Me.Check1_31 = New System.Windows.Forms.CheckBox
		Me.Check1_32 = New System.Windows.Forms.CheckBox
		Me.Check1_33 = New System.Windows.Forms.CheckBox
		Me.Check1_34 = New System.Windows.Forms.CheckBox
		Me.Check1_35 = New System.Windows.Forms.CheckBox
		Me.Check1_36 = New System.Windows.Forms.CheckBox
		Me.Check1_37 = New System.Windows.Forms.CheckBox
		Me.Check1_38 = New System.Windows.Forms.CheckBox
		Me.Check1_39 = New System.Windows.Forms.CheckBox
		Me.Check1_40 = New System.Windows.Forms.CheckBox
		Me.Check1_41 = New System.Windows.Forms.CheckBox
		Me.Check1_42 = New System.Windows.Forms.CheckBox
		Me.Check1_43 = New System.Windows.Forms.CheckBox
		Me.Check1_44 = New System.Windows.Forms.CheckBox
		Me.Check1_45 = New System.Windows.Forms.CheckBox
		Me.Check1_46 = New System.Windows.Forms.CheckBox
		Me.Check1_47 = New System.Windows.Forms.CheckBox
		Me.Check1_48 = New System.Windows.Forms.CheckBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command4 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command3 = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
		Me.DosyaMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.YukleMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.KayitlaMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.TXTYazMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.YS2SilMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.YenileMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.Bu2liSilMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.Tum2liSilMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.Otomatik2liMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.YardimMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.FKeysMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AboutYS2MenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Command5 = New System.Windows.Forms.Button
		Me.Command6 = New System.Windows.Forms.Button
		Me.Command7 = New System.Windows.Forms.Button
		Me.MenuStrip1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Check1_0
		'
		Me.Check1_0.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_0.Location = New System.Drawing.Point(56, 33)
		Me.Check1_0.Name = "Check1_0"
		Me.Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_0.Size = New System.Drawing.Size(40, 20)
		Me.Check1_0.TabIndex = 5
		Me.Check1_0.Text = "01"
		Me.Check1_0.UseVisualStyleBackColor = False
		'
		'Check1_1
		'
		Me.Check1_1.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_1.Location = New System.Drawing.Point(100, 33)
		Me.Check1_1.Name = "Check1_1"
		Me.Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_1.Size = New System.Drawing.Size(40, 20)
		Me.Check1_1.TabIndex = 6
		Me.Check1_1.Text = "02"
		Me.Check1_1.UseVisualStyleBackColor = False
		'
		'Check1_2
		'
		Me.Check1_2.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_2.Location = New System.Drawing.Point(144, 33)
		Me.Check1_2.Name = "Check1_2"
		Me.Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_2.Size = New System.Drawing.Size(40, 20)
		Me.Check1_2.TabIndex = 7
		Me.Check1_2.Text = "03"
		Me.Check1_2.UseVisualStyleBackColor = False
		'
		'Check1_3
		'
		Me.Check1_3.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_3.Location = New System.Drawing.Point(188, 33)
		Me.Check1_3.Name = "Check1_3"
		Me.Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_3.Size = New System.Drawing.Size(40, 20)
		Me.Check1_3.TabIndex = 8
		Me.Check1_3.Text = "04"
		Me.Check1_3.UseVisualStyleBackColor = False
		'
		'Check1_4
		'
		Me.Check1_4.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_4.Location = New System.Drawing.Point(232, 33)
		Me.Check1_4.Name = "Check1_4"
		Me.Check1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_4.Size = New System.Drawing.Size(40, 20)
		Me.Check1_4.TabIndex = 9
		Me.Check1_4.Text = "05"
		Me.Check1_4.UseVisualStyleBackColor = False
		'
		'Check1_5
		'
		Me.Check1_5.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_5.Location = New System.Drawing.Point(276, 33)
		Me.Check1_5.Name = "Check1_5"
		Me.Check1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_5.Size = New System.Drawing.Size(40, 20)
		Me.Check1_5.TabIndex = 10
		Me.Check1_5.Text = "06"
		Me.Check1_5.UseVisualStyleBackColor = False
		'
		'Check1_6
		'
		Me.Check1_6.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_6.Location = New System.Drawing.Point(320, 33)
		Me.Check1_6.Name = "Check1_6"
		Me.Check1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_6.Size = New System.Drawing.Size(40, 20)
		Me.Check1_6.TabIndex = 11
		Me.Check1_6.Text = "07"
		Me.Check1_6.UseVisualStyleBackColor = False
		'
		'Check1_7
		'
		Me.Check1_7.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_7.Location = New System.Drawing.Point(364, 33)
		Me.Check1_7.Name = "Check1_7"
		Me.Check1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_7.Size = New System.Drawing.Size(40, 20)
		Me.Check1_7.TabIndex = 12
		Me.Check1_7.Text = "08"
		Me.Check1_7.UseVisualStyleBackColor = False
		'
		'Check1_8
		'
		Me.Check1_8.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_8.Location = New System.Drawing.Point(408, 33)
		Me.Check1_8.Name = "Check1_8"
		Me.Check1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_8.Size = New System.Drawing.Size(40, 20)
		Me.Check1_8.TabIndex = 13
		Me.Check1_8.Text = "09"
		Me.Check1_8.UseVisualStyleBackColor = False
		'
		'Check1_9
		'
		Me.Check1_9.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_9.Location = New System.Drawing.Point(12, 57)
		Me.Check1_9.Name = "Check1_9"
		Me.Check1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_9.Size = New System.Drawing.Size(40, 20)
		Me.Check1_9.TabIndex = 14
		Me.Check1_9.Text = "10"
		Me.Check1_9.UseVisualStyleBackColor = False
		'
		'Check1_10
		'
		Me.Check1_10.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_10.Location = New System.Drawing.Point(55, 57)
		Me.Check1_10.Name = "Check1_10"
		Me.Check1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_10.Size = New System.Drawing.Size(40, 20)
		Me.Check1_10.TabIndex = 15
		Me.Check1_10.Text = "11"
		Me.Check1_10.UseVisualStyleBackColor = False
		'
		'Check1_11
		'
		Me.Check1_11.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_11.Location = New System.Drawing.Point(100, 55)
		Me.Check1_11.Name = "Check1_11"
		Me.Check1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_11.Size = New System.Drawing.Size(40, 20)
		Me.Check1_11.TabIndex = 16
		Me.Check1_11.Text = "12"
		Me.Check1_11.UseVisualStyleBackColor = False
		'
		'Check1_12
		'
		Me.Check1_12.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_12.Location = New System.Drawing.Point(144, 55)
		Me.Check1_12.Name = "Check1_12"
		Me.Check1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_12.Size = New System.Drawing.Size(40, 20)
		Me.Check1_12.TabIndex = 17
		Me.Check1_12.Text = "13"
		Me.Check1_12.UseVisualStyleBackColor = False
		'
		'Check1_13
		'
		Me.Check1_13.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_13.Location = New System.Drawing.Point(188, 55)
		Me.Check1_13.Name = "Check1_13"
		Me.Check1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_13.Size = New System.Drawing.Size(40, 20)
		Me.Check1_13.TabIndex = 18
		Me.Check1_13.Text = "14"
		Me.Check1_13.UseVisualStyleBackColor = False
		'
		'Check1_14
		'
		Me.Check1_14.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_14.Location = New System.Drawing.Point(232, 55)
		Me.Check1_14.Name = "Check1_14"
		Me.Check1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_14.Size = New System.Drawing.Size(40, 20)
		Me.Check1_14.TabIndex = 19
		Me.Check1_14.Text = "15"
		Me.Check1_14.UseVisualStyleBackColor = False
		'
		'Check1_15
		'
		Me.Check1_15.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_15.Location = New System.Drawing.Point(276, 55)
		Me.Check1_15.Name = "Check1_15"
		Me.Check1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_15.Size = New System.Drawing.Size(40, 20)
		Me.Check1_15.TabIndex = 20
		Me.Check1_15.Text = "16"
		Me.Check1_15.UseVisualStyleBackColor = False
		'
		'Check1_16
		'
		Me.Check1_16.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_16.Location = New System.Drawing.Point(320, 55)
		Me.Check1_16.Name = "Check1_16"
		Me.Check1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_16.Size = New System.Drawing.Size(40, 20)
		Me.Check1_16.TabIndex = 21
		Me.Check1_16.Text = "17"
		Me.Check1_16.UseVisualStyleBackColor = False
		'
		'Check1_17
		'
		Me.Check1_17.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_17.Location = New System.Drawing.Point(364, 55)
		Me.Check1_17.Name = "Check1_17"
		Me.Check1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_17.Size = New System.Drawing.Size(40, 20)
		Me.Check1_17.TabIndex = 22
		Me.Check1_17.Text = "18"
		Me.Check1_17.UseVisualStyleBackColor = False
		'
		'Check1_18
		'
		Me.Check1_18.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_18.Location = New System.Drawing.Point(408, 55)
		Me.Check1_18.Name = "Check1_18"
		Me.Check1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_18.Size = New System.Drawing.Size(40, 20)
		Me.Check1_18.TabIndex = 23
		Me.Check1_18.Text = "19"
		Me.Check1_18.UseVisualStyleBackColor = False
		'
		'Check1_19
		'
		Me.Check1_19.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_19.Location = New System.Drawing.Point(12, 81)
		Me.Check1_19.Name = "Check1_19"
		Me.Check1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_19.Size = New System.Drawing.Size(40, 20)
		Me.Check1_19.TabIndex = 24
		Me.Check1_19.Text = "20"
		Me.Check1_19.UseVisualStyleBackColor = False
		'
		'Check1_20
		'
		Me.Check1_20.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_20.Location = New System.Drawing.Point(55, 81)
		Me.Check1_20.Name = "Check1_20"
		Me.Check1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_20.Size = New System.Drawing.Size(40, 20)
		Me.Check1_20.TabIndex = 25
		Me.Check1_20.Text = "21"
		Me.Check1_20.UseVisualStyleBackColor = False
		'
		'Check1_21
		'
		Me.Check1_21.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_21.Location = New System.Drawing.Point(101, 79)
		Me.Check1_21.Name = "Check1_21"
		Me.Check1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_21.Size = New System.Drawing.Size(40, 20)
		Me.Check1_21.TabIndex = 26
		Me.Check1_21.Text = "22"
		Me.Check1_21.UseVisualStyleBackColor = False
		'
		'Check1_22
		'
		Me.Check1_22.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_22.Location = New System.Drawing.Point(144, 79)
		Me.Check1_22.Name = "Check1_22"
		Me.Check1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_22.Size = New System.Drawing.Size(40, 20)
		Me.Check1_22.TabIndex = 27
		Me.Check1_22.Text = "23"
		Me.Check1_22.UseVisualStyleBackColor = False
		'
		'Check1_23
		'
		Me.Check1_23.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_23.Location = New System.Drawing.Point(188, 79)
		Me.Check1_23.Name = "Check1_23"
		Me.Check1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_23.Size = New System.Drawing.Size(40, 20)
		Me.Check1_23.TabIndex = 28
		Me.Check1_23.Text = "24"
		Me.Check1_23.UseVisualStyleBackColor = False
		'
		'Check1_24
		'
		Me.Check1_24.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_24.Location = New System.Drawing.Point(232, 79)
		Me.Check1_24.Name = "Check1_24"
		Me.Check1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_24.Size = New System.Drawing.Size(40, 20)
		Me.Check1_24.TabIndex = 29
		Me.Check1_24.Text = "25"
		Me.Check1_24.UseVisualStyleBackColor = False
		'
		'Check1_25
		'
		Me.Check1_25.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_25.Location = New System.Drawing.Point(276, 79)
		Me.Check1_25.Name = "Check1_25"
		Me.Check1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_25.Size = New System.Drawing.Size(40, 20)
		Me.Check1_25.TabIndex = 30
		Me.Check1_25.Text = "26"
		Me.Check1_25.UseVisualStyleBackColor = False
		'
		'Check1_26
		'
		Me.Check1_26.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_26.Location = New System.Drawing.Point(320, 79)
		Me.Check1_26.Name = "Check1_26"
		Me.Check1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_26.Size = New System.Drawing.Size(40, 20)
		Me.Check1_26.TabIndex = 31
		Me.Check1_26.Text = "27"
		Me.Check1_26.UseVisualStyleBackColor = False
		'
		'Check1_27
		'
		Me.Check1_27.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_27.Location = New System.Drawing.Point(364, 79)
		Me.Check1_27.Name = "Check1_27"
		Me.Check1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_27.Size = New System.Drawing.Size(40, 20)
		Me.Check1_27.TabIndex = 32
		Me.Check1_27.Text = "28"
		Me.Check1_27.UseVisualStyleBackColor = False
		'
		'Check1_28
		'
		Me.Check1_28.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_28.Location = New System.Drawing.Point(408, 79)
		Me.Check1_28.Name = "Check1_28"
		Me.Check1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_28.Size = New System.Drawing.Size(40, 20)
		Me.Check1_28.TabIndex = 33
		Me.Check1_28.Text = "29"
		Me.Check1_28.UseVisualStyleBackColor = False
		'
		'Check1_29
		'
		Me.Check1_29.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_29.Location = New System.Drawing.Point(12, 105)
		Me.Check1_29.Name = "Check1_29"
		Me.Check1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_29.Size = New System.Drawing.Size(40, 20)
		Me.Check1_29.TabIndex = 34
		Me.Check1_29.Text = "30"
		Me.Check1_29.UseVisualStyleBackColor = False
		'
		'Check1_30
		'
		Me.Check1_30.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_30.Location = New System.Drawing.Point(55, 105)
		Me.Check1_30.Name = "Check1_30"
		Me.Check1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_30.Size = New System.Drawing.Size(40, 20)
		Me.Check1_30.TabIndex = 35
		Me.Check1_30.Text = "31"
		Me.Check1_30.UseVisualStyleBackColor = False
		'
		'Check1_31
		'
		Me.Check1_31.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_31.Location = New System.Drawing.Point(101, 105)
		Me.Check1_31.Name = "Check1_31"
		Me.Check1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_31.Size = New System.Drawing.Size(40, 20)
		Me.Check1_31.TabIndex = 36
		Me.Check1_31.Text = "32"
		Me.Check1_31.UseVisualStyleBackColor = False
		'
		'Check1_32
		'
		Me.Check1_32.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_32.Location = New System.Drawing.Point(144, 103)
		Me.Check1_32.Name = "Check1_32"
		Me.Check1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_32.Size = New System.Drawing.Size(40, 20)
		Me.Check1_32.TabIndex = 37
		Me.Check1_32.Text = "33"
		Me.Check1_32.UseVisualStyleBackColor = False
		'
		'Check1_33
		'
		Me.Check1_33.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_33.Location = New System.Drawing.Point(188, 103)
		Me.Check1_33.Name = "Check1_33"
		Me.Check1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_33.Size = New System.Drawing.Size(40, 20)
		Me.Check1_33.TabIndex = 38
		Me.Check1_33.Text = "34"
		Me.Check1_33.UseVisualStyleBackColor = False
		'
		'Check1_34
		'
		Me.Check1_34.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_34.Location = New System.Drawing.Point(232, 103)
		Me.Check1_34.Name = "Check1_34"
		Me.Check1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_34.Size = New System.Drawing.Size(40, 20)
		Me.Check1_34.TabIndex = 39
		Me.Check1_34.Text = "35"
		Me.Check1_34.UseVisualStyleBackColor = False
		'
		'Check1_35
		'
		Me.Check1_35.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_35.Location = New System.Drawing.Point(276, 103)
		Me.Check1_35.Name = "Check1_35"
		Me.Check1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_35.Size = New System.Drawing.Size(40, 20)
		Me.Check1_35.TabIndex = 40
		Me.Check1_35.Text = "36"
		Me.Check1_35.UseVisualStyleBackColor = False
		'
		'Check1_36
		'
		Me.Check1_36.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_36.Location = New System.Drawing.Point(320, 103)
		Me.Check1_36.Name = "Check1_36"
		Me.Check1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_36.Size = New System.Drawing.Size(40, 20)
		Me.Check1_36.TabIndex = 41
		Me.Check1_36.Text = "37"
		Me.Check1_36.UseVisualStyleBackColor = False
		'
		'Check1_37
		'
		Me.Check1_37.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_37.Location = New System.Drawing.Point(364, 103)
		Me.Check1_37.Name = "Check1_37"
		Me.Check1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_37.Size = New System.Drawing.Size(40, 20)
		Me.Check1_37.TabIndex = 42
		Me.Check1_37.Text = "38"
		Me.Check1_37.UseVisualStyleBackColor = False
		'
		'Check1_38
		'
		Me.Check1_38.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_38.Location = New System.Drawing.Point(408, 103)
		Me.Check1_38.Name = "Check1_38"
		Me.Check1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_38.Size = New System.Drawing.Size(40, 20)
		Me.Check1_38.TabIndex = 43
		Me.Check1_38.Text = "39"
		Me.Check1_38.UseVisualStyleBackColor = False
		'
		'Check1_39
		'
		Me.Check1_39.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_39.Location = New System.Drawing.Point(12, 129)
		Me.Check1_39.Name = "Check1_39"
		Me.Check1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_39.Size = New System.Drawing.Size(40, 20)
		Me.Check1_39.TabIndex = 44
		Me.Check1_39.Text = "40"
		Me.Check1_39.UseVisualStyleBackColor = False
		'
		'Check1_40
		'
		Me.Check1_40.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_40.Location = New System.Drawing.Point(55, 129)
		Me.Check1_40.Name = "Check1_40"
		Me.Check1_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_40.Size = New System.Drawing.Size(40, 20)
		Me.Check1_40.TabIndex = 45
		Me.Check1_40.Text = "41"
		Me.Check1_40.UseVisualStyleBackColor = False
		'
		'Check1_41
		'
		Me.Check1_41.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_41.Location = New System.Drawing.Point(101, 129)
		Me.Check1_41.Name = "Check1_41"
		Me.Check1_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_41.Size = New System.Drawing.Size(40, 20)
		Me.Check1_41.TabIndex = 46
		Me.Check1_41.Text = "42"
		Me.Check1_41.UseVisualStyleBackColor = False
		'
		'Check1_42
		'
		Me.Check1_42.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_42.Location = New System.Drawing.Point(144, 127)
		Me.Check1_42.Name = "Check1_42"
		Me.Check1_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_42.Size = New System.Drawing.Size(40, 20)
		Me.Check1_42.TabIndex = 47
		Me.Check1_42.Text = "43"
		Me.Check1_42.UseVisualStyleBackColor = False
		'
		'Check1_43
		'
		Me.Check1_43.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_43.Location = New System.Drawing.Point(188, 127)
		Me.Check1_43.Name = "Check1_43"
		Me.Check1_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_43.Size = New System.Drawing.Size(40, 20)
		Me.Check1_43.TabIndex = 48
		Me.Check1_43.Text = "44"
		Me.Check1_43.UseVisualStyleBackColor = False
		'
		'Check1_44
		'
		Me.Check1_44.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_44.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_44.Location = New System.Drawing.Point(232, 127)
		Me.Check1_44.Name = "Check1_44"
		Me.Check1_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_44.Size = New System.Drawing.Size(40, 20)
		Me.Check1_44.TabIndex = 49
		Me.Check1_44.Text = "45"
		Me.Check1_44.UseVisualStyleBackColor = False
		'
		'Check1_45
		'
		Me.Check1_45.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_45.Location = New System.Drawing.Point(276, 127)
		Me.Check1_45.Name = "Check1_45"
		Me.Check1_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_45.Size = New System.Drawing.Size(40, 20)
		Me.Check1_45.TabIndex = 50
		Me.Check1_45.Text = "46"
		Me.Check1_45.UseVisualStyleBackColor = False
		'
		'Check1_46
		'
		Me.Check1_46.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_46.Location = New System.Drawing.Point(320, 127)
		Me.Check1_46.Name = "Check1_46"
		Me.Check1_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_46.Size = New System.Drawing.Size(40, 20)
		Me.Check1_46.TabIndex = 51
		Me.Check1_46.Text = "47"
		Me.Check1_46.UseVisualStyleBackColor = False
		'
		'Check1_47
		'
		Me.Check1_47.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_47.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_47.Location = New System.Drawing.Point(364, 127)
		Me.Check1_47.Name = "Check1_47"
		Me.Check1_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_47.Size = New System.Drawing.Size(40, 20)
		Me.Check1_47.TabIndex = 52
		Me.Check1_47.Text = "48"
		Me.Check1_47.UseVisualStyleBackColor = False
		'
		'Check1_48
		'
		Me.Check1_48.BackColor = System.Drawing.SystemColors.Control
		Me.Check1_48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1_48.Location = New System.Drawing.Point(408, 127)
		Me.Check1_48.Name = "Check1_48"
		Me.Check1_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1_48.Size = New System.Drawing.Size(40, 20)
		Me.Check1_48.TabIndex = 53
		Me.Check1_48.Text = "49"
		Me.Check1_48.UseVisualStyleBackColor = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Image = CType(resources.GetObject("Command1.Image"), System.Drawing.Image)
		Me.Command1.Location = New System.Drawing.Point(12, 164)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(40, 25)
		Me.Command1.TabIndex = 54
		Me.ToolTip1.SetToolTip(Me.Command1, "İlk")
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Command4
		'
		Me.Command4.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Image = CType(resources.GetObject("Command4.Image"), System.Drawing.Image)
		Me.Command4.Location = New System.Drawing.Point(160, 164)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(40, 25)
		Me.Command4.TabIndex = 57
		Me.ToolTip1.SetToolTip(Me.Command4, "Son")
		Me.Command4.UseVisualStyleBackColor = False
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Image = CType(resources.GetObject("Command2.Image"), System.Drawing.Image)
		Me.Command2.Location = New System.Drawing.Point(58, 164)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(40, 25)
		Me.Command2.TabIndex = 55
		Me.ToolTip1.SetToolTip(Me.Command2, "Önceki")
		Me.Command2.UseVisualStyleBackColor = False
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Image = CType(resources.GetObject("Command3.Image"), System.Drawing.Image)
		Me.Command3.Location = New System.Drawing.Point(114, 164)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(40, 25)
		Me.Command3.TabIndex = 56
		Me.ToolTip1.SetToolTip(Me.Command3, "Sonraki")
		Me.Command3.UseVisualStyleBackColor = False
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.Color.Red
		Me.Label1.Location = New System.Drawing.Point(12, 35)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(40, 20)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "[ 1 ]"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'MenuStrip1
		'
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DosyaMenuItem, Me.YenileMenuItem, Me.YardimMenuItem})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(454, 24)
		Me.MenuStrip1.TabIndex = 55
		Me.MenuStrip1.Text = "MenuStrip1"
		'
		'DosyaMenuItem
		'
		Me.DosyaMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YukleMenuItem, Me.KayitlaMenuItem, Me.TXTYazMenuItem, Me.YS2SilMenuItem})
		Me.DosyaMenuItem.Name = "DosyaMenuItem"
		Me.DosyaMenuItem.Size = New System.Drawing.Size(49, 20)
		Me.DosyaMenuItem.Text = "Dosya"
		'
		'YukleMenuItem
		'
		Me.YukleMenuItem.Name = "YukleMenuItem"
		Me.YukleMenuItem.Size = New System.Drawing.Size(217, 22)
		Me.YukleMenuItem.Text = "YS2 dosyasından yükle (F1)"
		'
		'KayitlaMenuItem
		'
		Me.KayitlaMenuItem.Name = "KayitlaMenuItem"
		Me.KayitlaMenuItem.Size = New System.Drawing.Size(217, 22)
		Me.KayitlaMenuItem.Text = "YS2 dosyasına kayıtla (F2)"
		'
		'TXTYazMenuItem
		'
		Me.TXTYazMenuItem.Name = "TXTYazMenuItem"
		Me.TXTYazMenuItem.Size = New System.Drawing.Size(217, 22)
		Me.TXTYazMenuItem.Text = "TXT dosyasına yaz (F3)"
		'
		'YS2SilMenuItem
		'
		Me.YS2SilMenuItem.Name = "YS2SilMenuItem"
		Me.YS2SilMenuItem.Size = New System.Drawing.Size(217, 22)
		Me.YS2SilMenuItem.Text = "YS2 dosyasını sil (F4)"
		'
		'YenileMenuItem
		'
		Me.YenileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Bu2liSilMenuItem, Me.Tum2liSilMenuItem, Me.Otomatik2liMenuItem})
		Me.YenileMenuItem.Name = "YenileMenuItem"
		Me.YenileMenuItem.Size = New System.Drawing.Size(61, 20)
		Me.YenileMenuItem.Text = "Değişiklik"
		'
		'Bu2liSilMenuItem
		'
		Me.Bu2liSilMenuItem.Name = "Bu2liSilMenuItem"
		Me.Bu2liSilMenuItem.Size = New System.Drawing.Size(246, 22)
		Me.Bu2liSilMenuItem.Text = "Görünen yasak ikilileri sıfırla (F5)"
		'
		'Tum2liSilMenuItem
		'
		Me.Tum2liSilMenuItem.Name = "Tum2liSilMenuItem"
		Me.Tum2liSilMenuItem.Size = New System.Drawing.Size(246, 22)
		Me.Tum2liSilMenuItem.Text = "Tüm yasak ikilileri sıfırla (F6)"
		'
		'Otomatik2liMenuItem
		'
		Me.Otomatik2liMenuItem.Name = "Otomatik2liMenuItem"
		Me.Otomatik2liMenuItem.Size = New System.Drawing.Size(246, 22)
		Me.Otomatik2liMenuItem.Text = "Otomatik yasak ikililer oluştur (F7)"
		'
		'YardimMenuItem
		'
		Me.YardimMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FKeysMenuItem, Me.AboutYS2MenuItem})
		Me.YardimMenuItem.Name = "YardimMenuItem"
		Me.YardimMenuItem.Size = New System.Drawing.Size(51, 20)
		Me.YardimMenuItem.Text = "Yardım"
		'
		'FKeysMenuItem
		'
		Me.FKeysMenuItem.Name = "FKeysMenuItem"
		Me.FKeysMenuItem.Size = New System.Drawing.Size(176, 22)
		Me.FKeysMenuItem.Text = "Komut tuşları (F10)"
		'
		'AboutYS2MenuItem
		'
		Me.AboutYS2MenuItem.Name = "AboutYS2MenuItem"
		Me.AboutYS2MenuItem.Size = New System.Drawing.Size(176, 22)
		Me.AboutYS2MenuItem.Text = "Yasak ikililer (F11)"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Black
		Me.Label3.Location = New System.Drawing.Point(0, 25)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(461, 3)
		Me.Label3.TabIndex = 56
		Me.Label3.Text = "Label3"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Black
		Me.Label2.Location = New System.Drawing.Point(0, 152)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(461, 3)
		Me.Label2.TabIndex = 57
		Me.Label2.Text = "Label2"
		'
		'Command5
		'
		Me.Command5.Location = New System.Drawing.Point(218, 164)
		Me.Command5.Name = "Command5"
		Me.Command5.Size = New System.Drawing.Size(68, 25)
		Me.Command5.TabIndex = 58
		Me.Command5.Text = "Yükle"
		Me.ToolTip1.SetToolTip(Me.Command5, "Dosyadan Yükle")
		Me.Command5.UseVisualStyleBackColor = True
		'
		'Command6
		'
		Me.Command6.Location = New System.Drawing.Point(294, 164)
		Me.Command6.Name = "Command6"
		Me.Command6.Size = New System.Drawing.Size(68, 25)
		Me.Command6.TabIndex = 59
		Me.Command6.Text = "Kayıtla"
		Me.ToolTip1.SetToolTip(Me.Command6, "Dosyaya Kayıtla")
		Me.Command6.UseVisualStyleBackColor = True
		'
		'Command7
		'
		Me.Command7.Location = New System.Drawing.Point(374, 164)
		Me.Command7.Name = "Command7"
		Me.Command7.Size = New System.Drawing.Size(68, 25)
		Me.Command7.TabIndex = 60
		Me.Command7.Text = "Kapat"
		Me.ToolTip1.SetToolTip(Me.Command7, "Kapat")
		Me.Command7.UseVisualStyleBackColor = True
		'
		'frmYasak2
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(454, 200)
		Me.Controls.Add(Me.Command7)
		Me.Controls.Add(Me.Command6)
		Me.Controls.Add(Me.Command5)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Check1_0)
		Me.Controls.Add(Me.Check1_1)
		Me.Controls.Add(Me.Check1_2)
		Me.Controls.Add(Me.Check1_3)
		Me.Controls.Add(Me.Check1_4)
		Me.Controls.Add(Me.Check1_5)
		Me.Controls.Add(Me.Check1_6)
		Me.Controls.Add(Me.Check1_7)
		Me.Controls.Add(Me.Check1_8)
		Me.Controls.Add(Me.Check1_9)
		Me.Controls.Add(Me.Check1_10)
		Me.Controls.Add(Me.Check1_11)
		Me.Controls.Add(Me.Check1_12)
		Me.Controls.Add(Me.Check1_13)
		Me.Controls.Add(Me.Check1_14)
		Me.Controls.Add(Me.Check1_15)
		Me.Controls.Add(Me.Check1_16)
		Me.Controls.Add(Me.Check1_17)
		Me.Controls.Add(Me.Check1_18)
		Me.Controls.Add(Me.Check1_19)
		Me.Controls.Add(Me.Check1_20)
		Me.Controls.Add(Me.Check1_21)
		Me.Controls.Add(Me.Check1_22)
		Me.Controls.Add(Me.Check1_23)
		Me.Controls.Add(Me.Check1_24)
		Me.Controls.Add(Me.Check1_25)
		Me.Controls.Add(Me.Check1_26)
		Me.Controls.Add(Me.Check1_27)
		Me.Controls.Add(Me.Check1_28)
		Me.Controls.Add(Me.Check1_29)
		Me.Controls.Add(Me.Check1_30)
		Me.Controls.Add(Me.Check1_31)
		Me.Controls.Add(Me.Check1_32)
		Me.Controls.Add(Me.Check1_33)
		Me.Controls.Add(Me.Check1_34)
		Me.Controls.Add(Me.Check1_35)
		Me.Controls.Add(Me.Check1_36)
		Me.Controls.Add(Me.Check1_37)
		Me.Controls.Add(Me.Check1_38)
		Me.Controls.Add(Me.Check1_39)
		Me.Controls.Add(Me.Check1_40)
		Me.Controls.Add(Me.Check1_41)
		Me.Controls.Add(Me.Check1_42)
		Me.Controls.Add(Me.Check1_43)
		Me.Controls.Add(Me.Check1_44)
		Me.Controls.Add(Me.Check1_45)
		Me.Controls.Add(Me.Check1_46)
		Me.Controls.Add(Me.Check1_47)
		Me.Controls.Add(Me.Check1_48)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command4)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.MenuStrip1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MainMenuStrip = Me.MenuStrip1
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmYasak2"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = " YASAK İKİLİLER"
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
