''' <summary>
''' Checks the RPM page against column 21 of Def.ArrGear. Edited ratios are shown and stored, and
''' SetSetup displays stored values without writing to the column.
''' </summary>
Public Class RpmTests

    <Fact>
    Public Sub RatiosAreShownAndStoredInColumn21()
        Using form As main = OpenMain()
            ' The ratio is output over input, 10 / 4 = 2.5. The final drive is gear over pinion, 9
            ' / 3 = 3. The total multiplies the two, giving 7.5.
            form.NUD_Rpm_GearRatio_2_Input.Value = 4
            form.NUD_Rpm_GearRatio_2_Output.Value = 10
            form.NUD_Rpm_FinalDrive_B_Gear.Value = 9
            form.NUD_Rpm_FinalDrive_B_Pinion.Value = 3
            ClickOn(form.RBN_Rpm_GearRatio_2_B)
            form.NUD_Rpm_LimitOnDownshift.Value = 6500
            ClickOn(form.CBX_Rpm_RPMDownshiftLimiterActive)

            Assert.Equal("Ratio = 2.500", form.LBL_Rpm_GearRatio_2_Ratio.Text)
            Assert.Equal("Ratio = 3.000", form.LBL_Rpm_FinalDrive_B_Ratio.Text)
            Assert.Equal("Total = 7.500", form.LBL_Rpm_GearRatio_2_Total.Text)
            ' Rows 12 and 22 hold gear 2's input and output, and rows 29 and 31 hold final drive
            ' B's gear and pinion. The limit 6500 is split, low byte first, into rows 4 and 5.
            Assert.Equal(&H7D, CInt(Def.ArrGear(8, 21)))
            Assert.Equal(4, CInt(Def.ArrGear(12, 21)))
            Assert.Equal(10, CInt(Def.ArrGear(22, 21)))
            Assert.Equal(9, CInt(Def.ArrGear(29, 21)))
            Assert.Equal(3, CInt(Def.ArrGear(31, 21)))
            Assert.Equal(6500, FUN.Byte2ToInteger(Def.ArrGear(4, 21), Def.ArrGear(5, 21)))
            Assert.Equal(&H2, CInt(Def.ArrGear(1, 21)) And &HF)
        End Using
    End Sub

    <Fact>
    Public Sub ReadingColumn21BackShowsItWithoutChangingIt()
        Using form As main = OpenMain()
            Def.ArrGear(8, 21) = &H7E
            Def.ArrGear(11, 21) = 12
            Def.ArrGear(21, 21) = 36
            Def.ArrGear(10, 21) = 40
            Def.ArrGear(30, 21) = 10
            form.SetSetup()
            Assert.True(form.RBN_Rpm_GearRatio_1_B.Checked)
            Assert.Equal(12D, form.NUD_Rpm_GearRatio_1_Input.Value)
            Assert.Equal("Ratio = 3.000", form.LBL_Rpm_GearRatio_1_Ratio.Text)
            ' Row 8 still holds &H7E, so displaying the stored values did not rewrite it.
            Assert.Equal(&H7E, CInt(Def.ArrGear(8, 21)))
        End Using
    End Sub

End Class
