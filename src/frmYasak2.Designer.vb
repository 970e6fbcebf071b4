Partial Class frmYasak2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents Check1_35 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_36 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_37 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_38 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_39 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_40 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_41 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_42 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_43 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_44 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_45 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_46 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_47 As System.Windows.Forms.CheckBox
	Public WithEvents Check1_48 As System.Windows.Forms.CheckBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
#End Region 
End Class
