Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.btnGetAnalogInputAll.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnGetAnalogInputAll.ButtonImage = Nothing
        Me.btnGetAnalogInputAll.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnGetAnalogInputAll.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnGetAnalogInputAll.ButtonStateLock = False
        Me.btnGetAnalogInputAll.ButtonText = "Read All"
        Me.btnGetAnalogInputAll.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnGetAnalogInputAll.Location = New System.Drawing.Point(6, 21)
        Me.btnGetAnalogInputAll.Name = "btnGetAnalogInputAll"
        Me.btnGetAnalogInputAll.Size = New System.Drawing.Size(100, 20)
        Me.btnGetAnalogInputAll.TabIndex = 467
        '
        'btnAnaologOutputResetAll
        '
        Me.btnAnaologOutputResetAll.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAnaologOutputResetAll.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnAnaologOutputResetAll.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnAnaologOutputResetAll.ButtonImage = Nothing
        Me.btnAnaologOutputResetAll.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnaologOutputResetAll.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnAnaologOutputResetAll.ButtonStateLock = False
        Me.btnAnaologOutputResetAll.ButtonText = "Reset All"
        Me.btnAnaologOutputResetAll.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAnaologOutputResetAll.Location = New System.Drawing.Point(6, 21)
        Me.btnAnaologOutputResetAll.Name = "btnAnaologOutputResetAll"
        Me.btnAnaologOutputResetAll.Size = New System.Drawing.Size(200, 20)
        Me.btnAnaologOutputResetAll.TabIndex = 468
        '
        'btnGetDigitalInputAll
        '
        Me.btnGetDigitalInputAll.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnGetDigitalInputAll.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnGetDigitalInputAll.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnGetDigitalInputAll.ButtonImage = Nothing
        Me.btnGetDigitalInputAll.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnGetDigitalInputAll.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnGetDigitalInputAll.ButtonStateLock = False
        Me.btnGetDigitalInputAll.ButtonText = "Read All"
        Me.btnGetDigitalInputAll.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnGetDigitalInputAll.Location = New System.Drawing.Point(6, 21)
        Me.btnGetDigitalInputAll.Name = "btnGetDigitalInputAll"
        Me.btnGetDigitalInputAll.Size = New System.Drawing.Size(100, 20)
        Me.btnGetDigitalInputAll.TabIndex = 472
        '
        'lblDigitalInput0
        '
        Me.lblDigitalInput0.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput0.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput0.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput0.LabelText = "Digital Input 0"
        Me.lblDigitalInput0.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput0.Location = New System.Drawing.Point(6, 55)
        Me.lblDigitalInput0.Name = "lblDigitalInput0"
        Me.lblDigitalInput0.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput0.TabIndex = 469
        '
        'txtDigitalInput0
        '
        Me.txtDigitalInput0.AcceptsReturn = True
        Me.txtDigitalInput0.Location = New System.Drawing.Point(58, 72)
        Me.txtDigitalInput0.Name = "txtDigitalInput0"
        Me.txtDigitalInput0.ReadOnly = True
        Me.txtDigitalInput0.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput0.TabIndex = 470
        Me.txtDigitalInput0.Text = "0"
        '
        'btnDigitalInput0Read
        '
        Me.btnDigitalInput0Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput0Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput0Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput0Read.ButtonImage = Nothing
        Me.btnDigitalInput0Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput0Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput0Read.ButtonStateLock = False
        Me.btnDigitalInput0Read.ButtonText = "Read"
        Me.btnDigitalInput0Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput0Read.Location = New System.Drawing.Point(16, 72)
        Me.btnDigitalInput0Read.Name = "btnDigitalInput0Read"
        Me.btnDigitalInput0Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput0Read.TabIndex = 471
        '
        'lblDigitalInput1
        '
        Me.lblDigitalInput1.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput1.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput1.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput1.LabelText = "Digital Input 1"
        Me.lblDigitalInput1.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput1.Location = New System.Drawing.Point(6, 98)
        Me.lblDigitalInput1.Name = "lblDigitalInput1"
        Me.lblDigitalInput1.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput1.TabIndex = 473
        '
        'txtDigitalInput1
        '
        Me.txtDigitalInput1.Location = New System.Drawing.Point(58, 115)
        Me.txtDigitalInput1.Name = "txtDigitalInput1"
        Me.txtDigitalInput1.ReadOnly = True
        Me.txtDigitalInput1.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput1.TabIndex = 474
        Me.txtDigitalInput1.Text = "0"
        '
        'btnDigitalInput1Read
        '
        Me.btnDigitalInput1Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput1Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput1Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput1Read.ButtonImage = Nothing
        Me.btnDigitalInput1Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput1Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput1Read.ButtonStateLock = False
        Me.btnDigitalInput1Read.ButtonText = "Read"
        Me.btnDigitalInput1Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput1Read.Location = New System.Drawing.Point(16, 115)
        Me.btnDigitalInput1Read.Name = "btnDigitalInput1Read"
        Me.btnDigitalInput1Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput1Read.TabIndex = 475
        '
        'lblDigitalInput2
        '
        Me.lblDigitalInput2.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput2.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput2.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput2.LabelText = "Digital Input 2"
        Me.lblDigitalInput2.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput2.Location = New System.Drawing.Point(6, 141)
        Me.lblDigitalInput2.Name = "lblDigitalInput2"
        Me.lblDigitalInput2.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput2.TabIndex = 476
        '
        'txtDigitalInput2
        '
        Me.txtDigitalInput2.Location = New System.Drawing.Point(58, 158)
        Me.txtDigitalInput2.Name = "txtDigitalInput2"
        Me.txtDigitalInput2.ReadOnly = True
        Me.txtDigitalInput2.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput2.TabIndex = 477
        Me.txtDigitalInput2.Text = "0"
        '
        'btnDigitalInput2Read
        '
        Me.btnDigitalInput2Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput2Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput2Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput2Read.ButtonImage = Nothing
        Me.btnDigitalInput2Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput2Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput2Read.ButtonStateLock = False
        Me.btnDigitalInput2Read.ButtonText = "Read"
        Me.btnDigitalInput2Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput2Read.Location = New System.Drawing.Point(16, 158)
        Me.btnDigitalInput2Read.Name = "btnDigitalInput2Read"
        Me.btnDigitalInput2Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput2Read.TabIndex = 478
        '
        'lblDigitalInput3
        '
        Me.lblDigitalInput3.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput3.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput3.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput3.LabelText = "Digital Input 3"
        Me.lblDigitalInput3.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput3.Location = New System.Drawing.Point(6, 184)
        Me.lblDigitalInput3.Name = "lblDigitalInput3"
        Me.lblDigitalInput3.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput3.TabIndex = 479
        '
        'txtDigitalInput3
        '
        Me.txtDigitalInput3.Location = New System.Drawing.Point(58, 201)
        Me.txtDigitalInput3.Name = "txtDigitalInput3"
        Me.txtDigitalInput3.ReadOnly = True
        Me.txtDigitalInput3.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput3.TabIndex = 480
        Me.txtDigitalInput3.Text = "0"
        '
        'btnDigitalInput3Read
        '
        Me.btnDigitalInput3Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput3Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput3Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput3Read.ButtonImage = Nothing
        Me.btnDigitalInput3Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput3Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput3Read.ButtonStateLock = False
        Me.btnDigitalInput3Read.ButtonText = "Read"
        Me.btnDigitalInput3Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput3Read.Location = New System.Drawing.Point(16, 201)
        Me.btnDigitalInput3Read.Name = "btnDigitalInput3Read"
        Me.btnDigitalInput3Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput3Read.TabIndex = 481
        '
        'lblDigitalInput7
        '
        Me.lblDigitalInput7.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput7.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput7.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput7.LabelText = "Digital Input 7"
        Me.lblDigitalInput7.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput7.Location = New System.Drawing.Point(6, 356)
        Me.lblDigitalInput7.Name = "lblDigitalInput7"
        Me.lblDigitalInput7.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput7.TabIndex = 491
        '
        'txtDigitalInput7
        '
        Me.txtDigitalInput7.Location = New System.Drawing.Point(58, 373)
        Me.txtDigitalInput7.Name = "txtDigitalInput7"
        Me.txtDigitalInput7.ReadOnly = True
        Me.txtDigitalInput7.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput7.TabIndex = 492
        Me.txtDigitalInput7.Text = "0"
        '
        'btnDigitalInput7Read
        '
        Me.btnDigitalInput7Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput7Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput7Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput7Read.ButtonImage = Nothing
        Me.btnDigitalInput7Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput7Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput7Read.ButtonStateLock = False
        Me.btnDigitalInput7Read.ButtonText = "Read"
        Me.btnDigitalInput7Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput7Read.Location = New System.Drawing.Point(16, 373)
        Me.btnDigitalInput7Read.Name = "btnDigitalInput7Read"
        Me.btnDigitalInput7Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput7Read.TabIndex = 493
        '
        'lblDigitalInput6
        '
        Me.lblDigitalInput6.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput6.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput6.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput6.LabelText = "Digital Input 6"
        Me.lblDigitalInput6.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput6.Location = New System.Drawing.Point(6, 313)
        Me.lblDigitalInput6.Name = "lblDigitalInput6"
        Me.lblDigitalInput6.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput6.TabIndex = 488
        '
        'txtDigitalInput6
        '
        Me.txtDigitalInput6.Location = New System.Drawing.Point(58, 330)
        Me.txtDigitalInput6.Name = "txtDigitalInput6"
        Me.txtDigitalInput6.ReadOnly = True
        Me.txtDigitalInput6.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput6.TabIndex = 489
        Me.txtDigitalInput6.Text = "0"
        '
        'btnDigitalInput6Read
        '
        Me.btnDigitalInput6Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput6Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput6Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput6Read.ButtonImage = Nothing
        Me.btnDigitalInput6Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput6Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput6Read.ButtonStateLock = False
        Me.btnDigitalInput6Read.ButtonText = "Read"
        Me.btnDigitalInput6Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput6Read.Location = New System.Drawing.Point(16, 330)
        Me.btnDigitalInput6Read.Name = "btnDigitalInput6Read"
        Me.btnDigitalInput6Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput6Read.TabIndex = 490
        '
        'lblDigitalInput5
        '
        Me.lblDigitalInput5.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput5.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput5.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput5.LabelText = "Digital Input 5"
        Me.lblDigitalInput5.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput5.Location = New System.Drawing.Point(6, 270)
        Me.lblDigitalInput5.Name = "lblDigitalInput5"
        Me.lblDigitalInput5.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput5.TabIndex = 485
        '
        'txtDigitalInput5
        '
        Me.txtDigitalInput5.Location = New System.Drawing.Point(58, 287)
        Me.txtDigitalInput5.Name = "txtDigitalInput5"
        Me.txtDigitalInput5.ReadOnly = True
        Me.txtDigitalInput5.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput5.TabIndex = 486
        Me.txtDigitalInput5.Text = "0"
        '
        'btnDigitalInput5Read
        '
        Me.btnDigitalInput5Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput5Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput5Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput5Read.ButtonImage = Nothing
        Me.btnDigitalInput5Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput5Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput5Read.ButtonStateLock = False
        Me.btnDigitalInput5Read.ButtonText = "Read"
        Me.btnDigitalInput5Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput5Read.Location = New System.Drawing.Point(16, 287)
        Me.btnDigitalInput5Read.Name = "btnDigitalInput5Read"
        Me.btnDigitalInput5Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput5Read.TabIndex = 487
        '
        'lblDigitalInput4
        '
        Me.lblDigitalInput4.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput4.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput4.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput4.LabelText = "Digital Input 4"
        Me.lblDigitalInput4.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput4.Location = New System.Drawing.Point(6, 227)
        Me.lblDigitalInput4.Name = "lblDigitalInput4"
        Me.lblDigitalInput4.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput4.TabIndex = 482
        '
        'txtDigitalInput4
        '
        Me.txtDigitalInput4.Location = New System.Drawing.Point(58, 244)
        Me.txtDigitalInput4.Name = "txtDigitalInput4"
        Me.txtDigitalInput4.ReadOnly = True
        Me.txtDigitalInput4.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput4.TabIndex = 483
        Me.txtDigitalInput4.Text = "0"
        '
        'btnDigitalInput4Read
        '
        Me.btnDigitalInput4Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput4Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput4Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput4Read.ButtonImage = Nothing
        Me.btnDigitalInput4Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput4Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput4Read.ButtonStateLock = False
        Me.btnDigitalInput4Read.ButtonText = "Read"
        Me.btnDigitalInput4Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput4Read.Location = New System.Drawing.Point(16, 244)
        Me.btnDigitalInput4Read.Name = "btnDigitalInput4Read"
        Me.btnDigitalInput4Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput4Read.TabIndex = 484
        '
        'lblDigitalInput11
        '
        Me.lblDigitalInput11.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput11.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput11.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput11.LabelText = "Digital Input 11"
        Me.lblDigitalInput11.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput11.Location = New System.Drawing.Point(6, 528)
        Me.lblDigitalInput11.Name = "lblDigitalInput11"
        Me.lblDigitalInput11.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput11.TabIndex = 503
        '
        'txtDigitalInput11
        '
        Me.txtDigitalInput11.Location = New System.Drawing.Point(58, 545)
        Me.txtDigitalInput11.Name = "txtDigitalInput11"
        Me.txtDigitalInput11.ReadOnly = True
        Me.txtDigitalInput11.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput11.TabIndex = 504
        Me.txtDigitalInput11.Text = "0"
        '
        'btnDigitalInput11Read
        '
        Me.btnDigitalInput11Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput11Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput11Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput11Read.ButtonImage = Nothing
        Me.btnDigitalInput11Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput11Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput11Read.ButtonStateLock = False
        Me.btnDigitalInput11Read.ButtonText = "Read"
        Me.btnDigitalInput11Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput11Read.Location = New System.Drawing.Point(16, 545)
        Me.btnDigitalInput11Read.Name = "btnDigitalInput11Read"
        Me.btnDigitalInput11Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput11Read.TabIndex = 505
        '
        'lblDigitalInput10
        '
        Me.lblDigitalInput10.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput10.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput10.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput10.LabelText = "Digital Input 10"
        Me.lblDigitalInput10.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput10.Location = New System.Drawing.Point(6, 485)
        Me.lblDigitalInput10.Name = "lblDigitalInput10"
        Me.lblDigitalInput10.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput10.TabIndex = 500
        '
        'txtDigitalInput10
        '
        Me.txtDigitalInput10.Location = New System.Drawing.Point(58, 502)
        Me.txtDigitalInput10.Name = "txtDigitalInput10"
        Me.txtDigitalInput10.ReadOnly = True
        Me.txtDigitalInput10.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput10.TabIndex = 501
        Me.txtDigitalInput10.Text = "0"
        '
        'btnDigitalInput10Read
        '
        Me.btnDigitalInput10Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput10Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput10Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput10Read.ButtonImage = Nothing
        Me.btnDigitalInput10Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput10Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput10Read.ButtonStateLock = False
        Me.btnDigitalInput10Read.ButtonText = "Read"
        Me.btnDigitalInput10Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput10Read.Location = New System.Drawing.Point(16, 502)
        Me.btnDigitalInput10Read.Name = "btnDigitalInput10Read"
        Me.btnDigitalInput10Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput10Read.TabIndex = 502
        '
        'lblDigitalInput9
        '
        Me.lblDigitalInput9.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput9.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput9.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput9.LabelText = "Digital Input 9"
        Me.lblDigitalInput9.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput9.Location = New System.Drawing.Point(6, 442)
        Me.lblDigitalInput9.Name = "lblDigitalInput9"
        Me.lblDigitalInput9.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput9.TabIndex = 497
        '
        'txtDigitalInput9
        '
        Me.txtDigitalInput9.Location = New System.Drawing.Point(58, 459)
        Me.txtDigitalInput9.Name = "txtDigitalInput9"
        Me.txtDigitalInput9.ReadOnly = True
        Me.txtDigitalInput9.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput9.TabIndex = 498
        Me.txtDigitalInput9.Text = "0"
        '
        'btnDigitalInput9Read
        '
        Me.btnDigitalInput9Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput9Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput9Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput9Read.ButtonImage = Nothing
        Me.btnDigitalInput9Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput9Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput9Read.ButtonStateLock = False
        Me.btnDigitalInput9Read.ButtonText = "Read"
        Me.btnDigitalInput9Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput9Read.Location = New System.Drawing.Point(16, 459)
        Me.btnDigitalInput9Read.Name = "btnDigitalInput9Read"
        Me.btnDigitalInput9Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput9Read.TabIndex = 499
        '
        'lblDigitalInput8
        '
        Me.lblDigitalInput8.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput8.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput8.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput8.LabelText = "Digital Input 8"
        Me.lblDigitalInput8.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput8.Location = New System.Drawing.Point(6, 399)
        Me.lblDigitalInput8.Name = "lblDigitalInput8"
        Me.lblDigitalInput8.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput8.TabIndex = 494
        '
        'txtDigitalInput8
        '
        Me.txtDigitalInput8.Location = New System.Drawing.Point(58, 416)
        Me.txtDigitalInput8.Name = "txtDigitalInput8"
        Me.txtDigitalInput8.ReadOnly = True
        Me.txtDigitalInput8.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput8.TabIndex = 495
        Me.txtDigitalInput8.Text = "0"
        '
        'btnDigitalInput8Read
        '
        Me.btnDigitalInput8Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput8Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput8Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput8Read.ButtonImage = Nothing
        Me.btnDigitalInput8Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput8Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput8Read.ButtonStateLock = False
        Me.btnDigitalInput8Read.ButtonText = "Read"
        Me.btnDigitalInput8Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput8Read.Location = New System.Drawing.Point(16, 416)
        Me.btnDigitalInput8Read.Name = "btnDigitalInput8Read"
        Me.btnDigitalInput8Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput8Read.TabIndex = 496
        '
        'lblDigitalInput15
        '
        Me.lblDigitalInput15.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput15.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput15.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput15.LabelText = "Digital Input 15"
        Me.lblDigitalInput15.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput15.Location = New System.Drawing.Point(6, 700)
        Me.lblDigitalInput15.Name = "lblDigitalInput15"
        Me.lblDigitalInput15.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput15.TabIndex = 515
        '
        'txtDigitalInput15
        '
        Me.txtDigitalInput15.Location = New System.Drawing.Point(58, 717)
        Me.txtDigitalInput15.Name = "txtDigitalInput15"
        Me.txtDigitalInput15.ReadOnly = True
        Me.txtDigitalInput15.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput15.TabIndex = 516
        Me.txtDigitalInput15.Text = "0"
        '
        'btnDigitalInput15Read
        '
        Me.btnDigitalInput15Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput15Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput15Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput15Read.ButtonImage = Nothing
        Me.btnDigitalInput15Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput15Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput15Read.ButtonStateLock = False
        Me.btnDigitalInput15Read.ButtonText = "Read"
        Me.btnDigitalInput15Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput15Read.Location = New System.Drawing.Point(16, 717)
        Me.btnDigitalInput15Read.Name = "btnDigitalInput15Read"
        Me.btnDigitalInput15Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput15Read.TabIndex = 517
        '
        'lblDigitalInput14
        '
        Me.lblDigitalInput14.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput14.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput14.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput14.LabelText = "Digital Input 14"
        Me.lblDigitalInput14.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput14.Location = New System.Drawing.Point(6, 657)
        Me.lblDigitalInput14.Name = "lblDigitalInput14"
        Me.lblDigitalInput14.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput14.TabIndex = 512
        '
        'txtDigitalInput14
        '
        Me.txtDigitalInput14.Location = New System.Drawing.Point(58, 674)
        Me.txtDigitalInput14.Name = "txtDigitalInput14"
        Me.txtDigitalInput14.ReadOnly = True
        Me.txtDigitalInput14.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput14.TabIndex = 513
        Me.txtDigitalInput14.Text = "0"
        '
        'btnDigitalInput14Read
        '
        Me.btnDigitalInput14Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput14Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput14Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput14Read.ButtonImage = Nothing
        Me.btnDigitalInput14Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput14Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput14Read.ButtonStateLock = False
        Me.btnDigitalInput14Read.ButtonText = "Read"
        Me.btnDigitalInput14Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput14Read.Location = New System.Drawing.Point(16, 674)
        Me.btnDigitalInput14Read.Name = "btnDigitalInput14Read"
        Me.btnDigitalInput14Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput14Read.TabIndex = 514
        '
        'lblDigitalInput13
        '
        Me.lblDigitalInput13.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput13.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput13.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput13.LabelText = "Digital Input 13"
        Me.lblDigitalInput13.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput13.Location = New System.Drawing.Point(6, 614)
        Me.lblDigitalInput13.Name = "lblDigitalInput13"
        Me.lblDigitalInput13.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput13.TabIndex = 509
        '
        'txtDigitalInput13
        '
        Me.txtDigitalInput13.Location = New System.Drawing.Point(58, 631)
        Me.txtDigitalInput13.Name = "txtDigitalInput13"
        Me.txtDigitalInput13.ReadOnly = True
        Me.txtDigitalInput13.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput13.TabIndex = 510
        Me.txtDigitalInput13.Text = "0"
        '
        'btnDigitalInput13Read
        '
        Me.btnDigitalInput13Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput13Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput13Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput13Read.ButtonImage = Nothing
        Me.btnDigitalInput13Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput13Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput13Read.ButtonStateLock = False
        Me.btnDigitalInput13Read.ButtonText = "Read"
        Me.btnDigitalInput13Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput13Read.Location = New System.Drawing.Point(16, 631)
        Me.btnDigitalInput13Read.Name = "btnDigitalInput13Read"
        Me.btnDigitalInput13Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput13Read.TabIndex = 511
        '
        'lblDigitalInput12
        '
        Me.lblDigitalInput12.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalInput12.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalInput12.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalInput12.LabelText = "Digital Input 12"
        Me.lblDigitalInput12.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalInput12.Location = New System.Drawing.Point(6, 571)
        Me.lblDigitalInput12.Name = "lblDigitalInput12"
        Me.lblDigitalInput12.Size = New System.Drawing.Size(100, 16)
        Me.lblDigitalInput12.TabIndex = 506
        '
        'txtDigitalInput12
        '
        Me.txtDigitalInput12.Location = New System.Drawing.Point(58, 588)
        Me.txtDigitalInput12.Name = "txtDigitalInput12"
        Me.txtDigitalInput12.ReadOnly = True
        Me.txtDigitalInput12.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalInput12.TabIndex = 507
        Me.txtDigitalInput12.Text = "0"
        '
        'btnDigitalInput12Read
        '
        Me.btnDigitalInput12Read.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalInput12Read.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalInput12Read.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalInput12Read.ButtonImage = Nothing
        Me.btnDigitalInput12Read.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput12Read.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalInput12Read.ButtonStateLock = False
        Me.btnDigitalInput12Read.ButtonText = "Read"
        Me.btnDigitalInput12Read.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalInput12Read.Location = New System.Drawing.Point(16, 588)
        Me.btnDigitalInput12Read.Name = "btnDigitalInput12Read"
        Me.btnDigitalInput12Read.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalInput12Read.TabIndex = 508
        '
        'btnDigitalOutputSetAll
        '
        Me.btnDigitalOutputSetAll.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutputSetAll.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutputSetAll.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutputSetAll.ButtonImage = Nothing
        Me.btnDigitalOutputSetAll.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutputSetAll.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalOutputSetAll.ButtonStateLock = False
        Me.btnDigitalOutputSetAll.ButtonText = "Set All"
        Me.btnDigitalOutputSetAll.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutputSetAll.Location = New System.Drawing.Point(83, 21)
        Me.btnDigitalOutputSetAll.Name = "btnDigitalOutputSetAll"
        Me.btnDigitalOutputSetAll.Size = New System.Drawing.Size(60, 20)
        Me.btnDigitalOutputSetAll.TabIndex = 521
        '
        'lblDigitalOutput0
        '
        Me.lblDigitalOutput0.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput0.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput0.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput0.LabelText = "Digital Output 0"
        Me.lblDigitalOutput0.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput0.Location = New System.Drawing.Point(6, 55)
        Me.lblDigitalOutput0.Name = "lblDigitalOutput0"
        Me.lblDigitalOutput0.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput0.TabIndex = 518
        '
        'txtDigitalOutput0
        '
        Me.txtDigitalOutput0.Location = New System.Drawing.Point(101, 72)
        Me.txtDigitalOutput0.Name = "txtDigitalOutput0"
        Me.txtDigitalOutput0.ReadOnly = True
        Me.txtDigitalOutput0.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput0.TabIndex = 519
        Me.txtDigitalOutput0.Text = "0"
        '
        'btnDigitalOutputClearAll
        '
        Me.btnDigitalOutputClearAll.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutputClearAll.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutputClearAll.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutputClearAll.ButtonImage = Nothing
        Me.btnDigitalOutputClearAll.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutputClearAll.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalOutputClearAll.ButtonStateLock = False
        Me.btnDigitalOutputClearAll.ButtonText = "Clear All"
        Me.btnDigitalOutputClearAll.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutputClearAll.Location = New System.Drawing.Point(12, 21)
        Me.btnDigitalOutputClearAll.Name = "btnDigitalOutputClearAll"
        Me.btnDigitalOutputClearAll.Size = New System.Drawing.Size(60, 20)
        Me.btnDigitalOutputClearAll.TabIndex = 522
        '
        'btnDigitalOutput0Clear
        '
        Me.btnDigitalOutput0Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput0Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput0Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput0Clear.ButtonImage = Nothing
        Me.btnDigitalOutput0Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput0Clear.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalOutput0Clear.ButtonStateLock = False
        Me.btnDigitalOutput0Clear.ButtonText = "Clear"
        Me.btnDigitalOutput0Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput0Clear.Location = New System.Drawing.Point(16, 72)
        Me.btnDigitalOutput0Clear.Name = "btnDigitalOutput0Clear"
        Me.btnDigitalOutput0Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput0Clear.TabIndex = 520
        '
        'btnDigitalOutput0Set
        '
        Me.btnDigitalOutput0Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput0Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput0Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput0Set.ButtonImage = Nothing
        Me.btnDigitalOutput0Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput0Set.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalOutput0Set.ButtonStateLock = False
        Me.btnDigitalOutput0Set.ButtonText = "Set"
        Me.btnDigitalOutput0Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput0Set.Location = New System.Drawing.Point(59, 72)
        Me.btnDigitalOutput0Set.Name = "btnDigitalOutput0Set"
        Me.btnDigitalOutput0Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput0Set.TabIndex = 523
        '
        'btnDigitalOutput1Set
        '
        Me.btnDigitalOutput1Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput1Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput1Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput1Set.ButtonImage = Nothing
        Me.btnDigitalOutput1Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput1Set.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalOutput1Set.ButtonStateLock = False
        Me.btnDigitalOutput1Set.ButtonText = "Set"
        Me.btnDigitalOutput1Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput1Set.Location = New System.Drawing.Point(59, 115)
        Me.btnDigitalOutput1Set.Name = "btnDigitalOutput1Set"
        Me.btnDigitalOutput1Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput1Set.TabIndex = 527
        '
        'lblDigitalOutput1
        '
        Me.lblDigitalOutput1.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput1.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput1.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput1.LabelText = "Digital Output 1"
        Me.lblDigitalOutput1.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput1.Location = New System.Drawing.Point(6, 98)
        Me.lblDigitalOutput1.Name = "lblDigitalOutput1"
        Me.lblDigitalOutput1.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput1.TabIndex = 524
        '
        'txtDigitalOutput1
        '
        Me.txtDigitalOutput1.Location = New System.Drawing.Point(101, 115)
        Me.txtDigitalOutput1.Name = "txtDigitalOutput1"
        Me.txtDigitalOutput1.ReadOnly = True
        Me.txtDigitalOutput1.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput1.TabIndex = 525
        Me.txtDigitalOutput1.Text = "0"
        '
        'btnDigitalOutput1Clear
        '
        Me.btnDigitalOutput1Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput1Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput1Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput1Clear.ButtonImage = Nothing
        Me.btnDigitalOutput1Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput1Clear.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalOutput1Clear.ButtonStateLock = False
        Me.btnDigitalOutput1Clear.ButtonText = "Clear"
        Me.btnDigitalOutput1Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput1Clear.Location = New System.Drawing.Point(16, 115)
        Me.btnDigitalOutput1Clear.Name = "btnDigitalOutput1Clear"
        Me.btnDigitalOutput1Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput1Clear.TabIndex = 526
        '
        'btnDigitalOutput2Set
        '
        Me.btnDigitalOutput2Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput2Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput2Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput2Set.ButtonImage = Nothing
        Me.btnDigitalOutput2Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput2Set.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDigitalOutput2Set.ButtonStateLock = False
        Me.btnDigitalOutput2Set.ButtonText = "Set"
        Me.btnDigitalOutput2Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput2Set.Location = New System.Drawing.Point(59, 158)
        Me.btnDigitalOutput2Set.Name = "btnDigitalOutput2Set"
        Me.btnDigitalOutput2Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput2Set.TabIndex = 531
        '
        'lblDigitalOutput2
        '
        Me.lblDigitalOutput2.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput2.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput2.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput2.LabelText = "Digital Output 2"
        Me.lblDigitalOutput2.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput2.Location = New System.Drawing.Point(6, 141)
        Me.lblDigitalOutput2.Name = "lblDigitalOutput2"
        Me.lblDigitalOutput2.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput2.TabIndex = 528
        '
        'txtDigitalOutput2
        '
        Me.txtDigitalOutput2.Location = New System.Drawing.Point(101, 158)
        Me.txtDigitalOutput2.Name = "txtDigitalOutput2"
        Me.txtDigitalOutput2.ReadOnly = True
        Me.txtDigitalOutput2.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput2.TabIndex = 529
        Me.txtDigitalOutput2.Text = "0"
        '
        'btnDigitalOutput2Clear
        '
        Me.btnDigitalOutput2Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput2Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput2Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput2Clear.ButtonImage = Nothing
        Me.btnDigitalOutput2Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
