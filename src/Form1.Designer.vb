Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.voltBox = New System.Windows.Forms.PictureBox()
        Me.HumBox = New System.Windows.Forms.PictureBox()
        Me.LockControlsChk = New UPB.LogInCheckBox()
        Me.DewOffBtn = New UPB.LogInButton()
        Me.DewFullBtn = New UPB.LogInButton()
        Me.label_wph = New UPB.LogInLabel()
        Me.label_aph = New UPB.LogInLabel()
        Me.label_avgcurrent = New UPB.LogInLabel()
        Me.txtboxDP = New UPB.LogInNormalTextBox()
        Me.progressPower = New UPB.LogInRadialProgressBar()
        Me.txtboxRH = New UPB.LogInNormalTextBox()
        Me.txtboxTemp = New UPB.LogInNormalTextBox()
        Me.AutoDewCheck = New UPB.LogInCheckBox()
        Me.txtboxVoltage = New UPB.LogInNormalTextBox()
        Me.txtboxCurrent = New UPB.LogInNormalTextBox()
        Me.Out4Label = New UPB.LogInLabel()
        Me.Out3Label = New UPB.LogInLabel()
        Me.Out2Label = New UPB.LogInLabel()
        Me.Out1Label = New UPB.LogInLabel()
        Me.LogInLabel13 = New UPB.LogInLabel()
        Me.LogInLabel11 = New UPB.LogInLabel()
        Me.OutputStartupSet = New UPB.LogInButton()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.LogInThemeContainer1 = New UPB.LogInThemeContainer()
        Me.taskbar_suminfo = New UPB.LogInLabel()
        Me.LogInPaginator1 = New UPB.LogInPaginator()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ConnectStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.GlobalONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GlobalOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.LogInTabControl1 = New UPB.LogInTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.WarnBox = New System.Windows.Forms.PictureBox()
        Me.FlatNum = New UPB.LogInNumeric()
        Me.LogInPaginator2 = New UPB.LogInPaginator()
        Me.LogInLabel1 = New UPB.LogInLabel()
        Me.FlatTrackbar = New UPB.LogInTrackBar()
        Me.LogInSeperator6 = New UPB.LogInSeperator()
        Me.DewNum2 = New UPB.LogInNumeric()
        Me.DewNum1 = New UPB.LogInNumeric()
        Me.LogInLabel22 = New UPB.LogInLabel()
        Me.LogInSeperator5 = New UPB.LogInSeperator()
        Me.LogInLabel21 = New UPB.LogInLabel()
        Me.LogInLabel20 = New UPB.LogInLabel()
        Me.LogInLabel19 = New UPB.LogInLabel()
        Me.LogInSeperator4 = New UPB.LogInSeperator()
        Me.LogInSeperator3 = New UPB.LogInSeperator()
        Me.LogInSeperator2 = New UPB.LogInSeperator()
        Me.LogInLabel18 = New UPB.LogInLabel()
        Me.LogInLabel17 = New UPB.LogInLabel()
        Me.LogInLabel16 = New UPB.LogInLabel()
        Me.DewBLabel = New UPB.LogInLabel()
        Me.DewALabel = New UPB.LogInLabel()
        Me.DewTrackBar2 = New UPB.LogInTrackBar()
        Me.DewTrackBar1 = New UPB.LogInTrackBar()
        Me.LogInSeperator1 = New UPB.LogInSeperator()
        Me.OnOffSwitch4 = New UPB.LogInOnOffSwitch()
        Me.OnOffSwitch3 = New UPB.LogInOnOffSwitch()
        Me.OnOffSwitch2 = New UPB.LogInOnOffSwitch()
        Me.OnOffSwitch1 = New UPB.LogInOnOffSwitch()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LogInGroupBox5 = New UPB.LogInGroupBox()
        Me.LogInLabel9 = New UPB.LogInLabel()
        Me.GPSstatuslabel = New UPB.LogInNormalTextBox()
        Me.LogInLabel6 = New UPB.LogInLabel()
        Me.GPSsat = New UPB.LogInNormalTextBox()
        Me.LogInLabel4 = New UPB.LogInLabel()
        Me.GPSalt = New UPB.LogInNormalTextBox()
        Me.GPScords = New UPB.LogInNormalTextBox()
        Me.LogInLabel3 = New UPB.LogInLabel()
        Me.GPSdatetime = New UPB.LogInNormalTextBox()
        Me.LogInLabel2 = New UPB.LogInLabel()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ChartCurr = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartVolt = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ChartRH = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartTemp = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.LogInGroupBox3 = New UPB.LogInGroupBox()
        Me.LogInButton4 = New UPB.LogInButton()
        Me.LogInLabel25 = New UPB.LogInLabel()
        Me.LogInLabel15 = New UPB.LogInLabel()
        Me.LogInLabel14 = New UPB.LogInLabel()
        Me.dewB_level3 = New UPB.LogInNumeric()
        Me.dewB_level2 = New UPB.LogInNumeric()
        Me.dewA_level2 = New UPB.LogInNumeric()
        Me.dewB_level1 = New UPB.LogInNumeric()
        Me.dewA_level1 = New UPB.LogInNumeric()
        Me.dewA_level3 = New UPB.LogInNumeric()
        Me.LogInLabel7 = New UPB.LogInLabel()
        Me.LogInGroupBox2 = New UPB.LogInGroupBox()
        Me.SaveNamesBtn = New UPB.LogInButton()
        Me.LogInLabel23 = New UPB.LogInLabel()
        Me.LogInLabel12 = New UPB.LogInLabel()
        Me.LogInLabel24 = New UPB.LogInLabel()
        Me.LogInLabel10 = New UPB.LogInLabel()
        Me.DewBName = New UPB.LogInNormalTextBox()
        Me.Out4Name = New UPB.LogInNormalTextBox()
        Me.DewAName = New UPB.LogInNormalTextBox()
        Me.Out1Name = New UPB.LogInNormalTextBox()
        Me.LogInLabel8 = New UPB.LogInLabel()
        Me.LogInLabel5 = New UPB.LogInLabel()
        Me.Out3Name = New UPB.LogInNormalTextBox()
        Me.Out2Name = New UPB.LogInNormalTextBox()
        Me.LogInGroupBox1 = New UPB.LogInGroupBox()
        Me.ConnectButton = New UPB.LogInButton()
        Me.LogInLabel29 = New UPB.LogInLabel()
        Me.BTComboBox = New UPB.LogInComboBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.LogInGroupBox7 = New UPB.LogInGroupBox()
        Me.txfail_label = New UPB.LogInLabel()
        Me.LogInLabel31 = New UPB.LogInLabel()
        Me.rx_label = New UPB.LogInLabel()
        Me.tx_label = New UPB.LogInLabel()
        Me.LogInLabel30 = New UPB.LogInLabel()
        Me.LogInLabel27 = New UPB.LogInLabel()
        Me.LogInGroupBox6 = New UPB.LogInGroupBox()
        Me.LogInLabel28 = New UPB.LogInLabel()
        Me.LogInButton3 = New UPB.LogInButton()
        Me.LogInGroupBox4 = New UPB.LogInGroupBox()
        Me.LogInLabel26 = New UPB.LogInLabel()
        Me.OutputStartupCombo = New UPB.LogInComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.LabelProductName = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.LabelFirmware = New System.Windows.Forms.Label()
        Me.TextBoxDescription = New System.Windows.Forms.TextBox()
        Me.StatusBar1 = New UPB.LogInStatusBar()
        Me.LogInTrackBar1 = New UPB.LogInTrackBar()
        CType(Me.voltBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HumBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LogInThemeContainer1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.LogInTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.WarnBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LogInGroupBox5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.ChartCurr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.ChartRH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.LogInGroupBox3.SuspendLayout()
        Me.LogInGroupBox2.SuspendLayout()
        Me.LogInGroupBox1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.LogInGroupBox7.SuspendLayout()
        Me.LogInGroupBox6.SuspendLayout()
        Me.LogInGroupBox4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SerialPort1
        '
        Me.SerialPort1.ReadTimeout = 1000
        Me.SerialPort1.RtsEnable = True
        Me.SerialPort1.WriteTimeout = 1000
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1500
        '
        'voltBox
        '
        Me.voltBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.voltBox.Image = My.Resources.Resources.volt1
        Me.voltBox.Location = New System.Drawing.Point(476, 86)
        Me.voltBox.Name = "voltBox"
        Me.voltBox.Size = New System.Drawing.Size(20, 20)
        Me.voltBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.voltBox.TabIndex = 66
        Me.voltBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.voltBox, "Voltage is out of limits!")
        '
        'HumBox
        '
        Me.HumBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.HumBox.Image = My.Resources.Resources.dew1
        Me.HumBox.Location = New System.Drawing.Point(508, 57)
        Me.HumBox.Name = "HumBox"
        Me.HumBox.Size = New System.Drawing.Size(20, 19)
        Me.HumBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.HumBox.TabIndex = 65
        Me.HumBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.HumBox, "Relative Humidity is high. Turn on heaters")
        '
        'LockControlsChk
        '
        Me.LockControlsChk.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LockControlsChk.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LockControlsChk.Checked = False
        Me.LockControlsChk.CheckedColour = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.LockControlsChk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LockControlsChk.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.LockControlsChk.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LockControlsChk.Location = New System.Drawing.Point(228, 121)
        Me.LockControlsChk.Name = "LockControlsChk"
        Me.LockControlsChk.Size = New System.Drawing.Size(103, 22)
        Me.LockControlsChk.TabIndex = 53
        Me.LockControlsChk.Text = "Lock Controls"
        Me.ToolTip1.SetToolTip(Me.LockControlsChk, "Safely Lock Output Controls")
        '
        'DewOffBtn
        '
        Me.DewOffBtn.BackColor = System.Drawing.Color.Transparent
        Me.DewOffBtn.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.DewOffBtn.BorderColour = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DewOffBtn.Enabled = False
        Me.DewOffBtn.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DewOffBtn.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewOffBtn.HoverColour = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.DewOffBtn.Location = New System.Drawing.Point(482, 255)
        Me.DewOffBtn.Name = "DewOffBtn"
        Me.DewOffBtn.PressedColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.DewOffBtn.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewOffBtn.Size = New System.Drawing.Size(46, 19)
        Me.DewOffBtn.TabIndex = 49
        Me.DewOffBtn.Text = "Off"
        Me.ToolTip1.SetToolTip(Me.DewOffBtn, "Switch off both dew outputs")
        '
        'DewFullBtn
        '
        Me.DewFullBtn.BackColor = System.Drawing.Color.Transparent
        Me.DewFullBtn.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.DewFullBtn.BorderColour = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DewFullBtn.Enabled = False
        Me.DewFullBtn.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DewFullBtn.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewFullBtn.HoverColour = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.DewFullBtn.Location = New System.Drawing.Point(533, 255)
        Me.DewFullBtn.Name = "DewFullBtn"
        Me.DewFullBtn.PressedColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.DewFullBtn.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewFullBtn.Size = New System.Drawing.Size(46, 19)
        Me.DewFullBtn.TabIndex = 48
        Me.DewFullBtn.Text = "Full"
        Me.ToolTip1.SetToolTip(Me.DewFullBtn, "Switch on at max power both Dew Outputs")
        '
        'label_wph
        '
        Me.label_wph.AutoSize = True
        Me.label_wph.BackColor = System.Drawing.Color.Transparent
        Me.label_wph.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_wph.FontColour = System.Drawing.Color.Empty
        Me.label_wph.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.label_wph.Location = New System.Drawing.Point(249, 161)
        Me.label_wph.Name = "label_wph"
        Me.label_wph.Size = New System.Drawing.Size(71, 13)
        Me.label_wph.TabIndex = 47
        Me.label_wph.Text = "Watt-hour: -"
        Me.ToolTip1.SetToolTip(Me.label_wph, "Consumed Watts per hour")
        '
        'label_aph
        '
        Me.label_aph.AutoSize = True
        Me.label_aph.BackColor = System.Drawing.Color.Transparent
        Me.label_aph.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_aph.FontColour = System.Drawing.Color.Empty
        Me.label_aph.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.label_aph.Location = New System.Drawing.Point(130, 161)
        Me.label_aph.Name = "label_aph"
        Me.label_aph.Size = New System.Drawing.Size(68, 13)
        Me.label_aph.TabIndex = 46
        Me.label_aph.Text = "Amp hour: -"
        Me.ToolTip1.SetToolTip(Me.label_aph, "Measured Amps per hour (Ah)")
        '
        'label_avgcurrent
        '
        Me.label_avgcurrent.AutoSize = True
        Me.label_avgcurrent.BackColor = System.Drawing.Color.Transparent
        Me.label_avgcurrent.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_avgcurrent.FontColour = System.Drawing.Color.Empty
        Me.label_avgcurrent.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.label_avgcurrent.Location = New System.Drawing.Point(9, 161)
        Me.label_avgcurrent.Name = "label_avgcurrent"
        Me.label_avgcurrent.Size = New System.Drawing.Size(78, 13)
        Me.label_avgcurrent.TabIndex = 45
        Me.label_avgcurrent.Text = "Avg Current: -"
        Me.ToolTip1.SetToolTip(Me.label_avgcurrent, "Measured Average Current")
        '
        'txtboxDP
        '
        Me.txtboxDP.BackColor = System.Drawing.Color.Transparent
        Me.txtboxDP.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.txtboxDP.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.txtboxDP.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxDP.Location = New System.Drawing.Point(520, 8)
        Me.txtboxDP.MaxLength = 32767
        Me.txtboxDP.Multiline = False
        Me.txtboxDP.Name = "txtboxDP"
        Me.txtboxDP.ReadOnly = True
        Me.txtboxDP.Size = New System.Drawing.Size(59, 26)
        Me.txtboxDP.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.txtboxDP.TabIndex = 44
        Me.txtboxDP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtboxDP.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolTip1.SetToolTip(Me.txtboxDP, "Dew Point")
        Me.txtboxDP.UseSystemPasswordChar = False
        '
        'progressPower
        '
        Me.progressPower.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.progressPower.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.progressPower.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.progressPower.Location = New System.Drawing.Point(353, 72)
        Me.progressPower.Maximum = 300
        Me.progressPower.Name = "progressPower"
        Me.progressPower.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.progressPower.RotationAngle = 255
        Me.progressPower.Size = New System.Drawing.Size(69, 69)
        Me.progressPower.StartingAngle = 110
        Me.progressPower.TabIndex = 38
        Me.progressPower.Text = "LogInRadialProgressBar1"
        Me.ToolTip1.SetToolTip(Me.progressPower, "Total Power Consumption")
        Me.progressPower.Value = 0
        '
        'txtboxRH
        '
        Me.txtboxRH.BackColor = System.Drawing.Color.Transparent
        Me.txtboxRH.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.txtboxRH.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.txtboxRH.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxRH.Location = New System.Drawing.Point(437, 8)
        Me.txtboxRH.MaxLength = 32767
        Me.txtboxRH.Multiline = False
        Me.txtboxRH.Name = "txtboxRH"
        Me.txtboxRH.ReadOnly = True
        Me.txtboxRH.Size = New System.Drawing.Size(46, 26)
        Me.txtboxRH.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.txtboxRH.TabIndex = 37
        Me.txtboxRH.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtboxRH.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolTip1.SetToolTip(Me.txtboxRH, "Relative Humidity")
        Me.txtboxRH.UseSystemPasswordChar = False
        '
        'txtboxTemp
        '
        Me.txtboxTemp.BackColor = System.Drawing.Color.Transparent
        Me.txtboxTemp.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.txtboxTemp.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.txtboxTemp.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxTemp.Location = New System.Drawing.Point(349, 8)
        Me.txtboxTemp.MaxLength = 32767
        Me.txtboxTemp.Multiline = False
        Me.txtboxTemp.Name = "txtboxTemp"
        Me.txtboxTemp.ReadOnly = True
        Me.txtboxTemp.Size = New System.Drawing.Size(50, 26)
        Me.txtboxTemp.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.txtboxTemp.TabIndex = 36
        Me.txtboxTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtboxTemp.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolTip1.SetToolTip(Me.txtboxTemp, "Temperature")
        Me.txtboxTemp.UseSystemPasswordChar = False
        '
        'AutoDewCheck
        '
        Me.AutoDewCheck.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.AutoDewCheck.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.AutoDewCheck.Checked = False
        Me.AutoDewCheck.CheckedColour = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.AutoDewCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AutoDewCheck.Enabled = False
        Me.AutoDewCheck.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AutoDewCheck.Location = New System.Drawing.Point(381, 254)
        Me.AutoDewCheck.Name = "AutoDewCheck"
        Me.AutoDewCheck.Size = New System.Drawing.Size(95, 22)
        Me.AutoDewCheck.TabIndex = 35
        Me.AutoDewCheck.Text = "Auto Dew"
        Me.ToolTip1.SetToolTip(Me.AutoDewCheck, "Auto control both dew outputs consulting humidity readings")
        '
        'txtboxVoltage
        '
        Me.txtboxVoltage.BackColor = System.Drawing.Color.Transparent
        Me.txtboxVoltage.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.txtboxVoltage.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.txtboxVoltage.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxVoltage.Location = New System.Drawing.Point(64, 8)
        Me.txtboxVoltage.MaxLength = 32767
        Me.txtboxVoltage.Multiline = False
        Me.txtboxVoltage.Name = "txtboxVoltage"
        Me.txtboxVoltage.ReadOnly = True
        Me.txtboxVoltage.Size = New System.Drawing.Size(60, 26)
        Me.txtboxVoltage.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.txtboxVoltage.TabIndex = 25
        Me.txtboxVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtboxVoltage.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolTip1.SetToolTip(Me.txtboxVoltage, "Measured voltage in outputs")
        Me.txtboxVoltage.UseSystemPasswordChar = False
        '
        'txtboxCurrent
        '
        Me.txtboxCurrent.BackColor = System.Drawing.Color.Transparent
        Me.txtboxCurrent.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.txtboxCurrent.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.txtboxCurrent.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxCurrent.Location = New System.Drawing.Point(186, 8)
        Me.txtboxCurrent.MaxLength = 32767
        Me.txtboxCurrent.Multiline = False
        Me.txtboxCurrent.Name = "txtboxCurrent"
        Me.txtboxCurrent.ReadOnly = True
        Me.txtboxCurrent.Size = New System.Drawing.Size(60, 26)
        Me.txtboxCurrent.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.txtboxCurrent.TabIndex = 23
        Me.txtboxCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtboxCurrent.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolTip1.SetToolTip(Me.txtboxCurrent, "Total Current in Amps")
        Me.txtboxCurrent.UseSystemPasswordChar = False
        '
        'Out4Label
        '
        Me.Out4Label.AutoSize = True
        Me.Out4Label.BackColor = System.Drawing.Color.Transparent
        Me.Out4Label.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Out4Label.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Out4Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Out4Label.Location = New System.Drawing.Point(165, 91)
        Me.Out4Label.Name = "Out4Label"
        Me.Out4Label.Size = New System.Drawing.Size(54, 15)
        Me.Out4Label.TabIndex = 17
        Me.Out4Label.Text = "Output 4"
        Me.ToolTip1.SetToolTip(Me.Out4Label, "Output4")
        '
        'Out3Label
        '
        Me.Out3Label.AutoSize = True
        Me.Out3Label.BackColor = System.Drawing.Color.Transparent
        Me.Out3Label.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Out3Label.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Out3Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Out3Label.Location = New System.Drawing.Point(165, 63)
        Me.Out3Label.Name = "Out3Label"
        Me.Out3Label.Size = New System.Drawing.Size(54, 15)
        Me.Out3Label.TabIndex = 5
        Me.Out3Label.Text = "Output 3"
        Me.ToolTip1.SetToolTip(Me.Out3Label, "Output3")
        '
        'Out2Label
        '
        Me.Out2Label.AutoSize = True
        Me.Out2Label.BackColor = System.Drawing.Color.Transparent
        Me.Out2Label.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Out2Label.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Out2Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Out2Label.Location = New System.Drawing.Point(4, 91)
        Me.Out2Label.Name = "Out2Label"
        Me.Out2Label.Size = New System.Drawing.Size(54, 15)
        Me.Out2Label.TabIndex = 3
        Me.Out2Label.Text = "Output 2"
        Me.ToolTip1.SetToolTip(Me.Out2Label, "Output2")
        '
        'Out1Label
        '
        Me.Out1Label.AutoSize = True
        Me.Out1Label.BackColor = System.Drawing.Color.Transparent
        Me.Out1Label.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Out1Label.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Out1Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Out1Label.Location = New System.Drawing.Point(4, 63)
        Me.Out1Label.Name = "Out1Label"
        Me.Out1Label.Size = New System.Drawing.Size(54, 15)
        Me.Out1Label.TabIndex = 1
        Me.Out1Label.Text = "Output 1"
        Me.ToolTip1.SetToolTip(Me.Out1Label, "Output1")
        '
        'LogInLabel13
        '
        Me.LogInLabel13.AutoSize = True
        Me.LogInLabel13.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel13.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel13.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel13.Location = New System.Drawing.Point(10, 97)
        Me.LogInLabel13.Name = "LogInLabel13"
        Me.LogInLabel13.Size = New System.Drawing.Size(61, 15)
        Me.LogInLabel13.TabIndex = 48
        Me.LogInLabel13.Text = "DewB > %"
        Me.ToolTip1.SetToolTip(Me.LogInLabel13, "Dew Channel B")
        '
        'LogInLabel11
        '
        Me.LogInLabel11.AutoSize = True
        Me.LogInLabel11.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel11.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel11.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel11.Location = New System.Drawing.Point(10, 68)
        Me.LogInLabel11.Name = "LogInLabel11"
        Me.LogInLabel11.Size = New System.Drawing.Size(62, 15)
        Me.LogInLabel11.TabIndex = 47
        Me.LogInLabel11.Text = "DewA > %"
        Me.ToolTip1.SetToolTip(Me.LogInLabel11, "Dew Channel A")
        '
        'OutputStartupSet
        '
        Me.OutputStartupSet.BackColor = System.Drawing.Color.Transparent
        Me.OutputStartupSet.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.OutputStartupSet.BorderColour = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.OutputStartupSet.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OutputStartupSet.HoverColour = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.OutputStartupSet.Location = New System.Drawing.Point(241, 39)
        Me.OutputStartupSet.Name = "OutputStartupSet"
        Me.OutputStartupSet.PressedColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.OutputStartupSet.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OutputStartupSet.Size = New System.Drawing.Size(50, 26)
        Me.OutputStartupSet.TabIndex = 4
        Me.OutputStartupSet.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.OutputStartupSet, "Store in EEPROM power settings during startup")
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Intelli Powerbox"
        Me.NotifyIcon1.Visible = True
        '
        'LogInThemeContainer1
        '
        Me.LogInThemeContainer1.AllowClose = True
        Me.LogInThemeContainer1.AllowMaximize = False
        Me.LogInThemeContainer1.AllowMinimize = True
        Me.LogInThemeContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInThemeContainer1.BaseColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInThemeContainer1.BorderColour = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LogInThemeContainer1.CloseChoice = UPB.LogInThemeContainer.__CloseChoice.Form
        Me.LogInThemeContainer1.ContainerColour = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.LogInThemeContainer1.Controls.Add(Me.taskbar_suminfo)
        Me.LogInThemeContainer1.Controls.Add(Me.LogInPaginator1)
        Me.LogInThemeContainer1.Controls.Add(Me.ToolStrip1)
        Me.LogInThemeContainer1.Controls.Add(Me.LogInTabControl1)
        Me.LogInThemeContainer1.Controls.Add(Me.StatusBar1)
        Me.LogInThemeContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogInThemeContainer1.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInThemeContainer1.FontSize = 12
        Me.LogInThemeContainer1.HoverColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LogInThemeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.LogInThemeContainer1.Movable = True
        Me.LogInThemeContainer1.Name = "LogInThemeContainer1"
        Me.LogInThemeContainer1.ShowIcon = True
        Me.LogInThemeContainer1.Sizable = False
        Me.LogInThemeContainer1.Size = New System.Drawing.Size(601, 470)
        Me.LogInThemeContainer1.SmartBounds = True
        Me.LogInThemeContainer1.TabIndex = 1
        Me.LogInThemeContainer1.Text = "Pegasus Astro - Intelli Powerbox"
        '
        'taskbar_suminfo
        '
        Me.taskbar_suminfo.AutoSize = True
        Me.taskbar_suminfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.taskbar_suminfo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taskbar_suminfo.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.taskbar_suminfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.taskbar_suminfo.Location = New System.Drawing.Point(129, 447)
        Me.taskbar_suminfo.Name = "taskbar_suminfo"
        Me.taskbar_suminfo.Size = New System.Drawing.Size(11, 13)
        Me.taskbar_suminfo.TabIndex = 37
        Me.taskbar_suminfo.Text = "-"
        '
        'LogInPaginator1
        '
        Me.LogInPaginator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LogInPaginator1.Location = New System.Drawing.Point(3, 60)
        Me.LogInPaginator1.Name = "LogInPaginator1"
        Me.LogInPaginator1.NumberOfPages = 0
        Me.LogInPaginator1.SelectedIndex = 0
        Me.LogInPaginator1.Size = New System.Drawing.Size(595, 3)
        Me.LogInPaginator1.TabIndex = 36
        Me.LogInPaginator1.Text = "LogInPaginator1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectStripButton, Me.ToolStripSplitButton1, Me.ToolStripSeparator1, Me.ToolStripButton6, Me.ToolStripButton5})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 37)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(623, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ConnectStripButton
        '
        Me.ConnectStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ConnectStripButton.Image = My.Resources.Resources.connect
        Me.ConnectStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ConnectStripButton.Name = "ConnectStripButton"
        Me.ConnectStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ConnectStripButton.Text = "Connect to device"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GlobalONToolStripMenuItem, Me.GlobalOFFToolStripMenuItem})
        Me.ToolStripSplitButton1.Enabled = False
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripSplitButton1.Text = "Global Power State"
        '
        'GlobalONToolStripMenuItem
        '
        Me.GlobalONToolStripMenuItem.Name = "GlobalONToolStripMenuItem"
        Me.GlobalONToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.GlobalONToolStripMenuItem.Text = "Global ON"
        '
        'GlobalOFFToolStripMenuItem
        '
        Me.GlobalOFFToolStripMenuItem.Name = "GlobalOFFToolStripMenuItem"
        Me.GlobalOFFToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.GlobalOFFToolStripMenuItem.Text = "Global OFF"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "On top"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Ghost Window"
        '
        'LogInTabControl1
        '
        Me.LogInTabControl1.ActiveColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.LogInTabControl1.BackTabColour = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.LogInTabControl1.BaseColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInTabControl1.BorderColour = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.LogInTabControl1.Controls.Add(Me.TabPage1)
        Me.LogInTabControl1.Controls.Add(Me.TabPage3)
        Me.LogInTabControl1.Controls.Add(Me.TabPage4)
        Me.LogInTabControl1.Controls.Add(Me.TabPage5)
        Me.LogInTabControl1.Controls.Add(Me.TabPage6)
        Me.LogInTabControl1.Controls.Add(Me.TabPage7)
        Me.LogInTabControl1.Controls.Add(Me.TabPage2)
        Me.LogInTabControl1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogInTabControl1.HorizontalLineColour = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.LogInTabControl1.HotTrack = True
        Me.LogInTabControl1.ItemSize = New System.Drawing.Size(240, 32)
        Me.LogInTabControl1.Location = New System.Drawing.Point(3, 65)
        Me.LogInTabControl1.Name = "LogInTabControl1"
        Me.LogInTabControl1.SelectedIndex = 0
        Me.LogInTabControl1.ShowToolTips = True
        Me.LogInTabControl1.Size = New System.Drawing.Size(595, 372)
        Me.LogInTabControl1.TabIndex = 1
        Me.LogInTabControl1.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInTabControl1.UpLineColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(199, Byte), Integer))
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.voltBox)
        Me.TabPage1.Controls.Add(Me.HumBox)
        Me.TabPage1.Controls.Add(Me.WarnBox)
        Me.TabPage1.Controls.Add(Me.FlatNum)
        Me.TabPage1.Controls.Add(Me.LogInPaginator2)
        Me.TabPage1.Controls.Add(Me.LogInLabel1)
        Me.TabPage1.Controls.Add(Me.FlatTrackbar)
        Me.TabPage1.Controls.Add(Me.LogInSeperator6)
        Me.TabPage1.Controls.Add(Me.DewNum2)
        Me.TabPage1.Controls.Add(Me.DewNum1)
        Me.TabPage1.Controls.Add(Me.LockControlsChk)
        Me.TabPage1.Controls.Add(Me.DewOffBtn)
        Me.TabPage1.Controls.Add(Me.DewFullBtn)
        Me.TabPage1.Controls.Add(Me.label_wph)
        Me.TabPage1.Controls.Add(Me.label_aph)
        Me.TabPage1.Controls.Add(Me.label_avgcurrent)
        Me.TabPage1.Controls.Add(Me.txtboxDP)
        Me.TabPage1.Controls.Add(Me.LogInLabel22)
        Me.TabPage1.Controls.Add(Me.LogInSeperator5)
        Me.TabPage1.Controls.Add(Me.LogInLabel21)
        Me.TabPage1.Controls.Add(Me.LogInLabel20)
        Me.TabPage1.Controls.Add(Me.LogInLabel19)
        Me.TabPage1.Controls.Add(Me.progressPower)
        Me.TabPage1.Controls.Add(Me.txtboxRH)
        Me.TabPage1.Controls.Add(Me.txtboxTemp)
        Me.TabPage1.Controls.Add(Me.AutoDewCheck)
        Me.TabPage1.Controls.Add(Me.LogInSeperator4)
        Me.TabPage1.Controls.Add(Me.LogInSeperator3)
        Me.TabPage1.Controls.Add(Me.LogInSeperator2)
        Me.TabPage1.Controls.Add(Me.LogInLabel18)
        Me.TabPage1.Controls.Add(Me.LogInLabel17)
        Me.TabPage1.Controls.Add(Me.txtboxVoltage)
        Me.TabPage1.Controls.Add(Me.LogInLabel16)
        Me.TabPage1.Controls.Add(Me.txtboxCurrent)
        Me.TabPage1.Controls.Add(Me.DewBLabel)
        Me.TabPage1.Controls.Add(Me.DewALabel)
        Me.TabPage1.Controls.Add(Me.DewTrackBar2)
        Me.TabPage1.Controls.Add(Me.Out4Label)
        Me.TabPage1.Controls.Add(Me.DewTrackBar1)
        Me.TabPage1.Controls.Add(Me.LogInSeperator1)
        Me.TabPage1.Controls.Add(Me.OnOffSwitch4)
        Me.TabPage1.Controls.Add(Me.Out3Label)
        Me.TabPage1.Controls.Add(Me.OnOffSwitch3)
        Me.TabPage1.Controls.Add(Me.Out2Label)
        Me.TabPage1.Controls.Add(Me.OnOffSwitch2)
        Me.TabPage1.Controls.Add(Me.Out1Label)
        Me.TabPage1.Controls.Add(Me.OnOffSwitch1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 36)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(587, 332)
        Me.TabPage1.TabIndex = 6
        Me.TabPage1.Text = "Control"
        '
        'WarnBox
        '
        Me.WarnBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.WarnBox.Image = My.Resources.Resources.warning
        Me.WarnBox.Location = New System.Drawing.Point(478, 60)
        Me.WarnBox.Name = "WarnBox"
        Me.WarnBox.Size = New System.Drawing.Size(16, 16)
        Me.WarnBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.WarnBox.TabIndex = 64
        Me.WarnBox.TabStop = False
        '
        'FlatNum
        '
        Me.FlatNum.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.FlatNum.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.FlatNum.ButtonColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.FlatNum.Enabled = False
        Me.FlatNum.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.FlatNum.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FlatNum.Location = New System.Drawing.Point(482, 293)
        Me.FlatNum.Maximum = CType(255, Long)
        Me.FlatNum.Minimum = CType(0, Long)
        Me.FlatNum.Name = "FlatNum"
        Me.FlatNum.SecondBorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FlatNum.Size = New System.Drawing.Size(99, 24)
        Me.FlatNum.TabIndex = 62
        Me.FlatNum.Text = "LogInNumeric2"
        Me.FlatNum.Value = CType(0, Long)
        '
        'LogInPaginator2
        '
        Me.LogInPaginator2.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LogInPaginator2.Location = New System.Drawing.Point(471, 52)
        Me.LogInPaginator2.Name = "LogInPaginator2"
        Me.LogInPaginator2.NumberOfPages = 0
        Me.LogInPaginator2.SelectedIndex = 0
        Me.LogInPaginator2.Size = New System.Drawing.Size(108, 89)
        Me.LogInPaginator2.TabIndex = 61
        Me.LogInPaginator2.Text = "LogInPaginator2"
        '
        'LogInLabel1
        '
        Me.LogInLabel1.AutoSize = True
        Me.LogInLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel1.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel1.Location = New System.Drawing.Point(4, 294)
        Me.LogInLabel1.Name = "LogInLabel1"
        Me.LogInLabel1.Size = New System.Drawing.Size(45, 15)
        Me.LogInLabel1.TabIndex = 60
        Me.LogInLabel1.Text = "Flatbox"
        '
        'FlatTrackbar
        '
        Me.FlatTrackbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.FlatTrackbar.BarBaseColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.FlatTrackbar.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.FlatTrackbar.Enabled = False
        Me.FlatTrackbar.Location = New System.Drawing.Point(64, 294)
        Me.FlatTrackbar.Maximum = 255
        Me.FlatTrackbar.Name = "FlatTrackbar"
        Me.FlatTrackbar.Size = New System.Drawing.Size(413, 23)
        Me.FlatTrackbar.StripAmountColour = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.FlatTrackbar.StripColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.FlatTrackbar.TabIndex = 59
        Me.FlatTrackbar.Text = "LogInTrackBar2"
        Me.FlatTrackbar.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FlatTrackbar.Value = 0
        '
        'LogInSeperator6
        '
        Me.LogInSeperator6.Alignment = UPB.LogInSeperator.Style.Horizontal
        Me.LogInSeperator6.BackColor = System.Drawing.Color.Transparent
        Me.LogInSeperator6.Location = New System.Drawing.Point(4, 280)
        Me.LogInSeperator6.Name = "LogInSeperator6"
        Me.LogInSeperator6.SeperatorColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInSeperator6.Size = New System.Drawing.Size(577, 11)
        Me.LogInSeperator6.TabIndex = 58
        Me.LogInSeperator6.Text = "LogInSeperator6"
        Me.LogInSeperator6.Thickness = 1.0!
        '
        'DewNum2
        '
        Me.DewNum2.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.DewNum2.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.DewNum2.ButtonColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.DewNum2.Enabled = False
        Me.DewNum2.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.DewNum2.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewNum2.Location = New System.Drawing.Point(483, 222)
        Me.DewNum2.Maximum = CType(255, Long)
        Me.DewNum2.Minimum = CType(0, Long)
        Me.DewNum2.Name = "DewNum2"
        Me.DewNum2.SecondBorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewNum2.Size = New System.Drawing.Size(99, 24)
        Me.DewNum2.TabIndex = 57
        Me.DewNum2.Text = "LogInNumeric2"
        Me.DewNum2.Value = CType(0, Long)
        '
        'DewNum1
        '
        Me.DewNum1.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.DewNum1.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.DewNum1.ButtonColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.DewNum1.Enabled = False
        Me.DewNum1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.DewNum1.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewNum1.Location = New System.Drawing.Point(482, 193)
        Me.DewNum1.Maximum = CType(255, Long)
        Me.DewNum1.Minimum = CType(0, Long)
        Me.DewNum1.Name = "DewNum1"
        Me.DewNum1.SecondBorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewNum1.Size = New System.Drawing.Size(99, 24)
        Me.DewNum1.TabIndex = 56
        Me.DewNum1.Text = "LogInNumeric1"
        Me.DewNum1.Value = CType(0, Long)
        '
        'LogInLabel22
        '
        Me.LogInLabel22.AutoSize = True
        Me.LogInLabel22.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel22.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel22.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel22.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel22.Location = New System.Drawing.Point(489, 12)
        Me.LogInLabel22.Name = "LogInLabel22"
        Me.LogInLabel22.Size = New System.Drawing.Size(25, 15)
        Me.LogInLabel22.TabIndex = 43
        Me.LogInLabel22.Text = "DP:"
        '
        'LogInSeperator5
        '
        Me.LogInSeperator5.Alignment = UPB.LogInSeperator.Style.Horizontal
        Me.LogInSeperator5.BackColor = System.Drawing.Color.Transparent
        Me.LogInSeperator5.Location = New System.Drawing.Point(5, 177)
        Me.LogInSeperator5.Name = "LogInSeperator5"
        Me.LogInSeperator5.SeperatorColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInSeperator5.Size = New System.Drawing.Size(577, 11)
        Me.LogInSeperator5.TabIndex = 42
        Me.LogInSeperator5.Text = "LogInSeperator5"
        Me.LogInSeperator5.Thickness = 1.0!
        '
        'LogInLabel21
        '
        Me.LogInLabel21.AutoSize = True
        Me.LogInLabel21.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel21.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogInLabel21.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel21.Location = New System.Drawing.Point(399, 121)
        Me.LogInLabel21.Name = "LogInLabel21"
        Me.LogInLabel21.Size = New System.Drawing.Size(37, 13)
        Me.LogInLabel21.TabIndex = 41
        Me.LogInLabel21.Text = "Watts"
        '
        'LogInLabel20
        '
        Me.LogInLabel20.AutoSize = True
        Me.LogInLabel20.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel20.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel20.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel20.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel20.Location = New System.Drawing.Point(405, 12)
        Me.LogInLabel20.Name = "LogInLabel20"
        Me.LogInLabel20.Size = New System.Drawing.Size(26, 15)
        Me.LogInLabel20.TabIndex = 40
        Me.LogInLabel20.Text = "RH:"
        '
        'LogInLabel19
        '
        Me.LogInLabel19.AutoSize = True
        Me.LogInLabel19.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel19.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel19.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel19.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel19.Location = New System.Drawing.Point(303, 12)
        Me.LogInLabel19.Name = "LogInLabel19"
        Me.LogInLabel19.Size = New System.Drawing.Size(41, 15)
        Me.LogInLabel19.TabIndex = 39
        Me.LogInLabel19.Text = "Temp:"
        '
        'LogInSeperator4
        '
        Me.LogInSeperator4.Alignment = UPB.LogInSeperator.Style.Verticle
        Me.LogInSeperator4.BackColor = System.Drawing.Color.Transparent
        Me.LogInSeperator4.Location = New System.Drawing.Point(329, 54)
        Me.LogInSeperator4.Name = "LogInSeperator4"
        Me.LogInSeperator4.SeperatorColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInSeperator4.Size = New System.Drawing.Size(15, 87)
        Me.LogInSeperator4.TabIndex = 31
        Me.LogInSeperator4.Text = "LogInSeperator4"
        Me.LogInSeperator4.Thickness = 1.0!
        '
        'LogInSeperator3
        '
        Me.LogInSeperator3.Alignment = UPB.LogInSeperator.Style.Verticle
        Me.LogInSeperator3.BackColor = System.Drawing.Color.Transparent
        Me.LogInSeperator3.Location = New System.Drawing.Point(270, 8)
        Me.LogInSeperator3.Name = "LogInSeperator3"
        Me.LogInSeperator3.SeperatorColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInSeperator3.Size = New System.Drawing.Size(15, 26)
        Me.LogInSeperator3.TabIndex = 30
        Me.LogInSeperator3.Text = "LogInSeperator3"
        Me.LogInSeperator3.Thickness = 1.0!
        '
        'LogInSeperator2
        '
        Me.LogInSeperator2.Alignment = UPB.LogInSeperator.Style.Horizontal
        Me.LogInSeperator2.BackColor = System.Drawing.Color.Transparent
        Me.LogInSeperator2.Location = New System.Drawing.Point(2, 40)
        Me.LogInSeperator2.Name = "LogInSeperator2"
        Me.LogInSeperator2.SeperatorColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInSeperator2.Size = New System.Drawing.Size(577, 11)
        Me.LogInSeperator2.TabIndex = 29
        Me.LogInSeperator2.Text = "LogInSeperator2"
        Me.LogInSeperator2.Thickness = 1.0!
        '
        'LogInLabel18
        '
        Me.LogInLabel18.AutoSize = True
        Me.LogInLabel18.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel18.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel18.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel18.Location = New System.Drawing.Point(350, 54)
        Me.LogInLabel18.Name = "LogInLabel18"
        Me.LogInLabel18.Size = New System.Drawing.Size(70, 15)
        Me.LogInLabel18.TabIndex = 28
        Me.LogInLabel18.Text = "Total Power"
        '
        'LogInLabel17
        '
        Me.LogInLabel17.AutoSize = True
        Me.LogInLabel17.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel17.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel17.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel17.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel17.Location = New System.Drawing.Point(2, 12)
        Me.LogInLabel17.Name = "LogInLabel17"
        Me.LogInLabel17.Size = New System.Drawing.Size(50, 15)
        Me.LogInLabel17.TabIndex = 26
        Me.LogInLabel17.Text = "Voltage:"
        '
        'LogInLabel16
        '
        Me.LogInLabel16.AutoSize = True
        Me.LogInLabel16.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel16.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel16.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel16.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel16.Location = New System.Drawing.Point(130, 12)
        Me.LogInLabel16.Name = "LogInLabel16"
        Me.LogInLabel16.Size = New System.Drawing.Size(50, 15)
        Me.LogInLabel16.TabIndex = 24
        Me.LogInLabel16.Text = "Current:"
        '
        'DewBLabel
        '
        Me.DewBLabel.AutoSize = True
        Me.DewBLabel.BackColor = System.Drawing.Color.Transparent
        Me.DewBLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DewBLabel.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewBLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewBLabel.Location = New System.Drawing.Point(4, 226)
        Me.DewBLabel.Name = "DewBLabel"
        Me.DewBLabel.Size = New System.Drawing.Size(40, 15)
        Me.DewBLabel.TabIndex = 22
        Me.DewBLabel.Text = "Dew B"
        '
        'DewALabel
        '
        Me.DewALabel.AutoSize = True
        Me.DewALabel.BackColor = System.Drawing.Color.Transparent
        Me.DewALabel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DewALabel.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewALabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewALabel.Location = New System.Drawing.Point(4, 196)
        Me.DewALabel.Name = "DewALabel"
        Me.DewALabel.Size = New System.Drawing.Size(41, 15)
        Me.DewALabel.TabIndex = 21
        Me.DewALabel.Text = "Dew A"
        '
        'DewTrackBar2
        '
        Me.DewTrackBar2.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.DewTrackBar2.BarBaseColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.DewTrackBar2.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.DewTrackBar2.Enabled = False
        Me.DewTrackBar2.Location = New System.Drawing.Point(64, 223)
        Me.DewTrackBar2.Maximum = 255
        Me.DewTrackBar2.Name = "DewTrackBar2"
        Me.DewTrackBar2.Size = New System.Drawing.Size(413, 23)
        Me.DewTrackBar2.StripAmountColour = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DewTrackBar2.StripColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.DewTrackBar2.TabIndex = 20
        Me.DewTrackBar2.Text = "DewTrackBar2"
        Me.DewTrackBar2.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewTrackBar2.Value = 0
        '
        'DewTrackBar1
        '
        Me.DewTrackBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.DewTrackBar1.BarBaseColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.DewTrackBar1.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.DewTrackBar1.Enabled = False
        Me.DewTrackBar1.Location = New System.Drawing.Point(64, 194)
        Me.DewTrackBar1.Maximum = 255
        Me.DewTrackBar1.Name = "DewTrackBar1"
        Me.DewTrackBar1.Size = New System.Drawing.Size(413, 23)
        Me.DewTrackBar1.StripAmountColour = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DewTrackBar1.StripColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.DewTrackBar1.TabIndex = 9
        Me.DewTrackBar1.Text = "DewTrackBar1"
        Me.DewTrackBar1.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewTrackBar1.Value = 0
        '
        'LogInSeperator1
        '
        Me.LogInSeperator1.Alignment = UPB.LogInSeperator.Style.Horizontal
        Me.LogInSeperator1.BackColor = System.Drawing.Color.Transparent
        Me.LogInSeperator1.Location = New System.Drawing.Point(3, 147)
        Me.LogInSeperator1.Name = "LogInSeperator1"
        Me.LogInSeperator1.SeperatorColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInSeperator1.Size = New System.Drawing.Size(577, 11)
        Me.LogInSeperator1.TabIndex = 8
        Me.LogInSeperator1.Text = "LogInSeperator1"
        Me.LogInSeperator1.Thickness = 1.0!
        '
        'OnOffSwitch4
        '
        Me.OnOffSwitch4.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.OnOffSwitch4.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.OnOffSwitch4.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.OnOffSwitch4.Enabled = False
        Me.OnOffSwitch4.Location = New System.Drawing.Point(228, 88)
        Me.OnOffSwitch4.Name = "OnOffSwitch4"
        Me.OnOffSwitch4.NonToggledTextColourderColour = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.OnOffSwitch4.Size = New System.Drawing.Size(75, 24)
        Me.OnOffSwitch4.TabIndex = 6
        Me.OnOffSwitch4.Text = "LogInOnOffSwitch4"
        Me.OnOffSwitch4.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OnOffSwitch4.Toggled = UPB.LogInOnOffSwitch.Toggles.NotToggled
        Me.OnOffSwitch4.ToggledColour = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer))
        '
        'OnOffSwitch3
        '
        Me.OnOffSwitch3.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.OnOffSwitch3.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.OnOffSwitch3.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.OnOffSwitch3.Enabled = False
        Me.OnOffSwitch3.Location = New System.Drawing.Point(228, 59)
        Me.OnOffSwitch3.Name = "OnOffSwitch3"
        Me.OnOffSwitch3.NonToggledTextColourderColour = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.OnOffSwitch3.Size = New System.Drawing.Size(75, 24)
        Me.OnOffSwitch3.TabIndex = 4
        Me.OnOffSwitch3.Text = "LogInOnOffSwitch3"
        Me.OnOffSwitch3.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OnOffSwitch3.Toggled = UPB.LogInOnOffSwitch.Toggles.NotToggled
        Me.OnOffSwitch3.ToggledColour = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer))
        '
        'OnOffSwitch2
        '
        Me.OnOffSwitch2.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.OnOffSwitch2.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.OnOffSwitch2.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.OnOffSwitch2.Enabled = False
        Me.OnOffSwitch2.Location = New System.Drawing.Point(64, 89)
        Me.OnOffSwitch2.Name = "OnOffSwitch2"
        Me.OnOffSwitch2.NonToggledTextColourderColour = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.OnOffSwitch2.Size = New System.Drawing.Size(75, 23)
        Me.OnOffSwitch2.TabIndex = 2
        Me.OnOffSwitch2.Text = "OnOffSwitch2"
        Me.OnOffSwitch2.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OnOffSwitch2.Toggled = UPB.LogInOnOffSwitch.Toggles.NotToggled
        Me.OnOffSwitch2.ToggledColour = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer))
        '
        'OnOffSwitch1
        '
        Me.OnOffSwitch1.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.OnOffSwitch1.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.OnOffSwitch1.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.OnOffSwitch1.Enabled = False
        Me.OnOffSwitch1.Location = New System.Drawing.Point(64, 60)
        Me.OnOffSwitch1.Name = "OnOffSwitch1"
        Me.OnOffSwitch1.NonToggledTextColourderColour = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.OnOffSwitch1.Size = New System.Drawing.Size(75, 23)
        Me.OnOffSwitch1.TabIndex = 0
        Me.OnOffSwitch1.Text = "OnOffSwitch1"
        Me.OnOffSwitch1.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OnOffSwitch1.Toggled = UPB.LogInOnOffSwitch.Toggles.NotToggled
        Me.OnOffSwitch1.ToggledColour = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer))
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Controls.Add(Me.LogInGroupBox5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 36)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(587, 332)
        Me.TabPage3.TabIndex = 9
        Me.TabPage3.Text = "GPS"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.gps_sat
        Me.PictureBox1.Location = New System.Drawing.Point(483, 199)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'LogInGroupBox5
        '
        Me.LogInGroupBox5.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInGroupBox5.Controls.Add(Me.LogInLabel9)
        Me.LogInGroupBox5.Controls.Add(Me.GPSstatuslabel)
        Me.LogInGroupBox5.Controls.Add(Me.LogInLabel6)
        Me.LogInGroupBox5.Controls.Add(Me.GPSsat)
        Me.LogInGroupBox5.Controls.Add(Me.LogInLabel4)
        Me.LogInGroupBox5.Controls.Add(Me.GPSalt)
        Me.LogInGroupBox5.Controls.Add(Me.GPScords)
        Me.LogInGroupBox5.Controls.Add(Me.LogInLabel3)
        Me.LogInGroupBox5.Controls.Add(Me.GPSdatetime)
        Me.LogInGroupBox5.Controls.Add(Me.LogInLabel2)
        Me.LogInGroupBox5.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LogInGroupBox5.HeaderColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LogInGroupBox5.Location = New System.Drawing.Point(4, 6)
        Me.LogInGroupBox5.MainColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.LogInGroupBox5.Name = "LogInGroupBox5"
        Me.LogInGroupBox5.Size = New System.Drawing.Size(579, 166)
        Me.LogInGroupBox5.TabIndex = 2
        Me.LogInGroupBox5.Text = "Information"
        Me.LogInGroupBox5.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'LogInLabel9
        '
        Me.LogInLabel9.AutoSize = True
        Me.LogInLabel9.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel9.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel9.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel9.Location = New System.Drawing.Point(434, 104)
        Me.LogInLabel9.Name = "LogInLabel9"
        Me.LogInLabel9.Size = New System.Drawing.Size(42, 15)
        Me.LogInLabel9.TabIndex = 40
        Me.LogInLabel9.Text = "Status:"
        '
        'GPSstatuslabel
        '
        Me.GPSstatuslabel.BackColor = System.Drawing.Color.Transparent
        Me.GPSstatuslabel.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.GPSstatuslabel.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GPSstatuslabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GPSstatuslabel.Location = New System.Drawing.Point(486, 104)
        Me.GPSstatuslabel.MaxLength = 8
        Me.GPSstatuslabel.Multiline = False
        Me.GPSstatuslabel.Name = "GPSstatuslabel"
        Me.GPSstatuslabel.ReadOnly = True
        Me.GPSstatuslabel.Size = New System.Drawing.Size(72, 26)
        Me.GPSstatuslabel.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.GPSstatuslabel.TabIndex = 39
        Me.GPSstatuslabel.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.GPSstatuslabel.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GPSstatuslabel.UseSystemPasswordChar = False
        '
        'LogInLabel6
        '
        Me.LogInLabel6.AutoSize = True
        Me.LogInLabel6.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel6.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel6.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel6.Location = New System.Drawing.Point(420, 73)
        Me.LogInLabel6.Name = "LogInLabel6"
        Me.LogInLabel6.Size = New System.Drawing.Size(56, 15)
        Me.LogInLabel6.TabIndex = 38
        Me.LogInLabel6.Text = "Satellites:"
        '
        'GPSsat
        '
        Me.GPSsat.BackColor = System.Drawing.Color.Transparent
        Me.GPSsat.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.GPSsat.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GPSsat.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GPSsat.Location = New System.Drawing.Point(486, 72)
        Me.GPSsat.MaxLength = 8
        Me.GPSsat.Multiline = False
        Me.GPSsat.Name = "GPSsat"
        Me.GPSsat.ReadOnly = True
        Me.GPSsat.Size = New System.Drawing.Size(72, 26)
        Me.GPSsat.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.GPSsat.TabIndex = 37
        Me.GPSsat.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.GPSsat.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GPSsat.UseSystemPasswordChar = False
        '
        'LogInLabel4
        '
        Me.LogInLabel4.AutoSize = True
        Me.LogInLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel4.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel4.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel4.Location = New System.Drawing.Point(424, 45)
        Me.LogInLabel4.Name = "LogInLabel4"
        Me.LogInLabel4.Size = New System.Drawing.Size(52, 15)
        Me.LogInLabel4.TabIndex = 36
        Me.LogInLabel4.Text = "Altitude:"
        '
        'GPSalt
        '
        Me.GPSalt.BackColor = System.Drawing.Color.Transparent
        Me.GPSalt.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.GPSalt.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GPSalt.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GPSalt.Location = New System.Drawing.Point(486, 40)
        Me.GPSalt.MaxLength = 8
        Me.GPSalt.Multiline = False
        Me.GPSalt.Name = "GPSalt"
        Me.GPSalt.ReadOnly = True
        Me.GPSalt.Size = New System.Drawing.Size(72, 26)
        Me.GPSalt.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.GPSalt.TabIndex = 35
        Me.GPSalt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.GPSalt.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GPSalt.UseSystemPasswordChar = False
        '
        'GPScords
        '
        Me.GPScords.BackColor = System.Drawing.Color.Transparent
        Me.GPScords.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.GPScords.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GPScords.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GPScords.Location = New System.Drawing.Point(89, 72)
        Me.GPScords.MaxLength = 8
        Me.GPScords.Multiline = False
        Me.GPScords.Name = "GPScords"
        Me.GPScords.ReadOnly = True
        Me.GPScords.Size = New System.Drawing.Size(317, 26)
        Me.GPScords.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.GPScords.TabIndex = 34
        Me.GPScords.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.GPScords.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GPScords.UseSystemPasswordChar = False
        '
        'LogInLabel3
        '
        Me.LogInLabel3.AutoSize = True
        Me.LogInLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel3.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel3.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel3.Location = New System.Drawing.Point(12, 72)
        Me.LogInLabel3.Name = "LogInLabel3"
        Me.LogInLabel3.Size = New System.Drawing.Size(71, 15)
        Me.LogInLabel3.TabIndex = 33
        Me.LogInLabel3.Text = "Coordinates"
        '
        'GPSdatetime
        '
        Me.GPSdatetime.BackColor = System.Drawing.Color.Transparent
        Me.GPSdatetime.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.GPSdatetime.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GPSdatetime.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GPSdatetime.Location = New System.Drawing.Point(89, 40)
        Me.GPSdatetime.MaxLength = 8
        Me.GPSdatetime.Multiline = False
        Me.GPSdatetime.Name = "GPSdatetime"
        Me.GPSdatetime.ReadOnly = True
        Me.GPSdatetime.Size = New System.Drawing.Size(317, 26)
        Me.GPSdatetime.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.GPSdatetime.TabIndex = 32
        Me.GPSdatetime.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.GPSdatetime.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GPSdatetime.UseSystemPasswordChar = False
        '
        'LogInLabel2
        '
        Me.LogInLabel2.AutoSize = True
        Me.LogInLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel2.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel2.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel2.Location = New System.Drawing.Point(19, 45)
        Me.LogInLabel2.Name = "LogInLabel2"
        Me.LogInLabel2.Size = New System.Drawing.Size(64, 15)
        Me.LogInLabel2.TabIndex = 31
        Me.LogInLabel2.Text = "Date Time:"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.ChartCurr)
        Me.TabPage4.Controls.Add(Me.ChartVolt)
        Me.TabPage4.Location = New System.Drawing.Point(4, 36)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(587, 332)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Power Graphs"
        '
        'ChartCurr
        '
        Me.ChartCurr.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.ChartCurr.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.BottomLeft
        Me.ChartCurr.BackSecondaryColor = System.Drawing.Color.DarkGray
        Me.ChartCurr.BorderlineColor = System.Drawing.Color.Maroon
        ChartArea3.AxisX.IsLabelAutoFit = False
        ChartArea3.AxisX.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea3.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea3.AxisX.LabelStyle.ForeColor = System.Drawing.Color.Gray
        ChartArea3.AxisX.LabelStyle.IsEndLabelVisible = False
        ChartArea3.AxisX.LineColor = System.Drawing.Color.DarkGray
        ChartArea3.AxisX.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea3.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea3.AxisX.MajorTickMark.Enabled = False
        ChartArea3.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea3.AxisY.IsLabelAutoFit = False
        ChartArea3.AxisY.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea3.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea3.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Gray
        ChartArea3.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea3.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea3.AxisY.MajorTickMark.Enabled = False
        ChartArea3.AxisY.Minimum = 0.0R
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea3.BackColor = System.Drawing.Color.Black
        ChartArea3.BackImageTransparentColor = System.Drawing.Color.Black
        ChartArea3.BorderColor = System.Drawing.Color.Bisque
        ChartArea3.Name = "ChartArea1"
        ChartArea3.ShadowColor = System.Drawing.Color.White
        Me.ChartCurr.ChartAreas.Add(ChartArea3)
        Legend3.Alignment = System.Drawing.StringAlignment.Far
        Legend3.BackColor = System.Drawing.Color.Black
        Legend3.DockedToChartArea = "ChartArea1"
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Legend3.ForeColor = System.Drawing.Color.Gray
        Legend3.IsTextAutoFit = False
        Legend3.Name = "Legend1"
        Legend3.TitleBackColor = System.Drawing.Color.Black
        Legend3.TitleForeColor = System.Drawing.Color.Transparent
        Me.ChartCurr.Legends.Add(Legend3)
        Me.ChartCurr.Location = New System.Drawing.Point(4, 175)
        Me.ChartCurr.Name = "ChartCurr"
        Me.ChartCurr.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series3.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Series3.BorderColor = System.Drawing.Color.Yellow
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Series3.LabelBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Series3.LabelBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Series3.LabelForeColor = System.Drawing.Color.DarkRed
        Series3.Legend = "Legend1"
        Series3.LegendText = "Current (A)"
        Series3.MarkerBorderColor = System.Drawing.Color.Gray
        Series3.MarkerColor = System.Drawing.Color.Yellow
        Series3.MarkerImageTransparentColor = System.Drawing.Color.Blue
        Series3.Name = "Series1"
        Series3.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series3.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[String]
        Me.ChartCurr.Series.Add(Series3)
        Me.ChartCurr.Size = New System.Drawing.Size(577, 152)
        Me.ChartCurr.TabIndex = 49
        Me.ChartCurr.Text = "Chart2"
        '
        'ChartVolt
        '
        Me.ChartVolt.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.ChartVolt.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.BottomLeft
        Me.ChartVolt.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.ChartVolt.BorderlineColor = System.Drawing.Color.Maroon
        ChartArea4.AxisX.IsLabelAutoFit = False
        ChartArea4.AxisX.IsStartedFromZero = False
        ChartArea4.AxisX.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea4.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea4.AxisX.LabelStyle.ForeColor = System.Drawing.Color.Gray
        ChartArea4.AxisX.LabelStyle.IsEndLabelVisible = False
        ChartArea4.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea4.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea4.AxisX.MajorTickMark.Enabled = False
        ChartArea4.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea4.AxisY.IsLabelAutoFit = False
        ChartArea4.AxisY.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea4.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea4.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Gray
        ChartArea4.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea4.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea4.AxisY.MajorTickMark.Enabled = False
        ChartArea4.AxisY.Maximum = 20.0R
        ChartArea4.AxisY.Minimum = 0.0R
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea4.BackColor = System.Drawing.Color.Black
        ChartArea4.BackImageTransparentColor = System.Drawing.Color.Black
        ChartArea4.BorderColor = System.Drawing.Color.Bisque
        ChartArea4.Name = "ChartArea1"
        ChartArea4.ShadowColor = System.Drawing.Color.White
        Me.ChartVolt.ChartAreas.Add(ChartArea4)
        Legend4.Alignment = System.Drawing.StringAlignment.Far
        Legend4.BackColor = System.Drawing.Color.Black
        Legend4.DockedToChartArea = "ChartArea1"
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Legend4.ForeColor = System.Drawing.Color.Gray
        Legend4.IsTextAutoFit = False
        Legend4.Name = "Legend1"
        Legend4.TitleBackColor = System.Drawing.Color.Black
        Legend4.TitleForeColor = System.Drawing.Color.Transparent
        Me.ChartVolt.Legends.Add(Legend4)
        Me.ChartVolt.Location = New System.Drawing.Point(4, -1)
        Me.ChartVolt.Name = "ChartVolt"
        Me.ChartVolt.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series4.BorderColor = System.Drawing.Color.Black
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Series4.LabelBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Series4.LabelBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Series4.LabelForeColor = System.Drawing.Color.DarkRed
        Series4.Legend = "Legend1"
        Series4.LegendText = "Voltage (V)"
        Series4.MarkerBorderColor = System.Drawing.Color.Gray
        Series4.MarkerColor = System.Drawing.Color.Yellow
        Series4.MarkerImageTransparentColor = System.Drawing.Color.Blue
        Series4.Name = "Series1"
        Series4.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series4.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[String]
        Me.ChartVolt.Series.Add(Series4)
        Me.ChartVolt.Size = New System.Drawing.Size(577, 155)
        Me.ChartVolt.TabIndex = 48
        Me.ChartVolt.Text = "Chart2"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.ChartRH)
        Me.TabPage5.Controls.Add(Me.ChartTemp)
        Me.TabPage5.Location = New System.Drawing.Point(4, 36)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(587, 332)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Env Graphs"
        '
        'ChartRH
        '
        Me.ChartRH.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.ChartRH.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.BottomLeft
        Me.ChartRH.BackSecondaryColor = System.Drawing.Color.DarkGray
        Me.ChartRH.BorderlineColor = System.Drawing.Color.Maroon
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea1.AxisX.LabelStyle.ForeColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.LabelStyle.IsEndLabelVisible = False
        ChartArea1.AxisX.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisX.MajorTickMark.Enabled = False
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea1.AxisY.IsLabelAutoFit = False
        ChartArea1.AxisY.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisY.MajorTickMark.Enabled = False
        ChartArea1.AxisY.Maximum = 100.0R
        ChartArea1.AxisY.Minimum = 0.0R
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea1.BackColor = System.Drawing.Color.Black
        ChartArea1.BackImageTransparentColor = System.Drawing.Color.Black
        ChartArea1.BorderColor = System.Drawing.Color.Bisque
        ChartArea1.Name = "ChartArea1"
        ChartArea1.ShadowColor = System.Drawing.Color.White
        Me.ChartRH.ChartAreas.Add(ChartArea1)
        Legend1.Alignment = System.Drawing.StringAlignment.Far
        Legend1.BackColor = System.Drawing.Color.Black
        Legend1.DockedToChartArea = "ChartArea1"
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Legend1.ForeColor = System.Drawing.Color.Gray
        Legend1.IsTextAutoFit = False
        Legend1.Name = "Legend1"
        Legend1.TitleBackColor = System.Drawing.Color.Black
        Legend1.TitleForeColor = System.Drawing.Color.Transparent
        Me.ChartRH.Legends.Add(Legend1)
        Me.ChartRH.Location = New System.Drawing.Point(5, 175)
        Me.ChartRH.Name = "ChartRH"
        Me.ChartRH.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series1.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Series1.BorderColor = System.Drawing.Color.Yellow
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Series1.LabelBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Series1.LabelBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Series1.LabelForeColor = System.Drawing.Color.DarkRed
        Series1.Legend = "Legend1"
        Series1.LegendText = "Relative Humidity %"
        Series1.MarkerBorderColor = System.Drawing.Color.Gray
        Series1.MarkerColor = System.Drawing.Color.Yellow
        Series1.MarkerImageTransparentColor = System.Drawing.Color.Blue
        Series1.Name = "Series1"
        Series1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series1.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[String]
        Me.ChartRH.Series.Add(Series1)
        Me.ChartRH.Size = New System.Drawing.Size(577, 152)
        Me.ChartRH.TabIndex = 53
        Me.ChartRH.Text = "Chart2"
        '
        'ChartTemp
        '
        Me.ChartTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.ChartTemp.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.BottomLeft
        Me.ChartTemp.BackSecondaryColor = System.Drawing.Color.DarkGray
        Me.ChartTemp.BorderlineColor = System.Drawing.Color.Maroon
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea2.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea2.AxisX.LabelStyle.ForeColor = System.Drawing.Color.Gray
        ChartArea2.AxisX.LabelStyle.IsEndLabelVisible = False
        ChartArea2.AxisX.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisX.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea2.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea2.AxisX.MajorTickMark.Enabled = False
        ChartArea2.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea2.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea2.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea2.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea2.AxisY.IsLabelAutoFit = False
        ChartArea2.AxisY.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea2.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea2.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Gray
        ChartArea2.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea2.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea2.AxisY.MajorTickMark.Enabled = False
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea2.BackColor = System.Drawing.Color.Black
        ChartArea2.BackImageTransparentColor = System.Drawing.Color.Black
        ChartArea2.BorderColor = System.Drawing.Color.Bisque
        ChartArea2.Name = "ChartArea1"
        ChartArea2.ShadowColor = System.Drawing.Color.White
        Me.ChartTemp.ChartAreas.Add(ChartArea2)
        Legend2.Alignment = System.Drawing.StringAlignment.Far
        Legend2.BackColor = System.Drawing.Color.Black
        Legend2.DockedToChartArea = "ChartArea1"
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Legend2.ForeColor = System.Drawing.Color.Gray
        Legend2.IsTextAutoFit = False
        Legend2.Name = "Legend1"
        Legend2.TitleBackColor = System.Drawing.Color.Black
        Legend2.TitleForeColor = System.Drawing.Color.Transparent
        Me.ChartTemp.Legends.Add(Legend2)
        Me.ChartTemp.Location = New System.Drawing.Point(2, 2)
        Me.ChartTemp.Name = "ChartTemp"
        Me.ChartTemp.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series2.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Series2.BorderColor = System.Drawing.Color.Yellow
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Series2.LabelBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Series2.LabelBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Series2.LabelForeColor = System.Drawing.Color.DarkRed
        Series2.Legend = "Legend1"
        Series2.LegendText = "Temperature (°C)"
        Series2.MarkerBorderColor = System.Drawing.Color.Gray
        Series2.MarkerColor = System.Drawing.Color.Yellow
        Series2.MarkerImageTransparentColor = System.Drawing.Color.Blue
        Series2.Name = "Series1"
        Series2.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series2.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[String]
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series5.Color = System.Drawing.Color.SteelBlue
        Series5.Legend = "Legend1"
        Series5.LegendText = "Dew Point (°C)"
        Series5.Name = "Series2"
        Me.ChartTemp.Series.Add(Series2)
        Me.ChartTemp.Series.Add(Series5)
        Me.ChartTemp.Size = New System.Drawing.Size(577, 152)
        Me.ChartTemp.TabIndex = 52
        Me.ChartTemp.Text = "Chart2"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.LogInGroupBox3)
        Me.TabPage6.Controls.Add(Me.LogInGroupBox2)
        Me.TabPage6.Controls.Add(Me.LogInGroupBox1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 36)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(587, 332)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Settings"
        '
        'LogInGroupBox3
        '
        Me.LogInGroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInGroupBox3.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInGroupBox3.Controls.Add(Me.LogInButton4)
        Me.LogInGroupBox3.Controls.Add(Me.LogInLabel25)
        Me.LogInGroupBox3.Controls.Add(Me.LogInLabel15)
        Me.LogInGroupBox3.Controls.Add(Me.LogInLabel14)
        Me.LogInGroupBox3.Controls.Add(Me.LogInLabel13)
        Me.LogInGroupBox3.Controls.Add(Me.LogInLabel11)
        Me.LogInGroupBox3.Controls.Add(Me.dewB_level3)
        Me.LogInGroupBox3.Controls.Add(Me.dewB_level2)
        Me.LogInGroupBox3.Controls.Add(Me.dewA_level2)
        Me.LogInGroupBox3.Controls.Add(Me.dewB_level1)
        Me.LogInGroupBox3.Controls.Add(Me.dewA_level1)
        Me.LogInGroupBox3.Controls.Add(Me.dewA_level3)
        Me.LogInGroupBox3.Controls.Add(Me.LogInLabel7)
        Me.LogInGroupBox3.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LogInGroupBox3.HeaderColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LogInGroupBox3.Location = New System.Drawing.Point(2, 199)
        Me.LogInGroupBox3.MainColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.LogInGroupBox3.Name = "LogInGroupBox3"
        Me.LogInGroupBox3.Size = New System.Drawing.Size(579, 128)
        Me.LogInGroupBox3.TabIndex = 2
        Me.LogInGroupBox3.Text = "Auto Dew"
        Me.LogInGroupBox3.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'LogInButton4
        '
        Me.LogInButton4.BackColor = System.Drawing.Color.Transparent
        Me.LogInButton4.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LogInButton4.BorderColour = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.LogInButton4.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInButton4.HoverColour = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.LogInButton4.Location = New System.Drawing.Point(496, 88)
        Me.LogInButton4.Name = "LogInButton4"
        Me.LogInButton4.PressedColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.LogInButton4.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInButton4.Size = New System.Drawing.Size(64, 30)
        Me.LogInButton4.TabIndex = 7
        Me.LogInButton4.Text = "Save"
        '
        'LogInLabel25
        '
        Me.LogInLabel25.AutoSize = True
        Me.LogInLabel25.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel25.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel25.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel25.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel25.Location = New System.Drawing.Point(99, 37)
        Me.LogInLabel25.Name = "LogInLabel25"
        Me.LogInLabel25.Size = New System.Drawing.Size(29, 15)
        Me.LogInLabel25.TabIndex = 51
        Me.LogInLabel25.Text = "50%"
        '
        'LogInLabel15
        '
        Me.LogInLabel15.AutoSize = True
        Me.LogInLabel15.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel15.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel15.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel15.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel15.Location = New System.Drawing.Point(421, 37)
        Me.LogInLabel15.Name = "LogInLabel15"
        Me.LogInLabel15.Size = New System.Drawing.Size(35, 15)
        Me.LogInLabel15.TabIndex = 50
        Me.LogInLabel15.Text = "100%"
        '
        'LogInLabel14
        '
        Me.LogInLabel14.AutoSize = True
        Me.LogInLabel14.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel14.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel14.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel14.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel14.Location = New System.Drawing.Point(259, 37)
        Me.LogInLabel14.Name = "LogInLabel14"
        Me.LogInLabel14.Size = New System.Drawing.Size(29, 15)
        Me.LogInLabel14.TabIndex = 49
        Me.LogInLabel14.Text = "75%"
        '
        'dewB_level3
        '
        Me.dewB_level3.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.dewB_level3.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.dewB_level3.ButtonColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.dewB_level3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dewB_level3.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dewB_level3.Location = New System.Drawing.Point(404, 94)
        Me.dewB_level3.Maximum = CType(100, Long)
        Me.dewB_level3.Minimum = CType(0, Long)
        Me.dewB_level3.Name = "dewB_level3"
        Me.dewB_level3.SecondBorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dewB_level3.Size = New System.Drawing.Size(75, 24)
        Me.dewB_level3.TabIndex = 46
        Me.dewB_level3.Text = "LogInNumeric6"
        Me.dewB_level3.Value = CType(90, Long)
        '
        'dewB_level2
        '
        Me.dewB_level2.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.dewB_level2.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.dewB_level2.ButtonColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.dewB_level2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dewB_level2.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dewB_level2.Location = New System.Drawing.Point(239, 94)
        Me.dewB_level2.Maximum = CType(100, Long)
        Me.dewB_level2.Minimum = CType(0, Long)
        Me.dewB_level2.Name = "dewB_level2"
        Me.dewB_level2.SecondBorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dewB_level2.Size = New System.Drawing.Size(75, 24)
        Me.dewB_level2.TabIndex = 45
        Me.dewB_level2.Text = "LogInNumeric4"
        Me.dewB_level2.Value = CType(75, Long)
        '
        'dewA_level2
        '
        Me.dewA_level2.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.dewA_level2.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.dewA_level2.ButtonColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.dewA_level2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dewA_level2.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dewA_level2.Location = New System.Drawing.Point(239, 64)
        Me.dewA_level2.Maximum = CType(100, Long)
        Me.dewA_level2.Minimum = CType(0, Long)
        Me.dewA_level2.Name = "dewA_level2"
        Me.dewA_level2.SecondBorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dewA_level2.Size = New System.Drawing.Size(75, 24)
        Me.dewA_level2.TabIndex = 44
        Me.dewA_level2.Text = "LogInNumeric3"
        Me.dewA_level2.Value = CType(75, Long)
        '
        'dewB_level1
        '
        Me.dewB_level1.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.dewB_level1.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.dewB_level1.ButtonColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.dewB_level1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dewB_level1.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dewB_level1.Location = New System.Drawing.Point(80, 94)
        Me.dewB_level1.Maximum = CType(100, Long)
        Me.dewB_level1.Minimum = CType(0, Long)
        Me.dewB_level1.Name = "dewB_level1"
        Me.dewB_level1.SecondBorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dewB_level1.Size = New System.Drawing.Size(75, 24)
        Me.dewB_level1.TabIndex = 43
        Me.dewB_level1.Text = "LogInNumeric2"
        Me.dewB_level1.Value = CType(60, Long)
        '
        'dewA_level1
        '
        Me.dewA_level1.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.dewA_level1.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.dewA_level1.ButtonColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.dewA_level1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dewA_level1.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dewA_level1.Location = New System.Drawing.Point(80, 64)
        Me.dewA_level1.Maximum = CType(100, Long)
        Me.dewA_level1.Minimum = CType(0, Long)
        Me.dewA_level1.Name = "dewA_level1"
        Me.dewA_level1.SecondBorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dewA_level1.Size = New System.Drawing.Size(75, 24)
        Me.dewA_level1.TabIndex = 42
        Me.dewA_level1.Text = "LogInNumeric1"
        Me.dewA_level1.Value = CType(60, Long)
        '
        'dewA_level3
        '
        Me.dewA_level3.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.dewA_level3.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.dewA_level3.ButtonColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.dewA_level3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dewA_level3.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dewA_level3.Location = New System.Drawing.Point(404, 64)
        Me.dewA_level3.Maximum = CType(100, Long)
        Me.dewA_level3.Minimum = CType(0, Long)
        Me.dewA_level3.Name = "dewA_level3"
        Me.dewA_level3.SecondBorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dewA_level3.Size = New System.Drawing.Size(75, 24)
        Me.dewA_level3.TabIndex = 41
        Me.dewA_level3.Text = "LogInNumeric5"
        Me.dewA_level3.Value = CType(90, Long)
        '
        'LogInLabel7
        '
        Me.LogInLabel7.AutoSize = True
        Me.LogInLabel7.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel7.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel7.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel7.Location = New System.Drawing.Point(10, 37)
        Me.LogInLabel7.Name = "LogInLabel7"
        Me.LogInLabel7.Size = New System.Drawing.Size(43, 15)
        Me.LogInLabel7.TabIndex = 36
        Me.LogInLabel7.Text = "Power:"
        '
        'LogInGroupBox2
        '
        Me.LogInGroupBox2.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInGroupBox2.Controls.Add(Me.SaveNamesBtn)
        Me.LogInGroupBox2.Controls.Add(Me.LogInLabel23)
        Me.LogInGroupBox2.Controls.Add(Me.LogInLabel12)
        Me.LogInGroupBox2.Controls.Add(Me.LogInLabel24)
        Me.LogInGroupBox2.Controls.Add(Me.LogInLabel10)
        Me.LogInGroupBox2.Controls.Add(Me.DewBName)
        Me.LogInGroupBox2.Controls.Add(Me.Out4Name)
        Me.LogInGroupBox2.Controls.Add(Me.DewAName)
        Me.LogInGroupBox2.Controls.Add(Me.Out1Name)
        Me.LogInGroupBox2.Controls.Add(Me.LogInLabel8)
        Me.LogInGroupBox2.Controls.Add(Me.LogInLabel5)
        Me.LogInGroupBox2.Controls.Add(Me.Out3Name)
        Me.LogInGroupBox2.Controls.Add(Me.Out2Name)
        Me.LogInGroupBox2.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LogInGroupBox2.HeaderColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LogInGroupBox2.Location = New System.Drawing.Point(2, 90)
        Me.LogInGroupBox2.MainColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.LogInGroupBox2.Name = "LogInGroupBox2"
        Me.LogInGroupBox2.Size = New System.Drawing.Size(579, 103)
        Me.LogInGroupBox2.TabIndex = 1
        Me.LogInGroupBox2.Text = "Friendly Name"
        Me.LogInGroupBox2.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'SaveNamesBtn
        '
        Me.SaveNamesBtn.BackColor = System.Drawing.Color.Transparent
        Me.SaveNamesBtn.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.SaveNamesBtn.BorderColour = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SaveNamesBtn.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SaveNamesBtn.HoverColour = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.SaveNamesBtn.Location = New System.Drawing.Point(496, 65)
        Me.SaveNamesBtn.Name = "SaveNamesBtn"
        Me.SaveNamesBtn.PressedColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.SaveNamesBtn.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SaveNamesBtn.Size = New System.Drawing.Size(64, 30)
        Me.SaveNamesBtn.TabIndex = 6
        Me.SaveNamesBtn.Text = "Save"
        '
        'LogInLabel23
        '
        Me.LogInLabel23.AutoSize = True
        Me.LogInLabel23.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel23.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel23.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel23.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel23.Location = New System.Drawing.Point(347, 73)
        Me.LogInLabel23.Name = "LogInLabel23"
        Me.LogInLabel23.Size = New System.Drawing.Size(40, 15)
        Me.LogInLabel23.TabIndex = 34
        Me.LogInLabel23.Text = "DewB:"
        '
        'LogInLabel12
        '
        Me.LogInLabel12.AutoSize = True
        Me.LogInLabel12.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel12.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel12.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel12.Location = New System.Drawing.Point(175, 73)
        Me.LogInLabel12.Name = "LogInLabel12"
        Me.LogInLabel12.Size = New System.Drawing.Size(54, 15)
        Me.LogInLabel12.TabIndex = 31
        Me.LogInLabel12.Text = "Output4:"
        '
        'LogInLabel24
        '
        Me.LogInLabel24.AutoSize = True
        Me.LogInLabel24.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel24.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel24.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel24.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel24.Location = New System.Drawing.Point(347, 41)
        Me.LogInLabel24.Name = "LogInLabel24"
        Me.LogInLabel24.Size = New System.Drawing.Size(41, 15)
        Me.LogInLabel24.TabIndex = 35
        Me.LogInLabel24.Text = "DewA:"
        '
        'LogInLabel10
        '
        Me.LogInLabel10.AutoSize = True
        Me.LogInLabel10.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel10.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel10.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel10.Location = New System.Drawing.Point(175, 41)
        Me.LogInLabel10.Name = "LogInLabel10"
        Me.LogInLabel10.Size = New System.Drawing.Size(54, 15)
        Me.LogInLabel10.TabIndex = 31
        Me.LogInLabel10.Text = "Output3:"
        '
        'DewBName
        '
        Me.DewBName.BackColor = System.Drawing.Color.Transparent
        Me.DewBName.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.DewBName.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.DewBName.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.DewBName.Location = New System.Drawing.Point(404, 69)
        Me.DewBName.MaxLength = 8
        Me.DewBName.Multiline = False
        Me.DewBName.Name = "DewBName"
        Me.DewBName.ReadOnly = False
        Me.DewBName.Size = New System.Drawing.Size(75, 26)
        Me.DewBName.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.DewBName.TabIndex = 5
        Me.DewBName.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DewBName.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewBName.UseSystemPasswordChar = False
        '
        'Out4Name
        '
        Me.Out4Name.BackColor = System.Drawing.Color.Transparent
        Me.Out4Name.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.Out4Name.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Out4Name.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Out4Name.Location = New System.Drawing.Point(239, 69)
        Me.Out4Name.MaxLength = 8
        Me.Out4Name.Multiline = False
        Me.Out4Name.Name = "Out4Name"
        Me.Out4Name.ReadOnly = False
        Me.Out4Name.Size = New System.Drawing.Size(75, 26)
        Me.Out4Name.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.Out4Name.TabIndex = 3
        Me.Out4Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Out4Name.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Out4Name.UseSystemPasswordChar = False
        '
        'DewAName
        '
        Me.DewAName.BackColor = System.Drawing.Color.Transparent
        Me.DewAName.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.DewAName.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.DewAName.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.DewAName.Location = New System.Drawing.Point(404, 36)
        Me.DewAName.MaxLength = 8
        Me.DewAName.Multiline = False
        Me.DewAName.Name = "DewAName"
        Me.DewAName.ReadOnly = False
        Me.DewAName.Size = New System.Drawing.Size(75, 26)
        Me.DewAName.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.DewAName.TabIndex = 4
        Me.DewAName.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DewAName.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DewAName.UseSystemPasswordChar = False
        '
        'Out1Name
        '
        Me.Out1Name.BackColor = System.Drawing.Color.Transparent
        Me.Out1Name.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.Out1Name.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Out1Name.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Out1Name.Location = New System.Drawing.Point(80, 36)
        Me.Out1Name.MaxLength = 8
        Me.Out1Name.Multiline = False
        Me.Out1Name.Name = "Out1Name"
        Me.Out1Name.ReadOnly = False
        Me.Out1Name.Size = New System.Drawing.Size(75, 26)
        Me.Out1Name.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.Out1Name.TabIndex = 0
        Me.Out1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Out1Name.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Out1Name.UseSystemPasswordChar = False
        '
        'LogInLabel8
        '
        Me.LogInLabel8.AutoSize = True
        Me.LogInLabel8.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel8.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel8.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel8.Location = New System.Drawing.Point(24, 73)
        Me.LogInLabel8.Name = "LogInLabel8"
        Me.LogInLabel8.Size = New System.Drawing.Size(54, 15)
        Me.LogInLabel8.TabIndex = 31
        Me.LogInLabel8.Text = "Output2:"
        '
        'LogInLabel5
        '
        Me.LogInLabel5.AutoSize = True
        Me.LogInLabel5.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel5.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel5.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel5.Location = New System.Drawing.Point(24, 41)
        Me.LogInLabel5.Name = "LogInLabel5"
        Me.LogInLabel5.Size = New System.Drawing.Size(54, 15)
        Me.LogInLabel5.TabIndex = 30
        Me.LogInLabel5.Text = "Output1:"
        '
        'Out3Name
        '
        Me.Out3Name.BackColor = System.Drawing.Color.Transparent
        Me.Out3Name.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.Out3Name.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Out3Name.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Out3Name.Location = New System.Drawing.Point(239, 36)
        Me.Out3Name.MaxLength = 8
        Me.Out3Name.Multiline = False
        Me.Out3Name.Name = "Out3Name"
        Me.Out3Name.ReadOnly = False
        Me.Out3Name.Size = New System.Drawing.Size(75, 26)
        Me.Out3Name.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.Out3Name.TabIndex = 2
        Me.Out3Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Out3Name.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Out3Name.UseSystemPasswordChar = False
        '
        'Out2Name
        '
        Me.Out2Name.BackColor = System.Drawing.Color.Transparent
        Me.Out2Name.BackgroundColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.Out2Name.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Out2Name.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Out2Name.Location = New System.Drawing.Point(80, 69)
        Me.Out2Name.MaxLength = 8
        Me.Out2Name.Multiline = False
        Me.Out2Name.Name = "Out2Name"
        Me.Out2Name.ReadOnly = False
        Me.Out2Name.Size = New System.Drawing.Size(75, 26)
        Me.Out2Name.Style = UPB.LogInNormalTextBox.Styles.NotRounded
        Me.Out2Name.TabIndex = 1
        Me.Out2Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Out2Name.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Out2Name.UseSystemPasswordChar = False
        '
        'LogInGroupBox1
        '
        Me.LogInGroupBox1.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInGroupBox1.Controls.Add(Me.ConnectButton)
        Me.LogInGroupBox1.Controls.Add(Me.LogInLabel29)
        Me.LogInGroupBox1.Controls.Add(Me.BTComboBox)
        Me.LogInGroupBox1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LogInGroupBox1.HeaderColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LogInGroupBox1.Location = New System.Drawing.Point(2, 3)
        Me.LogInGroupBox1.MainColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.LogInGroupBox1.Name = "LogInGroupBox1"
        Me.LogInGroupBox1.Size = New System.Drawing.Size(579, 81)
        Me.LogInGroupBox1.TabIndex = 0
        Me.LogInGroupBox1.Text = "Communication"
        Me.LogInGroupBox1.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'ConnectButton
        '
        Me.ConnectButton.BackColor = System.Drawing.Color.Transparent
        Me.ConnectButton.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.ConnectButton.BorderColour = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ConnectButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectButton.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ConnectButton.HoverColour = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.ConnectButton.Location = New System.Drawing.Point(496, 40)
        Me.ConnectButton.Name = "ConnectButton"
        Me.ConnectButton.PressedColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.ConnectButton.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ConnectButton.Size = New System.Drawing.Size(69, 26)
        Me.ConnectButton.TabIndex = 12
        Me.ConnectButton.Text = "Connect"
        '
        'LogInLabel29
        '
        Me.LogInLabel29.AutoSize = True
        Me.LogInLabel29.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel29.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel29.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel29.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel29.Location = New System.Drawing.Point(12, 45)
        Me.LogInLabel29.Name = "LogInLabel29"
        Me.LogInLabel29.Size = New System.Drawing.Size(87, 15)
        Me.LogInLabel29.TabIndex = 29
        Me.LogInLabel29.Text = "Bluetooth Port:"
        '
        'BTComboBox
        '
        Me.BTComboBox.ArrowColour = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BTComboBox.BackColor = System.Drawing.Color.Transparent
        Me.BTComboBox.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.BTComboBox.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BTComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BTComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BTComboBox.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BTComboBox.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTComboBox.FormattingEnabled = True
        Me.BTComboBox.LineColour = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.BTComboBox.Location = New System.Drawing.Point(111, 40)
        Me.BTComboBox.Name = "BTComboBox"
        Me.BTComboBox.Size = New System.Drawing.Size(379, 26)
        Me.BTComboBox.SqaureColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.BTComboBox.SqaureHoverColour = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.BTComboBox.StartIndex = 0
        Me.BTComboBox.TabIndex = 10
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7.Controls.Add(Me.LogInGroupBox7)
        Me.TabPage7.Controls.Add(Me.LogInGroupBox6)
        Me.TabPage7.Controls.Add(Me.LogInGroupBox4)
        Me.TabPage7.Location = New System.Drawing.Point(4, 36)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(587, 332)
        Me.TabPage7.TabIndex = 8
        Me.TabPage7.Text = "More"
        '
        'LogInGroupBox7
        '
        Me.LogInGroupBox7.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInGroupBox7.Controls.Add(Me.txfail_label)
        Me.LogInGroupBox7.Controls.Add(Me.LogInLabel31)
        Me.LogInGroupBox7.Controls.Add(Me.rx_label)
        Me.LogInGroupBox7.Controls.Add(Me.tx_label)
        Me.LogInGroupBox7.Controls.Add(Me.LogInLabel30)
        Me.LogInGroupBox7.Controls.Add(Me.LogInLabel27)
        Me.LogInGroupBox7.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LogInGroupBox7.HeaderColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LogInGroupBox7.Location = New System.Drawing.Point(2, 176)
        Me.LogInGroupBox7.MainColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.LogInGroupBox7.Name = "LogInGroupBox7"
        Me.LogInGroupBox7.Size = New System.Drawing.Size(579, 81)
        Me.LogInGroupBox7.TabIndex = 53
        Me.LogInGroupBox7.Text = "Commands Exchanged"
        Me.LogInGroupBox7.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'txfail_label
        '
        Me.txfail_label.AutoSize = True
        Me.txfail_label.BackColor = System.Drawing.Color.Transparent
        Me.txfail_label.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txfail_label.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txfail_label.ForeColor = System.Drawing.Color.DarkGray
        Me.txfail_label.Location = New System.Drawing.Point(346, 46)
        Me.txfail_label.Name = "txfail_label"
        Me.txfail_label.Size = New System.Drawing.Size(13, 15)
        Me.txfail_label.TabIndex = 35
        Me.txfail_label.Text = "0"
        '
        'LogInLabel31
        '
        Me.LogInLabel31.AutoSize = True
        Me.LogInLabel31.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel31.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel31.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel31.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel31.Location = New System.Drawing.Point(299, 46)
        Me.LogInLabel31.Name = "LogInLabel31"
        Me.LogInLabel31.Size = New System.Drawing.Size(41, 15)
        Me.LogInLabel31.TabIndex = 34
        Me.LogInLabel31.Text = "Failed:"
        '
        'rx_label
        '
        Me.rx_label.AutoSize = True
        Me.rx_label.BackColor = System.Drawing.Color.Transparent
        Me.rx_label.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.rx_label.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rx_label.ForeColor = System.Drawing.Color.DarkGray
        Me.rx_label.Location = New System.Drawing.Point(208, 46)
        Me.rx_label.Name = "rx_label"
        Me.rx_label.Size = New System.Drawing.Size(13, 15)
        Me.rx_label.TabIndex = 33
        Me.rx_label.Text = "0"
        '
        'tx_label
        '
        Me.tx_label.AutoSize = True
        Me.tx_label.BackColor = System.Drawing.Color.Transparent
        Me.tx_label.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tx_label.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tx_label.ForeColor = System.Drawing.Color.DarkGray
        Me.tx_label.Location = New System.Drawing.Point(64, 46)
        Me.tx_label.Name = "tx_label"
        Me.tx_label.Size = New System.Drawing.Size(13, 15)
        Me.tx_label.TabIndex = 32
        Me.tx_label.Text = "0"
        '
        'LogInLabel30
        '
        Me.LogInLabel30.AutoSize = True
        Me.LogInLabel30.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel30.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel30.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel30.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel30.Location = New System.Drawing.Point(145, 46)
        Me.LogInLabel30.Name = "LogInLabel30"
        Me.LogInLabel30.Size = New System.Drawing.Size(57, 15)
        Me.LogInLabel30.TabIndex = 31
        Me.LogInLabel30.Text = "Received:"
        '
        'LogInLabel27
        '
        Me.LogInLabel27.AutoSize = True
        Me.LogInLabel27.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel27.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel27.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel27.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel27.Location = New System.Drawing.Point(25, 46)
        Me.LogInLabel27.Name = "LogInLabel27"
        Me.LogInLabel27.Size = New System.Drawing.Size(33, 15)
        Me.LogInLabel27.TabIndex = 30
        Me.LogInLabel27.Text = "Sent:"
        '
        'LogInGroupBox6
        '
        Me.LogInGroupBox6.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInGroupBox6.Controls.Add(Me.LogInLabel28)
        Me.LogInGroupBox6.Controls.Add(Me.LogInButton3)
        Me.LogInGroupBox6.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LogInGroupBox6.HeaderColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LogInGroupBox6.Location = New System.Drawing.Point(2, 89)
        Me.LogInGroupBox6.MainColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.LogInGroupBox6.Name = "LogInGroupBox6"
        Me.LogInGroupBox6.Size = New System.Drawing.Size(579, 81)
        Me.LogInGroupBox6.TabIndex = 52
        Me.LogInGroupBox6.Text = "Export Charts"
        Me.LogInGroupBox6.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'LogInLabel28
        '
        Me.LogInLabel28.AutoSize = True
        Me.LogInLabel28.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel28.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel28.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel28.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel28.Location = New System.Drawing.Point(6, 46)
        Me.LogInLabel28.Name = "LogInLabel28"
        Me.LogInLabel28.Size = New System.Drawing.Size(98, 15)
        Me.LogInLabel28.TabIndex = 30
        Me.LogInLabel28.Text = "To CSV and PNG:"
        '
        'LogInButton3
        '
        Me.LogInButton3.BackColor = System.Drawing.Color.Transparent
        Me.LogInButton3.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LogInButton3.BorderColour = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.LogInButton3.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInButton3.HoverColour = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.LogInButton3.Location = New System.Drawing.Point(110, 41)
        Me.LogInButton3.Name = "LogInButton3"
        Me.LogInButton3.PressedColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.LogInButton3.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInButton3.Size = New System.Drawing.Size(69, 26)
        Me.LogInButton3.TabIndex = 51
        Me.LogInButton3.Text = "Export"
        '
        'LogInGroupBox4
        '
        Me.LogInGroupBox4.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInGroupBox4.Controls.Add(Me.LogInLabel26)
        Me.LogInGroupBox4.Controls.Add(Me.OutputStartupCombo)
        Me.LogInGroupBox4.Controls.Add(Me.OutputStartupSet)
        Me.LogInGroupBox4.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LogInGroupBox4.HeaderColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LogInGroupBox4.Location = New System.Drawing.Point(2, 2)
        Me.LogInGroupBox4.MainColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.LogInGroupBox4.Name = "LogInGroupBox4"
        Me.LogInGroupBox4.Size = New System.Drawing.Size(579, 81)
        Me.LogInGroupBox4.TabIndex = 1
        Me.LogInGroupBox4.Text = "Power Startup"
        Me.LogInGroupBox4.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'LogInLabel26
        '
        Me.LogInLabel26.AutoSize = True
        Me.LogInLabel26.BackColor = System.Drawing.Color.Transparent
        Me.LogInLabel26.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LogInLabel26.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInLabel26.ForeColor = System.Drawing.Color.DarkGray
        Me.LogInLabel26.Location = New System.Drawing.Point(6, 44)
        Me.LogInLabel26.Name = "LogInLabel26"
        Me.LogInLabel26.Size = New System.Drawing.Size(110, 15)
        Me.LogInLabel26.TabIndex = 30
        Me.LogInLabel26.Text = "Outputs on startup:"
        '
        'OutputStartupCombo
        '
        Me.OutputStartupCombo.ArrowColour = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.OutputStartupCombo.BackColor = System.Drawing.Color.Transparent
        Me.OutputStartupCombo.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.OutputStartupCombo.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.OutputStartupCombo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OutputStartupCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OutputStartupCombo.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OutputStartupCombo.FontColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OutputStartupCombo.FormattingEnabled = True
        Me.OutputStartupCombo.Items.AddRange(New Object() {"ON", "OFF"})
        Me.OutputStartupCombo.LineColour = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.OutputStartupCombo.Location = New System.Drawing.Point(122, 39)
        Me.OutputStartupCombo.Name = "OutputStartupCombo"
        Me.OutputStartupCombo.Size = New System.Drawing.Size(113, 26)
        Me.OutputStartupCombo.SqaureColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.OutputStartupCombo.SqaureHoverColour = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.OutputStartupCombo.StartIndex = 0
        Me.OutputStartupCombo.TabIndex = 5
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 36)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(587, 332)
        Me.TabPage2.TabIndex = 10
        Me.TabPage2.Text = "About"
        '
        'TableLayoutPanel
        '
        Me.TableLayoutPanel.ColumnCount = 2
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.0!))
        Me.TableLayoutPanel.Controls.Add(Me.LogoPictureBox, 0, 0)
        Me.TableLayoutPanel.Controls.Add(Me.LabelProductName, 1, 0)
        Me.TableLayoutPanel.Controls.Add(Me.LabelVersion, 1, 1)
        Me.TableLayoutPanel.Controls.Add(Me.LabelCopyright, 1, 2)
        Me.TableLayoutPanel.Controls.Add(Me.LabelFirmware, 1, 3)
        Me.TableLayoutPanel.Controls.Add(Me.TextBoxDescription, 1, 4)
        Me.TableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TableLayoutPanel.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel.Name = "TableLayoutPanel"
        Me.TableLayoutPanel.RowCount = 6
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.Size = New System.Drawing.Size(579, 324)
        Me.TableLayoutPanel.TabIndex = 1
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(3, 3)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.TableLayoutPanel.SetRowSpan(Me.LogoPictureBox, 6)
        Me.LogoPictureBox.Size = New System.Drawing.Size(185, 318)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'LabelProductName
        '
        Me.LabelProductName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelProductName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelProductName.Location = New System.Drawing.Point(197, 0)
        Me.LabelProductName.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelProductName.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(379, 17)
        Me.LabelProductName.TabIndex = 0
        Me.LabelProductName.Text = "Product Name"
        Me.LabelProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVersion
        '
        Me.LabelVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelVersion.Location = New System.Drawing.Point(197, 32)
        Me.LabelVersion.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelVersion.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(379, 17)
        Me.LabelVersion.TabIndex = 0
        Me.LabelVersion.Text = "Version"
        Me.LabelVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCopyright
        '
        Me.LabelCopyright.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCopyright.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelCopyright.Location = New System.Drawing.Point(197, 64)
        Me.LabelCopyright.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelCopyright.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(379, 17)
        Me.LabelCopyright.TabIndex = 0
        Me.LabelCopyright.Text = "Copyright"
        Me.LabelCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFirmware
        '
        Me.LabelFirmware.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelFirmware.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelFirmware.Location = New System.Drawing.Point(197, 96)
        Me.LabelFirmware.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelFirmware.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelFirmware.Name = "LabelFirmware"
        Me.LabelFirmware.Size = New System.Drawing.Size(379, 17)
        Me.LabelFirmware.TabIndex = 0
        Me.LabelFirmware.Text = "Firmware:"
        Me.LabelFirmware.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxDescription
        '
        Me.TextBoxDescription.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.TextBoxDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxDescription.Location = New System.Drawing.Point(197, 131)
        Me.TextBoxDescription.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.TextBoxDescription.Multiline = True
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxDescription.ReadOnly = True
        Me.TextBoxDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxDescription.Size = New System.Drawing.Size(379, 156)
        Me.TextBoxDescription.TabIndex = 0
        Me.TextBoxDescription.TabStop = False
        Me.TextBoxDescription.Text = resources.GetString("TextBoxDescription.Text")
        '
        'StatusBar1
        '
        Me.StatusBar1.Alignment = UPB.LogInStatusBar.Alignments.Left
        Me.StatusBar1.BaseColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.StatusBar1.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatusBar1.ForeColor = System.Drawing.Color.White
        Me.StatusBar1.LinesToShow = UPB.LogInStatusBar.LinesCount.One
        Me.StatusBar1.Location = New System.Drawing.Point(0, 443)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.RectangleColor = System.Drawing.Color.Red
        Me.StatusBar1.ShowBorder = True
        Me.StatusBar1.ShowLine = True
        Me.StatusBar1.Size = New System.Drawing.Size(601, 27)
        Me.StatusBar1.TabIndex = 0
        Me.StatusBar1.Tag = ""
        Me.StatusBar1.Text = "Not Connected"
        Me.StatusBar1.TextColour = System.Drawing.Color.White
        '
        'LogInTrackBar1
        '
        Me.LogInTrackBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.LogInTrackBar1.BarBaseColour = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.LogInTrackBar1.BorderColour = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LogInTrackBar1.Location = New System.Drawing.Point(176, 301)
        Me.LogInTrackBar1.Maximum = 10
        Me.LogInTrackBar1.Name = "LogInTrackBar1"
        Me.LogInTrackBar1.Size = New System.Drawing.Size(296, 23)
        Me.LogInTrackBar1.StripAmountColour = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.LogInTrackBar1.StripColour = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LogInTrackBar1.TabIndex = 0
        Me.LogInTrackBar1.Text = "LogInTrackBar1"
        Me.LogInTrackBar1.TextColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LogInTrackBar1.Value = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 470)
        Me.Controls.Add(Me.LogInThemeContainer1)
        Me.Controls.Add(Me.LogInTrackBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ultimate Powerbox"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        CType(Me.voltBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HumBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LogInThemeContainer1.ResumeLayout(False)
        Me.LogInThemeContainer1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.LogInTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.WarnBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LogInGroupBox5.ResumeLayout(False)
        Me.LogInGroupBox5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.ChartCurr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartVolt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.ChartRH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartTemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.LogInGroupBox3.ResumeLayout(False)
        Me.LogInGroupBox3.PerformLayout()
        Me.LogInGroupBox2.ResumeLayout(False)
        Me.LogInGroupBox2.PerformLayout()
        Me.LogInGroupBox1.ResumeLayout(False)
        Me.LogInGroupBox1.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.LogInGroupBox7.ResumeLayout(False)
        Me.LogInGroupBox7.PerformLayout()
        Me.LogInGroupBox6.ResumeLayout(False)
        Me.LogInGroupBox6.PerformLayout()
        Me.LogInGroupBox4.ResumeLayout(False)
        Me.LogInGroupBox4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel.ResumeLayout(False)
        Me.TableLayoutPanel.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
