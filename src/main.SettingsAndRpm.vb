' Event handlers of the settings and RPM pages of the main form turn control values into bytes and
' send them. Parameter controls write into ArrGear at the column StpPntr selects, and the RPM page
' writes column 21 through RPM_Count. Buttons and scroll bars load the shared fields TrmNumInstr,
' TrmCntInstr and TrmArrClm, and ArrSend where used, right before calling SendInstruct,
' SendInstruct2 or SendInstruct3. A paint handler draws a segmented double ring and a red pointer
' turned by PointerAngle, which HScrollBar3 sets.
#Region " IMPORTS "

Imports System.Math
Imports System.IO.Ports
#End Region

Partial Public Class main
    Inherits System.Windows.Forms.Form

#Region " PARAMETER SETTING CLICK "
    ''' <summary>
    ''' Sends instruction 12 with count 1 for ArrGear column 0; Bt_SetGearStop below differs only in
    ''' using instruction number 13.
    ''' </summary>
    Private Sub Bt_SetGearStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_SetGearStart.Click

        TrmCntInstr = 1
        TrmNumInstr = 12
        TrmArrClm = 0

        Call SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
    End Sub
    Private Sub Bt_SetGearStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_SetGearStop.Click

        TrmCntInstr = 1
        TrmNumInstr = 13
        TrmArrClm = 0

        Call SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
    End Sub

    ''' <summary>
    ''' Puts M_TPS in ArrSend(0) and sends instruction 17 with count 2 through SendInstruct3; CByte
    ''' throws OverflowException if M_TPS converts to a number outside 0 to 255.
    ''' </summary>
    Private Sub BT_Set0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Set0.Click
        TrmCntInstr = 2
        TrmNumInstr = 17
        ArrSend(0) = CByte(M_TPS)
        Call SendInstruct3(TrmNumInstr, TrmCntInstr, ArrSend)
    End Sub
    ''' <summary>
    ''' Same one-byte payload as BT_Set0, but instruction 18 through SendInstruct2, which takes no
    ''' column argument.
    ''' </summary>
    Private Sub BT_Set100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Set100.Click
        TrmCntInstr = 2
        TrmNumInstr = 18
        TrmArrClm = 0
        ArrSend(0) = CByte(M_TPS)
        Call SendInstruct2(TrmNumInstr, TrmCntInstr, ArrSend)
    End Sub

    ''' <summary>
    ''' Read-modify-write of row 2 in the StpPntr column: the stored byte goes through TransferBit7
    ''' with the box state, so the result is built from the value already there, and StpPntr must
    ''' already point at the wanted column.
    ''' </summary>
    Private Sub CheckBox16S_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16S.CheckedChanged

        Data = ArrGear(2, StpPntr)
        ' Converting CheckState to Boolean gives False only for Unchecked (0); Checked (1) and
        ' Indeterminate (2) both give True.
        Bit = CType(CheckBox16S.CheckState, Boolean)
        Data = TransferBit7(Data, Bit)
        ArrGear(2, StpPntr) = CByte(Data)

    End Sub
    ''' <summary>
    ''' Same read-modify-write as CheckBox16S, on row 14 through TransferBit1.
    ''' </summary>
    Private Sub CheckBox18S_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18S.CheckedChanged

        Data = ArrGear(14, StpPntr)
        Bit = CType(CheckBox18S.CheckState, Boolean)
        Data = TransferBit1(Data, Bit)
        ArrGear(14, StpPntr) = CByte(Data)
    End Sub

    ''' <summary>
    ''' The spinner value is split over rows 10 and 11 of the StpPntr column by IntegerToByteL and
    ''' IntegerToByteH, so those two rows always change together.
    ''' </summary>
    Private Sub NumericUpDown04S_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown04S.ValueChanged
        Data2 = CInt(NumericUpDown04S.Value)
        ArrGear(10, StpPntr) = IntegerToByteL(Data2)
        ArrGear(11, StpPntr) = IntegerToByteH(Data2)
    End Sub
    ''' <summary>
    ''' Stored as one byte in row 15; CByte throws OverflowException above 255, so the spinner range
    ''' has to stay within a byte.
    ''' </summary>
    Private Sub NUD_Pump_AccuPressSet_Min_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_Pump_AccuPressSet_Min.ValueChanged
        Data2 = CInt(NUD_Pump_AccuPressSet_Min.Value)
        ArrGear(15, StpPntr) = CByte(Data2)
    End Sub
    ''' <summary>
    ''' Same one-byte rule as the minimum, in row 16.
    ''' </summary>
    Private Sub NUD_Pump_AccuPressSet_Max_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_Pump_AccuPressSet_Max.ValueChanged
        Data2 = CInt(NUD_Pump_AccuPressSet_Max.Value)
        ArrGear(16, StpPntr) = CByte(Data2)
    End Sub

    ''' <summary>
    ''' CInt rounds a Decimal half to even, so 0.45 becomes 4.5 and then 4, while 2.5 V becomes 25;
    ''' anything above 25.5 V makes CByte throw.
    ''' </summary>
    Private Sub NUD_Pump_PressSensVoltSet_Min_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_Pump_PressSensVoltSet_Min.ValueChanged                        ' Pressure sensor signal voltage at min pressure, * 10
        Data2 = CInt(NUD_Pump_PressSensVoltSet_Min.Value * 10)
        ArrGear(17, StpPntr) = CByte(Data2)
    End Sub
    ''' <summary>
    ''' Same tenths-of-a-volt byte as row 17, here in row 18; 4.5 V becomes 45.
    ''' </summary>
    Private Sub NUD_Pump_PressSensVoltSet_Max_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_Pump_PressSensVoltSet_Max.ValueChanged                   ' Pressure sensor signal voltage at max pressure, * 10
        Data2 = CInt(NUD_Pump_PressSensVoltSet_Max.Value * 10)
        ArrGear(18, StpPntr) = CByte(Data2)
    End Sub
    ''' <summary>
    ''' Whole number kept in one byte in row 19, so limited to 0 to 255.
    ''' </summary>
    Private Sub NUD_Pump_PressSensVoltSet_MaxBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_Pump_PressSensVoltSet_MaxBar.ValueChanged           ' Maximum pressure reached
        Data2 = CInt(NUD_Pump_PressSensVoltSet_MaxBar.Value)
        ArrGear(19, StpPntr) = CByte(Data2)
    End Sub

    ''' <summary>
    ''' The first checked button among RadioButton5 to RadioButton14 picks which of Label121 to
    ''' Label130 shows the bar value; if none is checked no label changes, but all ten values are
    ''' still sent.
    ''' </summary>
    Private Sub HScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
        If RadioButton5.Checked = True Then
            Label121.Text = CStr(HScrollBar2.Value)
        ElseIf RadioButton6.Checked = True Then
            Label122.Text = CStr(HScrollBar2.Value)
        ElseIf RadioButton7.Checked = True Then
            Label123.Text = CStr(HScrollBar2.Value)
        ElseIf RadioButton8.Checked = True Then
            Label124.Text = CStr(HScrollBar2.Value)
        ElseIf RadioButton9.Checked = True Then
            Label125.Text = CStr(HScrollBar2.Value)
        ElseIf RadioButton10.Checked = True Then
            Label126.Text = CStr(HScrollBar2.Value)
        ElseIf RadioButton11.Checked = True Then
            Label127.Text = CStr(HScrollBar2.Value)
        ElseIf RadioButton12.Checked = True Then
            Label128.Text = CStr(HScrollBar2.Value)
        ElseIf RadioButton13.Checked = True Then
            Label129.Text = CStr(HScrollBar2.Value)
        ElseIf RadioButton14.Checked = True Then
            Label130.Text = CStr(HScrollBar2.Value)

        End If

        ' Every scroll event resends the whole table built from the ten labels, then instruction
        ' 19 for ArrGear column 0.
        TrmCntInstr = 20
        TrmNumInstr = 20
        TrmArrClm = 0

        ' Nine label values go in pairs in this fixed order, not in label order: 128, 123, 122,
        ' 121, 126, 125, 124, 127, 129, filling ArrSend(0) to ArrSend(17). CInt throws
        ' InvalidCastException if a label holds no number.
        Data2 = CInt(Label128.Text)
        ArrSend(0) = IntegerToByteL(Data2)
        ArrSend(1) = IntegerToByteH(Data2)
        Data2 = CInt(Label123.Text)
        ArrSend(2) = IntegerToByteL(Data2)
        ArrSend(3) = IntegerToByteH(Data2)
        Data2 = CInt(Label122.Text)
        ArrSend(4) = IntegerToByteL(Data2)
        ArrSend(5) = IntegerToByteH(Data2)
        Data2 = CInt(Label121.Text)
        ArrSend(6) = IntegerToByteL(Data2)
        ArrSend(7) = IntegerToByteH(Data2)
        Data2 = CInt(Label126.Text)
        ArrSend(8) = IntegerToByteL(Data2)
        ArrSend(9) = IntegerToByteH(Data2)
        Data2 = CInt(Label125.Text)
        ArrSend(10) = IntegerToByteL(Data2)
        ArrSend(11) = IntegerToByteH(Data2)
        Data2 = CInt(Label124.Text)
        ArrSend(12) = IntegerToByteL(Data2)
        ArrSend(13) = IntegerToByteH(Data2)
        Data2 = CInt(Label127.Text)
        ArrSend(14) = IntegerToByteL(Data2)
        ArrSend(15) = IntegerToByteH(Data2)
        Data2 = CInt(Label129.Text)
        ArrSend(16) = IntegerToByteL(Data2)
        ArrSend(17) = IntegerToByteH(Data2)

        ' Label130 alone is sent as a single byte in ArrSend(18), so its value must stay within 0
        ' to 255 or CByte throws.
        Data2 = CInt(Label130.Text)
        ArrSend(18) = CByte(Data2)


        Call SendInstruct2(TrmNumInstr, TrmCntInstr, ArrSend)

        ' Second send of the same scroll event: instruction 19, count 2, ArrGear column 0, issued
        ' after SendInstruct2 returns.
        TrmCntInstr = 2
        TrmNumInstr = 19
        TrmArrClm = 0

        Call SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)

    End Sub

    ''' <summary>
    ''' Loads the chosen label's value into the bar so scrolling carries on from it. Setting Value
    ''' in code does not raise Scroll, so switching buttons sends nothing. A label value outside the
    ''' bar's Minimum to Maximum makes the assignment throw ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        HScrollBar2.Value = CInt(Label121.Text)
    End Sub
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        HScrollBar2.Value = CInt(Label122.Text)
    End Sub
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        HScrollBar2.Value = CInt(Label123.Text)
    End Sub
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        HScrollBar2.Value = CInt(Label124.Text)
    End Sub
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        HScrollBar2.Value = CInt(Label125.Text)
    End Sub
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        HScrollBar2.Value = CInt(Label126.Text)
    End Sub
    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        HScrollBar2.Value = CInt(Label127.Text)
    End Sub
    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        HScrollBar2.Value = CInt(Label128.Text)
    End Sub
    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        HScrollBar2.Value = CInt(Label129.Text)
    End Sub
    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        HScrollBar2.Value = CInt(Label130.Text)
    End Sub

    ''' <summary>
    ''' Stores the angle in degrees for P_GearView_Paint; Refresh invalidates the panel and repaints
    ''' it at once.
    ''' </summary>
    Private Sub HScrollBar3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar3.Scroll
        PointerAngle = HScrollBar3.Value
        P_GearView.Refresh()
    End Sub

    Private Sub P_GearView_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles P_GearView.Paint
        Dim axT As Double, ayT As Double
        Dim axTmp As Double, ayTmp As Double
        Dim bxT As Double, byT As Double
        Dim cxT As Double, cyT As Double
        Dim x0, y0 As Integer
        ' Every shape is centred at (130, 130) in panel pixels; the blue band reaches radius 116,
        ' so the drawing spans 14 to 246 px.
        x0 = 130
        y0 = 130
        Dim BandPen As Pen
        Dim AnPnt() As Point
        ' Diameters 200, 216 and 232 give radii 100, 108 and 116. The bands below fill the 8 px
        ' gaps between them, so the diameters, the offsets of 4 and the pen width must change
        ' together.
        Dim Ring1Width As Integer = 200
        Dim Ring1Height As Integer = 200

        Dim Ring2Width As Integer = 216
        Dim Ring2Height As Integer = 216

        Dim Ring3Width As Integer = 232
        Dim Ring3Height As Integer = 232

        Dim BoxX, BoxY As Integer
        Dim GrowX, GrowY As Integer

        Dim MoveYS As Double, MoveXS As Double

        ' Draw Outer Circle
        BoxX = CInt(x0 - Ring1Width / 2)
        ' An outline's box starts half a diameter before the centre: 130 - 100 = 30 for the 200
        ' ring.
        BoxY = CInt(y0 - Ring1Height / 2)
        e.Graphics.DrawEllipse(System.Drawing.Pens.Black, BoxX, BoxY, Ring1Width, Ring1Height)

        'Draw Inner Circle
        BoxX = CInt(x0 - Ring2Width / 2)
        BoxY = CInt(y0 - Ring2Height / 2)
        e.Graphics.DrawEllipse(System.Drawing.Pens.Black, BoxX, BoxY, Ring2Width, Ring2Height)

        '--------------------------------
        BoxX = CInt(x0 - Ring3Width / 2)
        BoxY = CInt(y0 - Ring3Height / 2)
        e.Graphics.DrawEllipse(System.Drawing.Pens.Blue, BoxX, BoxY, Ring3Width, Ring3Height)
        '-----------------------------

        BoxX = CInt(x0 - (Ring1Width / 2) - 4)
        ' The arc box is the 200 circle grown by GrowX = 8 and shifted by 4 = GrowX / 2:
        ' x = 130 - 100 - 4 = 26, size 208, radius 104, centre still 130. The 8 px pen then covers
        ' radii 100 to 108. Changing a diameter means changing the 4 as well.
        BoxY = CInt(y0 - (Ring1Height / 2) - 4)

        GrowX = CInt((Ring2Width - Ring1Width) / 2)
        GrowY = CInt((Ring2Height - Ring1Height) / 2)
        ' GDI+ measures arc angles clockwise from the positive x axis, so the eight 30 degree
        ' segments start at 0, 45, ... 315 degrees, the first at 3 o'clock, each followed by a 15
        ' degree gap.
        BandPen = New Pen(Color.Black, 8.0F)
        '-------------------1---------------------------
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring1Width + GrowX, Ring1Height + GrowY, 0, 30)
        '-------------------2------------------------
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring1Width + GrowX, Ring1Height + GrowY, 45, 30)
        '-------------------3--------------------
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring1Width + GrowX, Ring1Height + GrowY, 90, 30)
        '-------------------4-----------------
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring1Width + GrowX, Ring1Height + GrowY, 135, 30)
        '-------------------5-------
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring1Width + GrowX, Ring1Height + GrowY, 180, 30)
        '-------------------6--------------
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring1Width + GrowX, Ring1Height + GrowY, 225, 30)
        '-------------------7---------------
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring1Width + GrowX, Ring1Height + GrowY, 270, 30)
        '-------------------8------------------
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring1Width + GrowX, Ring1Height + GrowY, 315, 30)
        '-----------------------------------------
        BandPen.Dispose()

        '------------------------------------------CIRCLE-------------
        BoxX = CInt(x0 - (Ring2Width / 2) - 4)
        ' Blue band box: 130 - 108 - 4 = 18 and size 216 + 8 = 224, radius 112. The 8 px pen
        ' covers radii 108 to 116, between the 216 and 232 outlines, with the same segment angles
        ' as the black band.
        BoxY = CInt(y0 - (Ring2Height / 2) - 4)

        GrowX = CInt((Ring3Width - Ring2Width) / 2)
        GrowY = CInt((Ring3Height - Ring2Height) / 2)
        BandPen = New Pen(Color.Blue, 8.0F)
        '-------------------1----------
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring2Width + GrowX, Ring2Height + GrowY, 0, 30)
        '-------------------2----------
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring2Width + GrowX, Ring2Height + GrowY, 45, 30)
        '-------------------3----------
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring2Width + GrowX, Ring2Height + GrowY, 90, 30)
        '-------------------4----------
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring2Width + GrowX, Ring2Height + GrowY, 135, 30)
        '-------------------5------------------
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring2Width + GrowX, Ring2Height + GrowY, 180, 30)
        '-------------------6
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring2Width + GrowX, Ring2Height + GrowY, 225, 30)
        '-------------------7
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring2Width + GrowX, Ring2Height + GrowY, 270, 30)
        '-------------------8
        e.Graphics.DrawArc(BandPen, BoxX, BoxY, Ring2Width + GrowX, Ring2Height + GrowY, 315, 30)

        '-----------------------
        axT = Ring1Width / 2 - 4
        ' Unrotated pointer triangle relative to the centre: tip at (96, 0), just inside the black
        ' band's radius of 100, and base corners at (80, -10) and (80, 10), so at angle 0 it
        ' points to 3 o'clock.
        ayT = 0

        bxT = Ring1Width / 2 - 20
        byT = -10

        cxT = Ring1Width / 2 - 20
        cyT = 10

        ' rotation angle
        Dim Angle As Double
        ' Screen y grows downward, so a positive angle turns the pointer clockwise, the same way
        ' the arc angles run; PointerAngle 45 aims at the start of segment 2.
        Angle = PointerAngle

        MoveXS = axT
        MoveYS = ayT
        ' Plane rotation x' = x cos a - y sin a, y' = x sin a + y cos a, with degrees turned into
        ' radians. At 90 degrees the tip (96, 0) becomes (0, 96) and is drawn at (130, 226),
        ' straight down.
        axTmp = MoveXS * System.Math.Cos(Angle * Math.PI / 180) - MoveYS * System.Math.Sin(Angle * Math.PI / 180)
        ayTmp = MoveXS * System.Math.Sin(Angle * Math.PI / 180) + MoveYS * System.Math.Cos(Angle * Math.PI / 180)
        ' Rounded to whole pixels before the centre is added, so each corner can sit up to half a
        ' pixel off the exact rotated point.
        axT = CInt(axTmp)
        ayT = CInt(ayTmp)
        'Draw first point
        Dim pt1 As Point = New Point(CInt(axT + x0), CInt(ayT + y0))

        MoveXS = bxT
        MoveYS = byT
        ' Same rotation for the base corner (80, -10); at 90 degrees it becomes (10, 80) and is
        ' drawn at (140, 210).
        axTmp = MoveXS * System.Math.Cos(Angle * Math.PI / 180) - MoveYS * System.Math.Sin(Angle * Math.PI / 180)
        ayTmp = MoveXS * System.Math.Sin(Angle * Math.PI / 180) + MoveYS * System.Math.Cos(Angle * Math.PI / 180)
        bxT = CInt(axTmp)
        byT = CInt(ayTmp)
        'Draw Second Point
        Dim pt2 As Point = New Point(CInt(bxT + x0), CInt(byT + y0))

        MoveXS = cxT
        MoveYS = cyT
        ' Third corner (80, 10); at 90 degrees it becomes (-10, 80) and is drawn at (120, 210).
        axTmp = MoveXS * System.Math.Cos(Angle * Math.PI / 180) - MoveYS * System.Math.Sin(Angle * Math.PI / 180)
        ayTmp = MoveXS * System.Math.Sin(Angle * Math.PI / 180) + MoveYS * System.Math.Cos(Angle * Math.PI / 180)
        cxT = CInt(axTmp)
        cyT = CInt(ayTmp)
        'Draw Third Point
        Dim pt3 As Point = New Point(CInt(cxT + x0), CInt(cyT + y0))

        AnPnt = New Point() {pt1, pt2, pt3}
        ' Fill Red Triangle
        Dim PointerBrush As SolidBrush
        PointerBrush = New SolidBrush(Color.Red)
        e.Graphics.FillPolygon(PointerBrush, AnPnt)
        ' Disposes the blue pen of the second band and the red brush; the black pen was already
        ' disposed after the first band.
        BandPen.Dispose()
        PointerBrush.Dispose()
    End Sub

