Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lblAnalogOutput13
        '
        Me.lblAnalogOutput13.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput13.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput13.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput13.LabelText = "Analog Output 13"
        Me.lblAnalogOutput13.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput13.Location = New System.Drawing.Point(6, 614)
        Me.lblAnalogOutput13.Name = "lblAnalogOutput13"
        Me.lblAnalogOutput13.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput13.TabIndex = 407
        '
        'txtAnalogOutput13
        '
        Me.txtAnalogOutput13.Location = New System.Drawing.Point(118, 631)
        Me.txtAnalogOutput13.Name = "txtAnalogOutput13"
        Me.txtAnalogOutput13.ReadOnly = True
        Me.txtAnalogOutput13.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput13.TabIndex = 408
        Me.txtAnalogOutput13.Text = "0.000"
        '
        'hsbAnalogOutput13
        '
        Me.hsbAnalogOutput13.CursorPosition = 39
        Me.hsbAnalogOutput13.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput13.LargeChange = 0.5
        Me.hsbAnalogOutput13.Location = New System.Drawing.Point(16, 632)
        Me.hsbAnalogOutput13.Maximum = 5
        Me.hsbAnalogOutput13.Minimum = 0
        Me.hsbAnalogOutput13.Name = "hsbAnalogOutput13"
        Me.hsbAnalogOutput13.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput13.SmallChange = 0.1
        Me.hsbAnalogOutput13.TabIndex = 409
        Me.hsbAnalogOutput13.Value = 0
        '
        'btnAnalogOutput13Reset
        '
        Me.btnAnalogOutput13Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput13Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput13Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput13Reset.ButtonImage = Nothing
        Me.btnAnalogOutput13Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput13Reset.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogOutput13Reset.ButtonStateLock = False
        Me.btnAnalogOutput13Reset.ButtonText = "Reset"
        Me.btnAnalogOutput13Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput13Reset.Location = New System.Drawing.Point(167, 631)
        Me.btnAnalogOutput13Reset.Name = "btnAnalogOutput13Reset"
        Me.btnAnalogOutput13Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput13Reset.TabIndex = 410
        '
        'lblAnalogOutput12
        '
        Me.lblAnalogOutput12.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput12.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput12.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput12.LabelText = "Analog Output 12"
        Me.lblAnalogOutput12.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput12.Location = New System.Drawing.Point(6, 571)
        Me.lblAnalogOutput12.Name = "lblAnalogOutput12"
        Me.lblAnalogOutput12.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput12.TabIndex = 403
        '
        'txtAnalogOutput12
        '
        Me.txtAnalogOutput12.Location = New System.Drawing.Point(118, 588)
        Me.txtAnalogOutput12.Name = "txtAnalogOutput12"
        Me.txtAnalogOutput12.ReadOnly = True
        Me.txtAnalogOutput12.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput12.TabIndex = 404
        Me.txtAnalogOutput12.Text = "0.000"
        '
        'hsbAnalogOutput12
        '
        Me.hsbAnalogOutput12.CursorPosition = 39
        Me.hsbAnalogOutput12.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput12.LargeChange = 0.5
        Me.hsbAnalogOutput12.Location = New System.Drawing.Point(16, 589)
        Me.hsbAnalogOutput12.Maximum = 5
        Me.hsbAnalogOutput12.Minimum = 0
        Me.hsbAnalogOutput12.Name = "hsbAnalogOutput12"
        Me.hsbAnalogOutput12.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput12.SmallChange = 0.1
        Me.hsbAnalogOutput12.TabIndex = 405
        Me.hsbAnalogOutput12.Value = 0
        '
        'btnAnalogOutput12Reset
        '
        Me.btnAnalogOutput12Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput12Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput12Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput12Reset.ButtonImage = Nothing
        Me.btnAnalogOutput12Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput12Reset.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogOutput12Reset.ButtonStateLock = False
        Me.btnAnalogOutput12Reset.ButtonText = "Reset"
        Me.btnAnalogOutput12Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput12Reset.Location = New System.Drawing.Point(167, 588)
        Me.btnAnalogOutput12Reset.Name = "btnAnalogOutput12Reset"
        Me.btnAnalogOutput12Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput12Reset.TabIndex = 406
        '
        'lblAnalogOutput11
        '
        Me.lblAnalogOutput11.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput11.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput11.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput11.LabelText = "Analog Output 11"
        Me.lblAnalogOutput11.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput11.Location = New System.Drawing.Point(6, 528)
        Me.lblAnalogOutput11.Name = "lblAnalogOutput11"
        Me.lblAnalogOutput11.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput11.TabIndex = 399
        '
        'txtAnalogOutput11
        '
        Me.txtAnalogOutput11.Location = New System.Drawing.Point(118, 545)
        Me.txtAnalogOutput11.Name = "txtAnalogOutput11"
        Me.txtAnalogOutput11.ReadOnly = True
        Me.txtAnalogOutput11.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput11.TabIndex = 400
        Me.txtAnalogOutput11.Text = "0.000"
        '
        'hsbAnalogOutput11
        '
        Me.hsbAnalogOutput11.CursorPosition = 39
        Me.hsbAnalogOutput11.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput11.LargeChange = 0.5
        Me.hsbAnalogOutput11.Location = New System.Drawing.Point(16, 546)
        Me.hsbAnalogOutput11.Maximum = 5
        Me.hsbAnalogOutput11.Minimum = 0
        Me.hsbAnalogOutput11.Name = "hsbAnalogOutput11"
        Me.hsbAnalogOutput11.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput11.SmallChange = 0.1
        Me.hsbAnalogOutput11.TabIndex = 401
        Me.hsbAnalogOutput11.Value = 0
        '
        'btnAnalogOutput11Reset
        '
        Me.btnAnalogOutput11Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput11Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput11Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput11Reset.ButtonImage = Nothing
        Me.btnAnalogOutput11Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput11Reset.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogOutput11Reset.ButtonStateLock = False
        Me.btnAnalogOutput11Reset.ButtonText = "Reset"
        Me.btnAnalogOutput11Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput11Reset.Location = New System.Drawing.Point(167, 545)
        Me.btnAnalogOutput11Reset.Name = "btnAnalogOutput11Reset"
        Me.btnAnalogOutput11Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput11Reset.TabIndex = 402
        '
        'lblAnalogOutput10
        '
        Me.lblAnalogOutput10.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput10.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput10.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput10.LabelText = "Analog Output 10"
        Me.lblAnalogOutput10.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput10.Location = New System.Drawing.Point(6, 485)
        Me.lblAnalogOutput10.Name = "lblAnalogOutput10"
        Me.lblAnalogOutput10.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput10.TabIndex = 395
        '
        'txtAnalogOutput10
        '
        Me.txtAnalogOutput10.Location = New System.Drawing.Point(118, 502)
        Me.txtAnalogOutput10.Name = "txtAnalogOutput10"
        Me.txtAnalogOutput10.ReadOnly = True
        Me.txtAnalogOutput10.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput10.TabIndex = 396
        Me.txtAnalogOutput10.Text = "0.000"
        '
        'hsbAnalogOutput10
        '
        Me.hsbAnalogOutput10.CursorPosition = 39
        Me.hsbAnalogOutput10.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput10.LargeChange = 0.5
        Me.hsbAnalogOutput10.Location = New System.Drawing.Point(16, 503)
        Me.hsbAnalogOutput10.Maximum = 5
        Me.hsbAnalogOutput10.Minimum = 0
        Me.hsbAnalogOutput10.Name = "hsbAnalogOutput10"
        Me.hsbAnalogOutput10.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput10.SmallChange = 0.1
        Me.hsbAnalogOutput10.TabIndex = 397
        Me.hsbAnalogOutput10.Value = 0
        '
        'btnAnalogOutput10Reset
        '
        Me.btnAnalogOutput10Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput10Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput10Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput10Reset.ButtonImage = Nothing
        Me.btnAnalogOutput10Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput10Reset.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogOutput10Reset.ButtonStateLock = False
        Me.btnAnalogOutput10Reset.ButtonText = "Reset"
        Me.btnAnalogOutput10Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput10Reset.Location = New System.Drawing.Point(167, 502)
        Me.btnAnalogOutput10Reset.Name = "btnAnalogOutput10Reset"
        Me.btnAnalogOutput10Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput10Reset.TabIndex = 398
        '
        'lblAnalogOutput9
        '
        Me.lblAnalogOutput9.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogOutput9.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogOutput9.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogOutput9.LabelText = "Analog Output 9"
        Me.lblAnalogOutput9.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOutput9.Location = New System.Drawing.Point(6, 442)
        Me.lblAnalogOutput9.Name = "lblAnalogOutput9"
        Me.lblAnalogOutput9.Size = New System.Drawing.Size(200, 16)
        Me.lblAnalogOutput9.TabIndex = 391
        '
        'txtAnalogOutput9
        '
        Me.txtAnalogOutput9.Location = New System.Drawing.Point(118, 459)
        Me.txtAnalogOutput9.Name = "txtAnalogOutput9"
        Me.txtAnalogOutput9.ReadOnly = True
        Me.txtAnalogOutput9.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogOutput9.TabIndex = 392
        Me.txtAnalogOutput9.Text = "0.000"
        '
        'hsbAnalogOutput9
        '
        Me.hsbAnalogOutput9.CursorPosition = 39
        Me.hsbAnalogOutput9.CursorValue = 0.50724637681159424
        Me.hsbAnalogOutput9.LargeChange = 0.5
        Me.hsbAnalogOutput9.Location = New System.Drawing.Point(16, 460)
        Me.hsbAnalogOutput9.Maximum = 5
        Me.hsbAnalogOutput9.Minimum = 0
        Me.hsbAnalogOutput9.Name = "hsbAnalogOutput9"
        Me.hsbAnalogOutput9.Size = New System.Drawing.Size(100, 16)
        Me.hsbAnalogOutput9.SmallChange = 0.1
        Me.hsbAnalogOutput9.TabIndex = 393
        Me.hsbAnalogOutput9.Value = 0
        '
        'btnAnalogOutput9Reset
        '
        Me.btnAnalogOutput9Reset.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogOutput9Reset.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogOutput9Reset.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogOutput9Reset.ButtonImage = Nothing
        Me.btnAnalogOutput9Reset.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput9Reset.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogOutput9Reset.ButtonStateLock = False
        Me.btnAnalogOutput9Reset.ButtonText = "Reset"
        Me.btnAnalogOutput9Reset.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogOutput9Reset.Location = New System.Drawing.Point(167, 459)
        Me.btnAnalogOutput9Reset.Name = "btnAnalogOutput9Reset"
        Me.btnAnalogOutput9Reset.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogOutput9Reset.TabIndex = 394
        '
        'lblAnalogInput0
        '
        Me.lblAnalogInput0.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput0.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput0.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput0.LabelText = "Analog Input 0"
        Me.lblAnalogInput0.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput0.Location = New System.Drawing.Point(6, 55)
        Me.lblAnalogInput0.Name = "lblAnalogInput0"
        Me.lblAnalogInput0.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput0.TabIndex = 419
        '
        'txtAnalogInput0
        '
        Me.txtAnalogInput0.Location = New System.Drawing.Point(58, 72)
        Me.txtAnalogInput0.Name = "txtAnalogInput0"
        Me.txtAnalogInput0.ReadOnly = True
        Me.txtAnalogInput0.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput0.TabIndex = 420
        Me.txtAnalogInput0.Text = "0.000"
        '
        'btnAnalogInput0Read
        '
        Me.btnAnalogInput0Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput0Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput0Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput0Read.ButtonImage = Nothing
        Me.btnAnalogInput0Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput0Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput0Read.ButtonStateLock = False
        Me.btnAnalogInput0Read.ButtonText = "Read"
        Me.btnAnalogInput0Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput0Read.Location = New System.Drawing.Point(16, 72)
        Me.btnAnalogInput0Read.Name = "btnAnalogInput0Read"
        Me.btnAnalogInput0Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput0Read.TabIndex = 421
        '
        'lblAnalogInput1
        '
        Me.lblAnalogInput1.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput1.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput1.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput1.LabelText = "Analog Input 1"
        Me.lblAnalogInput1.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput1.Location = New System.Drawing.Point(6, 98)
        Me.lblAnalogInput1.Name = "lblAnalogInput1"
        Me.lblAnalogInput1.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput1.TabIndex = 422
        '
        'txtAnalogInput1
        '
        Me.txtAnalogInput1.Location = New System.Drawing.Point(58, 115)
        Me.txtAnalogInput1.Name = "txtAnalogInput1"
        Me.txtAnalogInput1.ReadOnly = True
        Me.txtAnalogInput1.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput1.TabIndex = 423
        Me.txtAnalogInput1.Text = "0.000"
        '
        'btnAnalogInput1Read
        '
        Me.btnAnalogInput1Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput1Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput1Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput1Read.ButtonImage = Nothing
        Me.btnAnalogInput1Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput1Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput1Read.ButtonStateLock = False
        Me.btnAnalogInput1Read.ButtonText = "Read"
        Me.btnAnalogInput1Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput1Read.Location = New System.Drawing.Point(16, 115)
        Me.btnAnalogInput1Read.Name = "btnAnalogInput1Read"
        Me.btnAnalogInput1Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput1Read.TabIndex = 424
        '
        'lblAnalogInput2
        '
        Me.lblAnalogInput2.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput2.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput2.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput2.LabelText = "Analog Input 2"
        Me.lblAnalogInput2.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput2.Location = New System.Drawing.Point(6, 141)
        Me.lblAnalogInput2.Name = "lblAnalogInput2"
        Me.lblAnalogInput2.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput2.TabIndex = 425
        '
        'txtAnalogInput2
        '
        Me.txtAnalogInput2.Location = New System.Drawing.Point(58, 158)
        Me.txtAnalogInput2.Name = "txtAnalogInput2"
        Me.txtAnalogInput2.ReadOnly = True
        Me.txtAnalogInput2.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput2.TabIndex = 426
        Me.txtAnalogInput2.Text = "0.000"
        '
        'btnAnalogInput2Read
        '
        Me.btnAnalogInput2Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput2Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput2Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput2Read.ButtonImage = Nothing
        Me.btnAnalogInput2Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput2Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput2Read.ButtonStateLock = False
        Me.btnAnalogInput2Read.ButtonText = "Read"
        Me.btnAnalogInput2Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput2Read.Location = New System.Drawing.Point(16, 158)
        Me.btnAnalogInput2Read.Name = "btnAnalogInput2Read"
        Me.btnAnalogInput2Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput2Read.TabIndex = 427
        '
        'lblAnalogInput3
        '
        Me.lblAnalogInput3.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput3.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput3.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput3.LabelText = "Analog Input 3"
        Me.lblAnalogInput3.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput3.Location = New System.Drawing.Point(6, 184)
        Me.lblAnalogInput3.Name = "lblAnalogInput3"
        Me.lblAnalogInput3.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput3.TabIndex = 428
        '
        'txtAnalogInput3
        '
        Me.txtAnalogInput3.Location = New System.Drawing.Point(58, 201)
        Me.txtAnalogInput3.Name = "txtAnalogInput3"
        Me.txtAnalogInput3.ReadOnly = True
        Me.txtAnalogInput3.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput3.TabIndex = 429
        Me.txtAnalogInput3.Text = "0.000"
        '
        'btnAnalogInput3Read
        '
        Me.btnAnalogInput3Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput3Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput3Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput3Read.ButtonImage = Nothing
        Me.btnAnalogInput3Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput3Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput3Read.ButtonStateLock = False
        Me.btnAnalogInput3Read.ButtonText = "Read"
        Me.btnAnalogInput3Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput3Read.Location = New System.Drawing.Point(16, 201)
        Me.btnAnalogInput3Read.Name = "btnAnalogInput3Read"
        Me.btnAnalogInput3Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput3Read.TabIndex = 430
        '
        'lblAnalogInput4
        '
        Me.lblAnalogInput4.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput4.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput4.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput4.LabelText = "Analog Input 4"
        Me.lblAnalogInput4.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput4.Location = New System.Drawing.Point(6, 227)
        Me.lblAnalogInput4.Name = "lblAnalogInput4"
        Me.lblAnalogInput4.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput4.TabIndex = 431
        '
        'txtAnalogInput4
        '
        Me.txtAnalogInput4.Location = New System.Drawing.Point(58, 244)
        Me.txtAnalogInput4.Name = "txtAnalogInput4"
        Me.txtAnalogInput4.ReadOnly = True
        Me.txtAnalogInput4.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput4.TabIndex = 432
        Me.txtAnalogInput4.Text = "0.000"
        '
        'btnAnalogInput4Read
        '
        Me.btnAnalogInput4Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput4Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput4Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput4Read.ButtonImage = Nothing
        Me.btnAnalogInput4Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput4Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput4Read.ButtonStateLock = False
        Me.btnAnalogInput4Read.ButtonText = "Read"
        Me.btnAnalogInput4Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput4Read.Location = New System.Drawing.Point(16, 244)
        Me.btnAnalogInput4Read.Name = "btnAnalogInput4Read"
        Me.btnAnalogInput4Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput4Read.TabIndex = 433
        '
        'lblAnalogInput5
        '
        Me.lblAnalogInput5.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput5.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput5.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput5.LabelText = "Analog Input 5"
        Me.lblAnalogInput5.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput5.Location = New System.Drawing.Point(6, 270)
        Me.lblAnalogInput5.Name = "lblAnalogInput5"
        Me.lblAnalogInput5.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput5.TabIndex = 434
        '
        'txtAnalogInput5
        '
        Me.txtAnalogInput5.Location = New System.Drawing.Point(58, 287)
        Me.txtAnalogInput5.Name = "txtAnalogInput5"
        Me.txtAnalogInput5.ReadOnly = True
        Me.txtAnalogInput5.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput5.TabIndex = 435
        Me.txtAnalogInput5.Text = "0.000"
        '
        'btnAnalogInput5Read
        '
        Me.btnAnalogInput5Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput5Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput5Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput5Read.ButtonImage = Nothing
        Me.btnAnalogInput5Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput5Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput5Read.ButtonStateLock = False
        Me.btnAnalogInput5Read.ButtonText = "Read"
        Me.btnAnalogInput5Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput5Read.Location = New System.Drawing.Point(16, 287)
        Me.btnAnalogInput5Read.Name = "btnAnalogInput5Read"
        Me.btnAnalogInput5Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput5Read.TabIndex = 436
        '
        'lblAnalogInput6
        '
        Me.lblAnalogInput6.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput6.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput6.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput6.LabelText = "Analog Input 6"
        Me.lblAnalogInput6.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput6.Location = New System.Drawing.Point(6, 313)
        Me.lblAnalogInput6.Name = "lblAnalogInput6"
        Me.lblAnalogInput6.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput6.TabIndex = 437
        '
        'txtAnalogInput6
        '
        Me.txtAnalogInput6.Location = New System.Drawing.Point(58, 330)
        Me.txtAnalogInput6.Name = "txtAnalogInput6"
        Me.txtAnalogInput6.ReadOnly = True
        Me.txtAnalogInput6.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput6.TabIndex = 438
        Me.txtAnalogInput6.Text = "0.000"
        '
        'btnAnalogInput6Read
        '
        Me.btnAnalogInput6Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput6Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput6Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput6Read.ButtonImage = Nothing
        Me.btnAnalogInput6Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput6Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput6Read.ButtonStateLock = False
        Me.btnAnalogInput6Read.ButtonText = "Read"
        Me.btnAnalogInput6Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput6Read.Location = New System.Drawing.Point(16, 330)
        Me.btnAnalogInput6Read.Name = "btnAnalogInput6Read"
        Me.btnAnalogInput6Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput6Read.TabIndex = 439
        '
        'lblAnalogInput7
        '
        Me.lblAnalogInput7.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput7.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput7.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput7.LabelText = "Analog Input 7"
        Me.lblAnalogInput7.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput7.Location = New System.Drawing.Point(6, 356)
        Me.lblAnalogInput7.Name = "lblAnalogInput7"
        Me.lblAnalogInput7.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput7.TabIndex = 440
        '
        'txtAnalogInput7
        '
        Me.txtAnalogInput7.Location = New System.Drawing.Point(58, 373)
        Me.txtAnalogInput7.Name = "txtAnalogInput7"
        Me.txtAnalogInput7.ReadOnly = True
        Me.txtAnalogInput7.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput7.TabIndex = 441
        Me.txtAnalogInput7.Text = "0.000"
        '
        'btnAnalogInput7Read
        '
        Me.btnAnalogInput7Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput7Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput7Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput7Read.ButtonImage = Nothing
        Me.btnAnalogInput7Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput7Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput7Read.ButtonStateLock = False
        Me.btnAnalogInput7Read.ButtonText = "Read"
        Me.btnAnalogInput7Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput7Read.Location = New System.Drawing.Point(16, 373)
        Me.btnAnalogInput7Read.Name = "btnAnalogInput7Read"
        Me.btnAnalogInput7Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput7Read.TabIndex = 442
        '
        'lblAnalogInput8
        '
        Me.lblAnalogInput8.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput8.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput8.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput8.LabelText = "Analog Input 8"
        Me.lblAnalogInput8.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput8.Location = New System.Drawing.Point(6, 399)
        Me.lblAnalogInput8.Name = "lblAnalogInput8"
        Me.lblAnalogInput8.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput8.TabIndex = 443
        '
        'txtAnalogInput8
        '
        Me.txtAnalogInput8.Location = New System.Drawing.Point(58, 416)
        Me.txtAnalogInput8.Name = "txtAnalogInput8"
        Me.txtAnalogInput8.ReadOnly = True
        Me.txtAnalogInput8.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput8.TabIndex = 444
        Me.txtAnalogInput8.Text = "0.000"
        '
        'btnAnalogInput8Read
        '
        Me.btnAnalogInput8Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput8Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput8Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput8Read.ButtonImage = Nothing
        Me.btnAnalogInput8Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput8Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput8Read.ButtonStateLock = False
        Me.btnAnalogInput8Read.ButtonText = "Read"
        Me.btnAnalogInput8Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput8Read.Location = New System.Drawing.Point(16, 416)
        Me.btnAnalogInput8Read.Name = "btnAnalogInput8Read"
        Me.btnAnalogInput8Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput8Read.TabIndex = 445
        '
        'lblAnalogInput9
        '
        Me.lblAnalogInput9.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput9.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput9.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput9.LabelText = "Analog Input 9"
        Me.lblAnalogInput9.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput9.Location = New System.Drawing.Point(6, 442)
        Me.lblAnalogInput9.Name = "lblAnalogInput9"
        Me.lblAnalogInput9.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput9.TabIndex = 446
        '
        'txtAnalogInput9
        '
        Me.txtAnalogInput9.Location = New System.Drawing.Point(58, 459)
        Me.txtAnalogInput9.Name = "txtAnalogInput9"
        Me.txtAnalogInput9.ReadOnly = True
        Me.txtAnalogInput9.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput9.TabIndex = 447
        Me.txtAnalogInput9.Text = "0.000"
        '
        'btnAnalogInput9Read
        '
        Me.btnAnalogInput9Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput9Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput9Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput9Read.ButtonImage = Nothing
        Me.btnAnalogInput9Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput9Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput9Read.ButtonStateLock = False
        Me.btnAnalogInput9Read.ButtonText = "Read"
        Me.btnAnalogInput9Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput9Read.Location = New System.Drawing.Point(16, 459)
        Me.btnAnalogInput9Read.Name = "btnAnalogInput9Read"
        Me.btnAnalogInput9Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput9Read.TabIndex = 448
        '
        'lblAnalogInput10
        '
        Me.lblAnalogInput10.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput10.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput10.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput10.LabelText = "Analog Input 10"
        Me.lblAnalogInput10.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput10.Location = New System.Drawing.Point(6, 485)
        Me.lblAnalogInput10.Name = "lblAnalogInput10"
        Me.lblAnalogInput10.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput10.TabIndex = 449
        '
        'txtAnalogInput10
        '
        Me.txtAnalogInput10.Location = New System.Drawing.Point(58, 502)
        Me.txtAnalogInput10.Name = "txtAnalogInput10"
        Me.txtAnalogInput10.ReadOnly = True
        Me.txtAnalogInput10.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput10.TabIndex = 450
        Me.txtAnalogInput10.Text = "0.000"
        '
        'btnAnalogInput10Read
        '
        Me.btnAnalogInput10Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput10Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput10Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput10Read.ButtonImage = Nothing
        Me.btnAnalogInput10Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput10Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput10Read.ButtonStateLock = False
        Me.btnAnalogInput10Read.ButtonText = "Read"
        Me.btnAnalogInput10Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput10Read.Location = New System.Drawing.Point(16, 502)
        Me.btnAnalogInput10Read.Name = "btnAnalogInput10Read"
        Me.btnAnalogInput10Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput10Read.TabIndex = 451
        '
        'lblAnalogInput11
        '
        Me.lblAnalogInput11.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput11.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput11.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput11.LabelText = "Analog Input 11"
        Me.lblAnalogInput11.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput11.Location = New System.Drawing.Point(6, 528)
        Me.lblAnalogInput11.Name = "lblAnalogInput11"
        Me.lblAnalogInput11.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput11.TabIndex = 452
        '
        'txtAnalogInput11
        '
        Me.txtAnalogInput11.Location = New System.Drawing.Point(58, 545)
        Me.txtAnalogInput11.Name = "txtAnalogInput11"
        Me.txtAnalogInput11.ReadOnly = True
        Me.txtAnalogInput11.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput11.TabIndex = 453
        Me.txtAnalogInput11.Text = "0.000"
        '
        'btnAnalogInput11Read
        '
        Me.btnAnalogInput11Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput11Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput11Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput11Read.ButtonImage = Nothing
        Me.btnAnalogInput11Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput11Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput11Read.ButtonStateLock = False
        Me.btnAnalogInput11Read.ButtonText = "Read"
        Me.btnAnalogInput11Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput11Read.Location = New System.Drawing.Point(16, 545)
        Me.btnAnalogInput11Read.Name = "btnAnalogInput11Read"
        Me.btnAnalogInput11Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput11Read.TabIndex = 454
        '
        'lblAnalogInput12
        '
        Me.lblAnalogInput12.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput12.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput12.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput12.LabelText = "Analog Input 12"
        Me.lblAnalogInput12.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput12.Location = New System.Drawing.Point(6, 571)
        Me.lblAnalogInput12.Name = "lblAnalogInput12"
        Me.lblAnalogInput12.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput12.TabIndex = 455
        '
        'txtAnalogInput12
        '
        Me.txtAnalogInput12.Location = New System.Drawing.Point(58, 588)
        Me.txtAnalogInput12.Name = "txtAnalogInput12"
        Me.txtAnalogInput12.ReadOnly = True
        Me.txtAnalogInput12.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput12.TabIndex = 456
        Me.txtAnalogInput12.Text = "0.000"
        '
        'btnAnalogInput12Read
        '
        Me.btnAnalogInput12Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput12Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput12Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput12Read.ButtonImage = Nothing
        Me.btnAnalogInput12Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput12Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput12Read.ButtonStateLock = False
        Me.btnAnalogInput12Read.ButtonText = "Read"
        Me.btnAnalogInput12Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput12Read.Location = New System.Drawing.Point(16, 588)
        Me.btnAnalogInput12Read.Name = "btnAnalogInput12Read"
        Me.btnAnalogInput12Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput12Read.TabIndex = 457
        '
        'lblAnalogInput13
        '
        Me.lblAnalogInput13.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput13.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput13.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput13.LabelText = "Analog Input 13"
        Me.lblAnalogInput13.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput13.Location = New System.Drawing.Point(6, 614)
        Me.lblAnalogInput13.Name = "lblAnalogInput13"
        Me.lblAnalogInput13.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput13.TabIndex = 458
        '
        'txtAnalogInput13
        '
        Me.txtAnalogInput13.Location = New System.Drawing.Point(58, 631)
        Me.txtAnalogInput13.Name = "txtAnalogInput13"
        Me.txtAnalogInput13.ReadOnly = True
        Me.txtAnalogInput13.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput13.TabIndex = 459
        Me.txtAnalogInput13.Text = "0.000"
        '
        'btnAnalogInput13Read
        '
        Me.btnAnalogInput13Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput13Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput13Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput13Read.ButtonImage = Nothing
        Me.btnAnalogInput13Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput13Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput13Read.ButtonStateLock = False
        Me.btnAnalogInput13Read.ButtonText = "Read"
        Me.btnAnalogInput13Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput13Read.Location = New System.Drawing.Point(16, 631)
        Me.btnAnalogInput13Read.Name = "btnAnalogInput13Read"
        Me.btnAnalogInput13Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput13Read.TabIndex = 460
        '
        'lblAnalogInput14
        '
        Me.lblAnalogInput14.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput14.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput14.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput14.LabelText = "Analog Input 14"
        Me.lblAnalogInput14.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput14.Location = New System.Drawing.Point(6, 657)
        Me.lblAnalogInput14.Name = "lblAnalogInput14"
        Me.lblAnalogInput14.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput14.TabIndex = 461
        '
        'txtAnalogInput14
        '
        Me.txtAnalogInput14.Location = New System.Drawing.Point(58, 674)
        Me.txtAnalogInput14.Name = "txtAnalogInput14"
        Me.txtAnalogInput14.ReadOnly = True
        Me.txtAnalogInput14.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput14.TabIndex = 462
        Me.txtAnalogInput14.Text = "0.000"
        '
        'btnAnalogInput14Read
        '
        Me.btnAnalogInput14Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput14Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput14Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput14Read.ButtonImage = Nothing
        Me.btnAnalogInput14Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput14Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput14Read.ButtonStateLock = False
        Me.btnAnalogInput14Read.ButtonText = "Read"
        Me.btnAnalogInput14Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput14Read.Location = New System.Drawing.Point(16, 674)
        Me.btnAnalogInput14Read.Name = "btnAnalogInput14Read"
        Me.btnAnalogInput14Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput14Read.TabIndex = 463
        '
        'lblAnalogInput15
        '
        Me.lblAnalogInput15.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAnalogInput15.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAnalogInput15.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAnalogInput15.LabelText = "Analog Input 15"
        Me.lblAnalogInput15.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogInput15.Location = New System.Drawing.Point(6, 700)
        Me.lblAnalogInput15.Name = "lblAnalogInput15"
        Me.lblAnalogInput15.Size = New System.Drawing.Size(100, 16)
        Me.lblAnalogInput15.TabIndex = 464
        '
        'txtAnalogInput15
        '
        Me.txtAnalogInput15.Location = New System.Drawing.Point(58, 717)
        Me.txtAnalogInput15.Name = "txtAnalogInput15"
        Me.txtAnalogInput15.ReadOnly = True
        Me.txtAnalogInput15.Size = New System.Drawing.Size(48, 20)
        Me.txtAnalogInput15.TabIndex = 465
        Me.txtAnalogInput15.Text = "0.000"
        '
        'btnAnalogInput15Read
        '
        Me.btnAnalogInput15Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnalogInput15Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnalogInput15Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnalogInput15Read.ButtonImage = Nothing
        Me.btnAnalogInput15Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput15Read.ButtonState = dragonGB.dragonGB.States.ENABLED
        Me.btnAnalogInput15Read.ButtonStateLock = False
        Me.btnAnalogInput15Read.ButtonText = "Read"
        Me.btnAnalogInput15Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnalogInput15Read.Location = New System.Drawing.Point(16, 717)
        Me.btnAnalogInput15Read.Name = "btnAnalogInput15Read"
        Me.btnAnalogInput15Read.Size = New System.Drawing.Size(40, 20)
        Me.btnAnalogInput15Read.TabIndex = 466
        '
        'btnGetAnalogInputAll
        '
        Me.btnGetAnalogInputAll.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnGetAnalogInputAll.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
    End Sub

End Class
