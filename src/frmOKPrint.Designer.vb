<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmOKPrint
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
	Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
	Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Label3 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOKPrint))
		Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
		Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Option1 = New System.Windows.Forms.RadioButton
		Me.Option2 = New System.Windows.Forms.RadioButton
		Me.Label3 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.PrintDialog1.UseEXDialog = True
		Command1.BackColor = System.Drawing.SystemColors.Control
		Command1.Cursor = System.Windows.Forms.Cursors.Default
		Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Command1.Location = New System.Drawing.Point(134, 12)
		Command1.Name = "Command1"
		Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command1.Size = New System.Drawing.Size(64, 25)
		Command1.TabIndex = 4
		Command1.Text = "Yazdır"
		Command1.UseVisualStyleBackColor = False
		Command2.BackColor = System.Drawing.SystemColors.Control
		Command2.Cursor = System.Windows.Forms.Cursors.Default
		Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Command2.Location = New System.Drawing.Point(134, 45)
		Command2.Name = "Command2"
		Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command2.Size = New System.Drawing.Size(64, 25)
		Command2.TabIndex = 5
		Command2.Text = "Kapat"
		Command2.UseVisualStyleBackColor = False
		Option1.BackColor = System.Drawing.SystemColors.Control
		Option1.Checked = True
		Option1.Cursor = System.Windows.Forms.Cursors.Default
		Option1.ForeColor = System.Drawing.SystemColors.ControlText
		Option1.Location = New System.Drawing.Point(12, 26)
		Option1.Name = "Option1"
		Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option1.Size = New System.Drawing.Size(105, 17)
		Option1.TabIndex = 2
		Option1.TabStop = True
		Option1.Text = "Text Dosyası"
		Option1.UseVisualStyleBackColor = False
		Option2.BackColor = System.Drawing.SystemColors.Control
		Option2.Cursor = System.Windows.Forms.Cursors.Default
		Option2.ForeColor = System.Drawing.SystemColors.ControlText
		Option2.Location = New System.Drawing.Point(12, 48)
		Option2.Name = "Option2"
		Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option2.Size = New System.Drawing.Size(65, 17)
		Option2.TabIndex = 3
		Option2.TabStop = True
		Option2.Text = "Printer"
		Option2.UseVisualStyleBackColor = False
		Label3.BackColor = System.Drawing.SystemColors.Control
		Label3.Cursor = System.Windows.Forms.Cursors.Default
		Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Label3.Location = New System.Drawing.Point(1, 6)
		Label3.Name = "Label3"
		Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3.Size = New System.Drawing.Size(49, 17)
		Label3.TabIndex = 1
		Label3.Text = "Çıktı:"
		Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(212, 85)
		Me.Controls.Add(Command1)
		Me.Controls.Add(Command2)
		Me.Controls.Add(Option1)
		Me.Controls.Add(Option2)
		Me.Controls.Add(Label3)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.KeyPreview = True
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmOKPrint"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = " Oynanan Kolonlar"
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
