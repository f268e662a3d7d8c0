' Picks an .upg file when the form loads, parses it into the shared ArrUploader table and shows
' its version beside the connected device's. On confirmation it sets shared upload values, then
' reports progress. The load handler reads the file into TextBox1 and calls Decoder, which walks
' the text line by line through GetFirstCharIndexFromLine. OK checks UploaderType against
' DeviceType before setting UplStart, Instruction and Param_01. Timer1 polls UplStatusCnt and
' UplStatus, which are reset on load, to update the display and detect completion.
Imports System.IO.Ports
Imports System.IO
Imports System.Convert

Public Class Uploader

    Private Sub Uploader_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Label3.Text = "MCU version: " & DeviceRow & "." & DeviceVer
        Label4.Text = "MCU serial: " & DeviceSerial
        ' Resetting these before the dialog keeps an earlier upload's progress out of this one;
        ' UplStatus starts True because Timer1 treats False as finished.
        UplAdrRow = 0
        UplStatusCnt = 0
        UplStatus = True

        'Uploading file find

        OpenFileDialog1.Filter = "Uploader files (*.upg)|*.upg"
        OpenFileDialog1.Title = "Uploader"

        OpenFileDialog1.FileName = ""

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            TextBox1.Text = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
            Decoder()

        Else

            ' Cancelling the file dialog closes the form with Cancel, so no table is built.
            DialogResult = Windows.Forms.DialogResult.Cancel
            Close()

        End If

    End Sub

    ''' <summary>
    ''' Fills ArrUploader from TextBox1. Row 0 column 0 holds the row count. Each later row has a
    ''' record kind in column 0 (0 data, 1 "T:", 2 "U:"), and the row after the last gets kind 3.
    ''' Non-hex characters make Convert.ToInt32 throw FormatException.
    ''' </summary>
    Private Sub Decoder()

        Dim Row As Integer
        Dim Column As Integer
        Dim CharIndex As Integer
        Dim ByteCount As Integer
        Dim NextLineStart As Integer
        Dim LineStart As Integer
        Dim LineIndex As Integer

        '********************************************************************************************

        LineIndex = 1
        Row = 0
        Column = 0
        CharIndex = 0
        NextLineStart = 0
        LineStart = 0
        ByteCount = 0
        NextLineStart = TextBox1.GetFirstCharIndexFromLine(LineIndex)
        Txt = TextBox1.Text.Substring(LineStart, NextLineStart - 1 - LineStart)
        Txt.Trim()
        LineStart = NextLineStart
        LineIndex = LineIndex + 1

        If Txt.Contains("V:") Then

            ' After "V:" come four hex digits of type, then two of row and two of version; e.g.
            ' "V:0012030A" gives UploaderType 18, UploaderRow "3", UploaderVer "10".
            Txt2 = Txt.Substring(2, 4)
            UploaderType = Convert.ToInt32(Txt2, 16)

            Txt2 = Txt.Substring(6, 2)
            UploaderRow = Convert.ToString(Convert.ToInt32(Txt2, 16), 10)
            Txt2 = Txt.Substring(8, 2)
            UploaderVer = Convert.ToString(Convert.ToInt32(Txt2, 16), 10)

            ' GetFirstCharIndexFromLine returns -1 past the last line, so for N lines LineIndex ends
            ' at N+1.
            Do While NextLineStart > -1
                NextLineStart = TextBox1.GetFirstCharIndexFromLine(LineIndex)
                LineIndex = LineIndex + 1
            Loop

            ' Ten spare rows beyond the line count and columns 0 to 17: column 1 holds a byte
            ' count, so columns 2 to 17 fit at most 16 bytes per line.
            ReDim ArrUploader(LineIndex + 10, 17)
            ' For an N-line text this stores N-2, the number of rows the main loop fills starting
            ' at row 1.
            ArrUploader(0, 0) = LineIndex - 3
            Row = Row + 1
            LineIndex = 1
            NextLineStart = TextBox1.GetFirstCharIndexFromLine(LineIndex)
            LineStart = NextLineStart
            LineIndex = LineIndex + 1

            Do While Row <> ArrUploader(0, 0) + 1

                Column = 0
                CharIndex = 0
                NextLineStart = TextBox1.GetFirstCharIndexFromLine(LineIndex)
                Txt = TextBox1.Text.Substring(LineStart, NextLineStart - 1 - LineStart)
                Txt.Trim()
                ArrUploader(Row, Column) = 0
                Txt2 = Txt.Substring(CharIndex, 2)

                ' A "T:" line stores kind 1 and three hex bytes in columns 1-3, then loads the
                ' next line within the same pass so it is parsed below.
                If Txt.Contains("T:") Then

                    ArrUploader(Row, Column) = 1
                    Column = Column + 1
                    CharIndex = CharIndex + 2
                    Txt2 = Txt.Substring(CharIndex, 2)
                    ArrUploader(Row, Column) = Convert.ToInt32(Txt2, 16)
                    Column = Column + 1
                    CharIndex = CharIndex + 2
                    Txt2 = Txt.Substring(CharIndex, 2)
                    ArrUploader(Row, Column) = Convert.ToInt32(Txt2, 16)
                    Column = Column + 1
                    CharIndex = CharIndex + 2
                    Txt2 = Txt.Substring(CharIndex, 2)
                    ArrUploader(Row, Column) = Convert.ToInt32(Txt2, 16)
                    Row = Row + 1
                    LineIndex = LineIndex + 1
                    LineStart = NextLineStart
                    Column = 0
                    CharIndex = 0
                    NextLineStart = TextBox1.GetFirstCharIndexFromLine(LineIndex)
                    Txt = TextBox1.Text.Substring(LineStart, NextLineStart - 1 - LineStart)
                    Txt.Trim()
                    ArrUploader(Row, Column) = 0

                End If

                ' A "U:" line is handled the same way with kind 2, and can follow a "T:" line
                ' within one pass.
                If Txt.Contains("U:") Then

                    ArrUploader(Row, Column) = 2
                    Column = Column + 1
                    CharIndex = CharIndex + 2
                    Txt2 = Txt.Substring(CharIndex, 2)
                    ArrUploader(Row, Column) = Convert.ToInt32(Txt2, 16)
                    Column = Column + 1
                    CharIndex = CharIndex + 2
                    Txt2 = Txt.Substring(CharIndex, 2)
                    ArrUploader(Row, Column) = Convert.ToInt32(Txt2, 16)
                    Column = Column + 1
                    CharIndex = CharIndex + 2
                    Txt2 = Txt.Substring(CharIndex, 2)
                    ArrUploader(Row, Column) = Convert.ToInt32(Txt2, 16)
                    Row = Row + 1
                    LineIndex = LineIndex + 1
                    LineStart = NextLineStart
                    Column = 0
                    CharIndex = 0
                    NextLineStart = TextBox1.GetFirstCharIndexFromLine(LineIndex)
                    Txt = TextBox1.Text.Substring(LineStart, NextLineStart - 1 - LineStart)
                    Txt.Trim()
                    ArrUploader(Row, Column) = 0

                End If

                Column = Column + 1
                ' The line length minus the two trailing line-break characters, halved because
                ' each byte is two hex digits; e.g. "0A0B0C" plus its line break spans 8
                ' characters, giving 3.
                ArrUploader(Row, Column) = (NextLineStart - 2 - LineStart) / 2
                ByteCount = ArrUploader(Row, Column)

                ' Column runs from 2 to ByteCount+1; for the example above columns 2-4 get 10, 11
                ' and 12.
                Do While Column < ByteCount + 1
                    Column = Column + 1
                    Txt2 = Txt.Substring(CharIndex, 2)
                    ArrUploader(Row, Column) = Convert.ToInt32(Txt2, 16)
                    CharIndex = CharIndex + 2
                Loop

                LineStart = NextLineStart
                LineIndex = LineIndex + 1
                Row = Row + 1

            Loop

            ' Kind 3 marks the row after the last parsed line as the end of the table.
            ArrUploader(Row, 0) = 3
            Label1.Text = "Upload version: " & UploaderRow & "." & UploaderVer

            ' An equal or higher version gets a plain confirmation. An older row, or the same row
            ' with a lower version, gets the downgrade warning, with the label moved left to fit
            ' the longer text.
            If UploaderRow > DeviceRow Then

                Label2.Location = New Point(254, 47)
                Label2.Text = "Do you really upload the device?"

            ElseIf UploaderRow = DeviceRow Then

                If UploaderVer >= DeviceVer Then

                    Label2.Location = New Point(254, 47)
                    Label2.Text = "Do you really upload the device?"

                Else

                    Label2.Location = New Point(200, 47)
                    Label2.Text = "Uploder file is downgrade, do you really upload the device?"

                End If

            Else

                Label2.Location = New Point(200, 47)
                Label2.Text = "Uploder file is downgrade, do you really upload the device?"

            End If

        Else

            ' Files whose first line lacks "V:" are rejected before any data line is read.
            MessageBox.Show("Not compatible uploader file !")
            DialogResult = Windows.Forms.DialogResult.Cancel
            Close()

        End If


    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

        ' The type check happens here rather than in Decoder, so a mismatched file still shows its
        ' version but is refused on OK.
        If UploaderType <> DeviceType Then

            MessageBox.Show("Not compatible uploader file !")
            DialogResult = Windows.Forms.DialogResult.Cancel
            Close()


        Else

            ' Disabling both buttons stops the upload being restarted or cancelled midway; Timer1
            ' re-enables Cancel when it ends.
            UplStart = True
            Instruction = 252
            Param_01 = 254
            OK_Button.Enabled = False
            Cancel_Button.Enabled = False

        End If

    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click

        ' Cancel sets the same Instruction as OK but Param_01 255 instead of 254.
        Instruction = 252
        Param_01 = 255
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' ProgressBar.Value throws if UplStatusCnt falls outside the bar's Minimum to Maximum
        ' range.
        ProgressBar1.Value = UplStatusCnt
        Label5.Text = UplStatusCnt

        If UplStatusCnt <> 0 AndAlso UplStatusCnt <> 100 Then

            Label2.Location = New Point(254, 47)
            Label2.Text = "Uploading ..." & UplStatusCnt & " %"

        End If

        ' UplStatus turning False marks completion. The count is forced to 100, so later ticks
        ' leave the success text in place. UplStart is cleared, and the device labels are rebuilt
        ' from the current DeviceRow, DeviceVer and DeviceSerial.
        If UplStatus = False Then

            Label2.Location = New Point(254, 47)
            Label2.Text = "Uploading sucessfull 100% !"
            UplStatusCnt = 100
            UplStart = False
            Cancel_Button.Enabled = True
            Label3.Text = "MCU version: " & DeviceRow & "." & DeviceVer
            Label4.Text = "MCU serial: " & DeviceSerial

        End If

    End Sub

End Class
