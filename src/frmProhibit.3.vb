' Declares the controls and menu items of frmProhibit as public WithEvents fields in one part of a
' partial form class, and every other part of the class shares these fields. The fields hold
' labels, group boxes, radio buttons, check boxes, two text boxes and tool-strip menu items. Any
' part of the class can attach handlers to them through Handles clauses. Nothing here creates or
' lays out a control, so each field stays Nothing until an instance is assigned to it.
#Region "Imports"

Imports System
Imports VB = Microsoft.VisualBasic
#End Region

Partial Friend Class frmProhibit
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Any code holding the form can reach these Public WithEvents fields. Reassigning one detaches
    ''' its Handles-bound handlers from the old control and attaches them to the new one.
    ''' </summary>
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Frame9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons exclude each other only among siblings in the same parent container. The
    ''' container each option is added to decides which options form one group, not its name or its
    ''' place in this list.
    ''' </summary>
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents Option3 As System.Windows.Forms.RadioButton
    Public WithEvents Option4 As System.Windows.Forms.RadioButton
    Public WithEvents Option5 As System.Windows.Forms.RadioButton
    Public WithEvents Option10 As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents Option27 As System.Windows.Forms.RadioButton
    Public WithEvents Option26 As System.Windows.Forms.RadioButton
    Public WithEvents Option25 As System.Windows.Forms.RadioButton
    Public WithEvents Option24 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The order of these declarations sets neither the tab order nor the screen position of the
    ''' check boxes. Those come from the properties and the container given to each control.
    ''' </summary>
    Public WithEvents Check1_15 As System.Windows.Forms.CheckBox
    Public WithEvents Check1_22 As System.Windows.Forms.CheckBox
    Public WithEvents Check1_21 As System.Windows.Forms.CheckBox
    Public WithEvents Check1_20 As System.Windows.Forms.CheckBox
    Public WithEvents Check1_19 As System.Windows.Forms.CheckBox
    Public WithEvents Check1_18 As System.Windows.Forms.CheckBox
    Public WithEvents Check1_17 As System.Windows.Forms.CheckBox
    Public WithEvents Check1_16 As System.Windows.Forms.CheckBox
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
    Public WithEvents Check2n As System.Windows.Forms.CheckBox
    Public WithEvents Check3n As System.Windows.Forms.CheckBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Option7 As System.Windows.Forms.RadioButton
    Public WithEvents Option8 As System.Windows.Forms.RadioButton
    Public WithEvents Option9 As System.Windows.Forms.RadioButton
    Public WithEvents Option6 As System.Windows.Forms.RadioButton
    Public WithEvents Option11 As System.Windows.Forms.RadioButton
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Check3 As System.Windows.Forms.CheckBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents Frame10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A ToolStripMenuItem appears only once it is added to a menu strip or to another item's
    ''' DropDownItems, so these fields alone set no menu hierarchy.
    ''' </summary>
    Public WithEvents mnuLoadFilters As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSaveFilters As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFilters As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEliminateList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuShowList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuGenerateList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDeleteList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuShowRes As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuApplyBag As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuApplyBanko As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSaveBalls As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuResult As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuShowPlayingList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuShowScores As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuOynananlar As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuYasak2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuYasak6 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuYasaklar As System.Windows.Forms.ToolStripMenuItem
End Class
