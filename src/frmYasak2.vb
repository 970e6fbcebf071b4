' Defines a Windows form whose controls are 35 check boxes, a menu strip with nested menu items,
' two labels, three buttons and a tooltip, plus five Short fields for per-instance state. The
' constructor builds every control through InitializeComponent, and Dispose releases the component
' container. Option Strict Off allows late binding and implicit narrowing conversions throughout
' the class.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmYasak2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' The control fields stay Nothing until InitializeComponent assigns them, so no code may touch
	''' a control before that call finishes.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only for an explicit Dispose call; on the finalizer path it is False,
		' and managed components must not be touched then.
		If Disposing Then
			' The container can be Nothing when no component needing it was created, so this check
			' prevents a NullReferenceException.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' This runs on both the explicit and the finalizer path, so the base form always releases
		' its own window resources.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' These are 35 separate fields numbered 0 to 34 in their names, not an array, so code that
	''' walks them must name each field or find it through the Controls collection.
	''' </summary>
	Public WithEvents Check1_0 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_1 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_2 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_3 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_4 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_5 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_6 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_7 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_8 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_9 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_10 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_11 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_12 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_13 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_14 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_15 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_16 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_17 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_18 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_19 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_20 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_21 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_22 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_23 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_24 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_25 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_26 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_27 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_28 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_29 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_30 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_31 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_32 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_33 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_34 As System.Windows.Forms.CheckBox
	''' <summary>
	''' WithEvents on the menu strip and its items lets Handles clauses attach their event handlers.
	''' </summary>
	Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Command5 As System.Windows.Forms.Button
	Friend WithEvents Command6 As System.Windows.Forms.Button
	Friend WithEvents Command7 As System.Windows.Forms.Button
	Friend WithEvents DosyaMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents YukleMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents KayitlaMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents TXTYazMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents YS2SilMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents YenileMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents Bu2liSilMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents Tum2liSilMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents Otomatik2liMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents YardimMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents FKeysMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents AboutYS2MenuItem As System.Windows.Forms.ToolStripMenuItem
#End Region
	''' <summary>
	''' These class-level Dim fields are Private, start at 0 for each new form, and hold values from
	''' -32768 to 32767, so arithmetic past that range raises an OverflowException.
	''' </summary>
	Dim AktifTop As Short
	Dim x As Short
	Dim y As Short
	Dim KayitNo As Short
	Dim EskiAktifTop As Short
End Class
