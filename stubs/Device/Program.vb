' Stand-in for the 12 V power box: reads command lines on stdin and writes one reply line per
' command on stdout ("\n" line ends, flushed at once). stubs/Device/run serves it on a pty.

Module Program
    Private Const Usage As String =
        "usage: Device.exe [--volts 12.2] [--temp 10.0] [--humidity 55] [--no-sensor]" & vbLf &
        "                  [--gps LAT,LON,ALT] [--sats 8] [--outputs 0000]" & vbLf &
        "                  [--firmware 1.3] [--silent-after N] [--log FILE]"

    Private ReadOnly ValueOptions As String() = {"--volts", "--temp", "--humidity", "--sats",
        "--firmware", "--silent-after", "--log", "--gps", "--outputs"}

    Function Main(args As String()) As Integer
        Dim box As New Box()
        Dim logFile As StreamWriter = Nothing
        Dim silentAfter As Integer = -1
        Dim inv As CultureInfo = CultureInfo.InvariantCulture
        Try
            Dim i As Integer = 0
            While i < args.Length
                Dim name As String = args(i)
                If name = "--no-sensor" Then
                    box.HasSensor = False
                    i += 1
                    Continue While
                End If
                If Array.IndexOf(ValueOptions, name) < 0 Then Throw New ArgumentException("unknown option " & name)
                If i + 1 >= args.Length Then Throw New ArgumentException("missing value for " & name)
                Dim v As String = args(i + 1)
                Select Case name
                    Case "--volts" : box.Volts = Double.Parse(v, inv)
                    Case "--temp" : box.Temperature = Double.Parse(v, inv)
                    Case "--humidity" : box.Humidity = Double.Parse(v, inv)
                    Case "--sats" : box.Satellites = Integer.Parse(v, inv)
                    Case "--firmware" : box.Firmware = v
                    Case "--silent-after" : silentAfter = Integer.Parse(v, inv)
                    Case "--log" : logFile = New StreamWriter(v, True) With {.AutoFlush = True, .NewLine = vbLf}
                    Case "--gps"
                        box.Gps = v.Split(","c)
                        If box.Gps.Length <> 3 Then Throw New FormatException("--gps wants LAT,LON,ALT")
                        For Each part In box.Gps
                            Double.Parse(part, inv)
                        Next
                    Case "--outputs"
                        If v.Length <> 4 OrElse v.Trim("01".ToCharArray()) <> "" Then Throw New FormatException("--outputs wants four 0/1 characters")
                        For k As Integer = 0 To 3
                            box.Outputs(k) = (v(k) = "1"c)
                        Next
                End Select
                i += 2
            End While
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message & vbLf & Usage)
            Return 2
        End Try

        Dim input As Stream = Console.OpenStandardInput()
        Dim output As Stream = Console.OpenStandardOutput()
        Dim buffer(4095) As Byte
        Dim line As New List(Of Byte)
        Dim answered As Integer = 0
        Do
            Dim n As Integer = input.Read(buffer, 0, buffer.Length)
            If n <= 0 Then Return 0
            For j As Integer = 0 To n - 1
                If buffer(j) <> 10 Then
                    line.Add(buffer(j))
                    Continue For
                End If
                Dim command As String = Text.Encoding.ASCII.GetString(line.ToArray()).TrimEnd(ChrW(13))
                line.Clear()
                ' Blank lines are ignored, so a stray line end never produces an extra reply.
                If command = "" Then Continue For
                Dim reply As String = Nothing
                If silentAfter < 0 OrElse answered < silentAfter Then
                    reply = box.Answer(command)
                    answered += 1
                End If
                ' The log line goes out before the reply, so a reader that has the reply finds it.
                If logFile IsNot Nothing Then logFile.WriteLine("> " & command & vbLf & "< " & If(reply, "(no reply)"))
                If reply IsNot Nothing Then
                    Dim bytes As Byte() = Text.Encoding.ASCII.GetBytes(reply & vbLf)
                    output.Write(bytes, 0, bytes.Length)
                    output.Flush()
                End If
            Next
        Loop
    End Function
End Module
