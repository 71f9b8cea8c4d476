Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeLocationLayout()
        '
        'btnMotor1RelativeN500
        '
        Me.btnMotor1RelativeN500.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1RelativeN500.Location = New System.Drawing.Point(318, 343)
        Me.btnMotor1RelativeN500.Name = "btnMotor1RelativeN500"
        Me.btnMotor1RelativeN500.Size = New System.Drawing.Size(40, 20)
        Me.btnMotor1RelativeN500.TabIndex = 638
        '
        'btnMotor0RelativeN500
        '
        Me.btnMotor0RelativeN500.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor0RelativeN500.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor0RelativeN500.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor0RelativeN500.ButtonImage = Nothing
        Me.btnMotor0RelativeN500.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeN500.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnMotor0RelativeN500.ButtonStateLock = False
        Me.btnMotor0RelativeN500.ButtonText = "- 500"
        Me.btnMotor0RelativeN500.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0RelativeN500.Location = New System.Drawing.Point(318, 319)
        Me.btnMotor0RelativeN500.Name = "btnMotor0RelativeN500"
        Me.btnMotor0RelativeN500.Size = New System.Drawing.Size(40, 20)
        Me.btnMotor0RelativeN500.TabIndex = 637
        '
        'lblRelativeStepperMotorPosition
        '
        Me.lblRelativeStepperMotorPosition.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblRelativeStepperMotorPosition.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblRelativeStepperMotorPosition.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblRelativeStepperMotorPosition.LabelText = "Relative Motion"
        Me.lblRelativeStepperMotorPosition.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRelativeStepperMotorPosition.Location = New System.Drawing.Point(277, 290)
        Me.lblRelativeStepperMotorPosition.Name = "lblRelativeStepperMotorPosition"
        Me.lblRelativeStepperMotorPosition.Size = New System.Drawing.Size(512, 28)
        Me.lblRelativeStepperMotorPosition.TabIndex = 630
        '
        'btnMoveAbsolute
        '
        Me.btnMoveAbsolute.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMoveAbsolute.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMoveAbsolute.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMoveAbsolute.ButtonImage = Nothing
        Me.btnMoveAbsolute.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMoveAbsolute.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnMoveAbsolute.ButtonStateLock = False
        Me.btnMoveAbsolute.ButtonText = "Move"
        Me.btnMoveAbsolute.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMoveAbsolute.Location = New System.Drawing.Point(865, 319)
        Me.btnMoveAbsolute.Name = "btnMoveAbsolute"
        Me.btnMoveAbsolute.Size = New System.Drawing.Size(45, 44)
        Me.btnMoveAbsolute.TabIndex = 629
        '
        'lblAbsoluteStepperMotorPosition
        '
        Me.lblAbsoluteStepperMotorPosition.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAbsoluteStepperMotorPosition.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAbsoluteStepperMotorPosition.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAbsoluteStepperMotorPosition.LabelText = "Absolute Motion"
        Me.lblAbsoluteStepperMotorPosition.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAbsoluteStepperMotorPosition.Location = New System.Drawing.Point(815, 290)
        Me.lblAbsoluteStepperMotorPosition.Name = "lblAbsoluteStepperMotorPosition"
        Me.lblAbsoluteStepperMotorPosition.Size = New System.Drawing.Size(94, 28)
        Me.lblAbsoluteStepperMotorPosition.TabIndex = 628
        '
        'txtAbsoluteStepperMotor1Position
        '
        Me.txtAbsoluteStepperMotor1Position.Location = New System.Drawing.Point(815, 343)
        Me.txtAbsoluteStepperMotor1Position.Name = "txtAbsoluteStepperMotor1Position"
        Me.txtAbsoluteStepperMotor1Position.Size = New System.Drawing.Size(40, 20)
        Me.txtAbsoluteStepperMotor1Position.TabIndex = 627
        Me.txtAbsoluteStepperMotor1Position.Text = "0"
        Me.txtAbsoluteStepperMotor1Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbsoluteStepperMotor0Position
        '
        Me.txtAbsoluteStepperMotor0Position.Location = New System.Drawing.Point(815, 319)
        Me.txtAbsoluteStepperMotor0Position.Name = "txtAbsoluteStepperMotor0Position"
        Me.txtAbsoluteStepperMotor0Position.Size = New System.Drawing.Size(40, 20)
        Me.txtAbsoluteStepperMotor0Position.TabIndex = 626
        Me.txtAbsoluteStepperMotor0Position.Text = "0"
        Me.txtAbsoluteStepperMotor0Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPosition7Name
        '
        Me.txtPosition7Name.Location = New System.Drawing.Point(743, 44)
        Me.txtPosition7Name.Name = "txtPosition7Name"
        Me.txtPosition7Name.ReadOnly = True
        Me.txtPosition7Name.Size = New System.Drawing.Size(80, 20)
        Me.txtPosition7Name.TabIndex = 618
        Me.txtPosition7Name.Text = "NA"
        Me.txtPosition7Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPosition6Name
        '
        Me.txtPosition6Name.Location = New System.Drawing.Point(657, 44)
        Me.txtPosition6Name.Name = "txtPosition6Name"
        Me.txtPosition6Name.ReadOnly = True
        Me.txtPosition6Name.Size = New System.Drawing.Size(80, 20)
        Me.txtPosition6Name.TabIndex = 616
        Me.txtPosition6Name.Text = "NA"
        Me.txtPosition6Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPosition5Name
        '
        Me.txtPosition5Name.Location = New System.Drawing.Point(571, 44)
        Me.txtPosition5Name.Name = "txtPosition5Name"
        Me.txtPosition5Name.ReadOnly = True
        Me.txtPosition5Name.Size = New System.Drawing.Size(80, 20)
        Me.txtPosition5Name.TabIndex = 614
        Me.txtPosition5Name.Text = "NA"
        Me.txtPosition5Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPosition4Name
        '
        Me.txtPosition4Name.Location = New System.Drawing.Point(485, 44)
        Me.txtPosition4Name.Name = "txtPosition4Name"
        Me.txtPosition4Name.ReadOnly = True
        Me.txtPosition4Name.Size = New System.Drawing.Size(80, 20)
        Me.txtPosition4Name.TabIndex = 612
        Me.txtPosition4Name.Text = "NA"
        Me.txtPosition4Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPosition3Name
        '
        Me.txtPosition3Name.Location = New System.Drawing.Point(399, 44)
        Me.txtPosition3Name.Name = "txtPosition3Name"
        Me.txtPosition3Name.ReadOnly = True
        Me.txtPosition3Name.Size = New System.Drawing.Size(80, 20)
        Me.txtPosition3Name.TabIndex = 610
        Me.txtPosition3Name.Text = "NA"
        Me.txtPosition3Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPosition2Name
        '
        Me.txtPosition2Name.Location = New System.Drawing.Point(313, 44)
        Me.txtPosition2Name.Name = "txtPosition2Name"
        Me.txtPosition2Name.ReadOnly = True
        Me.txtPosition2Name.Size = New System.Drawing.Size(80, 20)
        Me.txtPosition2Name.TabIndex = 608
        Me.txtPosition2Name.Text = "NA"
        Me.txtPosition2Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPosition1Name
        '
        Me.txtPosition1Name.Location = New System.Drawing.Point(227, 44)
        Me.txtPosition1Name.Name = "txtPosition1Name"
        Me.txtPosition1Name.ReadOnly = True
        Me.txtPosition1Name.Size = New System.Drawing.Size(80, 20)
        Me.txtPosition1Name.TabIndex = 606
        Me.txtPosition1Name.Text = "NA"
        Me.txtPosition1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPosition8Name
        '
        Me.txtPosition8Name.Location = New System.Drawing.Point(829, 44)
        Me.txtPosition8Name.Name = "txtPosition8Name"
        Me.txtPosition8Name.ReadOnly = True
        Me.txtPosition8Name.Size = New System.Drawing.Size(80, 20)
        Me.txtPosition8Name.TabIndex = 605
        Me.txtPosition8Name.Text = "NA"
        Me.txtPosition8Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPosition0Name
        '
        Me.txtPosition0Name.Location = New System.Drawing.Point(141, 44)
        Me.txtPosition0Name.Name = "txtPosition0Name"
        Me.txtPosition0Name.ReadOnly = True
        Me.txtPosition0Name.Size = New System.Drawing.Size(80, 20)
        Me.txtPosition0Name.TabIndex = 603
        Me.txtPosition0Name.Text = "NA"
        Me.txtPosition0Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMotor0Coordinate8
        '
        Me.lblMotor0Coordinate8.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Coordinate8.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Coordinate8.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Coordinate8.LabelText = "Coordinate 8"
        Me.lblMotor0Coordinate8.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Coordinate8.Location = New System.Drawing.Point(829, 15)
        Me.lblMotor0Coordinate8.Name = "lblMotor0Coordinate8"
        Me.lblMotor0Coordinate8.Size = New System.Drawing.Size(80, 28)
        Me.lblMotor0Coordinate8.TabIndex = 470
        '
        'lblMotor0Coordinate7
        '
        Me.lblMotor0Coordinate7.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Coordinate7.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Coordinate7.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Coordinate7.LabelText = "Coordinate 7"
        Me.lblMotor0Coordinate7.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Coordinate7.Location = New System.Drawing.Point(743, 15)
        Me.lblMotor0Coordinate7.Name = "lblMotor0Coordinate7"
        Me.lblMotor0Coordinate7.Size = New System.Drawing.Size(80, 28)
        Me.lblMotor0Coordinate7.TabIndex = 454
        '
        'lblMotor0Coordinate6
        '
        Me.lblMotor0Coordinate6.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Coordinate6.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Coordinate6.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Coordinate6.LabelText = "Coordinate 6"
        Me.lblMotor0Coordinate6.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Coordinate6.Location = New System.Drawing.Point(657, 15)
        Me.lblMotor0Coordinate6.Name = "lblMotor0Coordinate6"
        Me.lblMotor0Coordinate6.Size = New System.Drawing.Size(80, 28)
        Me.lblMotor0Coordinate6.TabIndex = 453
        '
        'lblMotor0Coordinate5
        '
        Me.lblMotor0Coordinate5.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Coordinate5.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Coordinate5.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Coordinate5.LabelText = "Coordinate 5"
        Me.lblMotor0Coordinate5.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Coordinate5.Location = New System.Drawing.Point(571, 15)
        Me.lblMotor0Coordinate5.Name = "lblMotor0Coordinate5"
        Me.lblMotor0Coordinate5.Size = New System.Drawing.Size(80, 28)
        Me.lblMotor0Coordinate5.TabIndex = 452
        '
        'lblMotor0Coordinate4
        '
        Me.lblMotor0Coordinate4.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Coordinate4.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Coordinate4.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Coordinate4.LabelText = "Coordinate 4"
        Me.lblMotor0Coordinate4.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Coordinate4.Location = New System.Drawing.Point(485, 15)
        Me.lblMotor0Coordinate4.Name = "lblMotor0Coordinate4"
        Me.lblMotor0Coordinate4.Size = New System.Drawing.Size(80, 28)
        Me.lblMotor0Coordinate4.TabIndex = 451
        '
        'lblMotor0Coordinate3
        '
        Me.lblMotor0Coordinate3.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Coordinate3.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Coordinate3.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Coordinate3.LabelText = "Coordinate 3"
        Me.lblMotor0Coordinate3.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Coordinate3.Location = New System.Drawing.Point(399, 15)
        Me.lblMotor0Coordinate3.Name = "lblMotor0Coordinate3"
        Me.lblMotor0Coordinate3.Size = New System.Drawing.Size(80, 28)
        Me.lblMotor0Coordinate3.TabIndex = 406
        '
        'lblMotor0Coordinate2
        '
        Me.lblMotor0Coordinate2.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Coordinate2.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Coordinate2.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Coordinate2.LabelText = "Coordinate 2"
        Me.lblMotor0Coordinate2.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Coordinate2.Location = New System.Drawing.Point(313, 15)
        Me.lblMotor0Coordinate2.Name = "lblMotor0Coordinate2"
        Me.lblMotor0Coordinate2.Size = New System.Drawing.Size(80, 28)
        Me.lblMotor0Coordinate2.TabIndex = 405
        '
        'lblMotor0Coordinate1
        '
        Me.lblMotor0Coordinate1.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Coordinate1.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Coordinate1.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Coordinate1.LabelText = "Coordinate 1"
        Me.lblMotor0Coordinate1.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Coordinate1.Location = New System.Drawing.Point(227, 15)
        Me.lblMotor0Coordinate1.Name = "lblMotor0Coordinate1"
        Me.lblMotor0Coordinate1.Size = New System.Drawing.Size(80, 28)
        Me.lblMotor0Coordinate1.TabIndex = 404
        '
        'lblMotor0Coordinate0
        '
        Me.lblMotor0Coordinate0.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Coordinate0.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Coordinate0.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Coordinate0.LabelText = "Coordinate 0"
        Me.lblMotor0Coordinate0.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Coordinate0.Location = New System.Drawing.Point(141, 15)
        Me.lblMotor0Coordinate0.Name = "lblMotor0Coordinate0"
        Me.lblMotor0Coordinate0.Size = New System.Drawing.Size(80, 28)
        Me.lblMotor0Coordinate0.TabIndex = 403
        '
        'grpStepper0
        '
        Me.grpStepper0.Controls.Add(Me.rboStepperStoreCoordinate)
        Me.grpStepper0.Controls.Add(Me.rboStepperRecallPosition)
        Me.grpStepper0.Location = New System.Drawing.Point(6, 256)
        Me.grpStepper0.Name = "grpStepper0"
        Me.grpStepper0.Size = New System.Drawing.Size(131, 28)
        Me.grpStepper0.TabIndex = 602
        Me.grpStepper0.TabStop = False
        '
        'rboStepperStoreCoordinate
        '
        Me.rboStepperStoreCoordinate.AutoSize = True
        Me.rboStepperStoreCoordinate.Location = New System.Drawing.Point(62, 9)
        Me.rboStepperStoreCoordinate.Name = "rboStepperStoreCoordinate"
        Me.rboStepperStoreCoordinate.Size = New System.Drawing.Size(50, 17)
        Me.rboStepperStoreCoordinate.TabIndex = 505
        Me.rboStepperStoreCoordinate.Text = "Store"
        Me.rboStepperStoreCoordinate.UseVisualStyleBackColor = True
        '
        'rboStepperRecallPosition
        '
        Me.rboStepperRecallPosition.AutoSize = True
        Me.rboStepperRecallPosition.Checked = True
        Me.rboStepperRecallPosition.Location = New System.Drawing.Point(6, 9)
        Me.rboStepperRecallPosition.Name = "rboStepperRecallPosition"
        Me.rboStepperRecallPosition.Size = New System.Drawing.Size(55, 17)
        Me.rboStepperRecallPosition.TabIndex = 506
        Me.rboStepperRecallPosition.TabStop = True
        Me.rboStepperRecallPosition.Text = "Recall"
        Me.rboStepperRecallPosition.UseVisualStyleBackColor = True
        '
        'btnStepperCoordinate8
        '
        Me.btnStepperCoordinate8.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnStepperCoordinate8.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnStepperCoordinate8.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnStepperCoordinate8.ButtonImage = Nothing
        Me.btnStepperCoordinate8.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate8.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnStepperCoordinate8.ButtonStateLock = False
        Me.btnStepperCoordinate8.ButtonText = "Recall"
        Me.btnStepperCoordinate8.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate8.Location = New System.Drawing.Point(830, 263)
        Me.btnStepperCoordinate8.Name = "btnStepperCoordinate8"
        Me.btnStepperCoordinate8.Size = New System.Drawing.Size(79, 19)
        Me.btnStepperCoordinate8.TabIndex = 515
        '
        'btnStepperCoordinate6
        '
        Me.btnStepperCoordinate6.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnStepperCoordinate6.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnStepperCoordinate6.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnStepperCoordinate6.ButtonImage = Nothing
        Me.btnStepperCoordinate6.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate6.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnStepperCoordinate6.ButtonStateLock = False
        Me.btnStepperCoordinate6.ButtonText = "Recall"
        Me.btnStepperCoordinate6.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate6.Location = New System.Drawing.Point(658, 263)
        Me.btnStepperCoordinate6.Name = "btnStepperCoordinate6"
        Me.btnStepperCoordinate6.Size = New System.Drawing.Size(79, 19)
        Me.btnStepperCoordinate6.TabIndex = 514
        '
        'btnStepperCoordinate7
        '
        Me.btnStepperCoordinate7.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnStepperCoordinate7.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnStepperCoordinate7.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnStepperCoordinate7.ButtonImage = Nothing
        Me.btnStepperCoordinate7.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate7.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnStepperCoordinate7.ButtonStateLock = False
        Me.btnStepperCoordinate7.ButtonText = "Recall"
        Me.btnStepperCoordinate7.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate7.Location = New System.Drawing.Point(744, 263)
        Me.btnStepperCoordinate7.Name = "btnStepperCoordinate7"
        Me.btnStepperCoordinate7.Size = New System.Drawing.Size(79, 19)
        Me.btnStepperCoordinate7.TabIndex = 513
        '
        'btnStepperCoordinate5
        '
        Me.btnStepperCoordinate5.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnStepperCoordinate5.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnStepperCoordinate5.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnStepperCoordinate5.ButtonImage = Nothing
        Me.btnStepperCoordinate5.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate5.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnStepperCoordinate5.ButtonStateLock = False
        Me.btnStepperCoordinate5.ButtonText = "Recall"
        Me.btnStepperCoordinate5.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate5.Location = New System.Drawing.Point(572, 263)
        Me.btnStepperCoordinate5.Name = "btnStepperCoordinate5"
        Me.btnStepperCoordinate5.Size = New System.Drawing.Size(79, 19)
        Me.btnStepperCoordinate5.TabIndex = 512
        '
        'btnStepperCoordinate4
        '
        Me.btnStepperCoordinate4.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnStepperCoordinate4.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnStepperCoordinate4.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnStepperCoordinate4.ButtonImage = Nothing
        Me.btnStepperCoordinate4.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate4.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnStepperCoordinate4.ButtonStateLock = False
        Me.btnStepperCoordinate4.ButtonText = "Recall"
        Me.btnStepperCoordinate4.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate4.Location = New System.Drawing.Point(486, 263)
        Me.btnStepperCoordinate4.Name = "btnStepperCoordinate4"
        Me.btnStepperCoordinate4.Size = New System.Drawing.Size(79, 19)
        Me.btnStepperCoordinate4.TabIndex = 511
        '
        'btnStepperCoordinate2
        '
        Me.btnStepperCoordinate2.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnStepperCoordinate2.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnStepperCoordinate2.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnStepperCoordinate2.ButtonImage = Nothing
        Me.btnStepperCoordinate2.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate2.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnStepperCoordinate2.ButtonStateLock = False
        Me.btnStepperCoordinate2.ButtonText = "Recall"
        Me.btnStepperCoordinate2.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate2.Location = New System.Drawing.Point(314, 263)
        Me.btnStepperCoordinate2.Name = "btnStepperCoordinate2"
        Me.btnStepperCoordinate2.Size = New System.Drawing.Size(79, 19)
        Me.btnStepperCoordinate2.TabIndex = 510
        '
        'btnStepperCoordinate3
        '
        Me.btnStepperCoordinate3.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnStepperCoordinate3.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnStepperCoordinate3.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnStepperCoordinate3.ButtonImage = Nothing
        Me.btnStepperCoordinate3.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate3.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnStepperCoordinate3.ButtonStateLock = False
        Me.btnStepperCoordinate3.ButtonText = "Recall"
        Me.btnStepperCoordinate3.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate3.Location = New System.Drawing.Point(400, 263)
        Me.btnStepperCoordinate3.Name = "btnStepperCoordinate3"
        Me.btnStepperCoordinate3.Size = New System.Drawing.Size(79, 19)
        Me.btnStepperCoordinate3.TabIndex = 509
        '
        'btnStepperCoordinate1
        '
        Me.btnStepperCoordinate1.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnStepperCoordinate1.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnStepperCoordinate1.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnStepperCoordinate1.ButtonImage = Nothing
        Me.btnStepperCoordinate1.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate1.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnStepperCoordinate1.ButtonStateLock = False
        Me.btnStepperCoordinate1.ButtonText = "Recall"
        Me.btnStepperCoordinate1.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate1.Location = New System.Drawing.Point(228, 263)
        Me.btnStepperCoordinate1.Name = "btnStepperCoordinate1"
        Me.btnStepperCoordinate1.Size = New System.Drawing.Size(79, 19)
        Me.btnStepperCoordinate1.TabIndex = 508
        '
        'btnStepperCoordinate0
        '
        Me.btnStepperCoordinate0.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnStepperCoordinate0.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnStepperCoordinate0.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnStepperCoordinate0.ButtonImage = Nothing
        Me.btnStepperCoordinate0.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate0.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnStepperCoordinate0.ButtonStateLock = False
        Me.btnStepperCoordinate0.ButtonText = "Recall"
        Me.btnStepperCoordinate0.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStepperCoordinate0.Location = New System.Drawing.Point(142, 263)
        Me.btnStepperCoordinate0.Name = "btnStepperCoordinate0"
        Me.btnStepperCoordinate0.Size = New System.Drawing.Size(79, 19)
        Me.btnStepperCoordinate0.TabIndex = 507
        '
        'txtMotor1Position07
        '
        Me.txtMotor1Position07.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position07.Location = New System.Drawing.Point(783, 84)
        Me.txtMotor1Position07.Name = "txtMotor1Position07"
        Me.txtMotor1Position07.ReadOnly = True
        Me.txtMotor1Position07.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position07.TabIndex = 501
        Me.txtMotor1Position07.Text = "0"
        Me.txtMotor1Position07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position06
        '
        Me.txtMotor1Position06.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position06.Location = New System.Drawing.Point(697, 84)
        Me.txtMotor1Position06.Name = "txtMotor1Position06"
        Me.txtMotor1Position06.ReadOnly = True
        Me.txtMotor1Position06.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position06.TabIndex = 499
        Me.txtMotor1Position06.Text = "0"
        Me.txtMotor1Position06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position05
        '
        Me.txtMotor1Position05.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position05.Location = New System.Drawing.Point(611, 84)
        Me.txtMotor1Position05.Name = "txtMotor1Position05"
        Me.txtMotor1Position05.ReadOnly = True
        Me.txtMotor1Position05.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position05.TabIndex = 497
        Me.txtMotor1Position05.Text = "0"
        Me.txtMotor1Position05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position04
        '
        Me.txtMotor1Position04.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position04.Location = New System.Drawing.Point(525, 84)
        Me.txtMotor1Position04.Name = "txtMotor1Position04"
        Me.txtMotor1Position04.ReadOnly = True
        Me.txtMotor1Position04.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position04.TabIndex = 491
        Me.txtMotor1Position04.Text = "0"
        Me.txtMotor1Position04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position03
        '
        Me.txtMotor1Position03.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position03.Location = New System.Drawing.Point(439, 84)
        Me.txtMotor1Position03.Name = "txtMotor1Position03"
        Me.txtMotor1Position03.ReadOnly = True
        Me.txtMotor1Position03.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position03.TabIndex = 489
        Me.txtMotor1Position03.Text = "0"
        Me.txtMotor1Position03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position02
        '
        Me.txtMotor1Position02.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position02.Location = New System.Drawing.Point(353, 84)
        Me.txtMotor1Position02.Name = "txtMotor1Position02"
        Me.txtMotor1Position02.ReadOnly = True
        Me.txtMotor1Position02.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position02.TabIndex = 487
        Me.txtMotor1Position02.Text = "0"
        Me.txtMotor1Position02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position01
        '
        Me.txtMotor1Position01.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position01.Location = New System.Drawing.Point(267, 84)
        Me.txtMotor1Position01.Name = "txtMotor1Position01"
        Me.txtMotor1Position01.ReadOnly = True
        Me.txtMotor1Position01.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position01.TabIndex = 485
        Me.txtMotor1Position01.Text = "0"
        Me.txtMotor1Position01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position08
        '
        Me.txtMotor1Position08.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position08.Location = New System.Drawing.Point(869, 84)
        Me.txtMotor1Position08.Name = "txtMotor1Position08"
        Me.txtMotor1Position08.ReadOnly = True
        Me.txtMotor1Position08.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position08.TabIndex = 484
        Me.txtMotor1Position08.Text = "0"
        Me.txtMotor1Position08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position00
        '
        Me.txtMotor1Position00.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position00.Location = New System.Drawing.Point(181, 84)
        Me.txtMotor1Position00.Name = "txtMotor1Position00"
        Me.txtMotor1Position00.ReadOnly = True
        Me.txtMotor1Position00.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position00.TabIndex = 478
        Me.txtMotor1Position00.Text = "0"
        Me.txtMotor1Position00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position07
        '
        Me.txtMotor0Position07.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position07.Location = New System.Drawing.Point(743, 84)
        Me.txtMotor0Position07.Name = "txtMotor0Position07"
        Me.txtMotor0Position07.ReadOnly = True
        Me.txtMotor0Position07.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position07.TabIndex = 466
        Me.txtMotor0Position07.Text = "0"
        Me.txtMotor0Position07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position06
        '
        Me.txtMotor0Position06.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position06.Location = New System.Drawing.Point(657, 84)
        Me.txtMotor0Position06.Name = "txtMotor0Position06"
        Me.txtMotor0Position06.ReadOnly = True
        Me.txtMotor0Position06.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position06.TabIndex = 462
        Me.txtMotor0Position06.Text = "0"
        Me.txtMotor0Position06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position05
        '
        Me.txtMotor0Position05.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position05.Location = New System.Drawing.Point(571, 84)
        Me.txtMotor0Position05.Name = "txtMotor0Position05"
        Me.txtMotor0Position05.ReadOnly = True
        Me.txtMotor0Position05.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position05.TabIndex = 458
        Me.txtMotor0Position05.Text = "0"
        Me.txtMotor0Position05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position04
        '
        Me.txtMotor0Position04.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position04.Location = New System.Drawing.Point(485, 84)
        Me.txtMotor0Position04.Name = "txtMotor0Position04"
        Me.txtMotor0Position04.ReadOnly = True
        Me.txtMotor0Position04.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position04.TabIndex = 450
        Me.txtMotor0Position04.Text = "0"
        Me.txtMotor0Position04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position03
        '
        Me.txtMotor0Position03.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position03.Location = New System.Drawing.Point(399, 84)
        Me.txtMotor0Position03.Name = "txtMotor0Position03"
        Me.txtMotor0Position03.ReadOnly = True
        Me.txtMotor0Position03.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position03.TabIndex = 422
        Me.txtMotor0Position03.Text = "0"
        Me.txtMotor0Position03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position02
        '
        Me.txtMotor0Position02.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position02.Location = New System.Drawing.Point(313, 84)
        Me.txtMotor0Position02.Name = "txtMotor0Position02"
        Me.txtMotor0Position02.ReadOnly = True
        Me.txtMotor0Position02.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position02.TabIndex = 418
        Me.txtMotor0Position02.Text = "0"
        Me.txtMotor0Position02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position01
        '
        Me.txtMotor0Position01.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position01.Location = New System.Drawing.Point(227, 84)
        Me.txtMotor0Position01.Name = "txtMotor0Position01"
        Me.txtMotor0Position01.ReadOnly = True
        Me.txtMotor0Position01.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position01.TabIndex = 414
        Me.txtMotor0Position01.Text = "0"
        Me.txtMotor0Position01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position08
        '
        Me.txtMotor0Position08.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position08.Location = New System.Drawing.Point(829, 84)
        Me.txtMotor0Position08.Name = "txtMotor0Position08"
        Me.txtMotor0Position08.ReadOnly = True
        Me.txtMotor0Position08.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position08.TabIndex = 411
        Me.txtMotor0Position08.Text = "0"
        Me.txtMotor0Position08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position00
        '
        Me.txtMotor0Position00.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position00.Location = New System.Drawing.Point(141, 84)
        Me.txtMotor0Position00.Name = "txtMotor0Position00"
        Me.txtMotor0Position00.ReadOnly = True
        Me.txtMotor0Position00.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position00.TabIndex = 401
        Me.txtMotor0Position00.Text = "0"
        Me.txtMotor0Position00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnClearCoordinates
        '
        Me.btnClearCoordinates.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnClearCoordinates.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnClearCoordinates.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnClearCoordinates.ButtonImage = Nothing
        Me.btnClearCoordinates.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClearCoordinates.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnClearCoordinates.ButtonStateLock = False
        Me.btnClearCoordinates.ButtonText = "Clear Stored Coordinates"
        Me.btnClearCoordinates.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClearCoordinates.Location = New System.Drawing.Point(2, 74)
        Me.btnClearCoordinates.Name = "btnClearCoordinates"
        Me.btnClearCoordinates.Size = New System.Drawing.Size(208, 30)
        Me.btnClearCoordinates.TabIndex = 635
        '
        'btnStoreCoordinates
        '
        Me.btnStoreCoordinates.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnStoreCoordinates.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnStoreCoordinates.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnStoreCoordinates.ButtonImage = Nothing
        Me.btnStoreCoordinates.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStoreCoordinates.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnStoreCoordinates.ButtonStateLock = False
        Me.btnStoreCoordinates.ButtonText = "Store Calculated Coordinates"
        Me.btnStoreCoordinates.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStoreCoordinates.Location = New System.Drawing.Point(2, 108)
        Me.btnStoreCoordinates.Name = "btnStoreCoordinates"
        Me.btnStoreCoordinates.Size = New System.Drawing.Size(208, 30)
        Me.btnStoreCoordinates.TabIndex = 632
        '
        'btnImportCoordinates
        '
        Me.btnImportCoordinates.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnImportCoordinates.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnImportCoordinates.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnImportCoordinates.ButtonImage = Nothing
        Me.btnImportCoordinates.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnImportCoordinates.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnImportCoordinates.ButtonStateLock = False
        Me.btnImportCoordinates.ButtonText = "Import Coordinates (0 and 3)"
        Me.btnImportCoordinates.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnImportCoordinates.Location = New System.Drawing.Point(2, 6)
        Me.btnImportCoordinates.Name = "btnImportCoordinates"
        Me.btnImportCoordinates.Size = New System.Drawing.Size(208, 30)
        Me.btnImportCoordinates.TabIndex = 631
        '
        'btnCalculateApertureCoordinates
        '
        Me.btnCalculateApertureCoordinates.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnCalculateApertureCoordinates.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnCalculateApertureCoordinates.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnCalculateApertureCoordinates.ButtonImage = Nothing
        Me.btnCalculateApertureCoordinates.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCalculateApertureCoordinates.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnCalculateApertureCoordinates.ButtonStateLock = False
        Me.btnCalculateApertureCoordinates.ButtonText = "Calculate"
        Me.btnCalculateApertureCoordinates.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCalculateApertureCoordinates.Location = New System.Drawing.Point(2, 40)
        Me.btnCalculateApertureCoordinates.Name = "btnCalculateApertureCoordinates"
        Me.btnCalculateApertureCoordinates.Size = New System.Drawing.Size(208, 30)
        Me.btnCalculateApertureCoordinates.TabIndex = 630
        '
        'txtApertureDMotor0
        '
        Me.txtApertureDMotor0.Location = New System.Drawing.Point(280, 49)
        Me.txtApertureDMotor0.Name = "txtApertureDMotor0"
        Me.txtApertureDMotor0.Size = New System.Drawing.Size(40, 20)
        Me.txtApertureDMotor0.TabIndex = 614
        Me.txtApertureDMotor0.Text = "0"
        Me.txtApertureDMotor0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtApertureAMotor0
        '
        Me.txtApertureAMotor0.Location = New System.Drawing.Point(280, 23)
        Me.txtApertureAMotor0.Name = "txtApertureAMotor0"
        Me.txtApertureAMotor0.Size = New System.Drawing.Size(40, 20)
        Me.txtApertureAMotor0.TabIndex = 612
        Me.txtApertureAMotor0.Text = "0"
        Me.txtApertureAMotor0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblApertureD
        '
        Me.lblApertureD.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblApertureD.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblApertureD.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblApertureD.LabelText = "Aperture D"
        Me.lblApertureD.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblApertureD.Location = New System.Drawing.Point(216, 49)
        Me.lblApertureD.Name = "lblApertureD"
        Me.lblApertureD.Size = New System.Drawing.Size(60, 20)
        Me.lblApertureD.TabIndex = 610
        '
        'lblApertureA
        '
        Me.lblApertureA.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblApertureA.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblApertureA.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblApertureA.LabelText = "Aperture A"
        Me.lblApertureA.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblApertureA.Location = New System.Drawing.Point(216, 23)
        Me.lblApertureA.Name = "lblApertureA"
        Me.lblApertureA.Size = New System.Drawing.Size(60, 20)
        Me.lblApertureA.TabIndex = 609
        '
        'txtApertureDMotor1
        '
        Me.txtApertureDMotor1.Location = New System.Drawing.Point(320, 49)
        Me.txtApertureDMotor1.Name = "txtApertureDMotor1"
        Me.txtApertureDMotor1.Size = New System.Drawing.Size(40, 20)
        Me.txtApertureDMotor1.TabIndex = 611
        Me.txtApertureDMotor1.Text = "0"
        Me.txtApertureDMotor1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtApertureAMotor1
        '
        Me.txtApertureAMotor1.Location = New System.Drawing.Point(320, 23)
        Me.txtApertureAMotor1.Name = "txtApertureAMotor1"
        Me.txtApertureAMotor1.Size = New System.Drawing.Size(40, 20)
        Me.txtApertureAMotor1.TabIndex = 607
        Me.txtApertureAMotor1.Text = "0"
        Me.txtApertureAMotor1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lstApertureCoordinateCalculator
        '
        Me.lstApertureCoordinateCalculator.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstApertureCoordinateCalculator.IntegralHeight = False
        Me.lstApertureCoordinateCalculator.ItemHeight = 14
        Me.lstApertureCoordinateCalculator.Location = New System.Drawing.Point(2, 142)
        Me.lstApertureCoordinateCalculator.Name = "lstApertureCoordinateCalculator"
        Me.lstApertureCoordinateCalculator.Size = New System.Drawing.Size(444, 130)
        Me.lstApertureCoordinateCalculator.TabIndex = 604
        '
        'tmrPositionEvents
        '
        Me.tmrPositionEvents.Interval = 500
        '
        'tmrNotHomedFlash
        '
        Me.tmrNotHomedFlash.Interval = 750
        '
        'btnClearPositions
        '
        Me.btnClearPositions.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnClearPositions.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnClearPositions.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnClearPositions.ButtonImage = Nothing
        Me.btnClearPositions.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClearPositions.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnClearPositions.ButtonStateLock = False
        Me.btnClearPositions.ButtonText = "Clear Stored Positions"
        Me.btnClearPositions.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClearPositions.Location = New System.Drawing.Point(171, 6)
        Me.btnClearPositions.Name = "btnClearPositions"
        Me.btnClearPositions.Size = New System.Drawing.Size(132, 30)
        Me.btnClearPositions.TabIndex = 642
        '
        'numServoPositionCalculator
        '
        Me.numServoPositionCalculator.DecimalPlaces = 3
        Me.numServoPositionCalculator.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.numServoPositionCalculator.Location = New System.Drawing.Point(2, 35)
        Me.numServoPositionCalculator.Maximum = New Decimal(New Integer() {249, 0, 0, 196608})
        Me.numServoPositionCalculator.Name = "numServoPositionCalculator"
        Me.numServoPositionCalculator.Size = New System.Drawing.Size(60, 20)
        Me.numServoPositionCalculator.TabIndex = 640
        '
        'btnStorePositions
        '
        Me.btnStorePositions.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnStorePositions.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnStorePositions.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnStorePositions.ButtonImage = Nothing
        Me.btnStorePositions.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStorePositions.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnStorePositions.ButtonStateLock = False
        Me.btnStorePositions.ButtonText = "Store Calculated Positions"
        Me.btnStorePositions.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStorePositions.Location = New System.Drawing.Point(307, 6)
        Me.btnStorePositions.Name = "btnStorePositions"
        Me.btnStorePositions.Size = New System.Drawing.Size(132, 30)
        Me.btnStorePositions.TabIndex = 638
        '
        'lblServoPositionCalculator0
        '
        Me.lblServoPositionCalculator0.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPositionCalculator0.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPositionCalculator0.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPositionCalculator0.LabelText = "Position 0"
        Me.lblServoPositionCalculator0.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPositionCalculator0.Location = New System.Drawing.Point(2, 6)
        Me.lblServoPositionCalculator0.Name = "lblServoPositionCalculator0"
        Me.lblServoPositionCalculator0.Size = New System.Drawing.Size(60, 28)
        Me.lblServoPositionCalculator0.TabIndex = 633
        '
        'lstServoPositionCalculator
        '
        Me.lstServoPositionCalculator.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstServoPositionCalculator.ItemHeight = 14
        Me.lstServoPositionCalculator.Location = New System.Drawing.Point(2, 67)
        Me.lstServoPositionCalculator.Name = "lstServoPositionCalculator"
        Me.lstServoPositionCalculator.Size = New System.Drawing.Size(444, 102)
        Me.lstServoPositionCalculator.TabIndex = 632
        '
        'btnCalculateServoPositions
        '
        Me.btnCalculateServoPositions.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnCalculateServoPositions.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnCalculateServoPositions.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnCalculateServoPositions.ButtonImage = Nothing
        Me.btnCalculateServoPositions.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCalculateServoPositions.ButtonState = dragonGB.dragonGB.States.Static
        Me.btnCalculateServoPositions.ButtonStateLock = False
        Me.btnCalculateServoPositions.ButtonText = "Calculate"
        Me.btnCalculateServoPositions.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCalculateServoPositions.Location = New System.Drawing.Point(67, 6)
        Me.btnCalculateServoPositions.Name = "btnCalculateServoPositions"
        Me.btnCalculateServoPositions.Size = New System.Drawing.Size(100, 30)
        Me.btnCalculateServoPositions.TabIndex = 631
        '
        'grpServoPositionOrder
        '
        Me.grpServoPositionOrder.Controls.Add(Me.rboDescending)
        Me.grpServoPositionOrder.Controls.Add(Me.rboAscending)
        Me.grpServoPositionOrder.Location = New System.Drawing.Point(67, 33)
        Me.grpServoPositionOrder.Name = "grpServoPositionOrder"
        Me.grpServoPositionOrder.Size = New System.Drawing.Size(204, 32)
        Me.grpServoPositionOrder.TabIndex = 641
        Me.grpServoPositionOrder.TabStop = False
        '
        'rboDescending
        '
        Me.rboDescending.AutoSize = True

    End Sub

End Class
