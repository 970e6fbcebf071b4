<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmYSK6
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
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYSK6))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.KombinasyonMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YeniYsk6MenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AkkDegMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KolonSilMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Ysk6SilMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.ESCMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DosyaMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveLstMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YardimMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FKeysMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Ysk6HlpMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Panel1.Location = New System.Drawing.Point(-2, 402)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(288, 25)
        Me.Panel1.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Panel1, "SKORLOTO u7.1 © Deniz Kaya - 2006")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KombinasyonMenuItem, Me.DosyaMenuItem, Me.YardimMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(284, 24)
        Me.MenuStrip1.TabIndex = 16
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'KombinasyonMenuItem
        '
        Me.KombinasyonMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YeniYsk6MenuItem, Me.AkkDegMenuItem, Me.KolonSilMenuItem, Me.Ysk6SilMenuItem, Me.ToolStripMenuItem2, Me.ESCMenuItem})
        Me.KombinasyonMenuItem.Name = "KombinasyonMenuItem"
        Me.KombinasyonMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.KombinasyonMenuItem.Text = "Kombinasyon"
        '
        'YeniYsk6MenuItem
        '
        Me.YeniYsk6MenuItem.Name = "YeniYsk6MenuItem"
        Me.YeniYsk6MenuItem.Size = New System.Drawing.Size(223, 22)
        Me.YeniYsk6MenuItem.Text = "Yeni bir yasak altılı ekle (F1)"
        '
        'AkkDegMenuItem
        '
        Me.AkkDegMenuItem.Name = "AkkDegMenuItem"
        Me.AkkDegMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.AkkDegMenuItem.Text = "Seçilecek kolonu değiştir (F2)"
        '
        'KolonSilMenuItem
        '
        Me.KolonSilMenuItem.Name = "KolonSilMenuItem"
        Me.KolonSilMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.KolonSilMenuItem.Text = "Seçilecek kolonu sil (F3)"
        '
        'Ysk6SilMenuItem
        '
        Me.Ysk6SilMenuItem.Name = "Ysk6SilMenuItem"
        Me.Ysk6SilMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.Ysk6SilMenuItem.Text = "Tüm yasak altılıları sil (F4)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(220, 6)
        '
        'ESCMenuItem
        '
        Me.ESCMenuItem.Name = "ESCMenuItem"
        Me.ESCMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.ESCMenuItem.Text = "Çıkış (ESC)"
        '
        'DosyaMenuItem
        '
        Me.DosyaMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveLstMenuItem, Me.PrintMenuItem})
        Me.DosyaMenuItem.Name = "DosyaMenuItem"
        Me.DosyaMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.DosyaMenuItem.Text = "Dosya"
        '
        'PrintMenuItem
        '
        Me.PrintMenuItem.Name = "PrintMenuItem"
        Me.PrintMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.PrintMenuItem.Text = "Dosyaya Yazdır / Yazıcıya gönder (F6)"
        '
        'SaveLstMenuItem
        '
        Me.SaveLstMenuItem.Name = "SaveLstMenuItem"
        Me.SaveLstMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.SaveLstMenuItem.Text = "Kombinasyon listesi olarak kayıtla (F5)"
        '
        'YardimMenuItem
        '
        Me.YardimMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FKeysMenuItem, Me.Ysk6HlpMenuItem})
        Me.YardimMenuItem.Name = "YardimMenuItem"
        Me.YardimMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.YardimMenuItem.Text = "Yardım"
        '
        'FKeysMenuItem
        '
        Me.FKeysMenuItem.Name = "FKeysMenuItem"
        Me.FKeysMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.FKeysMenuItem.Text = "Fonksiyon Tuşları (F10)"
        '
        'Ysk6HlpMenuItem
        '
        Me.Ysk6HlpMenuItem.Name = "Ysk6HlpMenuItem"
        Me.Ysk6HlpMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.Ysk6HlpMenuItem.Text = "Yasak Altılılar (F11)"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 369)
        Me.Label1.TabIndex = 4
        '
        'frmYSK6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(284, 425)
        Me.Controls.Add(Me.Panel1)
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
        Me.Name = "frmYSK6"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = " Yasak Kombinasyonlar"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DosyaMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KombinasyonMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YardimMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YeniYsk6MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AkkDegMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KolonSilMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ysk6SilMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveLstMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FKeysMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ysk6HlpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ESCMenuItem As System.Windows.Forms.ToolStripMenuItem
#End Region 
End Class
