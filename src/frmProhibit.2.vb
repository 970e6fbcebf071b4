' Holds the control fields, constructor and disposal logic of a Windows Forms dialog class that is
' split over several partial files. The constructor initialises the base Form and then calls
' InitializeComponent, which creates and lays out the controls declared below. Because every
' control is declared WithEvents, Handles clauses anywhere in the class can attach to its events.
' Dispose releases the components container only on an explicit dispose and then always defers to
' the base Form.
Partial Friend Class frmProhibit
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Fifty Short values: Visual Basic array bounds are inclusive, so S(49) gives indices 0
    ''' through 49, all starting at zero.
    ''' </summary>
    Private S(49) As Short

#Region "Windows Form Designer generated code "
	''' <summary>
	''' The debugger attribute marks this routine as non-user code, so stepping in the debugger
	''' passes over it.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		' The base Form must be constructed before InitializeComponent runs, because that routine
		' sets properties on the form itself and adds controls to it.
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only for an explicit Dispose call. On the finalizer path it is False,
		' so other managed objects are left alone because they may already be finalised.
		If Disposing Then
			' components is Nothing if no designer component needing disposal was created, so this
			' check avoids a NullReferenceException.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Runs on both the explicit and finalizer paths, so the Form's own handle and child
		' controls are always released.
		MyBase.Dispose(Disposing)
	End Sub
    ''' <summary>
    ''' WithEvents lets handler methods bind with Handles clauses. Assigning a new control to one of
    ''' these fields moves those handlers to the new instance.
    ''' </summary>
    Public WithEvents Command10 As System.Windows.Forms.Button
    Public WithEvents Command9 As System.Windows.Forms.Button
    Public WithEvents Command8 As System.Windows.Forms.Button
    ''' <summary>
    ''' The six text boxes form a group numbered 0 to 5. Their suffixes are index numbers, so code
    ''' that reaches them by number must use these exact names.
    ''' </summary>
    Public WithEvents Text3_5 As System.Windows.Forms.TextBox
    Public WithEvents Text3_4 As System.Windows.Forms.TextBox
    Public WithEvents Text3_3 As System.Windows.Forms.TextBox
    Public WithEvents Text3_2 As System.Windows.Forms.TextBox
    Public WithEvents Text3_1 As System.Windows.Forms.TextBox
    Public WithEvents Text3_0 As System.Windows.Forms.TextBox
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This check box group is numbered 1 to 13 with no index 0, so a loop over it starting at 0
    ''' would find no matching field.
    ''' </summary>
    Public WithEvents Check2_13 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_12 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_11 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_10 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_8 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_9 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_7 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_6 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_5 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_4 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_3 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_2 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_1 As System.Windows.Forms.CheckBox
    Public WithEvents Frame14 As System.Windows.Forms.GroupBox
    Public WithEvents Check4 As System.Windows.Forms.CheckBox
    Public WithEvents Frame13 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons are mutually exclusive only among siblings in the same parent container. Their
    ''' grouping therefore depends on the parent each one gets in InitializeComponent.
    ''' </summary>
    Public WithEvents Option20 As System.Windows.Forms.RadioButton
    Public WithEvents Option21 As System.Windows.Forms.RadioButton
    Public WithEvents Option22 As System.Windows.Forms.RadioButton
    Public WithEvents Option19 As System.Windows.Forms.RadioButton
    Public WithEvents Option23 As System.Windows.Forms.RadioButton
    Public WithEvents Frame12 As System.Windows.Forms.GroupBox
    Public WithEvents Option18 As System.Windows.Forms.RadioButton
    Public WithEvents Option14 As System.Windows.Forms.RadioButton
    Public WithEvents Option17 As System.Windows.Forms.RadioButton
    Public WithEvents Option16 As System.Windows.Forms.RadioButton
    Public WithEvents Option15 As System.Windows.Forms.RadioButton
    Public WithEvents Frame11 As System.Windows.Forms.GroupBox
    Public WithEvents Option13 As System.Windows.Forms.RadioButton
    Public WithEvents Option12 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' This group runs from index 0 to 34, 35 boxes in all. Indices 0 to 29 are declared in strides
    ''' of five (0, 5, 10 … 25, then 1, 6 …), and 30 to 34 come after Check6, so declaration order
    ''' does not follow index order.
    ''' </summary>
    Public WithEvents Check5_0 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_5 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_10 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_15 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_20 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_25 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_1 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_6 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_11 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_16 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_21 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_26 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_2 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_7 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_12 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_17 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_22 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_27 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_3 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_8 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_13 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_18 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_23 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_28 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_4 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_9 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_14 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_19 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_24 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_29 As System.Windows.Forms.CheckBox
    Public WithEvents Check6 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_34 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_33 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_32 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_31 As System.Windows.Forms.CheckBox
    Public WithEvents Check5_30 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These labels are declared WithEvents like the other controls, although they are mostly shown
    ''' as static text.
    ''' </summary>
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
#End Region
End Class