#End Region

#Region " MANUAL TEST - UP BUTTON (Shift Rocker) "
    ''' <summary>
    ''' Pressing sends instruction 16 with count 2 for ArrGear column 0; releasing over the button
    ''' raises Click, which sends the same instruction for column 1.
    ''' </summary>
    Private Sub Bt_Udw1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Bt_Udw1.MouseDown

        TrmCntInstr = 2
        TrmNumInstr = 16
        TrmArrClm = 0

        Call SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)

    End Sub
    ''' <summary>
    ''' A press released off the button raises no Click, so MouseLeave also sends the column 1
    ''' instruction. It fires on every exit of the pointer, pressed or not, and it is the only path
    ''' here that checks the port is open.
    ''' </summary>
    Private Sub Bt_Udw1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Udw1.MouseLeave
        If SerialPort1.IsOpen = True Then
            TrmCntInstr = 2
            TrmNumInstr = 16
            TrmArrClm = 1
            Call SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
        End If
    End Sub
    Private Sub Bt_Udw1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Udw1.Click

        TrmCntInstr = 2
        TrmNumInstr = 16
        TrmArrClm = 1

        Call SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
    End Sub
#End Region

    ''' <summary>
    ''' Shows the value in Label64 and sends instruction 53 with count 3, the value split over
    ''' ArrSend(0) and ArrSend(1); each scroll event sends once.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        Label64.Text = CStr(HScrollBar1.Value)
        TrmCntInstr = 3
        TrmNumInstr = 53
        TrmArrClm = 0

        Data = HScrollBar1.Value
        ArrSend(0) = IntegerToByteL(Data)
        ArrSend(1) = IntegerToByteH(Data)
        Call SendInstruct2(TrmNumInstr, TrmCntInstr, ArrSend)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ListBox1.Items.Clear()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call SetShifting()
    End Sub

    ''' <summary>
    ''' Both trackbars only trigger a recompute; RPM_Count reads neither trackbar.
    ''' </summary>
    Private Sub TBR_Rpm_InputRpm_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBR_Rpm_InputRpm.Scroll
        Call RPM_Count()
    End Sub

    Private Sub TBR_Rpm_InputGear_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBR_Rpm_InputGear.Scroll
        Call RPM_Count()
    End Sub

#Region " RPM "
    ''' <summary>
    ''' Shows the ratios of the RPM page (gear: output / input teeth, final drive: gear / pinion, total:
    ''' gear ratio times the final drive chosen by the gear's A or B button) and stores the page in
    ''' ArrGear column 21 at the rows SetSetup reads. Does nothing while SetSetup fills the page.
    ''' </summary>
    Sub RPM_Count()
        ' The seven entries of each array line up by index: index n is gear n + 1 in every array
        ' and in the row offsets below.
        Dim Inputs() As NumericUpDown = {NUD_Rpm_GearRatio_1_Input, NUD_Rpm_GearRatio_2_Input, NUD_Rpm_GearRatio_3_Input, NUD_Rpm_GearRatio_4_Input, NUD_Rpm_GearRatio_5_Input, NUD_Rpm_GearRatio_6_Input, NUD_Rpm_GearRatio_7_Input}
        Dim Outputs() As NumericUpDown = {NUD_Rpm_GearRatio_1_Output, NUD_Rpm_GearRatio_2_Output, NUD_Rpm_GearRatio_3_Output, NUD_Rpm_GearRatio_4_Output, NUD_Rpm_GearRatio_5_Output, NUD_Rpm_GearRatio_6_Output, NUD_Rpm_GearRatio_7_Output}
        Dim ButtonsA() As RadioButton = {RBN_Rpm_GearRatio_1_A, RBN_Rpm_GearRatio_2_A, RBN_Rpm_GearRatio_3_A, RBN_Rpm_GearRatio_4_A, RBN_Rpm_GearRatio_5_A, RBN_Rpm_GearRatio_6_A, RBN_Rpm_GearRatio_7_A}
        Dim Ratios() As Label = {LBL_Rpm_GearRatio_1_Ratio, LBL_Rpm_GearRatio_2_Ratio, LBL_Rpm_GearRatio_3_Ratio, LBL_Rpm_GearRatio_4_Ratio, LBL_Rpm_GearRatio_5_Ratio, LBL_Rpm_GearRatio_6_Ratio, LBL_Rpm_GearRatio_7_Ratio}
        Dim Totals() As Label = {LBL_Rpm_GearRatio_1_Total, LBL_Rpm_GearRatio_2_Total, LBL_Rpm_GearRatio_3_Total, LBL_Rpm_GearRatio_4_Total, LBL_Rpm_GearRatio_5_Total, LBL_Rpm_GearRatio_6_Total, LBL_Rpm_GearRatio_7_Total}
        Dim FinalA, FinalB, Ratio As Double
        Dim Gear, Flags As Integer

        If RPMsetupDisable Then Exit Sub

        ' Decimal division: a pinion of 0 throws DivideByZeroException. For example 41 / 11 shows
        ' as 3.727 with three decimals.
        FinalA = NUD_Rpm_FinalDrive_A_Gear.Value / NUD_Rpm_FinalDrive_A_Pinion.Value
        FinalB = NUD_Rpm_FinalDrive_B_Gear.Value / NUD_Rpm_FinalDrive_B_Pinion.Value
        LBL_Rpm_FinalDrive_A_Ratio.Text = "Ratio = " & Format(FinalA, "0.000")
        LBL_Rpm_FinalDrive_B_Ratio.Text = "Ratio = " & Format(FinalB, "0.000")

        ' Row 8 bit 0 to bit 6: option A of gears 1 to 7.
        Flags = ArrGear(8, 21) And &H80
        ' Masking with &H80 keeps bit 7 of the stored row 8 byte and clears bits 0 to 6, which the
        ' loop rebuilds. With gears 1 and 3 on A and bit 7 set, row 8 becomes &H80 Or 1 Or 4 =
        ' &H85.
        For Gear = 0 To 6
            ' Output teeth over input teeth, so 30 on 15 gives 2.000; an input of 0 throws
            ' DivideByZeroException.
            Ratio = Outputs(Gear).Value / Inputs(Gear).Value
            Ratios(Gear).Text = "Ratio = " & Format(Ratio, "0.000")
            If ButtonsA(Gear).Checked Then
                Flags = Flags Or (1 << Gear)
                Totals(Gear).Text = "Total = " & Format(Ratio * FinalA, "0.000")
            Else
                Totals(Gear).Text = "Total = " & Format(Ratio * FinalB, "0.000")
            End If
            ' Input teeth go to rows 11 to 17 and output teeth to rows 21 to 27, one row per gear.
            ArrGear(11 + Gear, 21) = Inputs(Gear).Value
            ArrGear(21 + Gear, 21) = Outputs(Gear).Value
        Next
        ArrGear(8, 21) = Flags

        ' Starts from the stored row 1 byte and chains TransferBit0 to TransferBit3 through Flags
        ' with the four check boxes, so each call receives the result of the one before.
        Flags = TransferBit0(ArrGear(1, 21), CBX_Rpm_PaddleIgnotationActive.Checked)
        Flags = TransferBit1(Flags, CBX_Rpm_RPMDownshiftLimiterActive.Checked)
        Flags = TransferBit2(Flags, CBX_Rpm_AutomaticDownshiftActive.Checked)
        Flags = TransferBit3(Flags, CBX_Rpm_AutomaticUpshiftActive.Checked)
        ArrGear(1, 21) = Flags

        ' Time and the two limits take two rows each (2 and 3, 4 and 5, 6 and 7), split by
        ' IntegerToByteL and IntegerToByteH; this method leaves rows 9, 18 to 20 and 28 untouched.
        ArrGear(2, 21) = IntegerToByteL(NUD_Rpm_Time.Value)
        ArrGear(3, 21) = IntegerToByteH(NUD_Rpm_Time.Value)
        ArrGear(4, 21) = IntegerToByteL(NUD_Rpm_LimitOnDownshift.Value)
        ArrGear(5, 21) = IntegerToByteH(NUD_Rpm_LimitOnDownshift.Value)
        ArrGear(6, 21) = IntegerToByteL(NUD_Rpm_LimitOnUpshift.Value)
        ArrGear(7, 21) = IntegerToByteH(NUD_Rpm_LimitOnUpshift.Value)

        ' Final drive teeth sit in rows 10 (A gear), 29 (B gear), 30 (A pinion) and 31 (B pinion),
        ' not in adjacent pairs.
        ArrGear(10, 21) = NUD_Rpm_FinalDrive_A_Gear.Value
        ArrGear(29, 21) = NUD_Rpm_FinalDrive_B_Gear.Value
        ArrGear(30, 21) = NUD_Rpm_FinalDrive_A_Pinion.Value
        ArrGear(31, 21) = NUD_Rpm_FinalDrive_B_Pinion.Value
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only for events attached with AddHandler; the same holds
    ''' for RadioButton_Change and CheckBox_Change.
    ''' </summary>
    Private Sub NumericUpDown_Change(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call RPM_Count()
    End Sub

    Private Sub RadioButton_Change(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call RPM_Count()
    End Sub

    Private Sub CheckBox_Change(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call RPM_Count()
    End Sub

    ''' <summary>
    ''' Clicking the RPM control also recomputes the page and rewrites column 21.
    ''' </summary>
    Private Sub RPM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RPM.Click
        Call RPM_Count()
    End Sub
#End Region

End Class
