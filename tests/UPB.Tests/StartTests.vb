' Checks Form1 with no device attached: how the application object creates the main form, the
' defaults shown on a fresh machine, the toolbar toggles for staying on top and for a see-through
' window, the lock on the output switches, and the caps on the dew levels. Each test builds its
' own form, either with ShowForm or through the application object, and closes it in Finally with
' CloseForm. The saved settings in the registry are shared by all tests, so a test that relies on
' defaults calls ForgetSettings first.
Imports System.Reflection

''' <summary>
''' The start, and the jobs that work without a device.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsMainFormWithDefaults()
        ForgetSettings()
        Dim app As New Global.UPB.My.MyApplication()
        Dim hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are not public, so reflection creates the main form the
        ' way the application start does, without running the application's message loop.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Dim form = Assert.IsType(Of Form1)(app.GetType().GetProperty("MainForm", hidden).GetValue(app))
        form.Show()
        Try
            Assert.Equal({"Output 1", "Output 2", "Output 3", "Output 4", "Dew A", "Dew B"},
                         {form.Out1Label.Text, form.Out2Label.Text, form.Out3Label.Text, form.Out4Label.Text, form.DewALabel.Text, form.DewBLabel.Text})
            ' With settings cleared, each heater starts at 60, 75 and 90.
            Assert.Equal({60L, 75L, 90L, 60L, 75L, 90L},
                         {form.dewA_level1.Value, form.dewA_level2.Value, form.dewA_level3.Value, form.dewB_level1.Value, form.dewB_level2.Value, form.dewB_level3.Value})
            Dim info = GetType(Form1).Assembly
            Assert.Equal(info.GetCustomAttribute(Of AssemblyProductAttribute)().Product, form.LabelProductName.Text)
            Assert.Equal("Version " & info.GetName().Version.ToString(), form.LabelVersion.Text)
            Assert.Equal(info.GetCustomAttribute(Of AssemblyDescriptionAttribute)().Description, form.TextBoxDescription.Text)
            ' Before any connection the text is Not Connected with a capital C, unlike the Not
            ' connected shown after a disconnect.
            Assert.Equal("Not Connected", form.StatusBar1.Text)
            Assert.Equal(7, form.LogInTabControl1.TabPages.Count)
        Finally
            CloseForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub OnTopAndGhostWindowFollowTheirButtons()
        Dim form = ShowForm()
        Try
            ' Each button is pressed twice, and the second press must undo what the first one did.
            form.ToolStripButton6.PerformClick()
            Assert.True(form.TopMost)
            form.ToolStripButton6.PerformClick()
            Assert.False(form.TopMost)
            form.ToolStripButton5.PerformClick()
            ' Opacity is a Double, so it is compared to two decimal places.
            Assert.Equal(0.7, form.Opacity, 2)
            Assert.Equal(CheckState.Checked, form.ToolStripButton5.CheckState)
            form.ToolStripButton5.PerformClick()
            Assert.Equal(1.0, form.Opacity, 2)
        Finally
            CloseForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub LockControlsDisablesAndEnablesTheSwitches()
        Dim form = ShowForm()
        Try
            Dim switches = {form.OnOffSwitch1, form.OnOffSwitch2, form.OnOffSwitch3, form.OnOffSwitch4}
            ' Click goes through the check box's own OnClick, which toggles Checked the way a
            ' mouse click does.
            Click(form.LockControlsChk)
            Assert.True(form.LockControlsChk.Checked)
            Assert.All(switches, Sub(s) Assert.False(s.Enabled))
            Click(form.LockControlsChk)
            Assert.All(switches, Sub(s) Assert.True(s.Enabled))
        Finally
            CloseForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub ClickOnALevelCapsEachLevelBelowTheNext()
        ForgetSettings()
        Dim form = ShowForm()
        Try
            form.dewA_level2.Value = 70
            form.dewB_level3.Value = 80
            ' One click recomputes every cap as the next level minus one: with A at 60, 70, 90 and
            ' B at 60, 75, 80, the caps are 69 and 89 for A and 74 and 79 for B.
            Click(form.dewA_level1)
            Assert.Equal(69L, form.dewA_level1.Maximum)
            Assert.Equal(89L, form.dewA_level2.Maximum)
            Assert.Equal(74L, form.dewB_level1.Maximum)
            Assert.Equal(79L, form.dewB_level2.Maximum)
            ' A level above its new cap comes down to it.
            form.dewA_level3.Value = 65
            Click(form.dewA_level3)
            ' Level 3 at 65 caps level 2 at 64, so its value of 70 is lowered to 64.
            Assert.Equal(64L, form.dewA_level2.Value)
        Finally
            CloseForm(form)
        End Try
    End Sub

End Class
