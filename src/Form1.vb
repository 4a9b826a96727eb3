Imports System.IO.Ports
Imports System.Threading
Imports System.Resources
Imports System.Math
Imports System.Management
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim notCon As Integer
    'Global boolean value for when a thread starts to run.
    Dim first_time As Boolean = False
    'Boolean value to check the connection status.
    Dim isConnected As Boolean
    'Boolean value to check whether the board just connected or not.
    Dim JustConnected As Boolean
    'Counters needed to scale the charts.
    Dim graph_count As Int32
    Dim autodew_count As Int32
    'Counters for statistics.
    Dim tx_count As Int64
    ''' <summary>
    ''' Int64, so the link statistics do not overflow during long sessions.
    ''' </summary>
    Dim rx_count As Int64
    Dim tx_failed As Int64
    'Start of the export in progress: its folder and files are all named by this minute.
    Dim export_time As DateTime

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LogInButton3 As LogInButton
    Friend WithEvents LogInGroupBox6 As LogInGroupBox
    Friend WithEvents LogInLabel28 As LogInLabel
    Friend WithEvents NotifyIcon1 As NotifyIcon
    Friend WithEvents WarnBox As PictureBox
    Friend WithEvents HumBox As PictureBox
    Friend WithEvents voltBox As PictureBox
    Friend WithEvents LogInButton4 As LogInButton
    Friend WithEvents LogInGroupBox7 As LogInGroupBox
    Friend WithEvents LogInLabel27 As LogInLabel
    Friend WithEvents LogInLabel30 As LogInLabel
    Friend WithEvents rx_label As LogInLabel
    Friend WithEvents tx_label As LogInLabel
    Friend WithEvents txfail_label As LogInLabel
    Friend WithEvents LogInLabel31 As LogInLabel

    ''' <summary>
    ''' Shared, so every Form1 instance uses this one semaphore. It starts with one free slot: the
    ''' first Wait passes and any later Wait blocks until Release is called.
    ''' </summary>
    Public Shared sem As New SemaphoreSlim(1)

    ''' <summary>
    ''' Every control field above is Nothing until InitializeComponent has run, so nothing may touch
    ''' them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs on every click, so the list reflects the ports paired at that moment. The query is
    ''' synchronous on the UI thread, and the form does not respond until it returns.
    ''' </summary>
    Private Sub BTComboBox_Click(sender As Object, e As EventArgs) Handles BTComboBox.Click
        'Query for ports and populate the port combobox
        BTComboBox.Items.Clear() 'Clear the combobox to disallow duplicating ports.
        Dim searcher As ManagementObjectSearcher
        Dim queryCollection As ManagementObjectCollection
        ' Only ManagementException is caught here; any other exception propagates to the caller.
        ' Because the list was cleared first, a failed query leaves the combobox empty rather than
        ' showing stale ports.
        Try
            ' In a WQL LIKE, '%' matches any run of characters. This keeps only devices whose
            ' PNPDeviceID starts with BTHENUM and contains C0 somewhere after it.
            searcher = New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_PnPEntity WHERE PNPDeviceID like 'BTHENUM%C0%'")
            queryCollection = searcher.Get()

            For Each m As ManagementObject In queryCollection
                ' The raw Name value is added as an object, so the displayed text is whatever the
                ' device reports as its name.
                BTComboBox.Items.Add(m("Name"))
                m.Dispose()
            Next

        Catch err As ManagementException
            ' The message box is modal, so the handler does not return until the user closes it.
            MessageBox.Show("An error occurred while querying for ports: " + err.Message)

        Finally
            ' Frees the WMI handles now rather than at finalization, as the click repeats.
            If queryCollection IsNot Nothing Then queryCollection.Dispose()
            If searcher IsNot Nothing Then searcher.Dispose()
        End Try


    End Sub

End Class
