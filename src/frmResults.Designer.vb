<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmResults
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Combo3 As System.Windows.Forms.ComboBox
	Public WithEvents Combo2 As System.Windows.Forms.ComboBox
	Public WithEvents Combo1 As System.Windows.Forms.ComboBox
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents Command9 As System.Windows.Forms.Button
	Public WithEvents Command8 As System.Windows.Forms.Button
	Public WithEvents Command7 As System.Windows.Forms.Button
	Public WithEvents Command6 As System.Windows.Forms.Button
	Public WithEvents Command5 As System.Windows.Forms.Button
	Public WithEvents _Text1_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_0 As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResults))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.List1 = New System.Windows.Forms.ListBox
		Me.Command9 = New System.Windows.Forms.Button
		Me.Command8 = New System.Windows.Forms.Button
		Me.Command7 = New System.Windows.Forms.Button
		Me.Command6 = New System.Windows.Forms.Button
		Me.Command5 = New System.Windows.Forms.Button
		Me._Text1_5 = New System.Windows.Forms.TextBox
		Me._Text1_4 = New System.Windows.Forms.TextBox
		Me._Text1_3 = New System.Windows.Forms.TextBox
		Me._Text1_2 = New System.Windows.Forms.TextBox
		Me._Text1_1 = New System.Windows.Forms.TextBox
		Me._Text1_0 = New System.Windows.Forms.TextBox
		Me.Combo3 = New System.Windows.Forms.ComboBox
		Me.Combo2 = New System.Windows.Forms.ComboBox
		Me.Combo1 = New System.Windows.Forms.ComboBox
		Me.Command4 = New System.Windows.Forms.Button
		Me.Command3 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.Label2 = New System.Windows.Forms.Label
		Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
		Me.DosyaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.YeniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.KayitlaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.SilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DosyaSilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DonusumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.TekrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.LstYapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.Ysk6EkleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.CiktiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.TXTyapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.YazdirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.YardimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.F10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.F11ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.Label3 = New System.Windows.Forms.Label
		Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
		Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MenuStrip1.SuspendLayout()
		Me.SuspendLayout()
		'
		'List1
		'
		Me.List1.BackColor = System.Drawing.SystemColors.Window
		Me.List1.Cursor = System.Windows.Forms.Cursors.Default
		Me.List1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.List1.ItemHeight = 18
		Me.List1.Location = New System.Drawing.Point(15, 101)
		Me.List1.Name = "List1"
		Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.List1.Size = New System.Drawing.Size(233, 148)
		Me.List1.TabIndex = 15
		Me.ToolTip1.SetToolTip(Me.List1, "Sayısal Loto Sonuç Listesi")
		'
		'Command9
		'
		Me.Command9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.Command9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command9.Location = New System.Drawing.Point(191, 291)
		Me.Command9.Name = "Command9"
		Me.Command9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command9.Size = New System.Drawing.Size(57, 25)
		Me.Command9.TabIndex = 14
		Me.Command9.Text = "Kapat"
		Me.ToolTip1.SetToolTip(Me.Command9, "Kapat")
		Me.Command9.UseVisualStyleBackColor = False
		'
		'Command8
		'
		Me.Command8.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.Command8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command8.Location = New System.Drawing.Point(79, 259)
		Me.Command8.Name = "Command8"
		Me.Command8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command8.Size = New System.Drawing.Size(105, 25)
		Me.Command8.TabIndex = 13
		Me.Command8.Text = "Tekrar Sayıları"
		Me.ToolTip1.SetToolTip(Me.Command8, "Çıkan Topların Tekrar Sayıları")
		Me.Command8.UseVisualStyleBackColor = False
		'
		'Command7
		'
		Me.Command7.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command7.Location = New System.Drawing.Point(135, 291)
		Me.Command7.Name = "Command7"
		Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command7.Size = New System.Drawing.Size(49, 25)
		Me.Command7.TabIndex = 12
		Me.Command7.Text = "Sil"
		Me.ToolTip1.SetToolTip(Me.Command7, "Aktif Kayıtı Sil ('F4' tuşu tüm kayıtları siler)")
		Me.Command7.UseVisualStyleBackColor = False
		'
		'Command6
		'
		Me.Command6.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command6.Location = New System.Drawing.Point(79, 291)
		Me.Command6.Name = "Command6"
		Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command6.Size = New System.Drawing.Size(49, 25)
		Me.Command6.TabIndex = 11
		Me.Command6.Text = "Kayıtla"
		Me.ToolTip1.SetToolTip(Me.Command6, "Kayıtla")
		Me.Command6.UseVisualStyleBackColor = False
		'
		'Command5
		'
		Me.Command5.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.Location = New System.Drawing.Point(15, 291)
		Me.Command5.Name = "Command5"
		Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command5.Size = New System.Drawing.Size(57, 25)
		Me.Command5.TabIndex = 10
		Me.Command5.Text = "Yeni"
		Me.ToolTip1.SetToolTip(Me.Command5, "Yeni Kayıt")
		Me.Command5.UseVisualStyleBackColor = False
		'
		'_Text1_5
		'
		Me._Text1_5.AcceptsReturn = True
		Me._Text1_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me._Text1_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_5, CType(5, Short))
		Me._Text1_5.Location = New System.Drawing.Point(215, 71)
		Me._Text1_5.MaxLength = 2
		Me._Text1_5.Name = "_Text1_5"
		Me._Text1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_5.Size = New System.Drawing.Size(33, 24)
		Me._Text1_5.TabIndex = 5
		Me._Text1_5.Text = "0"
		Me._Text1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text1_5, "Hücre 6")
		'
		'_Text1_4
		'
		Me._Text1_4.AcceptsReturn = True
		Me._Text1_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me._Text1_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_4, CType(4, Short))
		Me._Text1_4.Location = New System.Drawing.Point(175, 71)
		Me._Text1_4.MaxLength = 2
		Me._Text1_4.Name = "_Text1_4"
		Me._Text1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_4.Size = New System.Drawing.Size(33, 24)
		Me._Text1_4.TabIndex = 4
		Me._Text1_4.Text = "0"
		Me._Text1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text1_4, "Hücre 5")
		'
		'_Text1_3
		'
		Me._Text1_3.AcceptsReturn = True
		Me._Text1_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
		Me._Text1_3.Location = New System.Drawing.Point(135, 71)
		Me._Text1_3.MaxLength = 2
		Me._Text1_3.Name = "_Text1_3"
		Me._Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_3.Size = New System.Drawing.Size(33, 24)
		Me._Text1_3.TabIndex = 3
		Me._Text1_3.Text = "0"
		Me._Text1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text1_3, "Hücre 4")
		'
		'_Text1_2
		'
		Me._Text1_2.AcceptsReturn = True
		Me._Text1_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
		Me._Text1_2.Location = New System.Drawing.Point(95, 71)
		Me._Text1_2.MaxLength = 2
		Me._Text1_2.Name = "_Text1_2"
		Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_2.Size = New System.Drawing.Size(33, 24)
		Me._Text1_2.TabIndex = 2
		Me._Text1_2.Text = "0"
		Me._Text1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text1_2, "Hücre 3")
		'
		'_Text1_1
		'
		Me._Text1_1.AcceptsReturn = True
		Me._Text1_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
		Me._Text1_1.Location = New System.Drawing.Point(55, 71)
		Me._Text1_1.MaxLength = 2
		Me._Text1_1.Name = "_Text1_1"
		Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_1.Size = New System.Drawing.Size(33, 24)
		Me._Text1_1.TabIndex = 1
		Me._Text1_1.Text = "0"
		Me._Text1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text1_1, "Hücre 2")
		'
		'_Text1_0
		'
		Me._Text1_0.AcceptsReturn = True
		Me._Text1_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
		Me._Text1_0.Location = New System.Drawing.Point(15, 71)
		Me._Text1_0.MaxLength = 2
		Me._Text1_0.Name = "_Text1_0"
		Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_0.Size = New System.Drawing.Size(33, 24)
		Me._Text1_0.TabIndex = 0
		Me._Text1_0.Text = "0"
		Me._Text1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text1_0, "Hücre 1")
		'
		'Combo3
		'
		Me.Combo3.BackColor = System.Drawing.SystemColors.Window
		Me.Combo3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Combo3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.Location = New System.Drawing.Point(194, 39)
		Me.Combo3.Name = "Combo3"
		Me.Combo3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Combo3.Size = New System.Drawing.Size(54, 24)
		Me.Combo3.TabIndex = 19
		Me.Combo3.Text = "0"
		Me.ToolTip1.SetToolTip(Me.Combo3, "Yıl")
		'
		'Combo2
		'
		Me.Combo2.BackColor = System.Drawing.SystemColors.Window
		Me.Combo2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Combo2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.Location = New System.Drawing.Point(148, 39)
		Me.Combo2.Name = "Combo2"
		Me.Combo2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Combo2.Size = New System.Drawing.Size(40, 24)
		Me.Combo2.TabIndex = 18
		Me.Combo2.Text = "0"
		Me.ToolTip1.SetToolTip(Me.Combo2, "Ay")
		'
		'Combo1
		'
		Me.Combo1.BackColor = System.Drawing.SystemColors.Window
		Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Combo1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.Location = New System.Drawing.Point(102, 39)
		Me.Combo1.Name = "Combo1"
		Me.Combo1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Combo1.Size = New System.Drawing.Size(40, 24)
		Me.Combo1.TabIndex = 17
		Me.Combo1.Text = "0"
		Me.ToolTip1.SetToolTip(Me.Combo1, "Gün")
		'
		'Command4
		'
		Me.Command4.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Image = CType(resources.GetObject("Command4.Image"), System.Drawing.Image)
		Me.Command4.Location = New System.Drawing.Point(223, 259)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(25, 25)
		Me.Command4.TabIndex = 26
		Me.Command4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.Command4, "Son Kayıt")
		Me.Command4.UseVisualStyleBackColor = False
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Image = CType(resources.GetObject("Command3.Image"), System.Drawing.Image)
		Me.Command3.Location = New System.Drawing.Point(191, 259)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(25, 25)
		Me.Command3.TabIndex = 25
		Me.Command3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.Command3, "Sonraki Kayıt")
		Me.Command3.UseVisualStyleBackColor = False
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Image = CType(resources.GetObject("Command2.Image"), System.Drawing.Image)
		Me.Command2.Location = New System.Drawing.Point(47, 259)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(25, 25)
		Me.Command2.TabIndex = 24
		Me.Command2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.Command2, "Önceki Kayıt")
		Me.Command2.UseVisualStyleBackColor = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Image = CType(resources.GetObject("Command1.Image"), System.Drawing.Image)
		Me.Command1.Location = New System.Drawing.Point(15, 259)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(25, 25)
		Me.Command1.TabIndex = 23
		Me.Command1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.Command1, "İlk Kayıt")
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(15, 43)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(73, 17)
		Me.Label2.TabIndex = 20
		Me.Label2.Text = "Çekiliş Tarihi:"
		'
		'MenuStrip1
		'
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DosyaToolStripMenuItem, Me.DonusumToolStripMenuItem, Me.CiktiToolStripMenuItem, Me.YardimToolStripMenuItem})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(264, 24)
		Me.MenuStrip1.TabIndex = 21
		Me.MenuStrip1.Text = "MenuStrip1"
		'
		'DosyaToolStripMenuItem
		'
		Me.DosyaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YeniToolStripMenuItem, Me.KayitlaToolStripMenuItem, Me.SilToolStripMenuItem, Me.DosyaSilToolStripMenuItem})
		Me.DosyaToolStripMenuItem.Name = "DosyaToolStripMenuItem"
		Me.DosyaToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
		Me.DosyaToolStripMenuItem.Text = "Dosya"
		'
		'YeniToolStripMenuItem
		'
		Me.YeniToolStripMenuItem.Name = "YeniToolStripMenuItem"
		Me.YeniToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
		Me.YeniToolStripMenuItem.Text = "Yeni sonuç ekle (F1)"
		'
		'KayitlaToolStripMenuItem
		'
		Me.KayitlaToolStripMenuItem.Name = "KayitlaToolStripMenuItem"
		Me.KayitlaToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
		Me.KayitlaToolStripMenuItem.Text = "Aktif sonucu kayıtla (F2)"
		'
		'SilToolStripMenuItem
		'
		Me.SilToolStripMenuItem.Name = "SilToolStripMenuItem"
		Me.SilToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
		Me.SilToolStripMenuItem.Text = "Aktif sonucu sil (F3)"
		'
		'DosyaSilToolStripMenuItem
		'
		Me.DosyaSilToolStripMenuItem.Name = "DosyaSilToolStripMenuItem"
		Me.DosyaSilToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
		Me.DosyaSilToolStripMenuItem.Text = "Tüm sonuçları sil (F4)"
		'
		'DonusumToolStripMenuItem
		'
		Me.DonusumToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TekrarToolStripMenuItem, Me.LstYapToolStripMenuItem, Me.Ysk6EkleToolStripMenuItem})
		Me.DonusumToolStripMenuItem.Name = "DonusumToolStripMenuItem"
		Me.DonusumToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
		Me.DonusumToolStripMenuItem.Text = "Dönüşüm"
		'
		'TekrarToolStripMenuItem
		'
		Me.TekrarToolStripMenuItem.Name = "TekrarToolStripMenuItem"
		Me.TekrarToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
		Me.TekrarToolStripMenuItem.Text = "Tekrar sayılarını göster (F5)"
		'
		'LstYapToolStripMenuItem
		'
		Me.LstYapToolStripMenuItem.Name = "LstYapToolStripMenuItem"
		Me.LstYapToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
		Me.LstYapToolStripMenuItem.Text = "Sonuçları kombinasyon listesi yap (F6)"
		'
		'Ysk6EkleToolStripMenuItem
		'
		Me.Ysk6EkleToolStripMenuItem.Name = "Ysk6EkleToolStripMenuItem"
		Me.Ysk6EkleToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
		Me.Ysk6EkleToolStripMenuItem.Text = "Sonuçları yasak altılılara ekle (F7)"
		'
		'CiktiToolStripMenuItem
		'
		Me.CiktiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TXTyapToolStripMenuItem, Me.YazdirToolStripMenuItem})
		Me.CiktiToolStripMenuItem.Name = "CiktiToolStripMenuItem"
		Me.CiktiToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
		Me.CiktiToolStripMenuItem.Text = "Çıktı"
		'
		'TXTyapToolStripMenuItem
		'
		Me.TXTyapToolStripMenuItem.Name = "TXTyapToolStripMenuItem"
		Me.TXTyapToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
		Me.TXTyapToolStripMenuItem.Text = "Sonuçları TXT dosyasına yaz (F8)"
		'
		'YazdirToolStripMenuItem
		'
		Me.YazdirToolStripMenuItem.Name = "YazdirToolStripMenuItem"
		Me.YazdirToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
		Me.YazdirToolStripMenuItem.Text = "Sonuçları yazıcıya gönder (F9)"
		'
		'YardimToolStripMenuItem
		'
		Me.YardimToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.F10ToolStripMenuItem, Me.F11ToolStripMenuItem})
		Me.YardimToolStripMenuItem.Name = "YardimToolStripMenuItem"
		Me.YardimToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
		Me.YardimToolStripMenuItem.Text = "Yardım"
		'
		'F10ToolStripMenuItem
		'
		Me.F10ToolStripMenuItem.Name = "F10ToolStripMenuItem"
		Me.F10ToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
		Me.F10ToolStripMenuItem.Text = "Komut tuşları (F10)"
		'
		'F11ToolStripMenuItem
		'
		Me.F11ToolStripMenuItem.Name = "F11ToolStripMenuItem"
		Me.F11ToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
		Me.F11ToolStripMenuItem.Text = "Sonuçlar açıklaması (F11)"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Black
		Me.Label3.Location = New System.Drawing.Point(1, 25)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(272, 1)
		Me.Label3.TabIndex = 22
		Me.Label3.Text = "Label3"
		'
		'PrintDialog1
		'
		Me.PrintDialog1.UseEXDialog = True
		'
		'frmResults
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(264, 335)
		Me.Controls.Add(Me.Command4)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Combo3)
		Me.Controls.Add(Me.Combo2)
		Me.Controls.Add(Me.Combo1)
		Me.Controls.Add(Me.List1)
		Me.Controls.Add(Me.Command9)
		Me.Controls.Add(Me.Command8)
		Me.Controls.Add(Me.Command7)
		Me.Controls.Add(Me.Command6)
		Me.Controls.Add(Me.Command5)
		Me.Controls.Add(Me._Text1_5)
		Me.Controls.Add(Me._Text1_4)
		Me.Controls.Add(Me._Text1_3)
		Me.Controls.Add(Me._Text1_2)
		Me.Controls.Add(Me._Text1_1)
		Me.Controls.Add(Me._Text1_0)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.MenuStrip1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MainMenuStrip = Me.MenuStrip1
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmResults"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = " 6/49 Çıkan Kolonlar"
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents DosyaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents YeniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents KayitlaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents SilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DosyaSilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DonusumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents TekrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents LstYapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents Ysk6EkleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents CiktiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents TXTyapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents YazdirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents YardimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents F10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents F11ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
	Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
#End Region
End Class
