''' <summary>
''' The jobs against the device stand-in, served on a port in the working directory.
''' </summary>
Public Class DeviceTests

    <Fact>
    Public Sub PortListShowsThePortsThatLeadToADevice()
        Dim form = ShowForm()
        Try
            Using a As New Device("COM33"), b As New Device("COM35")
                ' A stale item goes in first, so the assertion shows the list is rebuilt on each
                ' click rather than appended to.
                form.BTComboBox.Items.Add("left from before")
                Click(form.BTComboBox)
                ' The ports come back in port number order, each under its display name.
                Assert.Equal({"Serial Port (COM33)", "Serial Port (COM35)"}, form.BTComboBox.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray())
            End Using
            Click(form.BTComboBox)
            Assert.Empty(form.BTComboBox.Items)
        Finally
            CloseForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub ConnectTakesTheDeviceStateAndDisconnectTearsDown()
        WithConnectedForm("COM41", "--outputs 1010 --firmware 2.5", Sub(form, device, dialogs)
            ' SavedSetting searches every program and section key, so only the value name
            ' serialport is relied on.
            Assert.Equal("Serial Port (COM41)", SavedSetting("serialport"))
            Assert.Equal("Connected", form.StatusBar1.Text)
            Assert.Equal(Color.Green, form.ConnectButton.BaseColour)
            Assert.Equal({LogInOnOffSwitch.Toggles.Toggled, LogInOnOffSwitch.Toggles.NotToggled, LogInOnOffSwitch.Toggles.Toggled, LogInOnOffSwitch.Toggles.NotToggled},
                         {form.OnOffSwitch1.Toggled, form.OnOffSwitch2.Toggled, form.OnOffSwitch3.Toggled, form.OnOffSwitch4.Toggled})
            Assert.Equal("Firmware: 2.5", form.LabelFirmware.Text)
            ' And does not short-circuit, so all four Enabled flags are evaluated, and the result
            ' is True only if every one is set.
            Assert.True(form.OnOffSwitch1.Enabled And form.DewTrackBar1.Enabled And form.FlatNum.Enabled And form.ToolStripSplitButton1.Enabled)

            ' The form is connected, so this press disconnects, and the Dialogs timer answers the
            ' message box that follows.
            Click(form.ConnectButton)
            Assert.True(dialogs.Saw("Disconnected from device"))
            Assert.Equal("Connect", form.ConnectButton.Text)
            Assert.Equal("Not connected", form.StatusBar1.Text)
            Assert.False(form.SerialPort1.IsOpen)
            Assert.True(form.BTComboBox.Enabled)
            ' One exchange at a time still, so a new connection's replies do not mix.
            Assert.Equal(1, Form1.sem.CurrentCount)
        End Sub)
    End Sub

    <Fact>
    Public Sub ConnectWithoutAPortOrWithoutADeviceShowsAMessage()
        Dim form = ShowForm()
        Try
            Using dialogs As New Dialogs()
                ' With an empty port list, pressing Connect must still end in the disconnect
                ' message and leave no port open.
                form.BTComboBox.Items.Clear()
                Click(form.ConnectButton)
                Assert.True(dialogs.Saw("Disconnected from device"))
                dialogs.Messages.Clear()
                ' A port whose device never answers: three failed exchanges end the connection.
                Using silent As New Device("COM48", "--silent-after 0")
                    ' Tests run one at a time, so the refreshed list holds only COM48 and index 0
                    ' picks it.
                    Click(form.BTComboBox)
                    form.BTComboBox.SelectedIndex = 0
                    Click(form.ConnectButton)
                    Assert.True(WaitFor(Function() dialogs.Saw("Disconnected from device")))
                End Using
                form.BTComboBox.Items.Clear()
                form.BTComboBox.Items.Add("Serial Port (COM49)")
                form.BTComboBox.SelectedIndex = 0
                Click(form.ConnectButton)
                Assert.True(dialogs.Saw("Cannot communicate with the device"))
                Assert.False(form.SerialPort1.IsOpen)
                Assert.True(form.BTComboBox.Enabled)
            End Using
        Finally
            CloseForm(form)
            ' Connecting saved the serialport setting, which is removed here so that later tests
            ' start without it.
            ForgetSettings()
        End Try
    End Sub

    <Fact>
    Public Sub LiveReadingsFillTheControlTabGpsAndStatistics()
        WithConnectedForm("COM43", "--volts 14.2 --temp 15.5 --humidity 85 --gps 51.5,-0.25,120 --sats 9 --outputs 1100", Sub(form, device, dialogs)
            ' The GPS label and the average current label are waited for; the readings checked
            ' after this are taken to be filled by then.
            Assert.True(WaitFor(Function() form.GPSstatuslabel.Text = "LOCKED" AndAlso form.label_avgcurrent.Text <> "Avg Current: -"))
            Assert.Equal("14.20V", form.txtboxVoltage.Text)
            Assert.Equal("2.00A", form.txtboxCurrent.Text)
            ' The expected 28 agrees with 14.20 V times 2.00 A, which is 28.4, with the fraction
            ' dropped.
            Assert.Equal(28, form.progressPower.Value)
            ' ChrW(176) is the degree sign.
            Assert.Equal("15.5" & ChrW(176) & "C", form.txtboxTemp.Text)
            Assert.Equal("85%", form.txtboxRH.Text)
            ' This is the dew point the test expects for 15.5 degrees C at 85 % humidity.
            Assert.Equal("13.0" & ChrW(176) & "C", form.txtboxDP.Text)
            Assert.True(form.HumBox.Visible)
            Assert.True(form.voltBox.Visible)
            Assert.False(form.WarnBox.Visible)
            Assert.StartsWith("Voltage:14.20V |  Current:2.00A", form.taskbar_suminfo.Text)
            Assert.StartsWith("Avg Current: 2.00", form.label_avgcurrent.Text)
            Assert.Contains("51.5", form.GPScords.Text)
            Assert.Equal("120", form.GPSalt.Text)
            Assert.Equal("9", form.GPSsat.Text)
            ' CInt fails the test if the received-count label does not hold a number.
            Assert.True(CInt(form.rx_label.Text) > 0)
        End Sub)
    End Sub

    <Fact>
    Public Sub MissingSensorAndNoGpsShowTheirWarnings()
        WithConnectedForm("COM45", "--no-sensor --volts 12.5", Sub(form, device, dialogs)
            Assert.True(WaitFor(Function() form.GPSstatuslabel.Text = "SEEKING"))
            Assert.True(form.WarnBox.Visible)
            Assert.Equal({"-", "-", "-"}, {form.txtboxTemp.Text, form.txtboxRH.Text, form.txtboxDP.Text})
            Assert.False(form.voltBox.Visible)
            Assert.Equal("NO GPS LOCK", form.GPScords.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub EveryCommandReachesTheDevice()
        WithConnectedForm("COM47", "", Sub(form, device, dialogs)
            Click(form.OnOffSwitch1)
            Click(form.OnOffSwitch4)
            ' Device.Outputs reads the eighth colon-separated field of the latest OK reply in the
            ' log, so the wait ends only after a poll has reported the new states.
            Assert.True(WaitFor(Function() device.Outputs() = "1001"))
            Click(form.OnOffSwitch1)
            Click(form.OnOffSwitch2)
            Click(form.OnOffSwitch3)
            ' Starting from 1001, toggling switches 1, 2 and 3 gives 0111: output 1 goes off,
            ' outputs 2 and 3 come on, and output 4 stays on.
            Assert.True(WaitFor(Function() device.Outputs() = "0111"))
            form.GlobalOFFToolStripMenuItem.PerformClick()
            Assert.True(WaitFor(Function() device.Outputs() = "0000"))
            ' Global OFF must update the switches on screen as well as the device.
            Assert.Equal(LogInOnOffSwitch.Toggles.NotToggled, form.OnOffSwitch3.Toggled)
            form.GlobalONToolStripMenuItem.PerformClick()
            Assert.True(WaitFor(Function() device.Outputs() = "1111"))

            form.DewTrackBar1.Value = 100
            Assert.Equal(100L, form.DewNum1.Value)
            ' The trailing carriage return arrives as a key press after the digits, as Enter
            ' would.
            Type(form.DewNum2, "42" & vbCr)
            Assert.Equal(42, form.DewTrackBar2.Value)
            Click(form.DewFullBtn)
            Click(form.DewOffBtn)
            Type(form.FlatNum, "90" & vbCr)
            form.OutputStartupCombo.SelectedItem = "ON"
            Click(form.OutputStartupSet)
            Assert.True(dialogs.Saw("Power Outputs were set to ON during startup"))
            ' Received matches a whole logged line, so L:100 cannot match L:1000; the list is
            ' checked only for presence, not order, and a repeated value such as L:255 needs to
            ' appear only once.
            For Each sent In {"W:1", "Z:1", "W:0", "X:1", "Y:1", "D:0", "D:1", "L:100", "M:42", "L:255", "K:255", "L:0", "K:0", "N:90", "E:1"}
                Assert.True(device.Received(sent), sent)
            Next
        End Sub)
    End Sub

    <Fact>
    Public Sub AutoDewSwitchesTheDeviceAndSetsTheHeatersByHumidity()
        WithConnectedForm("COM51", "--humidity 80", Sub(form, device, dialogs)
            Click(form.AutoDewCheck)
            Assert.True(device.Received("Q:1"))
            Assert.False(form.DewTrackBar1.Enabled)
            ' 80 % lies between the second and third default levels (75 and 90).
            Assert.True(WaitFor(Function() device.Received("M:200")))
            Assert.True(device.Received("L:200"))
            Assert.Equal(200, form.DewTrackBar1.Value)
            ' A second click turns automatic dew off, which must send Q:0 and give the slider back
            ' to the user.
            Click(form.AutoDewCheck)
            Assert.True(device.Received("Q:0"))
            Assert.True(form.DewTrackBar1.Enabled)
        End Sub)
    End Sub

    <Fact>
    Public Sub ThreeFailedExchangesDisconnect()
        Dim form = ShowForm()
        Try
            Using dialogs As New Dialogs()
                Using device As New Device("COM53")
                    device.Connect(form)
                End Using
                Assert.True(WaitFor(Function() dialogs.Saw("Disconnected from device")))
                Assert.Equal("Not connected", form.StatusBar1.Text)
                Assert.False(form.SerialPort1.IsOpen)
                ' A count of 1 shows that the failed exchanges did not leave the semaphore taken.
                Assert.Equal(1, Form1.sem.CurrentCount)
            End Using
        Finally
            CloseForm(form)
            ForgetSettings()
        End Try
    End Sub

End Class
