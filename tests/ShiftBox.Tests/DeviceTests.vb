''' <summary>What the program does through SerialPort1, paired with the device stand-in over a pty.</summary>
Public Class DeviceTests

    <Fact>
    Public Sub ConnectIdentifiesTheDeviceReadsTheMapAndStartsStatus()
        Using device As New DeviceLink(), form As main = OpenMain()
            Connect(form)
            Assert.Equal(DeviceLink.PortName, form.ToolStripStatusLabel1.Text)
            Assert.Equal(Color.Lime, form.ToolStripStatusLabel1.BackColor)
            Assert.Equal("FW: 12.3", form.ToolStripStatusLabel2.Text)
            Assert.Equal("SN: 123456", form.ToolStripStatusLabel3.Text)
            ' Row 11 of column 21 came from the device. The gear 1 label divides 40 by this 13 and
            ' shows three decimals, "Ratio = 3.077".
            Assert.Equal(13, CInt(Def.ArrGear(11, 21)))
            Assert.Equal("Ratio = " & Format(40 / 13, "0.000"), form.LBL_Rpm_GearRatio_1_Ratio.Text)
            ' The progress bar is back at 0 once the map read has finished.
            Assert.Equal(0, form.ToolStripProgressBar1.Value)
            ' The connect sequence starts with instructions 200, then 201 carrying payload 1, then
            ' 204, in exactly that order.
            Assert.Equal({"took 200", "took 201 1", "took 204"}, device.Taken().Take(3))
            ' After the read, instruction 19 with payload 0 goes out once. It is still the newest
            ' frame taken when the wait ends.
            Assert.True(WaitFor(Function() device.Count("took 19") = 1))
            Assert.Equal("took 19 0", device.Taken().Last())
        End Using
    End Sub

    <Fact>
    Public Sub StatusFramesFillThePagesAndFollowGearAndMode()
        Using device As New DeviceLink(), form As main = OpenMain()
            Connect(form)
            ' Status frames arrive on the window's timers, so the first value is awaited. The
            ' remaining pages are already filled by then and are checked without waiting.
            Assert.True(WaitFor(Function() form.LBL_Rpm_Rpm.Text = "RPM = 3000"))
            Assert.Equal("1", form.Label02.Text)
            Assert.Equal("Map 1", form.Label71.Text)
            ' An accu pressure of 45 shows both as text and as ProgressBar2's value.
            Assert.Equal("45", form.LBL_Pump_AccuPressMon_Bar.Text)
            Assert.Equal(45, form.ProgressBar2.Value)
            Assert.Equal("Accu Sens: 4.48 V", form.LBL_Pump_AccuPressMon_SensVolt.Text)
            Assert.Equal("2.40 V", form.Label69.Text)
            Assert.Equal(Color.Red, form.RectangleShape15.FillColor)
            Assert.Equal(Color.Lime, form.RectangleShape14.FillColor)
            Assert.Equal(PowerPacks.FillStyle.Solid, form.RectangleShape5.FillStyle)

            ' With CheckBox01G checked, the gear combo follows the device. Two gear-up clicks take
            ' gear 1 to 3, and ComboBox1 moves to index 2 (gear minus one) and is locked.
            form.CheckBox01G.Checked = True
            form.Bt_TestUp.PerformClick()
            form.Bt_TestUp.PerformClick()
            Assert.True(WaitFor(Function() form.Label02.Text = "3"))
            Assert.Equal(2, form.ComboBox1.SelectedIndex)
            Assert.False(form.ComboBox1.Enabled)

            form.CheckBox2.Checked = True
            device.SwitchMode(1)
            Assert.True(WaitFor(Function() form.Label71.Text = "Map 2"))
            Assert.Equal(1, form.ComboBox2.SelectedIndex)
            Assert.False(form.ComboBox2.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' Runs once for each map index, 0 and 1, so writing and reading are checked on both maps.
    ''' </summary>
    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    Public Sub WrittenMapComesBackOnRead(ByVal map As Integer)
        Using device As New DeviceLink(), form As main = OpenMain()
            Connect(form)
            ' Selecting a map makes the program read it. An empty ToolStripStatusLabel4 marks that
            ' the transfer is over, so the page is edited only after that.
            form.ComboBox2.SelectedIndex = map
            Assert.True(WaitFor(Function() form.ToolStripStatusLabel4.Text = ""))
            form.ComboBox1.SelectedIndex = 2
            form.NumericUpDown02U.Value = 1234
            ' The assist box is toggled rather than set, so the test changes it whatever state the
            ' device map gave it.
            form.CheckBox03S.Checked = Not form.CheckBox03S.Checked
            Dim assist As Boolean = form.CheckBox03S.Checked
            form.NUD_Pump_AccuPressSet_Min.Value = 33
            form.NUD_Rpm_GearRatio_3_Input.Value = 77

            ' The write is measured as a difference because the number of earlier instruction 202
            ' frames is not fixed; one write adds exactly 18.
            Dim written As Integer = device.Count("took 202")
            form.Bt_Write.PerformClick()
            Assert.True(WaitFor(Function() device.Count("took 202") = written + 18 AndAlso form.ToolStripStatusLabel4.Text = ""), "the map was not written and read back")

            ' Every edited field is spoiled before Read, so only a real read-back can restore the
            ' written values.
            form.NumericUpDown02U.Value = 1
            form.CheckBox03S.Checked = Not assist
            form.NUD_Pump_AccuPressSet_Min.Value = 1
            form.NUD_Rpm_GearRatio_3_Input.Value = 1
            form.Bt_Read.PerformClick()
            Assert.True(WaitFor(Function() form.NUD_Rpm_GearRatio_3_Input.Value = 77 AndAlso form.ToolStripStatusLabel4.Text = ""), "the map was not read")
            Assert.Equal(2, form.ComboBox1.SelectedIndex)
            Assert.Equal(1234D, form.NumericUpDown02U.Value)
            Assert.Equal(assist, form.CheckBox03S.Checked)
            Assert.Equal(33D, form.NUD_Pump_AccuPressSet_Min.Value)
            ' Map 0 is written with an instruction 202 frame whose payload starts with 1. Map 1 is
            ' written with an instruction 52 frame that starts with 1.
            Assert.Contains(device.Taken(), Function(line) line.StartsWith(If(map = 0, "took 202 1 ", "took 52 1")))
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingTheOtherMapSelectsItOnTheDeviceAndReadsIt()
        Using device As New DeviceLink(), form As main = OpenMain()
            Connect(form)
            Assert.True(form.CheckBox2.Enabled)
            ' Choosing map index 1 sends instruction 51 with payload 1, then reads that map. Its
            ' row 21 of column 21 holds 39, unlike the 40 that gave the first map's ratio, so the
            ' awaited value proves the read.
            form.ComboBox2.SelectedIndex = 1
            Assert.True(WaitFor(Function() Def.ArrGear(21, 21) = 39 AndAlso form.ToolStripStatusLabel4.Text = ""))
            Assert.Contains("took 51 1", device.Taken())
            Assert.True(WaitFor(Function() form.Label71.Text = "Map 2"))
        End Using
    End Sub

    <Fact>
    Public Sub ButtonsReachTheDeviceAndResetIdentifiesItAgain()
        Using device As New DeviceLink(), form As main = OpenMain()
            Connect(form)
            ' Test up and test down move the shown gear one step each way, from 1 to 2 and back.
            form.Bt_TestUp.PerformClick()
            Assert.True(WaitFor(Function() form.Label02.Text = "2"))
            form.Bt_TestDown.PerformClick()
            Assert.True(WaitFor(Function() form.Label02.Text = "1"))
            ' The setup buttons are clicked on the Setup tab. They reach the device as
            ' instructions 14, 12 and 13, then 17 and 18 each with payload 60, in click order.
            form.TabControl1.SelectedTab = form.Setup
            form.Bt_SetGear.PerformClick()
            form.Bt_SetGearStart.PerformClick()
            form.Bt_SetGearStop.PerformClick()
            form.BT_Set0.PerformClick()
            form.BT_Set100.PerformClick()
            Assert.True(WaitFor(Function() device.Count("took 18") = 1))
            Assert.Equal({"took 14", "took 12", "took 13", "took 17 60", "took 18 60"}, device.Taken().Skip(device.Taken().Count - 5))

            ' Reset goes out as instruction 11. The connect sequence then runs again, so 200 and
            ' 204 each appear a second time.
            form.Bt_ResetDevice.PerformClick()
            Assert.True(WaitFor(Function() device.Count("took 200") = 2 AndAlso device.Count("took 204") = 2))
            Assert.Equal("took 11", device.Taken()(device.Taken().Count - 3))
        End Using
    End Sub

    <Fact>
    Public Sub SaveStopsStatusAroundItsDialogAndClosingStopsIt()
        Using device As New DeviceLink(), form As main = OpenMain()
            Connect(form)
            ' Saving opens a file dialog, which Dismissing cancels. Status is stopped with 205
            ' before the dialog and restarted with 204 after it.
            Dismissing(Sub() form.SaveToolStripButton.PerformClick())
            Assert.True(WaitFor(Function() device.Count("took 204") = 2))
            Assert.Equal({"took 205", "took 204"}, device.Taken().Skip(device.Taken().Count - 2))
            Assert.True(COM.T_ComSendFlag)

            ' Closing the window sends instruction 206 once and leaves SerialPort1 closed.
            form.Close()
            Assert.True(WaitFor(Function() device.Count("took 206") = 1))
            Assert.False(form.SerialPort1.IsOpen)
        End Using
    End Sub

    <Fact>
    Public Sub MissingPortAndSilentDeviceAreReported()
        Using form As main = OpenMain()
            ' With no port chosen, Read only reports the missing port.
            Assert.Equal({"Not selected COM port"}, Dismissing(Sub() form.Bt_Read.PerformClick()))
            ' A port that was listed and then unplugged.
            form.Set_Com.Items.Add("/dev/ttyUSB9")
            ' A listed port that does not exist yields exactly one message, and the port stays
            ' closed.
            Assert.Single(Dismissing(Sub() form.Set_Com.SelectedIndex = 0))
            Assert.False(form.SerialPort1.IsOpen)
        End Using
        Using device As New DeviceLink(), form As main = OpenMain()
            Connect(form)
            Dim shown As List(Of String) = Dismissing(
                Sub()
                    device.Unplug()
                    WaitFor(Function() COM.T_ComSend >= 200, 30)
                    WaitFor(Function() False, 1)
                End Sub)
            ' The silent device is reported once, as "MCU not connected!".
            Assert.Equal({"MCU not connected!"}, shown)
        End Using
    End Sub

End Class
