' Declares a designer-generated Windows Forms form: a tooltip, labels, two buttons, two check
' boxes, a pair of radio buttons, tool-strip menu items with a separator, and form-level counters,
' flags and strings. Option Strict Off allows implicit narrowing conversions and late binding
' anywhere in this class.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmProhibit
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets any Handles clause in the class bind to these controls' events, and
	''' reassigning a field detaches handlers from the old control.
	''' </summary>
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Command3 As System.Windows.Forms.Button
	Friend WithEvents Command4 As System.Windows.Forms.Button
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents Check7 As System.Windows.Forms.CheckBox
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
	Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
	Friend WithEvents mnuBalls As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuLoadBalls As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuShowBag As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuShowBanko As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuSelectAllBalls As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuOKLRepetitions As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuRepetitions As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuLstRepetitions As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents SeparatorToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
#End Region 

	''' <summary>
	''' A single As clause covers every name in the list, so t, u and v are all Short, limited to
	''' -32768 through 32767; going past that raises an overflow at run time.
	''' </summary>
	Dim t, u, v As Short
	Dim w, x, y, z As Short
	Dim Hata As Boolean
	Dim A As Short
	''' <summary>
	''' B is Integer while A is Short, so arithmetic mixing them widens to Integer, and assigning
	''' such a result back to a Short narrows implicitly under Option Strict Off.
	''' </summary>
	Dim B As Integer
	Dim C As Short
	Dim D As Integer
	Dim E As Short
	Dim F, G, H As Integer
	Dim OD, SD As Short
	Dim OB As Integer
	Dim SB As Short
	Dim Tekrar, StepX As Short
	Dim HataNumarasi As Short
	Dim OLASILIK As Integer
	Dim KayitNo As Integer
	Dim SF As Short
	''' <summary>
	''' Both are String and hold Nothing until assigned.
	''' </summary>
	Dim BaslamaZamani, BitisZamani As String

End Class
