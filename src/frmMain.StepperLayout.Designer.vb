Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeStepperLayout()
        '
        'txtServo0DutyCycle1
        '
        Me.txtServo0DutyCycle1.Text = "0.000"
        Me.txtServo0DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle0
        '
        Me.txtServo3DutyCycle0.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle0.Location = New System.Drawing.Point(124, 110)
        Me.txtServo3DutyCycle0.Name = "txtServo3DutyCycle0"
        Me.txtServo3DutyCycle0.ReadOnly = True
        Me.txtServo3DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle0.TabIndex = 413
        Me.txtServo3DutyCycle0.Text = "0.000"
        Me.txtServo3DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle0
        '
        Me.txtServo2DutyCycle0.Location = New System.Drawing.Point(124, 88)
        Me.txtServo2DutyCycle0.Name = "txtServo2DutyCycle0"
        Me.txtServo2DutyCycle0.ReadOnly = True
        Me.txtServo2DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle0.TabIndex = 412
        Me.txtServo2DutyCycle0.Text = "0.000"
        Me.txtServo2DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle0
        '
        Me.txtServo1DutyCycle0.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle0.Location = New System.Drawing.Point(124, 66)
        Me.txtServo1DutyCycle0.Name = "txtServo1DutyCycle0"
        Me.txtServo1DutyCycle0.ReadOnly = True
        Me.txtServo1DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle0.TabIndex = 411
        Me.txtServo1DutyCycle0.Text = "0.000"
        Me.txtServo1DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblServo3
        '
        Me.lblServo3.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo3.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo3.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo3.LabelText = "Servo 3"
        Me.lblServo3.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo3.Location = New System.Drawing.Point(6, 110)
        Me.lblServo3.Name = "lblServo3"
        Me.lblServo3.Size = New System.Drawing.Size(60, 20)
        Me.lblServo3.TabIndex = 410
        '
        'lblServo2
        '
        Me.lblServo2.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo2.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo2.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo2.LabelText = "Servo 2"
        Me.lblServo2.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo2.Location = New System.Drawing.Point(6, 88)
        Me.lblServo2.Name = "lblServo2"
        Me.lblServo2.Size = New System.Drawing.Size(60, 20)
        Me.lblServo2.TabIndex = 409
        '
        'lblServo1
        '
        Me.lblServo1.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo1.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo1.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo1.LabelText = "Servo 1"
        Me.lblServo1.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo1.Location = New System.Drawing.Point(6, 66)
        Me.lblServo1.Name = "lblServo1"
        Me.lblServo1.Size = New System.Drawing.Size(60, 20)
        Me.lblServo1.TabIndex = 408
        '
        'lblServo0
        '
        Me.lblServo0.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo0.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo0.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo0.LabelText = "Servo 0"
        Me.lblServo0.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo0.Location = New System.Drawing.Point(6, 44)
        Me.lblServo0.Name = "lblServo0"
        Me.lblServo0.Size = New System.Drawing.Size(60, 20)
        Me.lblServo0.TabIndex = 402
        '
        'txtServo0DutyCycle0
        '
        Me.txtServo0DutyCycle0.Location = New System.Drawing.Point(124, 44)
        Me.txtServo0DutyCycle0.Name = "txtServo0DutyCycle0"
        Me.txtServo0DutyCycle0.ReadOnly = True
        Me.txtServo0DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle0.TabIndex = 401
        Me.txtServo0DutyCycle0.Text = "0.000"
        Me.txtServo0DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboConnectionMethod
        '
        Me.cboConnectionMethod.FormattingEnabled = True
        Me.cboConnectionMethod.Items.AddRange(New Object() {"CONFOCAL_0", "USB Device 0", "USB Device 1", "USB Device 2", "USB Device 3", "USB Device 4", "USB Device 5", "USB Device 6", "USB Device 7"})
        Me.cboConnectionMethod.Location = New System.Drawing.Point(4, 176)
        Me.cboConnectionMethod.Name = "cboConnectionMethod"
        Me.cboConnectionMethod.Size = New System.Drawing.Size(120, 21)
        Me.cboConnectionMethod.TabIndex = 595
        '
        'btnMotor1RelativeP1
        '
        Me.btnMotor1RelativeP1.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor1RelativeP1.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor1RelativeP1.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor1RelativeP1.ButtonImage = Nothing
        Me.btnMotor1RelativeP1.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeP1.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor1RelativeP1.ButtonStateLock = False
        Me.btnMotor1RelativeP1.ButtonText = "+ 1"
        Me.btnMotor1RelativeP1.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeP1.Location = New System.Drawing.Point(544, 343)
        Me.btnMotor1RelativeP1.Name = "btnMotor1RelativeP1"
        Me.btnMotor1RelativeP1.Size = New System.Drawing.Size(30, 20)
        Me.btnMotor1RelativeP1.TabIndex = 500
        '
        'btnMotor0RelativeP1
        '
        Me.btnMotor0RelativeP1.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor0RelativeP1.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor0RelativeP1.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor0RelativeP1.ButtonImage = Nothing
        Me.btnMotor0RelativeP1.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeP1.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor0RelativeP1.ButtonStateLock = False
        Me.btnMotor0RelativeP1.ButtonText = "+ 1"
        Me.btnMotor0RelativeP1.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeP1.Location = New System.Drawing.Point(544, 319)
        Me.btnMotor0RelativeP1.Name = "btnMotor0RelativeP1"
        Me.btnMotor0RelativeP1.Size = New System.Drawing.Size(30, 20)
        Me.btnMotor0RelativeP1.TabIndex = 499
        '
        'btnMotor1RelativeN1
        '
        Me.btnMotor1RelativeN1.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor1RelativeN1.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor1RelativeN1.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor1RelativeN1.ButtonImage = Nothing
        Me.btnMotor1RelativeN1.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeN1.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor1RelativeN1.ButtonStateLock = False
        Me.btnMotor1RelativeN1.ButtonText = "- 1"
        Me.btnMotor1RelativeN1.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeN1.Location = New System.Drawing.Point(493, 343)
        Me.btnMotor1RelativeN1.Name = "btnMotor1RelativeN1"
        Me.btnMotor1RelativeN1.Size = New System.Drawing.Size(30, 20)
        Me.btnMotor1RelativeN1.TabIndex = 498
        '
        'btnMotor0RelativeN1
        '
        Me.btnMotor0RelativeN1.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor0RelativeN1.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor0RelativeN1.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor0RelativeN1.ButtonImage = Nothing
        Me.btnMotor0RelativeN1.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeN1.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor0RelativeN1.ButtonStateLock = False
        Me.btnMotor0RelativeN1.ButtonText = "- 1"
        Me.btnMotor0RelativeN1.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeN1.Location = New System.Drawing.Point(493, 319)
        Me.btnMotor0RelativeN1.Name = "btnMotor0RelativeN1"
        Me.btnMotor0RelativeN1.Size = New System.Drawing.Size(30, 20)
        Me.btnMotor0RelativeN1.TabIndex = 497
        '
        'btnMotor1RelativeP1000
        '
        Me.btnMotor1RelativeP1000.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor1RelativeP1000.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor1RelativeP1000.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor1RelativeP1000.ButtonImage = Nothing
        Me.btnMotor1RelativeP1000.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeP1000.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor1RelativeP1000.ButtonStateLock = False
        Me.btnMotor1RelativeP1000.ButtonText = "+ 1000"
        Me.btnMotor1RelativeP1000.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeP1000.Location = New System.Drawing.Point(750, 343)
        Me.btnMotor1RelativeP1000.Name = "btnMotor1RelativeP1000"
        Me.btnMotor1RelativeP1000.Size = New System.Drawing.Size(40, 20)
        Me.btnMotor1RelativeP1000.TabIndex = 496
        '
        'btnMotor1RelativeP100
        '
        Me.btnMotor1RelativeP100.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor1RelativeP100.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor1RelativeP100.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor1RelativeP100.ButtonImage = Nothing
        Me.btnMotor1RelativeP100.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeP100.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor1RelativeP100.ButtonStateLock = False
        Me.btnMotor1RelativeP100.ButtonText = "+ 100"
        Me.btnMotor1RelativeP100.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeP100.Location = New System.Drawing.Point(668, 343)
        Me.btnMotor1RelativeP100.Name = "btnMotor1RelativeP100"
        Me.btnMotor1RelativeP100.Size = New System.Drawing.Size(40, 20)
        Me.btnMotor1RelativeP100.TabIndex = 495
        '
        'btnMotor1RelativeP10
        '
        Me.btnMotor1RelativeP10.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor1RelativeP10.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor1RelativeP10.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor1RelativeP10.ButtonImage = Nothing
        Me.btnMotor1RelativeP10.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeP10.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor1RelativeP10.ButtonStateLock = False
        Me.btnMotor1RelativeP10.ButtonText = "+ 10"
        Me.btnMotor1RelativeP10.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeP10.Location = New System.Drawing.Point(606, 343)
        Me.btnMotor1RelativeP10.Name = "btnMotor1RelativeP10"
        Me.btnMotor1RelativeP10.Size = New System.Drawing.Size(30, 20)
        Me.btnMotor1RelativeP10.TabIndex = 494
        '
        'btnMotor1RelativeN10
        '
        Me.btnMotor1RelativeN10.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor1RelativeN10.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor1RelativeN10.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor1RelativeN10.ButtonImage = Nothing
        Me.btnMotor1RelativeN10.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeN10.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor1RelativeN10.ButtonStateLock = False
        Me.btnMotor1RelativeN10.ButtonText = "- 10"
        Me.btnMotor1RelativeN10.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeN10.Location = New System.Drawing.Point(431, 343)
        Me.btnMotor1RelativeN10.Name = "btnMotor1RelativeN10"
        Me.btnMotor1RelativeN10.Size = New System.Drawing.Size(30, 20)
        Me.btnMotor1RelativeN10.TabIndex = 493
        '
        'btnMotor1Home
        '
        Me.btnMotor1Home.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor1Home.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor1Home.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor1Home.ButtonImage = Nothing
        Me.btnMotor1Home.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1Home.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor1Home.ButtonStateLock = False
        Me.btnMotor1Home.ButtonText = "Home"
        Me.btnMotor1Home.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1Home.Location = New System.Drawing.Point(170, 343)
        Me.btnMotor1Home.Name = "btnMotor1Home"
        Me.btnMotor1Home.Size = New System.Drawing.Size(38, 20)
        Me.btnMotor1Home.TabIndex = 492
        '
        'btnMotor1RelativeN100
        '
        Me.btnMotor1RelativeN100.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor1RelativeN100.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor1RelativeN100.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor1RelativeN100.ButtonImage = Nothing
        Me.btnMotor1RelativeN100.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeN100.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor1RelativeN100.ButtonStateLock = False
        Me.btnMotor1RelativeN100.ButtonText = "- 100"
        Me.btnMotor1RelativeN100.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeN100.Location = New System.Drawing.Point(359, 343)
        Me.btnMotor1RelativeN100.Name = "btnMotor1RelativeN100"
        Me.btnMotor1RelativeN100.Size = New System.Drawing.Size(40, 20)
        Me.btnMotor1RelativeN100.TabIndex = 491
        '
        'btnMotor1RelativeN1000
        '
        Me.btnMotor1RelativeN1000.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor1RelativeN1000.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor1RelativeN1000.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor1RelativeN1000.ButtonImage = Nothing
        Me.btnMotor1RelativeN1000.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeN1000.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor1RelativeN1000.ButtonStateLock = False
        Me.btnMotor1RelativeN1000.ButtonText = "- 1000"
        Me.btnMotor1RelativeN1000.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeN1000.Location = New System.Drawing.Point(277, 343)
        Me.btnMotor1RelativeN1000.Name = "btnMotor1RelativeN1000"
        Me.btnMotor1RelativeN1000.Size = New System.Drawing.Size(40, 20)
        Me.btnMotor1RelativeN1000.TabIndex = 490
        '
        'btnMotor0RelativeP1000
        '
        Me.btnMotor0RelativeP1000.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor0RelativeP1000.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor0RelativeP1000.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor0RelativeP1000.ButtonImage = Nothing
        Me.btnMotor0RelativeP1000.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeP1000.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor0RelativeP1000.ButtonStateLock = False
        Me.btnMotor0RelativeP1000.ButtonText = "+ 1000"
        Me.btnMotor0RelativeP1000.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeP1000.Location = New System.Drawing.Point(750, 319)
        Me.btnMotor0RelativeP1000.Name = "btnMotor0RelativeP1000"
        Me.btnMotor0RelativeP1000.Size = New System.Drawing.Size(40, 20)
        Me.btnMotor0RelativeP1000.TabIndex = 489
        '
        'btnMotor0RelativeP100
        '
        Me.btnMotor0RelativeP100.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor0RelativeP100.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor0RelativeP100.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor0RelativeP100.ButtonImage = Nothing
        Me.btnMotor0RelativeP100.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeP100.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor0RelativeP100.ButtonStateLock = False
        Me.btnMotor0RelativeP100.ButtonText = "+ 100"
        Me.btnMotor0RelativeP100.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeP100.Location = New System.Drawing.Point(668, 319)
        Me.btnMotor0RelativeP100.Name = "btnMotor0RelativeP100"
        Me.btnMotor0RelativeP100.Size = New System.Drawing.Size(40, 20)
        Me.btnMotor0RelativeP100.TabIndex = 487
        '
        'btnMotor0RelativeP10
        '
        Me.btnMotor0RelativeP10.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor0RelativeP10.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor0RelativeP10.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor0RelativeP10.ButtonImage = Nothing
        Me.btnMotor0RelativeP10.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeP10.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor0RelativeP10.ButtonStateLock = False
        Me.btnMotor0RelativeP10.ButtonText = "+ 10"
        Me.btnMotor0RelativeP10.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeP10.Location = New System.Drawing.Point(606, 319)
        Me.btnMotor0RelativeP10.Name = "btnMotor0RelativeP10"
        Me.btnMotor0RelativeP10.Size = New System.Drawing.Size(30, 20)
        Me.btnMotor0RelativeP10.TabIndex = 486
        '
        'btnMotor0RelativeN10
        '
        Me.btnMotor0RelativeN10.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor0RelativeN10.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor0RelativeN10.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor0RelativeN10.ButtonImage = Nothing
        Me.btnMotor0RelativeN10.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeN10.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor0RelativeN10.ButtonStateLock = False
        Me.btnMotor0RelativeN10.ButtonText = "- 10"
        Me.btnMotor0RelativeN10.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeN10.Location = New System.Drawing.Point(431, 319)
        Me.btnMotor0RelativeN10.Name = "btnMotor0RelativeN10"
        Me.btnMotor0RelativeN10.Size = New System.Drawing.Size(30, 20)
        Me.btnMotor0RelativeN10.TabIndex = 485
        '
        'btnMotor0Home
        '
        Me.btnMotor0Home.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor0Home.ButtonGradientColor1 = System.Drawing.SystemColors.Window
        Me.btnMotor0Home.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor0Home.ButtonImage = Nothing
        Me.btnMotor0Home.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0Home.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor0Home.ButtonStateLock = False
        Me.btnMotor0Home.ButtonText = "Home"
        Me.btnMotor0Home.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0Home.Location = New System.Drawing.Point(170, 319)
        Me.btnMotor0Home.Name = "btnMotor0Home"
        Me.btnMotor0Home.Size = New System.Drawing.Size(38, 20)
        Me.btnMotor0Home.TabIndex = 484
        '
        'btnMotor0RelativeN100
        '
        Me.btnMotor0RelativeN100.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor0RelativeN100.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor0RelativeN100.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor0RelativeN100.ButtonImage = Nothing
        Me.btnMotor0RelativeN100.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeN100.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor0RelativeN100.ButtonStateLock = False
        Me.btnMotor0RelativeN100.ButtonText = "- 100"
        Me.btnMotor0RelativeN100.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeN100.Location = New System.Drawing.Point(359, 319)
        Me.btnMotor0RelativeN100.Name = "btnMotor0RelativeN100"
        Me.btnMotor0RelativeN100.Size = New System.Drawing.Size(40, 20)
        Me.btnMotor0RelativeN100.TabIndex = 483
        '
        'btnMotor0RelativeN1000
        '
        Me.btnMotor0RelativeN1000.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor0RelativeN1000.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor0RelativeN1000.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor0RelativeN1000.ButtonImage = Nothing
        Me.btnMotor0RelativeN1000.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeN1000.ButtonState = dragonGB.dragonGB.States.Idle
        Me.btnMotor0RelativeN1000.ButtonStateLock = False
        Me.btnMotor0RelativeN1000.ButtonText = "- 1000"
        Me.btnMotor0RelativeN1000.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeN1000.Location = New System.Drawing.Point(277, 319)
        Me.btnMotor0RelativeN1000.Name = "btnMotor0RelativeN1000"
        Me.btnMotor0RelativeN1000.Size = New System.Drawing.Size(40, 20)
        Me.btnMotor0RelativeN1000.TabIndex = 482
        '
        'txtCommand
        '
        Me.txtCommand.Location = New System.Drawing.Point(128, 176)
        Me.txtCommand.Name = "txtCommand"
        Me.txtCommand.Size = New System.Drawing.Size(180, 20)
        Me.txtCommand.TabIndex = 600
        Me.txtCommand.Text = "V?"
        '
        'grpStepperMotorControl
        '
        Me.grpStepperMotorControl.Controls.Add(Me.lblMotor1Position)
        Me.grpStepperMotorControl.Controls.Add(Me.lblMotor0Position)
        Me.grpStepperMotorControl.Controls.Add(Me.lblY08)
        Me.grpStepperMotorControl.Controls.Add(Me.lblX08)
        Me.grpStepperMotorControl.Controls.Add(Me.lblY07)
        Me.grpStepperMotorControl.Controls.Add(Me.lblX07)
        Me.grpStepperMotorControl.Controls.Add(Me.lblY06)
        Me.grpStepperMotorControl.Controls.Add(Me.lblX06)
        Me.grpStepperMotorControl.Controls.Add(Me.lblY05)
        Me.grpStepperMotorControl.Controls.Add(Me.lblX05)
        Me.grpStepperMotorControl.Controls.Add(Me.lblY04)
        Me.grpStepperMotorControl.Controls.Add(Me.lblX04)
        Me.grpStepperMotorControl.Controls.Add(Me.lblY03)
        Me.grpStepperMotorControl.Controls.Add(Me.lblX03)
        Me.grpStepperMotorControl.Controls.Add(Me.lblY02)
        Me.grpStepperMotorControl.Controls.Add(Me.lblX02)
        Me.grpStepperMotorControl.Controls.Add(Me.lblY01)
        Me.grpStepperMotorControl.Controls.Add(Me.lblX01)
        Me.grpStepperMotorControl.Controls.Add(Me.lblY00)
        Me.grpStepperMotorControl.Controls.Add(Me.lblX00)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position77)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position76)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position75)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position74)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position73)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position72)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position71)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position78)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position70)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position77)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position76)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position75)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position74)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position73)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position72)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position71)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position78)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position70)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position67)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position66)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position65)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0Home)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position64)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1Home)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position63)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position62)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position61)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position68)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position60)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position67)
        Me.grpStepperMotorControl.Controls.Add(Me.txtStepperMotor0MaximumPosition)
        Me.grpStepperMotorControl.Controls.Add(Me.txtStepperMotor0Position)
        Me.grpStepperMotorControl.Controls.Add(Me.txtStepperMotor1MaximumPosition)
        Me.grpStepperMotorControl.Controls.Add(Me.lblMinimumStepperMotorPosition)
        Me.grpStepperMotorControl.Controls.Add(Me.lblMaximumStepperMotorPosition)
        Me.grpStepperMotorControl.Controls.Add(Me.txtStepperMotor1Position)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position66)
        Me.grpStepperMotorControl.Controls.Add(Me.lblStepperMotorPosition)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position65)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position64)
        Me.grpStepperMotorControl.Controls.Add(Me.txtStepperMotor0MinimumPosition)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position63)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position62)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position61)
        Me.grpStepperMotorControl.Controls.Add(Me.txtStepperMotor1MinimumPosition)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position68)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position60)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position57)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position56)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position55)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position54)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position53)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position52)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position51)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position58)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position50)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position57)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position56)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position55)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position54)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position53)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position52)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position51)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position58)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position50)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position47)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position46)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position45)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position44)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position43)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position42)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position41)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position48)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position40)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position47)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position46)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position45)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position44)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position43)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position42)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position41)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position48)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position40)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position37)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position36)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position35)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position34)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position33)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position32)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position31)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position38)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position30)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position37)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position36)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position35)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position34)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position33)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position32)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position31)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position38)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position30)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position27)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position26)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position25)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position24)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position23)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position22)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position21)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position28)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position20)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position27)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position26)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position25)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position24)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position23)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position22)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position21)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position28)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position20)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position17)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position16)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position15)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position14)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position13)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position12)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position11)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position18)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position10)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position17)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position16)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position15)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position14)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position13)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position12)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position11)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position18)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position10)
        Me.grpStepperMotorControl.Controls.Add(Me.lblObjective7)
        Me.grpStepperMotorControl.Controls.Add(Me.lblObjective6)
        Me.grpStepperMotorControl.Controls.Add(Me.lblObjectiveSelect)
        Me.grpStepperMotorControl.Controls.Add(Me.grpObjectiveSelect)
        Me.grpStepperMotorControl.Controls.Add(Me.lblObjective5)
        Me.grpStepperMotorControl.Controls.Add(Me.lblObjective4)
        Me.grpStepperMotorControl.Controls.Add(Me.lblObjective3)
        Me.grpStepperMotorControl.Controls.Add(Me.lblObjective2)
        Me.grpStepperMotorControl.Controls.Add(Me.lblObjective1)
        Me.grpStepperMotorControl.Controls.Add(Me.lblObjective0)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeP500)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeP500)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeP50)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeP50)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeP5)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeP5)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeN5)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeN5)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeN50)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeN50)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeN500)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeN500)
        Me.grpStepperMotorControl.Controls.Add(Me.lblRelativeStepperMotorPosition)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMoveAbsolute)
        Me.grpStepperMotorControl.Controls.Add(Me.lblAbsoluteStepperMotorPosition)
        Me.grpStepperMotorControl.Controls.Add(Me.txtAbsoluteStepperMotor1Position)
        Me.grpStepperMotorControl.Controls.Add(Me.txtAbsoluteStepperMotor0Position)
        Me.grpStepperMotorControl.Controls.Add(Me.txtPosition7Name)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeP1)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeP1)
        Me.grpStepperMotorControl.Controls.Add(Me.txtPosition6Name)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeN1)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeN1)
        Me.grpStepperMotorControl.Controls.Add(Me.txtPosition5Name)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeP1000)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeP100)
        Me.grpStepperMotorControl.Controls.Add(Me.txtPosition4Name)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeP10)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeN10)
        Me.grpStepperMotorControl.Controls.Add(Me.txtPosition3Name)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeN100)
        Me.grpStepperMotorControl.Controls.Add(Me.txtPosition2Name)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor1RelativeN1000)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeP1000)
        Me.grpStepperMotorControl.Controls.Add(Me.txtPosition1Name)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeP100)
        Me.grpStepperMotorControl.Controls.Add(Me.txtPosition8Name)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeP10)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeN10)
        Me.grpStepperMotorControl.Controls.Add(Me.txtPosition0Name)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeN100)
        Me.grpStepperMotorControl.Controls.Add(Me.btnMotor0RelativeN1000)
        Me.grpStepperMotorControl.Controls.Add(Me.lblMotor0Coordinate8)
        Me.grpStepperMotorControl.Controls.Add(Me.lblMotor0Coordinate7)
        Me.grpStepperMotorControl.Controls.Add(Me.lblMotor0Coordinate6)
        Me.grpStepperMotorControl.Controls.Add(Me.lblMotor0Coordinate5)
        Me.grpStepperMotorControl.Controls.Add(Me.lblMotor0Coordinate4)
        Me.grpStepperMotorControl.Controls.Add(Me.lblMotor0Coordinate3)
        Me.grpStepperMotorControl.Controls.Add(Me.lblMotor0Coordinate2)
        Me.grpStepperMotorControl.Controls.Add(Me.lblMotor0Coordinate1)
        Me.grpStepperMotorControl.Controls.Add(Me.lblMotor0Coordinate0)
        Me.grpStepperMotorControl.Controls.Add(Me.grpStepper0)
        Me.grpStepperMotorControl.Controls.Add(Me.btnStepperCoordinate8)
        Me.grpStepperMotorControl.Controls.Add(Me.btnStepperCoordinate6)
        Me.grpStepperMotorControl.Controls.Add(Me.btnStepperCoordinate7)
        Me.grpStepperMotorControl.Controls.Add(Me.btnStepperCoordinate5)
        Me.grpStepperMotorControl.Controls.Add(Me.btnStepperCoordinate4)
        Me.grpStepperMotorControl.Controls.Add(Me.btnStepperCoordinate2)
        Me.grpStepperMotorControl.Controls.Add(Me.btnStepperCoordinate3)
        Me.grpStepperMotorControl.Controls.Add(Me.btnStepperCoordinate1)
        Me.grpStepperMotorControl.Controls.Add(Me.btnStepperCoordinate0)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position07)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position06)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position05)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position04)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position03)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position02)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position01)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position08)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor1Position00)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position07)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position06)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position05)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position04)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position03)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position02)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position01)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position08)
        Me.grpStepperMotorControl.Controls.Add(Me.txtMotor0Position00)
        Me.grpStepperMotorControl.Location = New System.Drawing.Point(4, 462)
        Me.grpStepperMotorControl.Name = "grpStepperMotorControl"
        Me.grpStepperMotorControl.Size = New System.Drawing.Size(915, 370)
        Me.grpStepperMotorControl.TabIndex = 601
        Me.grpStepperMotorControl.TabStop = False
        Me.grpStepperMotorControl.Text = "Stepper Motor Control"
        '
        'lblMotor1Position
        '
        Me.lblMotor1Position.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor1Position.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor1Position.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor1Position.LabelText = "Motor 1 (y)"
        Me.lblMotor1Position.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor1Position.Location = New System.Drawing.Point(6, 343)
        Me.lblMotor1Position.Name = "lblMotor1Position"
        Me.lblMotor1Position.Size = New System.Drawing.Size(60, 20)
        Me.lblMotor1Position.TabIndex = 805
        '
        'lblMotor0Position
        '
        Me.lblMotor0Position.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Position.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Position.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Position.LabelText = "Motor 0 (x)"
        Me.lblMotor0Position.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Position.Location = New System.Drawing.Point(6, 319)
        Me.lblMotor0Position.Name = "lblMotor0Position"
        Me.lblMotor0Position.Size = New System.Drawing.Size(60, 20)
        Me.lblMotor0Position.TabIndex = 804
        '
        'lblY08
        '
        Me.lblY08.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblY08.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblY08.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblY08.LabelText = "y"
        Me.lblY08.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblY08.Location = New System.Drawing.Point(870, 67)
        Me.lblY08.Name = "lblY08"
        Me.lblY08.Size = New System.Drawing.Size(39, 16)
        Me.lblY08.TabIndex = 803
        '
        'lblX08
        '
        Me.lblX08.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblX08.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblX08.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblX08.LabelText = "x"
        Me.lblX08.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblX08.Location = New System.Drawing.Point(829, 67)
        Me.lblX08.Name = "lblX08"
        Me.lblX08.Size = New System.Drawing.Size(39, 16)
        Me.lblX08.TabIndex = 802
        '
        'lblY07
        '
        Me.lblY07.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblY07.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblY07.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblY07.LabelText = "y"
        Me.lblY07.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblY07.Location = New System.Drawing.Point(784, 67)
        Me.lblY07.Name = "lblY07"
        Me.lblY07.Size = New System.Drawing.Size(39, 16)
        Me.lblY07.TabIndex = 801
        '
        'lblX07
        '
        Me.lblX07.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblX07.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblX07.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblX07.LabelText = "x"
        Me.lblX07.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblX07.Location = New System.Drawing.Point(743, 67)
        Me.lblX07.Name = "lblX07"
        Me.lblX07.Size = New System.Drawing.Size(39, 16)
        Me.lblX07.TabIndex = 800
        '
        'lblY06
        '
        Me.lblY06.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblY06.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblY06.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblY06.LabelText = "y"
        Me.lblY06.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblY06.Location = New System.Drawing.Point(698, 67)
        Me.lblY06.Name = "lblY06"
        Me.lblY06.Size = New System.Drawing.Size(39, 16)
        Me.lblY06.TabIndex = 799
        '
        'lblX06
        '
        Me.lblX06.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblX06.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblX06.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblX06.LabelText = "x"
        Me.lblX06.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblX06.Location = New System.Drawing.Point(657, 67)
        Me.lblX06.Name = "lblX06"
        Me.lblX06.Size = New System.Drawing.Size(39, 16)
        Me.lblX06.TabIndex = 798
        '
        'lblY05
        '
        Me.lblY05.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblY05.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblY05.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblY05.LabelText = "y"
        Me.lblY05.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblY05.Location = New System.Drawing.Point(612, 67)
        Me.lblY05.Name = "lblY05"
        Me.lblY05.Size = New System.Drawing.Size(39, 16)
        Me.lblY05.TabIndex = 797
        '
        'lblX05
        '
        Me.lblX05.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblX05.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblX05.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblX05.LabelText = "x"
        Me.lblX05.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblX05.Location = New System.Drawing.Point(571, 67)
        Me.lblX05.Name = "lblX05"
    End Sub

End Class
