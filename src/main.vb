Imports System.ComponentModel
Imports Microsoft.VisualBasic.PowerPacks


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class main
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes the control reachable from other code in the same assembly, and WithEvents lets
    ''' methods of this class attach to its events through a Handles clause; assigning another
    ''' control to the field moves those handlers to the new instance. Every control field declared
    ''' here follows that pattern. A NumericUpDown keeps a Decimal Value clamped between its own
    ''' Minimum and Maximum, so code that needs an Integer must convert it explicitly.
    ''' </summary>
    Friend WithEvents NumericUpDown12D As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown07D As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown11D As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown08D As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown09D As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox is a parent container: setting its Enabled or Visible property affects every
    ''' control placed inside it at once.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' SelectedIndex is -1 while no item is chosen, so code that indexes a list with it must handle
    ''' that case first.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Assigning the progress bar a Value outside its Minimum to Maximum range throws
    ''' ArgumentOutOfRangeException, so computed progress should be kept within those bounds before
    ''' it is set.
    ''' </summary>
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' These toolbar buttons act only through Click handlers bound via their WithEvents fields; the
    ''' separators between them carry no behaviour.
    ''' </summary>
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' ShowDialog returns DialogResult.Cancel when the user closes without choosing, and FileName
    ''' then keeps its previous value. The result must be checked before FileName is used.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' With OverwritePrompt left at its default, the save dialog itself asks for confirmation
    ''' before an existing file is chosen for replacement.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TabPage shows its controls only while it is the selected page of its TabControl, but those
    ''' controls keep existing and keep their values while hidden.
    ''' </summary>
    Friend WithEvents Test As System.Windows.Forms.TabPage
    ''' <summary>
    ''' CheckedChanged fires both on user clicks and when code assigns Checked, so any handler also
    ''' runs during programmatic updates of these boxes.
    ''' </summary>
    Friend WithEvents CheckBox08S As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox07S As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox06S As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox05S As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox04S As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox03S As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox02S As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Button raises Click for mouse and keyboard activation and also when code calls
    ''' PerformClick.
    ''' </summary>
    Friend WithEvents Bt_ResetDevice As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks shapes are not Controls themselves; each one belongs to a ShapeContainer, which
    ''' is the Control placed on the form and draws the shapes it owns.
    ''' </summary>
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShape8 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer7 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape12 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer6 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label60 As System.Windows.Forms.Label
    ''' <summary>
    ''' ValueChanged fires whether the value is changed by the user or by code, so setting several
    ''' of these numeric fields in a row runs each handler once per assignment.
    ''' </summary>
    Friend WithEvents NUD_Rpm_GearRatio_2_Input As System.Windows.Forms.NumericUpDown
    Friend WithEvents RBN_Rpm_GearRatio_2_A As System.Windows.Forms.RadioButton
    Friend WithEvents NUD_Rpm_GearRatio_2_Output As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_Rpm_RpmInput As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar holds an Integer Value that must lie between Minimum and Maximum, or the
    ''' assignment throws; Scroll fires only for user moves, while ValueChanged also fires when code
    ''' sets Value.
    ''' </summary>
    Friend WithEvents TBR_Rpm_InputRpm As System.Windows.Forms.TrackBar
    Friend WithEvents LBL_Rpm_GearInput As System.Windows.Forms.Label
    Friend WithEvents TBR_Rpm_InputGear As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each NumericUpDown clamps only to its own range, so nothing in these two controls keeps the
    ''' Min value below the Max value; any code that relies on that order has to check it.
    ''' </summary>
    Friend WithEvents NUD_Pump_PressSensVoltSet_Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_Pump_PressSensVoltSet_Min As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_Pump_AccuPressMon_SensVolt As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents NUD_Rpm_FinalDrive_B_Pinion As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_Rpm_FinalDrive_A_Pinion As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_Rpm_GearRatio_1_Ratio As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_GearRatio_7_Ratio As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_GearRatio_6_Ratio As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_GearRatio_5_Ratio As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_GearRatio_4_Ratio As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_GearRatio_3_Ratio As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_GearRatio_2_Ratio As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_FinalDrive_B_Ratio As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_FinalDrive_A_Ratio As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_CompareRPM As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_GearRatio_7_Total As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_GearRatio_6_Total As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_GearRatio_5_Total As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_GearRatio_4_Total As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_GearRatio_3_Total As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_GearRatio_2_Total As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_GearRatio_1_Total As System.Windows.Forms.Label
    Friend WithEvents LBL_Rpm_Rpm As System.Windows.Forms.Label
    Friend WithEvents CBX_Setup_Shifting_BlocOutForRevLight As System.Windows.Forms.CheckBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents NUD_Pump_PressSensVoltSet_MaxBar As System.Windows.Forms.NumericUpDown
    Friend WithEvents PNL_Pump_AccuPressMon_Min As System.Windows.Forms.Panel
    Friend WithEvents PNL_Pump_AccuPressMon_Max As System.Windows.Forms.Panel

#Region "Declaration des variables"

    ''' <summary>
    ''' These private fields hold state shared between the form's event handlers for as long as the
    ''' form lives; the Integers start at 0 and the Boolean at False until code assigns them.
    ''' </summary>
    Private LeverLast As Integer
    Private GearIndex As Integer
    Private RPMsetupDisable As Boolean
    Private RPMTest As Integer

    Private PointerAngle As Integer

#End Region

End Class
