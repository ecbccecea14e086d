Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSFuncAndMatrix0()
        Me.hexSFuncReserved1_9.TabIndex = 75
        Me.hexSFuncReserved1_9.Value = CType(0,Long)
        '
        'hexSFuncReserved1_8
        '
        Me.hexSFuncReserved1_8.Location = New System.Drawing.Point(492, 314)
        Me.hexSFuncReserved1_8.Name = "hexSFuncReserved1_8"
        Me.hexSFuncReserved1_8.Size = New System.Drawing.Size(39, 33)
        Me.hexSFuncReserved1_8.TabIndex = 74
        Me.hexSFuncReserved1_8.Value = CType(0,Long)
        '
        'hexSFuncReserved1_17
        '
        Me.hexSFuncReserved1_17.Location = New System.Drawing.Point(549, 441)
        Me.hexSFuncReserved1_17.Name = "hexSFuncReserved1_17"
        Me.hexSFuncReserved1_17.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved1_17.TabIndex = 72
        Me.hexSFuncReserved1_17.Value = CType(0,Long)
        '
        'hexSFuncReserved1_7
        '
        Me.hexSFuncReserved1_7.Location = New System.Drawing.Point(443, 314)
        Me.hexSFuncReserved1_7.Name = "hexSFuncReserved1_7"
        Me.hexSFuncReserved1_7.Size = New System.Drawing.Size(37, 33)
        Me.hexSFuncReserved1_7.TabIndex = 73
        Me.hexSFuncReserved1_7.Value = CType(0,Long)
        '
        'hexSFuncReserved1_16
        '
        Me.hexSFuncReserved1_16.Location = New System.Drawing.Point(599, 441)
        Me.hexSFuncReserved1_16.Name = "hexSFuncReserved1_16"
        Me.hexSFuncReserved1_16.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved1_16.TabIndex = 71
        Me.hexSFuncReserved1_16.Value = CType(0,Long)
        '
        'hexSFuncReserved1_6
        '
        Me.hexSFuncReserved1_6.Location = New System.Drawing.Point(391, 314)
        Me.hexSFuncReserved1_6.Name = "hexSFuncReserved1_6"
        Me.hexSFuncReserved1_6.Size = New System.Drawing.Size(38, 33)
        Me.hexSFuncReserved1_6.TabIndex = 72
        Me.hexSFuncReserved1_6.Value = CType(0,Long)
        '
        'hexSFuncReserved1_5
        '
        Me.hexSFuncReserved1_5.Location = New System.Drawing.Point(341, 314)
        Me.hexSFuncReserved1_5.Name = "hexSFuncReserved1_5"
        Me.hexSFuncReserved1_5.Size = New System.Drawing.Size(38, 33)
        Me.hexSFuncReserved1_5.TabIndex = 71
        Me.hexSFuncReserved1_5.Value = CType(0,Long)
        '
        'hexSFuncReserved1_4
        '
        Me.hexSFuncReserved1_4.Location = New System.Drawing.Point(291, 314)
        Me.hexSFuncReserved1_4.Name = "hexSFuncReserved1_4"
        Me.hexSFuncReserved1_4.Size = New System.Drawing.Size(38, 33)
        Me.hexSFuncReserved1_4.TabIndex = 70
        Me.hexSFuncReserved1_4.Value = CType(0,Long)
        '
        'hexSFuncReserved1_3
        '
        Me.hexSFuncReserved1_3.Location = New System.Drawing.Point(239, 314)
        Me.hexSFuncReserved1_3.Name = "hexSFuncReserved1_3"
        Me.hexSFuncReserved1_3.Size = New System.Drawing.Size(38, 33)
        Me.hexSFuncReserved1_3.TabIndex = 69
        Me.hexSFuncReserved1_3.Value = CType(0,Long)
        '
        'hexSFuncReserved1_2
        '
        Me.hexSFuncReserved1_2.Location = New System.Drawing.Point(188, 314)
        Me.hexSFuncReserved1_2.Name = "hexSFuncReserved1_2"
        Me.hexSFuncReserved1_2.Size = New System.Drawing.Size(39, 33)
        Me.hexSFuncReserved1_2.TabIndex = 68
        Me.hexSFuncReserved1_2.Value = CType(0,Long)
        '
        'hexSFuncReserved1_1
        '
        Me.hexSFuncReserved1_1.Location = New System.Drawing.Point(337, 227)
        Me.hexSFuncReserved1_1.Name = "hexSFuncReserved1_1"
        Me.hexSFuncReserved1_1.Size = New System.Drawing.Size(38, 33)
        Me.hexSFuncReserved1_1.TabIndex = 67
        Me.hexSFuncReserved1_1.Value = CType(0,Long)
        '
        'hexSFuncReserved1_0
        '
        Me.hexSFuncReserved1_0.Location = New System.Drawing.Point(289, 227)
        Me.hexSFuncReserved1_0.Name = "hexSFuncReserved1_0"
        Me.hexSFuncReserved1_0.Size = New System.Drawing.Size(38, 33)
        Me.hexSFuncReserved1_0.TabIndex = 66
        Me.hexSFuncReserved1_0.Value = CType(0,Long)
        '
        'hexPWMAutoOffTimeH
        '
        Me.hexPWMAutoOffTimeH.Location = New System.Drawing.Point(189, 227)
        Me.hexPWMAutoOffTimeH.Name = "hexPWMAutoOffTimeH"
        Me.hexPWMAutoOffTimeH.Size = New System.Drawing.Size(40, 34)
        Me.hexPWMAutoOffTimeH.TabIndex = 65
        Me.hexPWMAutoOffTimeH.Value = CType(0,Long)
        '
        'hexPWMAutoOffTimeL
        '
        Me.hexPWMAutoOffTimeL.Location = New System.Drawing.Point(240, 227)
        Me.hexPWMAutoOffTimeL.Name = "hexPWMAutoOffTimeL"
        Me.hexPWMAutoOffTimeL.Size = New System.Drawing.Size(39, 34)
        Me.hexPWMAutoOffTimeL.TabIndex = 64
        Me.hexPWMAutoOffTimeL.Value = CType(0,Long)
        '
        'hexPWMFlags
        '
        Me.hexPWMFlags.Location = New System.Drawing.Point(189, 180)
        Me.hexPWMFlags.Name = "hexPWMFlags"
        Me.hexPWMFlags.Size = New System.Drawing.Size(40, 34)
        Me.hexPWMFlags.TabIndex = 63
        Me.hexPWMFlags.Value = CType(0,Long)
        '
        'Label237
        '
        Me.Label237.Location = New System.Drawing.Point(21, 136)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(144, 22)
        Me.Label237.TabIndex = 35
        Me.Label237.Text = "Number of Levels"
        '
        'hexPWMPeriod
        '
        Me.hexPWMPeriod.Location = New System.Drawing.Point(189, 89)
        Me.hexPWMPeriod.Name = "hexPWMPeriod"
        Me.hexPWMPeriod.Size = New System.Drawing.Size(43, 36)
        Me.hexPWMPeriod.TabIndex = 34
        Me.hexPWMPeriod.Value = CType(0,Long)
        '
        'Label239
        '
        Me.Label239.Location = New System.Drawing.Point(21, 92)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(172, 31)
        Me.Label239.TabIndex = 32
        Me.Label239.Text = "PWM Period"
        '
        'hexPWMOnDuty
        '
        Me.hexPWMOnDuty.Location = New System.Drawing.Point(189, 44)
        Me.hexPWMOnDuty.Name = "hexPWMOnDuty"
        Me.hexPWMOnDuty.Size = New System.Drawing.Size(43, 35)
        Me.hexPWMOnDuty.TabIndex = 31
        Me.hexPWMOnDuty.Value = CType(0,Long)
        '
        'Label241
        '
        Me.Label241.Location = New System.Drawing.Point(20, 47)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(161, 45)
        Me.Label241.TabIndex = 29
        Me.Label241.Text = "Power On/Toggle On Level"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(20, 559)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 27)
        Me.Label8.TabIndex = 83
        Me.Label8.Text = "Reserved"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label72)
        Me.GroupBox3.Controls.Add(Me.Label71)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_17)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_16)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_15)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_14)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_13)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_12)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_11)
        Me.GroupBox3.Controls.Add(Me.hexCleanRemindFadingSetting)
        Me.GroupBox3.Controls.Add(Me.hexCleanLockBlinkPeriod)
        Me.GroupBox3.Controls.Add(Me.hexGeneralLEDBlinkEnabled)
        Me.GroupBox3.Controls.Add(Me.hexCleanRemindBlinkPeriod)
        Me.GroupBox3.Controls.Add(Me.hexCleanLockLEDSelMask)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_5)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_4)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_3)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_2)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_1)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_0)
        Me.GroupBox3.Controls.Add(Me.Label226)
        Me.GroupBox3.Controls.Add(Me.hexI2cConfigH)
        Me.GroupBox3.Controls.Add(Me.hexI2cConfigL)
        Me.GroupBox3.Controls.Add(Me.Label221)
        Me.GroupBox3.Controls.Add(Me.hexLedSpecialEnH)
        Me.GroupBox3.Controls.Add(Me.Label216)
        Me.GroupBox3.Controls.Add(Me.hexLedSpecialEnL)
        Me.GroupBox3.Controls.Add(Me.Label219)
        Me.GroupBox3.Location = New System.Drawing.Point(27, 366)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(589, 410)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = false
        Me.GroupBox3.Text = "GPO && SCO"
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(19, 364)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(160, 32)
        Me.Label72.TabIndex = 86
        Me.Label72.Text = "Reserved"
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(13, 324)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(227, 32)
        Me.Label71.TabIndex = 85
        Me.Label71.Text = "CleanRemind Fading Setting"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(13, 290)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(206, 32)
        Me.Label10.TabIndex = 84
        Me.Label10.Text = "General LED Blink Enabled"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(13, 256)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(206, 32)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "CleanLock Blink Period"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(13, 222)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(206, 33)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "CleanRemind Blink Period"
        '
        'hexSFuncReserved0_17
        '
        Me.hexSFuncReserved0_17.Location = New System.Drawing.Point(488, 364)
        Me.hexSFuncReserved0_17.Name = "hexSFuncReserved0_17"
        Me.hexSFuncReserved0_17.Size = New System.Drawing.Size(43, 34)
        Me.hexSFuncReserved0_17.TabIndex = 81
        Me.hexSFuncReserved0_17.Value = CType(0,Long)
        '
        'hexSFuncReserved0_16
        '
        Me.hexSFuncReserved0_16.Location = New System.Drawing.Point(439, 364)
        Me.hexSFuncReserved0_16.Name = "hexSFuncReserved0_16"
        Me.hexSFuncReserved0_16.Size = New System.Drawing.Size(38, 34)
        Me.hexSFuncReserved0_16.TabIndex = 78
        Me.hexSFuncReserved0_16.Value = CType(0,Long)
        '
        'hexSFuncReserved0_15
        '
        Me.hexSFuncReserved0_15.Location = New System.Drawing.Point(389, 364)
        Me.hexSFuncReserved0_15.Name = "hexSFuncReserved0_15"
        Me.hexSFuncReserved0_15.Size = New System.Drawing.Size(39, 34)
        Me.hexSFuncReserved0_15.TabIndex = 77
        Me.hexSFuncReserved0_15.Value = CType(0,Long)
        '
        'hexSFuncReserved0_14
        '
        Me.hexSFuncReserved0_14.Location = New System.Drawing.Point(340, 364)
        Me.hexSFuncReserved0_14.Name = "hexSFuncReserved0_14"
        Me.hexSFuncReserved0_14.Size = New System.Drawing.Size(39, 34)
        Me.hexSFuncReserved0_14.TabIndex = 76
        Me.hexSFuncReserved0_14.Value = CType(0,Long)
        '
        'hexSFuncReserved0_13
        '
        Me.hexSFuncReserved0_13.Location = New System.Drawing.Point(291, 364)
        Me.hexSFuncReserved0_13.Name = "hexSFuncReserved0_13"
        Me.hexSFuncReserved0_13.Size = New System.Drawing.Size(38, 34)
        Me.hexSFuncReserved0_13.TabIndex = 75
        Me.hexSFuncReserved0_13.Value = CType(0,Long)
        '
        'hexSFuncReserved0_12
        '
        Me.hexSFuncReserved0_12.Location = New System.Drawing.Point(241, 364)
        Me.hexSFuncReserved0_12.Name = "hexSFuncReserved0_12"
        Me.hexSFuncReserved0_12.Size = New System.Drawing.Size(39, 34)
        Me.hexSFuncReserved0_12.TabIndex = 74
        Me.hexSFuncReserved0_12.Value = CType(0,Long)
        '
        'hexSFuncReserved0_11
        '
        Me.hexSFuncReserved0_11.Location = New System.Drawing.Point(191, 364)
        Me.hexSFuncReserved0_11.Name = "hexSFuncReserved0_11"
        Me.hexSFuncReserved0_11.Size = New System.Drawing.Size(38, 34)
        Me.hexSFuncReserved0_11.TabIndex = 73
        Me.hexSFuncReserved0_11.Value = CType(0,Long)
        '
        'hexCleanRemindFadingSetting
        '
        Me.hexCleanRemindFadingSetting.Location = New System.Drawing.Point(255, 326)
        Me.hexCleanRemindFadingSetting.Name = "hexCleanRemindFadingSetting"
        Me.hexCleanRemindFadingSetting.Size = New System.Drawing.Size(38, 34)
        Me.hexCleanRemindFadingSetting.TabIndex = 72
        Me.hexCleanRemindFadingSetting.Value = CType(0,Long)
        '
        'hexCleanLockBlinkPeriod
        '
        Me.hexCleanLockBlinkPeriod.Location = New System.Drawing.Point(255, 255)
        Me.hexCleanLockBlinkPeriod.Name = "hexCleanLockBlinkPeriod"
        Me.hexCleanLockBlinkPeriod.Size = New System.Drawing.Size(38, 35)
        Me.hexCleanLockBlinkPeriod.TabIndex = 71
        Me.hexCleanLockBlinkPeriod.Value = CType(0,Long)
        '
        'hexGeneralLEDBlinkEnabled
        '
        Me.hexGeneralLEDBlinkEnabled.Location = New System.Drawing.Point(255, 290)
        Me.hexGeneralLEDBlinkEnabled.Name = "hexGeneralLEDBlinkEnabled"
        Me.hexGeneralLEDBlinkEnabled.Size = New System.Drawing.Size(38, 36)
        Me.hexGeneralLEDBlinkEnabled.TabIndex = 70
        Me.hexGeneralLEDBlinkEnabled.Value = CType(0,Long)
        '
        'hexCleanRemindBlinkPeriod
        '
        Me.hexCleanRemindBlinkPeriod.Location = New System.Drawing.Point(255, 220)
        Me.hexCleanRemindBlinkPeriod.Name = "hexCleanRemindBlinkPeriod"
        Me.hexCleanRemindBlinkPeriod.Size = New System.Drawing.Size(38, 35)
        Me.hexCleanRemindBlinkPeriod.TabIndex = 69
        Me.hexCleanRemindBlinkPeriod.Value = CType(0,Long)
        '
        'hexCleanLockLEDSelMask
        '
        Me.hexCleanLockLEDSelMask.Location = New System.Drawing.Point(255, 185)
        Me.hexCleanLockLEDSelMask.Name = "hexCleanLockLEDSelMask"
        Me.hexCleanLockLEDSelMask.Size = New System.Drawing.Size(38, 35)
        Me.hexCleanLockLEDSelMask.TabIndex = 68
        Me.hexCleanLockLEDSelMask.Value = CType(0,Long)
        '
        'hexSFuncReserved0_5
        '
        Me.hexSFuncReserved0_5.Location = New System.Drawing.Point(540, 139)
        Me.hexSFuncReserved0_5.Name = "hexSFuncReserved0_5"
        Me.hexSFuncReserved0_5.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved0_5.TabIndex = 67
        Me.hexSFuncReserved0_5.Value = CType(0,Long)
        '
        'hexSFuncReserved0_4
        '
        Me.hexSFuncReserved0_4.Location = New System.Drawing.Point(485, 139)
        Me.hexSFuncReserved0_4.Name = "hexSFuncReserved0_4"
        Me.hexSFuncReserved0_4.Size = New System.Drawing.Size(40, 35)
        Me.hexSFuncReserved0_4.TabIndex = 66
        Me.hexSFuncReserved0_4.Value = CType(0,Long)
        '
        'hexSFuncReserved0_3
        '
        Me.hexSFuncReserved0_3.Location = New System.Drawing.Point(433, 139)
        Me.hexSFuncReserved0_3.Name = "hexSFuncReserved0_3"
        Me.hexSFuncReserved0_3.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved0_3.TabIndex = 65
        Me.hexSFuncReserved0_3.Value = CType(0,Long)
        '
        'hexSFuncReserved0_2
        '
        Me.hexSFuncReserved0_2.Location = New System.Drawing.Point(380, 139)
        Me.hexSFuncReserved0_2.Name = "hexSFuncReserved0_2"
        Me.hexSFuncReserved0_2.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved0_2.TabIndex = 64
        Me.hexSFuncReserved0_2.Value = CType(0,Long)
        '
        'hexSFuncReserved0_1
        '
        Me.hexSFuncReserved0_1.Location = New System.Drawing.Point(327, 139)
        Me.hexSFuncReserved0_1.Name = "hexSFuncReserved0_1"
        Me.hexSFuncReserved0_1.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved0_1.TabIndex = 63
        Me.hexSFuncReserved0_1.Value = CType(0,Long)
        '
        'hexSFuncReserved0_0
        '
        Me.hexSFuncReserved0_0.Location = New System.Drawing.Point(280, 139)
        Me.hexSFuncReserved0_0.Name = "hexSFuncReserved0_0"
        Me.hexSFuncReserved0_0.Size = New System.Drawing.Size(32, 35)
        Me.hexSFuncReserved0_0.TabIndex = 34
        Me.hexSFuncReserved0_0.Value = CType(0,Long)
        '
        'Label226
        '
        Me.Label226.Location = New System.Drawing.Point(13, 142)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(112, 32)
        Me.Label226.TabIndex = 32
        Me.Label226.Text = "Reserved"
        '
        'hexI2cConfigH
        '
        Me.hexI2cConfigH.Location = New System.Drawing.Point(233, 139)
        Me.hexI2cConfigH.Name = "hexI2cConfigH"
        Me.hexI2cConfigH.Size = New System.Drawing.Size(32, 35)
        Me.hexI2cConfigH.TabIndex = 31
        Me.hexI2cConfigH.Value = CType(0,Long)
        '
        'hexI2cConfigL
        '
        Me.hexI2cConfigL.Location = New System.Drawing.Point(187, 139)
        Me.hexI2cConfigL.Name = "hexI2cConfigL"
        Me.hexI2cConfigL.Size = New System.Drawing.Size(32, 35)
        Me.hexI2cConfigL.TabIndex = 27
        Me.hexI2cConfigL.Value = CType(0,Long)
        '
        'Label221
        '
        Me.Label221.Location = New System.Drawing.Point(13, 187)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(206, 33)
        Me.Label221.TabIndex = 25
        Me.Label221.Text = "CleanLock LED Sel Mask"
        '
        'hexLedSpecialEnH
        '
        Me.hexLedSpecialEnH.Location = New System.Drawing.Point(187, 95)
        Me.hexLedSpecialEnH.Name = "hexLedSpecialEnH"
        Me.hexLedSpecialEnH.Size = New System.Drawing.Size(114, 35)
        Me.hexLedSpecialEnH.TabIndex = 24
        Me.hexLedSpecialEnH.Value = CType(0,Long)
        '
        'Label216
        '
        Me.Label216.Location = New System.Drawing.Point(13, 95)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(160, 47)
        Me.Label216.TabIndex = 22
        Me.Label216.Text = "LedSpecialEn1"
        '
        'hexLedSpecialEnL
        '
        Me.hexLedSpecialEnL.Location = New System.Drawing.Point(187, 47)
        Me.hexLedSpecialEnL.Name = "hexLedSpecialEnL"
        Me.hexLedSpecialEnL.Size = New System.Drawing.Size(114, 35)
        Me.hexLedSpecialEnL.TabIndex = 17
        Me.hexLedSpecialEnL.Value = CType(0,Long)
        '
        'Label219
        '
        Me.Label219.Location = New System.Drawing.Point(16, 48)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(179, 47)
        Me.Label219.TabIndex = 0
        Me.Label219.Text = "LedSpecialEn0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkCleanRemindFadingEn)
        Me.GroupBox2.Controls.Add(Me.chkBacklitAutoOffTimerPrescalerSel)
        Me.GroupBox2.Controls.Add(Me.chkAutoSaveSetting)
        Me.GroupBox2.Controls.Add(Me.chkRfnPowerOn)
        Me.GroupBox2.Controls.Add(Me.chkLfnPowerOn)
        Me.GroupBox2.Controls.Add(Me.cboRFnMode)
        Me.GroupBox2.Controls.Add(Me.cboLFnMode)
        Me.GroupBox2.Controls.Add(Me.Label213)
        Me.GroupBox2.Controls.Add(Me.Label217)
        Me.GroupBox2.Location = New System.Drawing.Point(27, 23)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(589, 325)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "LFn and RFn"
        '
        'chkCleanRemindFadingEn
        '
        Me.chkCleanRemindFadingEn.AutoSize = true
        Me.chkCleanRemindFadingEn.Location = New System.Drawing.Point(21, 277)
        Me.chkCleanRemindFadingEn.Name = "chkCleanRemindFadingEn"
        Me.chkCleanRemindFadingEn.Size = New System.Drawing.Size(247, 24)
        Me.chkCleanRemindFadingEn.TabIndex = 92
        Me.chkCleanRemindFadingEn.Text = "CleanRemind Fading Enabled"
        Me.chkCleanRemindFadingEn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkCleanRemindFadingEn.UseVisualStyleBackColor = true
        '
        'chkBacklitAutoOffTimerPrescalerSel
        '
        Me.chkBacklitAutoOffTimerPrescalerSel.AutoSize = true
        Me.chkBacklitAutoOffTimerPrescalerSel.Location = New System.Drawing.Point(21, 218)
        Me.chkBacklitAutoOffTimerPrescalerSel.Name = "chkBacklitAutoOffTimerPrescalerSel"
        Me.chkBacklitAutoOffTimerPrescalerSel.Size = New System.Drawing.Size(388, 44)
        Me.chkBacklitAutoOffTimerPrescalerSel.TabIndex = 91
        Me.chkBacklitAutoOffTimerPrescalerSel.Text = "Backlit AutoOff Timer Prescaler Sel " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Checked=Minute/Tick, Unchecked=10.92ms/Tick)"
        Me.chkBacklitAutoOffTimerPrescalerSel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkBacklitAutoOffTimerPrescalerSel.UseVisualStyleBackColor = true
        '
        'chkAutoSaveSetting
        '
        Me.chkAutoSaveSetting.AutoSize = true
        Me.chkAutoSaveSetting.Location = New System.Drawing.Point(21, 180)
        Me.chkAutoSaveSetting.Name = "chkAutoSaveSetting"
        Me.chkAutoSaveSetting.Size = New System.Drawing.Size(227, 24)
        Me.chkAutoSaveSetting.TabIndex = 90
        Me.chkAutoSaveSetting.Text = "Auto Save Setting Enabled"
        Me.chkAutoSaveSetting.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAutoSaveSetting.UseVisualStyleBackColor = true
        '
        'chkRfnPowerOn
        '
        Me.chkRfnPowerOn.AutoSize = true
        Me.chkRfnPowerOn.Location = New System.Drawing.Point(280, 47)
        Me.chkRfnPowerOn.Name = "chkRfnPowerOn"
        Me.chkRfnPowerOn.Size = New System.Drawing.Size(210, 24)
        Me.chkRfnPowerOn.TabIndex = 89
        Me.chkRfnPowerOn.Text = "RFn On When Power On"
        Me.chkRfnPowerOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkRfnPowerOn.UseVisualStyleBackColor = true
        '
        'chkLfnPowerOn
        '
        Me.chkLfnPowerOn.AutoSize = true
        Me.chkLfnPowerOn.Location = New System.Drawing.Point(21, 47)
        Me.chkLfnPowerOn.Name = "chkLfnPowerOn"
        Me.chkLfnPowerOn.Size = New System.Drawing.Size(207, 24)
        Me.chkLfnPowerOn.TabIndex = 88
        Me.chkLfnPowerOn.Text = "LFn On When Power On"
        Me.chkLfnPowerOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkLfnPowerOn.UseVisualStyleBackColor = true
        '
        'cboRFnMode
        '
        Me.cboRFnMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRFnMode.FormattingEnabled = true
        Me.cboRFnMode.Items.AddRange(New Object() {"Level", "Toggle"})
        Me.cboRFnMode.Location = New System.Drawing.Point(143, 130)
        Me.cboRFnMode.Name = "cboRFnMode"
        Me.cboRFnMode.Size = New System.Drawing.Size(193, 28)
        Me.cboRFnMode.TabIndex = 25
        '
        'cboLFnMode
        '
        Me.cboLFnMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLFnMode.FormattingEnabled = true
        Me.cboLFnMode.Items.AddRange(New Object() {"Level", "Toggle", "Sticky"})
        Me.cboLFnMode.Location = New System.Drawing.Point(143, 86)
        Me.cboLFnMode.Name = "cboLFnMode"
        Me.cboLFnMode.Size = New System.Drawing.Size(193, 28)
        Me.cboLFnMode.TabIndex = 8
        '
        'Label213
        '
        Me.Label213.Location = New System.Drawing.Point(19, 136)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(160, 34)
        Me.Label213.TabIndex = 22
        Me.Label213.Text = "RFn Mode"
        '
        'Label217
        '
        Me.Label217.Location = New System.Drawing.Point(19, 92)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(160, 31)
        Me.Label217.TabIndex = 0
        Me.Label217.Text = "LFn Mode"
        '
        'tpgMatrix0
        '
        Me.tpgMatrix0.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix3)
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix2)
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix1)
        Me.tpgMatrix0.Controls.Add(Me.btnClearMatrix0)
        Me.tpgMatrix0.Controls.Add(Me.Label117)
        Me.tpgMatrix0.Controls.Add(Me.Label116)
        Me.tpgMatrix0.Controls.Add(Me.Label115)
        Me.tpgMatrix0.Controls.Add(Me.Label114)
        Me.tpgMatrix0.Controls.Add(Me.Label113)
        Me.tpgMatrix0.Controls.Add(Me.Label112)
        Me.tpgMatrix0.Controls.Add(Me.Label111)
        Me.tpgMatrix0.Controls.Add(Me.Label110)
        Me.tpgMatrix0.Controls.Add(Me.Label109)
        Me.tpgMatrix0.Controls.Add(Me.Label108)
        Me.tpgMatrix0.Controls.Add(Me.Label107)
        Me.tpgMatrix0.Controls.Add(Me.Label106)
        Me.tpgMatrix0.Controls.Add(Me.Label105)
        Me.tpgMatrix0.Controls.Add(Me.Label104)
        Me.tpgMatrix0.Controls.Add(Me.Label103)
        Me.tpgMatrix0.Controls.Add(Me.Label102)
        Me.tpgMatrix0.Controls.Add(Me.Label101)
        Me.tpgMatrix0.Controls.Add(Me.Label100)
        Me.tpgMatrix0.Controls.Add(Me.Label86)
        Me.tpgMatrix0.Controls.Add(Me.Label87)
        Me.tpgMatrix0.Controls.Add(Me.Label94)
        Me.tpgMatrix0.Controls.Add(Me.Label95)
        Me.tpgMatrix0.Controls.Add(Me.Label96)
        Me.tpgMatrix0.Controls.Add(Me.Label97)
        Me.tpgMatrix0.Controls.Add(Me.Label98)
        Me.tpgMatrix0.Controls.Add(Me.Label99)
        Me.tpgMatrix0.Controls.Add(Me.Label245)
        Me.tpgMatrix0.Controls.Add(Me.Label244)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key145)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key146)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key147)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key148)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key149)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key150)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key151)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key152)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key153)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key154)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key155)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key156)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key157)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key158)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key159)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key160)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key33)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key34)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key35)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key36)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key37)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key38)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key39)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key40)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key137)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key138)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key139)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key140)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key141)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key142)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key143)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key144)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key129)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key130)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key131)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key132)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key133)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key134)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key135)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key136)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key121)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key122)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key123)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key124)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key125)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key126)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key127)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key128)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key113)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key114)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key115)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key116)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key117)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key118)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key119)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key120)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key105)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key106)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key107)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key108)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key109)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key110)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key111)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key112)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key97)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key98)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key99)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key100)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key101)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key102)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key103)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key104)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key89)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key90)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key91)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key92)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key93)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key94)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key95)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key96)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key81)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key82)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key83)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key84)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key85)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key86)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key87)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key88)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key73)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key74)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key75)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key76)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key77)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key78)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key79)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key80)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key65)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key66)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key67)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key68)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key69)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key70)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key71)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key72)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key57)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key58)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key59)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key60)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key61)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key62)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key63)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key64)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key49)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key50)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key51)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key52)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key53)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key54)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key55)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key56)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key41)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key42)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key43)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key44)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key45)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key46)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key47)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key48)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key25)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key26)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key27)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key28)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key29)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key30)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key31)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key32)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key17)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key18)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key19)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key20)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key21)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key22)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key23)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key24)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key9)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key10)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key11)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key12)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key13)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key14)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key15)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key16)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key8)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key7)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key6)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key5)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key4)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key3)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key2)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key1)
        Me.tpgMatrix0.Location = New System.Drawing.Point(4, 29)
        Me.tpgMatrix0.Name = "tpgMatrix0"
        Me.tpgMatrix0.Size = New System.Drawing.Size(1696, 939)
        Me.tpgMatrix0.TabIndex = 1
        Me.tpgMatrix0.Text = "Matrix 0"
        Me.tpgMatrix0.UseVisualStyleBackColor = true
        '
        'btnCopyToMatrix3
        '
        Me.btnCopyToMatrix3.Location = New System.Drawing.Point(832, 785)
        Me.btnCopyToMatrix3.Name = "btnCopyToMatrix3"
        Me.btnCopyToMatrix3.Size = New System.Drawing.Size(173, 33)
        Me.btnCopyToMatrix3.TabIndex = 241
        Me.btnCopyToMatrix3.Text = "Copy to Matrix3"
        Me.btnCopyToMatrix3.UseVisualStyleBackColor = true
        '
        'btnCopyToMatrix2
        '
        Me.btnCopyToMatrix2.Location = New System.Drawing.Point(648, 785)
        Me.btnCopyToMatrix2.Name = "btnCopyToMatrix2"
        Me.btnCopyToMatrix2.Size = New System.Drawing.Size(173, 33)
        Me.btnCopyToMatrix2.TabIndex = 240
        Me.btnCopyToMatrix2.Text = "Copy to Matrix2"
        Me.btnCopyToMatrix2.UseVisualStyleBackColor = true
        '
        'btnCopyToMatrix1
        '
        Me.btnCopyToMatrix1.Location = New System.Drawing.Point(464, 785)
        Me.btnCopyToMatrix1.Name = "btnCopyToMatrix1"
        Me.btnCopyToMatrix1.Size = New System.Drawing.Size(173, 33)
        Me.btnCopyToMatrix1.TabIndex = 239
        Me.btnCopyToMatrix1.Text = "Copy to Matrix1"
        Me.btnCopyToMatrix1.UseVisualStyleBackColor = true
        '
        'btnClearMatrix0
        '
        Me.btnClearMatrix0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClearMatrix0.Location = New System.Drawing.Point(115, 785)
        Me.btnClearMatrix0.Name = "btnClearMatrix0"
        Me.btnClearMatrix0.Size = New System.Drawing.Size(176, 33)
        Me.btnClearMatrix0.TabIndex = 238
        Me.btnClearMatrix0.Text = "Clear Matrix0"
        Me.btnClearMatrix0.UseVisualStyleBackColor = true
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Location = New System.Drawing.Point(13, 643)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(78, 33)
        Me.Label117.TabIndex = 211
        Me.Label117.Text = "C17"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Location = New System.Drawing.Point(13, 608)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(78, 34)
        Me.Label116.TabIndex = 202
        Me.Label116.Text = "C16"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Location = New System.Drawing.Point(13, 573)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(78, 34)
        Me.Label115.TabIndex = 193
        Me.Label115.Text = "C15"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Location = New System.Drawing.Point(13, 538)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(78, 33)
        Me.Label114.TabIndex = 184
        Me.Label114.Text = "C14"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Location = New System.Drawing.Point(13, 503)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(78, 33)
        Me.Label113.TabIndex = 175
        Me.Label113.Text = "C13"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(13, 467)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(78, 35)
        Me.Label112.TabIndex = 166
        Me.Label112.Text = "C12"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Location = New System.Drawing.Point(13, 433)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(78, 33)
        Me.Label111.TabIndex = 157
        Me.Label111.Text = "C11"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Location = New System.Drawing.Point(13, 398)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(78, 33)
        Me.Label110.TabIndex = 148
        Me.Label110.Text = "C10"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Location = New System.Drawing.Point(13, 362)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(78, 34)
        Me.Label109.TabIndex = 139
        Me.Label109.Text = "C9"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Location = New System.Drawing.Point(13, 327)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(78, 34)
        Me.Label108.TabIndex = 130
        Me.Label108.Text = "C8"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Location = New System.Drawing.Point(13, 293)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(78, 33)
        Me.Label107.TabIndex = 121
        Me.Label107.Text = "C7"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Location = New System.Drawing.Point(13, 257)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(78, 34)
        Me.Label106.TabIndex = 112
        Me.Label106.Text = "C6"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Location = New System.Drawing.Point(13, 222)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(78, 34)
        Me.Label105.TabIndex = 103
        Me.Label105.Text = "C5"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Location = New System.Drawing.Point(13, 187)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(78, 33)
        Me.Label104.TabIndex = 94
        Me.Label104.Text = "C4"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Location = New System.Drawing.Point(13, 152)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(78, 34)
        Me.Label103.TabIndex = 85
        Me.Label103.Text = "C3"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Location = New System.Drawing.Point(13, 117)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(78, 34)
        Me.Label102.TabIndex = 76
        Me.Label102.Text = "C2"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Location = New System.Drawing.Point(13, 82)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(78, 33)
        Me.Label101.TabIndex = 67
        Me.Label101.Text = "C1"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Location = New System.Drawing.Point(13, 47)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(78, 33)
        Me.Label100.TabIndex = 58
        Me.Label100.Text = "C0"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(1371, 11)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(88, 35)
        Me.Label86.TabIndex = 49
        Me.Label86.Text = "R7"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Location = New System.Drawing.Point(1189, 11)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(91, 35)
        Me.Label87.TabIndex = 48
        Me.Label87.Text = "R6"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Location = New System.Drawing.Point(1011, 11)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(90, 35)
        Me.Label94.TabIndex = 47
        Me.Label94.Text = "R5"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Location = New System.Drawing.Point(832, 11)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(91, 35)
        Me.Label95.TabIndex = 46
        Me.Label95.Text = "R4"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Location = New System.Drawing.Point(653, 11)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(88, 35)
        Me.Label96.TabIndex = 45
        Me.Label96.Text = "R3"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Location = New System.Drawing.Point(475, 11)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(88, 35)
        Me.Label97.TabIndex = 44
        Me.Label97.Text = "R2"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Location = New System.Drawing.Point(293, 11)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(91, 35)
        Me.Label98.TabIndex = 43
        Me.Label98.Text = "R1"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Location = New System.Drawing.Point(115, 11)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(90, 35)
        Me.Label99.TabIndex = 42
        Me.Label99.Text = "R0"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.Transparent
        Me.Label245.Location = New System.Drawing.Point(13, 678)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(62, 34)
        Me.Label245.TabIndex = 220
        Me.Label245.Text = "C18"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label244
        '
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Location = New System.Drawing.Point(13, 711)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(88, 34)
        Me.Label244.TabIndex = 229
        Me.Label244.Text = "C19"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMatrix0Key145
        '
        Me.UcfabMatrix0Key145.Location = New System.Drawing.Point(1371, 713)
        Me.UcfabMatrix0Key145.Name = "UcfabMatrix0Key145"
        Me.UcfabMatrix0Key145.Size = New System.Drawing.Size(178, 36)
        Me.UcfabMatrix0Key145.TabIndex = 237
        Me.UcfabMatrix0Key145.Tag = "9F"
        '
        'UcfabMatrix0Key146
        '
        Me.UcfabMatrix0Key146.Location = New System.Drawing.Point(1189, 713)
        Me.UcfabMatrix0Key146.Name = "UcfabMatrix0Key146"
        Me.UcfabMatrix0Key146.Size = New System.Drawing.Size(182, 36)
        Me.UcfabMatrix0Key146.TabIndex = 236
        Me.UcfabMatrix0Key146.Tag = "9E"
        '
        'UcfabMatrix0Key147
        '
        Me.UcfabMatrix0Key147.Location = New System.Drawing.Point(1011, 713)
        Me.UcfabMatrix0Key147.Name = "UcfabMatrix0Key147"
        Me.UcfabMatrix0Key147.Size = New System.Drawing.Size(178, 36)
        Me.UcfabMatrix0Key147.TabIndex = 235
        Me.UcfabMatrix0Key147.Tag = "9D"
        '
        'UcfabMatrix0Key148
        '
        Me.UcfabMatrix0Key148.Location = New System.Drawing.Point(832, 713)
        Me.UcfabMatrix0Key148.Name = "UcfabMatrix0Key148"
        Me.UcfabMatrix0Key148.Size = New System.Drawing.Size(179, 36)
        Me.UcfabMatrix0Key148.TabIndex = 234
        Me.UcfabMatrix0Key148.Tag = "9C"
        '
        'UcfabMatrix0Key149
        '
        Me.UcfabMatrix0Key149.Location = New System.Drawing.Point(653, 713)
        Me.UcfabMatrix0Key149.Name = "UcfabMatrix0Key149"
        Me.UcfabMatrix0Key149.Size = New System.Drawing.Size(179, 36)
        Me.UcfabMatrix0Key149.TabIndex = 233
        Me.UcfabMatrix0Key149.Tag = "9B"
        '
        'UcfabMatrix0Key150
        '
        Me.UcfabMatrix0Key150.Location = New System.Drawing.Point(475, 713)
        Me.UcfabMatrix0Key150.Name = "UcfabMatrix0Key150"
        Me.UcfabMatrix0Key150.Size = New System.Drawing.Size(178, 36)
        Me.UcfabMatrix0Key150.TabIndex = 232
        Me.UcfabMatrix0Key150.Tag = "9A"
        '
        'UcfabMatrix0Key151
        '
        Me.UcfabMatrix0Key151.Location = New System.Drawing.Point(293, 713)
        Me.UcfabMatrix0Key151.Name = "UcfabMatrix0Key151"
        Me.UcfabMatrix0Key151.Size = New System.Drawing.Size(182, 36)
        Me.UcfabMatrix0Key151.TabIndex = 231
        Me.UcfabMatrix0Key151.Tag = "99"
        '
        'UcfabMatrix0Key152
        '
        Me.UcfabMatrix0Key152.Location = New System.Drawing.Point(115, 713)
        Me.UcfabMatrix0Key152.Name = "UcfabMatrix0Key152"
        Me.UcfabMatrix0Key152.Size = New System.Drawing.Size(178, 36)
        Me.UcfabMatrix0Key152.TabIndex = 230
        Me.UcfabMatrix0Key152.Tag = "98"
        '
        'UcfabMatrix0Key153
        '
        Me.UcfabMatrix0Key153.Location = New System.Drawing.Point(1371, 678)
        Me.UcfabMatrix0Key153.Name = "UcfabMatrix0Key153"
        Me.UcfabMatrix0Key153.Size = New System.Drawing.Size(178, 35)
        Me.UcfabMatrix0Key153.TabIndex = 228
        Me.UcfabMatrix0Key153.Tag = "97"
        '
        'UcfabMatrix0Key154
        '
        Me.UcfabMatrix0Key154.Location = New System.Drawing.Point(1189, 678)
        Me.UcfabMatrix0Key154.Name = "UcfabMatrix0Key154"
        Me.UcfabMatrix0Key154.Size = New System.Drawing.Size(182, 35)
        Me.UcfabMatrix0Key154.TabIndex = 227
        Me.UcfabMatrix0Key154.Tag = "96"
        '
        'UcfabMatrix0Key155
        '
        Me.UcfabMatrix0Key155.Location = New System.Drawing.Point(1011, 678)
        Me.UcfabMatrix0Key155.Name = "UcfabMatrix0Key155"
        Me.UcfabMatrix0Key155.Size = New System.Drawing.Size(178, 35)
        Me.UcfabMatrix0Key155.TabIndex = 226
        Me.UcfabMatrix0Key155.Tag = "95"
        '
        'UcfabMatrix0Key156
        '
        Me.UcfabMatrix0Key156.Location = New System.Drawing.Point(832, 678)
        Me.UcfabMatrix0Key156.Name = "UcfabMatrix0Key156"
        Me.UcfabMatrix0Key156.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key156.TabIndex = 225
        Me.UcfabMatrix0Key156.Tag = "94"
        '
        'UcfabMatrix0Key157
        '
        Me.UcfabMatrix0Key157.Location = New System.Drawing.Point(653, 678)
        Me.UcfabMatrix0Key157.Name = "UcfabMatrix0Key157"
        Me.UcfabMatrix0Key157.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key157.TabIndex = 224
        Me.UcfabMatrix0Key157.Tag = "93"
        '
        'UcfabMatrix0Key158
        '
        Me.UcfabMatrix0Key158.Location = New System.Drawing.Point(475, 678)
        Me.UcfabMatrix0Key158.Name = "UcfabMatrix0Key158"
        Me.UcfabMatrix0Key158.Size = New System.Drawing.Size(178, 35)
        Me.UcfabMatrix0Key158.TabIndex = 223
        Me.UcfabMatrix0Key158.Tag = "92"
        '
        'UcfabMatrix0Key159
        '
        Me.UcfabMatrix0Key159.Location = New System.Drawing.Point(293, 678)
        Me.UcfabMatrix0Key159.Name = "UcfabMatrix0Key159"
        Me.UcfabMatrix0Key159.Size = New System.Drawing.Size(182, 35)
        Me.UcfabMatrix0Key159.TabIndex = 222
        Me.UcfabMatrix0Key159.Tag = "91"
        '
        'UcfabMatrix0Key160
        '
        Me.UcfabMatrix0Key160.Location = New System.Drawing.Point(115, 678)
        Me.UcfabMatrix0Key160.Name = "UcfabMatrix0Key160"
        Me.UcfabMatrix0Key160.Size = New System.Drawing.Size(178, 35)
        Me.UcfabMatrix0Key160.TabIndex = 221
        Me.UcfabMatrix0Key160.Tag = "90"
        '
        'UcfabMatrix0Key33
        '
        Me.UcfabMatrix0Key33.Location = New System.Drawing.Point(1371, 643)
        Me.UcfabMatrix0Key33.Name = "UcfabMatrix0Key33"
        Me.UcfabMatrix0Key33.Size = New System.Drawing.Size(178, 35)
        Me.UcfabMatrix0Key33.TabIndex = 219
        Me.UcfabMatrix0Key33.Tag = "8F"
        '
        'UcfabMatrix0Key34
        '
        Me.UcfabMatrix0Key34.Location = New System.Drawing.Point(1189, 643)
        Me.UcfabMatrix0Key34.Name = "UcfabMatrix0Key34"
        Me.UcfabMatrix0Key34.Size = New System.Drawing.Size(182, 35)
        Me.UcfabMatrix0Key34.TabIndex = 218
        Me.UcfabMatrix0Key34.Tag = "8E"
        '
        'UcfabMatrix0Key35
        '
        Me.UcfabMatrix0Key35.Location = New System.Drawing.Point(1011, 643)
        Me.UcfabMatrix0Key35.Name = "UcfabMatrix0Key35"
        Me.UcfabMatrix0Key35.Size = New System.Drawing.Size(178, 35)
        Me.UcfabMatrix0Key35.TabIndex = 217
        Me.UcfabMatrix0Key35.Tag = "8D"
        '
        'UcfabMatrix0Key36
        '
        Me.UcfabMatrix0Key36.Location = New System.Drawing.Point(832, 643)
        Me.UcfabMatrix0Key36.Name = "UcfabMatrix0Key36"
        Me.UcfabMatrix0Key36.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key36.TabIndex = 216
        Me.UcfabMatrix0Key36.Tag = "8C"
        '
        'UcfabMatrix0Key37
        '
        Me.UcfabMatrix0Key37.Location = New System.Drawing.Point(653, 643)
        Me.UcfabMatrix0Key37.Name = "UcfabMatrix0Key37"
        Me.UcfabMatrix0Key37.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key37.TabIndex = 215
        Me.UcfabMatrix0Key37.Tag = "8B"
        '
        'UcfabMatrix0Key38
        '
        Me.UcfabMatrix0Key38.Location = New System.Drawing.Point(475, 643)
        Me.UcfabMatrix0Key38.Name = "UcfabMatrix0Key38"
        Me.UcfabMatrix0Key38.Size = New System.Drawing.Size(178, 35)
        Me.UcfabMatrix0Key38.TabIndex = 214
        Me.UcfabMatrix0Key38.Tag = "8A"
        '
        'UcfabMatrix0Key39
        '
        Me.UcfabMatrix0Key39.Location = New System.Drawing.Point(293, 643)
        Me.UcfabMatrix0Key39.Name = "UcfabMatrix0Key39"
        Me.UcfabMatrix0Key39.Size = New System.Drawing.Size(182, 35)
        Me.UcfabMatrix0Key39.TabIndex = 213
        Me.UcfabMatrix0Key39.Tag = "89"
        '
        'UcfabMatrix0Key40
        '
        Me.UcfabMatrix0Key40.Location = New System.Drawing.Point(115, 643)
        Me.UcfabMatrix0Key40.Name = "UcfabMatrix0Key40"
    End Sub

End Class
