Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput7Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput7)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput7)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput7)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput8Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput8)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput8)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput8)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput9Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput9)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput9)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput9)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput10Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput10)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput10)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput10)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput11Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput11)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput11)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput11)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput12Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput12)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput12)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput12)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput13Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput13)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput13)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput13)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput14Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput14)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput14)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput14)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnalogOutput15Reset)
        Me.grpAnalogOutputs.Controls.Add(Me.hsbAnalogOutput15)
        Me.grpAnalogOutputs.Controls.Add(Me.txtAnalogOutput15)
        Me.grpAnalogOutputs.Controls.Add(Me.lblAnalogOutput15)
        Me.grpAnalogOutputs.Controls.Add(Me.btnAnaologOutputResetAll)
        Me.grpAnalogOutputs.Location = New System.Drawing.Point(123, 192)
        Me.grpAnalogOutputs.Name = "grpAnalogOutputs"
        Me.grpAnalogOutputs.Size = New System.Drawing.Size(213, 763)
        Me.grpAnalogOutputs.TabIndex = 585
        Me.grpAnalogOutputs.TabStop = False
        Me.grpAnalogOutputs.Text = "Analog Outputs"
        '
        'grpDigitalInputs
        '
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput0)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput0Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput0)
        Me.grpDigitalInputs.Controls.Add(Me.btnGetDigitalInputAll)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput1Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput1)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput1)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput2Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput2)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput2)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput3Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput3)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput3)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput4Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput4)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput4)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput5Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput5)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput5)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput6Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput6)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput6)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput7Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput7)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput7)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput8Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput8)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput8)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput9Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput9)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput9)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput10Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput10)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput10)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput11Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput11)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput11)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput12Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput12)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput12)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput13Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput13)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput13)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput14Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput14)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput14)
        Me.grpDigitalInputs.Controls.Add(Me.btnDigitalInput15Read)
        Me.grpDigitalInputs.Controls.Add(Me.txtDigitalInput15)
        Me.grpDigitalInputs.Controls.Add(Me.lblDigitalInput15)
        Me.grpDigitalInputs.Location = New System.Drawing.Point(342, 192)
        Me.grpDigitalInputs.Name = "grpDigitalInputs"
        Me.grpDigitalInputs.Size = New System.Drawing.Size(113, 763)
        Me.grpDigitalInputs.TabIndex = 586
        Me.grpDigitalInputs.TabStop = False
        Me.grpDigitalInputs.Text = "Digital Inputs"
        '
        'grpDigitalOutputs
        '
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput0)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput0Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput0)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutputSetAll)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput15Set)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutputClearAll)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput15)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput0Set)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput15)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput1Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput15Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput1)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput14Set)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput1)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput14)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput1Set)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput14)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput2Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput14Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput2)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput13Set)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput2)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput13)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput2Set)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput13)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput3Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput13Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput3)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput12Set)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput3)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput12)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput3Set)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput12)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput4Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput12Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput4)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput11Set)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput4)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput11)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput4Set)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput11)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput5Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput11Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput5)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput10Set)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput5)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput10)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput5Set)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput10)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput6Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput10Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput6)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput9Set)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput6)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput9)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput6Set)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput9)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput7Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput9Clear)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput7)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput8Set)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput7)
        Me.grpDigitalOutputs.Controls.Add(Me.lblDigitalOutput8)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput7Set)
        Me.grpDigitalOutputs.Controls.Add(Me.txtDigitalOutput8)
        Me.grpDigitalOutputs.Controls.Add(Me.btnDigitalOutput8Clear)
        Me.grpDigitalOutputs.Location = New System.Drawing.Point(461, 192)
        Me.grpDigitalOutputs.Name = "grpDigitalOutputs"
        Me.grpDigitalOutputs.Size = New System.Drawing.Size(156, 763)
        Me.grpDigitalOutputs.TabIndex = 587
        Me.grpDigitalOutputs.TabStop = False
        Me.grpDigitalOutputs.Text = "Digital Outputs"
        '
        'grpPockelsCells
        '
        Me.grpPockelsCells.Controls.Add(Me.cboPockelsCell1Source)
        Me.grpPockelsCells.Controls.Add(Me.cboPockelsCell0Source)
        Me.grpPockelsCells.Controls.Add(Me.lblPockelsCell1Source)
        Me.grpPockelsCells.Controls.Add(Me.lblPockelsCell0Source)
        Me.grpPockelsCells.Location = New System.Drawing.Point(623, 192)
        Me.grpPockelsCells.Name = "grpPockelsCells"
        Me.grpPockelsCells.Size = New System.Drawing.Size(172, 108)
        Me.grpPockelsCells.TabIndex = 588
        Me.grpPockelsCells.TabStop = False
        Me.grpPockelsCells.Text = "Pockels Cells"
        '
        'cboPockelsCell1Source
        '
        Me.cboPockelsCell1Source.FormattingEnabled = True
        Me.cboPockelsCell1Source.Items.AddRange(New Object() {"None", "Input 0", "Input 1", "Input 2", "Input 3", "Input 4", "Input 5", "Input 6", "Input 7"})
        Me.cboPockelsCell1Source.Location = New System.Drawing.Point(16, 80)
        Me.cboPockelsCell1Source.Name = "cboPockelsCell1Source"
        Me.cboPockelsCell1Source.Size = New System.Drawing.Size(150, 21)
        Me.cboPockelsCell1Source.TabIndex = 522
        '
        'cboPockelsCell0Source
        '
        Me.cboPockelsCell0Source.FormattingEnabled = True
        Me.cboPockelsCell0Source.Items.AddRange(New Object() {"None", "Input 0", "Input 1", "Input 2", "Input 3", "Input 4", "Input 5", "Input 6", "Input 7"})
        Me.cboPockelsCell0Source.Location = New System.Drawing.Point(16, 36)
        Me.cboPockelsCell0Source.Name = "cboPockelsCell0Source"
        Me.cboPockelsCell0Source.Size = New System.Drawing.Size(150, 21)
        Me.cboPockelsCell0Source.TabIndex = 521
        '
        'lblPockelsCell1Source
        '
        Me.lblPockelsCell1Source.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblPockelsCell1Source.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblPockelsCell1Source.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblPockelsCell1Source.LabelText = "Pockels Cell 1 Source"
        Me.lblPockelsCell1Source.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPockelsCell1Source.Location = New System.Drawing.Point(6, 63)
        Me.lblPockelsCell1Source.Name = "lblPockelsCell1Source"
        Me.lblPockelsCell1Source.Size = New System.Drawing.Size(160, 16)
        Me.lblPockelsCell1Source.TabIndex = 520
        '
        'lblPockelsCell0Source
        '
        Me.lblPockelsCell0Source.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblPockelsCell0Source.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblPockelsCell0Source.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblPockelsCell0Source.LabelText = "Pockels Cell 0 Source"
        Me.lblPockelsCell0Source.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPockelsCell0Source.Location = New System.Drawing.Point(6, 19)
        Me.lblPockelsCell0Source.Name = "lblPockelsCell0Source"
        Me.lblPockelsCell0Source.Size = New System.Drawing.Size(160, 16)
        Me.lblPockelsCell0Source.TabIndex = 519
        '
        'grpShutters
        '
        Me.grpShutters.Controls.Add(Me.cboShutter2Source)
        Me.grpShutters.Controls.Add(Me.lblShutter2Source)
        Me.grpShutters.Controls.Add(Me.cboShutter1Source)
        Me.grpShutters.Controls.Add(Me.cboShutter0Source)
        Me.grpShutters.Controls.Add(Me.lblShutter1Source)
        Me.grpShutters.Controls.Add(Me.lblShutter0Source)
        Me.grpShutters.Location = New System.Drawing.Point(623, 300)
        Me.grpShutters.Name = "grpShutters"
        Me.grpShutters.Size = New System.Drawing.Size(172, 152)
        Me.grpShutters.TabIndex = 589
        Me.grpShutters.TabStop = False
        Me.grpShutters.Text = "Shutters"
        '
        'cboShutter2Source
        '
        Me.cboShutter2Source.FormattingEnabled = True
        Me.cboShutter2Source.Items.AddRange(New Object() {"Close", "Open", "Input Control", "Switch Control", "Last Command"})
        Me.cboShutter2Source.Location = New System.Drawing.Point(16, 124)
        Me.cboShutter2Source.Name = "cboShutter2Source"
        Me.cboShutter2Source.Size = New System.Drawing.Size(150, 21)
        Me.cboShutter2Source.TabIndex = 535
        '
        'lblShutter2Source
        '
        Me.lblShutter2Source.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblShutter2Source.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblShutter2Source.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblShutter2Source.LabelText = "Shutter 2 Source"
        Me.lblShutter2Source.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShutter2Source.Location = New System.Drawing.Point(6, 107)
        Me.lblShutter2Source.Name = "lblShutter2Source"
        Me.lblShutter2Source.Size = New System.Drawing.Size(160, 16)
        Me.lblShutter2Source.TabIndex = 534
        '
        'cboShutter1Source
        '
        Me.cboShutter1Source.FormattingEnabled = True
        Me.cboShutter1Source.Items.AddRange(New Object() {"Close", "Open", "Input Control", "Switch Control", "Last Command"})
        Me.cboShutter1Source.Location = New System.Drawing.Point(16, 80)
        Me.cboShutter1Source.Name = "cboShutter1Source"
        Me.cboShutter1Source.Size = New System.Drawing.Size(150, 21)
        Me.cboShutter1Source.TabIndex = 533
        '
        'cboShutter0Source
        '
        Me.cboShutter0Source.FormattingEnabled = True
        Me.cboShutter0Source.Items.AddRange(New Object() {"Close", "Open", "Input Control", "Switch Control", "Last Command"})
        Me.cboShutter0Source.Location = New System.Drawing.Point(16, 36)
        Me.cboShutter0Source.Name = "cboShutter0Source"
        Me.cboShutter0Source.Size = New System.Drawing.Size(150, 21)
        Me.cboShutter0Source.TabIndex = 532
        '
        'lblShutter1Source
        '
        Me.lblShutter1Source.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblShutter1Source.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblShutter1Source.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblShutter1Source.LabelText = "Shutter 1 Source"
        Me.lblShutter1Source.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShutter1Source.Location = New System.Drawing.Point(6, 63)
        Me.lblShutter1Source.Name = "lblShutter1Source"
        Me.lblShutter1Source.Size = New System.Drawing.Size(160, 16)
        Me.lblShutter1Source.TabIndex = 531
        '
        'lblShutter0Source
        '
        Me.lblShutter0Source.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblShutter0Source.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblShutter0Source.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblShutter0Source.LabelText = "Shutter 0 Source"
        Me.lblShutter0Source.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShutter0Source.Location = New System.Drawing.Point(6, 19)
        Me.lblShutter0Source.Name = "lblShutter0Source"
        Me.lblShutter0Source.Size = New System.Drawing.Size(160, 16)
        Me.lblShutter0Source.TabIndex = 530
        '
        'grpGalvanometers
        '
        Me.grpGalvanometers.Controls.Add(Me.cboDualScanGalvoXSource)
        Me.grpGalvanometers.Controls.Add(Me.lblDualScanGalvoXSource)
        Me.grpGalvanometers.Controls.Add(Me.cboUncagingGalvoYSource)
        Me.grpGalvanometers.Controls.Add(Me.cboUncagingGalvoXSource)
        Me.grpGalvanometers.Controls.Add(Me.lblUncagingGalvoYSource)
        Me.grpGalvanometers.Controls.Add(Me.lblUncagingGalvoXSource)
        Me.grpGalvanometers.Controls.Add(Me.cboImagingGalvoYSource)
        Me.grpGalvanometers.Controls.Add(Me.cboImagingGalvoXSource)
        Me.grpGalvanometers.Controls.Add(Me.lblImagingGalvoYSource)
        Me.grpGalvanometers.Controls.Add(Me.lblImagingGalvoXSource)
        Me.grpGalvanometers.Location = New System.Drawing.Point(623, 452)
        Me.grpGalvanometers.Name = "grpGalvanometers"
        Me.grpGalvanometers.Size = New System.Drawing.Size(172, 243)
        Me.grpGalvanometers.TabIndex = 590
        Me.grpGalvanometers.TabStop = False
        Me.grpGalvanometers.Text = "Galvanometers"
        '
        'cboDualScanGalvoXSource
        '
        Me.cboDualScanGalvoXSource.FormattingEnabled = True
        Me.cboDualScanGalvoXSource.Items.AddRange(New Object() {"None", "Input 0", "Input 1", "Input 2"})
        Me.cboDualScanGalvoXSource.Location = New System.Drawing.Point(16, 212)
        Me.cboDualScanGalvoXSource.Name = "cboDualScanGalvoXSource"
        Me.cboDualScanGalvoXSource.Size = New System.Drawing.Size(150, 21)
        Me.cboDualScanGalvoXSource.TabIndex = 532
        '
        'lblDualScanGalvoXSource
        '
        Me.lblDualScanGalvoXSource.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDualScanGalvoXSource.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDualScanGalvoXSource.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDualScanGalvoXSource.LabelText = "Dual Scan X Source"
        Me.lblDualScanGalvoXSource.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDualScanGalvoXSource.Location = New System.Drawing.Point(6, 195)
        Me.lblDualScanGalvoXSource.Name = "lblDualScanGalvoXSource"
        Me.lblDualScanGalvoXSource.Size = New System.Drawing.Size(160, 16)
        Me.lblDualScanGalvoXSource.TabIndex = 531
        '
        'cboUncagingGalvoYSource
        '
        Me.cboUncagingGalvoYSource.FormattingEnabled = True
        Me.cboUncagingGalvoYSource.Items.AddRange(New Object() {"None", "Input 0", "Input 1", "Input 2"})
        Me.cboUncagingGalvoYSource.Location = New System.Drawing.Point(16, 168)
        Me.cboUncagingGalvoYSource.Name = "cboUncagingGalvoYSource"
        Me.cboUncagingGalvoYSource.Size = New System.Drawing.Size(150, 21)
        Me.cboUncagingGalvoYSource.TabIndex = 530
        '
        'cboUncagingGalvoXSource
        '
        Me.cboUncagingGalvoXSource.FormattingEnabled = True
        Me.cboUncagingGalvoXSource.Items.AddRange(New Object() {"None", "Input 0", "Input 1", "Input 2"})
        Me.cboUncagingGalvoXSource.Location = New System.Drawing.Point(16, 124)
        Me.cboUncagingGalvoXSource.Name = "cboUncagingGalvoXSource"
        Me.cboUncagingGalvoXSource.Size = New System.Drawing.Size(150, 21)
        Me.cboUncagingGalvoXSource.TabIndex = 529
        '
        'lblUncagingGalvoYSource
        '
        Me.lblUncagingGalvoYSource.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblUncagingGalvoYSource.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblUncagingGalvoYSource.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblUncagingGalvoYSource.LabelText = "Uncaging Y Source"
        Me.lblUncagingGalvoYSource.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblUncagingGalvoYSource.Location = New System.Drawing.Point(6, 151)
        Me.lblUncagingGalvoYSource.Name = "lblUncagingGalvoYSource"
        Me.lblUncagingGalvoYSource.Size = New System.Drawing.Size(160, 16)
        Me.lblUncagingGalvoYSource.TabIndex = 528
        '
        'lblUncagingGalvoXSource
        '
        Me.lblUncagingGalvoXSource.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblUncagingGalvoXSource.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblUncagingGalvoXSource.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblUncagingGalvoXSource.LabelText = "Uncaging X Source"
        Me.lblUncagingGalvoXSource.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblUncagingGalvoXSource.Location = New System.Drawing.Point(6, 107)
        Me.lblUncagingGalvoXSource.Name = "lblUncagingGalvoXSource"
        Me.lblUncagingGalvoXSource.Size = New System.Drawing.Size(160, 16)
        Me.lblUncagingGalvoXSource.TabIndex = 527
        '
        'cboImagingGalvoYSource
        '
        Me.cboImagingGalvoYSource.FormattingEnabled = True
        Me.cboImagingGalvoYSource.Items.AddRange(New Object() {"None", "Input 0", "Input 1", "Input 2"})
        Me.cboImagingGalvoYSource.Location = New System.Drawing.Point(16, 80)
        Me.cboImagingGalvoYSource.Name = "cboImagingGalvoYSource"
        Me.cboImagingGalvoYSource.Size = New System.Drawing.Size(150, 21)
        Me.cboImagingGalvoYSource.TabIndex = 526
        '
        'cboImagingGalvoXSource
        '
        Me.cboImagingGalvoXSource.FormattingEnabled = True
        Me.cboImagingGalvoXSource.Items.AddRange(New Object() {"None", "Input 0", "Input 1", "Input 2", "Input 3"})
        Me.cboImagingGalvoXSource.Location = New System.Drawing.Point(16, 36)
        Me.cboImagingGalvoXSource.Name = "cboImagingGalvoXSource"
        Me.cboImagingGalvoXSource.Size = New System.Drawing.Size(150, 21)
        Me.cboImagingGalvoXSource.TabIndex = 525
        '
        'lblImagingGalvoYSource
        '
        Me.lblImagingGalvoYSource.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblImagingGalvoYSource.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblImagingGalvoYSource.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblImagingGalvoYSource.LabelText = "Imaging Y Source"
        Me.lblImagingGalvoYSource.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblImagingGalvoYSource.Location = New System.Drawing.Point(6, 63)
        Me.lblImagingGalvoYSource.Name = "lblImagingGalvoYSource"
        Me.lblImagingGalvoYSource.Size = New System.Drawing.Size(160, 16)
        Me.lblImagingGalvoYSource.TabIndex = 524
        '
        'lblImagingGalvoXSource
        '
        Me.lblImagingGalvoXSource.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblImagingGalvoXSource.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblImagingGalvoXSource.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblImagingGalvoXSource.LabelText = "Imaging X Source"
        Me.lblImagingGalvoXSource.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblImagingGalvoXSource.Location = New System.Drawing.Point(6, 19)
        Me.lblImagingGalvoXSource.Name = "lblImagingGalvoXSource"
        Me.lblImagingGalvoXSource.Size = New System.Drawing.Size(160, 16)
        Me.lblImagingGalvoXSource.TabIndex = 523
        '
        'grpPMTs
        '
        Me.grpPMTs.Controls.Add(Me.cboPMT3Source)
        Me.grpPMTs.Controls.Add(Me.lblPMT3Source)
        Me.grpPMTs.Controls.Add(Me.cboPMT2Source)
        Me.grpPMTs.Controls.Add(Me.lblPMT2Source)
        Me.grpPMTs.Controls.Add(Me.cboPMT1Source)
        Me.grpPMTs.Controls.Add(Me.lblPMT1Source)
        Me.grpPMTs.Controls.Add(Me.cboPMT0Source)
        Me.grpPMTs.Controls.Add(Me.lblPMT0Source)
        Me.grpPMTs.Location = New System.Drawing.Point(623, 695)
        Me.grpPMTs.Name = "grpPMTs"
        Me.grpPMTs.Size = New System.Drawing.Size(172, 196)
        Me.grpPMTs.TabIndex = 591
        Me.grpPMTs.TabStop = False
        Me.grpPMTs.Text = "PMTs"
        '
        'cboPMT3Source
        '
        Me.cboPMT3Source.FormattingEnabled = True
        Me.cboPMT3Source.Items.AddRange(New Object() {"None", "Input 0", "Input 1", "Input 2", "Input 3", "Input 4", "Input 5", "Input 6", "Input 7"})
        Me.cboPMT3Source.Location = New System.Drawing.Point(16, 168)
        Me.cboPMT3Source.Name = "cboPMT3Source"
        Me.cboPMT3Source.Size = New System.Drawing.Size(150, 21)
        Me.cboPMT3Source.TabIndex = 540
        '
        'lblPMT3Source
        '
        Me.lblPMT3Source.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblPMT3Source.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblPMT3Source.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblPMT3Source.LabelText = "PMT 3 Source"
        Me.lblPMT3Source.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPMT3Source.Location = New System.Drawing.Point(6, 151)
        Me.lblPMT3Source.Name = "lblPMT3Source"
        Me.lblPMT3Source.Size = New System.Drawing.Size(160, 16)
        Me.lblPMT3Source.TabIndex = 539
        '
        'cboPMT2Source
        '
        Me.cboPMT2Source.FormattingEnabled = True
        Me.cboPMT2Source.Items.AddRange(New Object() {"None", "Input 0", "Input 1", "Input 2", "Input 3", "Input 4", "Input 5", "Input 6", "Input 7"})
        Me.cboPMT2Source.Location = New System.Drawing.Point(16, 124)
        Me.cboPMT2Source.Name = "cboPMT2Source"
        Me.cboPMT2Source.Size = New System.Drawing.Size(150, 21)
        Me.cboPMT2Source.TabIndex = 538
        '
        'lblPMT2Source
        '
        Me.lblPMT2Source.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblPMT2Source.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblPMT2Source.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblPMT2Source.LabelText = "PMT 2 Source"
        Me.lblPMT2Source.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPMT2Source.Location = New System.Drawing.Point(6, 107)
        Me.lblPMT2Source.Name = "lblPMT2Source"
        Me.lblPMT2Source.Size = New System.Drawing.Size(160, 16)
        Me.lblPMT2Source.TabIndex = 537
        '
        'cboPMT1Source
        '
        Me.cboPMT1Source.FormattingEnabled = True
        Me.cboPMT1Source.Items.AddRange(New Object() {"None", "Input 0", "Input 1", "Input 2", "Input 3", "Input 4", "Input 5", "Input 6", "Input 7"})
        Me.cboPMT1Source.Location = New System.Drawing.Point(16, 80)
        Me.cboPMT1Source.Name = "cboPMT1Source"
        Me.cboPMT1Source.Size = New System.Drawing.Size(150, 21)
        Me.cboPMT1Source.TabIndex = 536
        '
        'lblPMT1Source
        '
        Me.lblPMT1Source.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblPMT1Source.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblPMT1Source.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblPMT1Source.LabelText = "PMT 1 Source"
        Me.lblPMT1Source.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPMT1Source.Location = New System.Drawing.Point(6, 63)
        Me.lblPMT1Source.Name = "lblPMT1Source"
        Me.lblPMT1Source.Size = New System.Drawing.Size(160, 16)
        Me.lblPMT1Source.TabIndex = 535
        '
        'cboPMT0Source
        '
        Me.cboPMT0Source.FormattingEnabled = True
        Me.cboPMT0Source.Items.AddRange(New Object() {"None", "Input 0", "Input 1", "Input 2", "Input 3", "Input 4", "Input 5", "Input 6", "Input 7"})
        Me.cboPMT0Source.Location = New System.Drawing.Point(16, 36)
        Me.cboPMT0Source.Name = "cboPMT0Source"
        Me.cboPMT0Source.Size = New System.Drawing.Size(150, 21)
        Me.cboPMT0Source.TabIndex = 534
        '
        'lblPMT0Source
        '
        Me.lblPMT0Source.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblPMT0Source.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblPMT0Source.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblPMT0Source.LabelText = "PMT 0 Source"
        Me.lblPMT0Source.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPMT0Source.Location = New System.Drawing.Point(6, 19)
        Me.lblPMT0Source.Name = "lblPMT0Source"
        Me.lblPMT0Source.Size = New System.Drawing.Size(160, 16)
        Me.lblPMT0Source.TabIndex = 533
        '
        'Lasers
        '
        Me.Lasers.Controls.Add(Me.cboLaserSource)
        Me.Lasers.Controls.Add(Me.lblLaserSource)
        Me.Lasers.Location = New System.Drawing.Point(623, 891)
        Me.Lasers.Name = "Lasers"
        Me.Lasers.Size = New System.Drawing.Size(172, 64)
        Me.Lasers.TabIndex = 592
        Me.Lasers.TabStop = False
        Me.Lasers.Text = "Lasers"
        '
        'cboLaserSource
        '
        Me.cboLaserSource.FormattingEnabled = True
        Me.cboLaserSource.Items.AddRange(New Object() {"None", "Input 0 - SFC", "Input 1 - Ext, blank low", "Input 2 - Ext, blank high"})
        Me.cboLaserSource.Location = New System.Drawing.Point(16, 36)
        Me.cboLaserSource.Name = "cboLaserSource"
        Me.cboLaserSource.Size = New System.Drawing.Size(150, 21)
        Me.cboLaserSource.TabIndex = 523
        '
        'lblLaserSource
        '
        Me.lblLaserSource.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblLaserSource.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblLaserSource.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblLaserSource.LabelText = "Laser Source"
        Me.lblLaserSource.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLaserSource.Location = New System.Drawing.Point(6, 19)
        Me.lblLaserSource.Name = "lblLaserSource"
        Me.lblLaserSource.Size = New System.Drawing.Size(160, 16)
        Me.lblLaserSource.TabIndex = 522
        '
        'btnGetI2CErrorStatus
        '
        Me.btnGetI2CErrorStatus.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnGetI2CErrorStatus.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnGetI2CErrorStatus.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnGetI2CErrorStatus.ButtonImage = Nothing
        Me.btnGetI2CErrorStatus.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnGetI2CErrorStatus.ButtonState = dragonGB.dragonGB.States.UP
        Me.btnGetI2CErrorStatus.ButtonStateLock = False
        Me.btnGetI2CErrorStatus.ButtonText = "Get I2C Error Status"
        Me.btnGetI2CErrorStatus.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnGetI2CErrorStatus.Location = New System.Drawing.Point(633, 100)
        Me.btnGetI2CErrorStatus.Name = "btnGetI2CErrorStatus"
        Me.btnGetI2CErrorStatus.Size = New System.Drawing.Size(150, 24)
        Me.btnGetI2CErrorStatus.TabIndex = 593
        '
        'cboConnectionMethod
        '
        Me.cboConnectionMethod.FormattingEnabled = True
        Me.cboConnectionMethod.Items.AddRange(New Object() {"USB Device 0", "USB Device 1", "USB Device 2", "USB Device 3", "DLP-2232PB B", "GPIO_0 B"})
        Me.cboConnectionMethod.Location = New System.Drawing.Point(633, 26)
        Me.cboConnectionMethod.Name = "cboConnectionMethod"
        Me.cboConnectionMethod.Size = New System.Drawing.Size(150, 21)
        Me.cboConnectionMethod.TabIndex = 594
        '
        'btnQueryDigitalInputs
        '
        Me.btnQueryDigitalInputs.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnQueryDigitalInputs.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnQueryDigitalInputs.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnQueryDigitalInputs.ButtonImage = Nothing
        Me.btnQueryDigitalInputs.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnQueryDigitalInputs.ButtonState = dragonGB.dragonGB.States.UP
        Me.btnQueryDigitalInputs.ButtonStateLock = False
        Me.btnQueryDigitalInputs.ButtonText = "Query Digital Inputs"
        Me.btnQueryDigitalInputs.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnQueryDigitalInputs.Location = New System.Drawing.Point(633, 131)
        Me.btnQueryDigitalInputs.Name = "btnQueryDigitalInputs"
        Me.btnQueryDigitalInputs.Size = New System.Drawing.Size(150, 24)
        Me.btnQueryDigitalInputs.TabIndex = 595
        '
        'tmrQueryDigitalInputs
        '
        Me.tmrQueryDigitalInputs.Interval = 200
        '
        'txtQueryDigitalInputsFrequency
        '
        Me.txtQueryDigitalInputsFrequency.Location = New System.Drawing.Point(633, 161)
        Me.txtQueryDigitalInputsFrequency.Name = "txtQueryDigitalInputsFrequency"
        Me.txtQueryDigitalInputsFrequency.Size = New System.Drawing.Size(39, 20)
        Me.txtQueryDigitalInputsFrequency.TabIndex = 596
        Me.txtQueryDigitalInputsFrequency.Text = "100"
        '
        'txtQueryDigitalInputsCount
        '
        Me.txtQueryDigitalInputsCount.Location = New System.Drawing.Point(678, 161)
        Me.txtQueryDigitalInputsCount.Name = "txtQueryDigitalInputsCount"
        Me.txtQueryDigitalInputsCount.ReadOnly = True
        Me.txtQueryDigitalInputsCount.Size = New System.Drawing.Size(105, 20)
        Me.txtQueryDigitalInputsCount.TabIndex = 597
        Me.txtQueryDigitalInputsCount.Text = "0"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(798, 958)
        Me.Controls.Add(Me.txtQueryDigitalInputsCount)
        Me.Controls.Add(Me.txtQueryDigitalInputsFrequency)
        Me.Controls.Add(Me.btnQueryDigitalInputs)
        Me.Controls.Add(Me.cboConnectionMethod)
        Me.Controls.Add(Me.btnGetI2CErrorStatus)
        Me.Controls.Add(Me.Lasers)
        Me.Controls.Add(Me.grpPMTs)
        Me.Controls.Add(Me.grpGalvanometers)
        Me.Controls.Add(Me.grpShutters)
        Me.Controls.Add(Me.grpPockelsCells)
        Me.Controls.Add(Me.grpDigitalOutputs)
        Me.Controls.Add(Me.grpDigitalInputs)
        Me.Controls.Add(Me.grpAnalogOutputs)
        Me.Controls.Add(Me.grpAnalogInputs)
        Me.Controls.Add(Me.txtCommand)
        Me.Controls.Add(Me.lblCommand)
        Me.Controls.Add(Me.btnDeviceConnection)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lstStatus)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.grpAnalogInputs.ResumeLayout(False)
        Me.grpAnalogInputs.PerformLayout()
        Me.grpAnalogOutputs.ResumeLayout(False)
        Me.grpAnalogOutputs.PerformLayout()
        Me.grpDigitalInputs.ResumeLayout(False)
        Me.grpDigitalInputs.PerformLayout()
        Me.grpDigitalOutputs.ResumeLayout(False)
        Me.grpDigitalOutputs.PerformLayout()
        Me.grpPockelsCells.ResumeLayout(False)
        Me.grpShutters.ResumeLayout(False)
        Me.grpGalvanometers.ResumeLayout(False)
        Me.grpPMTs.ResumeLayout(False)
        Me.Lasers.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
