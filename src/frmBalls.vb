' Partial form class declaring the window's controls: a tooltip, four buttons and a menu strip
' whose items and separators are typed as ToolStrip parts. The constructor builds the form, then
' InitializeComponent creates and lays out these controls, and Dispose releases the component
' container that holds them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmBalls
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		' The base Form is constructed first, so InitializeComponent has a live form to add the
		' controls to.
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Owned components are released only on an explicit Dispose call; during finalization they
		' may already be gone.
		If Disposing Then
			' The container can be Nothing when no component needed one.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Base cleanup runs on both paths, whatever the Disposing flag.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets Handles clauses attach to these controls' events.
	''' </summary>
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents mnuUygula As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuL1 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuHepsi As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuHicbiri As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuL2 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuKapat As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuSecim As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuYukle As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuKayitla As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuDosya As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuFunctionKeys As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuNasil As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuYardim As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
#End Region
	''' <summary>
	''' Sixteen-bit fields, each holding -32768 through 32767, kept per form instance.
	''' </summary>
	Private x As Short
	Private y As Short
End Class
