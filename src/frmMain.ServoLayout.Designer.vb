Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeServoLayout()
        '
        'rboServo4
        '
        Me.rboServo4.Location = New System.Drawing.Point(18, 97)
        Me.rboServo4.Name = "rboServo4"
        Me.rboServo4.Size = New System.Drawing.Size(14, 13)
        Me.rboServo4.TabIndex = 417
        Me.rboServo4.UseVisualStyleBackColor = True
        '
        'rboServo5
        '
        Me.rboServo5.AutoSize = True
        Me.rboServo5.Location = New System.Drawing.Point(18, 119)
        Me.rboServo5.Name = "rboServo5"
        Me.rboServo5.Size = New System.Drawing.Size(14, 13)
        Me.rboServo5.TabIndex = 418
        Me.rboServo5.UseVisualStyleBackColor = True
        '
        'grpServoControl
        '
        Me.grpServoControl.Controls.Add(Me.lblServoSelect)
        Me.grpServoControl.Controls.Add(Me.lblServoAccelerationMax)
        Me.grpServoControl.Controls.Add(Me.lblServoDutyCycleMax)
        Me.grpServoControl.Controls.Add(Me.lblServoAccelerationMin)
        Me.grpServoControl.Controls.Add(Me.lblServoDutyCycleMin)
        Me.grpServoControl.Controls.Add(Me.grpServoSelect)
        Me.grpServoControl.Controls.Add(Me.txtServoAccelerationMin)
        Me.grpServoControl.Controls.Add(Me.txtServoDutyCycleMin)
        Me.grpServoControl.Controls.Add(Me.txtServoAccelerationMax)
        Me.grpServoControl.Controls.Add(Me.txtServoDutyCycleMax)
        Me.grpServoControl.Controls.Add(Me.lblServoDutyCycle)
        Me.grpServoControl.Controls.Add(Me.hsbServoDutyCycle)
        Me.grpServoControl.Controls.Add(Me.txtServoDutyCycle)
        Me.grpServoControl.Controls.Add(Me.hsbServoAcceleration)
        Me.grpServoControl.Controls.Add(Me.txtServoAcceleration)
        Me.grpServoControl.Controls.Add(Me.lblServoAcceleration)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition9)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition9)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition8)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition8)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition6)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition7)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition5)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition4)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition2)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition3)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition1)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition0)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle9)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle9)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle8)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle8)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle9)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle9)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle9)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle9)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle8)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle8)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle8)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle8)
        Me.grpServoControl.Controls.Add(Me.lblAcceleration)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition7)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition6)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition5)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition4)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition3)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition2)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition1)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition0)
        Me.grpServoControl.Controls.Add(Me.txtServo5Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo4Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.lblServo5)
        Me.grpServoControl.Controls.Add(Me.lblServo4)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.txtServo3Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo2Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo1Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo0Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.lblServo3)
        Me.grpServoControl.Controls.Add(Me.lblServo2)
        Me.grpServoControl.Controls.Add(Me.lblServo1)
        Me.grpServoControl.Controls.Add(Me.lblServo0)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.grpServo2)
        Me.grpServoControl.Location = New System.Drawing.Point(4, 202)
        Me.grpServoControl.Name = "grpServoControl"
        Me.grpServoControl.Size = New System.Drawing.Size(915, 254)
        Me.grpServoControl.TabIndex = 404
        Me.grpServoControl.TabStop = False
        Me.grpServoControl.Text = "Servo Control"
        '
        'lblServoSelect
        '
        Me.lblServoSelect.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoSelect.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoSelect.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoSelect.LabelText = "Servo Select"
        Me.lblServoSelect.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoSelect.Location = New System.Drawing.Point(70, 15)
        Me.lblServoSelect.Name = "lblServoSelect"
        Me.lblServoSelect.Size = New System.Drawing.Size(50, 28)
        Me.lblServoSelect.TabIndex = 611
        '
        'lblServoPosition9
        '
        Me.lblServoPosition9.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition9.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition9.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition9.LabelText = "Position 9"
        Me.lblServoPosition9.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition9.Location = New System.Drawing.Point(763, 15)
        Me.lblServoPosition9.Name = "lblServoPosition9"
        Me.lblServoPosition9.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition9.TabIndex = 492
        '
        'lblServoPosition8
        '
        Me.lblServoPosition8.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition8.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition8.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition8.LabelText = "Position 8"
        Me.lblServoPosition8.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition8.Location = New System.Drawing.Point(692, 15)
        Me.lblServoPosition8.Name = "lblServoPosition8"
        Me.lblServoPosition8.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition8.TabIndex = 491
        '
        'txtServo5DutyCycle9
        '
        Me.txtServo5DutyCycle9.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle9.Location = New System.Drawing.Point(763, 154)
        Me.txtServo5DutyCycle9.Name = "txtServo5DutyCycle9"
        Me.txtServo5DutyCycle9.ReadOnly = True
        Me.txtServo5DutyCycle9.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle9.TabIndex = 515
        Me.txtServo5DutyCycle9.Text = "0.000"
        Me.txtServo5DutyCycle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle9
        '
        Me.txtServo4DutyCycle9.Location = New System.Drawing.Point(763, 132)
        Me.txtServo4DutyCycle9.Name = "txtServo4DutyCycle9"
        Me.txtServo4DutyCycle9.ReadOnly = True
        Me.txtServo4DutyCycle9.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle9.TabIndex = 514
        Me.txtServo4DutyCycle9.Text = "0.000"
        Me.txtServo4DutyCycle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle8
        '
        Me.txtServo5DutyCycle8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle8.Location = New System.Drawing.Point(692, 154)
        Me.txtServo5DutyCycle8.Name = "txtServo5DutyCycle8"
        Me.txtServo5DutyCycle8.ReadOnly = True
        Me.txtServo5DutyCycle8.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle8.TabIndex = 511
        Me.txtServo5DutyCycle8.Text = "0.000"
        Me.txtServo5DutyCycle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle8
        '
        Me.txtServo4DutyCycle8.Location = New System.Drawing.Point(692, 132)
        Me.txtServo4DutyCycle8.Name = "txtServo4DutyCycle8"
        Me.txtServo4DutyCycle8.ReadOnly = True
        Me.txtServo4DutyCycle8.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle8.TabIndex = 510
        Me.txtServo4DutyCycle8.Text = "0.000"
        Me.txtServo4DutyCycle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle9
        '
        Me.txtServo3DutyCycle9.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle9.Location = New System.Drawing.Point(763, 110)
        Me.txtServo3DutyCycle9.Name = "txtServo3DutyCycle9"
        Me.txtServo3DutyCycle9.ReadOnly = True
        Me.txtServo3DutyCycle9.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle9.TabIndex = 501
        Me.txtServo3DutyCycle9.Text = "0.000"
        Me.txtServo3DutyCycle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle9
        '
        Me.txtServo2DutyCycle9.Location = New System.Drawing.Point(763, 88)
        Me.txtServo2DutyCycle9.Name = "txtServo2DutyCycle9"
        Me.txtServo2DutyCycle9.ReadOnly = True
        Me.txtServo2DutyCycle9.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle9.TabIndex = 500
        Me.txtServo2DutyCycle9.Text = "0.000"
        Me.txtServo2DutyCycle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle9
        '
        Me.txtServo1DutyCycle9.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle9.Location = New System.Drawing.Point(763, 66)
        Me.txtServo1DutyCycle9.Name = "txtServo1DutyCycle9"
        Me.txtServo1DutyCycle9.ReadOnly = True
        Me.txtServo1DutyCycle9.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle9.TabIndex = 499
        Me.txtServo1DutyCycle9.Text = "0.000"
        Me.txtServo1DutyCycle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle9
        '
        Me.txtServo0DutyCycle9.Location = New System.Drawing.Point(763, 44)
        Me.txtServo0DutyCycle9.Name = "txtServo0DutyCycle9"
        Me.txtServo0DutyCycle9.ReadOnly = True
        Me.txtServo0DutyCycle9.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle9.TabIndex = 498
        Me.txtServo0DutyCycle9.Text = "0.000"
        Me.txtServo0DutyCycle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle8
        '
        Me.txtServo3DutyCycle8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle8.Location = New System.Drawing.Point(692, 110)
        Me.txtServo3DutyCycle8.Name = "txtServo3DutyCycle8"
        Me.txtServo3DutyCycle8.ReadOnly = True
        Me.txtServo3DutyCycle8.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle8.TabIndex = 497
        Me.txtServo3DutyCycle8.Text = "0.000"
        Me.txtServo3DutyCycle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle8
        '
        Me.txtServo2DutyCycle8.Location = New System.Drawing.Point(692, 88)
        Me.txtServo2DutyCycle8.Name = "txtServo2DutyCycle8"
        Me.txtServo2DutyCycle8.ReadOnly = True
        Me.txtServo2DutyCycle8.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle8.TabIndex = 496
        Me.txtServo2DutyCycle8.Text = "0.000"
        Me.txtServo2DutyCycle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle8
        '
        Me.txtServo1DutyCycle8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle8.Location = New System.Drawing.Point(692, 66)
        Me.txtServo1DutyCycle8.Name = "txtServo1DutyCycle8"
        Me.txtServo1DutyCycle8.ReadOnly = True
        Me.txtServo1DutyCycle8.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle8.TabIndex = 495
        Me.txtServo1DutyCycle8.Text = "0.000"
        Me.txtServo1DutyCycle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle8
        '
        Me.txtServo0DutyCycle8.Location = New System.Drawing.Point(692, 44)
        Me.txtServo0DutyCycle8.Name = "txtServo0DutyCycle8"
        Me.txtServo0DutyCycle8.ReadOnly = True
        Me.txtServo0DutyCycle8.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle8.TabIndex = 490
        Me.txtServo0DutyCycle8.Text = "0.000"
        Me.txtServo0DutyCycle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAcceleration
        '
        Me.lblAcceleration.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAcceleration.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAcceleration.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAcceleration.LabelText = "Acceleration"
        Me.lblAcceleration.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAcceleration.Location = New System.Drawing.Point(834, 15)
        Me.lblAcceleration.Name = "lblAcceleration"
        Me.lblAcceleration.Size = New System.Drawing.Size(75, 28)
        Me.lblAcceleration.TabIndex = 407
        '
        'lblServoPosition7
        '
        Me.lblServoPosition7.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition7.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition7.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition7.LabelText = "Position 7"
        Me.lblServoPosition7.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition7.Location = New System.Drawing.Point(621, 15)
        Me.lblServoPosition7.Name = "lblServoPosition7"
        Me.lblServoPosition7.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition7.TabIndex = 454
        '
        'lblServoPosition6
        '
        Me.lblServoPosition6.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition6.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition6.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition6.LabelText = "Position 6"
        Me.lblServoPosition6.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition6.Location = New System.Drawing.Point(550, 15)
        Me.lblServoPosition6.Name = "lblServoPosition6"
        Me.lblServoPosition6.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition6.TabIndex = 453
        '
        'lblServoPosition5
        '
        Me.lblServoPosition5.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition5.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition5.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition5.LabelText = "Position 5"
        Me.lblServoPosition5.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition5.Location = New System.Drawing.Point(479, 15)
        Me.lblServoPosition5.Name = "lblServoPosition5"
        Me.lblServoPosition5.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition5.TabIndex = 452
        '
        'lblServoPosition4
        '
        Me.lblServoPosition4.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition4.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition4.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition4.LabelText = "Position 4"
        Me.lblServoPosition4.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition4.Location = New System.Drawing.Point(408, 15)
        Me.lblServoPosition4.Name = "lblServoPosition4"
        Me.lblServoPosition4.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition4.TabIndex = 451
        '
        'lblServoPosition3
        '
        Me.lblServoPosition3.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition3.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition3.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition3.LabelText = "Position 3"
        Me.lblServoPosition3.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition3.Location = New System.Drawing.Point(337, 15)
        Me.lblServoPosition3.Name = "lblServoPosition3"
        Me.lblServoPosition3.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition3.TabIndex = 406
        '
        'lblServoPosition2
        '
        Me.lblServoPosition2.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition2.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition2.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition2.LabelText = "Position 2"
        Me.lblServoPosition2.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition2.Location = New System.Drawing.Point(266, 15)
        Me.lblServoPosition2.Name = "lblServoPosition2"
        Me.lblServoPosition2.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition2.TabIndex = 405
        '
        'lblServoPosition1
        '
        Me.lblServoPosition1.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition1.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition1.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition1.LabelText = "Position 1"
        Me.lblServoPosition1.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition1.Location = New System.Drawing.Point(195, 15)
        Me.lblServoPosition1.Name = "lblServoPosition1"
        Me.lblServoPosition1.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition1.TabIndex = 404
        '
        'lblServoPosition0
        '
        Me.lblServoPosition0.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition0.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition0.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition0.LabelText = "Position 0"
        Me.lblServoPosition0.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition0.Location = New System.Drawing.Point(124, 15)
        Me.lblServoPosition0.Name = "lblServoPosition0"
        Me.lblServoPosition0.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition0.TabIndex = 403
        '
        'txtServo5Acceleration
        '
        Me.txtServo5Acceleration.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5Acceleration.Location = New System.Drawing.Point(834, 154)
        Me.txtServo5Acceleration.Name = "txtServo5Acceleration"
        Me.txtServo5Acceleration.ReadOnly = True
        Me.txtServo5Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo5Acceleration.TabIndex = 487
        Me.txtServo5Acceleration.Text = "0.000"
        Me.txtServo5Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Acceleration
        '
        Me.txtServo4Acceleration.Location = New System.Drawing.Point(834, 132)
        Me.txtServo4Acceleration.Name = "txtServo4Acceleration"
        Me.txtServo4Acceleration.ReadOnly = True
        Me.txtServo4Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo4Acceleration.TabIndex = 486
        Me.txtServo4Acceleration.Text = "0.000"
        Me.txtServo4Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle7
        '
        Me.txtServo5DutyCycle7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle7.Location = New System.Drawing.Point(621, 154)
        Me.txtServo5DutyCycle7.Name = "txtServo5DutyCycle7"
        Me.txtServo5DutyCycle7.ReadOnly = True
        Me.txtServo5DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle7.TabIndex = 483
        Me.txtServo5DutyCycle7.Text = "0.000"
        Me.txtServo5DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle7
        '
        Me.txtServo4DutyCycle7.Location = New System.Drawing.Point(621, 132)
        Me.txtServo4DutyCycle7.Name = "txtServo4DutyCycle7"
        Me.txtServo4DutyCycle7.ReadOnly = True
        Me.txtServo4DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle7.TabIndex = 482
        Me.txtServo4DutyCycle7.Text = "0.000"
        Me.txtServo4DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle6
        '
        Me.txtServo5DutyCycle6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle6.Location = New System.Drawing.Point(550, 154)
        Me.txtServo5DutyCycle6.Name = "txtServo5DutyCycle6"
        Me.txtServo5DutyCycle6.ReadOnly = True
        Me.txtServo5DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle6.TabIndex = 479
        Me.txtServo5DutyCycle6.Text = "0.000"
        Me.txtServo5DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle6
        '
        Me.txtServo4DutyCycle6.Location = New System.Drawing.Point(550, 132)
        Me.txtServo4DutyCycle6.Name = "txtServo4DutyCycle6"
        Me.txtServo4DutyCycle6.ReadOnly = True
        Me.txtServo4DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle6.TabIndex = 478
        Me.txtServo4DutyCycle6.Text = "0.000"
        Me.txtServo4DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle5
        '
        Me.txtServo5DutyCycle5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle5.Location = New System.Drawing.Point(479, 154)
        Me.txtServo5DutyCycle5.Name = "txtServo5DutyCycle5"
        Me.txtServo5DutyCycle5.ReadOnly = True
        Me.txtServo5DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle5.TabIndex = 475
        Me.txtServo5DutyCycle5.Text = "0.000"
        Me.txtServo5DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle5
        '
        Me.txtServo4DutyCycle5.Location = New System.Drawing.Point(479, 132)
        Me.txtServo4DutyCycle5.Name = "txtServo4DutyCycle5"
        Me.txtServo4DutyCycle5.ReadOnly = True
        Me.txtServo4DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle5.TabIndex = 474
        Me.txtServo4DutyCycle5.Text = "0.000"
        Me.txtServo4DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle4
        '
        Me.txtServo5DutyCycle4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle4.Location = New System.Drawing.Point(408, 154)
        Me.txtServo5DutyCycle4.Name = "txtServo5DutyCycle4"
        Me.txtServo5DutyCycle4.ReadOnly = True
        Me.txtServo5DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle4.TabIndex = 471
        Me.txtServo5DutyCycle4.Text = "0.000"
        Me.txtServo5DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle4
        '
        Me.txtServo4DutyCycle4.Location = New System.Drawing.Point(408, 132)
        Me.txtServo4DutyCycle4.Name = "txtServo4DutyCycle4"
        Me.txtServo4DutyCycle4.ReadOnly = True
        Me.txtServo4DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle4.TabIndex = 470
        Me.txtServo4DutyCycle4.Text = "0.000"
        Me.txtServo4DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle7
        '
        Me.txtServo3DutyCycle7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle7.Location = New System.Drawing.Point(621, 110)
        Me.txtServo3DutyCycle7.Name = "txtServo3DutyCycle7"
        Me.txtServo3DutyCycle7.ReadOnly = True
        Me.txtServo3DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle7.TabIndex = 469
        Me.txtServo3DutyCycle7.Text = "0.000"
        Me.txtServo3DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle7
        '
        Me.txtServo2DutyCycle7.Location = New System.Drawing.Point(621, 88)
        Me.txtServo2DutyCycle7.Name = "txtServo2DutyCycle7"
        Me.txtServo2DutyCycle7.ReadOnly = True
        Me.txtServo2DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle7.TabIndex = 468
        Me.txtServo2DutyCycle7.Text = "0.000"
        Me.txtServo2DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle7
        '
        Me.txtServo1DutyCycle7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle7.Location = New System.Drawing.Point(621, 66)
        Me.txtServo1DutyCycle7.Name = "txtServo1DutyCycle7"
        Me.txtServo1DutyCycle7.ReadOnly = True
        Me.txtServo1DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle7.TabIndex = 467
        Me.txtServo1DutyCycle7.Text = "0.000"
        Me.txtServo1DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle7
        '
        Me.txtServo0DutyCycle7.Location = New System.Drawing.Point(621, 44)
        Me.txtServo0DutyCycle7.Name = "txtServo0DutyCycle7"
        Me.txtServo0DutyCycle7.ReadOnly = True
        Me.txtServo0DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle7.TabIndex = 466
        Me.txtServo0DutyCycle7.Text = "0.000"
        Me.txtServo0DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle6
        '
        Me.txtServo3DutyCycle6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle6.Location = New System.Drawing.Point(550, 110)
        Me.txtServo3DutyCycle6.Name = "txtServo3DutyCycle6"
        Me.txtServo3DutyCycle6.ReadOnly = True
        Me.txtServo3DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle6.TabIndex = 465
        Me.txtServo3DutyCycle6.Text = "0.000"
        Me.txtServo3DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle6
        '
        Me.txtServo2DutyCycle6.Location = New System.Drawing.Point(550, 88)
        Me.txtServo2DutyCycle6.Name = "txtServo2DutyCycle6"
        Me.txtServo2DutyCycle6.ReadOnly = True
        Me.txtServo2DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle6.TabIndex = 464
        Me.txtServo2DutyCycle6.Text = "0.000"
        Me.txtServo2DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle6
        '
        Me.txtServo1DutyCycle6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle6.Location = New System.Drawing.Point(550, 66)
        Me.txtServo1DutyCycle6.Name = "txtServo1DutyCycle6"
        Me.txtServo1DutyCycle6.ReadOnly = True
        Me.txtServo1DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle6.TabIndex = 463
        Me.txtServo1DutyCycle6.Text = "0.000"
        Me.txtServo1DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle6
        '
        Me.txtServo0DutyCycle6.Location = New System.Drawing.Point(550, 44)
        Me.txtServo0DutyCycle6.Name = "txtServo0DutyCycle6"
        Me.txtServo0DutyCycle6.ReadOnly = True
        Me.txtServo0DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle6.TabIndex = 462
        Me.txtServo0DutyCycle6.Text = "0.000"
        Me.txtServo0DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle5
        '
        Me.txtServo3DutyCycle5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle5.Location = New System.Drawing.Point(479, 110)
        Me.txtServo3DutyCycle5.Name = "txtServo3DutyCycle5"
        Me.txtServo3DutyCycle5.ReadOnly = True
        Me.txtServo3DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle5.TabIndex = 461
        Me.txtServo3DutyCycle5.Text = "0.000"
        Me.txtServo3DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle5
        '
        Me.txtServo2DutyCycle5.Location = New System.Drawing.Point(479, 88)
        Me.txtServo2DutyCycle5.Name = "txtServo2DutyCycle5"
        Me.txtServo2DutyCycle5.ReadOnly = True
        Me.txtServo2DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle5.TabIndex = 460
        Me.txtServo2DutyCycle5.Text = "0.000"
        Me.txtServo2DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle5
        '
        Me.txtServo1DutyCycle5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle5.Location = New System.Drawing.Point(479, 66)
        Me.txtServo1DutyCycle5.Name = "txtServo1DutyCycle5"
        Me.txtServo1DutyCycle5.ReadOnly = True
        Me.txtServo1DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle5.TabIndex = 459
        Me.txtServo1DutyCycle5.Text = "0.000"
        Me.txtServo1DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle5
        '
        Me.txtServo0DutyCycle5.Location = New System.Drawing.Point(479, 44)
        Me.txtServo0DutyCycle5.Name = "txtServo0DutyCycle5"
        Me.txtServo0DutyCycle5.ReadOnly = True
        Me.txtServo0DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle5.TabIndex = 458
        Me.txtServo0DutyCycle5.Text = "0.000"
        Me.txtServo0DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle4
        '
        Me.txtServo3DutyCycle4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle4.Location = New System.Drawing.Point(408, 110)
        Me.txtServo3DutyCycle4.Name = "txtServo3DutyCycle4"
        Me.txtServo3DutyCycle4.ReadOnly = True
        Me.txtServo3DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle4.TabIndex = 457
        Me.txtServo3DutyCycle4.Text = "0.000"
        Me.txtServo3DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle4
        '
        Me.txtServo2DutyCycle4.Location = New System.Drawing.Point(408, 88)
        Me.txtServo2DutyCycle4.Name = "txtServo2DutyCycle4"
        Me.txtServo2DutyCycle4.ReadOnly = True
        Me.txtServo2DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle4.TabIndex = 456
        Me.txtServo2DutyCycle4.Text = "0.000"
        Me.txtServo2DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle4
        '
        Me.txtServo1DutyCycle4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle4.Location = New System.Drawing.Point(408, 66)
        Me.txtServo1DutyCycle4.Name = "txtServo1DutyCycle4"
        Me.txtServo1DutyCycle4.ReadOnly = True
        Me.txtServo1DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle4.TabIndex = 455
        Me.txtServo1DutyCycle4.Text = "0.000"
        Me.txtServo1DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle4
        '
        Me.txtServo0DutyCycle4.Location = New System.Drawing.Point(408, 44)
        Me.txtServo0DutyCycle4.Name = "txtServo0DutyCycle4"
        Me.txtServo0DutyCycle4.ReadOnly = True
        Me.txtServo0DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle4.TabIndex = 450
        Me.txtServo0DutyCycle4.Text = "0.000"
        Me.txtServo0DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle3
        '
        Me.txtServo5DutyCycle3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle3.Location = New System.Drawing.Point(337, 154)
        Me.txtServo5DutyCycle3.Name = "txtServo5DutyCycle3"
        Me.txtServo5DutyCycle3.ReadOnly = True
        Me.txtServo5DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle3.TabIndex = 447
        Me.txtServo5DutyCycle3.Text = "0.000"
        Me.txtServo5DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle3
        '
        Me.txtServo4DutyCycle3.Location = New System.Drawing.Point(337, 132)
        Me.txtServo4DutyCycle3.Name = "txtServo4DutyCycle3"
        Me.txtServo4DutyCycle3.ReadOnly = True
        Me.txtServo4DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle3.TabIndex = 446
        Me.txtServo4DutyCycle3.Text = "0.000"
        Me.txtServo4DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle2
        '
        Me.txtServo5DutyCycle2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle2.Location = New System.Drawing.Point(266, 154)
        Me.txtServo5DutyCycle2.Name = "txtServo5DutyCycle2"
        Me.txtServo5DutyCycle2.ReadOnly = True
        Me.txtServo5DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle2.TabIndex = 443
        Me.txtServo5DutyCycle2.Text = "0.000"
        Me.txtServo5DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle2
        '
        Me.txtServo4DutyCycle2.Location = New System.Drawing.Point(266, 132)
        Me.txtServo4DutyCycle2.Name = "txtServo4DutyCycle2"
        Me.txtServo4DutyCycle2.ReadOnly = True
        Me.txtServo4DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle2.TabIndex = 442
        Me.txtServo4DutyCycle2.Text = "0.000"
        Me.txtServo4DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle1
        '
        Me.txtServo5DutyCycle1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle1.Location = New System.Drawing.Point(195, 154)
        Me.txtServo5DutyCycle1.Name = "txtServo5DutyCycle1"
        Me.txtServo5DutyCycle1.ReadOnly = True
        Me.txtServo5DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle1.TabIndex = 439
        Me.txtServo5DutyCycle1.Text = "0.000"
        Me.txtServo5DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle1
        '
        Me.txtServo4DutyCycle1.Location = New System.Drawing.Point(195, 132)
        Me.txtServo4DutyCycle1.Name = "txtServo4DutyCycle1"
        Me.txtServo4DutyCycle1.ReadOnly = True
        Me.txtServo4DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle1.TabIndex = 438
        Me.txtServo4DutyCycle1.Text = "0.000"
        Me.txtServo4DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle0
        '
        Me.txtServo5DutyCycle0.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle0.Location = New System.Drawing.Point(124, 154)
        Me.txtServo5DutyCycle0.Name = "txtServo5DutyCycle0"
        Me.txtServo5DutyCycle0.ReadOnly = True
        Me.txtServo5DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle0.TabIndex = 435
        Me.txtServo5DutyCycle0.Text = "0.000"
        Me.txtServo5DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblServo5
        '
        Me.lblServo5.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo5.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo5.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo5.LabelText = "Servo 5"
        Me.lblServo5.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo5.Location = New System.Drawing.Point(6, 154)
        Me.lblServo5.Name = "lblServo5"
        Me.lblServo5.Size = New System.Drawing.Size(60, 20)
        Me.lblServo5.TabIndex = 432
        '
        'lblServo4
        '
        Me.lblServo4.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo4.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo4.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo4.LabelText = "Servo 4"
        Me.lblServo4.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo4.Location = New System.Drawing.Point(6, 132)
        Me.lblServo4.Name = "lblServo4"
        Me.lblServo4.Size = New System.Drawing.Size(60, 20)
        Me.lblServo4.TabIndex = 431
        '
        'txtServo4DutyCycle0
        '
        Me.txtServo4DutyCycle0.Location = New System.Drawing.Point(124, 132)
        Me.txtServo4DutyCycle0.Name = "txtServo4DutyCycle0"
        Me.txtServo4DutyCycle0.ReadOnly = True
        Me.txtServo4DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle0.TabIndex = 430
        Me.txtServo4DutyCycle0.Text = "0.000"
        Me.txtServo4DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Acceleration
        '
        Me.txtServo3Acceleration.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3Acceleration.Location = New System.Drawing.Point(834, 110)
        Me.txtServo3Acceleration.Name = "txtServo3Acceleration"
        Me.txtServo3Acceleration.ReadOnly = True
        Me.txtServo3Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo3Acceleration.TabIndex = 429
        Me.txtServo3Acceleration.Text = "0.000"
        Me.txtServo3Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Acceleration
        '
        Me.txtServo2Acceleration.Location = New System.Drawing.Point(834, 88)
        Me.txtServo2Acceleration.Name = "txtServo2Acceleration"
        Me.txtServo2Acceleration.ReadOnly = True
        Me.txtServo2Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo2Acceleration.TabIndex = 428
        Me.txtServo2Acceleration.Text = "0.000"
        Me.txtServo2Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Acceleration
        '
        Me.txtServo1Acceleration.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1Acceleration.Location = New System.Drawing.Point(834, 66)
        Me.txtServo1Acceleration.Name = "txtServo1Acceleration"
        Me.txtServo1Acceleration.ReadOnly = True
        Me.txtServo1Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo1Acceleration.TabIndex = 427
        Me.txtServo1Acceleration.Text = "0.000"
        Me.txtServo1Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Acceleration
        '
        Me.txtServo0Acceleration.Location = New System.Drawing.Point(834, 44)
        Me.txtServo0Acceleration.Name = "txtServo0Acceleration"
        Me.txtServo0Acceleration.ReadOnly = True
        Me.txtServo0Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo0Acceleration.TabIndex = 426
        Me.txtServo0Acceleration.Text = "0.000"
        Me.txtServo0Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle3
        '
        Me.txtServo3DutyCycle3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle3.Location = New System.Drawing.Point(337, 110)
        Me.txtServo3DutyCycle3.Name = "txtServo3DutyCycle3"
        Me.txtServo3DutyCycle3.ReadOnly = True
        Me.txtServo3DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle3.TabIndex = 425
        Me.txtServo3DutyCycle3.Text = "0.000"
        Me.txtServo3DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle3
        '
        Me.txtServo2DutyCycle3.Location = New System.Drawing.Point(337, 88)
        Me.txtServo2DutyCycle3.Name = "txtServo2DutyCycle3"
        Me.txtServo2DutyCycle3.ReadOnly = True
        Me.txtServo2DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle3.TabIndex = 424
        Me.txtServo2DutyCycle3.Text = "0.000"
        Me.txtServo2DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle3
        '
        Me.txtServo1DutyCycle3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle3.Location = New System.Drawing.Point(337, 66)
        Me.txtServo1DutyCycle3.Name = "txtServo1DutyCycle3"
        Me.txtServo1DutyCycle3.ReadOnly = True
        Me.txtServo1DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle3.TabIndex = 423
        Me.txtServo1DutyCycle3.Text = "0.000"
        Me.txtServo1DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle3
        '
        Me.txtServo0DutyCycle3.Location = New System.Drawing.Point(337, 44)
        Me.txtServo0DutyCycle3.Name = "txtServo0DutyCycle3"
        Me.txtServo0DutyCycle3.ReadOnly = True
        Me.txtServo0DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle3.TabIndex = 422
        Me.txtServo0DutyCycle3.Text = "0.000"
        Me.txtServo0DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle2
        '
        Me.txtServo3DutyCycle2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle2.Location = New System.Drawing.Point(266, 110)
        Me.txtServo3DutyCycle2.Name = "txtServo3DutyCycle2"
        Me.txtServo3DutyCycle2.ReadOnly = True
        Me.txtServo3DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle2.TabIndex = 421
        Me.txtServo3DutyCycle2.Text = "0.000"
        Me.txtServo3DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle2
        '
        Me.txtServo2DutyCycle2.Location = New System.Drawing.Point(266, 88)
        Me.txtServo2DutyCycle2.Name = "txtServo2DutyCycle2"
        Me.txtServo2DutyCycle2.ReadOnly = True
        Me.txtServo2DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle2.TabIndex = 420
        Me.txtServo2DutyCycle2.Text = "0.000"
        Me.txtServo2DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle2
        '
        Me.txtServo1DutyCycle2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle2.Location = New System.Drawing.Point(266, 66)
        Me.txtServo1DutyCycle2.Name = "txtServo1DutyCycle2"
        Me.txtServo1DutyCycle2.ReadOnly = True
        Me.txtServo1DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle2.TabIndex = 419
        Me.txtServo1DutyCycle2.Text = "0.000"
        Me.txtServo1DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle2
        '
        Me.txtServo0DutyCycle2.Location = New System.Drawing.Point(266, 44)
        Me.txtServo0DutyCycle2.Name = "txtServo0DutyCycle2"
        Me.txtServo0DutyCycle2.ReadOnly = True
        Me.txtServo0DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle2.TabIndex = 418
        Me.txtServo0DutyCycle2.Text = "0.000"
        Me.txtServo0DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle1
        '
        Me.txtServo3DutyCycle1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle1.Location = New System.Drawing.Point(195, 110)
        Me.txtServo3DutyCycle1.Name = "txtServo3DutyCycle1"
        Me.txtServo3DutyCycle1.ReadOnly = True
        Me.txtServo3DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle1.TabIndex = 417
        Me.txtServo3DutyCycle1.Text = "0.000"
        Me.txtServo3DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle1
        '
        Me.txtServo2DutyCycle1.Location = New System.Drawing.Point(195, 88)
        Me.txtServo2DutyCycle1.Name = "txtServo2DutyCycle1"
        Me.txtServo2DutyCycle1.ReadOnly = True
        Me.txtServo2DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle1.TabIndex = 416
        Me.txtServo2DutyCycle1.Text = "0.000"
        Me.txtServo2DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle1
        '
        Me.txtServo1DutyCycle1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle1.Location = New System.Drawing.Point(195, 66)
        Me.txtServo1DutyCycle1.Name = "txtServo1DutyCycle1"
        Me.txtServo1DutyCycle1.ReadOnly = True
        Me.txtServo1DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle1.TabIndex = 415
        Me.txtServo1DutyCycle1.Text = "0.000"
        Me.txtServo1DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle1
        '
        Me.txtServo0DutyCycle1.Location = New System.Drawing.Point(195, 44)
        Me.txtServo0DutyCycle1.Name = "txtServo0DutyCycle1"
        Me.txtServo0DutyCycle1.ReadOnly = True
        Me.txtServo0DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle1.TabIndex = 414
    End Sub

End Class
