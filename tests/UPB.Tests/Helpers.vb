Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as a user does: shows it, clicks its controls and waits with the message loop
''' running.
''' </summary>
Friend Module Ui

    Private Const ProgramSettings As String = "Software\VB and VBA Program Settings"

    ''' <summary>
    ''' Raises Click (or MouseClick, for the tray icon) through the control's own protected
    ''' handler, as a mouse click does.
    ''' </summary>
    Public Sub Click(target As Object)
        Dim onClick = target.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing)
        onClick.Invoke(target, {EventArgs.Empty})
    End Sub

    Public Sub Type(target As Control, keys As String)
        Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each key In keys
            onKeyPress.Invoke(target, {New KeyPressEventArgs(key)})
        Next
    End Sub

    Public Sub MouseClick(target As Object)
        Dim handler = target.GetType().GetMethod("OnMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        handler.Invoke(target, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
    End Sub

    ''' <summary>
    ''' Runs the message loop until done() holds; False when timeoutMs passes first.
    ''' </summary>
    Public Function WaitFor(done As Func(Of Boolean), Optional timeoutMs As Integer = 15000) As Boolean
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Do
            Application.DoEvents()
            If done() Then Return True
            Threading.Thread.Sleep(20)
        Loop While watch.ElapsedMilliseconds < timeoutMs
        Return False
    End Function

    ''' <summary>
    ''' A new Form1, shown and loaded.
    ''' </summary>
    Public Function ShowForm() As Form1
        Dim form As New Form1()
        form.Show()
        WaitFor(Function() form.Visible)
        Return form
    End Function

    ''' <summary>
    ''' Shows a Form1, connects it as a user does to a device stand-in on port and runs test with
    ''' the message boxes answered; then closes the form and forgets the settings.
    ''' </summary>
    Public Sub WithConnectedForm(port As String, options As String, test As Action(Of Form1, Device, Dialogs))
        Dim form = ShowForm()
        Try
            Using device As New Device(port, options), dialogs As New Dialogs()
                device.Connect(form)
                test(form, device, dialogs)
            End Using
        Finally
            CloseForm(form)
            ForgetSettings()
        End Try
    End Sub

    Public Sub CloseForm(form As Form1)
        form.Close()
        form.Dispose()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Forgets the settings that SaveSetting keeps for the user who runs the tests, so a test
    ''' starts as on a new machine.
    ''' </summary>
    Public Sub ForgetSettings()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(ProgramSettings, False)
    End Sub

    ''' <summary>
    ''' A value that the program saved with SaveSetting, under whatever program and section names.
    ''' </summary>
    Public Function SavedSetting(name As String) As String
        Using settings = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(ProgramSettings)
            For Each program In settings.GetSubKeyNames()
                For Each section In settings.OpenSubKey(program).GetSubKeyNames()
                    Dim value = settings.OpenSubKey(program & "\" & section).GetValue(name)
                    If value IsNot Nothing Then Return CStr(value)
                Next
            Next
        End Using
        Return Nothing
    End Function

End Module

''' <summary>
''' Answers every message box that opens while it lives, as a user pressing Yes or OK, and keeps
''' their texts in Messages.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private WithEvents timer As New Timer With {.Interval = 100}

    Public Sub New()
        timer.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs) Handles timer.Tick
        Dim boxes As List(Of Form)
        Try
            boxes = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
        Catch ex As InvalidOperationException
            Return ' a box opened on the poll thread meanwhile: look again at the next tick
        End Try
        For Each box In boxes
            Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
            SyncLock Messages
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", flags).GetValue(box)))
            End SyncLock
            box.GetType().GetMethod("YesClick", flags).Invoke(box, {box, EventArgs.Empty})
        Next
    End Sub

    Public Function Saw(text As String) As Boolean
        SyncLock Messages
            Return Messages.Any(Function(m) m.Contains(text))
        End SyncLock
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub

End Class

''' <summary>
''' The device stand-in served on ./COM&lt;n&gt; in the working directory, where SerialPort looks.
''' </summary>
Friend Class Device
    Implements IDisposable

    Public ReadOnly Port As String
    Private ReadOnly server As Process
    Private ReadOnly logPath As String = Path.GetTempFileName()

    Public Sub New(port As String, Optional options As String = "")
        Me.Port = port
        options &= $" --log ""{logPath}"""
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(root, "stubs"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        Loop
        Dim start As New ProcessStartInfo("bash", $"""{Path.Combine(root, "stubs", "Device", "run")}"" {port} {options}") With {.UseShellExecute = False, .WorkingDirectory = Environment.CurrentDirectory}
        server = Process.Start(start)
        If Not WaitFor(Function() File.Exists(port), 60000) Then Throw New TimeoutException("device stand-in did not start")
    End Sub

    ''' <summary>
    ''' The exchanges so far, each as "&gt; command" and "&lt; reply" lines.
    ''' </summary>
    Public Function Log() As String
        Using reader As New StreamReader(New FileStream(logPath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return reader.ReadToEnd()
        End Using
    End Function

    Public Function Received(command As String) As Boolean
        Return Log().Contains("> " & command & vbLf)
    End Function

    ''' <summary>
    ''' The output states (four 0/1 characters) of the last "A" reply.
    ''' </summary>
    Public Function Outputs() As String
        Dim last = Log().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Last(Function(l) l.StartsWith("< OK:"))
        Return last.Split(":"c)(7)
    End Function

    ''' <summary>
    ''' Picks this port in the form's port list, as a user does, and presses Connect.
    ''' </summary>
    Public Sub Connect(form As Form1)
        Click(form.BTComboBox)
        form.BTComboBox.SelectedItem = form.BTComboBox.Items.Cast(Of Object).First(Function(i) i.ToString().Contains("(" & Port & ")"))
        Click(form.ConnectButton)
        If Not WaitFor(Function() form.ConnectButton.Text = "Disconnect") Then Throw New TimeoutException("no first reply")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Process.Start("kill", "-TERM " & server.Id).WaitForExit()
        server.WaitForExit(10000)
        File.Delete(logPath)
    End Sub

End Class
