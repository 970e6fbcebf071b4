Partial Friend Class frmProhibit
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents mnuTestShowRndColumn As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTestDoIt As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTestSaveOKL As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTestNewColumn As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTest As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPurpose As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMeanings As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFunctionKeys As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTavsiye As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
#End Region 
End Class
