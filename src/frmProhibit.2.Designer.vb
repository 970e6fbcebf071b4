Partial Class frmProhibit
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProhibit))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command10 = New System.Windows.Forms.Button
        Me.Command9 = New System.Windows.Forms.Button
        Me.Command8 = New System.Windows.Forms.Button
        Me.Command5 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command6 = New System.Windows.Forms.Button
        Me.Command7 = New System.Windows.Forms.Button
        Me.Command3 = New System.Windows.Forms.Button
        Me.Command4 = New System.Windows.Forms.Button
        Me.Check2_13 = New System.Windows.Forms.CheckBox
        Me.Check2_12 = New System.Windows.Forms.CheckBox
        Me.Check2_11 = New System.Windows.Forms.CheckBox
        Me.Check2_10 = New System.Windows.Forms.CheckBox
        Me.Check2_8 = New System.Windows.Forms.CheckBox
        Me.Check2_9 = New System.Windows.Forms.CheckBox
        Me.Check2_7 = New System.Windows.Forms.CheckBox
        Me.Check2_6 = New System.Windows.Forms.CheckBox
        Me.Check2_5 = New System.Windows.Forms.CheckBox
        Me.Check2_4 = New System.Windows.Forms.CheckBox
        Me.Check2_3 = New System.Windows.Forms.CheckBox
        Me.Check2_2 = New System.Windows.Forms.CheckBox
        Me.Check2_1 = New System.Windows.Forms.CheckBox
        Me.Option13 = New System.Windows.Forms.RadioButton
        Me.Option12 = New System.Windows.Forms.RadioButton
        Me.Label20 = New System.Windows.Forms.Label
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Text3_5 = New System.Windows.Forms.TextBox
        Me.Text3_4 = New System.Windows.Forms.TextBox
        Me.Text3_3 = New System.Windows.Forms.TextBox
        Me.Text3_2 = New System.Windows.Forms.TextBox
        Me.Text3_1 = New System.Windows.Forms.TextBox
        Me.Text3_0 = New System.Windows.Forms.TextBox
        Me.Frame14 = New System.Windows.Forms.GroupBox
        Me.Frame13 = New System.Windows.Forms.GroupBox
        Me.Check4 = New System.Windows.Forms.CheckBox
        Me.Frame12 = New System.Windows.Forms.GroupBox
        Me.Option20 = New System.Windows.Forms.RadioButton
        Me.Option21 = New System.Windows.Forms.RadioButton
        Me.Option22 = New System.Windows.Forms.RadioButton
        Me.Option19 = New System.Windows.Forms.RadioButton
        Me.Option23 = New System.Windows.Forms.RadioButton
        Me.Frame11 = New System.Windows.Forms.GroupBox
        Me.Option18 = New System.Windows.Forms.RadioButton
        Me.Option14 = New System.Windows.Forms.RadioButton
        Me.Option17 = New System.Windows.Forms.RadioButton
        Me.Option16 = New System.Windows.Forms.RadioButton
        Me.Option15 = New System.Windows.Forms.RadioButton
        Me.Frame9 = New System.Windows.Forms.GroupBox
        Me.Check5_0 = New System.Windows.Forms.CheckBox
        Me.Check5_5 = New System.Windows.Forms.CheckBox
        Me.Check5_10 = New System.Windows.Forms.CheckBox
        Me.Check5_15 = New System.Windows.Forms.CheckBox
        Me.Check5_20 = New System.Windows.Forms.CheckBox
        Me.Check5_25 = New System.Windows.Forms.CheckBox
        Me.Check5_1 = New System.Windows.Forms.CheckBox
        Me.Check5_6 = New System.Windows.Forms.CheckBox
        Me.Check5_11 = New System.Windows.Forms.CheckBox
        Me.Check5_16 = New System.Windows.Forms.CheckBox
        Me.Check5_21 = New System.Windows.Forms.CheckBox
        Me.Check5_26 = New System.Windows.Forms.CheckBox
        Me.Check5_2 = New System.Windows.Forms.CheckBox
        Me.Check5_7 = New System.Windows.Forms.CheckBox
        Me.Check5_12 = New System.Windows.Forms.CheckBox
        Me.Check5_17 = New System.Windows.Forms.CheckBox
        Me.Check5_22 = New System.Windows.Forms.CheckBox
        Me.Check5_27 = New System.Windows.Forms.CheckBox
        Me.Check5_3 = New System.Windows.Forms.CheckBox
        Me.Check5_8 = New System.Windows.Forms.CheckBox
        Me.Check5_13 = New System.Windows.Forms.CheckBox
        Me.Check5_18 = New System.Windows.Forms.CheckBox
        Me.Check5_23 = New System.Windows.Forms.CheckBox
        Me.Check5_28 = New System.Windows.Forms.CheckBox
        Me.Check5_4 = New System.Windows.Forms.CheckBox
        Me.Check5_9 = New System.Windows.Forms.CheckBox
        Me.Check5_14 = New System.Windows.Forms.CheckBox
        Me.Check5_19 = New System.Windows.Forms.CheckBox
        Me.Check5_24 = New System.Windows.Forms.CheckBox
        Me.Check5_29 = New System.Windows.Forms.CheckBox
        Me.Check6 = New System.Windows.Forms.CheckBox
        Me.Check5_34 = New System.Windows.Forms.CheckBox
        Me.Check5_33 = New System.Windows.Forms.CheckBox
        Me.Check5_32 = New System.Windows.Forms.CheckBox
        Me.Check5_31 = New System.Windows.Forms.CheckBox
        Me.Check5_30 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Option3 = New System.Windows.Forms.RadioButton
        Me.Option4 = New System.Windows.Forms.RadioButton
        Me.Option5 = New System.Windows.Forms.RadioButton
        Me.Option10 = New System.Windows.Forms.RadioButton
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Option27 = New System.Windows.Forms.RadioButton
        Me.Option26 = New System.Windows.Forms.RadioButton
        Me.Option25 = New System.Windows.Forms.RadioButton
        Me.Option24 = New System.Windows.Forms.RadioButton
        Me.Check1_15 = New System.Windows.Forms.CheckBox
        Me.Check1_22 = New System.Windows.Forms.CheckBox
        Me.Check1_21 = New System.Windows.Forms.CheckBox
        Me.Check1_20 = New System.Windows.Forms.CheckBox
        Me.Check1_19 = New System.Windows.Forms.CheckBox
        Me.Check1_18 = New System.Windows.Forms.CheckBox
        Me.Check1_17 = New System.Windows.Forms.CheckBox
        Me.Check1_16 = New System.Windows.Forms.CheckBox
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
        Me.Check2n = New System.Windows.Forms.CheckBox
        Me.Check3n = New System.Windows.Forms.CheckBox
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me.Option7 = New System.Windows.Forms.RadioButton
        Me.Option8 = New System.Windows.Forms.RadioButton
        Me.Option9 = New System.Windows.Forms.RadioButton
        Me.Option6 = New System.Windows.Forms.RadioButton
        Me.Option11 = New System.Windows.Forms.RadioButton
        Me.Frame8 = New System.Windows.Forms.GroupBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Check3 = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Frame10 = New System.Windows.Forms.GroupBox
        Me.Check6_1 = New System.Windows.Forms.CheckBox
        Me.Check6_2 = New System.Windows.Forms.CheckBox
        Me.Check6_3 = New System.Windows.Forms.CheckBox
        Me.Check6_4 = New System.Windows.Forms.CheckBox
        Me.Check6_5 = New System.Windows.Forms.CheckBox
        Me.Check6_6 = New System.Windows.Forms.CheckBox
        Me.Check6_7 = New System.Windows.Forms.CheckBox
        Me.Check6_8 = New System.Windows.Forms.CheckBox
        Me.Check6_9 = New System.Windows.Forms.CheckBox
        Me.Check6_10 = New System.Windows.Forms.CheckBox
        Me.Check6_11 = New System.Windows.Forms.CheckBox
        Me.Check6_12 = New System.Windows.Forms.CheckBox
        Me.Check6_13 = New System.Windows.Forms.CheckBox
        Me.Check6_14 = New System.Windows.Forms.CheckBox
        Me.Check7 = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuBalls = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLoadBalls = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowBag = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowBanko = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSelectAllBalls = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFilters = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLoadFilters = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveFilters = New System.Windows.Forms.ToolStripMenuItem
        Me.SeparatorToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEliminateList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGenerateList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDeleteList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLstRepetitions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuResult = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowRes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuApplyBag = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuApplyBanko = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveBalls = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRepetitions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOynananlar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowPlayingList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowScores = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOKLRepetitions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuYasaklar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuYasak2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuYasak6 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTest = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTestShowRndColumn = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTestDoIt = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTestSaveOKL = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTestNewColumn = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPurpose = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMeanings = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFunctionKeys = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTavsiye = New System.Windows.Forms.ToolStripMenuItem
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Frame3.SuspendLayout()
        Me.Frame14.SuspendLayout()
        Me.Frame13.SuspendLayout()
        Me.Frame12.SuspendLayout()
        Me.Frame11.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Command10
        '
        Me.Command10.BackColor = System.Drawing.SystemColors.Control
        Me.Command10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command10.Location = New System.Drawing.Point(336, 16)
        Me.Command10.Name = "Command10"
        Me.Command10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command10.Size = New System.Drawing.Size(57, 22)
        Me.Command10.TabIndex = 12
        Me.Command10.Text = "Yeni"
        Me.ToolTip1.SetToolTip(Me.Command10, "Yeni Giriş")
        Me.Command10.UseVisualStyleBackColor = False
        '
        'Command9
        '
        Me.Command9.BackColor = System.Drawing.SystemColors.Control
        Me.Command9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command9.Location = New System.Drawing.Point(272, 16)
        Me.Command9.Name = "Command9"
        Me.Command9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command9.Size = New System.Drawing.Size(57, 22)
        Me.Command9.TabIndex = 11
        Me.Command9.Text = "Kayıtla"
        Me.ToolTip1.SetToolTip(Me.Command9, "Oynananlara Kayıtla")
        Me.Command9.UseVisualStyleBackColor = False
        '
        'Command8
        '
        Me.Command8.BackColor = System.Drawing.SystemColors.Control
        Me.Command8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command8.Location = New System.Drawing.Point(200, 16)
        Me.Command8.Name = "Command8"
        Me.Command8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command8.Size = New System.Drawing.Size(65, 22)
        Me.Command8.TabIndex = 10
        Me.Command8.Text = "Test Et"
        Me.ToolTip1.SetToolTip(Me.Command8, "Girilen kombinasyonu test et")
        Me.Command8.UseVisualStyleBackColor = False
        '
        'Command5
        '
        Me.Command5.BackColor = System.Drawing.SystemColors.Control
        Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command5.Location = New System.Drawing.Point(460, 438)
        Me.Command5.Name = "Command5"
        Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command5.Size = New System.Drawing.Size(87, 25)
        Me.Command5.TabIndex = 157
        Me.Command5.Text = "Oynananlar"
        Me.ToolTip1.SetToolTip(Me.Command5, "Kupona Oynananlar")
        Me.Command5.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(12, 438)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(120, 25)
        Me.Command1.TabIndex = 153
        Me.Command1.Text = "Kombinatörü Çalıştır"
        Me.ToolTip1.SetToolTip(Me.Command1, "Yeni Kombinasyon Listesi Yap")
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(139, 438)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(120, 25)
        Me.Command2.TabIndex = 154
        Me.Command2.Text = "Kombinasyon Listesi"
        Me.ToolTip1.SetToolTip(Me.Command2, "Kombinasyon Listesini Göster")
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command6
        '
        Me.Command6.BackColor = System.Drawing.SystemColors.Control
        Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command6.Location = New System.Drawing.Point(555, 438)
        Me.Command6.Name = "Command6"
        Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command6.Size = New System.Drawing.Size(87, 25)
        Me.Command6.TabIndex = 158
        Me.Command6.Text = "Sonuçlar"
        Me.ToolTip1.SetToolTip(Me.Command6, "Çıkmış Sonuçlar")
        Me.Command6.UseVisualStyleBackColor = False
        '
        'Command7
        '
        Me.Command7.BackColor = System.Drawing.SystemColors.Control
        Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command7.Location = New System.Drawing.Point(650, 438)
        Me.Command7.Name = "Command7"
        Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command7.Size = New System.Drawing.Size(82, 25)
        Me.Command7.TabIndex = 159
        Me.Command7.Text = "Kapat"
        Me.ToolTip1.SetToolTip(Me.Command7, "Çıkış")
        Me.Command7.UseVisualStyleBackColor = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(266, 438)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(90, 25)
        Me.Command3.TabIndex = 155
        Me.Command3.Text = "Yasak 6'lılar"
        Me.ToolTip1.SetToolTip(Me.Command3, "Yasak Kombinasyonlar")
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.SystemColors.Control
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Location = New System.Drawing.Point(363, 438)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(90, 25)
        Me.Command4.TabIndex = 156
        Me.Command4.Text = "Yasak 2'liler"
        Me.ToolTip1.SetToolTip(Me.Command4, "Yasak İkililer")
        Me.Command4.UseVisualStyleBackColor = False
        '
        'Check2_13
        '
        Me.Check2_13.BackColor = System.Drawing.SystemColors.Control
        Me.Check2_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Check2_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_13.Location = New System.Drawing.Point(8, 208)
        Me.Check2_13.Name = "Check2_13"
        Me.Check2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_13.Size = New System.Drawing.Size(149, 16)
        Me.Check2_13.TabIndex = 59
        Me.Check2_13.Text = "Son rakamlar 5'in altı üstü"
        Me.ToolTip1.SetToolTip(Me.Check2_13, "Son rakamlardan 5'in altı ve üstü en az 1 sayı")
        Me.Check2_13.UseVisualStyleBackColor = False
        '
        'Check2_12
        '
        Me.Check2_12.BackColor = System.Drawing.SystemColors.Control
        Me.Check2_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Check2_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_12.Location = New System.Drawing.Point(8, 192)
        Me.Check2_12.Name = "Check2_12"
        Me.Check2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_12.Size = New System.Drawing.Size(149, 16)
        Me.Check2_12.TabIndex = 58
        Me.Check2_12.Text = "Sonuçlarla enaz 3 benzer"
        Me.ToolTip1.SetToolTip(Me.Check2_12, "Herhangi bir sonuçla en az 3 benzer zorunlu")
        Me.Check2_12.UseVisualStyleBackColor = False
        '
        'Check2_11
        '
        Me.Check2_11.BackColor = System.Drawing.SystemColors.Control
        Me.Check2_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Check2_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_11.Location = New System.Drawing.Point(8, 176)
        Me.Check2_11.Name = "Check2_11"
        Me.Check2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_11.Size = New System.Drawing.Size(149, 16)
        Me.Check2_11.TabIndex = 57
        Me.Check2_11.Text = "İkili farklar ençok 2 aynı"
        Me.ToolTip1.SetToolTip(Me.Check2_11, "Sayıların ikili farkı en çok 2 aynı")
        Me.Check2_11.UseVisualStyleBackColor = False
        '
        'Check2_10
        '
        Me.Check2_10.BackColor = System.Drawing.SystemColors.Control
        Me.Check2_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Check2_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_10.Location = New System.Drawing.Point(8, 160)
        Me.Check2_10.Name = "Check2_10"
        Me.Check2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_10.Size = New System.Drawing.Size(149, 16)
        Me.Check2_10.TabIndex = 56
        Me.Check2_10.Text = "Onluk gurup dağılımı farklı"
        Me.ToolTip1.SetToolTip(Me.Check2_10, "Onluk gurup dağılımı hiç bir sonuçla aynı olamaz")
        Me.Check2_10.UseVisualStyleBackColor = False
        '
        'Check2_8
        '
        Me.Check2_8.BackColor = System.Drawing.SystemColors.Control
        Me.Check2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Check2_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_8.Location = New System.Drawing.Point(8, 128)
        Me.Check2_8.Name = "Check2_8"
        Me.Check2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_8.Size = New System.Drawing.Size(149, 16)
        Me.Check2_8.TabIndex = 54
        Me.Check2_8.Text = "Sayı toplamı aynı olamaz"
        Me.ToolTip1.SetToolTip(Me.Check2_8, "Sayı toplamı herhangi bir sonuçla aynı olamaz")
        Me.Check2_8.UseVisualStyleBackColor = False
        '
        'Check2_9
        '
        Me.Check2_9.BackColor = System.Drawing.SystemColors.Control
        Me.Check2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Check2_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_9.Location = New System.Drawing.Point(8, 144)
        Me.Check2_9.Name = "Check2_9"
        Me.Check2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_9.Size = New System.Drawing.Size(149, 16)
        Me.Check2_9.TabIndex = 55
        Me.Check2_9.Text = "Asal sayı zorunluluğu"
        Me.ToolTip1.SetToolTip(Me.Check2_9, "En az bir asal sayı zorunlu")
        Me.Check2_9.UseVisualStyleBackColor = False
        '
        'Check2_7
        '
        Me.Check2_7.BackColor = System.Drawing.SystemColors.Control
        Me.Check2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Check2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_7.Location = New System.Drawing.Point(8, 112)
        Me.Check2_7.Name = "Check2_7"
        Me.Check2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_7.Size = New System.Drawing.Size(149, 16)
        Me.Check2_7.TabIndex = 53
        Me.Check2_7.Text = "Aynı sayı aralıkları yasak"
        Me.ToolTip1.SetToolTip(Me.Check2_7, "Son sonuç ile aynı sayı aralıkları olamaz")
        Me.Check2_7.UseVisualStyleBackColor = False
        '
        'Check2_6
        '
        Me.Check2_6.BackColor = System.Drawing.SystemColors.Control
        Me.Check2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Check2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_6.Location = New System.Drawing.Point(8, 96)
        Me.Check2_6.Name = "Check2_6"
        Me.Check2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_6.Size = New System.Drawing.Size(149, 16)
        Me.Check2_6.TabIndex = 52
        Me.Check2_6.Text = "Son hafta sayı farkı yasak"
        Me.ToolTip1.SetToolTip(Me.Check2_6, "Son sonuç ile aynı sayı farkı olamaz")
        Me.Check2_6.UseVisualStyleBackColor = False
        '
        'Check2_5
        '
        Me.Check2_5.BackColor = System.Drawing.SystemColors.Control
        Me.Check2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Check2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_5.Location = New System.Drawing.Point(8, 80)
        Me.Check2_5.Name = "Check2_5"
        Me.Check2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_5.Size = New System.Drawing.Size(149, 16)
        Me.Check2_5.TabIndex = 51
        Me.Check2_5.Text = "Son hafta ençok 2 benzer"
        Me.ToolTip1.SetToolTip(Me.Check2_5, "Son sonuç ile en çok 2 benzer")
        Me.Check2_5.UseVisualStyleBackColor = False
        '
        'Check2_4
        '
        Me.Check2_4.BackColor = System.Drawing.SystemColors.Control
        Me.Check2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Check2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_4.Location = New System.Drawing.Point(8, 64)
        Me.Check2_4.Name = "Check2_4"
        Me.Check2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_4.Size = New System.Drawing.Size(149, 16)
        Me.Check2_4.TabIndex = 50
        Me.Check2_4.Text = "Son 2 hafta ile benzer"
        Me.ToolTip1.SetToolTip(Me.Check2_4, "Son 2 sonuç ile benzer")
        Me.Check2_4.UseVisualStyleBackColor = False
        '
        'Check2_3
        '
        Me.Check2_3.BackColor = System.Drawing.SystemColors.Control
        Me.Check2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Check2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_3.Location = New System.Drawing.Point(8, 48)
        Me.Check2_3.Name = "Check2_3"
        Me.Check2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_3.Size = New System.Drawing.Size(149, 16)
        Me.Check2_3.TabIndex = 49
        Me.Check2_3.Text = "Onluk gurup enaz 3 olsun "
        Me.ToolTip1.SetToolTip(Me.Check2_3, "En az 3 onluk gurup")
        Me.Check2_3.UseVisualStyleBackColor = False
        '
        'Check2_2
        '
        Me.Check2_2.BackColor = System.Drawing.SystemColors.Control
        Me.Check2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Check2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_2.Location = New System.Drawing.Point(8, 32)
        Me.Check2_2.Name = "Check2_2"
        Me.Check2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_2.Size = New System.Drawing.Size(149, 16)
        Me.Check2_2.TabIndex = 48
        Me.Check2_2.Text = "Son rakam ençok 3 aynı"
        Me.ToolTip1.SetToolTip(Me.Check2_2, "Son rakamlar en çok 3 aynı ")
        Me.Check2_2.UseVisualStyleBackColor = False
        '
        'Check2_1
        '
        Me.Check2_1.BackColor = System.Drawing.SystemColors.Control
        Me.Check2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Check2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_1.Location = New System.Drawing.Point(8, 16)
        Me.Check2_1.Name = "Check2_1"
        Me.Check2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_1.Size = New System.Drawing.Size(149, 16)
        Me.Check2_1.TabIndex = 47
        Me.Check2_1.Text = "25'le sınırlı 6'lılar yasak"
        Me.ToolTip1.SetToolTip(Me.Check2_1, "25'ten büyük ve 25'ten küçük en az bir sayı")
        Me.Check2_1.UseVisualStyleBackColor = False
        '
        'Option13
        '
        Me.Option13.BackColor = System.Drawing.SystemColors.Control
        Me.Option13.Checked = True
        Me.Option13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option13.Location = New System.Drawing.Point(184, 120)
        Me.Option13.Name = "Option13"
        Me.Option13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option13.Size = New System.Drawing.Size(27, 17)
        Me.Option13.TabIndex = 128
        Me.Option13.TabStop = True
        Me.Option13.Text = "H"
        Me.ToolTip1.SetToolTip(Me.Option13, "Hayır")
        Me.Option13.UseVisualStyleBackColor = False
        '
        'Option12
        '
        Me.Option12.BackColor = System.Drawing.SystemColors.Control
        Me.Option12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option12.Location = New System.Drawing.Point(152, 120)
        Me.Option12.Name = "Option12"
        Me.Option12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option12.Size = New System.Drawing.Size(27, 17)
        Me.Option12.TabIndex = 127
        Me.Option12.TabStop = True
        Me.Option12.Text = "E"
        Me.ToolTip1.SetToolTip(Me.Option12, "Evet")
        Me.Option12.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(86, 120)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(62, 17)
        Me.Label20.TabIndex = 126
        Me.Label20.Text = "Üst Sınır :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label20, "Üst sınırı zorunlu kullan")
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Command10)
        Me.Frame3.Controls.Add(Me.Command9)
        Me.Frame3.Controls.Add(Me.Command8)
        Me.Frame3.Controls.Add(Me.Text3_5)
        Me.Frame3.Controls.Add(Me.Text3_4)
        Me.Frame3.Controls.Add(Me.Text3_3)
        Me.Frame3.Controls.Add(Me.Text3_2)
        Me.Frame3.Controls.Add(Me.Text3_1)
        Me.Frame3.Controls.Add(Me.Text3_0)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(332, 364)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(401, 49)
        Me.Frame3.TabIndex = 9
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Kombinasyon"
        '
        'Text3_5
        '
        Me.Text3_5.AcceptsReturn = True
        Me.Text3_5.BackColor = System.Drawing.SystemColors.Window
        Me.Text3_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text3_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3_5.Location = New System.Drawing.Point(168, 16)
        Me.Text3_5.MaxLength = 2
        Me.Text3_5.Name = "Text3_5"
        Me.Text3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3_5.Size = New System.Drawing.Size(25, 22)
        Me.Text3_5.TabIndex = 18
        Me.Text3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text3_4
        '
        Me.Text3_4.AcceptsReturn = True
        Me.Text3_4.BackColor = System.Drawing.SystemColors.Window
        Me.Text3_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text3_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3_4.Location = New System.Drawing.Point(136, 16)
        Me.Text3_4.MaxLength = 2
        Me.Text3_4.Name = "Text3_4"
        Me.Text3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3_4.Size = New System.Drawing.Size(25, 22)
        Me.Text3_4.TabIndex = 17
        Me.Text3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text3_3
        '
        Me.Text3_3.AcceptsReturn = True
        Me.Text3_3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text3_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3_3.Location = New System.Drawing.Point(104, 16)
        Me.Text3_3.MaxLength = 2
        Me.Text3_3.Name = "Text3_3"
        Me.Text3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3_3.Size = New System.Drawing.Size(25, 22)
        Me.Text3_3.TabIndex = 16
        Me.Text3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text3_2
        '
        Me.Text3_2.AcceptsReturn = True
        Me.Text3_2.BackColor = System.Drawing.SystemColors.Window
        Me.Text3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text3_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3_2.Location = New System.Drawing.Point(72, 16)
        Me.Text3_2.MaxLength = 2
        Me.Text3_2.Name = "Text3_2"
        Me.Text3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3_2.Size = New System.Drawing.Size(25, 22)
        Me.Text3_2.TabIndex = 15
        Me.Text3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text3_1
        '
        Me.Text3_1.AcceptsReturn = True
        Me.Text3_1.BackColor = System.Drawing.SystemColors.Window
        Me.Text3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3_1.Location = New System.Drawing.Point(40, 16)
        Me.Text3_1.MaxLength = 2
        Me.Text3_1.Name = "Text3_1"
        Me.Text3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3_1.Size = New System.Drawing.Size(25, 22)
        Me.Text3_1.TabIndex = 14
        Me.Text3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text3_0
        '
        Me.Text3_0.AcceptsReturn = True
        Me.Text3_0.BackColor = System.Drawing.SystemColors.Window
        Me.Text3_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text3_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3_0.Location = New System.Drawing.Point(8, 16)
        Me.Text3_0.MaxLength = 2
        Me.Text3_0.Name = "Text3_0"
        Me.Text3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3_0.Size = New System.Drawing.Size(25, 22)
        Me.Text3_0.TabIndex = 13
        Me.Text3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frame14
        '
        Me.Frame14.BackColor = System.Drawing.SystemColors.Control
        Me.Frame14.Controls.Add(Me.Check2_13)
        Me.Frame14.Controls.Add(Me.Check2_12)
        Me.Frame14.Controls.Add(Me.Check2_11)
        Me.Frame14.Controls.Add(Me.Check2_10)
        Me.Frame14.Controls.Add(Me.Check2_8)
        Me.Frame14.Controls.Add(Me.Check2_9)
        Me.Frame14.Controls.Add(Me.Check2_7)
        Me.Frame14.Controls.Add(Me.Check2_6)
        Me.Frame14.Controls.Add(Me.Check2_5)
        Me.Frame14.Controls.Add(Me.Check2_4)
        Me.Frame14.Controls.Add(Me.Check2_3)
        Me.Frame14.Controls.Add(Me.Check2_2)
        Me.Frame14.Controls.Add(Me.Check2_1)
        Me.Frame14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame14.Location = New System.Drawing.Point(164, 148)
        Me.Frame14.Name = "Frame14"
        Me.Frame14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame14.Size = New System.Drawing.Size(161, 230)
        Me.Frame14.TabIndex = 45
        Me.Frame14.TabStop = False
        Me.Frame14.Text = "Diğer Filtreler"
        '
        'Frame13
        '
        Me.Frame13.BackColor = System.Drawing.SystemColors.Control
        Me.Frame13.Controls.Add(Me.Check4)
        Me.Frame13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame13.Location = New System.Drawing.Point(12, 372)
        Me.Frame13.Name = "Frame13"
        Me.Frame13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame13.Size = New System.Drawing.Size(145, 41)
        Me.Frame13.TabIndex = 19
        Me.Frame13.TabStop = False
        Me.Frame13.Text = "Yasak İkililer"
        '
        'Check4
        '
        Me.Check4.BackColor = System.Drawing.SystemColors.Control
        Me.Check4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4.Location = New System.Drawing.Point(6, 16)
        Me.Check4.Name = "Check4"
        Me.Check4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4.Size = New System.Drawing.Size(129, 19)
        Me.Check4.TabIndex = 20
        Me.Check4.Text = "Yasak İkilileri Uygula"
        Me.Check4.UseVisualStyleBackColor = False
        '
        'Frame12
        '
        Me.Frame12.BackColor = System.Drawing.SystemColors.Control
        Me.Frame12.Controls.Add(Me.Option20)
        Me.Frame12.Controls.Add(Me.Option21)
        Me.Frame12.Controls.Add(Me.Option22)
        Me.Frame12.Controls.Add(Me.Option19)
        Me.Frame12.Controls.Add(Me.Option23)
        Me.Frame12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame12.Location = New System.Drawing.Point(12, 260)
        Me.Frame12.Name = "Frame12"
        Me.Frame12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame12.Size = New System.Drawing.Size(145, 105)
        Me.Frame12.TabIndex = 33
        Me.Frame12.TabStop = False
        Me.Frame12.Text = "Sonuçlar"
        '
        'Option20
        '
        Me.Option20.BackColor = System.Drawing.SystemColors.Control
        Me.Option20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option20.Location = New System.Drawing.Point(8, 32)
        Me.Option20.Name = "Option20"
        Me.Option20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option20.Size = New System.Drawing.Size(129, 17)
        Me.Option20.TabIndex = 35
        Me.Option20.TabStop = True
        Me.Option20.Text = "4 benzer top yasak"
        Me.Option20.UseVisualStyleBackColor = False
        '
        'Option21
        '
        Me.Option21.BackColor = System.Drawing.SystemColors.Control
        Me.Option21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option21.Location = New System.Drawing.Point(8, 48)
        Me.Option21.Name = "Option21"
        Me.Option21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option21.Size = New System.Drawing.Size(129, 17)
        Me.Option21.TabIndex = 36
        Me.Option21.TabStop = True
        Me.Option21.Text = "5 benzer top yasak"
        Me.Option21.UseVisualStyleBackColor = False
        '
        'Option22
        '
        Me.Option22.BackColor = System.Drawing.SystemColors.Control
        Me.Option22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option22.Location = New System.Drawing.Point(8, 64)
        Me.Option22.Name = "Option22"
        Me.Option22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option22.Size = New System.Drawing.Size(129, 17)
        Me.Option22.TabIndex = 37
        Me.Option22.TabStop = True
        Me.Option22.Text = "6 benzer top yasak"
        Me.Option22.UseVisualStyleBackColor = False
        '
        'Option19
        '
        Me.Option19.BackColor = System.Drawing.SystemColors.Control
        Me.Option19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option19.Location = New System.Drawing.Point(8, 16)
        Me.Option19.Name = "Option19"
        Me.Option19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option19.Size = New System.Drawing.Size(129, 17)
        Me.Option19.TabIndex = 34
        Me.Option19.TabStop = True
        Me.Option19.Text = "3 benzer top yasak"
        Me.Option19.UseVisualStyleBackColor = False
        '
        'Option23
        '
        Me.Option23.BackColor = System.Drawing.SystemColors.Control
        Me.Option23.Checked = True
        Me.Option23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option23.Location = New System.Drawing.Point(8, 80)
        Me.Option23.Name = "Option23"
        Me.Option23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option23.Size = New System.Drawing.Size(129, 17)
        Me.Option23.TabIndex = 38
        Me.Option23.TabStop = True
        Me.Option23.Text = "Uygulama"
        Me.Option23.UseVisualStyleBackColor = False
        '
        'Frame11
        '
        Me.Frame11.BackColor = System.Drawing.SystemColors.Control
        Me.Frame11.Controls.Add(Me.Option18)
        Me.Frame11.Controls.Add(Me.Option14)
        Me.Frame11.Controls.Add(Me.Option17)
        Me.Frame11.Controls.Add(Me.Option16)
        Me.Frame11.Controls.Add(Me.Option15)
        Me.Frame11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame11.Location = New System.Drawing.Point(12, 148)
        Me.Frame11.Name = "Frame11"
        Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame11.Size = New System.Drawing.Size(145, 105)
        Me.Frame11.TabIndex = 27
        Me.Frame11.TabStop = False
        Me.Frame11.Text = "Oynananlar"
        '
        'Option18
        '
        Me.Option18.BackColor = System.Drawing.SystemColors.Control
        Me.Option18.Checked = True
        Me.Option18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option18.Location = New System.Drawing.Point(8, 80)
        Me.Option18.Name = "Option18"
        Me.Option18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option18.Size = New System.Drawing.Size(129, 17)
        Me.Option18.TabIndex = 32
        Me.Option18.TabStop = True
        Me.Option18.Text = "Uygulama"
        Me.Option18.UseVisualStyleBackColor = False
        '
        'Option14
        '
        Me.Option14.BackColor = System.Drawing.SystemColors.Control
        Me.Option14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option14.Location = New System.Drawing.Point(8, 16)
        Me.Option14.Name = "Option14"
        Me.Option14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option14.Size = New System.Drawing.Size(129, 17)
        Me.Option14.TabIndex = 28
        Me.Option14.TabStop = True
        Me.Option14.Text = "3 benzer top yasak"
        Me.Option14.UseVisualStyleBackColor = False
        '
        'Option17
        '
        Me.Option17.BackColor = System.Drawing.SystemColors.Control
        Me.Option17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option17.Location = New System.Drawing.Point(8, 64)
        Me.Option17.Name = "Option17"
        Me.Option17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option17.Size = New System.Drawing.Size(129, 17)
        Me.Option17.TabIndex = 31
        Me.Option17.TabStop = True
        Me.Option17.Text = "6 benzer top yasak"
        Me.Option17.UseVisualStyleBackColor = False
        '
        'Option16
        '
        Me.Option16.BackColor = System.Drawing.SystemColors.Control
        Me.Option16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16.Location = New System.Drawing.Point(8, 48)
        Me.Option16.Name = "Option16"
        Me.Option16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16.Size = New System.Drawing.Size(129, 17)
        Me.Option16.TabIndex = 30
        Me.Option16.TabStop = True
        Me.Option16.Text = "5 benzer top yasak"
        Me.Option16.UseVisualStyleBackColor = False
        '
        'Option15
        '
        Me.Option15.BackColor = System.Drawing.SystemColors.Control
        Me.Option15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option15.Location = New System.Drawing.Point(8, 32)
        Me.Option15.Name = "Option15"
        Me.Option15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option15.Size = New System.Drawing.Size(129, 17)
        Me.Option15.TabIndex = 29
        Me.Option15.TabStop = True
        Me.Option15.Text = "4 benzer top yasak"
        Me.Option15.UseVisualStyleBackColor = False
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(Me.Option13)
        Me.Frame9.Controls.Add(Me.Option12)
        Me.Frame9.Controls.Add(Me.Check5_0)
        Me.Frame9.Controls.Add(Me.Check5_5)
        Me.Frame9.Controls.Add(Me.Check5_10)
        Me.Frame9.Controls.Add(Me.Check5_15)
        Me.Frame9.Controls.Add(Me.Check5_20)
        Me.Frame9.Controls.Add(Me.Check5_25)
        Me.Frame9.Controls.Add(Me.Check5_1)
        Me.Frame9.Controls.Add(Me.Check5_6)
        Me.Frame9.Controls.Add(Me.Check5_11)
        Me.Frame9.Controls.Add(Me.Check5_16)
        Me.Frame9.Controls.Add(Me.Check5_21)
        Me.Frame9.Controls.Add(Me.Check5_26)
        Me.Frame9.Controls.Add(Me.Check5_2)
        Me.Frame9.Controls.Add(Me.Check5_7)
        Me.Frame9.Controls.Add(Me.Check5_12)
        Me.Frame9.Controls.Add(Me.Check5_17)
        Me.Frame9.Controls.Add(Me.Check5_22)
        Me.Frame9.Controls.Add(Me.Check5_27)
        Me.Frame9.Controls.Add(Me.Check5_3)
        Me.Frame9.Controls.Add(Me.Check5_8)
        Me.Frame9.Controls.Add(Me.Check5_13)
        Me.Frame9.Controls.Add(Me.Check5_18)
        Me.Frame9.Controls.Add(Me.Check5_23)
        Me.Frame9.Controls.Add(Me.Check5_28)
        Me.Frame9.Controls.Add(Me.Check5_4)
        Me.Frame9.Controls.Add(Me.Check5_9)
        Me.Frame9.Controls.Add(Me.Check5_14)
        Me.Frame9.Controls.Add(Me.Check5_19)
        Me.Frame9.Controls.Add(Me.Check5_24)
        Me.Frame9.Controls.Add(Me.Check5_29)
        Me.Frame9.Controls.Add(Me.Check6)
        Me.Frame9.Controls.Add(Me.Check5_34)
        Me.Frame9.Controls.Add(Me.Check5_33)
        Me.Frame9.Controls.Add(Me.Check5_32)
        Me.Frame9.Controls.Add(Me.Check5_31)
        Me.Frame9.Controls.Add(Me.Check5_30)
        Me.Frame9.Controls.Add(Me.Label20)
        Me.Frame9.Controls.Add(Me.Label2)
        Me.Frame9.Controls.Add(Me.Label3)
        Me.Frame9.Controls.Add(Me.Label4)
        Me.Frame9.Controls.Add(Me.Label5)
        Me.Frame9.Controls.Add(Me.Label6)
        Me.Frame9.Controls.Add(Me.Label7)
        Me.Frame9.Controls.Add(Me.Label14)
        Me.Frame9.Controls.Add(Me.Label15)
        Me.Frame9.Controls.Add(Me.Label16)
        Me.Frame9.Controls.Add(Me.Label17)
        Me.Frame9.Controls.Add(Me.Label18)
        Me.Frame9.Controls.Add(Me.Label19)
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Location = New System.Drawing.Point(508, 36)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(225, 145)
        Me.Frame9.TabIndex = 90
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Ondalık Gurup Filtreleri"
        '
        'Check5_0
        '
        Me.Check5_0.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_0.Checked = True
        Me.Check5_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_0.Location = New System.Drawing.Point(48, 32)
        Me.Check5_0.Name = "Check5_0"
        Me.Check5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_0.Size = New System.Drawing.Size(19, 17)
        Me.Check5_0.TabIndex = 91
        Me.Check5_0.Text = "x"
        Me.Check5_0.UseVisualStyleBackColor = False
        '
        'Check5_5
        '
        Me.Check5_5.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_5.Checked = True
        Me.Check5_5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_5.Location = New System.Drawing.Point(72, 32)
        Me.Check5_5.Name = "Check5_5"
        Me.Check5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_5.Size = New System.Drawing.Size(19, 17)
        Me.Check5_5.TabIndex = 92
        Me.Check5_5.Text = "x"
        Me.Check5_5.UseVisualStyleBackColor = False
        '
        'Check5_10
        '
        Me.Check5_10.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_10.Checked = True
        Me.Check5_10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_10.Location = New System.Drawing.Point(96, 32)
        Me.Check5_10.Name = "Check5_10"
        Me.Check5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_10.Size = New System.Drawing.Size(19, 17)
        Me.Check5_10.TabIndex = 93
        Me.Check5_10.Text = "x"
        Me.Check5_10.UseVisualStyleBackColor = False
        '
        'Check5_15
        '
        Me.Check5_15.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_15.Checked = True
        Me.Check5_15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_15.Location = New System.Drawing.Point(120, 32)
        Me.Check5_15.Name = "Check5_15"
        Me.Check5_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_15.Size = New System.Drawing.Size(19, 17)
        Me.Check5_15.TabIndex = 94
        Me.Check5_15.Text = "x"
        Me.Check5_15.UseVisualStyleBackColor = False
        '
        'Check5_20
        '
        Me.Check5_20.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_20.Checked = True
        Me.Check5_20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_20.Location = New System.Drawing.Point(144, 32)
        Me.Check5_20.Name = "Check5_20"
        Me.Check5_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_20.Size = New System.Drawing.Size(19, 17)
        Me.Check5_20.TabIndex = 95
        Me.Check5_20.Text = "x"
        Me.Check5_20.UseVisualStyleBackColor = False
        '
        'Check5_25
        '
        Me.Check5_25.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_25.Location = New System.Drawing.Point(168, 32)
        Me.Check5_25.Name = "Check5_25"
        Me.Check5_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_25.Size = New System.Drawing.Size(19, 17)
        Me.Check5_25.TabIndex = 96
        Me.Check5_25.Text = "x"
        Me.Check5_25.UseVisualStyleBackColor = False
        '
        'Check5_1
        '
        Me.Check5_1.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_1.Checked = True
        Me.Check5_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_1.Location = New System.Drawing.Point(48, 48)
        Me.Check5_1.Name = "Check5_1"
        Me.Check5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_1.Size = New System.Drawing.Size(19, 17)
        Me.Check5_1.TabIndex = 98
        Me.Check5_1.Text = "x"
        Me.Check5_1.UseVisualStyleBackColor = False
        '
        'Check5_6
        '
        Me.Check5_6.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_6.Checked = True
        Me.Check5_6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_6.Location = New System.Drawing.Point(72, 48)
        Me.Check5_6.Name = "Check5_6"
        Me.Check5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_6.Size = New System.Drawing.Size(19, 17)
        Me.Check5_6.TabIndex = 99
        Me.Check5_6.Text = "x"
        Me.Check5_6.UseVisualStyleBackColor = False
        '
        'Check5_11
        '
        Me.Check5_11.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_11.Checked = True
        Me.Check5_11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_11.Location = New System.Drawing.Point(96, 48)
        Me.Check5_11.Name = "Check5_11"
        Me.Check5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_11.Size = New System.Drawing.Size(19, 17)
        Me.Check5_11.TabIndex = 100
        Me.Check5_11.Text = "x"
        Me.Check5_11.UseVisualStyleBackColor = False
        '
        'Check5_16
        '
        Me.Check5_16.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_16.Checked = True
        Me.Check5_16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_16.Location = New System.Drawing.Point(120, 48)
        Me.Check5_16.Name = "Check5_16"
        Me.Check5_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_16.Size = New System.Drawing.Size(19, 17)
        Me.Check5_16.TabIndex = 101
        Me.Check5_16.Text = "x"
        Me.Check5_16.UseVisualStyleBackColor = False
        '
        'Check5_21
        '
        Me.Check5_21.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_21.Checked = True
        Me.Check5_21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_21.Location = New System.Drawing.Point(144, 48)
        Me.Check5_21.Name = "Check5_21"
        Me.Check5_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_21.Size = New System.Drawing.Size(19, 17)
        Me.Check5_21.TabIndex = 102
        Me.Check5_21.Text = "x"
        Me.Check5_21.UseVisualStyleBackColor = False
        '
        'Check5_26
        '
        Me.Check5_26.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_26.Location = New System.Drawing.Point(168, 48)
        Me.Check5_26.Name = "Check5_26"
        Me.Check5_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_26.Size = New System.Drawing.Size(19, 17)
        Me.Check5_26.TabIndex = 103
        Me.Check5_26.Text = "x"
        Me.Check5_26.UseVisualStyleBackColor = False
        '
        'Check5_2
        '
        Me.Check5_2.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_2.Checked = True
        Me.Check5_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_2.Location = New System.Drawing.Point(48, 64)
        Me.Check5_2.Name = "Check5_2"
        Me.Check5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_2.Size = New System.Drawing.Size(19, 17)
        Me.Check5_2.TabIndex = 105
        Me.Check5_2.Text = "x"
        Me.Check5_2.UseVisualStyleBackColor = False
        '
        'Check5_7
        '
        Me.Check5_7.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_7.Checked = True
        Me.Check5_7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_7.Location = New System.Drawing.Point(72, 64)
        Me.Check5_7.Name = "Check5_7"
        Me.Check5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_7.Size = New System.Drawing.Size(19, 17)
        Me.Check5_7.TabIndex = 106
        Me.Check5_7.Text = "x"
        Me.Check5_7.UseVisualStyleBackColor = False
        '
        'Check5_12
        '
        Me.Check5_12.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_12.Checked = True
        Me.Check5_12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_12.Location = New System.Drawing.Point(96, 64)
        Me.Check5_12.Name = "Check5_12"
        Me.Check5_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_12.Size = New System.Drawing.Size(19, 17)
        Me.Check5_12.TabIndex = 107
        Me.Check5_12.Text = "x"
        Me.Check5_12.UseVisualStyleBackColor = False
        '
        'Check5_17
        '
        Me.Check5_17.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_17.Checked = True
        Me.Check5_17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_17.Location = New System.Drawing.Point(120, 64)
        Me.Check5_17.Name = "Check5_17"
        Me.Check5_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_17.Size = New System.Drawing.Size(19, 17)
        Me.Check5_17.TabIndex = 108
        Me.Check5_17.Text = "x"
        Me.Check5_17.UseVisualStyleBackColor = False
        '
        'Check5_22
        '
        Me.Check5_22.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_22.Checked = True
        Me.Check5_22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_22.Location = New System.Drawing.Point(144, 64)
        Me.Check5_22.Name = "Check5_22"
        Me.Check5_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_22.Size = New System.Drawing.Size(19, 17)
        Me.Check5_22.TabIndex = 109
        Me.Check5_22.Text = "x"
        Me.Check5_22.UseVisualStyleBackColor = False
        '
        'Check5_27
        '
        Me.Check5_27.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_27.Location = New System.Drawing.Point(168, 64)
        Me.Check5_27.Name = "Check5_27"
        Me.Check5_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_27.Size = New System.Drawing.Size(19, 17)
        Me.Check5_27.TabIndex = 110
        Me.Check5_27.Text = "x"
        Me.Check5_27.UseVisualStyleBackColor = False
        '
        'Check5_3
        '
        Me.Check5_3.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_3.Checked = True
        Me.Check5_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_3.Location = New System.Drawing.Point(48, 80)
        Me.Check5_3.Name = "Check5_3"
        Me.Check5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_3.Size = New System.Drawing.Size(19, 17)
        Me.Check5_3.TabIndex = 112
        Me.Check5_3.Text = "x"
        Me.Check5_3.UseVisualStyleBackColor = False
        '
        'Check5_8
        '
        Me.Check5_8.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_8.Checked = True
        Me.Check5_8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_8.Location = New System.Drawing.Point(72, 80)
        Me.Check5_8.Name = "Check5_8"
        Me.Check5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_8.Size = New System.Drawing.Size(19, 17)
        Me.Check5_8.TabIndex = 113
        Me.Check5_8.Text = "x"
        Me.Check5_8.UseVisualStyleBackColor = False
        '
        'Check5_13
        '
        Me.Check5_13.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_13.Checked = True
        Me.Check5_13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_13.Location = New System.Drawing.Point(96, 80)
        Me.Check5_13.Name = "Check5_13"
        Me.Check5_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_13.Size = New System.Drawing.Size(19, 17)
        Me.Check5_13.TabIndex = 114
        Me.Check5_13.Text = "x"
        Me.Check5_13.UseVisualStyleBackColor = False
        '
        'Check5_18
        '
        Me.Check5_18.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_18.Checked = True
        Me.Check5_18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_18.Location = New System.Drawing.Point(120, 80)
        Me.Check5_18.Name = "Check5_18"
        Me.Check5_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_18.Size = New System.Drawing.Size(19, 17)
        Me.Check5_18.TabIndex = 115
        Me.Check5_18.Text = "x"
        Me.Check5_18.UseVisualStyleBackColor = False
        '
        'Check5_23
        '
        Me.Check5_23.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_23.Checked = True
        Me.Check5_23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_23.Location = New System.Drawing.Point(144, 80)
        Me.Check5_23.Name = "Check5_23"
        Me.Check5_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_23.Size = New System.Drawing.Size(19, 17)
        Me.Check5_23.TabIndex = 116
        Me.Check5_23.Text = "x"
        Me.Check5_23.UseVisualStyleBackColor = False
        '
        'Check5_28
        '
        Me.Check5_28.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_28.Location = New System.Drawing.Point(168, 80)
        Me.Check5_28.Name = "Check5_28"
        Me.Check5_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_28.Size = New System.Drawing.Size(19, 17)
        Me.Check5_28.TabIndex = 117
        Me.Check5_28.Text = "x"
        Me.Check5_28.UseVisualStyleBackColor = False
        '
        'Check5_4
        '
        Me.Check5_4.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_4.Checked = True
        Me.Check5_4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_4.Location = New System.Drawing.Point(48, 96)
        Me.Check5_4.Name = "Check5_4"
        Me.Check5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_4.Size = New System.Drawing.Size(19, 17)
        Me.Check5_4.TabIndex = 119
        Me.Check5_4.Text = "x"
        Me.Check5_4.UseVisualStyleBackColor = False
        '
        'Check5_9
        '
        Me.Check5_9.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_9.Checked = True
        Me.Check5_9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_9.Location = New System.Drawing.Point(72, 96)
        Me.Check5_9.Name = "Check5_9"
        Me.Check5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_9.Size = New System.Drawing.Size(19, 17)
        Me.Check5_9.TabIndex = 120
        Me.Check5_9.Text = "x"
        Me.Check5_9.UseVisualStyleBackColor = False
        '
        'Check5_14
        '
        Me.Check5_14.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_14.Checked = True
        Me.Check5_14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_14.Location = New System.Drawing.Point(96, 96)
        Me.Check5_14.Name = "Check5_14"
        Me.Check5_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_14.Size = New System.Drawing.Size(19, 17)
        Me.Check5_14.TabIndex = 121
        Me.Check5_14.Text = "x"
        Me.Check5_14.UseVisualStyleBackColor = False
        '
        'Check5_19
        '
        Me.Check5_19.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_19.Checked = True
        Me.Check5_19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_19.Location = New System.Drawing.Point(120, 96)
        Me.Check5_19.Name = "Check5_19"
        Me.Check5_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_19.Size = New System.Drawing.Size(19, 17)
        Me.Check5_19.TabIndex = 122
        Me.Check5_19.Text = "x"
        Me.Check5_19.UseVisualStyleBackColor = False
        '
        'Check5_24
        '
        Me.Check5_24.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_24.Checked = True
        Me.Check5_24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check5_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_24.Location = New System.Drawing.Point(144, 96)
        Me.Check5_24.Name = "Check5_24"
        Me.Check5_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_24.Size = New System.Drawing.Size(19, 17)
        Me.Check5_24.TabIndex = 123
        Me.Check5_24.Text = "x"
        Me.Check5_24.UseVisualStyleBackColor = False
        '
        'Check5_29
        '
        Me.Check5_29.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_29.Location = New System.Drawing.Point(168, 96)
        Me.Check5_29.Name = "Check5_29"
        Me.Check5_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_29.Size = New System.Drawing.Size(19, 17)
        Me.Check5_29.TabIndex = 124
        Me.Check5_29.Text = "x"
        Me.Check5_29.UseVisualStyleBackColor = False
        '
        'Check6
        '
        Me.Check6.BackColor = System.Drawing.SystemColors.Control
        Me.Check6.Checked = True
        Me.Check6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6.Location = New System.Drawing.Point(8, 120)
        Me.Check6.Name = "Check6"
        Me.Check6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6.Size = New System.Drawing.Size(76, 17)
        Me.Check6.TabIndex = 129
        Me.Check6.Text = "Uygulama"
        Me.Check6.UseVisualStyleBackColor = False
        '
        'Check5_34
        '
        Me.Check5_34.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_34.Location = New System.Drawing.Point(192, 96)
        Me.Check5_34.Name = "Check5_34"
        Me.Check5_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_34.Size = New System.Drawing.Size(19, 17)
        Me.Check5_34.TabIndex = 125
        Me.Check5_34.Text = " "
        Me.Check5_34.UseVisualStyleBackColor = False
        '
        'Check5_33
        '
        Me.Check5_33.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_33.Location = New System.Drawing.Point(192, 80)
        Me.Check5_33.Name = "Check5_33"
        Me.Check5_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_33.Size = New System.Drawing.Size(19, 17)
        Me.Check5_33.TabIndex = 118
        Me.Check5_33.Text = "x"
        Me.Check5_33.UseVisualStyleBackColor = False
        '
        'Check5_32
        '
        Me.Check5_32.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_32.Location = New System.Drawing.Point(192, 64)
        Me.Check5_32.Name = "Check5_32"
        Me.Check5_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_32.Size = New System.Drawing.Size(19, 17)
        Me.Check5_32.TabIndex = 111
        Me.Check5_32.Text = "x"
        Me.Check5_32.UseVisualStyleBackColor = False
        '
        'Check5_31
        '
        Me.Check5_31.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_31.Location = New System.Drawing.Point(192, 48)
        Me.Check5_31.Name = "Check5_31"
        Me.Check5_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_31.Size = New System.Drawing.Size(19, 17)
        Me.Check5_31.TabIndex = 104
        Me.Check5_31.Text = "x"
        Me.Check5_31.UseVisualStyleBackColor = False
        '
        'Check5_30
        '
        Me.Check5_30.BackColor = System.Drawing.SystemColors.Control
        Me.Check5_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5_30.Location = New System.Drawing.Point(192, 32)
        Me.Check5_30.Name = "Check5_30"
        Me.Check5_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5_30.Size = New System.Drawing.Size(19, 17)
        Me.Check5_30.TabIndex = 97
        Me.Check5_30.Text = "x"
        Me.Check5_30.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(7, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(40, 17)
        Me.Label2.TabIndex = 130
        Me.Label2.Text = "01-09 :"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(7, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(40, 17)
        Me.Label3.TabIndex = 131
        Me.Label3.Text = "10-19 :"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(7, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(40, 17)
        Me.Label4.TabIndex = 132
        Me.Label4.Text = "20-29 :"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(7, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(40, 17)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "30-39 :"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(7, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(40, 17)
        Me.Label6.TabIndex = 134
        Me.Label6.Text = "40-49 :"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(52, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(9, 17)
        Me.Label7.TabIndex = 135
        Me.Label7.Text = "0"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(76, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(9, 17)
        Me.Label14.TabIndex = 136
        Me.Label14.Text = "1"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(100, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(9, 17)
        Me.Label15.TabIndex = 137
        Me.Label15.Text = "2"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(124, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(9, 17)
        Me.Label16.TabIndex = 138
        Me.Label16.Text = "3"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(148, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(9, 17)
        Me.Label17.TabIndex = 139
        Me.Label17.Text = "4"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(172, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(9, 17)
        Me.Label18.TabIndex = 140
        Me.Label18.Text = "5"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(196, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(9, 17)
        Me.Label19.TabIndex = 141
        Me.Label19.Text = "6"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Option2)
        Me.Frame1.Controls.Add(Me.Option3)
        Me.Frame1.Controls.Add(Me.Option4)
        Me.Frame1.Controls.Add(Me.Option5)
        Me.Frame1.Controls.Add(Me.Option10)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(164, 36)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(161, 105)
        Me.Frame1.TabIndex = 39
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Tekrar Yasakları"
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(8, 16)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(147, 17)
        Me.Option2.TabIndex = 40
        Me.Option2.TabStop = True
        Me.Option2.Text = "3 aynı topla tekrar yasak"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option3
        '
        Me.Option3.BackColor = System.Drawing.SystemColors.Control
        Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.Location = New System.Drawing.Point(8, 32)
        Me.Option3.Name = "Option3"
        Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option3.Size = New System.Drawing.Size(147, 17)
        Me.Option3.TabIndex = 41
        Me.Option3.TabStop = True
        Me.Option3.Text = "4 aynı topla tekrar yasak"
        Me.Option3.UseVisualStyleBackColor = False
        '
        'Option4
        '
        Me.Option4.BackColor = System.Drawing.SystemColors.Control
        Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.Location = New System.Drawing.Point(8, 48)
        Me.Option4.Name = "Option4"
        Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option4.Size = New System.Drawing.Size(147, 17)
        Me.Option4.TabIndex = 42
        Me.Option4.TabStop = True
        Me.Option4.Text = "5 aynı topla tekrar yasak"
        Me.Option4.UseVisualStyleBackColor = False
        '
        'Option5
        '
        Me.Option5.BackColor = System.Drawing.SystemColors.Control
        Me.Option5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.Location = New System.Drawing.Point(8, 64)
        Me.Option5.Name = "Option5"
        Me.Option5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option5.Size = New System.Drawing.Size(147, 17)
        Me.Option5.TabIndex = 43
        Me.Option5.TabStop = True
        Me.Option5.Text = "6 aynı topla tekrar yasak"
        Me.Option5.UseVisualStyleBackColor = False
        '
        'Option10
        '
        Me.Option10.BackColor = System.Drawing.SystemColors.Control
        Me.Option10.Checked = True
        Me.Option10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option10.Location = New System.Drawing.Point(8, 80)
        Me.Option10.Name = "Option10"
        Me.Option10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option10.Size = New System.Drawing.Size(147, 17)
        Me.Option10.TabIndex = 44
        Me.Option10.TabStop = True
        Me.Option10.Text = "Uygulama"
        Me.Option10.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Option1)
        Me.Frame2.Controls.Add(Me.Option27)
        Me.Frame2.Controls.Add(Me.Option26)
        Me.Frame2.Controls.Add(Me.Option25)
        Me.Frame2.Controls.Add(Me.Option24)
        Me.Frame2.Controls.Add(Me.Check1_15)
        Me.Frame2.Controls.Add(Me.Check1_22)
        Me.Frame2.Controls.Add(Me.Check1_21)
        Me.Frame2.Controls.Add(Me.Check1_20)
        Me.Frame2.Controls.Add(Me.Check1_19)
        Me.Frame2.Controls.Add(Me.Check1_18)
        Me.Frame2.Controls.Add(Me.Check1_17)
        Me.Frame2.Controls.Add(Me.Check1_16)
        Me.Frame2.Controls.Add(Me.Check1_0)
        Me.Frame2.Controls.Add(Me.Check1_1)
        Me.Frame2.Controls.Add(Me.Check1_2)
        Me.Frame2.Controls.Add(Me.Check1_3)
        Me.Frame2.Controls.Add(Me.Check1_4)
        Me.Frame2.Controls.Add(Me.Check1_5)
        Me.Frame2.Controls.Add(Me.Check1_6)
        Me.Frame2.Controls.Add(Me.Check1_7)
        Me.Frame2.Controls.Add(Me.Check1_8)
        Me.Frame2.Controls.Add(Me.Check1_9)
        Me.Frame2.Controls.Add(Me.Check1_10)
        Me.Frame2.Controls.Add(Me.Check1_11)
        Me.Frame2.Controls.Add(Me.Check1_12)
        Me.Frame2.Controls.Add(Me.Check1_13)
        Me.Frame2.Controls.Add(Me.Check1_14)
        Me.Frame2.Controls.Add(Me.Check2n)
        Me.Frame2.Controls.Add(Me.Check3n)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(332, 36)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(169, 321)
        Me.Frame2.TabIndex = 59
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Matematiksel İlişki Yasakları"
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.Checked = True
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(16, 296)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(137, 17)
        Me.Option1.TabIndex = 89
        Me.Option1.TabStop = True
        Me.Option1.Text = "Uygulama"
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Option27
        '
        Me.Option27.BackColor = System.Drawing.SystemColors.Control
        Me.Option27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option27.Location = New System.Drawing.Point(16, 280)
        Me.Option27.Name = "Option27"
        Me.Option27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option27.Size = New System.Drawing.Size(137, 17)
        Me.Option27.TabIndex = 88
        Me.Option27.Text = "6 topa uygula"
        Me.Option27.UseVisualStyleBackColor = False
        '
        'Option26
        '
        Me.Option26.BackColor = System.Drawing.SystemColors.Control
        Me.Option26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option26.Location = New System.Drawing.Point(16, 264)
        Me.Option26.Name = "Option26"
        Me.Option26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option26.Size = New System.Drawing.Size(137, 17)
        Me.Option26.TabIndex = 87
        Me.Option26.Text = "5 topa uygula"
        Me.Option26.UseVisualStyleBackColor = False
        '
        'Option25
        '
        Me.Option25.BackColor = System.Drawing.SystemColors.Control
        Me.Option25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option25.Location = New System.Drawing.Point(16, 248)
        Me.Option25.Name = "Option25"
        Me.Option25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option25.Size = New System.Drawing.Size(137, 17)
        Me.Option25.TabIndex = 86
        Me.Option25.Text = "4 topa uygula"
        Me.Option25.UseVisualStyleBackColor = False
        '
        'Option24
        '
        Me.Option24.BackColor = System.Drawing.SystemColors.Control
        Me.Option24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option24.Location = New System.Drawing.Point(16, 232)
        Me.Option24.Name = "Option24"
        Me.Option24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option24.Size = New System.Drawing.Size(137, 17)
        Me.Option24.TabIndex = 85
        Me.Option24.Text = "3 topa uygula"
        Me.Option24.UseVisualStyleBackColor = False
        '
        'Check1_15
        '
        Me.Check1_15.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_15.Location = New System.Drawing.Point(88, 48)
        Me.Check1_15.Name = "Check1_15"
        Me.Check1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_15.Size = New System.Drawing.Size(70, 17)
        Me.Check1_15.TabIndex = 75
        Me.Check1_15.Text = "n = n+16"
        Me.Check1_15.UseVisualStyleBackColor = False
        '
        'Check1_22
        '
        Me.Check1_22.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_22.Location = New System.Drawing.Point(88, 160)
        Me.Check1_22.Name = "Check1_22"
        Me.Check1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_22.Size = New System.Drawing.Size(70, 17)
        Me.Check1_22.TabIndex = 82
        Me.Check1_22.Text = "n = n+23"
        Me.Check1_22.UseVisualStyleBackColor = False
        '
        'Check1_21
        '
        Me.Check1_21.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_21.Location = New System.Drawing.Point(88, 144)
        Me.Check1_21.Name = "Check1_21"
        Me.Check1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_21.Size = New System.Drawing.Size(70, 17)
        Me.Check1_21.TabIndex = 81
        Me.Check1_21.Text = "n = n+22"
        Me.Check1_21.UseVisualStyleBackColor = False
        '
        'Check1_20
        '
        Me.Check1_20.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_20.Location = New System.Drawing.Point(88, 128)
        Me.Check1_20.Name = "Check1_20"
        Me.Check1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_20.Size = New System.Drawing.Size(70, 17)
        Me.Check1_20.TabIndex = 80
        Me.Check1_20.Text = "n = n+21"
        Me.Check1_20.UseVisualStyleBackColor = False
        '
        'Check1_19
        '
        Me.Check1_19.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_19.Location = New System.Drawing.Point(88, 112)
        Me.Check1_19.Name = "Check1_19"
        Me.Check1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_19.Size = New System.Drawing.Size(70, 17)
        Me.Check1_19.TabIndex = 79
        Me.Check1_19.Text = "n = n+20"
        Me.Check1_19.UseVisualStyleBackColor = False
        '
        'Check1_18
        '
        Me.Check1_18.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_18.Location = New System.Drawing.Point(88, 96)
        Me.Check1_18.Name = "Check1_18"
        Me.Check1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_18.Size = New System.Drawing.Size(70, 17)
        Me.Check1_18.TabIndex = 78
        Me.Check1_18.Text = "n = n+19"
        Me.Check1_18.UseVisualStyleBackColor = False
        '
        'Check1_17
        '
        Me.Check1_17.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_17.Location = New System.Drawing.Point(88, 80)
        Me.Check1_17.Name = "Check1_17"
        Me.Check1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_17.Size = New System.Drawing.Size(70, 17)
        Me.Check1_17.TabIndex = 77
        Me.Check1_17.Text = "n = n+18"
        Me.Check1_17.UseVisualStyleBackColor = False
        '
        'Check1_16
        '
        Me.Check1_16.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_16.Location = New System.Drawing.Point(88, 64)
        Me.Check1_16.Name = "Check1_16"
        Me.Check1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_16.Size = New System.Drawing.Size(70, 17)
        Me.Check1_16.TabIndex = 76
        Me.Check1_16.Text = "n = n+17"
        Me.Check1_16.UseVisualStyleBackColor = False
        '
        'Check1_0
        '
        Me.Check1_0.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_0.Location = New System.Drawing.Point(16, 16)
        Me.Check1_0.Name = "Check1_0"
        Me.Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_0.Size = New System.Drawing.Size(65, 17)
        Me.Check1_0.TabIndex = 60
        Me.Check1_0.Text = "n = n+1"
        Me.Check1_0.UseVisualStyleBackColor = False
        '
        'Check1_1
        '
        Me.Check1_1.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_1.Location = New System.Drawing.Point(16, 32)
        Me.Check1_1.Name = "Check1_1"
        Me.Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_1.Size = New System.Drawing.Size(65, 17)
        Me.Check1_1.TabIndex = 61
        Me.Check1_1.Text = "n = n+2"
        Me.Check1_1.UseVisualStyleBackColor = False
        '
        'Check1_2
        '
        Me.Check1_2.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_2.Location = New System.Drawing.Point(16, 48)
        Me.Check1_2.Name = "Check1_2"
        Me.Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_2.Size = New System.Drawing.Size(65, 17)
        Me.Check1_2.TabIndex = 62
        Me.Check1_2.Text = "n = n+3"
        Me.Check1_2.UseVisualStyleBackColor = False
        '
        'Check1_3
        '
        Me.Check1_3.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_3.Location = New System.Drawing.Point(16, 64)
        Me.Check1_3.Name = "Check1_3"
        Me.Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_3.Size = New System.Drawing.Size(65, 17)
        Me.Check1_3.TabIndex = 63
        Me.Check1_3.Text = "n = n+4"
        Me.Check1_3.UseVisualStyleBackColor = False
        '
        'Check1_4
        '
        Me.Check1_4.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_4.Location = New System.Drawing.Point(16, 80)
        Me.Check1_4.Name = "Check1_4"
        Me.Check1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_4.Size = New System.Drawing.Size(65, 17)
        Me.Check1_4.TabIndex = 64
        Me.Check1_4.Text = "n = n+5"
        Me.Check1_4.UseVisualStyleBackColor = False
        '
        'Check1_5
        '
        Me.Check1_5.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_5.Location = New System.Drawing.Point(16, 96)
        Me.Check1_5.Name = "Check1_5"
        Me.Check1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_5.Size = New System.Drawing.Size(65, 17)
        Me.Check1_5.TabIndex = 65
        Me.Check1_5.Text = "n = n+6"
        Me.Check1_5.UseVisualStyleBackColor = False
        '
        'Check1_6
        '
        Me.Check1_6.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_6.Location = New System.Drawing.Point(16, 112)
        Me.Check1_6.Name = "Check1_6"
        Me.Check1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_6.Size = New System.Drawing.Size(65, 17)
        Me.Check1_6.TabIndex = 66
        Me.Check1_6.Text = "n = n+7"
        Me.Check1_6.UseVisualStyleBackColor = False
        '
        'Check1_7
        '
        Me.Check1_7.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_7.Location = New System.Drawing.Point(16, 128)
        Me.Check1_7.Name = "Check1_7"
        Me.Check1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_7.Size = New System.Drawing.Size(65, 17)
        Me.Check1_7.TabIndex = 67
        Me.Check1_7.Text = "n = n+8"
        Me.Check1_7.UseVisualStyleBackColor = False
        '
        'Check1_8
        '
        Me.Check1_8.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_8.Location = New System.Drawing.Point(16, 144)
        Me.Check1_8.Name = "Check1_8"
        Me.Check1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_8.Size = New System.Drawing.Size(65, 17)
        Me.Check1_8.TabIndex = 68
        Me.Check1_8.Text = "n = n+9"
        Me.Check1_8.UseVisualStyleBackColor = False
        '
        'Check1_9
        '
        Me.Check1_9.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_9.Location = New System.Drawing.Point(16, 160)
        Me.Check1_9.Name = "Check1_9"
        Me.Check1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_9.Size = New System.Drawing.Size(70, 17)
        Me.Check1_9.TabIndex = 69
        Me.Check1_9.Text = "n = n+10"
        Me.Check1_9.UseVisualStyleBackColor = False
        '
        'Check1_10
        '
        Me.Check1_10.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_10.Location = New System.Drawing.Point(16, 176)
        Me.Check1_10.Name = "Check1_10"
        Me.Check1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_10.Size = New System.Drawing.Size(70, 17)
        Me.Check1_10.TabIndex = 70
        Me.Check1_10.Text = "n = n+11"
        Me.Check1_10.UseVisualStyleBackColor = False
        '
        'Check1_11
        '
        Me.Check1_11.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_11.Location = New System.Drawing.Point(16, 192)
        Me.Check1_11.Name = "Check1_11"
        Me.Check1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_11.Size = New System.Drawing.Size(70, 17)
        Me.Check1_11.TabIndex = 71
        Me.Check1_11.Text = "n = n+12"
        Me.Check1_11.UseVisualStyleBackColor = False
        '
        'Check1_12
        '
        Me.Check1_12.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_12.Location = New System.Drawing.Point(16, 208)
        Me.Check1_12.Name = "Check1_12"
        Me.Check1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_12.Size = New System.Drawing.Size(70, 17)
        Me.Check1_12.TabIndex = 72
        Me.Check1_12.Text = "n = n+13"
        Me.Check1_12.UseVisualStyleBackColor = False
        '
        'Check1_13
        '
        Me.Check1_13.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_13.Location = New System.Drawing.Point(88, 16)
        Me.Check1_13.Name = "Check1_13"
        Me.Check1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_13.Size = New System.Drawing.Size(70, 17)
        Me.Check1_13.TabIndex = 73
        Me.Check1_13.Text = "n = n+14"
        Me.Check1_13.UseVisualStyleBackColor = False
        '
        'Check1_14
        '
        Me.Check1_14.BackColor = System.Drawing.SystemColors.Control
        Me.Check1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_14.Location = New System.Drawing.Point(88, 32)
        Me.Check1_14.Name = "Check1_14"
        Me.Check1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_14.Size = New System.Drawing.Size(70, 17)
        Me.Check1_14.TabIndex = 74
        Me.Check1_14.Text = "n = n+15"
        Me.Check1_14.UseVisualStyleBackColor = False
        '
        'Check2n
        '
        Me.Check2n.BackColor = System.Drawing.SystemColors.Control
        Me.Check2n.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2n.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2n.Location = New System.Drawing.Point(88, 192)
        Me.Check2n.Name = "Check2n"
        Me.Check2n.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2n.Size = New System.Drawing.Size(65, 17)
        Me.Check2n.TabIndex = 83
        Me.Check2n.Text = "n = 2*n"
        Me.Check2n.UseVisualStyleBackColor = False
        '
        'Check3n
        '
        Me.Check3n.BackColor = System.Drawing.SystemColors.Control
        Me.Check3n.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3n.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3n.Location = New System.Drawing.Point(88, 208)
        Me.Check3n.Name = "Check3n"
        Me.Check3n.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3n.Size = New System.Drawing.Size(65, 17)
        Me.Check3n.TabIndex = 84
        Me.Check3n.Text = "n = 3*n"
        Me.Check3n.UseVisualStyleBackColor = False
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.Option7)
        Me.Frame6.Controls.Add(Me.Option8)
        Me.Frame6.Controls.Add(Me.Option9)
        Me.Frame6.Controls.Add(Me.Option6)
        Me.Frame6.Controls.Add(Me.Option11)
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(12, 36)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(145, 105)
        Me.Frame6.TabIndex = 21
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "Yasak Kombinasyonlar"
        '
        'Option7
        '
        Me.Option7.BackColor = System.Drawing.SystemColors.Control
        Me.Option7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option7.Location = New System.Drawing.Point(8, 32)
        Me.Option7.Name = "Option7"
        Me.Option7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option7.Size = New System.Drawing.Size(129, 17)
        Me.Option7.TabIndex = 23
        Me.Option7.TabStop = True
        Me.Option7.Text = "4 benzer top yasak"
        Me.Option7.UseVisualStyleBackColor = False
        '
        'Option8
        '
        Me.Option8.BackColor = System.Drawing.SystemColors.Control
        Me.Option8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option8.Location = New System.Drawing.Point(8, 48)
        Me.Option8.Name = "Option8"
        Me.Option8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option8.Size = New System.Drawing.Size(129, 17)
        Me.Option8.TabIndex = 24
        Me.Option8.TabStop = True
        Me.Option8.Text = "5 benzer top yasak"
        Me.Option8.UseVisualStyleBackColor = False
        '
        'Option9
        '
        Me.Option9.BackColor = System.Drawing.SystemColors.Control
        Me.Option9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option9.Location = New System.Drawing.Point(8, 64)
        Me.Option9.Name = "Option9"
        Me.Option9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option9.Size = New System.Drawing.Size(129, 17)
        Me.Option9.TabIndex = 25
        Me.Option9.TabStop = True
        Me.Option9.Text = "6 benzer top yasak"
        Me.Option9.UseVisualStyleBackColor = False
        '
        'Option6
        '
        Me.Option6.BackColor = System.Drawing.SystemColors.Control
        Me.Option6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option6.Location = New System.Drawing.Point(8, 16)
        Me.Option6.Name = "Option6"
        Me.Option6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option6.Size = New System.Drawing.Size(129, 17)
        Me.Option6.TabIndex = 22
        Me.Option6.TabStop = True
        Me.Option6.Text = "3 benzer top yasak"
        Me.Option6.UseVisualStyleBackColor = False
        '
        'Option11
        '
        Me.Option11.BackColor = System.Drawing.SystemColors.Control
        Me.Option11.Checked = True
        Me.Option11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option11.Location = New System.Drawing.Point(8, 80)
        Me.Option11.Name = "Option11"
        Me.Option11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option11.Size = New System.Drawing.Size(129, 17)
        Me.Option11.TabIndex = 26
        Me.Option11.TabStop = True
        Me.Option11.Text = "Uygulama"
        Me.Option11.UseVisualStyleBackColor = False
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Controls.Add(Me.Text1)
        Me.Frame8.Controls.Add(Me.Text2)
        Me.Frame8.Controls.Add(Me.Check3)
        Me.Frame8.Controls.Add(Me.Label8)
        Me.Frame8.Controls.Add(Me.Label9)
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(509, 288)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(225, 69)
        Me.Frame8.TabIndex = 142
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Toplam Filtreleri "
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(61, 19)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(33, 20)
        Me.Text1.TabIndex = 144
        Me.Text1.Text = "21"
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(172, 18)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(33, 20)
        Me.Text2.TabIndex = 146
        Me.Text2.Text = "279"
        '
        'Check3
        '
        Me.Check3.BackColor = System.Drawing.SystemColors.Control
        Me.Check3.Checked = True
        Me.Check3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.Location = New System.Drawing.Point(6, 45)
        Me.Check3.Name = "Check3"
        Me.Check3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3.Size = New System.Drawing.Size(76, 17)
        Me.Check3.TabIndex = 147
        Me.Check3.Text = "Uygulama"
        Me.Check3.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(48, 17)
        Me.Label8.TabIndex = 143
        Me.Label8.Text = "Enaz ="
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(110, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(48, 17)
        Me.Label9.TabIndex = 145
        Me.Label9.Text = "Ençok ="
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.Check6_1)
        Me.Frame10.Controls.Add(Me.Check6_2)
        Me.Frame10.Controls.Add(Me.Check6_3)
        Me.Frame10.Controls.Add(Me.Check6_4)
        Me.Frame10.Controls.Add(Me.Check6_5)
        Me.Frame10.Controls.Add(Me.Check6_6)
        Me.Frame10.Controls.Add(Me.Check6_7)
        Me.Frame10.Controls.Add(Me.Check6_8)
        Me.Frame10.Controls.Add(Me.Check6_9)
        Me.Frame10.Controls.Add(Me.Check6_10)
        Me.Frame10.Controls.Add(Me.Check6_11)
        Me.Frame10.Controls.Add(Me.Check6_12)
        Me.Frame10.Controls.Add(Me.Check6_13)
        Me.Frame10.Controls.Add(Me.Check6_14)
        Me.Frame10.Controls.Add(Me.Check7)
        Me.Frame10.Controls.Add(Me.Label10)
        Me.Frame10.Controls.Add(Me.Label11)
        Me.Frame10.Controls.Add(Me.Label12)
        Me.Frame10.Controls.Add(Me.Label13)
        Me.Frame10.Controls.Add(Me.Label23)
        Me.Frame10.Controls.Add(Me.Label24)
        Me.Frame10.Controls.Add(Me.Label25)
        Me.Frame10.Controls.Add(Me.Label26)
        Me.Frame10.Controls.Add(Me.Label27)
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(509, 188)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(225, 92)
        Me.Frame10.TabIndex = 148
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "Tek Çift Filtreleri"
        '
        'Check6_1
        '
        Me.Check6_1.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_1.Location = New System.Drawing.Point(48, 32)
        Me.Check6_1.Name = "Check6_1"
        Me.Check6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_1.Size = New System.Drawing.Size(19, 17)
        Me.Check6_1.TabIndex = 142
        Me.Check6_1.Text = "x"
        Me.Check6_1.UseVisualStyleBackColor = False
        '
        'Check6_2
        '
        Me.Check6_2.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_2.Checked = True
        Me.Check6_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check6_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_2.Location = New System.Drawing.Point(71, 32)
        Me.Check6_2.Name = "Check6_2"
        Me.Check6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_2.Size = New System.Drawing.Size(19, 17)
        Me.Check6_2.TabIndex = 143
        Me.Check6_2.Text = "x"
        Me.Check6_2.UseVisualStyleBackColor = False
        '
        'Check6_3
        '
        Me.Check6_3.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_3.Checked = True
        Me.Check6_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check6_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_3.Location = New System.Drawing.Point(95, 32)
        Me.Check6_3.Name = "Check6_3"
        Me.Check6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_3.Size = New System.Drawing.Size(19, 17)
        Me.Check6_3.TabIndex = 144
        Me.Check6_3.Text = "x"
        Me.Check6_3.UseVisualStyleBackColor = False
        '
        'Check6_4
        '
        Me.Check6_4.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_4.Checked = True
        Me.Check6_4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check6_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_4.Location = New System.Drawing.Point(119, 32)
        Me.Check6_4.Name = "Check6_4"
        Me.Check6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_4.Size = New System.Drawing.Size(19, 17)
        Me.Check6_4.TabIndex = 145
        Me.Check6_4.Text = "x"
        Me.Check6_4.UseVisualStyleBackColor = False
        '
        'Check6_5
        '
        Me.Check6_5.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_5.Checked = True
        Me.Check6_5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check6_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_5.Location = New System.Drawing.Point(143, 32)
        Me.Check6_5.Name = "Check6_5"
        Me.Check6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_5.Size = New System.Drawing.Size(19, 17)
        Me.Check6_5.TabIndex = 146
        Me.Check6_5.Text = "x"
        Me.Check6_5.UseVisualStyleBackColor = False
        '
        'Check6_6
        '
        Me.Check6_6.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_6.Checked = True
        Me.Check6_6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check6_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_6.Location = New System.Drawing.Point(167, 32)
        Me.Check6_6.Name = "Check6_6"
        Me.Check6_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_6.Size = New System.Drawing.Size(19, 17)
        Me.Check6_6.TabIndex = 147
        Me.Check6_6.Text = "x"
        Me.Check6_6.UseVisualStyleBackColor = False
        '
        'Check6_7
        '
        Me.Check6_7.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_7.Location = New System.Drawing.Point(191, 32)
        Me.Check6_7.Name = "Check6_7"
        Me.Check6_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_7.Size = New System.Drawing.Size(19, 17)
        Me.Check6_7.TabIndex = 148
        Me.Check6_7.Text = "x"
        Me.Check6_7.UseVisualStyleBackColor = False
        '
        'Check6_8
        '
        Me.Check6_8.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_8.Location = New System.Drawing.Point(48, 49)
        Me.Check6_8.Name = "Check6_8"
        Me.Check6_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_8.Size = New System.Drawing.Size(19, 17)
        Me.Check6_8.TabIndex = 149
        Me.Check6_8.Text = "x"
        Me.Check6_8.UseVisualStyleBackColor = False
        '
        'Check6_9
        '
        Me.Check6_9.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_9.Checked = True
        Me.Check6_9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check6_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_9.Location = New System.Drawing.Point(71, 49)
        Me.Check6_9.Name = "Check6_9"
        Me.Check6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_9.Size = New System.Drawing.Size(19, 17)
        Me.Check6_9.TabIndex = 150
        Me.Check6_9.Text = "x"
        Me.Check6_9.UseVisualStyleBackColor = False
        '
        'Check6_10
        '
        Me.Check6_10.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_10.Checked = True
        Me.Check6_10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check6_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_10.Location = New System.Drawing.Point(95, 49)
        Me.Check6_10.Name = "Check6_10"
        Me.Check6_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_10.Size = New System.Drawing.Size(19, 17)
        Me.Check6_10.TabIndex = 151
        Me.Check6_10.Text = "x"
        Me.Check6_10.UseVisualStyleBackColor = False
        '
        'Check6_11
        '
        Me.Check6_11.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_11.Checked = True
        Me.Check6_11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check6_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_11.Location = New System.Drawing.Point(119, 49)
        Me.Check6_11.Name = "Check6_11"
        Me.Check6_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_11.Size = New System.Drawing.Size(19, 17)
        Me.Check6_11.TabIndex = 152
        Me.Check6_11.Text = "x"
        Me.Check6_11.UseVisualStyleBackColor = False
        '
        'Check6_12
        '
        Me.Check6_12.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_12.Checked = True
        Me.Check6_12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check6_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_12.Location = New System.Drawing.Point(143, 49)
        Me.Check6_12.Name = "Check6_12"
        Me.Check6_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_12.Size = New System.Drawing.Size(19, 17)
        Me.Check6_12.TabIndex = 153
        Me.Check6_12.Text = "x"
        Me.Check6_12.UseVisualStyleBackColor = False
        '
        'Check6_13
        '
        Me.Check6_13.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_13.Checked = True
        Me.Check6_13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check6_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_13.Location = New System.Drawing.Point(167, 49)
        Me.Check6_13.Name = "Check6_13"
        Me.Check6_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_13.Size = New System.Drawing.Size(19, 17)
        Me.Check6_13.TabIndex = 154
        Me.Check6_13.Text = "x"
        Me.Check6_13.UseVisualStyleBackColor = False
        '
        'Check6_14
        '
        Me.Check6_14.BackColor = System.Drawing.SystemColors.Control
        Me.Check6_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6_14.Location = New System.Drawing.Point(191, 49)
        Me.Check6_14.Name = "Check6_14"
        Me.Check6_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6_14.Size = New System.Drawing.Size(19, 17)
        Me.Check6_14.TabIndex = 155
        Me.Check6_14.Text = "x"
        Me.Check6_14.UseVisualStyleBackColor = False
        '
        'Check7
        '
        Me.Check7.BackColor = System.Drawing.SystemColors.Control
        Me.Check7.Checked = True
        Me.Check7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check7.Location = New System.Drawing.Point(6, 68)
        Me.Check7.Name = "Check7"
        Me.Check7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check7.Size = New System.Drawing.Size(76, 17)
        Me.Check7.TabIndex = 156
        Me.Check7.Text = "Uygulama"
        Me.Check7.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(11, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(33, 17)
        Me.Label10.TabIndex = 156
        Me.Label10.Text = "Tek :"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(12, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(33, 17)
        Me.Label11.TabIndex = 157
        Me.Label11.Text = "Çift :"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(51, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(9, 17)
        Me.Label12.TabIndex = 158
        Me.Label12.Text = "0"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(75, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(9, 17)
        Me.Label13.TabIndex = 159
        Me.Label13.Text = "1"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(99, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(9, 17)
        Me.Label23.TabIndex = 160
        Me.Label23.Text = "2"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(123, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(9, 17)
        Me.Label24.TabIndex = 161
        Me.Label24.Text = "3"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(147, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(9, 17)
        Me.Label25.TabIndex = 162
        Me.Label25.Text = "4"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(171, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(9, 17)
        Me.Label26.TabIndex = 163
        Me.Label26.Text = "5"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(195, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(9, 17)
        Me.Label27.TabIndex = 164
        Me.Label27.Text = "6"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MainMenu1
        '
        Me.MainMenu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuBalls, Me.mnuFilters, Me.mnuList, Me.mnuResult, Me.mnuOynananlar, Me.mnuYasaklar, Me.mnuTest, Me.mnuHelp})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(746, 24)
        Me.MainMenu1.TabIndex = 149
        '
        'mnuBalls
        '
        Me.mnuBalls.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLoadBalls, Me.mnuShowBag, Me.mnuShowBanko, Me.mnuSelectAllBalls})
        Me.mnuBalls.Name = "mnuBalls"
        Me.mnuBalls.Size = New System.Drawing.Size(49, 20)
        Me.mnuBalls.Text = "Toplar"
        '
        'mnuLoadBalls
        '
        Me.mnuLoadBalls.Name = "mnuLoadBalls"
        Me.mnuLoadBalls.Size = New System.Drawing.Size(312, 22)
        Me.mnuLoadBalls.Text = "Topları SKORLOTO.DAT dosyasından yükle (F1)"
        '
        'mnuShowBag
        '
        Me.mnuShowBag.Name = "mnuShowBag"
        Me.mnuShowBag.Size = New System.Drawing.Size(312, 22)
        Me.mnuShowBag.Text = "Top seçme tablosunu göster (F2)"
        '
        'mnuShowBanko
        '
        Me.mnuShowBanko.Name = "mnuShowBanko"
        Me.mnuShowBanko.Size = New System.Drawing.Size(312, 22)
        Me.mnuShowBanko.Text = "Banko tablosunu göster (F3)"
        '
        'mnuSelectAllBalls
        '
        Me.mnuSelectAllBalls.Name = "mnuSelectAllBalls"
        Me.mnuSelectAllBalls.Size = New System.Drawing.Size(312, 22)
        Me.mnuSelectAllBalls.Text = "Tüm topları seç (F4)"
        '
        'mnuFilters
        '
        Me.mnuFilters.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLoadFilters, Me.mnuSaveFilters, Me.SeparatorToolStripMenuItem, Me.mnuClose})
        Me.mnuFilters.Name = "mnuFilters"
        Me.mnuFilters.Size = New System.Drawing.Size(55, 20)
        Me.mnuFilters.Text = "Filtreler"
        '
        'mnuLoadFilters
        '
        Me.mnuLoadFilters.Name = "mnuLoadFilters"
        Me.mnuLoadFilters.Size = New System.Drawing.Size(283, 22)
        Me.mnuLoadFilters.Text = "Seçimi SKORLOTO.FLT dosyasından yükle"
        '
        'mnuSaveFilters
        '
        Me.mnuSaveFilters.Name = "mnuSaveFilters"
        Me.mnuSaveFilters.Size = New System.Drawing.Size(283, 22)
        Me.mnuSaveFilters.Text = "Seçimi SKORLOTO.FLT dosyasına kayıtla"
        '
        'SeparatorToolStripMenuItem
        '
        Me.SeparatorToolStripMenuItem.Name = "SeparatorToolStripMenuItem"
        Me.SeparatorToolStripMenuItem.Size = New System.Drawing.Size(280, 6)
        '
        'mnuClose
        '
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.Size = New System.Drawing.Size(283, 22)
        Me.mnuClose.Text = "Kapat"
        '
        'mnuList
        '
        Me.mnuList.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEliminateList, Me.mnuShowList, Me.mnuGenerateList, Me.mnuDeleteList, Me.mnuLstRepetitions})
        Me.mnuList.Name = "mnuList"
        Me.mnuList.Size = New System.Drawing.Size(41, 20)
        Me.mnuList.Text = "Liste"
        '
        'mnuEliminateList
        '
        Me.mnuEliminateList.Name = "mnuEliminateList"
        Me.mnuEliminateList.Size = New System.Drawing.Size(316, 22)
        Me.mnuEliminateList.Text = "Filtreleri mevcut listeye (SKORLOTO.LST) uygula"
        '
        'mnuShowList
        '
        Me.mnuShowList.Name = "mnuShowList"
        Me.mnuShowList.Size = New System.Drawing.Size(316, 22)
        Me.mnuShowList.Text = "Kombinasyon listesini (SKORLOTO.LST) göster"
        '
        'mnuGenerateList
        '
        Me.mnuGenerateList.Name = "mnuGenerateList"
        Me.mnuGenerateList.Size = New System.Drawing.Size(316, 22)
        Me.mnuGenerateList.Text = "Yeni liste (SKORLOTO.LST) yap"
        '
        'mnuDeleteList
        '
        Me.mnuDeleteList.Name = "mnuDeleteList"
        Me.mnuDeleteList.Size = New System.Drawing.Size(316, 22)
        Me.mnuDeleteList.Text = "Mevcut listeyi (SKORLOTO.LST) sil"
        '
        'mnuLstRepetitions
        '
        Me.mnuLstRepetitions.Name = "mnuLstRepetitions"
        Me.mnuLstRepetitions.Size = New System.Drawing.Size(316, 22)
        Me.mnuLstRepetitions.Text = "Kombinasyon listesinin tekrar sayılarını göster"
        '
        'mnuResult
        '
        Me.mnuResult.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuShowRes, Me.mnuApplyBag, Me.mnuApplyBanko, Me.mnuSaveBalls, Me.mnuRepetitions})
        Me.mnuResult.Name = "mnuResult"
        Me.mnuResult.Size = New System.Drawing.Size(60, 20)
        Me.mnuResult.Text = "Sonuçlar"
        '
        'mnuShowRes
        '
        Me.mnuShowRes.Name = "mnuShowRes"
        Me.mnuShowRes.Size = New System.Drawing.Size(318, 22)
        Me.mnuShowRes.Text = "Sonuçları (SKORLOTO.RES) göster/değiştir"
        '
        'mnuApplyBag
        '
        Me.mnuApplyBag.Name = "mnuApplyBag"
        Me.mnuApplyBag.Size = New System.Drawing.Size(318, 22)
        Me.mnuApplyBag.Text = "Sonuçları torbaya uygula (kayıtlama)"
        '
        'mnuApplyBanko
        '
        Me.mnuApplyBanko.Name = "mnuApplyBanko"
        Me.mnuApplyBanko.Size = New System.Drawing.Size(318, 22)
        Me.mnuApplyBanko.Text = "Sonuçları bankoya uygula (kayıtlama)"
        '
        'mnuSaveBalls
        '
        Me.mnuSaveBalls.Name = "mnuSaveBalls"
        Me.mnuSaveBalls.Size = New System.Drawing.Size(318, 22)
        Me.mnuSaveBalls.Text = "Seçilen topları dosyaya (SKORLOTO.DAT) kayıtla"
        '
        'mnuRepetitions
        '
        Me.mnuRepetitions.Name = "mnuRepetitions"
        Me.mnuRepetitions.Size = New System.Drawing.Size(318, 22)
        Me.mnuRepetitions.Text = "Sonuçların tekrar sayılarını göster"
        '
        'mnuOynananlar
        '
        Me.mnuOynananlar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuShowPlayingList, Me.mnuShowScores, Me.mnuOKLRepetitions})
        Me.mnuOynananlar.Name = "mnuOynananlar"
        Me.mnuOynananlar.Size = New System.Drawing.Size(75, 20)
        Me.mnuOynananlar.Text = "Oynananlar"
        '
        'mnuShowPlayingList
        '
        Me.mnuShowPlayingList.Name = "mnuShowPlayingList"
        Me.mnuShowPlayingList.Size = New System.Drawing.Size(266, 22)
        Me.mnuShowPlayingList.Text = "Oynananları (SKORLOTO.OKL) Göster"
        '
        'mnuShowScores
        '
        Me.mnuShowScores.Name = "mnuShowScores"
        Me.mnuShowScores.Size = New System.Drawing.Size(266, 22)
        Me.mnuShowScores.Text = "Oynananların isabet durumunu göster"
        '
        'mnuOKLRepetitions
        '
        Me.mnuOKLRepetitions.Name = "mnuOKLRepetitions"
        Me.mnuOKLRepetitions.Size = New System.Drawing.Size(266, 22)
        Me.mnuOKLRepetitions.Text = "Oynananların tekrar sayılarını göster"
        '
        'mnuYasaklar
        '
        Me.mnuYasaklar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuYasak2, Me.mnuYasak6})
        Me.mnuYasaklar.Name = "mnuYasaklar"
        Me.mnuYasaklar.Size = New System.Drawing.Size(59, 20)
        Me.mnuYasaklar.Text = "Yasaklar"
        '
        'mnuYasak2
        '
        Me.mnuYasak2.Name = "mnuYasak2"
        Me.mnuYasak2.Size = New System.Drawing.Size(222, 22)
        Me.mnuYasak2.Text = "Yasak İkilileri göster/değiştir"
        '
        'mnuYasak6
        '
        Me.mnuYasak6.Name = "mnuYasak6"
        Me.mnuYasak6.Size = New System.Drawing.Size(222, 22)
        Me.mnuYasak6.Text = "Yasak Altılıları göster/değiştir"
        '
        'mnuTest
        '
        Me.mnuTest.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTestShowRndColumn, Me.mnuTestDoIt, Me.mnuTestSaveOKL, Me.mnuTestNewColumn})
        Me.mnuTest.Name = "mnuTest"
        Me.mnuTest.Size = New System.Drawing.Size(40, 20)
        Me.mnuTest.Text = "Test"
        '
        'mnuTestShowRndColumn
        '
        Me.mnuTestShowRndColumn.Name = "mnuTestShowRndColumn"
        Me.mnuTestShowRndColumn.Size = New System.Drawing.Size(310, 22)
        Me.mnuTestShowRndColumn.Text = "Rastgele kombinasyon göster"
        '
        'mnuTestDoIt
        '
        Me.mnuTestDoIt.Name = "mnuTestDoIt"
        Me.mnuTestDoIt.Size = New System.Drawing.Size(310, 22)
        Me.mnuTestDoIt.Text = "Kombinasyonu test et"
        '
        'mnuTestSaveOKL
        '
        Me.mnuTestSaveOKL.Name = "mnuTestSaveOKL"
        Me.mnuTestSaveOKL.Size = New System.Drawing.Size(310, 22)
        Me.mnuTestSaveOKL.Text = "Görünen kombinasyonu oynanan kolonlara ekle"
        '
        'mnuTestNewColumn
        '
        Me.mnuTestNewColumn.Name = "mnuTestNewColumn"
        Me.mnuTestNewColumn.Size = New System.Drawing.Size(310, 22)
        Me.mnuTestNewColumn.Text = "Yeni bir kombinasyon gir"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPurpose, Me.mnuMeanings, Me.mnuFunctionKeys, Me.mnuAbout, Me.mnuTavsiye})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(51, 20)
        Me.mnuHelp.Text = "Yardım"
        '
        'mnuPurpose
        '
        Me.mnuPurpose.Name = "mnuPurpose"
        Me.mnuPurpose.Size = New System.Drawing.Size(221, 22)
        Me.mnuPurpose.Text = "Filtrelerin kullanılma amacı"
        '
        'mnuMeanings
        '
        Me.mnuMeanings.Name = "mnuMeanings"
        Me.mnuMeanings.Size = New System.Drawing.Size(221, 22)
        Me.mnuMeanings.Text = "Kullanılan terimlerin anlamları"
        '
        'mnuFunctionKeys
        '
        Me.mnuFunctionKeys.Name = "mnuFunctionKeys"
        Me.mnuFunctionKeys.Size = New System.Drawing.Size(221, 22)
        Me.mnuFunctionKeys.Text = "Fonksiyon tuşları"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(221, 22)
        Me.mnuAbout.Text = "Program hakkında"
        '
        'mnuTavsiye
        '
        Me.mnuTavsiye.Name = "mnuTavsiye"
        Me.mnuTavsiye.Size = New System.Drawing.Size(221, 22)
        Me.mnuTavsiye.Text = "Tavsiye"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(-3, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(752, 5)
        Me.Label21.TabIndex = 151
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(-3, 425)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(752, 50)
        Me.Label1.TabIndex = 152
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(-3, 425)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(752, 5)
        Me.Label22.TabIndex = 162
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(170, 390)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton1.Size = New System.Drawing.Size(76, 17)
        Me.RadioButton1.TabIndex = 163
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Yeni Liste"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(249, 390)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton2.Size = New System.Drawing.Size(76, 17)
        Me.RadioButton2.TabIndex = 164
        Me.RadioButton2.Text = "Listeyi Ele"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'frmProhibit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(746, 475)
        Me.Controls.Add(Me.Frame14)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Command5)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command6)
        Me.Controls.Add(Me.Command7)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Command4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame13)
        Me.Controls.Add(Me.Frame12)
        Me.Controls.Add(Me.Frame11)
        Me.Controls.Add(Me.Frame9)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.Frame8)
        Me.Controls.Add(Me.Frame10)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(-299, 48)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProhibit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " SKORLOTO 2005.NET Kombinatör"
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame14.ResumeLayout(False)
        Me.Frame13.ResumeLayout(False)
        Me.Frame12.ResumeLayout(False)
        Me.Frame11.ResumeLayout(False)
        Me.Frame9.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me.Frame10.ResumeLayout(False)
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
