Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeDichroicLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'rboDescending
        '
        Me.rboDescending.Location = New System.Drawing.Point(107, 10)
        Me.rboDescending.Name = "rboDescending"
        Me.rboDescending.Size = New System.Drawing.Size(82, 17)
        Me.rboDescending.TabIndex = 435
        Me.rboDescending.Text = "Descending"
        Me.rboDescending.UseVisualStyleBackColor = True
        '
        'rboAscending
        '
        Me.rboAscending.AutoSize = True
        Me.rboAscending.Checked = True
        Me.rboAscending.Location = New System.Drawing.Point(6, 10)
        Me.rboAscending.Name = "rboAscending"
        Me.rboAscending.Size = New System.Drawing.Size(75, 17)
        Me.rboAscending.TabIndex = 436
        Me.rboAscending.TabStop = True
        Me.rboAscending.Text = "Ascending"
        Me.rboAscending.UseVisualStyleBackColor = True
        '
        'lblCommand
        '
        Me.lblCommand.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblCommand.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblCommand.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblCommand.LabelText = "Command (enter to send)"
        Me.lblCommand.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCommand.Location = New System.Drawing.Point(128, 151)
        Me.lblCommand.Name = "lblCommand"
        Me.lblCommand.Size = New System.Drawing.Size(180, 23)
        Me.lblCommand.TabIndex = 611
        '
        'grpMotorPerformance
        '
        Me.grpMotorPerformance.Controls.Add(Me.txtMotor1FailureDistance)
        Me.grpMotorPerformance.Controls.Add(Me.txtMotor1DisableTime)
        Me.grpMotorPerformance.Controls.Add(Me.txtMotor1PositionTolerance)
        Me.grpMotorPerformance.Controls.Add(Me.txtMotor1StepSize)
        Me.grpMotorPerformance.Controls.Add(Me.txtMotor1SpeedLimit)
        Me.grpMotorPerformance.Controls.Add(Me.txtMotor1Acceleration)
        Me.grpMotorPerformance.Controls.Add(Me.lblMotor1Performance)
        Me.grpMotorPerformance.Controls.Add(Me.lblMotor0Performance)
        Me.grpMotorPerformance.Controls.Add(Me.txtMotor0FailureDistance)
        Me.grpMotorPerformance.Controls.Add(Me.txtMotor0DisableTime)
        Me.grpMotorPerformance.Controls.Add(Me.txtMotor0PositionTolerance)
        Me.grpMotorPerformance.Controls.Add(Me.txtMotor0StepSize)
        Me.grpMotorPerformance.Controls.Add(Me.txtMotor0SpeedLimit)
        Me.grpMotorPerformance.Controls.Add(Me.txtMotor0Acceleration)
        Me.grpMotorPerformance.Controls.Add(Me.lblMotorFailureDistance)
        Me.grpMotorPerformance.Controls.Add(Me.lblMotorDisableTime)
        Me.grpMotorPerformance.Controls.Add(Me.lblMotorPositionTolerance)
        Me.grpMotorPerformance.Controls.Add(Me.lblMotorStepSize)
        Me.grpMotorPerformance.Controls.Add(Me.lblMotorSpeedLimit)
        Me.grpMotorPerformance.Controls.Add(Me.lblMotorAcceleration)
        Me.grpMotorPerformance.Location = New System.Drawing.Point(4, 838)
        Me.grpMotorPerformance.Name = "grpMotorPerformance"
        Me.grpMotorPerformance.Size = New System.Drawing.Size(547, 98)
        Me.grpMotorPerformance.TabIndex = 612
        Me.grpMotorPerformance.TabStop = False
        Me.grpMotorPerformance.Text = "Motor Performance"
        '
        'txtMotor1FailureDistance
        '
        Me.txtMotor1FailureDistance.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1FailureDistance.Location = New System.Drawing.Point(454, 72)
        Me.txtMotor1FailureDistance.Name = "txtMotor1FailureDistance"
        Me.txtMotor1FailureDistance.ReadOnly = True
        Me.txtMotor1FailureDistance.Size = New System.Drawing.Size(87, 20)
        Me.txtMotor1FailureDistance.TabIndex = 653
        Me.txtMotor1FailureDistance.Text = "0"
        Me.txtMotor1FailureDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1DisableTime
        '
        Me.txtMotor1DisableTime.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1DisableTime.Location = New System.Drawing.Point(378, 72)
        Me.txtMotor1DisableTime.Name = "txtMotor1DisableTime"
        Me.txtMotor1DisableTime.ReadOnly = True
        Me.txtMotor1DisableTime.Size = New System.Drawing.Size(72, 20)
        Me.txtMotor1DisableTime.TabIndex = 652
        Me.txtMotor1DisableTime.Text = "0"
        Me.txtMotor1DisableTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1PositionTolerance
        '
        Me.txtMotor1PositionTolerance.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1PositionTolerance.Location = New System.Drawing.Point(276, 72)
        Me.txtMotor1PositionTolerance.Name = "txtMotor1PositionTolerance"
        Me.txtMotor1PositionTolerance.ReadOnly = True
        Me.txtMotor1PositionTolerance.Size = New System.Drawing.Size(98, 20)
        Me.txtMotor1PositionTolerance.TabIndex = 651
        Me.txtMotor1PositionTolerance.Text = "0"
        Me.txtMotor1PositionTolerance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1StepSize
        '
        Me.txtMotor1StepSize.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1StepSize.Location = New System.Drawing.Point(216, 72)
        Me.txtMotor1StepSize.Name = "txtMotor1StepSize"
        Me.txtMotor1StepSize.ReadOnly = True
        Me.txtMotor1StepSize.Size = New System.Drawing.Size(56, 20)
        Me.txtMotor1StepSize.TabIndex = 650
        Me.txtMotor1StepSize.Text = "0"
        Me.txtMotor1StepSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1SpeedLimit
        '
        Me.txtMotor1SpeedLimit.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1SpeedLimit.Location = New System.Drawing.Point(146, 72)
        Me.txtMotor1SpeedLimit.Name = "txtMotor1SpeedLimit"
        Me.txtMotor1SpeedLimit.ReadOnly = True
        Me.txtMotor1SpeedLimit.Size = New System.Drawing.Size(66, 20)
        Me.txtMotor1SpeedLimit.TabIndex = 649
        Me.txtMotor1SpeedLimit.Text = "0"
        Me.txtMotor1SpeedLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Acceleration
        '
        Me.txtMotor1Acceleration.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Acceleration.Location = New System.Drawing.Point(72, 72)
        Me.txtMotor1Acceleration.Name = "txtMotor1Acceleration"
        Me.txtMotor1Acceleration.ReadOnly = True
        Me.txtMotor1Acceleration.Size = New System.Drawing.Size(70, 20)
        Me.txtMotor1Acceleration.TabIndex = 648
        Me.txtMotor1Acceleration.Text = "0"
        Me.txtMotor1Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMotor1Performance
        '
        Me.lblMotor1Performance.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor1Performance.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor1Performance.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor1Performance.LabelText = "Motor 1 (y)"
        Me.lblMotor1Performance.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor1Performance.Location = New System.Drawing.Point(6, 72)
        Me.lblMotor1Performance.Name = "lblMotor1Performance"
        Me.lblMotor1Performance.Size = New System.Drawing.Size(60, 20)
        Me.lblMotor1Performance.TabIndex = 647
        '
        'lblMotor0Performance
        '
        Me.lblMotor0Performance.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Performance.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Performance.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Performance.LabelText = "Motor 0 (x)"
        Me.lblMotor0Performance.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Performance.Location = New System.Drawing.Point(6, 48)
        Me.lblMotor0Performance.Name = "lblMotor0Performance"
        Me.lblMotor0Performance.Size = New System.Drawing.Size(60, 20)
        Me.lblMotor0Performance.TabIndex = 646
        '
        'txtMotor0FailureDistance
        '
        Me.txtMotor0FailureDistance.Location = New System.Drawing.Point(454, 48)
        Me.txtMotor0FailureDistance.Name = "txtMotor0FailureDistance"
        Me.txtMotor0FailureDistance.ReadOnly = True
        Me.txtMotor0FailureDistance.Size = New System.Drawing.Size(87, 20)
        Me.txtMotor0FailureDistance.TabIndex = 645
        Me.txtMotor0FailureDistance.Text = "0"
        Me.txtMotor0FailureDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0DisableTime
        '
        Me.txtMotor0DisableTime.Location = New System.Drawing.Point(378, 48)
        Me.txtMotor0DisableTime.Name = "txtMotor0DisableTime"
        Me.txtMotor0DisableTime.ReadOnly = True
        Me.txtMotor0DisableTime.Size = New System.Drawing.Size(72, 20)
        Me.txtMotor0DisableTime.TabIndex = 644
        Me.txtMotor0DisableTime.Text = "0"
        Me.txtMotor0DisableTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0PositionTolerance
        '
        Me.txtMotor0PositionTolerance.Location = New System.Drawing.Point(276, 48)
        Me.txtMotor0PositionTolerance.Name = "txtMotor0PositionTolerance"
        Me.txtMotor0PositionTolerance.ReadOnly = True
        Me.txtMotor0PositionTolerance.Size = New System.Drawing.Size(98, 20)
        Me.txtMotor0PositionTolerance.TabIndex = 643
        Me.txtMotor0PositionTolerance.Text = "0"
        Me.txtMotor0PositionTolerance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0StepSize
        '
        Me.txtMotor0StepSize.Location = New System.Drawing.Point(216, 48)
        Me.txtMotor0StepSize.Name = "txtMotor0StepSize"
        Me.txtMotor0StepSize.ReadOnly = True
        Me.txtMotor0StepSize.Size = New System.Drawing.Size(56, 20)
        Me.txtMotor0StepSize.TabIndex = 642
        Me.txtMotor0StepSize.Text = "0"
        Me.txtMotor0StepSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0SpeedLimit
        '
        Me.txtMotor0SpeedLimit.Location = New System.Drawing.Point(146, 48)
        Me.txtMotor0SpeedLimit.Name = "txtMotor0SpeedLimit"
        Me.txtMotor0SpeedLimit.ReadOnly = True
        Me.txtMotor0SpeedLimit.Size = New System.Drawing.Size(66, 20)
        Me.txtMotor0SpeedLimit.TabIndex = 641
        Me.txtMotor0SpeedLimit.Text = "0"
        Me.txtMotor0SpeedLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Acceleration
        '
        Me.txtMotor0Acceleration.Location = New System.Drawing.Point(72, 48)
        Me.txtMotor0Acceleration.Name = "txtMotor0Acceleration"
        Me.txtMotor0Acceleration.ReadOnly = True
        Me.txtMotor0Acceleration.Size = New System.Drawing.Size(70, 20)
        Me.txtMotor0Acceleration.TabIndex = 640
        Me.txtMotor0Acceleration.Text = "0"
        Me.txtMotor0Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMotorFailureDistance
        '
        Me.lblMotorFailureDistance.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotorFailureDistance.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotorFailureDistance.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotorFailureDistance.LabelText = "Failure Distance"
        Me.lblMotorFailureDistance.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotorFailureDistance.Location = New System.Drawing.Point(454, 19)
        Me.lblMotorFailureDistance.Name = "lblMotorFailureDistance"
        Me.lblMotorFailureDistance.Size = New System.Drawing.Size(87, 28)
        Me.lblMotorFailureDistance.TabIndex = 639
        '
        'lblMotorDisableTime
        '
        Me.lblMotorDisableTime.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotorDisableTime.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotorDisableTime.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotorDisableTime.LabelText = "Disable Time"
        Me.lblMotorDisableTime.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotorDisableTime.Location = New System.Drawing.Point(378, 19)
        Me.lblMotorDisableTime.Name = "lblMotorDisableTime"
        Me.lblMotorDisableTime.Size = New System.Drawing.Size(72, 28)
        Me.lblMotorDisableTime.TabIndex = 638
        '
        'lblMotorPositionTolerance
        '
        Me.lblMotorPositionTolerance.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotorPositionTolerance.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotorPositionTolerance.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotorPositionTolerance.LabelText = "Position Tolerance"
        Me.lblMotorPositionTolerance.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotorPositionTolerance.Location = New System.Drawing.Point(276, 19)
        Me.lblMotorPositionTolerance.Name = "lblMotorPositionTolerance"
        Me.lblMotorPositionTolerance.Size = New System.Drawing.Size(98, 28)
        Me.lblMotorPositionTolerance.TabIndex = 637
        '
        'lblMotorStepSize
        '
        Me.lblMotorStepSize.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotorStepSize.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotorStepSize.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotorStepSize.LabelText = "Step Size"
        Me.lblMotorStepSize.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotorStepSize.Location = New System.Drawing.Point(216, 19)
        Me.lblMotorStepSize.Name = "lblMotorStepSize"
        Me.lblMotorStepSize.Size = New System.Drawing.Size(56, 28)
        Me.lblMotorStepSize.TabIndex = 636
        '
        'lblMotorSpeedLimit
        '
        Me.lblMotorSpeedLimit.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotorSpeedLimit.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotorSpeedLimit.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotorSpeedLimit.LabelText = "Speed Limit"
        Me.lblMotorSpeedLimit.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotorSpeedLimit.Location = New System.Drawing.Point(146, 19)
        Me.lblMotorSpeedLimit.Name = "lblMotorSpeedLimit"
        Me.lblMotorSpeedLimit.Size = New System.Drawing.Size(66, 28)
        Me.lblMotorSpeedLimit.TabIndex = 635
        '
        'lblMotorAcceleration
        '
        Me.lblMotorAcceleration.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotorAcceleration.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotorAcceleration.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotorAcceleration.LabelText = "Acceleration"
        Me.lblMotorAcceleration.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotorAcceleration.Location = New System.Drawing.Point(72, 19)
        Me.lblMotorAcceleration.Name = "lblMotorAcceleration"
        Me.lblMotorAcceleration.Size = New System.Drawing.Size(70, 28)
        Me.lblMotorAcceleration.TabIndex = 634
        '
        'tmrMotor0Homing
        '
        Me.tmrMotor0Homing.Interval = 1000
        '
        'tmrMotor1Homing
        '
        Me.tmrMotor1Homing.Interval = 1000
        '
        'lblPositionTimerEvents
        '
        Me.lblPositionTimerEvents.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblPositionTimerEvents.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblPositionTimerEvents.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblPositionTimerEvents.LabelText = "Position Timer Events"
        Me.lblPositionTimerEvents.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPositionTimerEvents.Location = New System.Drawing.Point(736, 843)
        Me.lblPositionTimerEvents.Name = "lblPositionTimerEvents"
        Me.lblPositionTimerEvents.Size = New System.Drawing.Size(183, 24)
        Me.lblPositionTimerEvents.TabIndex = 614
        '
        'lstPositionTimerEvents
        '
        Me.lstPositionTimerEvents.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPositionTimerEvents.IntegralHeight = False
        Me.lstPositionTimerEvents.ItemHeight = 14
        Me.lstPositionTimerEvents.Location = New System.Drawing.Point(736, 868)
        Me.lstPositionTimerEvents.Name = "lstPositionTimerEvents"
        Me.lstPositionTimerEvents.Size = New System.Drawing.Size(181, 143)
        Me.lstPositionTimerEvents.TabIndex = 613
        '
        'numRepeatInterval
        '
        Me.numRepeatInterval.Location = New System.Drawing.Point(314, 176)
        Me.numRepeatInterval.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        Me.numRepeatInterval.Name = "numRepeatInterval"
        Me.numRepeatInterval.Size = New System.Drawing.Size(156, 20)
        Me.numRepeatInterval.TabIndex = 617
        '
        'lblRepeatInterval
        '
        Me.lblRepeatInterval.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblRepeatInterval.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblRepeatInterval.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblRepeatInterval.LabelText = "Repeat Interval [ms] (0 = off)"
        Me.lblRepeatInterval.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRepeatInterval.Location = New System.Drawing.Point(314, 151)
        Me.lblRepeatInterval.Name = "lblRepeatInterval"
        Me.lblRepeatInterval.Size = New System.Drawing.Size(156, 23)
        Me.lblRepeatInterval.TabIndex = 618
        '
        'lblRepeatCount
        '
        Me.lblRepeatCount.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblRepeatCount.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblRepeatCount.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblRepeatCount.LabelText = "Count"
        Me.lblRepeatCount.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRepeatCount.Location = New System.Drawing.Point(476, 151)
        Me.lblRepeatCount.Name = "lblRepeatCount"
        Me.lblRepeatCount.Size = New System.Drawing.Size(50, 23)
        Me.lblRepeatCount.TabIndex = 619
        '
        'lblRepeatStart
        '
        Me.lblRepeatStart.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblRepeatStart.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblRepeatStart.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblRepeatStart.LabelText = "Start"
        Me.lblRepeatStart.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRepeatStart.Location = New System.Drawing.Point(531, 151)
        Me.lblRepeatStart.Name = "lblRepeatStart"
        Me.lblRepeatStart.Size = New System.Drawing.Size(140, 23)
        Me.lblRepeatStart.TabIndex = 620
        '
        'txtRepeatCount
        '
        Me.txtRepeatCount.Location = New System.Drawing.Point(476, 176)
        Me.txtRepeatCount.Name = "txtRepeatCount"
        Me.txtRepeatCount.ReadOnly = True
        Me.txtRepeatCount.Size = New System.Drawing.Size(50, 20)
        Me.txtRepeatCount.TabIndex = 621
        Me.txtRepeatCount.Text = "0"
        '
        'txtRepeatStart
        '
        Me.txtRepeatStart.Location = New System.Drawing.Point(531, 176)
        Me.txtRepeatStart.Name = "txtRepeatStart"
        Me.txtRepeatStart.ReadOnly = True
        Me.txtRepeatStart.Size = New System.Drawing.Size(140, 20)
        Me.txtRepeatStart.TabIndex = 622
        Me.txtRepeatStart.Text = "0"
        '
        'lblRepeatDuration
        '
        Me.lblRepeatDuration.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblRepeatDuration.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblRepeatDuration.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblRepeatDuration.LabelText = "Duration [s]"
        Me.lblRepeatDuration.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRepeatDuration.Location = New System.Drawing.Point(823, 151)
        Me.lblRepeatDuration.Name = "lblRepeatDuration"
        Me.lblRepeatDuration.Size = New System.Drawing.Size(90, 23)
        Me.lblRepeatDuration.TabIndex = 623
        '
        'txtRepeatDuration
        '
        Me.txtRepeatDuration.Location = New System.Drawing.Point(823, 175)
        Me.txtRepeatDuration.Name = "txtRepeatDuration"
        Me.txtRepeatDuration.ReadOnly = True
        Me.txtRepeatDuration.Size = New System.Drawing.Size(90, 20)
        Me.txtRepeatDuration.TabIndex = 624
        Me.txtRepeatDuration.Text = "0"
        '
        'txtRepeatLast
        '
        Me.txtRepeatLast.Location = New System.Drawing.Point(677, 176)
        Me.txtRepeatLast.Name = "txtRepeatLast"
        Me.txtRepeatLast.ReadOnly = True
        Me.txtRepeatLast.Size = New System.Drawing.Size(140, 20)
        Me.txtRepeatLast.TabIndex = 626
        Me.txtRepeatLast.Text = "0"
        '
        'lblRepeatLast
        '
        Me.lblRepeatLast.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblRepeatLast.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblRepeatLast.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblRepeatLast.LabelText = "Last"
        Me.lblRepeatLast.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRepeatLast.Location = New System.Drawing.Point(677, 151)
        Me.lblRepeatLast.Name = "lblRepeatLast"
        Me.lblRepeatLast.Size = New System.Drawing.Size(140, 23)
        Me.lblRepeatLast.TabIndex = 625
        '
        'picAperture
        '
        Me.picAperture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picAperture.Image = My.Resources.Resources._509858M1_Layout
        Me.picAperture.Location = New System.Drawing.Point(2, 277)
        Me.picAperture.Name = "picAperture"
        Me.picAperture.Size = New System.Drawing.Size(445, 352)
        Me.picAperture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAperture.TabIndex = 605
        Me.picAperture.TabStop = False
        '
        'txtServo2Dichroic0
        '
        Me.txtServo2Dichroic0.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo2Dichroic0.Location = New System.Drawing.Point(6, 487)
        Me.txtServo2Dichroic0.Name = "txtServo2Dichroic0"
        Me.txtServo2Dichroic0.Size = New System.Drawing.Size(62, 20)
        Me.txtServo2Dichroic0.TabIndex = 630
        Me.txtServo2Dichroic0.Text = "NA"
        Me.txtServo2Dichroic0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblServo2Dichroics
        '
        Me.lblServo2Dichroics.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo2Dichroics.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo2Dichroics.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo2Dichroics.LabelText = "Servo 2 (Ch 1)"
        Me.lblServo2Dichroics.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo2Dichroics.Location = New System.Drawing.Point(6, 421)
        Me.lblServo2Dichroics.Name = "lblServo2Dichroics"
        Me.lblServo2Dichroics.Size = New System.Drawing.Size(62, 28)
        Me.lblServo2Dichroics.TabIndex = 637
        '
        'lblServo3Dichroics
        '
        Me.lblServo3Dichroics.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo3Dichroics.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo3Dichroics.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo3Dichroics.LabelText = "Servo 3 (Ch 2)"
        Me.lblServo3Dichroics.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo3Dichroics.Location = New System.Drawing.Point(72, 421)
        Me.lblServo3Dichroics.Name = "lblServo3Dichroics"
        Me.lblServo3Dichroics.Size = New System.Drawing.Size(62, 28)
        Me.lblServo3Dichroics.TabIndex = 638
        '
        'lblServo4Dichroics
        '
        Me.lblServo4Dichroics.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo4Dichroics.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo4Dichroics.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo4Dichroics.LabelText = "Servo 4 (Ch 3)"
        Me.lblServo4Dichroics.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo4Dichroics.Location = New System.Drawing.Point(138, 421)
        Me.lblServo4Dichroics.Name = "lblServo4Dichroics"
        Me.lblServo4Dichroics.Size = New System.Drawing.Size(62, 28)
        Me.lblServo4Dichroics.TabIndex = 639
        '
        'lblServo1Dichroics
        '
        Me.lblServo1Dichroics.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo1Dichroics.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo1Dichroics.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo1Dichroics.LabelText = "Servo 1 (Ch 2/3)"
        Me.lblServo1Dichroics.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo1Dichroics.Location = New System.Drawing.Point(72, 5)
        Me.lblServo1Dichroics.Name = "lblServo1Dichroics"
        Me.lblServo1Dichroics.Size = New System.Drawing.Size(62, 28)
        Me.lblServo1Dichroics.TabIndex = 641
        '
        'lblServo0Dichroics
        '
        Me.lblServo0Dichroics.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo0Dichroics.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo0Dichroics.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo0Dichroics.LabelText = "Servo 0 (Ch 1/2)"
        Me.lblServo0Dichroics.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo0Dichroics.Location = New System.Drawing.Point(6, 5)
        Me.lblServo0Dichroics.Name = "lblServo0Dichroics"
        Me.lblServo0Dichroics.Size = New System.Drawing.Size(62, 28)
        Me.lblServo0Dichroics.TabIndex = 640
        '
        'txtServo2Dichroic1
        '
        Me.txtServo2Dichroic1.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo2Dichroic1.Location = New System.Drawing.Point(6, 523)
        Me.txtServo2Dichroic1.Name = "txtServo2Dichroic1"
        Me.txtServo2Dichroic1.Size = New System.Drawing.Size(62, 20)
        Me.txtServo2Dichroic1.TabIndex = 642
        Me.txtServo2Dichroic1.Text = "NA"
        Me.txtServo2Dichroic1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Dichroic3
        '
        Me.txtServo2Dichroic3.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo2Dichroic3.Location = New System.Drawing.Point(6, 609)
        Me.txtServo2Dichroic3.Name = "txtServo2Dichroic3"
        Me.txtServo2Dichroic3.Size = New System.Drawing.Size(62, 20)
        Me.txtServo2Dichroic3.TabIndex = 644
        Me.txtServo2Dichroic3.Text = "NA"
        Me.txtServo2Dichroic3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Dichroic2
        '
        Me.txtServo2Dichroic2.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo2Dichroic2.Location = New System.Drawing.Point(6, 564)
        Me.txtServo2Dichroic2.Name = "txtServo2Dichroic2"
        Me.txtServo2Dichroic2.Size = New System.Drawing.Size(62, 20)
        Me.txtServo2Dichroic2.TabIndex = 643
        Me.txtServo2Dichroic2.Text = "NA"
        Me.txtServo2Dichroic2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Dichroic6
        '
        Me.txtServo2Dichroic6.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo2Dichroic6.Location = New System.Drawing.Point(6, 731)
        Me.txtServo2Dichroic6.Name = "txtServo2Dichroic6"
        Me.txtServo2Dichroic6.Size = New System.Drawing.Size(62, 20)
        Me.txtServo2Dichroic6.TabIndex = 647
        Me.txtServo2Dichroic6.Text = "NA"
        Me.txtServo2Dichroic6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Dichroic5
        '
        Me.txtServo2Dichroic5.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo2Dichroic5.Location = New System.Drawing.Point(6, 694)
        Me.txtServo2Dichroic5.Name = "txtServo2Dichroic5"
        Me.txtServo2Dichroic5.Size = New System.Drawing.Size(62, 20)
        Me.txtServo2Dichroic5.TabIndex = 646
        Me.txtServo2Dichroic5.Text = "NA"
        Me.txtServo2Dichroic5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Dichroic4
        '
        Me.txtServo2Dichroic4.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo2Dichroic4.Location = New System.Drawing.Point(6, 653)
        Me.txtServo2Dichroic4.Name = "txtServo2Dichroic4"
        Me.txtServo2Dichroic4.Size = New System.Drawing.Size(62, 20)
        Me.txtServo2Dichroic4.TabIndex = 645
        Me.txtServo2Dichroic4.Text = "NA"
        Me.txtServo2Dichroic4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Dichroic6
        '
        Me.txtServo3Dichroic6.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo3Dichroic6.Location = New System.Drawing.Point(72, 731)
        Me.txtServo3Dichroic6.Name = "txtServo3Dichroic6"
        Me.txtServo3Dichroic6.Size = New System.Drawing.Size(62, 20)
        Me.txtServo3Dichroic6.TabIndex = 654
        Me.txtServo3Dichroic6.Text = "NA"
        Me.txtServo3Dichroic6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Dichroic5
        '
        Me.txtServo3Dichroic5.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo3Dichroic5.Location = New System.Drawing.Point(72, 694)
        Me.txtServo3Dichroic5.Name = "txtServo3Dichroic5"
        Me.txtServo3Dichroic5.Size = New System.Drawing.Size(62, 20)
        Me.txtServo3Dichroic5.TabIndex = 653
        Me.txtServo3Dichroic5.Text = "NA"
        Me.txtServo3Dichroic5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Dichroic4
        '
        Me.txtServo3Dichroic4.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo3Dichroic4.Location = New System.Drawing.Point(72, 653)
        Me.txtServo3Dichroic4.Name = "txtServo3Dichroic4"
        Me.txtServo3Dichroic4.Size = New System.Drawing.Size(62, 20)
        Me.txtServo3Dichroic4.TabIndex = 652
        Me.txtServo3Dichroic4.Text = "NA"
        Me.txtServo3Dichroic4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Dichroic3
        '
        Me.txtServo3Dichroic3.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo3Dichroic3.Location = New System.Drawing.Point(72, 609)
        Me.txtServo3Dichroic3.Name = "txtServo3Dichroic3"
        Me.txtServo3Dichroic3.Size = New System.Drawing.Size(62, 20)
        Me.txtServo3Dichroic3.TabIndex = 651
        Me.txtServo3Dichroic3.Text = "NA"
        Me.txtServo3Dichroic3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Dichroic2
        '
        Me.txtServo3Dichroic2.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo3Dichroic2.Location = New System.Drawing.Point(72, 564)
        Me.txtServo3Dichroic2.Name = "txtServo3Dichroic2"
        Me.txtServo3Dichroic2.Size = New System.Drawing.Size(62, 20)
        Me.txtServo3Dichroic2.TabIndex = 650
        Me.txtServo3Dichroic2.Text = "NA"
        Me.txtServo3Dichroic2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Dichroic1
        '
        Me.txtServo3Dichroic1.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo3Dichroic1.Location = New System.Drawing.Point(72, 523)
        Me.txtServo3Dichroic1.Name = "txtServo3Dichroic1"
        Me.txtServo3Dichroic1.Size = New System.Drawing.Size(62, 20)
        Me.txtServo3Dichroic1.TabIndex = 649
        Me.txtServo3Dichroic1.Text = "NA"
        Me.txtServo3Dichroic1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Dichroic0
        '
        Me.txtServo3Dichroic0.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo3Dichroic0.Location = New System.Drawing.Point(72, 487)
        Me.txtServo3Dichroic0.Name = "txtServo3Dichroic0"
        Me.txtServo3Dichroic0.Size = New System.Drawing.Size(62, 20)
        Me.txtServo3Dichroic0.TabIndex = 648
        Me.txtServo3Dichroic0.Text = "NA"
        Me.txtServo3Dichroic0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Dichroic6
        '
        Me.txtServo4Dichroic6.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo4Dichroic6.Location = New System.Drawing.Point(138, 731)
        Me.txtServo4Dichroic6.Name = "txtServo4Dichroic6"
        Me.txtServo4Dichroic6.Size = New System.Drawing.Size(62, 20)
        Me.txtServo4Dichroic6.TabIndex = 661
        Me.txtServo4Dichroic6.Text = "NA"
        Me.txtServo4Dichroic6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Dichroic5
        '
        Me.txtServo4Dichroic5.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo4Dichroic5.Location = New System.Drawing.Point(138, 694)
        Me.txtServo4Dichroic5.Name = "txtServo4Dichroic5"
        Me.txtServo4Dichroic5.Size = New System.Drawing.Size(62, 20)
        Me.txtServo4Dichroic5.TabIndex = 660
        Me.txtServo4Dichroic5.Text = "NA"
        Me.txtServo4Dichroic5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Dichroic4
        '
        Me.txtServo4Dichroic4.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo4Dichroic4.Location = New System.Drawing.Point(138, 653)
        Me.txtServo4Dichroic4.Name = "txtServo4Dichroic4"
        Me.txtServo4Dichroic4.Size = New System.Drawing.Size(62, 20)
        Me.txtServo4Dichroic4.TabIndex = 659
        Me.txtServo4Dichroic4.Text = "NA"
        Me.txtServo4Dichroic4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Dichroic3
        '
        Me.txtServo4Dichroic3.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo4Dichroic3.Location = New System.Drawing.Point(138, 609)
        Me.txtServo4Dichroic3.Name = "txtServo4Dichroic3"
        Me.txtServo4Dichroic3.Size = New System.Drawing.Size(62, 20)
        Me.txtServo4Dichroic3.TabIndex = 658
        Me.txtServo4Dichroic3.Text = "NA"
        Me.txtServo4Dichroic3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Dichroic2
        '
        Me.txtServo4Dichroic2.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo4Dichroic2.Location = New System.Drawing.Point(138, 564)
        Me.txtServo4Dichroic2.Name = "txtServo4Dichroic2"
        Me.txtServo4Dichroic2.Size = New System.Drawing.Size(62, 20)
        Me.txtServo4Dichroic2.TabIndex = 657
        Me.txtServo4Dichroic2.Text = "NA"
        Me.txtServo4Dichroic2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Dichroic1
        '
        Me.txtServo4Dichroic1.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo4Dichroic1.Location = New System.Drawing.Point(138, 523)
        Me.txtServo4Dichroic1.Name = "txtServo4Dichroic1"
        Me.txtServo4Dichroic1.Size = New System.Drawing.Size(62, 20)
        Me.txtServo4Dichroic1.TabIndex = 656
        Me.txtServo4Dichroic1.Text = "NA"
        Me.txtServo4Dichroic1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Dichroic0
        '
        Me.txtServo4Dichroic0.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo4Dichroic0.Location = New System.Drawing.Point(138, 487)
        Me.txtServo4Dichroic0.Name = "txtServo4Dichroic0"
        Me.txtServo4Dichroic0.Size = New System.Drawing.Size(62, 20)
        Me.txtServo4Dichroic0.TabIndex = 655
        Me.txtServo4Dichroic0.Text = "NA"
        Me.txtServo4Dichroic0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'picServo234
        '
        Me.picServo234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picServo234.Image = CType(resources.GetObject("picServo234.Image"), System.Drawing.Image)
        Me.picServo234.Location = New System.Drawing.Point(2, 586)
        Me.picServo234.Name = "picServo234"
        Me.picServo234.Size = New System.Drawing.Size(240, 395)
        Me.picServo234.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picServo234.TabIndex = 629
        Me.picServo234.TabStop = False
        '
        'picServo01
        '
        Me.picServo01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picServo01.Image = CType(resources.GetObject("picServo01.Image"), System.Drawing.Image)
        Me.picServo01.Location = New System.Drawing.Point(2, 170)
        Me.picServo01.Name = "picServo01"
        Me.picServo01.Size = New System.Drawing.Size(240, 415)
        Me.picServo01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picServo01.TabIndex = 662
        Me.picServo01.TabStop = False
        '
        'txtServo1Dichroic3
        '
        Me.txtServo1Dichroic3.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo1Dichroic3.Location = New System.Drawing.Point(72, 341)
        Me.txtServo1Dichroic3.Name = "txtServo1Dichroic3"
        Me.txtServo1Dichroic3.Size = New System.Drawing.Size(62, 20)
        Me.txtServo1Dichroic3.TabIndex = 670
        Me.txtServo1Dichroic3.Text = "NA"
        Me.txtServo1Dichroic3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Dichroic2
        '
        Me.txtServo1Dichroic2.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo1Dichroic2.Location = New System.Drawing.Point(72, 232)
        Me.txtServo1Dichroic2.Name = "txtServo1Dichroic2"
        Me.txtServo1Dichroic2.Size = New System.Drawing.Size(62, 20)
        Me.txtServo1Dichroic2.TabIndex = 669
        Me.txtServo1Dichroic2.Text = "NA"
        Me.txtServo1Dichroic2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Dichroic1
        '
        Me.txtServo1Dichroic1.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo1Dichroic1.Location = New System.Drawing.Point(72, 121)
        Me.txtServo1Dichroic1.Name = "txtServo1Dichroic1"
        Me.txtServo1Dichroic1.Size = New System.Drawing.Size(62, 20)
        Me.txtServo1Dichroic1.TabIndex = 668
        Me.txtServo1Dichroic1.Text = "NA"
        Me.txtServo1Dichroic1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Dichroic0
        '
        Me.txtServo1Dichroic0.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo1Dichroic0.Location = New System.Drawing.Point(72, 42)
        Me.txtServo1Dichroic0.Name = "txtServo1Dichroic0"
        Me.txtServo1Dichroic0.Size = New System.Drawing.Size(62, 20)
        Me.txtServo1Dichroic0.TabIndex = 667
        Me.txtServo1Dichroic0.Text = "Open"
        Me.txtServo1Dichroic0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Dichroic3
        '
        Me.txtServo0Dichroic3.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo0Dichroic3.Location = New System.Drawing.Point(6, 341)
        Me.txtServo0Dichroic3.Name = "txtServo0Dichroic3"
        Me.txtServo0Dichroic3.Size = New System.Drawing.Size(62, 20)
        Me.txtServo0Dichroic3.TabIndex = 666
        Me.txtServo0Dichroic3.Text = "NA"
        Me.txtServo0Dichroic3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Dichroic2
        '
        Me.txtServo0Dichroic2.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo0Dichroic2.Location = New System.Drawing.Point(6, 232)
        Me.txtServo0Dichroic2.Name = "txtServo0Dichroic2"
        Me.txtServo0Dichroic2.Size = New System.Drawing.Size(62, 20)
        Me.txtServo0Dichroic2.TabIndex = 665
        Me.txtServo0Dichroic2.Text = "NA"
        Me.txtServo0Dichroic2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Dichroic1
        '
        Me.txtServo0Dichroic1.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo0Dichroic1.Location = New System.Drawing.Point(6, 121)
        Me.txtServo0Dichroic1.Name = "txtServo0Dichroic1"
        Me.txtServo0Dichroic1.Size = New System.Drawing.Size(62, 20)
        Me.txtServo0Dichroic1.TabIndex = 664
        Me.txtServo0Dichroic1.Text = "NA"
        Me.txtServo0Dichroic1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Dichroic0
        '
        Me.txtServo0Dichroic0.BackColor = System.Drawing.SystemColors.Window
        Me.txtServo0Dichroic0.Location = New System.Drawing.Point(6, 42)
        Me.txtServo0Dichroic0.Name = "txtServo0Dichroic0"
        Me.txtServo0Dichroic0.Size = New System.Drawing.Size(62, 20)
        Me.txtServo0Dichroic0.TabIndex = 663
        Me.txtServo0Dichroic0.Text = "Open"
        Me.txtServo0Dichroic0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpDichroicNames
        '
        Me.grpDichroicNames.Controls.Add(Me.lblServo0Dichroics)
        Me.grpDichroicNames.Controls.Add(Me.txtServo1Dichroic3)
        Me.grpDichroicNames.Controls.Add(Me.txtServo2Dichroic0)
        Me.grpDichroicNames.Controls.Add(Me.txtServo1Dichroic2)
        Me.grpDichroicNames.Controls.Add(Me.lblServo2Dichroics)
        Me.grpDichroicNames.Controls.Add(Me.txtServo1Dichroic1)
        Me.grpDichroicNames.Controls.Add(Me.lblServo3Dichroics)
        Me.grpDichroicNames.Controls.Add(Me.txtServo1Dichroic0)
        Me.grpDichroicNames.Controls.Add(Me.lblServo4Dichroics)
        Me.grpDichroicNames.Controls.Add(Me.txtServo0Dichroic3)
        Me.grpDichroicNames.Controls.Add(Me.lblServo1Dichroics)
        Me.grpDichroicNames.Controls.Add(Me.txtServo0Dichroic2)
        Me.grpDichroicNames.Controls.Add(Me.txtServo2Dichroic1)
        Me.grpDichroicNames.Controls.Add(Me.txtServo0Dichroic1)
        Me.grpDichroicNames.Controls.Add(Me.txtServo2Dichroic2)
        Me.grpDichroicNames.Controls.Add(Me.txtServo0Dichroic0)
        Me.grpDichroicNames.Controls.Add(Me.txtServo2Dichroic3)
        Me.grpDichroicNames.Controls.Add(Me.txtServo2Dichroic4)
        Me.grpDichroicNames.Controls.Add(Me.txtServo4Dichroic6)
        Me.grpDichroicNames.Controls.Add(Me.txtServo2Dichroic5)
        Me.grpDichroicNames.Controls.Add(Me.txtServo4Dichroic5)
        Me.grpDichroicNames.Controls.Add(Me.txtServo2Dichroic6)
        Me.grpDichroicNames.Controls.Add(Me.txtServo4Dichroic4)
        Me.grpDichroicNames.Controls.Add(Me.txtServo3Dichroic0)
        Me.grpDichroicNames.Controls.Add(Me.txtServo4Dichroic3)
        Me.grpDichroicNames.Controls.Add(Me.txtServo3Dichroic1)
        Me.grpDichroicNames.Controls.Add(Me.txtServo4Dichroic2)
        Me.grpDichroicNames.Controls.Add(Me.txtServo3Dichroic2)
        Me.grpDichroicNames.Controls.Add(Me.txtServo4Dichroic1)
        Me.grpDichroicNames.Controls.Add(Me.txtServo3Dichroic3)
        Me.grpDichroicNames.Controls.Add(Me.txtServo4Dichroic0)
        Me.grpDichroicNames.Controls.Add(Me.txtServo3Dichroic4)
        Me.grpDichroicNames.Controls.Add(Me.txtServo3Dichroic6)
        Me.grpDichroicNames.Controls.Add(Me.txtServo3Dichroic5)
    End Sub

#End Region

End Class
