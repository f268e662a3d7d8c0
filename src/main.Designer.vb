Partial Class main
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.ShiftUp = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_EdtDw = New System.Windows.Forms.CheckBox()
        Me.CheckBox_EdtUp = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown16D = New System.Windows.Forms.NumericUpDown()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.NumericUpDown15D = New System.Windows.Forms.NumericUpDown()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.NumericUpDown13D = New System.Windows.Forms.NumericUpDown()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.NumericUpDown02D = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown07D = New System.Windows.Forms.NumericUpDown()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.CheckBox05D = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown14D = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.NumericUpDown03D = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown04D = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CheckBox04D = New System.Windows.Forms.CheckBox()
        Me.CheckBox03D = New System.Windows.Forms.CheckBox()
        Me.CheckBox02D = New System.Windows.Forms.CheckBox()
        Me.CheckBox01D = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown01D = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.NumericUpDown10D = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.NumericUpDown12D = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.NumericUpDown11D = New System.Windows.Forms.NumericUpDown()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.NumericUpDown08D = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown09D = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox01G = New System.Windows.Forms.CheckBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.NumericUpDown16U = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown15U = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown14U = New System.Windows.Forms.NumericUpDown()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.NumericUpDown13U = New System.Windows.Forms.NumericUpDown()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.NumericUpDown02U = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown07U = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumericUpDown04U = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CheckBox04U = New System.Windows.Forms.CheckBox()
        Me.CheckBox03U = New System.Windows.Forms.CheckBox()
        Me.CheckBox02U = New System.Windows.Forms.CheckBox()
        Me.CheckBox01U = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown01U = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.NumericUpDown03U = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10U = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumericUpDown12U = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NumericUpDown11U = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NumericUpDown08U = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown09U = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Setup = New System.Windows.Forms.TabPage()
        Me.Bt_Uploader = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.NumericUpDown04S = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox18S = New System.Windows.Forms.CheckBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.CheckBox16S = New System.Windows.Forms.CheckBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.BT_Set100 = New System.Windows.Forms.Button()
        Me.BT_Set0 = New System.Windows.Forms.Button()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.CheckBox13S = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.CheckBox08S = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.CheckBox15S = New System.Windows.Forms.CheckBox()
        Me.CheckBox10S = New System.Windows.Forms.CheckBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.NumericUpDown02S = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox07S = New System.Windows.Forms.CheckBox()
        Me.Bt_ResetDevice = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBox17S = New System.Windows.Forms.CheckBox()
        Me.CheckBox14S = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown01S = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.CheckBox06S = New System.Windows.Forms.CheckBox()
        Me.CheckBox05S = New System.Windows.Forms.CheckBox()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBox11S = New System.Windows.Forms.CheckBox()
        Me.CheckBox04S = New System.Windows.Forms.CheckBox()
        Me.CheckBox01S = New System.Windows.Forms.CheckBox()
        Me.CheckBox02S = New System.Windows.Forms.CheckBox()
        Me.CheckBox03S = New System.Windows.Forms.CheckBox()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape16 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.NumericUpDown03S = New System.Windows.Forms.NumericUpDown()
        Me.Bt_SetGear = New System.Windows.Forms.Button()
        Me.Bt_SetGearStop = New System.Windows.Forms.Button()
        Me.Bt_SetGearStart = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Pump = New System.Windows.Forms.TabPage()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.NUD_Pump_PressSensVoltSet_Max = New System.Windows.Forms.NumericUpDown()
        Me.NUD_Pump_PressSensVoltSet_Min = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.NUD_Pump_AccuPressSet_Max = New System.Windows.Forms.NumericUpDown()
        Me.NUD_Pump_AccuPressSet_Min = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.LBL_Pump_AccuPressMon_SensVolt = New System.Windows.Forms.Label()
        Me.LBL_Pump_AccuPressMon_Bar = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape18 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RPM = New System.Windows.Forms.TabPage()
        Me.LBL_Rpm_Rpm = New System.Windows.Forms.Label()
        Me.LBL_Rpm_CompareRPM = New System.Windows.Forms.Label()
        Me.LBL_Rpm_FinalDrive_B_Ratio = New System.Windows.Forms.Label()
        Me.LBL_Rpm_FinalDrive_A_Ratio = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.NUD_Rpm_FinalDrive_B_Pinion = New System.Windows.Forms.NumericUpDown()
        Me.NUD_Rpm_FinalDrive_A_Pinion = New System.Windows.Forms.NumericUpDown()
        Me.LBL_Rpm_GearInput = New System.Windows.Forms.Label()
        Me.TBR_Rpm_InputGear = New System.Windows.Forms.TrackBar()
        Me.LBL_Rpm_RpmInput = New System.Windows.Forms.Label()
        Me.TBR_Rpm_InputRpm = New System.Windows.Forms.TrackBar()
        Me.NUD_Rpm_FinalDrive_B_Gear = New System.Windows.Forms.NumericUpDown()
        Me.NUD_Rpm_FinalDrive_A_Gear = New System.Windows.Forms.NumericUpDown()
        Me.PNL_Rpm_GearRatio_7 = New System.Windows.Forms.Panel()
        Me.LBL_Rpm_GearRatio_7_Total = New System.Windows.Forms.Label()
        Me.LBL_Rpm_GearRatio_7_Ratio = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.RBN_Rpm_GearRatio_7_B = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_7_Input = New System.Windows.Forms.NumericUpDown()
        Me.RBN_Rpm_GearRatio_7_A = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_7_Output = New System.Windows.Forms.NumericUpDown()
        Me.PNL_Rpm_GearRatio_6 = New System.Windows.Forms.Panel()
        Me.LBL_Rpm_GearRatio_6_Total = New System.Windows.Forms.Label()
        Me.LBL_Rpm_GearRatio_6_Ratio = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.RBN_Rpm_GearRatio_6_B = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_6_Input = New System.Windows.Forms.NumericUpDown()
        Me.RBN_Rpm_GearRatio_6_A = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_6_Output = New System.Windows.Forms.NumericUpDown()
        Me.PNL_Rpm_GearRatio_5 = New System.Windows.Forms.Panel()
        Me.LBL_Rpm_GearRatio_5_Total = New System.Windows.Forms.Label()
        Me.LBL_Rpm_GearRatio_5_Ratio = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.RBN_Rpm_GearRatio_5_B = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_5_Input = New System.Windows.Forms.NumericUpDown()
        Me.RBN_Rpm_GearRatio_5_A = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_5_Output = New System.Windows.Forms.NumericUpDown()
        Me.PNL_Rpm_GearRatio_4 = New System.Windows.Forms.Panel()
        Me.LBL_Rpm_GearRatio_4_Total = New System.Windows.Forms.Label()
        Me.LBL_Rpm_GearRatio_4_Ratio = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.RBN_Rpm_GearRatio_4_B = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_4_Input = New System.Windows.Forms.NumericUpDown()
        Me.RBN_Rpm_GearRatio_4_A = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_4_Output = New System.Windows.Forms.NumericUpDown()
        Me.PNL_Rpm_GearRatio_3 = New System.Windows.Forms.Panel()
        Me.LBL_Rpm_GearRatio_3_Total = New System.Windows.Forms.Label()
        Me.LBL_Rpm_GearRatio_3_Ratio = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.RBN_Rpm_GearRatio_3_B = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_3_Input = New System.Windows.Forms.NumericUpDown()
        Me.RBN_Rpm_GearRatio_3_A = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_3_Output = New System.Windows.Forms.NumericUpDown()
        Me.PNL_Rpm_GearRatio_2 = New System.Windows.Forms.Panel()
        Me.LBL_Rpm_GearRatio_2_Total = New System.Windows.Forms.Label()
        Me.LBL_Rpm_GearRatio_2_Ratio = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.RBN_Rpm_GearRatio_2_B = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_2_Input = New System.Windows.Forms.NumericUpDown()
        Me.RBN_Rpm_GearRatio_2_A = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_2_Output = New System.Windows.Forms.NumericUpDown()
        Me.PNL_Rpm_GearRatio_1 = New System.Windows.Forms.Panel()
        Me.LBL_Rpm_GearRatio_1_Total = New System.Windows.Forms.Label()
        Me.LBL_Rpm_GearRatio_1_Ratio = New System.Windows.Forms.Label()
        Me.LBL_Rpm_GearRatio_1 = New System.Windows.Forms.Label()
        Me.RBN_Rpm_GearRatio_1_B = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_1_Input = New System.Windows.Forms.NumericUpDown()
        Me.RBN_Rpm_GearRatio_1_A = New System.Windows.Forms.RadioButton()
        Me.NUD_Rpm_GearRatio_1_Output = New System.Windows.Forms.NumericUpDown()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.LBL_Rpm_FinalDrive_B = New System.Windows.Forms.Label()
        Me.LBL_Rpm_FinalDrive_A = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.NUD_Rpm_LimitOnDownshift = New System.Windows.Forms.NumericUpDown()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.CBX_Rpm_AutomaticUpshiftActive = New System.Windows.Forms.CheckBox()
        Me.CBX_Rpm_AutomaticDownshiftActive = New System.Windows.Forms.CheckBox()
        Me.NUD_Rpm_LimitOnUpshift = New System.Windows.Forms.NumericUpDown()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.CBX_Rpm_RPMDownshiftLimiterActive = New System.Windows.Forms.CheckBox()
        Me.NUD_Rpm_Time = New System.Windows.Forms.NumericUpDown()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.CBX_Rpm_PaddleIgnotationActive = New System.Windows.Forms.CheckBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Monitor = New System.Windows.Forms.TabPage()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.ShapeContainer9 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape17 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.ShapeContainer8 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape20 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape19 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Setup2 = New System.Windows.Forms.TabPage()
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar()
        Me.P_GearView = New System.Windows.Forms.Panel()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Test = New System.Windows.Forms.TabPage()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label01 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Bt_Udw1 = New System.Windows.Forms.Button()
        Me.Bt_Ud6 = New System.Windows.Forms.Button()
        Me.Bt_Ud1 = New System.Windows.Forms.Button()
        Me.Bt_Ud5 = New System.Windows.Forms.Button()
        Me.Bt_Ud2 = New System.Windows.Forms.Button()
        Me.Bt_Ud4 = New System.Windows.Forms.Button()
        Me.Bt_Udw2 = New System.Windows.Forms.Button()
        Me.Bt_Ud3 = New System.Windows.Forms.Button()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape8 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape7 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Bar1 = New System.Windows.Forms.HScrollBar()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ShapeContainer10 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.Set_Com = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Bt_Read = New System.Windows.Forms.Button()
        Me.Bt_Write = New System.Windows.Forms.Button()
        Me.Bt_TestUp = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Label02 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Bt_TestDown = New System.Windows.Forms.Button()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.RectangleShape15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer11 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.NUD_Pump_PressSensVoltSet_MaxBar = New System.Windows.Forms.NumericUpDown()
        Me.CBX_Setup_Shifting_BlocOutForRevLight = New System.Windows.Forms.CheckBox()
        Me.PNL_Pump_AccuPressMon_Min = New System.Windows.Forms.Panel()
        Me.PNL_Pump_AccuPressMon_Max = New System.Windows.Forms.Panel()
        Me.Vertical_progress_bar1 = New ShiftBox.vertical_progress_bar()
        Me.TabControl1.SuspendLayout()
        Me.ShiftUp.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown16D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown02D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown07D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown03D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown04D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown01D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown08D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown09D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown16U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown02U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown07U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown04U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown01U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown03U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown08U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown09U, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Setup.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.NumericUpDown04S, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NumericUpDown02S, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NumericUpDown01S, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericUpDown03S, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pump.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.NUD_Pump_PressSensVoltSet_Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Pump_PressSensVoltSet_Min, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.NUD_Pump_AccuPressSet_Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Pump_AccuPressSet_Min, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        Me.RPM.SuspendLayout()
        CType(Me.NUD_Rpm_FinalDrive_B_Pinion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Rpm_FinalDrive_A_Pinion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBR_Rpm_InputGear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBR_Rpm_InputRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Rpm_FinalDrive_B_Gear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Rpm_FinalDrive_A_Gear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_Rpm_GearRatio_7.SuspendLayout()
        CType(Me.NUD_Rpm_GearRatio_7_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Rpm_GearRatio_7_Output, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_Rpm_GearRatio_6.SuspendLayout()
        CType(Me.NUD_Rpm_GearRatio_6_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Rpm_GearRatio_6_Output, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_Rpm_GearRatio_5.SuspendLayout()
        CType(Me.NUD_Rpm_GearRatio_5_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Rpm_GearRatio_5_Output, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_Rpm_GearRatio_4.SuspendLayout()
        CType(Me.NUD_Rpm_GearRatio_4_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Rpm_GearRatio_4_Output, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_Rpm_GearRatio_3.SuspendLayout()
        CType(Me.NUD_Rpm_GearRatio_3_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Rpm_GearRatio_3_Output, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_Rpm_GearRatio_2.SuspendLayout()
        CType(Me.NUD_Rpm_GearRatio_2_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Rpm_GearRatio_2_Output, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_Rpm_GearRatio_1.SuspendLayout()
        CType(Me.NUD_Rpm_GearRatio_1_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Rpm_GearRatio_1_Output, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Rpm_LimitOnDownshift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Rpm_LimitOnUpshift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Rpm_Time, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Monitor.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.Setup2.SuspendLayout()
        Me.Test.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.NUD_Pump_PressSensVoltSet_MaxBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.ShiftUp)
        Me.TabControl1.Controls.Add(Me.Setup)
        Me.TabControl1.Controls.Add(Me.Pump)
        Me.TabControl1.Controls.Add(Me.RPM)
        Me.TabControl1.Controls.Add(Me.Monitor)
        Me.TabControl1.Controls.Add(Me.Setup2)
        Me.TabControl1.Controls.Add(Me.Test)
        Me.TabControl1.Location = New System.Drawing.Point(0, 46)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(740, 586)
        Me.TabControl1.TabIndex = 0
        '
        'ShiftUp
        '
        Me.ShiftUp.Controls.Add(Me.GroupBox17)
        Me.ShiftUp.Controls.Add(Me.GroupBox13)
        Me.ShiftUp.Controls.Add(Me.GroupBox2)
        Me.ShiftUp.Controls.Add(Me.GroupBox3)
        Me.ShiftUp.Controls.Add(Me.GroupBox1)
        Me.ShiftUp.Location = New System.Drawing.Point(4, 22)
        Me.ShiftUp.Name = "ShiftUp"
        Me.ShiftUp.Padding = New System.Windows.Forms.Padding(3)
        Me.ShiftUp.Size = New System.Drawing.Size(732, 560)
        Me.ShiftUp.TabIndex = 0
        Me.ShiftUp.Text = "Shifting"
        Me.ShiftUp.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.CheckBox2)
        Me.GroupBox17.Controls.Add(Me.Label70)
        Me.GroupBox17.Controls.Add(Me.ComboBox2)
        Me.GroupBox17.Location = New System.Drawing.Point(605, 20)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(109, 107)
        Me.GroupBox17.TabIndex = 55
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = " Select Map"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.Location = New System.Drawing.Point(16, 76)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(73, 17)
        Me.CheckBox2.TabIndex = 55
        Me.CheckBox2.Text = "By MODE"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Red
        Me.Label70.Location = New System.Drawing.Point(10, 23)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(84, 13)
        Me.Label70.TabIndex = 55
        Me.Label70.Text = "Different Map"
        '
        'ComboBox2
        '
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(16, 42)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(75, 21)
        Me.ComboBox2.TabIndex = 52
        Me.ComboBox2.Text = "Map 1"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.CheckBox_EdtDw)
        Me.GroupBox13.Controls.Add(Me.CheckBox_EdtUp)
        Me.GroupBox13.Location = New System.Drawing.Point(605, 244)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(109, 82)
        Me.GroupBox13.TabIndex = 54
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = " Edition "
        '
        'CheckBox_EdtDw
        '
        Me.CheckBox_EdtDw.AutoSize = True
        Me.CheckBox_EdtDw.Location = New System.Drawing.Point(16, 48)
        Me.CheckBox_EdtDw.Name = "CheckBox_EdtDw"
        Me.CheckBox_EdtDw.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox_EdtDw.TabIndex = 1
        Me.CheckBox_EdtDw.Text = "All gear down"
        Me.CheckBox_EdtDw.UseVisualStyleBackColor = True
        '
        'CheckBox_EdtUp
        '
        Me.CheckBox_EdtUp.AutoSize = True
        Me.CheckBox_EdtUp.Location = New System.Drawing.Point(16, 25)
        Me.CheckBox_EdtUp.Name = "CheckBox_EdtUp"
        Me.CheckBox_EdtUp.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox_EdtUp.TabIndex = 0
        Me.CheckBox_EdtUp.Text = "All gear up"
        Me.CheckBox_EdtUp.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.NumericUpDown16D)
        Me.GroupBox2.Controls.Add(Me.Label82)
        Me.GroupBox2.Controls.Add(Me.Label83)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown15D)
        Me.GroupBox2.Controls.Add(Me.Label80)
        Me.GroupBox2.Controls.Add(Me.Label81)
        Me.GroupBox2.Controls.Add(Me.Label79)
        Me.GroupBox2.Controls.Add(Me.Label78)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown13D)
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.Label76)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown02D)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown07D)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.CheckBox05D)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown14D)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown03D)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown04D)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.CheckBox04D)
        Me.GroupBox2.Controls.Add(Me.CheckBox03D)
        Me.GroupBox2.Controls.Add(Me.CheckBox02D)
        Me.GroupBox2.Controls.Add(Me.CheckBox01D)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown01D)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown10D)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown12D)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown11D)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown08D)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown09D)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.ShapeContainer7)
        Me.GroupBox2.Location = New System.Drawing.Point(310, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(289, 525)
        Me.GroupBox2.TabIndex = 41
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Timing Down "
        '
        'NumericUpDown16D
        '
        Me.NumericUpDown16D.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown16D.Location = New System.Drawing.Point(150, 486)
        Me.NumericUpDown16D.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown16D.Name = "NumericUpDown16D"
        Me.NumericUpDown16D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown16D.TabIndex = 54
        Me.NumericUpDown16D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(237, 488)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(26, 13)
        Me.Label82.TabIndex = 52
        Me.Label82.Text = "[ms]"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(13, 488)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(103, 13)
        Me.Label83.TabIndex = 53
        Me.Label83.Text = "Throttle blip state on"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown15D
        '
        Me.NumericUpDown15D.Location = New System.Drawing.Point(150, 460)
        Me.NumericUpDown15D.Name = "NumericUpDown15D"
        Me.NumericUpDown15D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown15D.TabIndex = 51
        Me.NumericUpDown15D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(237, 462)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(21, 13)
        Me.Label80.TabIndex = 49
        Me.Label80.Text = "[%]"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(13, 462)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(89, 13)
        Me.Label81.TabIndex = 50
        Me.Label81.Text = "Throttle blip open"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(13, 383)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(81, 13)
        Me.Label79.TabIndex = 48
        Me.Label79.Text = "Cutting state on"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(237, 383)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(26, 13)
        Me.Label78.TabIndex = 47
        Me.Label78.Text = "[ms]"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown13D
        '
        Me.NumericUpDown13D.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown13D.Location = New System.Drawing.Point(150, 381)
        Me.NumericUpDown13D.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown13D.Name = "NumericUpDown13D"
        Me.NumericUpDown13D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown13D.TabIndex = 46
        Me.NumericUpDown13D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(237, 96)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(43, 13)
        Me.Label77.TabIndex = 45
        Me.Label77.Text = "[ot/min]"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label77.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(13, 101)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(55, 13)
        Me.Label76.TabIndex = 45
        Me.Label76.Text = "RPM Limit"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label76.Visible = False
        '
        'NumericUpDown02D
        '
        Me.NumericUpDown02D.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown02D.Location = New System.Drawing.Point(150, 94)
        Me.NumericUpDown02D.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown02D.Name = "NumericUpDown02D"
        Me.NumericUpDown02D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown02D.TabIndex = 45
        Me.NumericUpDown02D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown02D.Visible = False
        '
        'NumericUpDown07D
        '
        Me.NumericUpDown07D.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown07D.Location = New System.Drawing.Point(150, 198)
        Me.NumericUpDown07D.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown07D.Name = "NumericUpDown07D"
        Me.NumericUpDown07D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown07D.TabIndex = 8
        Me.NumericUpDown07D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(237, 200)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(26, 13)
        Me.Label39.TabIndex = 14
        Me.Label39.Text = "[ms]"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(13, 205)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 13)
        Me.Label40.TabIndex = 15
        Me.Label40.Text = "Clutch delay"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CheckBox05D
        '
        Me.CheckBox05D.AutoSize = True
        Me.CheckBox05D.Location = New System.Drawing.Point(150, 411)
        Me.CheckBox05D.Name = "CheckBox05D"
        Me.CheckBox05D.Size = New System.Drawing.Size(113, 17)
        Me.CheckBox05D.TabIndex = 42
        Me.CheckBox05D.Text = "Throttle blip active"
        Me.CheckBox05D.UseVisualStyleBackColor = True
        '
        'NumericUpDown14D
        '
        Me.NumericUpDown14D.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown14D.Location = New System.Drawing.Point(150, 434)
        Me.NumericUpDown14D.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown14D.Name = "NumericUpDown14D"
        Me.NumericUpDown14D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown14D.TabIndex = 6
        Me.NumericUpDown14D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(237, 438)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(26, 13)
        Me.Label33.TabIndex = 5
        Me.Label33.Text = "[ms]"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(13, 436)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(90, 13)
        Me.Label34.TabIndex = 6
        Me.Label34.Text = "Throttle blip delay"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown03D
        '
        Me.NumericUpDown03D.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown03D.Location = New System.Drawing.Point(150, 120)
        Me.NumericUpDown03D.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown03D.Name = "NumericUpDown03D"
        Me.NumericUpDown03D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown03D.TabIndex = 3
        Me.NumericUpDown03D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown04D
        '
        Me.NumericUpDown04D.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown04D.Location = New System.Drawing.Point(150, 147)
        Me.NumericUpDown04D.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown04D.Name = "NumericUpDown04D"
        Me.NumericUpDown04D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown04D.TabIndex = 4
        Me.NumericUpDown04D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(237, 305)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 13)
        Me.Label20.TabIndex = 40
        Me.Label20.Text = "[%]"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CheckBox04D
        '
        Me.CheckBox04D.AutoSize = True
        Me.CheckBox04D.Location = New System.Drawing.Point(150, 332)
        Me.CheckBox04D.Name = "CheckBox04D"
        Me.CheckBox04D.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox04D.TabIndex = 13
        Me.CheckBox04D.Text = "Cutting active"
        Me.CheckBox04D.UseVisualStyleBackColor = True
        '
        'CheckBox03D
        '
        Me.CheckBox03D.AutoSize = True
        Me.CheckBox03D.Location = New System.Drawing.Point(150, 176)
        Me.CheckBox03D.Name = "CheckBox03D"
        Me.CheckBox03D.Size = New System.Drawing.Size(88, 17)
        Me.CheckBox03D.TabIndex = 7
        Me.CheckBox03D.Text = "Clutch active"
        Me.CheckBox03D.UseVisualStyleBackColor = True
        '
        'CheckBox02D
        '
        Me.CheckBox02D.AutoSize = True
        Me.CheckBox02D.Location = New System.Drawing.Point(150, 68)
        Me.CheckBox02D.Name = "CheckBox02D"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
