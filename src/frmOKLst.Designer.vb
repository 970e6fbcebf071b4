<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOKLst
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOKLst))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.OKLstMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewOKMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ModifyOKMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteOKMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OKLDeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HitStatusMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.ESCMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OKLFileMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GenYS2MenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddYskMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OKLHelpMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FKeysMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutOKLMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Panel1.Location = New System.Drawing.Point(-2, 401)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(288, 25)
        Me.Panel1.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.Panel1, "SKORLOTO u7.1 © Deniz Kaya - 2006")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 369)
        Me.Label1.TabIndex = 17
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OKLstMenuItem, Me.OKLFileMenuItem, Me.OKLHelpMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(284, 24)
        Me.MenuStrip1.TabIndex = 19
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OKLstMenuItem
        '
        Me.OKLstMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewOKMenuItem, Me.ModifyOKMenuItem, Me.DeleteOKMenuItem, Me.OKLDeleteMenuItem, Me.HitStatusMenuItem, Me.ToolStripMenuItem2, Me.ESCMenuItem})
        Me.OKLstMenuItem.Name = "OKLstMenuItem"
        Me.OKLstMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.OKLstMenuItem.Text = "Oynananlar"
        '
        'NewOKMenuItem
        '
        Me.NewOKMenuItem.Name = "NewOKMenuItem"
        Me.NewOKMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.NewOKMenuItem.Text = "Yeni bir kolon ekle (F1)"
        '
        'ModifyOKMenuItem
        '
        Me.ModifyOKMenuItem.Name = "ModifyOKMenuItem"
        Me.ModifyOKMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.ModifyOKMenuItem.Text = "Seçilecek kolonu değiştir (F2)"
        '
        'DeleteOKMenuItem
        '
        Me.DeleteOKMenuItem.Name = "DeleteOKMenuItem"
        Me.DeleteOKMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.DeleteOKMenuItem.Text = "Seçilecek kolonu sil (F3)"
        '
        'OKLDeleteMenuItem
        '
        Me.OKLDeleteMenuItem.Name = "OKLDeleteMenuItem"
        Me.OKLDeleteMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.OKLDeleteMenuItem.Text = "Tüm oynanlar listesini sil (F4)"
        '
        'HitStatusMenuItem
        '
        Me.HitStatusMenuItem.Name = "HitStatusMenuItem"
        Me.HitStatusMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.HitStatusMenuItem.Text = "İsabet durumunu göster (F5)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(221, 6)
        '
        'ESCMenuItem
        '
        Me.ESCMenuItem.Name = "ESCMenuItem"
        Me.ESCMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.ESCMenuItem.Text = "Çıkış (ESC)"
        '
        'OKLFileMenuItem
        '
        Me.OKLFileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GenYS2MenuItem, Me.AddYskMenuItem, Me.PrintMenuItem})
        Me.OKLFileMenuItem.Name = "OKLFileMenuItem"
        Me.OKLFileMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.OKLFileMenuItem.Text = "Dosya"
        '
        'GenYS2MenuItem
        '
        Me.GenYS2MenuItem.Name = "GenYS2MenuItem"
        Me.GenYS2MenuItem.Size = New System.Drawing.Size(267, 22)
        Me.GenYS2MenuItem.Text = "Otomatik Yasak İkililer Oluştur (F6)"
        '
        'AddYskMenuItem
        '
        Me.AddYskMenuItem.Name = "AddYskMenuItem"
        Me.AddYskMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.AddYskMenuItem.Text = "Oynananları Yasak Altılılara ekle (F7)"
        '
        'PrintMenuItem
        '
        Me.PrintMenuItem.Name = "PrintMenuItem"
        Me.PrintMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.PrintMenuItem.Text = "Dosyaya Yazdır / Yazıcıya gönder (F8)"
        '
        'OKLHelpMenuItem
        '
        Me.OKLHelpMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FKeysMenuItem, Me.AboutOKLMenuItem})
        Me.OKLHelpMenuItem.Name = "OKLHelpMenuItem"
        Me.OKLHelpMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.OKLHelpMenuItem.Text = "Yardım"
        '
        'FKeysMenuItem
        '
        Me.FKeysMenuItem.Name = "FKeysMenuItem"
        Me.FKeysMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.FKeysMenuItem.Text = "Fonksiyon Tuşları (F10)"
        '
        'AboutOKLMenuItem
        '
        Me.AboutOKLMenuItem.Name = "AboutOKLMenuItem"
        Me.AboutOKLMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.AboutOKLMenuItem.Text = "Oynanan Kolonlar (F11)"
        '
        'frmOKLst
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
        Me.Name = "frmOKLst"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Oynanan Kolonlar Listesi"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OKLstMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewOKMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifyOKMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteOKMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OKLDeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ESCMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OKLFileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenYS2MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddYskMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OKLHelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FKeysMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutOKLMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HitStatusMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
