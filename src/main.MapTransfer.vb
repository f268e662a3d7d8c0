' Moves the two-dimensional ArrGear table to and from a connected device one column per call, with
' one Select Case branch per column number. Instruction_201 copies a block of rows out of RcvArr
' into the column named by Data, then sends instruction 201 naming the next column.
' Instruction_202 sends instruction 202 for the next column without touching ArrGear. Every branch
' sets the shared fields TrmCntInstr, TrmNumInstr and TrmArrClm just before calling SendInstruct,
' and both methods step the progress bar and status labels. At column 21 the 202 sequence starts a
' read, and the 201 sequence applies the finished table through SetShifting and SetSetup, then
' sends instruction 19.
Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Data is the column to store. Each branch copies SizeArr rows from column ExcPntClm of RcvArr
    ''' into column Data of ArrGear, then requests the following column. There is no Case Else, so
    ''' any other Data value, including 9, 10 and 11, does nothing and sends no further request.
    ''' </summary>
    Public Sub Instruction_201(ByVal Data As Integer)
        Dim I As Integer = 0
        Select Case (Data)
            Case 1 'GEAR1
                ' ExcPntLine is a shared cursor that moves before the first read, so the row it
                ' points at on entry is skipped. For example, entering with ExcPntLine = 0 and
                ' SizeArr = 3 reads rows 1, 2 and 3 and leaves the cursor at 4. A following call,
                ' with nothing moving the cursor in between, reads rows 5, 6 and 7 and passes over
                ' row 4.
                ExcPntLine = ExcPntLine + 1
                ' Rows 1 to SizeArr of the column are filled. If SizeArr is below 1 the loop does
                ' not run, and only the pre-increment moves ExcPntLine. RcvArr must reach row
                ' ExcPntLine + SizeArr or the indexing throws.
                For I = 1 To SizeArr
                    ArrGear(I, 1) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                ' The three shared fields are the arguments for SendInstruct, so they must be set
                ' right before it. TrmArrClm names the column after the one just stored (column 1
                ' stored, column 2 requested), which chains the branches in order.
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 2
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ' The bar rises by 5 per column up to 40 at column 8. It then reads 45 to 60 for
                ' columns 12 to 15 and 70 to 100 for columns 16 to 19.
                ToolStripProgressBar1.Value = 5
            Case 2 'GEAR2
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 2) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 3
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 10
            Case 3 'GEAR3
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 3) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 4
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 15
            Case 4 'GEAR4
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 4) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 5
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 20
            Case 5 'GEAR5
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 5) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 6
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 25
            Case 6 'GEAR6
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 6) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 7
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 30
            Case 7 'GEAR7
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 7) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 8
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 35
            Case 8 'GEAR8
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 8) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                ' Column 8 is followed by column 12, not 9, so columns 9 to 11 of ArrGear are
                ' never requested or written in this sequence.
                TrmArrClm = 12
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 40
                'End of Page 1
            Case 12 'GEAR9
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 12) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 13
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 45
            Case 13 'GEAR10
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 13) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 14
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 50
            Case 14 'GEAR11
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 14) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 15
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 55
            Case 15 'GEAR12
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 15) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 16
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 60
                'End Of Page 2
            Case 16 'GEAR13
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 16) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 17
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 70
            Case 17 'GEAR14
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 17) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 18
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 80
            Case 18 'GEAR15
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 18) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 19
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 90
            Case 19 'GEAR16
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 19) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 20
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                ToolStripProgressBar1.Value = 100
            ' Column 20 leaves the progress bar at the 100 set by column 19.
            Case 20 'GEAR17
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 20) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                TrmCntInstr = 2
                TrmNumInstr = 201
                TrmArrClm = 21
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                'End Of Page 3
            Case 21
                ' Column 21 is the last column stored. Instead of requesting another column, this
                ' branch resets the progress display and applies the completed table.
                ExcPntLine = ExcPntLine + 1
                For I = 1 To SizeArr
                    ArrGear(I, 21) = RcvArr(ExcPntLine, ExcPntClm)
                    ExcPntLine = ExcPntLine + 1
                Next
                ToolStripProgressBar1.Value = 0
                ToolStripStatusLabel4.Text = ""
                ' SetShifting and SetSetup run only after column 21 has been stored, so they see
                ' every column this sequence fills.
                SetShifting()
                SetSetup()
                ToolStripStatusLabel7.Text = "Map from: Device"
                TrmCntInstr = 2
                ' Sending instruction 19 with TrmArrClm 0, instead of another 201, closes the
                ' column sequence.
                TrmNumInstr = 19
                TrmArrClm = 0
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
        End Select
    End Sub

    ''' <summary>
    ''' data is the column just handled. Each branch sends instruction 202 naming the next column,
    ''' in the same order as Instruction_201 (1 to 8, then 12 to 20) and with the same progress
    ''' steps. ArrGear is passed to SendInstruct exactly as it stands, since this method neither
    ''' reads RcvArr nor writes ArrGear. Values with no branch send nothing.
    ''' </summary>
    Public Sub Instruction_202(ByVal data As Integer)
        Select Case (data)
            Case 1 'GEAR1
                ToolStripProgressBar1.Value = 5
                ' TrmCntInstr is M_GEAR + 2 here, not the fixed 2 used with 201. With M_GEAR = 10,
                ' for example, it would be 12.
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 2
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 2 'GEAR2
                ToolStripProgressBar1.Value = 10
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 3
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 3 'GEAR3
                ToolStripProgressBar1.Value = 15
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 4
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 4 'GEAR4
                ToolStripProgressBar1.Value = 20
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 5
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 5 'GEAR5
                ToolStripProgressBar1.Value = 25
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 6
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 6 'GEAR6
                ToolStripProgressBar1.Value = 30
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 7
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 7 'GEAR7
                ToolStripProgressBar1.Value = 35
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 8
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 8 'GEAR8
                ToolStripProgressBar1.Value = 40
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 12
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                'End of Page 1
            Case 12 'GEAR9
                ToolStripProgressBar1.Value = 45
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 13
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 13 'GEAR10
                ToolStripProgressBar1.Value = 50
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 14
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 14 'GEAR11
                ToolStripProgressBar1.Value = 55
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 15
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 15 'GEAR12
                ToolStripProgressBar1.Value = 60
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 16
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                'End Of Page 2
            Case 16 'GEAR13
                ToolStripProgressBar1.Value = 70
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 17
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 17 'GEAR14
                ToolStripProgressBar1.Value = 80
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 18
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 18 'GEAR15
                ToolStripProgressBar1.Value = 90
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 19
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 19 'GEAR16
                ToolStripProgressBar1.Value = 100
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 20
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            Case 20 'GEAR17
                ' Column 20 sets no progress value, as in Instruction_201.
                TrmCntInstr = M_GEAR + 2
                TrmNumInstr = 202
                TrmArrClm = 21
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                'End Of Page 3
            Case 21
                ' After column 21 the 202 sequence ends and a read begins. The bar is zeroed, and
                ' status label 4 is left showing Reading...
                ToolStripProgressBar1.Value = 0
                ToolStripStatusLabel4.Text = ""
                ToolStripStatusLabel7.Text = "Map from: Device"
                ToolStripStatusLabel4.Text = "Reading..."
                ' SelectedIndex 0 starts the column read by sending instruction 201 for column 1,
                ' the same instruction each Instruction_201 branch sends for its next column. Any
                ' other index, including -1 when nothing is selected, sends instruction 51 with
                ' the index itself in TrmArrClm; for example, index 3 gives TrmArrClm = 3.
                If ComboBox2.SelectedIndex = 0 Then
                    TrmCntInstr = 2
                    TrmNumInstr = 201
                    TrmArrClm = 1
                    SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                Else
                    TrmCntInstr = 2
                    TrmNumInstr = 51
                    TrmArrClm = ComboBox2.SelectedIndex
                    SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Sends two messages in a fixed order, instruction 200 and then instruction 204. Each goes out
    ''' with 1 in TrmCntInstr and 0 in TrmArrClm.
    ''' </summary>
    Public Sub Instruction_251(ByVal data As Integer)
        TrmCntInstr = 1
        TrmNumInstr = 200
        TrmArrClm = 0
        SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
        ' TrmCntInstr and TrmArrClm are assigned again with the same values. This way the second
        ' SendInstruct does not depend on what the first call left in these shared fields.
        TrmCntInstr = 1
        TrmNumInstr = 204
        TrmArrClm = 0
        SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
    End Sub
End Class
