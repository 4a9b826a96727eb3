''' <summary>
''' What the Settings tab saves comes back in the next Form1, and the tray brings the window back.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SavedNamesShowAtOnceAndAfterARestart()
        ' Settings are cleared first, so values left by an earlier run cannot hide whether saving
        ' worked.
        ForgetSettings()
        Dim names = {"Camera", "Mount", "Focuser", "Hub", "Main scope", "Guide scope"}
        Dim first = ShowForm()
        Try
            ' Boxes and names are paired by index, from Out1Name with Camera through DewBName with
            ' Guide scope.
            Dim boxes = {first.Out1Name, first.Out2Name, first.Out3Name, first.Out4Name, first.DewAName, first.DewBName}
            For i = 0 To 5
                boxes(i).Text = names(i)
            Next
            Click(first.SaveNamesBtn)
            ' The labels must change when saving, before any restart.
            Assert.Equal(names, {first.Out1Label.Text, first.Out2Label.Text, first.Out3Label.Text, first.Out4Label.Text, first.DewALabel.Text, first.DewBLabel.Text})
        Finally
            CloseForm(first)
        End Try
        ' A new Form1 reads what the first one saved, which is how a restart is imitated here.
        Dim second = ShowForm()
        Try
            Assert.Equal(names, {second.Out1Label.Text, second.Out2Label.Text, second.Out3Label.Text, second.Out4Label.Text, second.DewALabel.Text, second.DewBLabel.Text})
            Assert.Equal("Guide scope", second.DewBName.Text)
        Finally
            CloseForm(second)
            ForgetSettings()
        End Try
    End Sub

    <Fact>
    Public Sub SavedDewLevelsComeBackAfterARestart()
        ForgetSettings()
        Dim first = ShowForm()
        Try
            ' Each heater's levels rise in order (50, 70, 85 and 55, 65, 95), so the caps that
            ' keep each level below the next leave them as set.
            first.dewA_level1.Value = 50
            first.dewA_level2.Value = 70
            first.dewA_level3.Value = 85
            first.dewB_level1.Value = 55
            first.dewB_level2.Value = 65
            first.dewB_level3.Value = 95
            ' LogInButton4 saves the levels, and the second form must load them back.
            Click(first.LogInButton4)
        Finally
            CloseForm(first)
        End Try
        Dim second = ShowForm()
        Try
            Assert.Equal({50L, 70L, 85L, 55L, 65L, 95L},
                         {second.dewA_level1.Value, second.dewA_level2.Value, second.dewA_level3.Value, second.dewB_level1.Value, second.dewB_level2.Value, second.dewB_level3.Value})
        Finally
            CloseForm(second)
            ForgetSettings()
        End Try
    End Sub

    <Fact>
    Public Sub MinimisingHidesToTheTrayAndAClickBringsItBack()
        Dim form = ShowForm()
        Try
            form.WindowState = FormWindowState.Minimized
            ' The form hides on a later message, so WaitFor keeps the message loop running until
            ' it is no longer visible.
            Assert.True(WaitFor(Function() Not form.Visible))
            Assert.True(form.NotifyIcon1.Visible)
            ' MouseClick raises OnMouseClick with the left button, as a click on the tray icon
            ' would.
            MouseClick(form.NotifyIcon1)
            Assert.True(WaitFor(Function() form.Visible))
            Assert.Equal(FormWindowState.Normal, form.WindowState)
            Assert.False(form.NotifyIcon1.Visible)
            ' Closing hides the icon, or a system tray keeps the process running.
            form.WindowState = FormWindowState.Minimized
            Assert.True(WaitFor(Function() form.NotifyIcon1.Visible))
            form.Close()
            Assert.False(form.NotifyIcon1.Visible)
        Finally
            CloseForm(form)
        End Try
    End Sub

End Class
