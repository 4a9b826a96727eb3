' Stand-in for the 12 V power box: the device state and the one-line reply to each serial command.
' Readings are made up from the start-up options and the current state of outputs and heaters.

Public Class Box
    Public Volts As Double = 12.2
    Public Temperature As Double = 10.0
    Public Humidity As Double = 55
    Public HasSensor As Boolean = True
    ' GPS position as given on the command line; Nothing means no lock.
    Public Gps As String() = Nothing
    Public Satellites As Integer = 8
    Private Const OutputLoad As Double = 1.0   ' amps drawn by each output that is on
    Private Const HeaterLoad As Double = 3.0   ' amps drawn by a heater at level 255
    Public Firmware As String = "1.3"
    Public Outputs(3) As Boolean
    Public HeaterA As Integer
    Public HeaterB As Integer
    Public FlatPanel As Integer
    Public AutoDew As Boolean
    Public PowerUpOn As Boolean

    Private ReadOnly clock As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
    Private lastSeconds As Double
    Private ampSeconds As Double
    Private wattSeconds As Double
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Public ReadOnly Property Amps As Double
        Get
            Dim a As Double = (HeaterA + HeaterB) / 255.0 * HeaterLoad
            For Each o In Outputs
                If o Then a += OutputLoad
            Next
            Return a
        End Get
    End Property

    ' Dew point by the Magnus formula.
    Public ReadOnly Property DewPoint As Double
        Get
            Dim g As Double = Math.Log(Math.Max(Humidity, 0.1) / 100.0) + 17.62 * Temperature / (243.12 + Temperature)
            Return 243.12 * g / (17.62 - g)
        End Get
    End Property

    ' Adds the charge and energy drawn since the last call; the current only changes on commands.
    Private Sub Accumulate()
        Dim now As Double = clock.Elapsed.TotalSeconds
        Dim a As Double = Amps
        ampSeconds += a * (now - lastSeconds)
        wattSeconds += a * Volts * (now - lastSeconds)
        lastSeconds = now
    End Sub

    ' Returns the reply line (without line end) for one command line.
    Public Function Answer(command As String) As String
        Accumulate()
        Select Case command
            Case "A"
                Dim a As Double = Amps
                Dim sensor As String = "nan:nan:nan"
                If HasSensor Then
                    sensor = String.Format(Inv, "{0:0}:{1:0.0}:{2:0.0}", Humidity, Temperature, DewPoint)
                End If
                Dim outs As String = ""
                For Each o In Outputs
                    outs &= If(o, "1", "0")
                Next
                Return String.Format(Inv, "OK:{0:0.00}:{1:0.00}:{2}:{3}:{4}", Volts, a,
                                     Math.Round(Volts * a, MidpointRounding.AwayFromZero), sensor, outs)
            Case "B"
                Dim average As Double = If(lastSeconds > 0, ampSeconds / lastSeconds, Amps)
                Return String.Format(Inv, "{0:0.00}:{1:0.0000}:{2:0.0000}", average, ampSeconds / 3600, wattSeconds / 3600)
            Case "G"
                If Gps Is Nothing Then Return "0||||||0"
                Return "1|" & DateTime.UtcNow.ToString("H:m:s|d/M/yyyy", Inv) & "|" & String.Join("|", Gps) & "|" & Satellites.ToString(Inv)
            Case "V"
                Return Firmware
        End Select

        ' Setting commands: a letter, a colon and a whole number.
        Dim value As Integer
        If command.Length < 3 OrElse command(1) <> ":"c OrElse
           Not Integer.TryParse(command.Substring(2), NumberStyles.None, Inv, value) Then Return "ERR"
        Dim isSwitch As Boolean = value <= 1
        Dim isLevel As Boolean = value <= 255
        Select Case command(0)
            Case "W"c, "X"c, "Y"c, "Z"c
                If Not isSwitch Then Return "ERR"
                Outputs(AscW(command(0)) - AscW("W"c)) = (value = 1)
            Case "D"c
                If Not isSwitch Then Return "ERR"
                For i As Integer = 0 To 3
                    Outputs(i) = (value = 1)
                Next
            Case "L"c
                If Not isLevel Then Return "ERR"
                HeaterA = value
            Case "M"c, "K"c
                If Not isLevel Then Return "ERR"
                HeaterB = value
            Case "N"c
                If Not isLevel Then Return "ERR"
                FlatPanel = value
            Case "Q"c
                If Not isSwitch Then Return "ERR"
                AutoDew = (value = 1)
            Case "E"c
                If Not isSwitch Then Return "ERR"
                PowerUpOn = (value = 1)
            Case Else
                Return "ERR"
        End Select
        Return command
    End Function
End Class
