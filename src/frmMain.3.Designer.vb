Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'btnDigitalOutput2Clear
        '
        Me.btnDigitalOutput2Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput2Clear.ButtonStateLock = False
        Me.btnDigitalOutput2Clear.ButtonText = "Clear"
        Me.btnDigitalOutput2Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput2Clear.Location = New System.Drawing.Point(16, 158)
        Me.btnDigitalOutput2Clear.Name = "btnDigitalOutput2Clear"
        Me.btnDigitalOutput2Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput2Clear.TabIndex = 530
        '
        'btnDigitalOutput3Set
        '
        Me.btnDigitalOutput3Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput3Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput3Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput3Set.ButtonImage = Nothing
        Me.btnDigitalOutput3Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput3Set.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput3Set.ButtonStateLock = False
        Me.btnDigitalOutput3Set.ButtonText = "Set"
        Me.btnDigitalOutput3Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput3Set.Location = New System.Drawing.Point(59, 201)
        Me.btnDigitalOutput3Set.Name = "btnDigitalOutput3Set"
        Me.btnDigitalOutput3Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput3Set.TabIndex = 535
        '
        'lblDigitalOutput3
        '
        Me.lblDigitalOutput3.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput3.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput3.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput3.LabelText = "Digital Output 3"
        Me.lblDigitalOutput3.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput3.Location = New System.Drawing.Point(6, 184)
        Me.lblDigitalOutput3.Name = "lblDigitalOutput3"
        Me.lblDigitalOutput3.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput3.TabIndex = 532
        '
        'txtDigitalOutput3
        '
        Me.txtDigitalOutput3.Location = New System.Drawing.Point(101, 201)
        Me.txtDigitalOutput3.Name = "txtDigitalOutput3"
        Me.txtDigitalOutput3.ReadOnly = True
        Me.txtDigitalOutput3.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput3.TabIndex = 533
        Me.txtDigitalOutput3.Text = "0"
        '
        'btnDigitalOutput3Clear
        '
        Me.btnDigitalOutput3Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput3Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput3Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput3Clear.ButtonImage = Nothing
        Me.btnDigitalOutput3Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput3Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput3Clear.ButtonStateLock = False
        Me.btnDigitalOutput3Clear.ButtonText = "Clear"
        Me.btnDigitalOutput3Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput3Clear.Location = New System.Drawing.Point(16, 201)
        Me.btnDigitalOutput3Clear.Name = "btnDigitalOutput3Clear"
        Me.btnDigitalOutput3Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput3Clear.TabIndex = 534
        '
        'btnDigitalOutput7Set
        '
        Me.btnDigitalOutput7Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput7Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput7Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput7Set.ButtonImage = Nothing
        Me.btnDigitalOutput7Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput7Set.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput7Set.ButtonStateLock = False
        Me.btnDigitalOutput7Set.ButtonText = "Set"
        Me.btnDigitalOutput7Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput7Set.Location = New System.Drawing.Point(59, 373)
        Me.btnDigitalOutput7Set.Name = "btnDigitalOutput7Set"
        Me.btnDigitalOutput7Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput7Set.TabIndex = 551
        '
        'lblDigitalOutput7
        '
        Me.lblDigitalOutput7.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput7.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput7.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput7.LabelText = "Digital Output 7"
        Me.lblDigitalOutput7.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput7.Location = New System.Drawing.Point(6, 356)
        Me.lblDigitalOutput7.Name = "lblDigitalOutput7"
        Me.lblDigitalOutput7.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput7.TabIndex = 548
        '
        'txtDigitalOutput7
        '
        Me.txtDigitalOutput7.Location = New System.Drawing.Point(101, 373)
        Me.txtDigitalOutput7.Name = "txtDigitalOutput7"
        Me.txtDigitalOutput7.ReadOnly = True
        Me.txtDigitalOutput7.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput7.TabIndex = 549
        Me.txtDigitalOutput7.Text = "0"
        '
        'btnDigitalOutput7Clear
        '
        Me.btnDigitalOutput7Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput7Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput7Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput7Clear.ButtonImage = Nothing
        Me.btnDigitalOutput7Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput7Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput7Clear.ButtonStateLock = False
        Me.btnDigitalOutput7Clear.ButtonText = "Clear"
        Me.btnDigitalOutput7Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput7Clear.Location = New System.Drawing.Point(16, 373)
        Me.btnDigitalOutput7Clear.Name = "btnDigitalOutput7Clear"
        Me.btnDigitalOutput7Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput7Clear.TabIndex = 550
        '
        'btnDigitalOutput6Set
        '
        Me.btnDigitalOutput6Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput6Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput6Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput6Set.ButtonImage = Nothing
        Me.btnDigitalOutput6Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput6Set.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput6Set.ButtonStateLock = False
        Me.btnDigitalOutput6Set.ButtonText = "Set"
        Me.btnDigitalOutput6Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput6Set.Location = New System.Drawing.Point(59, 330)
        Me.btnDigitalOutput6Set.Name = "btnDigitalOutput6Set"
        Me.btnDigitalOutput6Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput6Set.TabIndex = 547
        '
        'lblDigitalOutput6
        '
        Me.lblDigitalOutput6.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput6.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput6.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput6.LabelText = "Digital Output 6"
        Me.lblDigitalOutput6.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput6.Location = New System.Drawing.Point(6, 313)
        Me.lblDigitalOutput6.Name = "lblDigitalOutput6"
        Me.lblDigitalOutput6.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput6.TabIndex = 544
        '
        'txtDigitalOutput6
        '
        Me.txtDigitalOutput6.Location = New System.Drawing.Point(101, 330)
        Me.txtDigitalOutput6.Name = "txtDigitalOutput6"
        Me.txtDigitalOutput6.ReadOnly = True
        Me.txtDigitalOutput6.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput6.TabIndex = 545
        Me.txtDigitalOutput6.Text = "0"
        '
        'btnDigitalOutput6Clear
        '
        Me.btnDigitalOutput6Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput6Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput6Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput6Clear.ButtonImage = Nothing
        Me.btnDigitalOutput6Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput6Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput6Clear.ButtonStateLock = False
        Me.btnDigitalOutput6Clear.ButtonText = "Clear"
        Me.btnDigitalOutput6Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput6Clear.Location = New System.Drawing.Point(16, 330)
        Me.btnDigitalOutput6Clear.Name = "btnDigitalOutput6Clear"
        Me.btnDigitalOutput6Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput6Clear.TabIndex = 546
        '
        'btnDigitalOutput5Set
        '
        Me.btnDigitalOutput5Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput5Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput5Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput5Set.ButtonImage = Nothing
        Me.btnDigitalOutput5Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput5Set.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput5Set.ButtonStateLock = False
        Me.btnDigitalOutput5Set.ButtonText = "Set"
        Me.btnDigitalOutput5Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput5Set.Location = New System.Drawing.Point(59, 287)
        Me.btnDigitalOutput5Set.Name = "btnDigitalOutput5Set"
        Me.btnDigitalOutput5Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput5Set.TabIndex = 543
        '
        'lblDigitalOutput5
        '
        Me.lblDigitalOutput5.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput5.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput5.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput5.LabelText = "Digital Output 5"
        Me.lblDigitalOutput5.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput5.Location = New System.Drawing.Point(6, 270)
        Me.lblDigitalOutput5.Name = "lblDigitalOutput5"
        Me.lblDigitalOutput5.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput5.TabIndex = 540
        '
        'txtDigitalOutput5
        '
        Me.txtDigitalOutput5.Location = New System.Drawing.Point(101, 287)
        Me.txtDigitalOutput5.Name = "txtDigitalOutput5"
        Me.txtDigitalOutput5.ReadOnly = True
        Me.txtDigitalOutput5.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput5.TabIndex = 541
        Me.txtDigitalOutput5.Text = "0"
        '
        'btnDigitalOutput5Clear
        '
        Me.btnDigitalOutput5Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput5Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput5Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput5Clear.ButtonImage = Nothing
        Me.btnDigitalOutput5Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput5Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput5Clear.ButtonStateLock = False
        Me.btnDigitalOutput5Clear.ButtonText = "Clear"
        Me.btnDigitalOutput5Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput5Clear.Location = New System.Drawing.Point(16, 287)
        Me.btnDigitalOutput5Clear.Name = "btnDigitalOutput5Clear"
        Me.btnDigitalOutput5Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput5Clear.TabIndex = 542
        '
        'btnDigitalOutput4Set
        '
        Me.btnDigitalOutput4Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput4Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput4Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput4Set.ButtonImage = Nothing
        Me.btnDigitalOutput4Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput4Set.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput4Set.ButtonStateLock = False
        Me.btnDigitalOutput4Set.ButtonText = "Set"
        Me.btnDigitalOutput4Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput4Set.Location = New System.Drawing.Point(59, 244)
        Me.btnDigitalOutput4Set.Name = "btnDigitalOutput4Set"
        Me.btnDigitalOutput4Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput4Set.TabIndex = 539
        '
        'lblDigitalOutput4
        '
        Me.lblDigitalOutput4.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput4.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput4.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput4.LabelText = "Digital Output 4"
        Me.lblDigitalOutput4.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput4.Location = New System.Drawing.Point(6, 227)
        Me.lblDigitalOutput4.Name = "lblDigitalOutput4"
        Me.lblDigitalOutput4.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput4.TabIndex = 536
        '
        'txtDigitalOutput4
        '
        Me.txtDigitalOutput4.Location = New System.Drawing.Point(101, 244)
        Me.txtDigitalOutput4.Name = "txtDigitalOutput4"
        Me.txtDigitalOutput4.ReadOnly = True
        Me.txtDigitalOutput4.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput4.TabIndex = 537
        Me.txtDigitalOutput4.Text = "0"
        '
        'btnDigitalOutput4Clear
        '
        Me.btnDigitalOutput4Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput4Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput4Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput4Clear.ButtonImage = Nothing
        Me.btnDigitalOutput4Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput4Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput4Clear.ButtonStateLock = False
        Me.btnDigitalOutput4Clear.ButtonText = "Clear"
        Me.btnDigitalOutput4Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput4Clear.Location = New System.Drawing.Point(16, 244)
        Me.btnDigitalOutput4Clear.Name = "btnDigitalOutput4Clear"
        Me.btnDigitalOutput4Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput4Clear.TabIndex = 538
        '
        'btnDigitalOutput11Set
        '
        Me.btnDigitalOutput11Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput11Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput11Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput11Set.ButtonImage = Nothing
        Me.btnDigitalOutput11Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput11Set.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput11Set.ButtonStateLock = False
        Me.btnDigitalOutput11Set.ButtonText = "Set"
        Me.btnDigitalOutput11Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput11Set.Location = New System.Drawing.Point(59, 545)
        Me.btnDigitalOutput11Set.Name = "btnDigitalOutput11Set"
        Me.btnDigitalOutput11Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput11Set.TabIndex = 567
        '
        'lblDigitalOutput11
        '
        Me.lblDigitalOutput11.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput11.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput11.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput11.LabelText = "Digital Output 11"
        Me.lblDigitalOutput11.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput11.Location = New System.Drawing.Point(6, 528)
        Me.lblDigitalOutput11.Name = "lblDigitalOutput11"
        Me.lblDigitalOutput11.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput11.TabIndex = 564
        '
        'txtDigitalOutput11
        '
        Me.txtDigitalOutput11.Location = New System.Drawing.Point(101, 545)
        Me.txtDigitalOutput11.Name = "txtDigitalOutput11"
        Me.txtDigitalOutput11.ReadOnly = True
        Me.txtDigitalOutput11.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput11.TabIndex = 565
        Me.txtDigitalOutput11.Text = "0"
        '
        'btnDigitalOutput11Clear
        '
        Me.btnDigitalOutput11Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput11Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput11Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput11Clear.ButtonImage = Nothing
        Me.btnDigitalOutput11Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput11Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput11Clear.ButtonStateLock = False
        Me.btnDigitalOutput11Clear.ButtonText = "Clear"
        Me.btnDigitalOutput11Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput11Clear.Location = New System.Drawing.Point(16, 545)
        Me.btnDigitalOutput11Clear.Name = "btnDigitalOutput11Clear"
        Me.btnDigitalOutput11Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput11Clear.TabIndex = 566
        '
        'btnDigitalOutput10Set
        '
        Me.btnDigitalOutput10Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput10Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput10Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput10Set.ButtonImage = Nothing
        Me.btnDigitalOutput10Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput10Set.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput10Set.ButtonStateLock = False
        Me.btnDigitalOutput10Set.ButtonText = "Set"
        Me.btnDigitalOutput10Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput10Set.Location = New System.Drawing.Point(59, 502)
        Me.btnDigitalOutput10Set.Name = "btnDigitalOutput10Set"
        Me.btnDigitalOutput10Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput10Set.TabIndex = 563
        '
        'lblDigitalOutput10
        '
        Me.lblDigitalOutput10.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput10.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput10.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput10.LabelText = "Digital Output 10"
        Me.lblDigitalOutput10.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput10.Location = New System.Drawing.Point(6, 485)
        Me.lblDigitalOutput10.Name = "lblDigitalOutput10"
        Me.lblDigitalOutput10.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput10.TabIndex = 560
        '
        'txtDigitalOutput10
        '
        Me.txtDigitalOutput10.Location = New System.Drawing.Point(101, 502)
        Me.txtDigitalOutput10.Name = "txtDigitalOutput10"
        Me.txtDigitalOutput10.ReadOnly = True
        Me.txtDigitalOutput10.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput10.TabIndex = 561
        Me.txtDigitalOutput10.Text = "0"
        '
        'btnDigitalOutput10Clear
        '
        Me.btnDigitalOutput10Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput10Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput10Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput10Clear.ButtonImage = Nothing
        Me.btnDigitalOutput10Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput10Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput10Clear.ButtonStateLock = False
        Me.btnDigitalOutput10Clear.ButtonText = "Clear"
        Me.btnDigitalOutput10Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput10Clear.Location = New System.Drawing.Point(16, 502)
        Me.btnDigitalOutput10Clear.Name = "btnDigitalOutput10Clear"
        Me.btnDigitalOutput10Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput10Clear.TabIndex = 562
        '
        'btnDigitalOutput9Set
        '
        Me.btnDigitalOutput9Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput9Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput9Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput9Set.ButtonImage = Nothing
        Me.btnDigitalOutput9Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput9Set.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput9Set.ButtonStateLock = False
        Me.btnDigitalOutput9Set.ButtonText = "Set"
        Me.btnDigitalOutput9Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput9Set.Location = New System.Drawing.Point(59, 459)
        Me.btnDigitalOutput9Set.Name = "btnDigitalOutput9Set"
        Me.btnDigitalOutput9Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput9Set.TabIndex = 559
        '
        'lblDigitalOutput9
        '
        Me.lblDigitalOutput9.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput9.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput9.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput9.LabelText = "Digital Output 9"
        Me.lblDigitalOutput9.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput9.Location = New System.Drawing.Point(6, 442)
        Me.lblDigitalOutput9.Name = "lblDigitalOutput9"
        Me.lblDigitalOutput9.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput9.TabIndex = 556
        '
        'txtDigitalOutput9
        '
        Me.txtDigitalOutput9.Location = New System.Drawing.Point(101, 459)
        Me.txtDigitalOutput9.Name = "txtDigitalOutput9"
        Me.txtDigitalOutput9.ReadOnly = True
        Me.txtDigitalOutput9.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput9.TabIndex = 557
        Me.txtDigitalOutput9.Text = "0"
        '
        'btnDigitalOutput9Clear
        '
        Me.btnDigitalOutput9Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput9Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput9Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput9Clear.ButtonImage = Nothing
        Me.btnDigitalOutput9Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput9Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput9Clear.ButtonStateLock = False
        Me.btnDigitalOutput9Clear.ButtonText = "Clear"
        Me.btnDigitalOutput9Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput9Clear.Location = New System.Drawing.Point(16, 459)
        Me.btnDigitalOutput9Clear.Name = "btnDigitalOutput9Clear"
        Me.btnDigitalOutput9Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput9Clear.TabIndex = 558
        '
        'btnDigitalOutput8Set
        '
        Me.btnDigitalOutput8Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput8Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput8Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput8Set.ButtonImage = Nothing
        Me.btnDigitalOutput8Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput8Set.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput8Set.ButtonStateLock = False
        Me.btnDigitalOutput8Set.ButtonText = "Set"
        Me.btnDigitalOutput8Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput8Set.Location = New System.Drawing.Point(59, 416)
        Me.btnDigitalOutput8Set.Name = "btnDigitalOutput8Set"
        Me.btnDigitalOutput8Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput8Set.TabIndex = 555
        '
        'lblDigitalOutput8
        '
        Me.lblDigitalOutput8.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput8.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput8.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput8.LabelText = "Digital Output 8"
        Me.lblDigitalOutput8.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput8.Location = New System.Drawing.Point(6, 399)
        Me.lblDigitalOutput8.Name = "lblDigitalOutput8"
        Me.lblDigitalOutput8.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput8.TabIndex = 552
        '
        'txtDigitalOutput8
        '
        Me.txtDigitalOutput8.Location = New System.Drawing.Point(101, 416)
        Me.txtDigitalOutput8.Name = "txtDigitalOutput8"
        Me.txtDigitalOutput8.ReadOnly = True
        Me.txtDigitalOutput8.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput8.TabIndex = 553
        Me.txtDigitalOutput8.Text = "0"
        '
        'btnDigitalOutput8Clear
        '
        Me.btnDigitalOutput8Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput8Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput8Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput8Clear.ButtonImage = Nothing
        Me.btnDigitalOutput8Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput8Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput8Clear.ButtonStateLock = False
        Me.btnDigitalOutput8Clear.ButtonText = "Clear"
        Me.btnDigitalOutput8Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput8Clear.Location = New System.Drawing.Point(16, 416)
        Me.btnDigitalOutput8Clear.Name = "btnDigitalOutput8Clear"
        Me.btnDigitalOutput8Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput8Clear.TabIndex = 554
        '
        'btnDigitalOutput15Set
        '
        Me.btnDigitalOutput15Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput15Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput15Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput15Set.ButtonImage = Nothing
        Me.btnDigitalOutput15Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput15Set.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput15Set.ButtonStateLock = False
        Me.btnDigitalOutput15Set.ButtonText = "Set"
        Me.btnDigitalOutput15Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput15Set.Location = New System.Drawing.Point(59, 717)
        Me.btnDigitalOutput15Set.Name = "btnDigitalOutput15Set"
        Me.btnDigitalOutput15Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput15Set.TabIndex = 583
        '
        'lblDigitalOutput15
        '
        Me.lblDigitalOutput15.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput15.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput15.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput15.LabelText = "Digital Output 15"
        Me.lblDigitalOutput15.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput15.Location = New System.Drawing.Point(6, 700)
        Me.lblDigitalOutput15.Name = "lblDigitalOutput15"
        Me.lblDigitalOutput15.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput15.TabIndex = 580
        '
        'txtDigitalOutput15
        '
        Me.txtDigitalOutput15.Location = New System.Drawing.Point(101, 717)
        Me.txtDigitalOutput15.Name = "txtDigitalOutput15"
        Me.txtDigitalOutput15.ReadOnly = True
        Me.txtDigitalOutput15.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput15.TabIndex = 581
        Me.txtDigitalOutput15.Text = "0"
        '
        'btnDigitalOutput15Clear
        '
        Me.btnDigitalOutput15Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput15Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput15Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput15Clear.ButtonImage = Nothing
        Me.btnDigitalOutput15Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput15Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput15Clear.ButtonStateLock = False
        Me.btnDigitalOutput15Clear.ButtonText = "Clear"
        Me.btnDigitalOutput15Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput15Clear.Location = New System.Drawing.Point(16, 717)
        Me.btnDigitalOutput15Clear.Name = "btnDigitalOutput15Clear"
        Me.btnDigitalOutput15Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput15Clear.TabIndex = 582
        '
        'btnDigitalOutput14Set
        '
        Me.btnDigitalOutput14Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput14Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput14Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput14Set.ButtonImage = Nothing
        Me.btnDigitalOutput14Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput14Set.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput14Set.ButtonStateLock = False
        Me.btnDigitalOutput14Set.ButtonText = "Set"
        Me.btnDigitalOutput14Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput14Set.Location = New System.Drawing.Point(59, 674)
        Me.btnDigitalOutput14Set.Name = "btnDigitalOutput14Set"
        Me.btnDigitalOutput14Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput14Set.TabIndex = 579
        '
        'lblDigitalOutput14
        '
        Me.lblDigitalOutput14.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput14.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput14.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput14.LabelText = "Digital Output 14"
        Me.lblDigitalOutput14.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput14.Location = New System.Drawing.Point(6, 657)
        Me.lblDigitalOutput14.Name = "lblDigitalOutput14"
        Me.lblDigitalOutput14.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput14.TabIndex = 576
        '
        'txtDigitalOutput14
        '
        Me.txtDigitalOutput14.Location = New System.Drawing.Point(101, 674)
        Me.txtDigitalOutput14.Name = "txtDigitalOutput14"
        Me.txtDigitalOutput14.ReadOnly = True
        Me.txtDigitalOutput14.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput14.TabIndex = 577
        Me.txtDigitalOutput14.Text = "0"
        '
        'btnDigitalOutput14Clear
        '
        Me.btnDigitalOutput14Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput14Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput14Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput14Clear.ButtonImage = Nothing
        Me.btnDigitalOutput14Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput14Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput14Clear.ButtonStateLock = False
        Me.btnDigitalOutput14Clear.ButtonText = "Clear"
        Me.btnDigitalOutput14Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput14Clear.Location = New System.Drawing.Point(16, 674)
        Me.btnDigitalOutput14Clear.Name = "btnDigitalOutput14Clear"
        Me.btnDigitalOutput14Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput14Clear.TabIndex = 578
        '
        'btnDigitalOutput13Set
        '
        Me.btnDigitalOutput13Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput13Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput13Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput13Set.ButtonImage = Nothing
        Me.btnDigitalOutput13Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput13Set.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput13Set.ButtonStateLock = False
        Me.btnDigitalOutput13Set.ButtonText = "Set"
        Me.btnDigitalOutput13Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput13Set.Location = New System.Drawing.Point(59, 631)
        Me.btnDigitalOutput13Set.Name = "btnDigitalOutput13Set"
        Me.btnDigitalOutput13Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput13Set.TabIndex = 575
        '
        'lblDigitalOutput13
        '
        Me.lblDigitalOutput13.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput13.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput13.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput13.LabelText = "Digital Output 13"
        Me.lblDigitalOutput13.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput13.Location = New System.Drawing.Point(6, 614)
        Me.lblDigitalOutput13.Name = "lblDigitalOutput13"
        Me.lblDigitalOutput13.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput13.TabIndex = 572
        '
        'txtDigitalOutput13
        '
        Me.txtDigitalOutput13.Location = New System.Drawing.Point(101, 631)
        Me.txtDigitalOutput13.Name = "txtDigitalOutput13"
        Me.txtDigitalOutput13.ReadOnly = True
        Me.txtDigitalOutput13.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput13.TabIndex = 573
        Me.txtDigitalOutput13.Text = "0"
        '
        'btnDigitalOutput13Clear
        '
        Me.btnDigitalOutput13Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput13Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput13Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput13Clear.ButtonImage = Nothing
        Me.btnDigitalOutput13Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput13Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput13Clear.ButtonStateLock = False
        Me.btnDigitalOutput13Clear.ButtonText = "Clear"
        Me.btnDigitalOutput13Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput13Clear.Location = New System.Drawing.Point(16, 631)
        Me.btnDigitalOutput13Clear.Name = "btnDigitalOutput13Clear"
        Me.btnDigitalOutput13Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput13Clear.TabIndex = 574
        '
        'btnDigitalOutput12Set
        '
        Me.btnDigitalOutput12Set.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput12Set.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput12Set.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput12Set.ButtonImage = Nothing
        Me.btnDigitalOutput12Set.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput12Set.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput12Set.ButtonStateLock = False
        Me.btnDigitalOutput12Set.ButtonText = "Set"
        Me.btnDigitalOutput12Set.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput12Set.Location = New System.Drawing.Point(59, 588)
        Me.btnDigitalOutput12Set.Name = "btnDigitalOutput12Set"
        Me.btnDigitalOutput12Set.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput12Set.TabIndex = 571
        '
        'lblDigitalOutput12
        '
        Me.lblDigitalOutput12.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDigitalOutput12.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDigitalOutput12.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDigitalOutput12.LabelText = "Digital Output 12"
        Me.lblDigitalOutput12.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDigitalOutput12.Location = New System.Drawing.Point(6, 571)
        Me.lblDigitalOutput12.Name = "lblDigitalOutput12"
        Me.lblDigitalOutput12.Size = New System.Drawing.Size(143, 16)
        Me.lblDigitalOutput12.TabIndex = 568
        '
        'txtDigitalOutput12
        '
        Me.txtDigitalOutput12.Location = New System.Drawing.Point(101, 588)
        Me.txtDigitalOutput12.Name = "txtDigitalOutput12"
        Me.txtDigitalOutput12.ReadOnly = True
        Me.txtDigitalOutput12.Size = New System.Drawing.Size(48, 20)
        Me.txtDigitalOutput12.TabIndex = 569
        Me.txtDigitalOutput12.Text = "0"
        '
        'btnDigitalOutput12Clear
        '
        Me.btnDigitalOutput12Clear.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDigitalOutput12Clear.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDigitalOutput12Clear.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDigitalOutput12Clear.ButtonImage = Nothing
        Me.btnDigitalOutput12Clear.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput12Clear.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDigitalOutput12Clear.ButtonStateLock = False
        Me.btnDigitalOutput12Clear.ButtonText = "Clear"
        Me.btnDigitalOutput12Clear.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDigitalOutput12Clear.Location = New System.Drawing.Point(16, 588)
        Me.btnDigitalOutput12Clear.Name = "btnDigitalOutput12Clear"
        Me.btnDigitalOutput12Clear.Size = New System.Drawing.Size(40, 20)
        Me.btnDigitalOutput12Clear.TabIndex = 570
        '
        'grpAnalogInputs
        '
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput0)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput0Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput0)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput1Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput1)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput1)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput2Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput2)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput2)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput3Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput3)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput3)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput4Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput4)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput4)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput5Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput5)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput5)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput6Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput6)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput6)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput7Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput7)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput7)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput8Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput8)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput8)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput9Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput9)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput9)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput10Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput10)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput10)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput11Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput11)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput11)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput12Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput12)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput12)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput13Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput13)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput13)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput14Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput14)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput14)
        Me.grpAnalogInputs.Controls.Add(Me.btnAnalogInput15Read)
        Me.grpAnalogInputs.Controls.Add(Me.txtAnalogInput15)
        Me.grpAnalogInputs.Controls.Add(Me.lblAnalogInput15)
        Me.grpAnalogInputs.Controls.Add(Me.btnGetAnalogInputAll)
        Me.grpAnalogInputs.Location = New System.Drawing.Point(4, 192)
        Me.grpAnalogInputs.Name = "grpAnalogInputs"
        Me.grpAnalogInputs.Size = New System.Drawing.Size(113, 763)
        Me.grpAnalogInputs.TabIndex = 584
        Me.grpAnalogInputs.TabStop = False
        Me.grpAnalogInputs.Text = "Analog Inputs"
        '
        'grpAnalogOutputs
        '
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput0)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput0Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput0)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput0)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput1Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput1)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput1)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput1)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput2Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput2)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput2)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput2)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput3Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput3)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput3)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput3)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput4Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput4)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput4)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput4)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput5Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput5)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput5)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput5)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput6Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput6)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput6)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput6)

    End Sub

End Class
