''' <summary>
''' The poll loop plots a point on every chart each tenth reply, and Export writes them out.
''' </summary>
Public Class ChartTests

    <Fact>
    Public Sub PointsReachTheChartsAndThePollGoesOn()
        WithConnectedForm("COM61", "--volts 12.6 --temp 8.5 --humidity 70 --gps 10,20,5", Sub(form, device, dialogs)
            ' The wait is 30 s, twice WaitFor's 15 s default, because a point is plotted only
            ' every tenth reply; the other charts are then read without a further wait.
            Assert.True(WaitFor(Function() form.ChartRH.Series("Series1").Points.Count > 0, 30000))
            Assert.Equal(12.6, form.ChartVolt.Series("Series1").Points(0).YValues(0), 3)
            Assert.Equal(8.5, form.ChartTemp.Series("Series1").Points(0).YValues(0), 3)
            Assert.Equal(1, form.ChartTemp.Series("Series2").Points.Count)
            Assert.Equal(70, form.ChartRH.Series("Series1").Points(0).YValues(0), 3)
            ' B and G are still asked after a point is plotted.
            Dim gpsTime = form.GPSdatetime.Text
            ' Counts only log lines that are exactly "> G" followed by a line feed, so longer
            ' commands starting with G are not counted.
            Dim gpsRequests = Function() Text.RegularExpressions.Regex.Matches(device.Log(), "> G\n").Count
            Dim before = gpsRequests()
            ' More than one new G request is required, so a single exchange already under way when
            ' before was read cannot pass the test; the GPS time label must change as well.
            Assert.True(WaitFor(Function() gpsRequests() > before + 1 AndAlso form.GPSdatetime.Text <> gpsTime))
        End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesThePlottedPoints()
        WithConnectedForm("COM63", "--volts 13.1", Sub(form, device, dialogs)
            Assert.True(WaitFor(Function() form.ChartRH.Series("Series1").Points.Count > 0, 30000))
            ' The form is connected here, so this click disconnects it before the export runs.
            Click(form.ConnectButton)
            Click(form.LogInButton3)
            Assert.True(dialogs.Saw("Data exported to:"))
            ' The message names the folder with the program's backslashes.
            Dim export = New DirectoryInfo(dialogs.Messages.Last().Substring("Data exported to:".Length).Replace("\"c, "/"c))
            ' Blank lines are dropped so that a trailing empty line does not break the count
            ' against the plotted points.
            Dim lines = File.ReadAllLines(Path.Combine(export.FullName, "voltage.csv")).Where(Function(l) l <> "").ToArray()
            Assert.Equal(form.ChartVolt.Series("Series1").Points.Count, lines.Length)
            Assert.Matches("^\d\d:\d\d:\d\d;13[.,]1$", lines(0))
            For Each name In {"voltage", "current", "temperature", "humidity"}
                Assert.True(File.Exists(Path.Combine(export.FullName, name & ".csv")), name)
                Assert.True(New FileInfo(Path.Combine(export.FullName, name & ".png")).Length > 0, name)
            Next
            ' Removes the export folder and its files, so later runs start without them.
            export.Delete(True)
        End Sub)
    End Sub

End Class
