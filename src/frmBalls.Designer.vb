Partial Class frmBalls
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBalls))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Command4 = New System.Windows.Forms.Button
		Me.Command3 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.cmdBall_0 = New System.Windows.Forms.Button
		Me.cmdBall_1 = New System.Windows.Forms.Button
		Me.cmdBall_2 = New System.Windows.Forms.Button
		Me.cmdBall_3 = New System.Windows.Forms.Button
		Me.cmdBall_4 = New System.Windows.Forms.Button
		Me.cmdBall_5 = New System.Windows.Forms.Button
		Me.cmdBall_6 = New System.Windows.Forms.Button
		Me.cmdBall_7 = New System.Windows.Forms.Button
		Me.cmdBall_8 = New System.Windows.Forms.Button
		Me.cmdBall_9 = New System.Windows.Forms.Button
		Me.cmdBall_10 = New System.Windows.Forms.Button
		Me.cmdBall_11 = New System.Windows.Forms.Button
		Me.cmdBall_12 = New System.Windows.Forms.Button
		Me.cmdBall_13 = New System.Windows.Forms.Button
		Me.cmdBall_14 = New System.Windows.Forms.Button
		Me.cmdBall_15 = New System.Windows.Forms.Button
		Me.cmdBall_16 = New System.Windows.Forms.Button
		Me.cmdBall_17 = New System.Windows.Forms.Button
		Me.cmdBall_18 = New System.Windows.Forms.Button
		Me.cmdBall_19 = New System.Windows.Forms.Button
		Me.cmdBall_20 = New System.Windows.Forms.Button
		Me.cmdBall_21 = New System.Windows.Forms.Button
		Me.cmdBall_22 = New System.Windows.Forms.Button
		Me.cmdBall_23 = New System.Windows.Forms.Button
		Me.cmdBall_24 = New System.Windows.Forms.Button
		Me.cmdBall_25 = New System.Windows.Forms.Button
		Me.cmdBall_26 = New System.Windows.Forms.Button
		Me.cmdBall_27 = New System.Windows.Forms.Button
		Me.cmdBall_28 = New System.Windows.Forms.Button
		Me.cmdBall_29 = New System.Windows.Forms.Button
		Me.cmdBall_30 = New System.Windows.Forms.Button
		Me.cmdBall_31 = New System.Windows.Forms.Button
		Me.cmdBall_32 = New System.Windows.Forms.Button
		Me.cmdBall_33 = New System.Windows.Forms.Button
		Me.cmdBall_34 = New System.Windows.Forms.Button
		Me.cmdBall_35 = New System.Windows.Forms.Button
		Me.cmdBall_36 = New System.Windows.Forms.Button
		Me.cmdBall_37 = New System.Windows.Forms.Button
		Me.cmdBall_38 = New System.Windows.Forms.Button
		Me.cmdBall_39 = New System.Windows.Forms.Button
		Me.cmdBall_40 = New System.Windows.Forms.Button
		Me.cmdBall_41 = New System.Windows.Forms.Button
		Me.cmdBall_42 = New System.Windows.Forms.Button
		Me.cmdBall_43 = New System.Windows.Forms.Button
		Me.cmdBall_44 = New System.Windows.Forms.Button
		Me.cmdBall_45 = New System.Windows.Forms.Button
		Me.cmdBall_46 = New System.Windows.Forms.Button
		Me.cmdBall_47 = New System.Windows.Forms.Button
		Me.cmdBall_48 = New System.Windows.Forms.Button
		Me.cmdBall_49 = New System.Windows.Forms.Button
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.mnuSecim = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuUygula = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuL1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuHepsi = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHicbiri = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuL2 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuKapat = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuDosya = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuYukle = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuKayitla = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuYardim = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFunctionKeys = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuNasil = New System.Windows.Forms.ToolStripMenuItem
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.MainMenu1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Command4
		'
		Me.Command4.BackColor = System.Drawing.SystemColors.Control
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Location = New System.Drawing.Point(169, 193)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(75, 25)
		Me.Command4.TabIndex = 2
		Me.Command4.Text = "Kayıtla"
		Me.ToolTip1.SetToolTip(Me.Command4, "Dosyaya Kayıtla")
		Me.Command4.UseVisualStyleBackColor = false
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(88, 193)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(75, 25)
		Me.Command3.TabIndex = 1
		Me.Command3.Text = "Yükle"
		Me.ToolTip1.SetToolTip(Me.Command3, "Dosyadan Yükle")
		Me.Command3.UseVisualStyleBackColor = false
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(250, 193)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(75, 25)
		Me.Command2.TabIndex = 3
		Me.Command2.Text = "Kapat"
		Me.ToolTip1.SetToolTip(Me.Command2, "Çıkış")
		Me.Command2.UseVisualStyleBackColor = false
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(7, 193)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(75, 25)
		Me.Command1.TabIndex = 0
		Me.Command1.Text = "Uygula"
		Me.ToolTip1.SetToolTip(Me.Command1, "Uygula")
		Me.Command1.UseVisualStyleBackColor = false
		'
		'cmdBall_0
		'
		Me.cmdBall_0.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_0.Enabled = false
		Me.cmdBall_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_0.Location = New System.Drawing.Point(7, 37)
		Me.cmdBall_0.Name = "cmdBall_0"
		Me.cmdBall_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_0.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_0.TabIndex = 57
		Me.cmdBall_0.Tag = "0"
		Me.cmdBall_0.Text = "top"
		Me.ToolTip1.SetToolTip(Me.cmdBall_0, "Top")
		Me.cmdBall_0.UseVisualStyleBackColor = false
		'
		'cmdBall_1
		'
		Me.cmdBall_1.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_1.Location = New System.Drawing.Point(39, 37)
		Me.cmdBall_1.Name = "cmdBall_1"
		Me.cmdBall_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_1.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_1.TabIndex = 58
		Me.cmdBall_1.Tag = "0"
		Me.cmdBall_1.Text = "01"
		Me.ToolTip1.SetToolTip(Me.cmdBall_1, "1")
		Me.cmdBall_1.UseVisualStyleBackColor = false
		'
		'cmdBall_2
		'
		Me.cmdBall_2.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_2.Location = New System.Drawing.Point(71, 37)
		Me.cmdBall_2.Name = "cmdBall_2"
		Me.cmdBall_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_2.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_2.TabIndex = 59
		Me.cmdBall_2.Tag = "0"
		Me.cmdBall_2.Text = "02"
		Me.ToolTip1.SetToolTip(Me.cmdBall_2, "2")
		Me.cmdBall_2.UseVisualStyleBackColor = false
		'
		'cmdBall_3
		'
		Me.cmdBall_3.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_3.Location = New System.Drawing.Point(103, 37)
		Me.cmdBall_3.Name = "cmdBall_3"
		Me.cmdBall_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_3.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_3.TabIndex = 60
		Me.cmdBall_3.Tag = "0"
		Me.cmdBall_3.Text = "03"
		Me.ToolTip1.SetToolTip(Me.cmdBall_3, "3")
		Me.cmdBall_3.UseVisualStyleBackColor = false
		'
		'cmdBall_4
		'
		Me.cmdBall_4.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_4.Location = New System.Drawing.Point(135, 37)
		Me.cmdBall_4.Name = "cmdBall_4"
		Me.cmdBall_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_4.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_4.TabIndex = 61
		Me.cmdBall_4.Tag = "0"
		Me.cmdBall_4.Text = "04"
		Me.ToolTip1.SetToolTip(Me.cmdBall_4, "4")
		Me.cmdBall_4.UseVisualStyleBackColor = false
		'
		'cmdBall_5
		'
		Me.cmdBall_5.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_5.Location = New System.Drawing.Point(167, 37)
		Me.cmdBall_5.Name = "cmdBall_5"
		Me.cmdBall_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_5.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_5.TabIndex = 62
		Me.cmdBall_5.Tag = "0"
		Me.cmdBall_5.Text = "05"
		Me.ToolTip1.SetToolTip(Me.cmdBall_5, "5")
		Me.cmdBall_5.UseVisualStyleBackColor = false
		'
		'cmdBall_6
		'
		Me.cmdBall_6.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_6.Location = New System.Drawing.Point(199, 37)
		Me.cmdBall_6.Name = "cmdBall_6"
		Me.cmdBall_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_6.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_6.TabIndex = 63
		Me.cmdBall_6.Tag = "0"
		Me.cmdBall_6.Text = "06"
		Me.ToolTip1.SetToolTip(Me.cmdBall_6, "6")
		Me.cmdBall_6.UseVisualStyleBackColor = false
		'
		'cmdBall_7
		'
		Me.cmdBall_7.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_7.Location = New System.Drawing.Point(231, 37)
		Me.cmdBall_7.Name = "cmdBall_7"
		Me.cmdBall_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_7.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_7.TabIndex = 64
		Me.cmdBall_7.Tag = "0"
		Me.cmdBall_7.Text = "07"
		Me.ToolTip1.SetToolTip(Me.cmdBall_7, "7")
		Me.cmdBall_7.UseVisualStyleBackColor = false
		'
		'cmdBall_8
		'
		Me.cmdBall_8.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_8.Location = New System.Drawing.Point(263, 37)
		Me.cmdBall_8.Name = "cmdBall_8"
		Me.cmdBall_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_8.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_8.TabIndex = 65
		Me.cmdBall_8.Tag = "0"
		Me.cmdBall_8.Text = "08"
		Me.ToolTip1.SetToolTip(Me.cmdBall_8, "8")
		Me.cmdBall_8.UseVisualStyleBackColor = false
		'
		'cmdBall_9
		'
		Me.cmdBall_9.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_9.Location = New System.Drawing.Point(295, 37)
		Me.cmdBall_9.Name = "cmdBall_9"
		Me.cmdBall_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_9.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_9.TabIndex = 66
		Me.cmdBall_9.Tag = "0"
		Me.cmdBall_9.Text = "09"
		Me.ToolTip1.SetToolTip(Me.cmdBall_9, "9")
		Me.cmdBall_9.UseVisualStyleBackColor = false
		'
		'cmdBall_10
		'
		Me.cmdBall_10.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_10.Location = New System.Drawing.Point(7, 64)
		Me.cmdBall_10.Name = "cmdBall_10"
		Me.cmdBall_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_10.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_10.TabIndex = 67
		Me.cmdBall_10.Tag = "0"
		Me.cmdBall_10.Text = "10"
		Me.ToolTip1.SetToolTip(Me.cmdBall_10, "10")
		Me.cmdBall_10.UseVisualStyleBackColor = false
		'
		'cmdBall_11
		'
		Me.cmdBall_11.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_11.Location = New System.Drawing.Point(39, 64)
		Me.cmdBall_11.Name = "cmdBall_11"
		Me.cmdBall_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_11.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_11.TabIndex = 68
		Me.cmdBall_11.Tag = "0"
		Me.cmdBall_11.Text = "11"
		Me.ToolTip1.SetToolTip(Me.cmdBall_11, "11")
		Me.cmdBall_11.UseVisualStyleBackColor = false
		'
		'cmdBall_12
		'
		Me.cmdBall_12.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_12.Location = New System.Drawing.Point(71, 64)
		Me.cmdBall_12.Name = "cmdBall_12"
		Me.cmdBall_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_12.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_12.TabIndex = 69
		Me.cmdBall_12.Tag = "0"
		Me.cmdBall_12.Text = "12"
		Me.ToolTip1.SetToolTip(Me.cmdBall_12, "12")
		Me.cmdBall_12.UseVisualStyleBackColor = false
		'
		'cmdBall_13
		'
		Me.cmdBall_13.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_13.Location = New System.Drawing.Point(103, 64)
		Me.cmdBall_13.Name = "cmdBall_13"
		Me.cmdBall_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_13.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_13.TabIndex = 70
		Me.cmdBall_13.Tag = "0"
		Me.cmdBall_13.Text = "13"
		Me.ToolTip1.SetToolTip(Me.cmdBall_13, "13")
		Me.cmdBall_13.UseVisualStyleBackColor = false
		'
		'cmdBall_14
		'
		Me.cmdBall_14.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_14.Location = New System.Drawing.Point(135, 64)
		Me.cmdBall_14.Name = "cmdBall_14"
		Me.cmdBall_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_14.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_14.TabIndex = 71
		Me.cmdBall_14.Tag = "0"
		Me.cmdBall_14.Text = "14"
		Me.ToolTip1.SetToolTip(Me.cmdBall_14, "14")
		Me.cmdBall_14.UseVisualStyleBackColor = false
		'
		'cmdBall_15
		'
		Me.cmdBall_15.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_15.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_15.Location = New System.Drawing.Point(167, 64)
		Me.cmdBall_15.Name = "cmdBall_15"
		Me.cmdBall_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_15.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_15.TabIndex = 72
		Me.cmdBall_15.Tag = "0"
		Me.cmdBall_15.Text = "15"
		Me.ToolTip1.SetToolTip(Me.cmdBall_15, "15")
		Me.cmdBall_15.UseVisualStyleBackColor = false
		'
		'cmdBall_16
		'
		Me.cmdBall_16.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_16.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_16.Location = New System.Drawing.Point(199, 64)
		Me.cmdBall_16.Name = "cmdBall_16"
		Me.cmdBall_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_16.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_16.TabIndex = 73
		Me.cmdBall_16.Tag = "0"
		Me.cmdBall_16.Text = "16"
		Me.ToolTip1.SetToolTip(Me.cmdBall_16, "16")
		Me.cmdBall_16.UseVisualStyleBackColor = false
		'
		'cmdBall_17
		'
		Me.cmdBall_17.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_17.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_17.Location = New System.Drawing.Point(231, 64)
		Me.cmdBall_17.Name = "cmdBall_17"
		Me.cmdBall_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_17.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_17.TabIndex = 74
		Me.cmdBall_17.Tag = "0"
		Me.cmdBall_17.Text = "17"
		Me.ToolTip1.SetToolTip(Me.cmdBall_17, "17")
		Me.cmdBall_17.UseVisualStyleBackColor = false
		'
		'cmdBall_18
		'
		Me.cmdBall_18.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_18.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_18.Location = New System.Drawing.Point(263, 64)
		Me.cmdBall_18.Name = "cmdBall_18"
		Me.cmdBall_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_18.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_18.TabIndex = 75
		Me.cmdBall_18.Tag = "0"
		Me.cmdBall_18.Text = "18"
		Me.ToolTip1.SetToolTip(Me.cmdBall_18, "18")
		Me.cmdBall_18.UseVisualStyleBackColor = false
		'
		'cmdBall_19
		'
		Me.cmdBall_19.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_19.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.cmdBall_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_19.Location = New System.Drawing.Point(295, 64)
		Me.cmdBall_19.Name = "cmdBall_19"
		Me.cmdBall_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_19.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_19.TabIndex = 76
		Me.cmdBall_19.Tag = "0"
		Me.cmdBall_19.Text = "19"
		Me.ToolTip1.SetToolTip(Me.cmdBall_19, "19")
		Me.cmdBall_19.UseVisualStyleBackColor = false
		'
		'cmdBall_20
		'
		Me.cmdBall_20.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_20.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_20.Location = New System.Drawing.Point(7, 91)
		Me.cmdBall_20.Name = "cmdBall_20"
		Me.cmdBall_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_20.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_20.TabIndex = 77
		Me.cmdBall_20.Tag = "0"
		Me.cmdBall_20.Text = "20"
		Me.ToolTip1.SetToolTip(Me.cmdBall_20, "20")
		Me.cmdBall_20.UseVisualStyleBackColor = false
		'
		'cmdBall_21
		'
		Me.cmdBall_21.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_21.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_21.Location = New System.Drawing.Point(39, 91)
		Me.cmdBall_21.Name = "cmdBall_21"
		Me.cmdBall_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_21.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_21.TabIndex = 78
		Me.cmdBall_21.Tag = "0"
		Me.cmdBall_21.Text = "21"
		Me.ToolTip1.SetToolTip(Me.cmdBall_21, "21")
		Me.cmdBall_21.UseVisualStyleBackColor = false
		'
		'cmdBall_22
		'
		Me.cmdBall_22.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_22.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_22.Location = New System.Drawing.Point(71, 91)
		Me.cmdBall_22.Name = "cmdBall_22"
		Me.cmdBall_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_22.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_22.TabIndex = 79
		Me.cmdBall_22.Tag = "0"
		Me.cmdBall_22.Text = "22"
		Me.ToolTip1.SetToolTip(Me.cmdBall_22, "22")
		Me.cmdBall_22.UseVisualStyleBackColor = false
		'
		'cmdBall_23
		'
		Me.cmdBall_23.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_23.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_23.Location = New System.Drawing.Point(103, 91)
		Me.cmdBall_23.Name = "cmdBall_23"
		Me.cmdBall_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_23.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_23.TabIndex = 80
		Me.cmdBall_23.Tag = "0"
		Me.cmdBall_23.Text = "23"
		Me.ToolTip1.SetToolTip(Me.cmdBall_23, "23")
		Me.cmdBall_23.UseVisualStyleBackColor = false
		'
		'cmdBall_24
		'
		Me.cmdBall_24.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_24.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_24.Location = New System.Drawing.Point(135, 91)
		Me.cmdBall_24.Name = "cmdBall_24"
		Me.cmdBall_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_24.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_24.TabIndex = 81
		Me.cmdBall_24.Tag = "0"
		Me.cmdBall_24.Text = "24"
		Me.ToolTip1.SetToolTip(Me.cmdBall_24, "24")
		Me.cmdBall_24.UseVisualStyleBackColor = false
		'
		'cmdBall_25
		'
		Me.cmdBall_25.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_25.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_25.Location = New System.Drawing.Point(167, 91)
		Me.cmdBall_25.Name = "cmdBall_25"
		Me.cmdBall_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_25.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_25.TabIndex = 82
		Me.cmdBall_25.Tag = "0"
		Me.cmdBall_25.Text = "25"
		Me.ToolTip1.SetToolTip(Me.cmdBall_25, "25")
		Me.cmdBall_25.UseVisualStyleBackColor = false
		'
		'cmdBall_26
		'
		Me.cmdBall_26.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_26.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_26.Location = New System.Drawing.Point(199, 91)
		Me.cmdBall_26.Name = "cmdBall_26"
		Me.cmdBall_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_26.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_26.TabIndex = 83
		Me.cmdBall_26.Tag = "0"
		Me.cmdBall_26.Text = "26"
		Me.ToolTip1.SetToolTip(Me.cmdBall_26, "26")
		Me.cmdBall_26.UseVisualStyleBackColor = false
		'
		'cmdBall_27
		'
		Me.cmdBall_27.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_27.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_27.Location = New System.Drawing.Point(231, 91)
		Me.cmdBall_27.Name = "cmdBall_27"
		Me.cmdBall_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_27.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_27.TabIndex = 84
		Me.cmdBall_27.Tag = "0"
		Me.cmdBall_27.Text = "27"
		Me.ToolTip1.SetToolTip(Me.cmdBall_27, "27")
		Me.cmdBall_27.UseVisualStyleBackColor = false
		'
		'cmdBall_28
		'
		Me.cmdBall_28.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_28.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_28.Location = New System.Drawing.Point(263, 91)
		Me.cmdBall_28.Name = "cmdBall_28"
		Me.cmdBall_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_28.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_28.TabIndex = 85
		Me.cmdBall_28.Tag = "0"
		Me.cmdBall_28.Text = "28"
		Me.ToolTip1.SetToolTip(Me.cmdBall_28, "28")
		Me.cmdBall_28.UseVisualStyleBackColor = false
		'
		'cmdBall_29
		'
		Me.cmdBall_29.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_29.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_29.Location = New System.Drawing.Point(295, 91)
		Me.cmdBall_29.Name = "cmdBall_29"
		Me.cmdBall_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_29.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_29.TabIndex = 86
		Me.cmdBall_29.Tag = "0"
		Me.cmdBall_29.Text = "29"
		Me.ToolTip1.SetToolTip(Me.cmdBall_29, "29")
		Me.cmdBall_29.UseVisualStyleBackColor = false
		'
		'cmdBall_30
		'
		Me.cmdBall_30.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_30.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_30.Location = New System.Drawing.Point(7, 118)
		Me.cmdBall_30.Name = "cmdBall_30"
		Me.cmdBall_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_30.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_30.TabIndex = 87
		Me.cmdBall_30.Tag = "0"
		Me.cmdBall_30.Text = "30"
		Me.ToolTip1.SetToolTip(Me.cmdBall_30, "30")
		Me.cmdBall_30.UseVisualStyleBackColor = false
		'
		'cmdBall_31
		'
		Me.cmdBall_31.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_31.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_31.Location = New System.Drawing.Point(39, 118)
		Me.cmdBall_31.Name = "cmdBall_31"
		Me.cmdBall_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_31.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_31.TabIndex = 88
		Me.cmdBall_31.Tag = "0"
		Me.cmdBall_31.Text = "31"
		Me.ToolTip1.SetToolTip(Me.cmdBall_31, "31")
		Me.cmdBall_31.UseVisualStyleBackColor = false
		'
		'cmdBall_32
		'
		Me.cmdBall_32.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_32.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_32.Location = New System.Drawing.Point(71, 118)
		Me.cmdBall_32.Name = "cmdBall_32"
		Me.cmdBall_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_32.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_32.TabIndex = 89
		Me.cmdBall_32.Tag = "0"
		Me.cmdBall_32.Text = "32"
		Me.ToolTip1.SetToolTip(Me.cmdBall_32, "32")
		Me.cmdBall_32.UseVisualStyleBackColor = false
		'
		'cmdBall_33
		'
		Me.cmdBall_33.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_33.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_33.Location = New System.Drawing.Point(103, 118)
		Me.cmdBall_33.Name = "cmdBall_33"
		Me.cmdBall_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_33.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_33.TabIndex = 90
		Me.cmdBall_33.Tag = "0"
		Me.cmdBall_33.Text = "33"
		Me.ToolTip1.SetToolTip(Me.cmdBall_33, "33")
		Me.cmdBall_33.UseVisualStyleBackColor = false
		'
		'cmdBall_34
		'
		Me.cmdBall_34.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_34.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_34.Location = New System.Drawing.Point(135, 118)
		Me.cmdBall_34.Name = "cmdBall_34"
		Me.cmdBall_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_34.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_34.TabIndex = 91
		Me.cmdBall_34.Tag = "0"
		Me.cmdBall_34.Text = "34"
		Me.ToolTip1.SetToolTip(Me.cmdBall_34, "34")
		Me.cmdBall_34.UseVisualStyleBackColor = false
		'
		'cmdBall_35
		'
		Me.cmdBall_35.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_35.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_35.Location = New System.Drawing.Point(167, 118)
		Me.cmdBall_35.Name = "cmdBall_35"
		Me.cmdBall_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_35.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_35.TabIndex = 92
		Me.cmdBall_35.Tag = "0"
		Me.cmdBall_35.Text = "35"
		Me.ToolTip1.SetToolTip(Me.cmdBall_35, "35")
		Me.cmdBall_35.UseVisualStyleBackColor = false
		'
		'cmdBall_36
		'
		Me.cmdBall_36.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_36.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_36.Location = New System.Drawing.Point(199, 118)
		Me.cmdBall_36.Name = "cmdBall_36"
		Me.cmdBall_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_36.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_36.TabIndex = 93
		Me.cmdBall_36.Tag = "0"
		Me.cmdBall_36.Text = "36"
		Me.ToolTip1.SetToolTip(Me.cmdBall_36, "36")
		Me.cmdBall_36.UseVisualStyleBackColor = false
		'
		'cmdBall_37
		'
		Me.cmdBall_37.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_37.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_37.Location = New System.Drawing.Point(231, 118)
		Me.cmdBall_37.Name = "cmdBall_37"
		Me.cmdBall_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_37.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_37.TabIndex = 94
		Me.cmdBall_37.Tag = "0"
		Me.cmdBall_37.Text = "37"
		Me.ToolTip1.SetToolTip(Me.cmdBall_37, "37")
		Me.cmdBall_37.UseVisualStyleBackColor = false
		'
		'cmdBall_38
		'
		Me.cmdBall_38.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_38.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_38.Location = New System.Drawing.Point(263, 118)
		Me.cmdBall_38.Name = "cmdBall_38"
		Me.cmdBall_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_38.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_38.TabIndex = 95
		Me.cmdBall_38.Tag = "0"
		Me.cmdBall_38.Text = "38"
		Me.ToolTip1.SetToolTip(Me.cmdBall_38, "38")
		Me.cmdBall_38.UseVisualStyleBackColor = false
		'
		'cmdBall_39
		'
		Me.cmdBall_39.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_39.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_39.Location = New System.Drawing.Point(295, 118)
		Me.cmdBall_39.Name = "cmdBall_39"
		Me.cmdBall_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_39.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_39.TabIndex = 96
		Me.cmdBall_39.Tag = "0"
		Me.cmdBall_39.Text = "39"
		Me.ToolTip1.SetToolTip(Me.cmdBall_39, "39")
		Me.cmdBall_39.UseVisualStyleBackColor = false
		'
		'cmdBall_40
		'
		Me.cmdBall_40.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_40.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_40.Location = New System.Drawing.Point(7, 145)
		Me.cmdBall_40.Name = "cmdBall_40"
		Me.cmdBall_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_40.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_40.TabIndex = 97
		Me.cmdBall_40.Tag = "0"
		Me.cmdBall_40.Text = "40"
		Me.ToolTip1.SetToolTip(Me.cmdBall_40, "40")
		Me.cmdBall_40.UseVisualStyleBackColor = false
		'
		'cmdBall_41
		'
		Me.cmdBall_41.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_41.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_41.Location = New System.Drawing.Point(39, 145)
		Me.cmdBall_41.Name = "cmdBall_41"
		Me.cmdBall_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_41.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_41.TabIndex = 98
		Me.cmdBall_41.Tag = "0"
		Me.cmdBall_41.Text = "41"
		Me.ToolTip1.SetToolTip(Me.cmdBall_41, "41")
		Me.cmdBall_41.UseVisualStyleBackColor = false
		'
		'cmdBall_42
		'
		Me.cmdBall_42.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_42.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_42.Location = New System.Drawing.Point(71, 145)
		Me.cmdBall_42.Name = "cmdBall_42"
		Me.cmdBall_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_42.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_42.TabIndex = 99
		Me.cmdBall_42.Tag = "0"
		Me.cmdBall_42.Text = "42"
		Me.ToolTip1.SetToolTip(Me.cmdBall_42, "42")
		Me.cmdBall_42.UseVisualStyleBackColor = false
		'
		'cmdBall_43
		'
		Me.cmdBall_43.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_43.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_43.Location = New System.Drawing.Point(103, 145)
		Me.cmdBall_43.Name = "cmdBall_43"
		Me.cmdBall_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_43.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_43.TabIndex = 100
		Me.cmdBall_43.Tag = "0"
		Me.cmdBall_43.Text = "43"
		Me.ToolTip1.SetToolTip(Me.cmdBall_43, "43")
		Me.cmdBall_43.UseVisualStyleBackColor = false
		'
		'cmdBall_44
		'
		Me.cmdBall_44.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_44.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_44.Location = New System.Drawing.Point(135, 145)
		Me.cmdBall_44.Name = "cmdBall_44"
		Me.cmdBall_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_44.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_44.TabIndex = 101
		Me.cmdBall_44.Tag = "0"
		Me.cmdBall_44.Text = "44"
		Me.ToolTip1.SetToolTip(Me.cmdBall_44, "44")
		Me.cmdBall_44.UseVisualStyleBackColor = false
		'
		'cmdBall_45
		'
		Me.cmdBall_45.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_45.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_45.Location = New System.Drawing.Point(167, 145)
		Me.cmdBall_45.Name = "cmdBall_45"
		Me.cmdBall_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_45.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_45.TabIndex = 102
		Me.cmdBall_45.Tag = "0"
		Me.cmdBall_45.Text = "45"
		Me.ToolTip1.SetToolTip(Me.cmdBall_45, "45")
		Me.cmdBall_45.UseVisualStyleBackColor = false
		'
		'cmdBall_46
		'
		Me.cmdBall_46.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_46.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_46.Location = New System.Drawing.Point(199, 145)
		Me.cmdBall_46.Name = "cmdBall_46"
		Me.cmdBall_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_46.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_46.TabIndex = 103
		Me.cmdBall_46.Tag = "0"
		Me.cmdBall_46.Text = "46"
		Me.ToolTip1.SetToolTip(Me.cmdBall_46, "46")
		Me.cmdBall_46.UseVisualStyleBackColor = false
		'
		'cmdBall_47
		'
		Me.cmdBall_47.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_47.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_47.Location = New System.Drawing.Point(231, 145)
		Me.cmdBall_47.Name = "cmdBall_47"
		Me.cmdBall_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_47.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_47.TabIndex = 104
		Me.cmdBall_47.Tag = "0"
		Me.cmdBall_47.Text = "47"
		Me.ToolTip1.SetToolTip(Me.cmdBall_47, "47")
		Me.cmdBall_47.UseVisualStyleBackColor = false
		'
		'cmdBall_48
		'
		Me.cmdBall_48.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_48.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_48.Location = New System.Drawing.Point(263, 145)
		Me.cmdBall_48.Name = "cmdBall_48"
		Me.cmdBall_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_48.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_48.TabIndex = 105
		Me.cmdBall_48.Tag = "0"
		Me.cmdBall_48.Text = "48"
		Me.ToolTip1.SetToolTip(Me.cmdBall_48, "48")
		Me.cmdBall_48.UseVisualStyleBackColor = false
		'
		'cmdBall_49
		'
		Me.cmdBall_49.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBall_49.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBall_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall_49.Location = New System.Drawing.Point(295, 145)
		Me.cmdBall_49.Name = "cmdBall_49"
		Me.cmdBall_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBall_49.Size = New System.Drawing.Size(30, 25)
		Me.cmdBall_49.TabIndex = 106
		Me.cmdBall_49.Tag = "0"
		Me.cmdBall_49.Text = "49"
		Me.ToolTip1.SetToolTip(Me.cmdBall_49, "49")
		Me.cmdBall_49.UseVisualStyleBackColor = false
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSecim, Me.mnuDosya, Me.mnuYardim})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(332, 24)
		Me.MainMenu1.TabIndex = 56
		'
		'mnuSecim
		'
		Me.mnuSecim.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUygula, Me.mnuL1, Me.mnuHepsi, Me.mnuHicbiri, Me.mnuL2, Me.mnuKapat})
		Me.mnuSecim.Name = "mnuSecim"
		Me.mnuSecim.Size = New System.Drawing.Size(46, 20)
		Me.mnuSecim.Text = "Seçim"
		'
		'mnuUygula
		'
		Me.mnuUygula.Name = "mnuUygula"
		Me.mnuUygula.Size = New System.Drawing.Size(155, 22)
		Me.mnuUygula.Text = "Seçimi Uygula"
		'
		'mnuL1
		'
		Me.mnuL1.Name = "mnuL1"
		Me.mnuL1.Size = New System.Drawing.Size(152, 6)
		'
		'mnuHepsi
		'
		Me.mnuHepsi.Name = "mnuHepsi"
		Me.mnuHepsi.Size = New System.Drawing.Size(155, 22)
		Me.mnuHepsi.Text = "Hepsini Seç"
		'
		'mnuHicbiri
		'
		Me.mnuHicbiri.Name = "mnuHicbiri"
		Me.mnuHicbiri.Size = New System.Drawing.Size(155, 22)
		Me.mnuHicbiri.Text = "Hiçbirini Seçme"
		'
		'mnuL2
		'
		Me.mnuL2.Name = "mnuL2"
		Me.mnuL2.Size = New System.Drawing.Size(152, 6)
		'
		'mnuKapat
		'
		Me.mnuKapat.Name = "mnuKapat"
		Me.mnuKapat.Size = New System.Drawing.Size(155, 22)
		Me.mnuKapat.Text = "Kapat"
		'
		'mnuDosya
		'
		Me.mnuDosya.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuYukle, Me.mnuKayitla})
		Me.mnuDosya.Name = "mnuDosya"
		Me.mnuDosya.Size = New System.Drawing.Size(49, 20)
		Me.mnuDosya.Text = "Dosya"
		'
		'mnuYukle
		'
		Me.mnuYukle.Name = "mnuYukle"
		Me.mnuYukle.Size = New System.Drawing.Size(162, 22)
		Me.mnuYukle.Text = "Dosyadan Yükle"
		'
		'mnuKayitla
		'
		Me.mnuKayitla.Name = "mnuKayitla"
		Me.mnuKayitla.Size = New System.Drawing.Size(162, 22)
		Me.mnuKayitla.Text = "Dosyaya Kayıtla"
		'
		'mnuYardim
		'
		Me.mnuYardim.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFunctionKeys, Me.mnuNasil})
		Me.mnuYardim.Name = "mnuYardim"
		Me.mnuYardim.Size = New System.Drawing.Size(51, 20)
		Me.mnuYardim.Text = "Yardım"
		'
		'mnuFunctionKeys
		'
		Me.mnuFunctionKeys.Name = "mnuFunctionKeys"
		Me.mnuFunctionKeys.Size = New System.Drawing.Size(240, 22)
		Me.mnuFunctionKeys.Text = "Fonksiyon Tuşları"
		'
		'mnuNasil
		'
		Me.mnuNasil.Name = "mnuNasil"
		Me.mnuNasil.Size = New System.Drawing.Size(240, 22)
		Me.mnuNasil.Text = "Bu Seçim Niçin ve Nasıl Uygulanır"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Black
		Me.Label1.Location = New System.Drawing.Point(0, 25)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(340, 5)
		Me.Label1.TabIndex = 107
		Me.Label1.Text = "Label1"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Black
		Me.Label2.Location = New System.Drawing.Point(0, 178)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(340, 5)
		Me.Label2.TabIndex = 108
		Me.Label2.Text = "Label2"
		'
		'frmBalls
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(332, 230)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.cmdBall_0)
		Me.Controls.Add(Me.cmdBall_1)
		Me.Controls.Add(Me.cmdBall_2)
		Me.Controls.Add(Me.cmdBall_3)
		Me.Controls.Add(Me.cmdBall_4)
		Me.Controls.Add(Me.cmdBall_5)
		Me.Controls.Add(Me.cmdBall_6)
		Me.Controls.Add(Me.cmdBall_7)
		Me.Controls.Add(Me.cmdBall_8)
		Me.Controls.Add(Me.cmdBall_9)
		Me.Controls.Add(Me.cmdBall_10)
		Me.Controls.Add(Me.cmdBall_11)
		Me.Controls.Add(Me.cmdBall_12)
		Me.Controls.Add(Me.cmdBall_13)
		Me.Controls.Add(Me.cmdBall_14)
		Me.Controls.Add(Me.cmdBall_15)
		Me.Controls.Add(Me.cmdBall_16)
		Me.Controls.Add(Me.cmdBall_17)
		Me.Controls.Add(Me.cmdBall_18)
		Me.Controls.Add(Me.cmdBall_19)
		Me.Controls.Add(Me.cmdBall_20)
		Me.Controls.Add(Me.cmdBall_21)
		Me.Controls.Add(Me.cmdBall_22)
		Me.Controls.Add(Me.cmdBall_23)
		Me.Controls.Add(Me.cmdBall_24)
		Me.Controls.Add(Me.cmdBall_25)
		Me.Controls.Add(Me.cmdBall_26)
		Me.Controls.Add(Me.cmdBall_27)
		Me.Controls.Add(Me.cmdBall_28)
		Me.Controls.Add(Me.cmdBall_29)
		Me.Controls.Add(Me.cmdBall_30)
		Me.Controls.Add(Me.cmdBall_31)
		Me.Controls.Add(Me.cmdBall_32)
		Me.Controls.Add(Me.cmdBall_33)
		Me.Controls.Add(Me.cmdBall_34)
		Me.Controls.Add(Me.cmdBall_35)
		Me.Controls.Add(Me.cmdBall_36)
		Me.Controls.Add(Me.cmdBall_37)
		Me.Controls.Add(Me.cmdBall_38)
		Me.Controls.Add(Me.cmdBall_39)
		Me.Controls.Add(Me.cmdBall_40)
		Me.Controls.Add(Me.cmdBall_41)
		Me.Controls.Add(Me.cmdBall_42)
		Me.Controls.Add(Me.cmdBall_43)
		Me.Controls.Add(Me.cmdBall_44)
		Me.Controls.Add(Me.cmdBall_45)
		Me.Controls.Add(Me.cmdBall_46)
		Me.Controls.Add(Me.cmdBall_47)
		Me.Controls.Add(Me.cmdBall_48)
		Me.Controls.Add(Me.cmdBall_49)
		Me.Controls.Add(Me.Command4)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.MainMenu1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = true
		Me.Location = New System.Drawing.Point(4, 42)
		Me.MaximizeBox = false
		Me.MinimizeBox = false
		Me.Name = "frmBalls"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "6/49 Top Seçme Tablosu  [ Torba ]"
		Me.MainMenu1.ResumeLayout(false)
		Me.MainMenu1.PerformLayout
		Me.ResumeLayout(false)
		Me.PerformLayout
	End Sub
#End Region 
End Class
