''' <summary>
''' Checks how the main window keeps the map in Def.ArrGear: saving it to text and reading it back,
''' clearing it for a new map, and writing edited fields into the selected gear column or into setup
''' column 20.
''' </summary>
Public Class MapTests

    <Fact>
    Public Sub SavedMapFileBringsItsColumnsBack()
        Using form As main = OpenMain()
            Def.ArrGear(5, 3) = 77
            Def.ArrGear(31, 19) = 200
            Def.ArrGear(0, 1) = 1
            form.CreateMaptoFile()
            Dim saved As String = form.TextBox1.Text
            ' The saved text opens with a fixed header before the map rows, and ReadMapFromFile
            ' reads that same text back from TextBox1.
            Assert.StartsWith("Shiftbox" & vbCrLf & "Map version 001" & vbCrLf & "19" & vbCrLf, saved)

            Def.ArrGear(5, 3) = 1
            Def.ArrGear(31, 19) = 2
            form.TextBox1.Text = saved
            form.ReadMapFromFile()

            Assert.Equal(77, CInt(Def.ArrGear(5, 3)))
            Assert.Equal(200, CInt(Def.ArrGear(31, 19)))
        End Using
    End Sub

    <Fact>
    Public Sub NewMapClearsTheGearColumnsAndKeepsSetup()
        Using form As main = OpenMain()
            Def.ArrGear(4, 2) = 9
            Def.ArrGear(32, 19) = 9
            Def.ArrGear(1, 20) = 5
            form.NewMap()
            Assert.Equal(0, CInt(Def.ArrGear(4, 2)))
            Assert.Equal(0, CInt(Def.ArrGear(32, 19)))
            ' NewMap zeroes the gear columns but leaves row 0 holding the column's own number, and
            ' it leaves column 20 untouched.
            Assert.Equal(2, CInt(Def.ArrGear(0, 2)))
            Assert.Equal(5, CInt(Def.ArrGear(1, 20)))
            Assert.Equal("Map from: New map", form.ToolStripStatusLabel7.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ShiftingFieldIsStoredForTheGearAndCopiedWithAllGearUp()
        Using form As main = OpenMain()
            form.NewMap()
            form.NumericUpDown03S.Value = 5
            ' Index 2 selects gear column 3. The value 300 is &H012C, so low byte 44 goes to row 4
            ' and high byte 1 to row 5.
            form.ComboBox1.SelectedIndex = 2
            form.NumericUpDown02U.Value = 300
            Assert.Equal(44, CInt(Def.ArrGear(4, 3)))
            Assert.Equal(1, CInt(Def.ArrGear(5, 3)))
            Assert.Equal(0, CInt(Def.ArrGear(4, 2)))

            ' With CheckBox_EdtUp checked, the value is copied into every gear column from 1 to 9.
            form.CheckBox_EdtUp.Checked = True
            form.NumericUpDown02U.Value = 500
            For gear As Integer = 1 To 9
                Assert.Equal(500, FUN.Byte2ToInteger(Def.ArrGear(4, gear), Def.ArrGear(5, gear)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SetupCheckBoxSetsItsBitInColumn20()
        Using form As main = OpenMain()
            Def.ArrGear(1, 20) = &H1
            ' CheckBox03S is bit 2 (&H4) of row 1 in column 20. Setting it gives 1 Or 4 = 5, and
            ' clearing it restores 1 while bit 0 is kept.
            form.CheckBox03S.Checked = True
            Assert.Equal(&H5, CInt(Def.ArrGear(1, 20)))
            form.CheckBox03S.Checked = False
            Assert.Equal(&H1, CInt(Def.ArrGear(1, 20)))
        End Using
    End Sub

End Class
