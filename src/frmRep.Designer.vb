<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmRep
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
	Public WithEvents Line16 As System.Windows.Forms.Label
	Public WithEvents Line15 As System.Windows.Forms.Label
	Public WithEvents Label40 As System.Windows.Forms.Label
	Public WithEvents Label39 As System.Windows.Forms.Label
	Public WithEvents Label41 As System.Windows.Forms.Label
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents Label38 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents Line9 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Line8 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Line7 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Line6 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Shape2 As System.Windows.Forms.Label
	Public WithEvents Line14 As System.Windows.Forms.Label
	Public WithEvents Line13 As System.Windows.Forms.Label
	Public WithEvents Line12 As System.Windows.Forms.Label
	Public WithEvents Line11 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Line5 As System.Windows.Forms.Label
	Public WithEvents Shape1 As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents List2 As System.Windows.Forms.ListBox
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As System.Windows.Forms.Label
    '-----------------------------------------------------
    ' ! NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.
    ' Do not modify it using the code editor.
    '-----------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRep))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Line16 = New System.Windows.Forms.Label
        Me.Line15 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Line10 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Line9 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Line8 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Line7 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Line6 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Line14 = New System.Windows.Forms.Label
        Me.Line13 = New System.Windows.Forms.Label
        Me.Line12 = New System.Windows.Forms.Label
        Me.Line11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Shape1 = New System.Windows.Forms.Label
        Me.Shape2 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.List2 = New System.Windows.Forms.ListBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.List1 = New System.Windows.Forms.ListBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TekrarlarMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tekyazdirMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ikiliyazdirMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.EscMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DagilimMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToplamYazMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BenzerlikMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SonHaftaBenzMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToplamlarMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UcOlmayanMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToplamLimitMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YardimMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FKeysMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgramMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(0, 371)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(640, 28)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "   SKORLOTO 2005.NET Kombinatör    © Melvivik Tan   2001-2006"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label1, "SKORLOTO 417 Kombinatör u5.1")
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Line16)
        Me.Frame3.Controls.Add(Me.Line15)
        Me.Frame3.Controls.Add(Me.Label40)
        Me.Frame3.Controls.Add(Me.Label39)
        Me.Frame3.Controls.Add(Me.Label41)
        Me.Frame3.Controls.Add(Me.Label37)
        Me.Frame3.Controls.Add(Me.Label36)
        Me.Frame3.Controls.Add(Me.Label38)
        Me.Frame3.Controls.Add(Me.Line10)
        Me.Frame3.Controls.Add(Me.Label35)
        Me.Frame3.Controls.Add(Me.Label33)
        Me.Frame3.Controls.Add(Me.Label34)
        Me.Frame3.Controls.Add(Me.Line9)
        Me.Frame3.Controls.Add(Me.Label32)
        Me.Frame3.Controls.Add(Me.Label30)
        Me.Frame3.Controls.Add(Me.Label31)
        Me.Frame3.Controls.Add(Me.Line8)
        Me.Frame3.Controls.Add(Me.Label29)
        Me.Frame3.Controls.Add(Me.Label27)
        Me.Frame3.Controls.Add(Me.Label28)
        Me.Frame3.Controls.Add(Me.Line7)
        Me.Frame3.Controls.Add(Me.Label25)
        Me.Frame3.Controls.Add(Me.Label24)
        Me.Frame3.Controls.Add(Me.Label26)
        Me.Frame3.Controls.Add(Me.Line6)
        Me.Frame3.Controls.Add(Me.Label23)
        Me.Frame3.Controls.Add(Me.Label21)
        Me.Frame3.Controls.Add(Me.Label22)
        Me.Frame3.Controls.Add(Me.Line14)
        Me.Frame3.Controls.Add(Me.Line13)
        Me.Frame3.Controls.Add(Me.Line12)
        Me.Frame3.Controls.Add(Me.Line11)
        Me.Frame3.Controls.Add(Me.Label14)
        Me.Frame3.Controls.Add(Me.Label15)
        Me.Frame3.Controls.Add(Me.Label16)
        Me.Frame3.Controls.Add(Me.Label17)
        Me.Frame3.Controls.Add(Me.Label18)
        Me.Frame3.Controls.Add(Me.Label20)
        Me.Frame3.Controls.Add(Me.Line5)
        Me.Frame3.Controls.Add(Me.Line4)
        Me.Frame3.Controls.Add(Me.Line3)
        Me.Frame3.Controls.Add(Me.Line2)
        Me.Frame3.Controls.Add(Me.Line1)
        Me.Frame3.Controls.Add(Me.Label19)
        Me.Frame3.Controls.Add(Me.Label13)
        Me.Frame3.Controls.Add(Me.Label12)
        Me.Frame3.Controls.Add(Me.Label11)
        Me.Frame3.Controls.Add(Me.Label10)
        Me.Frame3.Controls.Add(Me.Label9)
        Me.Frame3.Controls.Add(Me.Label8)
        Me.Frame3.Controls.Add(Me.Label7)
        Me.Frame3.Controls.Add(Me.Label6)
        Me.Frame3.Controls.Add(Me.Label5)
        Me.Frame3.Controls.Add(Me.Label3)
        Me.Frame3.Controls.Add(Me.Label2)
        Me.Frame3.Controls.Add(Me.Label4)
        Me.Frame3.Controls.Add(Me.Shape1)
        Me.Frame3.Controls.Add(Me.Shape2)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(352, 35)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(273, 317)
        Me.Frame3.TabIndex = 5
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "6/49 Kombinasyon Dağılımı"
        '
        'Line16
        '
        Me.Line16.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line16.Location = New System.Drawing.Point(16, 288)
        Me.Line16.Name = "Line16"
        Me.Line16.Size = New System.Drawing.Size(240, 1)
        Me.Line16.TabIndex = 0
        '
        'Line15
        '
        Me.Line15.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line15.Location = New System.Drawing.Point(16, 264)
        Me.Line15.Name = "Line15"
        Me.Line15.Size = New System.Drawing.Size(240, 1)
        Me.Line15.TabIndex = 1
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(144, 272)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(41, 17)
        Me.Label40.TabIndex = 45
        Me.Label40.Text = "0"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(80, 272)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(41, 17)
        Me.Label39.TabIndex = 44
        Me.Label39.Text = "0"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(208, 272)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(41, 17)
        Me.Label41.TabIndex = 43
        Me.Label41.Text = "0"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(144, 248)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(41, 17)
        Me.Label37.TabIndex = 42
        Me.Label37.Text = "0"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(80, 248)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(41, 17)
        Me.Label36.TabIndex = 41
        Me.Label36.Text = "0"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(208, 248)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(41, 17)
        Me.Label38.TabIndex = 40
        Me.Label38.Text = "0"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line10
        '
        Me.Line10.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line10.Location = New System.Drawing.Point(16, 184)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(240, 1)
        Me.Line10.TabIndex = 46
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(208, 168)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(41, 17)
        Me.Label35.TabIndex = 39
        Me.Label35.Text = "0"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(80, 168)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(41, 17)
        Me.Label33.TabIndex = 38
        Me.Label33.Text = "0"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(144, 168)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(41, 17)
        Me.Label34.TabIndex = 37
        Me.Label34.Text = "0"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line9.Location = New System.Drawing.Point(16, 160)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(240, 1)
        Me.Line9.TabIndex = 47
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(208, 144)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(41, 17)
        Me.Label32.TabIndex = 36
        Me.Label32.Text = "0"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(80, 144)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(41, 17)
        Me.Label30.TabIndex = 35
        Me.Label30.Text = "0"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(144, 144)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(41, 17)
        Me.Label31.TabIndex = 34
        Me.Label31.Text = "0"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line8
        '
        Me.Line8.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line8.Location = New System.Drawing.Point(16, 136)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(240, 1)
        Me.Line8.TabIndex = 48
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(208, 120)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(41, 17)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = "0"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(80, 120)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(41, 17)
        Me.Label27.TabIndex = 32
        Me.Label27.Text = "0"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(144, 120)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(41, 17)
        Me.Label28.TabIndex = 31
        Me.Label28.Text = "0"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line7
        '
        Me.Line7.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line7.Location = New System.Drawing.Point(16, 112)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(240, 1)
        Me.Line7.TabIndex = 49
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(144, 96)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(41, 17)
        Me.Label25.TabIndex = 30
        Me.Label25.Text = "0"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(80, 96)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(41, 17)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "0"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(208, 96)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(41, 17)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "0"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.Location = New System.Drawing.Point(16, 88)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(240, 1)
        Me.Line6.TabIndex = 50
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(208, 72)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(41, 17)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "0"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(80, 72)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(41, 17)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "0"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(144, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(41, 17)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "0"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line14
        '
        Me.Line14.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line14.Location = New System.Drawing.Point(200, 216)
        Me.Line14.Name = "Line14"
        Me.Line14.Size = New System.Drawing.Size(1, 80)
        Me.Line14.TabIndex = 52
        '
        'Line13
        '
        Me.Line13.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line13.Location = New System.Drawing.Point(136, 216)
        Me.Line13.Name = "Line13"
        Me.Line13.Size = New System.Drawing.Size(1, 80)
        Me.Line13.TabIndex = 53
        '
        'Line12
        '
        Me.Line12.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line12.Location = New System.Drawing.Point(72, 216)
        Me.Line12.Name = "Line12"
        Me.Line12.Size = New System.Drawing.Size(1, 80)
        Me.Line12.TabIndex = 54
        '
        'Line11
        '
        Me.Line11.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line11.Location = New System.Drawing.Point(16, 240)
        Me.Line11.Name = "Line11"
        Me.Line11.Size = New System.Drawing.Size(240, 1)
        Me.Line11.TabIndex = 55
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(78, 212)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(55, 27)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "bir öncekiyle"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(142, 212)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(55, 27)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "iki öncekiyle"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(203, 212)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(60, 27)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "Maksimum Benzerlik"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(11, 247)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(60, 17)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Son Sonuç"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(20, 272)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(49, 17)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Tümü"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label20.Location = New System.Drawing.Point(16, 219)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(53, 17)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Benzerlik"
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line5.Location = New System.Drawing.Point(16, 64)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(240, 1)
        Me.Line5.TabIndex = 56
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(200, 24)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(1, 168)
        Me.Line4.TabIndex = 58
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(136, 24)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 168)
        Me.Line3.TabIndex = 59
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(72, 24)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 168)
        Me.Line2.TabIndex = 60
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(16, 40)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(240, 1)
        Me.Line1.TabIndex = 61
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label19.Location = New System.Drawing.Point(16, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(50, 17)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Guruplar"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(32, 168)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(41, 17)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "40-49"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(32, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(41, 17)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "30-39"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(32, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(41, 17)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "20-29"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(32, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(41, 17)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "10-19"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(32, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(41, 17)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "01-09"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(14, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(54, 17)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "TOPLAM"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(208, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(52, 17)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Ortalama"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(144, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(50, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Minimum"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(75, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(59, 17)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Maksimum"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(144, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(41, 17)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "21"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(80, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(41, 17)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "279"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(208, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(41, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "150"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Transparent
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(8, 16)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(257, 185)
        Me.Shape1.TabIndex = 57
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.Transparent
        Me.Shape2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape2.Location = New System.Drawing.Point(8, 208)
        Me.Shape2.Name = "Shape2"
        Me.Shape2.Size = New System.Drawing.Size(257, 97)
        Me.Shape2.TabIndex = 51
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.List2)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(178, 35)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(157, 317)
        Me.Frame2.TabIndex = 3
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "İki Top Tekrarları"
        '
        'List2
        '
        Me.List2.BackColor = System.Drawing.SystemColors.Window
        Me.List2.Cursor = System.Windows.Forms.Cursors.Default
        Me.List2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.List2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List2.ItemHeight = 16
        Me.List2.Location = New System.Drawing.Point(8, 16)
        Me.List2.Name = "List2"
        Me.List2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List2.Size = New System.Drawing.Size(140, 292)
        Me.List2.TabIndex = 4
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.List1)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(12, 35)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(157, 317)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Tek Top Tekrarları"
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.SystemColors.Window
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List1.ItemHeight = 16
        Me.List1.Location = New System.Drawing.Point(8, 16)
        Me.List1.Name = "List1"
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.Size = New System.Drawing.Size(140, 292)
        Me.List1.TabIndex = 2
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TekrarlarMenuItem, Me.DagilimMenuItem, Me.BenzerlikMenuItem, Me.ToplamlarMenuItem, Me.YardimMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(634, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TekrarlarMenuItem
        '
        Me.TekrarlarMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tekyazdirMenuItem, Me.ikiliyazdirMenuItem, Me.ToolStripMenuItem2, Me.EscMenuItem})
        Me.TekrarlarMenuItem.Name = "TekrarlarMenuItem"
        Me.TekrarlarMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.TekrarlarMenuItem.Text = "Tekrarlar"
        '
        'tekyazdirMenuItem
        '
        Me.tekyazdirMenuItem.Name = "tekyazdirMenuItem"
        Me.tekyazdirMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.tekyazdirMenuItem.Text = "Tek top tekrarlarını bastır/yazdır  (F1)"
        '
        'ikiliyazdirMenuItem
        '
        Me.ikiliyazdirMenuItem.Name = "ikiliyazdirMenuItem"
        Me.ikiliyazdirMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.ikiliyazdirMenuItem.Text = "İkili top tekrarlarını bastır/yazdır (F2)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(261, 6)
        '
        'EscMenuItem
        '
        Me.EscMenuItem.Name = "EscMenuItem"
        Me.EscMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.EscMenuItem.Text = "Çıkış"
        '
        'DagilimMenuItem
        '
        Me.DagilimMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToplamYazMenuItem})
        Me.DagilimMenuItem.Name = "DagilimMenuItem"
        Me.DagilimMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.DagilimMenuItem.Text = "Dağılımlar"
        '
        'ToplamYazMenuItem
        '
        Me.ToplamYazMenuItem.Name = "ToplamYazMenuItem"
        Me.ToplamYazMenuItem.Size = New System.Drawing.Size(287, 22)
        Me.ToplamYazMenuItem.Text = "Toplam, dağılım ve benzerlikleri yazdır (F3)"
        '
        'BenzerlikMenuItem
        '
        Me.BenzerlikMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SonHaftaBenzMenuItem})
        Me.BenzerlikMenuItem.Name = "BenzerlikMenuItem"
        Me.BenzerlikMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.BenzerlikMenuItem.Text = "Benzerlikler"
        '
        'SonHaftaBenzMenuItem
        '
        Me.SonHaftaBenzMenuItem.Name = "SonHaftaBenzMenuItem"
        Me.SonHaftaBenzMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.SonHaftaBenzMenuItem.Text = "Son hafta benzerliklerini göster (F4)"
        '
        'ToplamlarMenuItem
        '
        Me.ToplamlarMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UcOlmayanMenuItem, Me.ToplamLimitMenuItem})
        Me.ToplamlarMenuItem.Name = "ToplamlarMenuItem"
        Me.ToplamlarMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.ToplamlarMenuItem.Text = "Toplamlar"
        '
        'UcOlmayanMenuItem
        '
        Me.UcOlmayanMenuItem.Name = "UcOlmayanMenuItem"
        Me.UcOlmayanMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.UcOlmayanMenuItem.Text = "Uç olmayan toplam değerleri (F5)"
        '
        'ToplamLimitMenuItem
        '
        Me.ToplamLimitMenuItem.Name = "ToplamLimitMenuItem"
        Me.ToplamLimitMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.ToplamLimitMenuItem.Text = "Toplam sınırlarını kayıtla (F6)"
        '
        'YardimMenuItem
        '
        Me.YardimMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FKeysMenuItem, Me.ProgramMenuItem})
        Me.YardimMenuItem.Name = "YardimMenuItem"
        Me.YardimMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.YardimMenuItem.Text = "Yardım"
        '
        'FKeysMenuItem
        '
        Me.FKeysMenuItem.Name = "FKeysMenuItem"
        Me.FKeysMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.FKeysMenuItem.Text = "Fonksiyon tuşları (F10)"
        '
        'ProgramMenuItem
        '
        Me.ProgramMenuItem.Name = "ProgramMenuItem"
        Me.ProgramMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ProgramMenuItem.Text = "Program hakkında (F11)"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(0, 25)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(640, 1)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "Label42"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(0, 370)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(640, 1)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "Label43"
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument2
        '
        '
        'PrintDocument3
        '
        '
        'frmRep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(634, 399)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRep"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Top Tekrarları ve İstastistikler"
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Public WithEvents Line10 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
	Friend WithEvents Label42 As System.Windows.Forms.Label
	Friend WithEvents Label43 As System.Windows.Forms.Label
	Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
	Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument3 As System.Drawing.Printing.PrintDocument
    Friend WithEvents TekrarlarMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToplamlarMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BenzerlikMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YardimMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DagilimMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tekyazdirMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ikiliyazdirMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EscMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonHaftaBenzMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UcOlmayanMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToplamLimitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToplamYazMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FKeysMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramMenuItem As System.Windows.Forms.ToolStripMenuItem
#End Region
End Class
