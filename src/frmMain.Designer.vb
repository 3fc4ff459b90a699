Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lstStatus = New System.Windows.Forms.ListBox
        Me.lblStatus = New dragonGL.dragonGL
        Me.txtCommand = New System.Windows.Forms.TextBox
        Me.lblCommand = New dragonGL.dragonGL
        Me.btnDeviceConnection = New dragonGB.dragonGB
        Me.lblAnalogOutput0 = New dragonGL.dragonGL
        Me.txtAnalogOutput0 = New System.Windows.Forms.TextBox
        Me.btnAnalogOutput0Reset = New dragonGB.dragonGB
        Me.hsbAnalogOutput0 = New dragonHSB.dragonHSB
        Me.lblAnalogOutput1 = New dragonGL.dragonGL
        Me.txtAnalogOutput1 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput1 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput1Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput2 = New dragonGL.dragonGL
        Me.txtAnalogOutput2 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput2 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput2Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput3 = New dragonGL.dragonGL
        Me.txtAnalogOutput3 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput3 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput3Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput4 = New dragonGL.dragonGL
        Me.txtAnalogOutput4 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput4 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput4Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput5 = New dragonGL.dragonGL
        Me.txtAnalogOutput5 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput5 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput5Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput6 = New dragonGL.dragonGL
        Me.txtAnalogOutput6 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput6 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput6Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput7 = New dragonGL.dragonGL
        Me.txtAnalogOutput7 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput7 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput7Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput8 = New dragonGL.dragonGL
        Me.txtAnalogOutput8 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput8 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput8Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput15 = New dragonGL.dragonGL
        Me.txtAnalogOutput15 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput15 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput15Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput14 = New dragonGL.dragonGL
        Me.txtAnalogOutput14 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput14 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput14Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput13 = New dragonGL.dragonGL
        Me.txtAnalogOutput13 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput13 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput13Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput12 = New dragonGL.dragonGL
        Me.txtAnalogOutput12 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput12 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput12Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput11 = New dragonGL.dragonGL
        Me.txtAnalogOutput11 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput11 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput11Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput10 = New dragonGL.dragonGL
        Me.txtAnalogOutput10 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput10 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput10Reset = New dragonGB.dragonGB
        Me.lblAnalogOutput9 = New dragonGL.dragonGL
        Me.txtAnalogOutput9 = New System.Windows.Forms.TextBox
        Me.hsbAnalogOutput9 = New dragonHSB.dragonHSB
        Me.btnAnalogOutput9Reset = New dragonGB.dragonGB
        Me.lblAnalogInput0 = New dragonGL.dragonGL
        Me.txtAnalogInput0 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput0Read = New dragonGB.dragonGB
        Me.lblAnalogInput1 = New dragonGL.dragonGL
        Me.txtAnalogInput1 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput1Read = New dragonGB.dragonGB
        Me.lblAnalogInput2 = New dragonGL.dragonGL
        Me.txtAnalogInput2 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput2Read = New dragonGB.dragonGB
        Me.lblAnalogInput3 = New dragonGL.dragonGL
        Me.txtAnalogInput3 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput3Read = New dragonGB.dragonGB
        Me.lblAnalogInput4 = New dragonGL.dragonGL
        Me.txtAnalogInput4 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput4Read = New dragonGB.dragonGB
        Me.lblAnalogInput5 = New dragonGL.dragonGL
        Me.txtAnalogInput5 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput5Read = New dragonGB.dragonGB
        Me.lblAnalogInput6 = New dragonGL.dragonGL
        Me.txtAnalogInput6 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput6Read = New dragonGB.dragonGB
        Me.lblAnalogInput7 = New dragonGL.dragonGL
        Me.txtAnalogInput7 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput7Read = New dragonGB.dragonGB
        Me.lblAnalogInput8 = New dragonGL.dragonGL
        Me.txtAnalogInput8 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput8Read = New dragonGB.dragonGB
        Me.lblAnalogInput9 = New dragonGL.dragonGL
        Me.txtAnalogInput9 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput9Read = New dragonGB.dragonGB
        Me.lblAnalogInput10 = New dragonGL.dragonGL
        Me.txtAnalogInput10 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput10Read = New dragonGB.dragonGB
        Me.lblAnalogInput11 = New dragonGL.dragonGL
        Me.txtAnalogInput11 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput11Read = New dragonGB.dragonGB
        Me.lblAnalogInput12 = New dragonGL.dragonGL
        Me.txtAnalogInput12 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput12Read = New dragonGB.dragonGB
        Me.lblAnalogInput13 = New dragonGL.dragonGL
        Me.txtAnalogInput13 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput13Read = New dragonGB.dragonGB
        Me.lblAnalogInput14 = New dragonGL.dragonGL
        Me.txtAnalogInput14 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput14Read = New dragonGB.dragonGB
        Me.lblAnalogInput15 = New dragonGL.dragonGL
        Me.txtAnalogInput15 = New System.Windows.Forms.TextBox
        Me.btnAnalogInput15Read = New dragonGB.dragonGB
        Me.btnGetAnalogInputAll = New dragonGB.dragonGB
        Me.btnAnaologOutputResetAll = New dragonGB.dragonGB
        Me.btnGetDigitalInputAll = New dragonGB.dragonGB
        Me.lblDigitalInput0 = New dragonGL.dragonGL
        Me.txtDigitalInput0 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput0Read = New dragonGB.dragonGB
        Me.lblDigitalInput1 = New dragonGL.dragonGL
        Me.txtDigitalInput1 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput1Read = New dragonGB.dragonGB
        Me.lblDigitalInput2 = New dragonGL.dragonGL
        Me.txtDigitalInput2 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput2Read = New dragonGB.dragonGB
        Me.lblDigitalInput3 = New dragonGL.dragonGL
        Me.txtDigitalInput3 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput3Read = New dragonGB.dragonGB
        Me.lblDigitalInput7 = New dragonGL.dragonGL
        Me.txtDigitalInput7 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput7Read = New dragonGB.dragonGB
        Me.lblDigitalInput6 = New dragonGL.dragonGL
        Me.txtDigitalInput6 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput6Read = New dragonGB.dragonGB
        Me.lblDigitalInput5 = New dragonGL.dragonGL
        Me.txtDigitalInput5 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput5Read = New dragonGB.dragonGB
        Me.lblDigitalInput4 = New dragonGL.dragonGL
        Me.txtDigitalInput4 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput4Read = New dragonGB.dragonGB
        Me.lblDigitalInput11 = New dragonGL.dragonGL
        Me.txtDigitalInput11 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput11Read = New dragonGB.dragonGB
        Me.lblDigitalInput10 = New dragonGL.dragonGL
        Me.txtDigitalInput10 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput10Read = New dragonGB.dragonGB
        Me.lblDigitalInput9 = New dragonGL.dragonGL
        Me.txtDigitalInput9 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput9Read = New dragonGB.dragonGB
        Me.lblDigitalInput8 = New dragonGL.dragonGL
        Me.txtDigitalInput8 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput8Read = New dragonGB.dragonGB
        Me.lblDigitalInput15 = New dragonGL.dragonGL
        Me.txtDigitalInput15 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput15Read = New dragonGB.dragonGB
        Me.lblDigitalInput14 = New dragonGL.dragonGL
        Me.txtDigitalInput14 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput14Read = New dragonGB.dragonGB
        Me.lblDigitalInput13 = New dragonGL.dragonGL
        Me.txtDigitalInput13 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput13Read = New dragonGB.dragonGB
        Me.lblDigitalInput12 = New dragonGL.dragonGL
        Me.txtDigitalInput12 = New System.Windows.Forms.TextBox
        Me.btnDigitalInput12Read = New dragonGB.dragonGB
        Me.btnDigitalOutputSetAll = New dragonGB.dragonGB
        Me.lblDigitalOutput0 = New dragonGL.dragonGL
        Me.txtDigitalOutput0 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutputClearAll = New dragonGB.dragonGB
        Me.btnDigitalOutput0Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput0Set = New dragonGB.dragonGB
        Me.btnDigitalOutput1Set = New dragonGB.dragonGB
        Me.lblDigitalOutput1 = New dragonGL.dragonGL
        Me.txtDigitalOutput1 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput1Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput2Set = New dragonGB.dragonGB
        Me.lblDigitalOutput2 = New dragonGL.dragonGL
        Me.txtDigitalOutput2 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput2Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput3Set = New dragonGB.dragonGB
        Me.lblDigitalOutput3 = New dragonGL.dragonGL
        Me.txtDigitalOutput3 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput3Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput7Set = New dragonGB.dragonGB
        Me.lblDigitalOutput7 = New dragonGL.dragonGL
        Me.txtDigitalOutput7 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput7Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput6Set = New dragonGB.dragonGB
        Me.lblDigitalOutput6 = New dragonGL.dragonGL
        Me.txtDigitalOutput6 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput6Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput5Set = New dragonGB.dragonGB
        Me.lblDigitalOutput5 = New dragonGL.dragonGL
        Me.txtDigitalOutput5 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput5Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput4Set = New dragonGB.dragonGB
        Me.lblDigitalOutput4 = New dragonGL.dragonGL
        Me.txtDigitalOutput4 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput4Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput11Set = New dragonGB.dragonGB
        Me.lblDigitalOutput11 = New dragonGL.dragonGL
        Me.txtDigitalOutput11 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput11Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput10Set = New dragonGB.dragonGB
        Me.lblDigitalOutput10 = New dragonGL.dragonGL
        Me.txtDigitalOutput10 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput10Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput9Set = New dragonGB.dragonGB
        Me.lblDigitalOutput9 = New dragonGL.dragonGL
        Me.txtDigitalOutput9 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput9Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput8Set = New dragonGB.dragonGB
        Me.lblDigitalOutput8 = New dragonGL.dragonGL
        Me.txtDigitalOutput8 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput8Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput15Set = New dragonGB.dragonGB
        Me.lblDigitalOutput15 = New dragonGL.dragonGL
        Me.txtDigitalOutput15 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput15Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput14Set = New dragonGB.dragonGB
        Me.lblDigitalOutput14 = New dragonGL.dragonGL
        Me.txtDigitalOutput14 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput14Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput13Set = New dragonGB.dragonGB
        Me.lblDigitalOutput13 = New dragonGL.dragonGL
        Me.txtDigitalOutput13 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput13Clear = New dragonGB.dragonGB
        Me.btnDigitalOutput12Set = New dragonGB.dragonGB
        Me.lblDigitalOutput12 = New dragonGL.dragonGL
        Me.txtDigitalOutput12 = New System.Windows.Forms.TextBox
        Me.btnDigitalOutput12Clear = New dragonGB.dragonGB
        Me.grpAnalogInputs = New System.Windows.Forms.GroupBox
        Me.grpAnalogOutputs = New System.Windows.Forms.GroupBox
        Me.grpDigitalInputs = New System.Windows.Forms.GroupBox
        Me.grpDigitalOutputs = New System.Windows.Forms.GroupBox
        Me.grpPockelsCells = New System.Windows.Forms.GroupBox
        Me.cboPockelsCell1Source = New System.Windows.Forms.ComboBox
        Me.cboPockelsCell0Source = New System.Windows.Forms.ComboBox
        Me.lblPockelsCell1Source = New dragonGL.dragonGL
        Me.lblPockelsCell0Source = New dragonGL.dragonGL
        Me.grpShutters = New System.Windows.Forms.GroupBox
        Me.cboShutter2Source = New System.Windows.Forms.ComboBox
        Me.lblShutter2Source = New dragonGL.dragonGL
        Me.cboShutter1Source = New System.Windows.Forms.ComboBox
        Me.cboShutter0Source = New System.Windows.Forms.ComboBox
        Me.lblShutter1Source = New dragonGL.dragonGL
        Me.lblShutter0Source = New dragonGL.dragonGL
        Me.grpGalvanometers = New System.Windows.Forms.GroupBox
        Me.cboDualScanGalvoXSource = New System.Windows.Forms.ComboBox
        Me.lblDualScanGalvoXSource = New dragonGL.dragonGL
        Me.cboUncagingGalvoYSource = New System.Windows.Forms.ComboBox
        Me.cboUncagingGalvoXSource = New System.Windows.Forms.ComboBox
        Me.lblUncagingGalvoYSource = New dragonGL.dragonGL
        Me.lblUncagingGalvoXSource = New dragonGL.dragonGL
        Me.cboImagingGalvoYSource = New System.Windows.Forms.ComboBox
        Me.cboImagingGalvoXSource = New System.Windows.Forms.ComboBox
        Me.lblImagingGalvoYSource = New dragonGL.dragonGL
        Me.lblImagingGalvoXSource = New dragonGL.dragonGL
        Me.grpPMTs = New System.Windows.Forms.GroupBox
        Me.cboPMT3Source = New System.Windows.Forms.ComboBox
        Me.lblPMT3Source = New dragonGL.dragonGL
        Me.cboPMT2Source = New System.Windows.Forms.ComboBox
        Me.lblPMT2Source = New dragonGL.dragonGL
        Me.cboPMT1Source = New System.Windows.Forms.ComboBox
        Me.lblPMT1Source = New dragonGL.dragonGL
        Me.cboPMT0Source = New System.Windows.Forms.ComboBox
        Me.lblPMT0Source = New dragonGL.dragonGL
        Me.Lasers = New System.Windows.Forms.GroupBox
        Me.cboLaserSource = New System.Windows.Forms.ComboBox
        Me.lblLaserSource = New dragonGL.dragonGL
        Me.btnGetI2CErrorStatus = New dragonGB.dragonGB
        Me.cboConnectionMethod = New System.Windows.Forms.ComboBox
        Me.btnQueryDigitalInputs = New dragonGB.dragonGB
        Me.tmrQueryDigitalInputs = New System.Windows.Forms.Timer(Me.components)
        Me.txtQueryDigitalInputsFrequency = New System.Windows.Forms.TextBox
        Me.txtQueryDigitalInputsCount = New System.Windows.Forms.TextBox
        Me.grpAnalogInputs.SuspendLayout()
        Me.grpAnalogOutputs.SuspendLayout()
        Me.grpDigitalInputs.SuspendLayout()
        Me.grpDigitalOutputs.SuspendLayout()
        Me.grpPockelsCells.SuspendLayout()
        Me.grpShutters.SuspendLayout()
        Me.grpGalvanometers.SuspendLayout()
        Me.grpPMTs.SuspendLayout()
        Me.Lasers.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstStatus
        '
        Me.lstStatus.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstStatus.ItemHeight = 14
        Me.lstStatus.Location = New System.Drawing.Point(4, 28)
        Me.lstStatus.Name = "lstStatus"
        Me.lstStatus.Size = New System.Drawing.Size(613, 158)
        Me.lstStatus.TabIndex = 275
        '
        'lblStatus
        '
        Me.lblStatus.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblStatus.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblStatus.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblStatus.LabelText = "Status"
        Me.lblStatus.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatus.Location = New System.Drawing.Point(4, 3)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(613, 24)
        Me.lblStatus.TabIndex = 276
        '
        'txtCommand
        '
        Me.txtCommand.Location = New System.Drawing.Point(633, 74)
        Me.txtCommand.Name = "txtCommand"
        Me.txtCommand.Size = New System.Drawing.Size(150, 20)
        Me.txtCommand.TabIndex = 347
        Me.txtCommand.Text = "V?"
        '
        'lblCommand
        '
        Me.lblCommand.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblCommand.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblCommand.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblCommand.LabelText = "Command (enter to send)"
        Me.lblCommand.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCommand.Location = New System.Drawing.Point(633, 53)
        Me.lblCommand.Name = "lblCommand"
        Me.lblCommand.Size = New System.Drawing.Size(150, 20)
        Me.lblCommand.TabIndex = 346
        '
        'btnDeviceConnection
        '
        Me.btnDeviceConnection.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDeviceConnection.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDeviceConnection.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDeviceConnection.ButtonImage = Nothing
        Me.btnDeviceConnection.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDeviceConnection.ButtonState = dragonGB.dragonGB.States.Enabled
        Me.btnDeviceConnection.ButtonStateLock = False
        Me.btnDeviceConnection.ButtonText = "Connect"
        Me.btnDeviceConnection.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDeviceConnection.Location = New System.Drawing.Point(633, 1)
        Me.btnDeviceConnection.Name = "btnDeviceConnection"
        Me.btnDeviceConnection.Size = New System.Drawing.Size(150, 24)
        Me.btnDeviceConnection.TabIndex = 348
        '
        'lblAnalogOutput0
        '
        Me.lblAnalogOutput0.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput0.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput0.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput0.LabelText = "Analog Output 0"
        Me.lblAnalogOutput0.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput0.Location = New System.Drawing.Point(6, 55)
        Me.lblAnalogOutput0.Name = "lblAnalogOutput0"
        Me.lblAnalogOutput0.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput0.TabIndex = 355
        '
        'txtAnalogOutput0
        '
        Me.txtAnalogOutput0.Location = New System.Drawing.Point(118, 72)
        Me.txtAnalogOutput0.Name = "txtAnalogOutput0"
        Me.txtAnalogOutput0.ReadOnly = True
        Me.txtAnalogOutput0.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput0.TabIndex = 356
        Me.txtAnalogOutput0.Text = "0.000"
        '
        'btnAnalogOutput0Reset
        '
        Me.btnAnalogOutput0Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput0Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput0Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput0Reset.ButtonImage = Nothing
        Me.btnAnalogOutput0Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput0Reset.ButtonState = dragonGB.dragonGB.States.Enabled
        Me.btnAnalogOutput0Reset.ButtonStateLock = False
        Me.btnAnalogOutput0Reset.ButtonText = "Reset"
        Me.btnAnalogOutput0Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput0Reset.Location = New System.Drawing.Point(167, 72)
        Me.btnAnalogOutput0Reset.Name = "btnAnalogOutput0Reset"
        Me.btnAnalogOutput0Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput0Reset.TabIndex = 358
        '
        'hsbAnalogOutput0
        '
        Me.hsbAnalogOutput0.CursorPosition = 39
        Me.hsbAnalogOutput0.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput0.LargeChange = 0.5
        Me.hsbAnalogOutput0.Location = New System.Drawing.Point(16, 73)
        Me.hsbAnalogOutput0.Maximum = 5
        Me.hsbAnalogOutput0.Minimum = 0
        Me.hsbAnalogOutput0.Name = "hsbAnalogOutput0"
        Me.hsbAnalogOutput0.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput0.SmallChange = 0.1
        Me.hsbAnalogOutput0.TabIndex = 357
        Me.hsbAnalogOutput0.Value = 0
        '
        'lblAnalogOutput1
        '
        Me.lblAnalogOutput1.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput1.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput1.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput1.LabelText = "Analog Output 1"
        Me.lblAnalogOutput1.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput1.Location = New System.Drawing.Point(6, 98)
        Me.lblAnalogOutput1.Name = "lblAnalogOutput1"
        Me.lblAnalogOutput1.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput1.TabIndex = 359
        '
        'txtAnalogOutput1
        '
        Me.txtAnalogOutput1.Location = New System.Drawing.Point(118, 115)
        Me.txtAnalogOutput1.Name = "txtAnalogOutput1"
        Me.txtAnalogOutput1.ReadOnly = True
        Me.txtAnalogOutput1.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput1.TabIndex = 360
        Me.txtAnalogOutput1.Text = "0.000"
        '
        'hsbAnalogOutput1
        '
        Me.hsbAnalogOutput1.CursorPosition = 39
        Me.hsbAnalogOutput1.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput1.LargeChange = 0.5
        Me.hsbAnalogOutput1.Location = New System.Drawing.Point(16, 116)
        Me.hsbAnalogOutput1.Maximum = 5
        Me.hsbAnalogOutput1.Minimum = 0
        Me.hsbAnalogOutput1.Name = "hsbAnalogOutput1"
        Me.hsbAnalogOutput1.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput1.SmallChange = 0.1
        Me.hsbAnalogOutput1.TabIndex = 361
        Me.hsbAnalogOutput1.Value = 0
        '
        'btnAnalogOutput1Reset
        '
        Me.btnAnalogOutput1Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput1Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput1Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput1Reset.ButtonImage = Nothing
        Me.btnAnalogOutput1Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput1Reset.ButtonState = dragonGB.dragonGB.States.Enabled
        Me.btnAnalogOutput1Reset.ButtonStateLock = False
        Me.btnAnalogOutput1Reset.ButtonText = "Reset"
        Me.btnAnalogOutput1Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput1Reset.Location = New System.Drawing.Point(167, 115)
        Me.btnAnalogOutput1Reset.Name = "btnAnalogOutput1Reset"
        Me.btnAnalogOutput1Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput1Reset.TabIndex = 362
        '
        'lblAnalogOutput2
        '
        Me.lblAnalogOutput2.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput2.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput2.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput2.LabelText = "Analog Output 2"
        Me.lblAnalogOutput2.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput2.Location = New System.Drawing.Point(6, 141)
        Me.lblAnalogOutput2.Name = "lblAnalogOutput2"
        Me.lblAnalogOutput2.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput2.TabIndex = 363
        '
        'txtAnalogOutput2
        '
        Me.txtAnalogOutput2.Location = New System.Drawing.Point(118, 158)
        Me.txtAnalogOutput2.Name = "txtAnalogOutput2"
        Me.txtAnalogOutput2.ReadOnly = True
        Me.txtAnalogOutput2.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput2.TabIndex = 364
        Me.txtAnalogOutput2.Text = "0.000"
        '
        'hsbAnalogOutput2
        '
        Me.hsbAnalogOutput2.CursorPosition = 39
        Me.hsbAnalogOutput2.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput2.LargeChange = 0.5
        Me.hsbAnalogOutput2.Location = New System.Drawing.Point(16, 159)
        Me.hsbAnalogOutput2.Maximum = 5
        Me.hsbAnalogOutput2.Minimum = 0
        Me.hsbAnalogOutput2.Name = "hsbAnalogOutput2"
        Me.hsbAnalogOutput2.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput2.SmallChange = 0.1
        Me.hsbAnalogOutput2.TabIndex = 365
        Me.hsbAnalogOutput2.Value = 0
        '
        'btnAnalogOutput2Reset
        '
        Me.btnAnalogOutput2Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput2Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput2Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput2Reset.ButtonImage = Nothing
        Me.btnAnalogOutput2Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput2Reset.ButtonState = dragonGB.dragonGB.States.Enabled
        Me.btnAnalogOutput2Reset.ButtonStateLock = False
        Me.btnAnalogOutput2Reset.ButtonText = "Reset"
        Me.btnAnalogOutput2Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput2Reset.Location = New System.Drawing.Point(167, 158)
        Me.btnAnalogOutput2Reset.Name = "btnAnalogOutput2Reset"
        Me.btnAnalogOutput2Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput2Reset.TabIndex = 366
        '
        'lblAnalogOutput3
        '
        Me.lblAnalogOutput3.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput3.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput3.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput3.LabelText = "Analog Output 3"
        Me.lblAnalogOutput3.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput3.Location = New System.Drawing.Point(6, 184)
        Me.lblAnalogOutput3.Name = "lblAnalogOutput3"
        Me.lblAnalogOutput3.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput3.TabIndex = 367
        '
        'txtAnalogOutput3
        '
        Me.txtAnalogOutput3.Location = New System.Drawing.Point(118, 201)
        Me.txtAnalogOutput3.Name = "txtAnalogOutput3"
        Me.txtAnalogOutput3.ReadOnly = True
        Me.txtAnalogOutput3.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput3.TabIndex = 368
        Me.txtAnalogOutput3.Text = "0.000"
        '
        'hsbAnalogOutput3
        '
        Me.hsbAnalogOutput3.CursorPosition = 39
        Me.hsbAnalogOutput3.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput3.LargeChange = 0.5
        Me.hsbAnalogOutput3.Location = New System.Drawing.Point(16, 202)
        Me.hsbAnalogOutput3.Maximum = 5
        Me.hsbAnalogOutput3.Minimum = 0
        Me.hsbAnalogOutput3.Name = "hsbAnalogOutput3"
        Me.hsbAnalogOutput3.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput3.SmallChange = 0.1
        Me.hsbAnalogOutput3.TabIndex = 369
        Me.hsbAnalogOutput3.Value = 0
        '
        'btnAnalogOutput3Reset
        '
        Me.btnAnalogOutput3Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput3Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput3Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput3Reset.ButtonImage = Nothing
        Me.btnAnalogOutput3Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput3Reset.ButtonState = dragonGB.dragonGB.States.Enabled
        Me.btnAnalogOutput3Reset.ButtonStateLock = False
        Me.btnAnalogOutput3Reset.ButtonText = "Reset"
        Me.btnAnalogOutput3Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput3Reset.Location = New System.Drawing.Point(167, 201)
        Me.btnAnalogOutput3Reset.Name = "btnAnalogOutput3Reset"
        Me.btnAnalogOutput3Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput3Reset.TabIndex = 370
        '
        'lblAnalogOutput4
        '
        Me.lblAnalogOutput4.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput4.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput4.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput4.LabelText = "Analog Output 4"
        Me.lblAnalogOutput4.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput4.Location = New System.Drawing.Point(6, 227)
        Me.lblAnalogOutput4.Name = "lblAnalogOutput4"
        Me.lblAnalogOutput4.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput4.TabIndex = 371
        '
        'txtAnalogOutput4
        '
        Me.txtAnalogOutput4.Location = New System.Drawing.Point(118, 244)
        Me.txtAnalogOutput4.Name = "txtAnalogOutput4"
        Me.txtAnalogOutput4.ReadOnly = True
        Me.txtAnalogOutput4.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput4.TabIndex = 372
        Me.txtAnalogOutput4.Text = "0.000"
        '
        'hsbAnalogOutput4
        '
        Me.hsbAnalogOutput4.CursorPosition = 39
        Me.hsbAnalogOutput4.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput4.LargeChange = 0.5
        Me.hsbAnalogOutput4.Location = New System.Drawing.Point(16, 245)
        Me.hsbAnalogOutput4.Maximum = 5
        Me.hsbAnalogOutput4.Minimum = 0
        Me.hsbAnalogOutput4.Name = "hsbAnalogOutput4"
        Me.hsbAnalogOutput4.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput4.SmallChange = 0.1
        Me.hsbAnalogOutput4.TabIndex = 373
        Me.hsbAnalogOutput4.Value = 0
        '
        'btnAnalogOutput4Reset
        '
        Me.btnAnalogOutput4Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput4Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput4Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput4Reset.ButtonImage = Nothing
        Me.btnAnalogOutput4Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput4Reset.ButtonState = dragonGB.dragonGB.States.Enabled
        Me.btnAnalogOutput4Reset.ButtonStateLock = False
        Me.btnAnalogOutput4Reset.ButtonText = "Reset"
        Me.btnAnalogOutput4Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput4Reset.Location = New System.Drawing.Point(167, 244)
        Me.btnAnalogOutput4Reset.Name = "btnAnalogOutput4Reset"
        Me.btnAnalogOutput4Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput4Reset.TabIndex = 374
        '
        'lblAnalogOutput5
        '
        Me.lblAnalogOutput5.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput5.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput5.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput5.LabelText = "Analog Output 5"
        Me.lblAnalogOutput5.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput5.Location = New System.Drawing.Point(6, 270)
        Me.lblAnalogOutput5.Name = "lblAnalogOutput5"
        Me.lblAnalogOutput5.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput5.TabIndex = 375
        '
        'txtAnalogOutput5
        '
        Me.txtAnalogOutput5.Location = New System.Drawing.Point(118, 287)
        Me.txtAnalogOutput5.Name = "txtAnalogOutput5"
        Me.txtAnalogOutput5.ReadOnly = True
        Me.txtAnalogOutput5.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput5.TabIndex = 376
        Me.txtAnalogOutput5.Text = "0.000"
        '
        'hsbAnalogOutput5
        '
        Me.hsbAnalogOutput5.CursorPosition = 39
        Me.hsbAnalogOutput5.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput5.LargeChange = 0.5
        Me.hsbAnalogOutput5.Location = New System.Drawing.Point(16, 288)
        Me.hsbAnalogOutput5.Maximum = 5
        Me.hsbAnalogOutput5.Minimum = 0
        Me.hsbAnalogOutput5.Name = "hsbAnalogOutput5"
        Me.hsbAnalogOutput5.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput5.SmallChange = 0.1
        Me.hsbAnalogOutput5.TabIndex = 377
        Me.hsbAnalogOutput5.Value = 0
        '
        'btnAnalogOutput5Reset
        '
        Me.btnAnalogOutput5Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput5Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput5Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput5Reset.ButtonImage = Nothing
        Me.btnAnalogOutput5Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput5Reset.ButtonState = dragonGB.dragonGB.States.Enabled
        Me.btnAnalogOutput5Reset.ButtonStateLock = False
        Me.btnAnalogOutput5Reset.ButtonText = "Reset"
        Me.btnAnalogOutput5Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput5Reset.Location = New System.Drawing.Point(167, 287)
        Me.btnAnalogOutput5Reset.Name = "btnAnalogOutput5Reset"
        Me.btnAnalogOutput5Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput5Reset.TabIndex = 378
        '
        'lblAnalogOutput6
        '
        Me.lblAnalogOutput6.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput6.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput6.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput6.LabelText = "Analog Output 6"
        Me.lblAnalogOutput6.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput6.Location = New System.Drawing.Point(6, 313)
        Me.lblAnalogOutput6.Name = "lblAnalogOutput6"
        Me.lblAnalogOutput6.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput6.TabIndex = 379
        '
        'txtAnalogOutput6
        '
        Me.txtAnalogOutput6.Location = New System.Drawing.Point(118, 330)
        Me.txtAnalogOutput6.Name = "txtAnalogOutput6"
        Me.txtAnalogOutput6.ReadOnly = True
        Me.txtAnalogOutput6.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput6.TabIndex = 380
        Me.txtAnalogOutput6.Text = "0.000"
        '
        'hsbAnalogOutput6
        '
        Me.hsbAnalogOutput6.CursorPosition = 39
        Me.hsbAnalogOutput6.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput6.LargeChange = 0.5
        Me.hsbAnalogOutput6.Location = New System.Drawing.Point(16, 331)
        Me.hsbAnalogOutput6.Maximum = 5
        Me.hsbAnalogOutput6.Minimum = 0
        Me.hsbAnalogOutput6.Name = "hsbAnalogOutput6"
        Me.hsbAnalogOutput6.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput6.SmallChange = 0.1
        Me.hsbAnalogOutput6.TabIndex = 381
        Me.hsbAnalogOutput6.Value = 0
        '
        'btnAnalogOutput6Reset
        '
        Me.btnAnalogOutput6Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput6Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput6Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput6Reset.ButtonImage = Nothing
        Me.btnAnalogOutput6Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput6Reset.ButtonState = dragonGB.dragonGB.States.Enabled
        Me.btnAnalogOutput6Reset.ButtonStateLock = False
        Me.btnAnalogOutput6Reset.ButtonText = "Reset"
        Me.btnAnalogOutput6Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput6Reset.Location = New System.Drawing.Point(167, 330)
        Me.btnAnalogOutput6Reset.Name = "btnAnalogOutput6Reset"
        Me.btnAnalogOutput6Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput6Reset.TabIndex = 382
        '
        'lblAnalogOutput7
        '
        Me.lblAnalogOutput7.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput7.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput7.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput7.LabelText = "Analog Output 7"
        Me.lblAnalogOutput7.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput7.Location = New System.Drawing.Point(6, 356)
        Me.lblAnalogOutput7.Name = "lblAnalogOutput7"
        Me.lblAnalogOutput7.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput7.TabIndex = 383
        '
        'txtAnalogOutput7
        '
        Me.txtAnalogOutput7.Location = New System.Drawing.Point(118, 373)
        Me.txtAnalogOutput7.Name = "txtAnalogOutput7"
        Me.txtAnalogOutput7.ReadOnly = True
        Me.txtAnalogOutput7.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput7.TabIndex = 384
        Me.txtAnalogOutput7.Text = "0.000"
        '
        'hsbAnalogOutput7
        '
        Me.hsbAnalogOutput7.CursorPosition = 39
        Me.hsbAnalogOutput7.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput7.LargeChange = 0.5
        Me.hsbAnalogOutput7.Location = New System.Drawing.Point(16, 374)
        Me.hsbAnalogOutput7.Maximum = 5
        Me.hsbAnalogOutput7.Minimum = 0
        Me.hsbAnalogOutput7.Name = "hsbAnalogOutput7"
        Me.hsbAnalogOutput7.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput7.SmallChange = 0.1
        Me.hsbAnalogOutput7.TabIndex = 385
        Me.hsbAnalogOutput7.Value = 0
        '
        'btnAnalogOutput7Reset
        '
        Me.btnAnalogOutput7Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput7Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput7Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput7Reset.ButtonImage = Nothing
        Me.btnAnalogOutput7Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput7Reset.ButtonState = dragonGB.dragonGB.States.Enabled
        Me.btnAnalogOutput7Reset.ButtonStateLock = False
        Me.btnAnalogOutput7Reset.ButtonText = "Reset"
        Me.btnAnalogOutput7Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput7Reset.Location = New System.Drawing.Point(167, 373)
        Me.btnAnalogOutput7Reset.Name = "btnAnalogOutput7Reset"
        Me.btnAnalogOutput7Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput7Reset.TabIndex = 386
        '
        'lblAnalogOutput8
        '
        Me.lblAnalogOutput8.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput8.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput8.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput8.LabelText = "Analog Output 8"
        Me.lblAnalogOutput8.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput8.Location = New System.Drawing.Point(6, 399)
        Me.lblAnalogOutput8.Name = "lblAnalogOutput8"
        Me.lblAnalogOutput8.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput8.TabIndex = 387
        '
        'txtAnalogOutput8
        '
        Me.txtAnalogOutput8.Location = New System.Drawing.Point(118, 416)
        Me.txtAnalogOutput8.Name = "txtAnalogOutput8"
        Me.txtAnalogOutput8.ReadOnly = True
        Me.txtAnalogOutput8.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput8.TabIndex = 388
        Me.txtAnalogOutput8.Text = "0.000"
        '
        'hsbAnalogOutput8
        '
        Me.hsbAnalogOutput8.CursorPosition = 39
        Me.hsbAnalogOutput8.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput8.LargeChange = 0.5
        Me.hsbAnalogOutput8.Location = New System.Drawing.Point(16, 417)
        Me.hsbAnalogOutput8.Maximum = 5
        Me.hsbAnalogOutput8.Minimum = 0
        Me.hsbAnalogOutput8.Name = "hsbAnalogOutput8"
        Me.hsbAnalogOutput8.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput8.SmallChange = 0.1
        Me.hsbAnalogOutput8.TabIndex = 389
        Me.hsbAnalogOutput8.Value = 0
        '
        'btnAnalogOutput8Reset
        '
        Me.btnAnalogOutput8Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput8Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput8Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput8Reset.ButtonImage = Nothing
        Me.btnAnalogOutput8Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput8Reset.ButtonState = dragonGB.dragonGB.States.Enabled
        Me.btnAnalogOutput8Reset.ButtonStateLock = False
        Me.btnAnalogOutput8Reset.ButtonText = "Reset"
        Me.btnAnalogOutput8Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput8Reset.Location = New System.Drawing.Point(167, 416)
        Me.btnAnalogOutput8Reset.Name = "btnAnalogOutput8Reset"
        Me.btnAnalogOutput8Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput8Reset.TabIndex = 390
        '
        'lblAnalogOutput15
        '
        Me.lblAnalogOutput15.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput15.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput15.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput15.LabelText = "Analog Output 15"
        Me.lblAnalogOutput15.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput15.Location = New System.Drawing.Point(6, 700)
        Me.lblAnalogOutput15.Name = "lblAnalogOutput15"
        Me.lblAnalogOutput15.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput15.TabIndex = 415
        '
        'txtAnalogOutput15
        '
        Me.txtAnalogOutput15.Location = New System.Drawing.Point(118, 717)
        Me.txtAnalogOutput15.Name = "txtAnalogOutput15"
        Me.txtAnalogOutput15.ReadOnly = True
        Me.txtAnalogOutput15.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput15.TabIndex = 416
        Me.txtAnalogOutput15.Text = "0.000"
        '
        'hsbAnalogOutput15
        '
        Me.hsbAnalogOutput15.CursorPosition = 39
        Me.hsbAnalogOutput15.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput15.LargeChange = 0.5
        Me.hsbAnalogOutput15.Location = New System.Drawing.Point(16, 718)
        Me.hsbAnalogOutput15.Maximum = 5
        Me.hsbAnalogOutput15.Minimum = 0
        Me.hsbAnalogOutput15.Name = "hsbAnalogOutput15"
        Me.hsbAnalogOutput15.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput15.SmallChange = 0.1
        Me.hsbAnalogOutput15.TabIndex = 417
        Me.hsbAnalogOutput15.Value = 0
        '
        'btnAnalogOutput15Reset
        '
        Me.btnAnalogOutput15Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput15Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput15Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput15Reset.ButtonImage = Nothing
        Me.btnAnalogOutput15Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput15Reset.ButtonState = dragonGB.dragonGB.States.Enabled
        Me.btnAnalogOutput15Reset.ButtonStateLock = False
        Me.btnAnalogOutput15Reset.ButtonText = "Reset"
        Me.btnAnalogOutput15Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput15Reset.Location = New System.Drawing.Point(167, 717)
        Me.btnAnalogOutput15Reset.Name = "btnAnalogOutput15Reset"
        Me.btnAnalogOutput15Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput15Reset.TabIndex = 418
        '
        'lblAnalogOutput14
        '
        Me.lblAnalogOutput14.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput14.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput14.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput14.LabelText = "Analog Output 14"
        Me.lblAnalogOutput14.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput14.Location = New System.Drawing.Point(6, 657)
        Me.lblAnalogOutput14.Name = "lblAnalogOutput14"
        Me.lblAnalogOutput14.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput14.TabIndex = 411
        '
        'txtAnalogOutput14
        '
        Me.txtAnalogOutput14.Location = New System.Drawing.Point(118, 674)
        Me.txtAnalogOutput14.Name = "txtAnalogOutput14"
        Me.txtAnalogOutput14.ReadOnly = True
        Me.txtAnalogOutput14.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput14.TabIndex = 412
        Me.txtAnalogOutput14.Text = "0.000"
        '
        'hsbAnalogOutput14
        '
        Me.hsbAnalogOutput14.CursorPosition = 39
        Me.hsbAnalogOutput14.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput14.LargeChange = 0.5
        Me.hsbAnalogOutput14.Location = New System.Drawing.Point(16, 675)
        Me.hsbAnalogOutput14.Maximum = 5
        Me.hsbAnalogOutput14.Minimum = 0
        Me.hsbAnalogOutput14.Name = "hsbAnalogOutput14"
        Me.hsbAnalogOutput14.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput14.SmallChange = 0.1
        Me.hsbAnalogOutput14.TabIndex = 413
        Me.hsbAnalogOutput14.Value = 0
        '
        'btnAnalogOutput14Reset
        '
        Me.btnAnalogOutput14Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput14Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput14Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput14Reset.ButtonImage = Nothing
        Me.btnAnalogOutput14Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput14Reset.ButtonState = dragonGB.dragonGB.States.Enabled
        Me.btnAnalogOutput14Reset.ButtonStateLock = False
        Me.btnAnalogOutput14Reset.ButtonText = "Reset"
        Me.btnAnalogOutput14Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput14Reset.Location = New System.Drawing.Point(167, 674)
        Me.btnAnalogOutput14Reset.Name = "btnAnalogOutput14Reset"
        Me.btnAnalogOutput14Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput14Reset.TabIndex = 414
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
