' Drives a serial-connected device from the form. Every exchange goes through CommandString, which
' uses the sem semaphore so only one write/read pair runs at a time and updates the counters.
' Connecting opens the port, sets JustConnected and isConnected, then calls t_poll. t_poll starts
' a background loop that queries "A", "B" and "G" each pass, spreads the split replies over the
' displays and charts, and sleeps 500 ms before the next pass. The first OK reply after connecting
' enables the controls. Each failed exchange raises notCon and calls disconnect, which tears down
' only when notCon is exactly 3; every OK poll reply sets notCon back to 0.
Imports System.IO.Ports
Imports System.Threading
Imports System.ComponentModel
Imports System.Globalization


Public Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds sem across the whole discard, write and read so the poll thread and UI handlers never
    ''' read each other's replies. Any exception releases sem, counts a failure, raises notCon and
    ''' calls disconnect, and then the function returns "0". Callers that split "0" get a
    ''' one-element array whose first item has no "OK".
    ''' </summary>
    Public Function CommandString(ByVal Command As String, Optional ByVal Raw As Boolean = False) As String
        Try
            sem.Wait()
            ' Discarding first keeps a late reply to an earlier command from being read as this
            ' command's reply.
            ResetBuffers()
            SerialPort1.WriteLine(Command)
            tx_count = tx_count + 1
            ' Blocks until a full line arrives; a read timeout or a closed port throws into the
            ' Catch below.
            Dim returnstring As String = SerialPort1.ReadLine
            rx_count = rx_count + 1
            tx_label.Text = tx_count
            rx_label.Text = rx_count
            sem.Release()
            Return returnstring
        Catch ex As Exception
            tx_failed = tx_failed + 1
            txfail_label.Text = tx_failed
            sem.Release()
            ' notCon counts failures since the port was opened or the last OK poll reply; disconnect
            ' only tears down when it is exactly 3.
            notCon = notCon + 1

            ' Runs on every failure but acts only when notCon reaches 3, so one or two missed
            ' replies only show in the fail counter.
            disconnect()
        End Try

        Return "0"
    End Function


    ''' <summary>
    ''' Writes without taking sem and without reading a reply, so it does not wait on the device or
    ''' on other exchanges.
    ''' </summary>
    Public Function CommandBlind(ByVal Command As String, Optional ByVal Raw As Boolean = False) As String

        SerialPort1.WriteLine(Command)
        Return True
    End Function


    ''' <summary>
    ''' The loop tests isConnected only at the top of each pass, so clearing it (disconnect, the
    ''' button's disconnect path or form disposal) lets the current pass finish first.
    ''' </summary>
    Public Sub t_poll()
        Dim t As Thread = New Thread(Sub()
                                         While isConnected
                                             ' en-US number format makes dotted decimals such as
                                             ' "12.6" parse the same whatever the PC's culture is.
                                             Dim numberformat = New CultureInfo("en-US", False).NumberFormat
                                             Try

                                                 ' As the code uses them, the colon-separated fields
                                                 ' are: 0 status, 1 voltage, 2 current, 3 power bar
                                                 ' value, 4 humidity, 5 temperature, 6 dew point, 7
                                                 ' output state flags. A failed exchange yields just
                                                 ' "0", so nothing below is updated.
                                                 Dim coll() As String = CommandString("A").Split(":")
                                                 ' Runs once per connection: connect_to_powerbox sets
                                                 ' JustConnected and it is cleared here, so counters
                                                 ' reset and controls are enabled only on the first
                                                 ' OK reply.
                                                 If coll(0).Contains("OK") And JustConnected Then
                                                     tx_count = 0
                                                     rx_count = 0
                                                     tx_failed = 0
                                                     ConnectButton.BaseColour = Color.Green
                                                     ConnectButton.Text = "Disconnect"
                                                     ConnectStripButton.ToolTipText = "Disconnect from device"
                                                     JustConnected = False
                                                     Dim driverArr() As Char
                                                     ' The first four characters of field 7 set the four
                                                     ' switches, '1' for Toggled and anything else for
                                                     ' NotToggled; "1010" turns switches 1 and 3 on and 2
                                                     ' and 4 off. Fewer than four characters throws into
                                                     ' the outer Catch and ends this pass early.
                                                     driverArr = coll(7)
                                                     If driverArr(0) = "1" Then
                                                         OnOffSwitch1.Toggled = LogInOnOffSwitch.Toggles.Toggled
                                                     Else
                                                         OnOffSwitch1.Toggled = LogInOnOffSwitch.Toggles.NotToggled
                                                     End If

                                                     If driverArr(1) = "1" Then
                                                         OnOffSwitch2.Toggled = LogInOnOffSwitch.Toggles.Toggled
                                                     Else
                                                         OnOffSwitch2.Toggled = LogInOnOffSwitch.Toggles.NotToggled
                                                     End If

                                                     If driverArr(2) = "1" Then
                                                         OnOffSwitch3.Toggled = LogInOnOffSwitch.Toggles.Toggled
                                                     Else
                                                         OnOffSwitch3.Toggled = LogInOnOffSwitch.Toggles.NotToggled
                                                     End If

                                                     If driverArr(3) = "1" Then
                                                         OnOffSwitch4.Toggled = LogInOnOffSwitch.Toggles.Toggled
                                                     Else
                                                         OnOffSwitch4.Toggled = LogInOnOffSwitch.Toggles.NotToggled
                                                     End If

                                                     ' This nested exchange is safe because the "A"
                                                     ' exchange already released sem.
                                                     LabelFirmware.Text = "Firmware: " & CommandString("V")
                                                     DewNum1.Value = DewTrackBar1.Value
                                                     DewNum2.Value = DewTrackBar2.Value

                                                     OnOffSwitch1.Enabled = True
                                                     OnOffSwitch2.Enabled = True
                                                     OnOffSwitch3.Enabled = True
                                                     OnOffSwitch4.Enabled = True
                                                     AutoDewCheck.Enabled = True
                                                     DewTrackBar1.Enabled = True
                                                     DewTrackBar2.Enabled = True
                                                     FlatTrackbar.Enabled = True
                                                     ToolStripSplitButton1.Enabled = True
                                                     FlatNum.Enabled = True
                                                     DewNum1.Enabled = True
                                                     DewNum2.Enabled = True
                                                     DewFullBtn.Enabled = True
                                                     DewOffBtn.Enabled = True

                                                 End If

                                                 ' Resetting notCon on every OK reply means only
                                                 ' three failures in a row, with no OK between them,
                                                 ' disconnect.
                                                 If coll(0).Contains("OK") Then
                                                     notCon = 0
                                                     StatusBar1.Text = "Connected"
                                                     StatusBar1.RectangleColor = Color.Green
                                                     txtboxVoltage.Text = coll(1) & "V"
                                                     txtboxCurrent.Text = coll(2) & "A"
                                                     ' The text is converted to the bar's Integer value;
                                                     ' a value it cannot take throws to the outer Catch
                                                     ' and skips the rest of the pass.
                                                     progressPower.Value = coll(3)
                                                     ' The device reports "nan" for an unavailable
                                                     ' reading. Only the temperature field decides
                                                     ' whether the sensor warning is shown.
                                                     If coll(5) <> "nan" Then
                                                         txtboxTemp.Text = coll(5) & ChrW(176) & "C"
                                                         WarnBox.Visible = False
                                                     Else
                                                         txtboxTemp.Text = "-"
                                                         WarnBox.Visible = True
                                                         Me.ToolTip1.SetToolTip(WarnBox, "Temperature/Humidity sensor not operational")
                                                         WarnBox.Refresh()
                                                     End If

                                                     ' Dew point is shown only beside humidity, so "nan"
                                                     ' humidity blanks both.
                                                     If coll(4) <> "nan" Then
                                                         txtboxRH.Text = coll(4) & "%"
                                                         txtboxDP.Text = coll(6) & ChrW(176) & "C"
                                                     Else
                                                         txtboxRH.Text = "-"
                                                         txtboxDP.Text = "-"
                                                     End If

                                                     Try
                                                         ' Humidity above 80 shows HumBox; text that does not
                                                         ' convert, such as "nan", throws into the empty
                                                         ' Catch and leaves HumBox as it was.
                                                         If Convert.ToInt16(coll(4), numberformat) > 80 Then HumBox.Visible = True Else HumBox.Visible = False
                                                     Catch : End Try
                                                     Try
                                                         ' Voltage outside 11 to 13.9 shows voltBox: 14.2 and
                                                         ' 10.8 show it, while 12.5 hides it.
                                                         If Convert.ToDouble(coll(1), numberformat) > 13.9 Or Convert.ToDouble(coll(1), numberformat) < 11 Then voltBox.Visible = True Else voltBox.Visible = False
                                                     Catch : End Try
                                                     taskbar_suminfo.Text = "Voltage:" & txtboxVoltage.Text & " |  Current:" & txtboxCurrent.Text & " |  Temperature:" & txtboxTemp.Text & " |  Humidity:" & txtboxRH.Text
                                                     ' A pass that finds the counter at 10 plots and sets
                                                     ' it to 0, and the increment below makes it 1. Nine
                                                     ' more passes bring it back to 10, so each chart
                                                     ' gains one point per ten OK passes.
                                                     If graph_count >= 10 Then
                                                         ChartVolt.Series("Series1").Points.AddXY(DateTime.Now.ToString("HH:mm:ss"), coll(1))
                                                         ChartCurr.Series("Series1").Points.AddXY(DateTime.Now.ToString("HH:mm:ss"), coll(2))
                                                         ChartTemp.Series("Series1").Points.AddXY(DateTime.Now.ToString("HH:mm:ss"), coll(5))
                                                         ChartTemp.Series("Series2").Points.AddXY(DateTime.Now.ToString("HH:mm"), coll(6))
                                                         ChartRH.Series("Series1").Points.AddXY(DateTime.Now.ToString("HH:mm:ss"), coll(4))
                                                         graph_count = 0
                                                     End If
                                                     graph_count = graph_count + 1
                                                 End If

                                                 Try
                                                     ' The fields are average current, amps per hour and
                                                     ' watts per hour. A failed exchange returns "0",
                                                     ' which sets the first label and then throws at
                                                     ' field 1 into the empty Catch.
                                                     Dim coll2() As String = CommandString("B").Split(":")
                                                     label_avgcurrent.Text = "Avg Current: " & coll2(0)
                                                     label_aph.Text = "Amps per hour: " & coll2(1)
                                                     label_wph.Text = "Watts per hour: " & coll2(2)
                                                 Catch ex As Exception

                                                 End Try
                                                 Try
                                                     ' As the code uses them, the '|'-separated fields
                                                     ' are: 0 lock flag, 1 time, 2 date, 3 and 4
                                                     ' coordinates, 5 altitude, 6 satellite count. The
                                                     ' lock test converts the text to a number, so "1"
                                                     ' means locked.
                                                     Dim collGPS() As String = CommandString("G").Split("|")
                                                     If collGPS(0) = 1 Then
                                                         GPSstatuslabel.ForeColor = Color.LightGreen
                                                         GPSstatuslabel.Text = "LOCKED"
                                                     Else
                                                         GPSstatuslabel.ForeColor = Color.Red
                                                         GPSstatuslabel.Text = "SEEKING"
                                                     End If
                                                     '13/05/2017 06:11:18
                                                     Dim WINtimeZone As TimeZone = TimeZone.CurrentTimeZone
                                                     ' Date then time, day/month/year and hour:min:sec
                                                     ' with one- or two-digit parts, parsed with
                                                     ' invariant culture. The parsed value is taken as
                                                     ' UTC and shifted to the PC's current time zone.
                                                     Dim gpsTimeUtc As DateTime = DateTime.ParseExact(collGPS(2) & " " & collGPS(1), "d/M/yyyy H:m:s", Globalization.DateTimeFormatInfo.InvariantInfo)
                                                     GPSdatetime.Text = WINtimeZone.ToLocalTime(gpsTimeUtc)

                                                     GPScords.Text = collGPS(3) & "  " & collGPS(4)
                                                     GPSalt.Text = collGPS(5)
                                                     GPSsat.Text = collGPS(6)
                                                 Catch ex As Exception
                                                     ' Reached on a short reply or an unparsable time.
                                                     ' The lock label may already have been set above.
                                                     GPScords.Text = "NO GPS LOCK"
                                                     GPSsat.Text = "0"
                                                 End Try

                                                 Try
                                                     ' Load sets autodew_count to 999, so the first pass
                                                     ' with auto-dew checked adjusts at once. After an
                                                     ' adjustment the counter restarts at 0, counts up
                                                     ' only on passes that don't adjust, and the next
                                                     ' adjustment comes on the 61st pass. It keeps
                                                     ' counting while auto-dew is off, so re-checking
                                                     ' acts at once.
                                                     If AutoDewCheck.Checked And autodew_count >= 60 Then
                                                         autodew_count = 0
                                                         ' ### PORT A
                                                         Dim humidity As Integer = coll(4)
                                                         ' Each band runs from one threshold up to just below
                                                         ' the next. With the default 60/75/90, humidity 80
                                                         ' falls in 75 to 89 and gives 200, and 59 gives 0.
                                                         ' Humidity outside 0 to 100 matches no case and
                                                         ' changes nothing. Port A uses the L command and
                                                         ' port B uses M.
                                                         Select Case humidity
                                                             Case 0 To dewA_level1.Value - 1
                                                                 DewTrackBar1.Value = 0
                                                                 Me.CommandString("L:0")
                                                             Case dewA_level1.Value To dewA_level2.Value - 1
                                                                 DewTrackBar1.Value = 128
                                                                 CommandString("L:128")
                                                             Case dewA_level2.Value To dewA_level3.Value - 1
                                                                 DewTrackBar1.Value = 200
                                                                 CommandString("L:200")
                                                             Case dewA_level3.Value To 100
                                                                 DewTrackBar1.Value = 255
                                                                 CommandString("L:254")
                                                         End Select
                                                         ' ### PORT B-----------------
                                                         Select Case humidity
                                                             Case 0 To dewB_level1.Value - 1
                                                                 DewTrackBar2.Value = 0
                                                                 Me.CommandString("M:0")
                                                             Case dewB_level1.Value To dewB_level2.Value - 1
                                                                 DewTrackBar2.Value = 128
                                                                 CommandString("M:128")
                                                             Case dewB_level2.Value To dewB_level3.Value - 1
                                                                 DewTrackBar2.Value = 200
                                                                 CommandString("M:200")
                                                             Case dewB_level3.Value To 100
                                                                 DewTrackBar2.Value = 255
                                                                 CommandString("M:254")
                                                         End Select

                                                     Else
                                                         autodew_count = autodew_count + 1
                                                     End If
                                                 Catch
                                                 End Try

                                                 ' Sleeping at the end of the pass spaces out the
                                                 ' polls; a throw that reaches the outer Catch skips
                                                 ' this sleep.
                                                 Thread.Sleep(500)
                                             Catch : End Try
                                         End While
                                     End Sub)
        t.Start()


    End Sub

    ''' <summary>
    ''' Both callers set things up for this guard. CommandString raises notCon before each call, and
    ''' the Disconnect button forces notCon to 3. A fourth or later failure does nothing here. The
    ''' teardown runs on whichever thread called it, possibly the poll thread.
    ''' </summary>
    Public Sub disconnect()
        If notCon = 3 Then
            ConnectButton.BaseColour = Color.Empty
            Me.Timer1.Enabled = False
            StatusBar1.Text = "Not connected"
            StatusBar1.RectangleColor = Color.Red
            BTComboBox.Enabled = True
            taskbar_suminfo.Text = "-"
            ConnectButton.Enabled = True
            ConnectStripButton.Enabled = True
            first_time = False
            DewFullBtn.Enabled = False
            DewOffBtn.Enabled = False
            FlatTrackbar.Enabled = False
            OnOffSwitch1.Enabled = False
            OnOffSwitch2.Enabled = False
            OnOffSwitch3.Enabled = False
            OnOffSwitch4.Enabled = False
            AutoDewCheck.Enabled = False
            DewTrackBar1.Enabled = False
            DewTrackBar2.Enabled = False
            ToolStripSplitButton1.Enabled = False
            FlatNum.Enabled = False
            DewNum1.Enabled = False
            DewNum2.Enabled = False
            progressPower.Value = 0
            txtboxCurrent.Text = ""
            txtboxDP.Text = ""
            txtboxRH.Text = ""
            txtboxVoltage.Text = ""
            txtboxTemp.Text = ""
            ' Closing the port makes any exchange still running on the other thread fail into
            ' CommandString's Catch.
            SerialPort1.Close()


            ' Clearing isConnected ends the poll loop at its next top-of-loop check.
            isConnected = False
            MsgBox("Disconnected from device", vbInformation, "Intelli Powerbox")
        End If
    End Sub
    ''' <summary>
    ''' Uses the port name that ConnectButton_Click parsed into StatusBar1.Tag.
    ''' </summary>
    Public Sub connect_to_powerbox()
        Try
            SerialPort1.Close()
            SerialPort1.PortName = StatusBar1.Tag
            If SerialPort1.IsOpen Then
                MsgBox("Serial port Is used by another device", vbCritical)
            Else
                SerialPort1.Close()
                    Thread.Sleep(200)
                    SerialPort1.Open()
                    Thread.Sleep(200)
                    ' These must be set before t_poll starts. The loop exits at once if
                    ' isConnected is False, and first-reply setup runs only while JustConnected is
                    ' True. A zero notCon gives the new connection three failures before teardown.
                    JustConnected = True
                    notCon = 0
                    isConnected = True
                    t_poll()


            End If
        Catch
            ' Reached when setting the name or opening the port fails. The combo box is re-enabled
            ' because ConnectButton_Click disabled it before calling here.
            MsgBox("Cannot communicate with the device", vbCritical, "Intelli Powerbox")
            SerialPort1.Close()
            BTComboBox.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Turns Timer1 on and repaints the status bar; disconnect turns the same timer off.
    ''' </summary>
    Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Me.Timer1.Enabled = True
        StatusBar1.Refresh()

    End Sub
    Private Sub Form1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        SerialPort1.Close()
        ' Stops the poll loop at its next check once the form is gone.
        isConnected = False
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets the poll thread, and the CommandString and disconnect calls it makes, set control
        ' properties directly instead of going through Invoke.
        Control.CheckForIllegalCrossThreadCalls = False
        ChartCurr.ChartAreas.Item(0).CursorX.IsUserSelectionEnabled = True
        ChartVolt.ChartAreas.Item(0).CursorX.IsUserSelectionEnabled = True
        ChartTemp.ChartAreas.Item(0).CursorX.IsUserSelectionEnabled = True
        ChartRH.ChartAreas.Item(0).CursorX.IsUserSelectionEnabled = True
        WarnBox.Visible = False
        HumBox.Visible = False
        voltBox.Visible = False
        ' 999 is at least 60, so auto-dew acts on its first eligible pass.
        autodew_count = 999
        ' Initialize all of the text displayed on the About Box.
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        LabelCopyright.Text = My.Application.Info.Copyright
        TextBoxDescription.Text = My.Application.Info.Description
        ' The saved port text is typed in, added as an item and selected, so ConnectButton_Click
        ' can parse "(COMn)" from it.
        BTComboBox.SelectedText = GetSetting("Pegasus", "IntelliPowerBox", "serialport")
        BTComboBox.Items.Add(GetSetting("Pegasus", "IntelliPowerBox", "serialport"))
        BTComboBox.SelectedItem = GetSetting("Pegasus", "IntelliPowerBox", "serialport")
        Try
            Out1Label.Text = GetSetting("Pegasus", "IntelliPowerBox", "Output1")
            Out2Label.Text = GetSetting("Pegasus", "IntelliPowerBox", "Output2")
            Out3Label.Text = GetSetting("Pegasus", "IntelliPowerBox", "Output3")
            Out4Label.Text = GetSetting("Pegasus", "IntelliPowerBox", "Output4")
            DewALabel.Text = GetSetting("Pegasus", "IntelliPowerBox", "DewAName")
            DewBLabel.Text = GetSetting("Pegasus", "IntelliPowerBox", "DewBName")
            Out1Name.Text = Out1Label.Text
            Out2Name.Text = Out2Label.Text
            Out3Name.Text = Out3Label.Text
            Out4Name.Text = Out4Label.Text
            DewAName.Text = DewALabel.Text
            DewBName.Text = DewBLabel.Text
            ' A missing key gives GetSetting's default empty string, which equals Nothing in VB
            ' string comparison. The labels then get default names, but the name boxes filled
            ' above stay empty.
            If GetSetting("Pegasus", "IntelliPowerBox", "Output1") = Nothing Then Out1Label.Text = "Output 1"
            If GetSetting("Pegasus", "IntelliPowerBox", "Output2") = Nothing Then Out2Label.Text = "Output 2"
            If GetSetting("Pegasus", "IntelliPowerBox", "Output3") = Nothing Then Out3Label.Text = "Output 3"
            If GetSetting("Pegasus", "IntelliPowerBox", "Output4") = Nothing Then Out4Label.Text = "Output 4"
            If GetSetting("Pegasus", "IntelliPowerBox", "DewAName") = Nothing Then DewALabel.Text = "Dew A"
            If GetSetting("Pegasus", "IntelliPowerBox", "DewBName") = Nothing Then DewBLabel.Text = "Dew B"
        Catch ex As Exception
            Out1Label.Text = "Output 1"
            Out2Label.Text = "Output 2"
            Out3Label.Text = "Output 3"
            Out4Label.Text = "Output 4"
            DewALabel.Text = "Dew A"
            DewBLabel.Text = "Dew B"
        End Try

        Try
            ' A missing key gives an empty string, which cannot convert to a number and throws.
            ' The Catch then sets all six thresholds to 60/75/90, including any that had already
            ' loaded.
            dewA_level1.Value = GetSetting("Pegasus", "IntelliPowerBox", "dewA_level1")
            dewA_level2.Value = GetSetting("Pegasus", "IntelliPowerBox", "dewA_level2")
            dewA_level3.Value = GetSetting("Pegasus", "IntelliPowerBox", "dewA_level3")
            dewB_level1.Value = GetSetting("Pegasus", "IntelliPowerBox", "dewB_level1")
            dewB_level2.Value = GetSetting("Pegasus", "IntelliPowerBox", "dewB_level2")
            dewB_level3.Value = GetSetting("Pegasus", "IntelliPowerBox", "dewB_level3")
        Catch ex As Exception
            dewA_level1.Value = 60
            dewA_level2.Value = 75
            dewA_level3.Value = 90
            dewB_level1.Value = 60
            dewB_level2.Value = 75
            dewB_level3.Value = 90
        End Try


    End Sub

    ''' <summary>
    ''' Each switch has its own letter: 1 is W, 2 is X, 3 is Y, 4 is Z. ":0" is sent when the switch
    ''' reads NotToggled and ":1" otherwise, and the reply is discarded.
    ''' </summary>
    Private Sub OnOffSwitch1_Click(sender As Object, e As EventArgs) Handles OnOffSwitch1.Click
        Try
            If OnOffSwitch1.Toggled = LogInOnOffSwitch.Toggles.NotToggled Then
                CommandString("W:0")

            Else
                CommandString("W:1")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as switch 1, using X.
    ''' </summary>
    Private Sub OnOffSwitch2_Click(sender As Object, e As EventArgs) Handles OnOffSwitch2.Click
        Try
            If OnOffSwitch2.Toggled = LogInOnOffSwitch.Toggles.NotToggled Then
                CommandString("X:0")
            Else
                CommandString("X:1")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as switch 1, using Y.
    ''' </summary>
    Private Sub OnOffSwitch3_Click(sender As Object, e As EventArgs) Handles OnOffSwitch3.Click
        Try
            If OnOffSwitch3.Toggled = LogInOnOffSwitch.Toggles.NotToggled Then
                CommandString("Y:0")
            Else
                CommandString("Y:1")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as switch 1, using Z.
    ''' </summary>
    Private Sub OnOffSwitch4_Click(sender As Object, e As EventArgs) Handles OnOffSwitch4.Click
        Try
            If OnOffSwitch4.Toggled = LogInOnOffSwitch.Toggles.NotToggled Then
                CommandString("Z:0")

            Else
                CommandString("Z:1")
            End If
        Catch
        End Try

    End Sub

    Private Sub DewTrackBar2_Click(sender As Object, e As EventArgs) Handles DewTrackBar2.Click

    End Sub

    ''' <summary>
    ''' Sets both bars and number boxes before sending, so a throwing Value assignment stops both
    ''' commands. CommandString reports its own failures, so the Catch sees only control errors.
    ''' </summary>
    Private Sub DewFullBtn_Click(sender As Object, e As EventArgs) Handles DewFullBtn.Click
        Try
            DewTrackBar1.Value = 255
            DewTrackBar2.Value = 255
            DewNum1.Value = 255
            DewNum2.Value = 255
            CommandString("L:255")
            CommandString("K:255")
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Same order as DewFullBtn_Click, sending 0 to the same two commands.
    ''' </summary>
    Private Sub DewOffBtn_Click(sender As Object, e As EventArgs) Handles DewOffBtn.Click
        Try
            DewTrackBar1.Value = 0
            DewTrackBar2.Value = 0
            DewNum1.Value = 0
            DewNum2.Value = 0
            CommandString("L:0")
            CommandString("K:0")
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Acts as a toggle. It connects when the combo text holds "(COM" and nothing is connected; any
    ''' other case takes the disconnect path.
    ''' </summary>
    Private Sub ConnectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectButton.Click
        Try
            If BTComboBox.Text.Contains("(COM") And isConnected = False Then
                ' The full combo text is saved, and Form1_Load restores it next start.
                SaveSetting("Pegasus", "IntelliPowerBox", "serialport", BTComboBox.Text)
                Try
                    Dim text As String = BTComboBox.Text
                    Dim ix = text.IndexOf("(")
                    ' Takes the text between the first "(" and the next ")": "USB Serial (COM5)"
                    ' gives "COM5". Without a closing bracket the length goes negative and
                    ' Substring throws.
                    StatusBar1.Tag = text.Substring(ix + 1, text.IndexOf(")", ix + 1) - ix - 1)
                Catch
                    ' No ")" after it: the handler below reports the port as invalid, rather than
                    ' connecting to the port parsed last time.
                    Throw
                End Try
                ' Stays disabled until disconnect or a failed connect turns it back on.
                BTComboBox.Enabled = False
                connect_to_powerbox()

            Else
                isConnected = False
                ' Forces notCon to 3 because disconnect acts only at exactly 3. Clearing
                ' isConnected stops the poll loop.
                notCon = 3
                disconnect()
                ConnectButton.Text = "Connect"
                ConnectStripButton.ToolTipText = "Connect to device"
            End If
        Catch ex As Exception
            MsgBox("You haven't selected a valid COM port", vbExclamation)
        End Try
    End Sub

    Private Sub motor_stop_btn_Click(sender As Object, e As EventArgs)
        Try
            ' Sends H and ignores the reply.
            CommandString("H")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checked sends Q:1 and locks both dew bars, since the poll loop then sets them from humidity;
    ''' unchecked sends Q:0 and hands them back to the user.
    ''' </summary>
    Private Sub AutoDewCheck_Click(sender As Object, e As EventArgs) Handles AutoDewCheck.Click
        Try
            If AutoDewCheck.Checked = False Then
                CommandString("Q:0")
                DewTrackBar1.Enabled = True
                DewTrackBar2.Enabled = True
            Else
                CommandString("Q:1")
                DewTrackBar1.Enabled = False
                DewTrackBar2.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Called only from CommandString while sem is held, so no other exchange's bytes are thrown
    ''' away mid-reply.
    ''' </summary>
    Private Sub ResetBuffers()
        SerialPort1.DiscardInBuffer()
        SerialPort1.DiscardOutBuffer()
    End Sub


    ''' <summary>
    ''' Saves under the same keys Form1_Load reads, then copies the names onto the visible labels. A
    ''' throw from a save skips the label copies.
    ''' </summary>
    Private Sub SaveNamesBtn_Click(sender As Object, e As EventArgs) Handles SaveNamesBtn.Click
        Try
            SaveSetting("Pegasus", "IntelliPowerBox", "Output1", Out1Name.Text)
            SaveSetting("Pegasus", "IntelliPowerBox", "Output2", Out2Name.Text)
            SaveSetting("Pegasus", "IntelliPowerBox", "Output3", Out3Name.Text)
            SaveSetting("Pegasus", "IntelliPowerBox", "Output4", Out4Name.Text)
            SaveSetting("Pegasus", "IntelliPowerBox", "DewAName", DewAName.Text)
            SaveSetting("Pegasus", "IntelliPowerBox", "DewBName", DewBName.Text)

            Out1Label.Text = Out1Name.Text
            Out2Label.Text = Out2Name.Text
            Out3Label.Text = Out3Name.Text
            Out4Label.Text = Out4Name.Text
            DewALabel.Text = DewAName.Text
            DewBLabel.Text = DewBName.Text
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Locks or unlocks the four output switches only; the dew and flat controls are left as they
    ''' are.
    ''' </summary>
    Private Sub LockControlsChk_CheckedChanged(ByVal sender As System.Object) Handles LockControlsChk.CheckedChanged
        If LockControlsChk.Checked Then
            OnOffSwitch1.Enabled = False
            OnOffSwitch2.Enabled = False
            OnOffSwitch3.Enabled = False
            OnOffSwitch4.Enabled = False
        Else
            OnOffSwitch1.Enabled = True
            OnOffSwitch2.Enabled = True
            OnOffSwitch3.Enabled = True
            OnOffSwitch4.Enabled = True
        End If
    End Sub


    Private Sub DewTrackBar1_Click(sender As Object, e As EventArgs) Handles DewTrackBar1.Click

    End Sub

    ''' <summary>
    ''' Only moves the dew bar to the typed value; nothing is sent to the device here.
    ''' </summary>
    Private Sub DewNum1_Click(sender As Object, e As EventArgs) Handles DewNum1.Click
        DewTrackBar1.Value = DewNum1.Value
    End Sub

    ''' <summary>
    ''' Same as DewNum1_Click, for the second dew bar.
    ''' </summary>
    Private Sub DewNum2_Click(sender As Object, e As EventArgs) Handles DewNum2.Click
        DewTrackBar2.Value = DewNum2.Value
    End Sub

    ''' <summary>
    ''' Sends E:1 when "ON" is selected and E:0 for anything else. CommandString returns "0" instead
    ''' of throwing, so the confirmation also appears when the exchange failed.
    ''' </summary>
    Private Sub OutputStartupSet_Click(sender As Object, e As EventArgs) Handles OutputStartupSet.Click
        Try
            If OutputStartupCombo.SelectedItem = "ON" Then
                CommandString("E:1")
                MsgBox("Power Outputs were set to ON during startup", MsgBoxStyle.Information)
            Else
                CommandString("E:0")
                MsgBox("Power Outputs were set to OFF during startup", MsgBoxStyle.Information)
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub FlatTrackbar_Click(sender As Object, e As EventArgs) Handles FlatTrackbar.Click

    End Sub

End Class
