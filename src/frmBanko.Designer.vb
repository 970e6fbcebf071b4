<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmBanko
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
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Text1_5 As System.Windows.Forms.TextBox
	Public WithEvents Text1_4 As System.Windows.Forms.TextBox
	Public WithEvents Text1_3 As System.Windows.Forms.TextBox
	Public WithEvents Text1_2 As System.Windows.Forms.TextBox
	Public WithEvents Text1_1 As System.Windows.Forms.TextBox
	Public WithEvents Option6 As System.Windows.Forms.RadioButton
	Public WithEvents Option5 As System.Windows.Forms.RadioButton
	Public WithEvents Option4 As System.Windows.Forms.RadioButton
	Public WithEvents Option3 As System.Windows.Forms.RadioButton
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents mnuUygula As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuSil As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuL1 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuKapat As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuSecim As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuYukle As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuKayitla As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDosya As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuFunctionKeys As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuBankoNedir As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuYardim As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBanko))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command4 = New System.Windows.Forms.Button
        Me.Command3 = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.Text1_5 = New System.Windows.Forms.TextBox
        Me.Text1_4 = New System.Windows.Forms.TextBox
        Me.Text1_3 = New System.Windows.Forms.TextBox
        Me.Text1_2 = New System.Windows.Forms.TextBox
        Me.Text1_1 = New System.Windows.Forms.TextBox
        Me.Option6 = New System.Windows.Forms.RadioButton
        Me.Option5 = New System.Windows.Forms.RadioButton
        Me.Option4 = New System.Windows.Forms.RadioButton
        Me.Option3 = New System.Windows.Forms.RadioButton
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuSecim = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuUygula = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSil = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuL1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuKapat = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDosya = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuYukle = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuKayitla = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuYardim = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFunctionKeys = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBankoNedir = New System.Windows.Forms.ToolStripMenuItem
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.SystemColors.Control
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Location = New System.Drawing.Point(161, 108)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(67, 25)
        Me.Command4.TabIndex = 15
        Me.Command4.Text = "Kayıtla"
        Me.ToolTip1.SetToolTip(Me.Command4, "Dosyaya Kayıtla")
        Me.Command4.UseVisualStyleBackColor = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(86, 108)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(67, 25)
        Me.Command3.TabIndex = 14
        Me.Command3.Text = "Yükle"
        Me.ToolTip1.SetToolTip(Me.Command3, "Dosyadan Yükle")
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(236, 108)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(67, 25)
        Me.Command2.TabIndex = 16
        Me.Command2.Text = "Kapat"
        Me.ToolTip1.SetToolTip(Me.Command2, "Çıkış")
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(11, 108)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(67, 25)
        Me.Command1.TabIndex = 13
        Me.Command1.Text = "Uygula"
        Me.ToolTip1.SetToolTip(Me.Command1, "Uygula")
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Text1_5
        '
        Me.Text1_5.AcceptsReturn = True
        Me.Text1_5.BackColor = System.Drawing.SystemColors.Window
        Me.Text1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1_5.Location = New System.Drawing.Point(269, 57)
        Me.Text1_5.MaxLength = 2
        Me.Text1_5.Name = "Text1_5"
        Me.Text1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1_5.Size = New System.Drawing.Size(32, 24)
        Me.Text1_5.TabIndex = 11
        Me.Text1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Text1_5, "5. Banko")
        '
        'Text1_4
        '
        Me.Text1_4.AcceptsReturn = True
        Me.Text1_4.BackColor = System.Drawing.SystemColors.Window
        Me.Text1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1_4.Location = New System.Drawing.Point(229, 57)
        Me.Text1_4.MaxLength = 2
        Me.Text1_4.Name = "Text1_4"
        Me.Text1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1_4.Size = New System.Drawing.Size(32, 24)
        Me.Text1_4.TabIndex = 10
        Me.Text1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Text1_4, "4. Banko")
        '
        'Text1_3
        '
        Me.Text1_3.AcceptsReturn = True
        Me.Text1_3.BackColor = System.Drawing.SystemColors.Window
        Me.Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1_3.Location = New System.Drawing.Point(189, 57)
        Me.Text1_3.MaxLength = 2
        Me.Text1_3.Name = "Text1_3"
        Me.Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1_3.Size = New System.Drawing.Size(32, 24)
        Me.Text1_3.TabIndex = 9
        Me.Text1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Text1_3, "3. Banko")
        '
        'Text1_2
        '
        Me.Text1_2.AcceptsReturn = True
        Me.Text1_2.BackColor = System.Drawing.SystemColors.Window
        Me.Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1_2.Location = New System.Drawing.Point(149, 57)
        Me.Text1_2.MaxLength = 2
        Me.Text1_2.Name = "Text1_2"
        Me.Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1_2.Size = New System.Drawing.Size(32, 24)
        Me.Text1_2.TabIndex = 8
        Me.Text1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Text1_2, "2. Banko")
        '
        'Text1_1
        '
        Me.Text1_1.AcceptsReturn = True
        Me.Text1_1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1_1.Location = New System.Drawing.Point(109, 57)
        Me.Text1_1.MaxLength = 2
        Me.Text1_1.Name = "Text1_1"
        Me.Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1_1.Size = New System.Drawing.Size(32, 24)
        Me.Text1_1.TabIndex = 7
        Me.Text1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Text1_1, "1. Banko")
        '
        'Option6
        '
        Me.Option6.BackColor = System.Drawing.SystemColors.Control
        Me.Option6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option6.Location = New System.Drawing.Point(274, 37)
        Me.Option6.Name = "Option6"
        Me.Option6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option6.Size = New System.Drawing.Size(27, 17)
        Me.Option6.TabIndex = 6
        Me.Option6.TabStop = True
        Me.Option6.Text = "5"
        Me.ToolTip1.SetToolTip(Me.Option6, "5")
        Me.Option6.UseVisualStyleBackColor = False
        '
        'Option5
        '
        Me.Option5.BackColor = System.Drawing.SystemColors.Control
        Me.Option5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.Location = New System.Drawing.Point(237, 37)
        Me.Option5.Name = "Option5"
        Me.Option5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option5.Size = New System.Drawing.Size(27, 17)
        Me.Option5.TabIndex = 5
        Me.Option5.TabStop = True
        Me.Option5.Text = "4"
        Me.ToolTip1.SetToolTip(Me.Option5, "4")
        Me.Option5.UseVisualStyleBackColor = False
        '
        'Option4
        '
        Me.Option4.BackColor = System.Drawing.SystemColors.Control
        Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.Location = New System.Drawing.Point(201, 37)
        Me.Option4.Name = "Option4"
        Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option4.Size = New System.Drawing.Size(27, 17)
        Me.Option4.TabIndex = 4
        Me.Option4.TabStop = True
        Me.Option4.Text = "3"
        Me.ToolTip1.SetToolTip(Me.Option4, "3")
        Me.Option4.UseVisualStyleBackColor = False
        '
        'Option3
        '
        Me.Option3.BackColor = System.Drawing.SystemColors.Control
        Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.Location = New System.Drawing.Point(165, 37)
        Me.Option3.Name = "Option3"
        Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option3.Size = New System.Drawing.Size(27, 17)
        Me.Option3.TabIndex = 3
        Me.Option3.TabStop = True
        Me.Option3.Text = "2"
        Me.ToolTip1.SetToolTip(Me.Option3, "2")
        Me.Option3.UseVisualStyleBackColor = False
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(129, 37)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(27, 17)
        Me.Option2.TabIndex = 2
        Me.Option2.TabStop = True
        Me.Option2.Text = "1"
        Me.ToolTip1.SetToolTip(Me.Option2, "1")
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.Checked = True
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(93, 37)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(27, 17)
        Me.Option1.TabIndex = 1
        Me.Option1.TabStop = True
        Me.Option1.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Option1, "0")
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(81, 17)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Banko Toplar :"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(81, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Banko Sayısı :"
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSecim, Me.mnuDosya, Me.mnuYardim})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(314, 24)
        Me.MainMenu1.TabIndex = 19
        '
        'mnuSecim
        '
        Me.mnuSecim.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUygula, Me.mnuSil, Me.mnuL1, Me.mnuKapat})
        Me.mnuSecim.Name = "mnuSecim"
        Me.mnuSecim.Size = New System.Drawing.Size(46, 20)
        Me.mnuSecim.Text = "Seçim"
        '
        'mnuUygula
        '
        Me.mnuUygula.Name = "mnuUygula"
        Me.mnuUygula.Size = New System.Drawing.Size(150, 22)
        Me.mnuUygula.Text = "Seçimi Uygula"
        '
        'mnuSil
        '
        Me.mnuSil.Name = "mnuSil"
        Me.mnuSil.Size = New System.Drawing.Size(150, 22)
        Me.mnuSil.Text = "Seçimi Sil"
        '
        'mnuL1
        '
        Me.mnuL1.Name = "mnuL1"
        Me.mnuL1.Size = New System.Drawing.Size(147, 6)
        '
        'mnuKapat
        '
        Me.mnuKapat.Name = "mnuKapat"
        Me.mnuKapat.Size = New System.Drawing.Size(150, 22)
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
        Me.mnuYardim.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFunctionKeys, Me.mnuBankoNedir})
        Me.mnuYardim.Name = "mnuYardim"
        Me.mnuYardim.Size = New System.Drawing.Size(51, 20)
        Me.mnuYardim.Text = "Yardım"
        '
        'mnuFunctionKeys
        '
        Me.mnuFunctionKeys.Name = "mnuFunctionKeys"
        Me.mnuFunctionKeys.Size = New System.Drawing.Size(223, 22)
        Me.mnuFunctionKeys.Text = "Fonksiyon Tuşları"
        '
        'mnuBankoNedir
        '
        Me.mnuBankoNedir.Name = "mnuBankoNedir"
        Me.mnuBankoNedir.Size = New System.Drawing.Size(223, 22)
        Me.mnuBankoNedir.Text = "Banko Nedir ve Niçin Kullanılır"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(0, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(320, 4)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(0, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(320, 4)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Label4"
        '
        'frmBanko
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(314, 145)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Text1_1)
        Me.Controls.Add(Me.Command4)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Text1_5)
        Me.Controls.Add(Me.Text1_4)
        Me.Controls.Add(Me.Text1_3)
        Me.Controls.Add(Me.Text1_2)
        Me.Controls.Add(Me.Option6)
        Me.Controls.Add(Me.Option5)
        Me.Controls.Add(Me.Option4)
        Me.Controls.Add(Me.Option3)
        Me.Controls.Add(Me.Option2)
        Me.Controls.Add(Me.Option1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 41)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBanko"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Banko"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
#End Region 
End Class
