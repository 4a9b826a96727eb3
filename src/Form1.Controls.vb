' Event handlers for Form1's toolbar, menu, tray icon and settings controls. Each slider and
' number box pair is kept in step: pressing Enter in a number box sets its slider, and the
' slider's ValueChanged handler sends the device command through CommandString and then copies the
' value back to the box. The export button stamps export_time once and creates a folder named by
' that minute. ExportDatasetToCsv reads the same field to build its path, so the stamp must come
' first. Minimising hides the window behind the tray icon, and clicking the icon brings the window
' back.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Text
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math
Imports System.IO
Imports System.Management


Imports System.IO.Ports
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        ' Each click flips TopMost and the button state together.
        If ToolStripButton6.CheckState = CheckState.Unchecked Then
            Me.TopMost = True
            ToolStripButton6.CheckState = CheckState.Checked
        Else
            Me.TopMost = False
            ToolStripButton6.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        ' Each click switches between 70% and full opacity, and the button's check state records
        ' which one is active.
        If ToolStripButton5.CheckState = CheckState.Unchecked Then
            Me.Opacity = 0.7
            ToolStripButton5.CheckState = CheckState.Checked
        Else
            Me.Opacity = 1
            ToolStripButton5.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub GlobalONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GlobalONToolStripMenuItem.Click
        ' Only a Yes answer sends D:1. The four switch controls are then set to Toggled directly,
        ' so the screen matches the command just sent.
        If MsgBox("Switch ON 1-4 outputs?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Confirmation") = MsgBoxResult.Yes Then
            CommandString("D:1", False)
            OnOffSwitch1.Toggled = LogInOnOffSwitch.Toggles.Toggled
            OnOffSwitch2.Toggled = LogInOnOffSwitch.Toggles.Toggled
            OnOffSwitch3.Toggled = LogInOnOffSwitch.Toggles.Toggled
            OnOffSwitch4.Toggled = LogInOnOffSwitch.Toggles.Toggled

        End If

    End Sub

    Private Sub GlobalOFFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GlobalOFFToolStripMenuItem.Click
        ' Mirrors the global ON item: after a Yes answer it sends D:0 and sets all four switches
        ' to NotToggled.
        If MsgBox("Switch OFF 1-4 outputs?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Confirmation") = MsgBoxResult.Yes Then
            CommandString("D:0", False)
            OnOffSwitch1.Toggled = LogInOnOffSwitch.Toggles.NotToggled
            OnOffSwitch2.Toggled = LogInOnOffSwitch.Toggles.NotToggled
            OnOffSwitch3.Toggled = LogInOnOffSwitch.Toggles.NotToggled
            OnOffSwitch4.Toggled = LogInOnOffSwitch.Toggles.NotToggled
        End If

    End Sub

    Private Sub ConnectStripButton_Click(sender As Object, e As EventArgs) Handles ConnectStripButton.Click
        ' Reuses the main connect path by calling its handler with the same sender and arguments.
        ConnectButton_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Writes one CSV file per chart into the folder named by the export's minute. StreamWriter does
    ''' not create folders, so that folder must already exist; LogInButton3_Click creates it
    ''' first. The writer is opened outside the Try, so a path error goes to the caller.
    ''' </summary>
    Private Sub ExportDatasetToCsv(MyDataSet As DataSet, chart_type As String)
        Dim dt As DataTable
        Dim dr As DataRow
        Dim sb As StringBuilder = New StringBuilder()
        Dim bFirstColumn As Boolean = True
        ' The path is built from export_time, so the caller must set that field first.
        ' StreamWriter(path) replaces any existing file, so two exports in the same minute
        ' overwrite each other's CSVs.
        Dim writer As New StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Pegasus Astro\IPB\" + export_time.ToString("yyyy_MM_dd_HH_mm") + "\" + chart_type + ".csv")
        sb.Clear()
        Try
            ' All tables are appended one after another, with no header row and no blank line
            ' between tables.
            For Each dt In MyDataSet.Tables
                For Each dr In dt.Rows
                    ' The flag is reset for each row so that the separator goes only between
                    ' fields: a row holding 1 and 12.5 becomes "1;12.5".
                    bFirstColumn = True
                    For Each field As Object In dr.ItemArray
                        If Not bFirstColumn Then
                            sb.Append(";")
                        End If
                        sb.Append(field.ToString())
                        bFirstColumn = False
                    Next
                    sb.Append(Environment.NewLine)
                Next
            Next
        Catch ex As System.Exception
            ' After an error partway through, the rows built so far are still written below.
            MsgBox(ex.Message)
        End Try


        ' WriteLine adds one more line break after the last row's own. An empty data set still
        ' produces a file that holds just that break.
        writer.WriteLine(sb)
        writer.Close()
    End Sub

    Private Sub FlatNum_Click(sender As Object, e As EventArgs) Handles FlatNum.Click
        ' Pushes the box's value into the slider; the slider's ValueChanged handler then sends the
        ' N: command.
        FlatTrackbar.Value = FlatNum.Value
    End Sub

    Private Sub LogInButton3_Click(sender As Object, e As EventArgs) Handles LogInButton3.Click
        ' The time is stamped once so that the folder, every CSV and every PNG share one
        ' minute-based folder name.
        export_time = DateTime.Now

        Try
            ' Creating a folder that already exists raises no error here. Any other failure is
            ' ignored and shows up only when the files are written.
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Pegasus Astro\IPB\" + export_time.ToString("yyyy_MM_dd_HH_mm"))
        Catch ex As System.Exception
        End Try


        Try
            '----------------------------------------------------------------------------------------------------
            Dim MyDataSet1 As DataSet = Me.ChartVolt.DataManipulator.ExportSeriesValues()
            Dim MyDataSet2 As DataSet = Me.ChartCurr.DataManipulator.ExportSeriesValues()
            Dim MyDataSet3 As DataSet = Me.ChartTemp.DataManipulator.ExportSeriesValues()
            Dim MyDataSet4 As DataSet = Me.ChartRH.DataManipulator.ExportSeriesValues()
            ' The CSVs are written before the images. A failure in any export or image save skips
            ' the remaining steps in this Try.
            ExportDatasetToCsv(MyDataSet1, "voltage")
            ExportDatasetToCsv(MyDataSet2, "current")
            ExportDatasetToCsv(MyDataSet3, "temperature")
            ExportDatasetToCsv(MyDataSet4, "humidity")

            Me.ChartVolt.SaveImage(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Pegasus Astro\IPB\" + export_time.ToString("yyyy_MM_dd_HH_mm") + "\voltage.png", System.Drawing.Imaging.ImageFormat.Png)
            Me.ChartCurr.SaveImage(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Pegasus Astro\IPB\" + export_time.ToString("yyyy_MM_dd_HH_mm") + "\current.png", System.Drawing.Imaging.ImageFormat.Png)
            Me.ChartTemp.SaveImage(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Pegasus Astro\IPB\" + export_time.ToString("yyyy_MM_dd_HH_mm") + "\temperature.png", System.Drawing.Imaging.ImageFormat.Png)
            Me.ChartRH.SaveImage(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Pegasus Astro\IPB\" + export_time.ToString("yyyy_MM_dd_HH_mm") + "\humidity.png", System.Drawing.Imaging.ImageFormat.Png)
        Catch
            MsgBox("Error in exporting graph data", vbExclamation)

        End Try
        MsgBox("Data exported to:" + My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Pegasus Astro\IPB\" + export_time.ToString("yyyy_MM_dd_HH_mm"), MsgBoxStyle.OkOnly + MsgBoxStyle.Information)

    End Sub
    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Only the minimised state hides the window. The icon is shown here and hidden again on
        ' restore, so only one of the two is visible at a time.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Hide()
            NotifyIcon1.Visible = True
            NotifyIcon1.ShowBalloonTip(1, "Intelli Powerbox", "in Background", ToolTipIcon.Info)
        End If
    End Sub

    Private Sub NotifyIcon1_MouseClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseClick
        ' Restores the window and hides the tray icon, so the window and the icon are never shown
        ' at the same time. The window leaves Minimized before it shows, or showing it still
        ' minimised would raise Resize and hide it again; under Mono the window manager makes
        ' that change a moment later, so wait for it (at most a second).
        Me.WindowState = FormWindowState.Normal
        For wait = 1 To 100
            If Me.WindowState <> FormWindowState.Minimized Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
        Me.Visible = True
        NotifyIcon1.Visible = False
    End Sub

    Private Sub OnOffSwitch1_ToggleChanged(sender As Object) Handles OnOffSwitch1.ToggleChanged

    End Sub

    Private Sub dewA_level2_Click(sender As Object, e As EventArgs) Handles dewA_level2.Click
        ' Every click on any of the six level boxes recomputes the limits for both channel A and
        ' channel B.
        calculate_dew_minmax()
    End Sub
    Private Sub calculate_dew_minmax()
        ' Keeps each level strictly below the next one: with dewA_level2 at 50, dewA_level1 can go
        ' up to 49. Only the upper bounds of levels 1 and 2 change; level 3 gets no bound here.
        dewA_level1.Maximum = dewA_level2.Value - 1
        dewA_level2.Maximum = dewA_level3.Value - 1

        dewA_level1.Update()
        dewA_level2.Update()
        dewA_level3.Update()

        dewB_level1.Maximum = dewB_level2.Value - 1
        dewB_level2.Maximum = dewB_level3.Value - 1

        dewB_level1.Update()
        dewB_level2.Update()
        dewB_level3.Update()

    End Sub
    Private Sub dewA_level3_Click(sender As Object, e As EventArgs) Handles dewA_level3.Click
        calculate_dew_minmax()
    End Sub

    Private Sub dewA_level1_Click(sender As Object, e As EventArgs) Handles dewA_level1.Click
        calculate_dew_minmax()
    End Sub

    Private Sub dewB_level1_Click(sender As Object, e As EventArgs) Handles dewB_level1.Click
        calculate_dew_minmax()
    End Sub

    Private Sub dewB_level2_Click(sender As Object, e As EventArgs) Handles dewB_level2.Click
        calculate_dew_minmax()
    End Sub

    Private Sub dewB_level3_Click(sender As Object, e As EventArgs) Handles dewB_level3.Click
        calculate_dew_minmax()
    End Sub


    Private Sub AutoDewCheck_CheckedChanged(sender As Object) Handles AutoDewCheck.CheckedChanged
        autodew_count = 999
    End Sub

    Private Sub DewTrackBar1_ValueChanged() Handles DewTrackBar1.ValueChanged
        Try
            ' Moving the slider to 40 sends L:40. The command goes out before the number box is
            ' updated, so if the box rejects the value, the empty Catch swallows that error and
            ' the command has already been sent. Setting DewNum1.Value does not come back to this
            ' handler, because only the boxes' KeyPress and Click handlers write to the sliders.
            CommandString("L:" & DewTrackBar1.Value, False)
            DewNum1.Value = DewTrackBar1.Value
        Catch
        End Try
    End Sub

    Private Sub DewTrackBar2_ValueChanged() Handles DewTrackBar2.ValueChanged
        Try
            ' Same order as the first dew slider, with the M: prefix and DewNum2 as the mirrored
            ' box.
            CommandString("M:" & DewTrackBar2.Value, False)
            DewNum2.Value = DewTrackBar2.Value
        Catch
        End Try
    End Sub

    Private Sub FlatTrackbar_ValueChanged() Handles FlatTrackbar.ValueChanged

        Try
            ' Same order again, with the N: prefix; FlatNum's Click and Enter handlers both feed
            ' values into this slider.
            CommandString("N:" & FlatTrackbar.Value, False)
            FlatNum.Value = FlatTrackbar.Value

        Catch
        End Try
    End Sub


    Private Sub DewNum1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DewNum1.KeyPress
        Try
            ' Enter commits the typed value. The device command is then sent from
            ' DewTrackBar1_ValueChanged, not from here.
            If e.KeyChar = ControlChars.Cr Then
                DewTrackBar1.Value = DewNum1.Value
            End If

        Catch
        End Try
    End Sub
    Private Sub DewNum2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DewNum2.KeyPress
        Try
            ' Follows the same Enter path as DewNum1; the slider's handler then sends the M:
            ' command.
            If e.KeyChar = ControlChars.Cr Then
                DewTrackBar2.Value = DewNum2.Value
            End If

        Catch
        End Try
    End Sub
    Private Sub FlatNum_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FlatNum.KeyPress
        Try
            ' Follows the same Enter path; the command is sent by FlatTrackbar_ValueChanged.
            If e.KeyChar = ControlChars.Cr Then
                FlatTrackbar.Value = FlatNum.Value
            End If

        Catch
        End Try
    End Sub

    Private Sub LogInButton4_Click(sender As Object, e As EventArgs) Handles LogInButton4.Click
        Try

            ' SaveSetting writes each value to the current user's registry area for VB program
            ' settings, under this app name and section, with key names matching the control
            ' names. A failure on one key skips the keys after it and shows no message.
            SaveSetting("Pegasus", "IntelliPowerBox", "dewA_level1", dewA_level1.Value)
            SaveSetting("Pegasus", "IntelliPowerBox", "dewA_level2", dewA_level2.Value)
            SaveSetting("Pegasus", "IntelliPowerBox", "dewA_level3", dewA_level3.Value)
            SaveSetting("Pegasus", "IntelliPowerBox", "dewB_level1", dewB_level1.Value)
            SaveSetting("Pegasus", "IntelliPowerBox", "dewB_level2", dewB_level2.Value)
            SaveSetting("Pegasus", "IntelliPowerBox", "dewB_level3", dewB_level3.Value)

        Catch
        End Try
    End Sub


    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Hides the tray icon, so that a system tray does not keep it and the process ends.
        NotifyIcon1.Visible = False
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The base Dispose in Finally still runs if disposing the component container throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
