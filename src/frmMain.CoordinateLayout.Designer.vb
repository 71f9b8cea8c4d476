Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeCoordinateLayout()
        '
        'lblX05
        '
        Me.lblX05.Size = New System.Drawing.Size(39, 16)
        Me.lblX05.TabIndex = 796
        '
        'lblY04
        '
        Me.lblY04.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblY04.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblY04.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblY04.LabelText = "y"
        Me.lblY04.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblY04.Location = New System.Drawing.Point(526, 67)
        Me.lblY04.Name = "lblY04"
        Me.lblY04.Size = New System.Drawing.Size(39, 16)
        Me.lblY04.TabIndex = 795
        '
        'lblX04
        '
        Me.lblX04.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblX04.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblX04.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblX04.LabelText = "x"
        Me.lblX04.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblX04.Location = New System.Drawing.Point(485, 67)
        Me.lblX04.Name = "lblX04"
        Me.lblX04.Size = New System.Drawing.Size(39, 16)
        Me.lblX04.TabIndex = 794
        '
        'lblY03
        '
        Me.lblY03.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblY03.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblY03.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblY03.LabelText = "y"
        Me.lblY03.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblY03.Location = New System.Drawing.Point(440, 67)
        Me.lblY03.Name = "lblY03"
        Me.lblY03.Size = New System.Drawing.Size(39, 16)
        Me.lblY03.TabIndex = 793
        '
        'lblX03
        '
        Me.lblX03.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblX03.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblX03.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblX03.LabelText = "x"
        Me.lblX03.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblX03.Location = New System.Drawing.Point(399, 67)
        Me.lblX03.Name = "lblX03"
        Me.lblX03.Size = New System.Drawing.Size(39, 16)
        Me.lblX03.TabIndex = 792
        '
        'lblY02
        '
        Me.lblY02.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblY02.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblY02.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblY02.LabelText = "y"
        Me.lblY02.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblY02.Location = New System.Drawing.Point(354, 67)
        Me.lblY02.Name = "lblY02"
        Me.lblY02.Size = New System.Drawing.Size(39, 16)
        Me.lblY02.TabIndex = 791
        '
        'lblX02
        '
        Me.lblX02.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblX02.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblX02.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblX02.LabelText = "x"
        Me.lblX02.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblX02.Location = New System.Drawing.Point(313, 67)
        Me.lblX02.Name = "lblX02"
        Me.lblX02.Size = New System.Drawing.Size(39, 16)
        Me.lblX02.TabIndex = 790
        '
        'lblY01
        '
        Me.lblY01.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblY01.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblY01.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblY01.LabelText = "y"
        Me.lblY01.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblY01.Location = New System.Drawing.Point(268, 67)
        Me.lblY01.Name = "lblY01"
        Me.lblY01.Size = New System.Drawing.Size(39, 16)
        Me.lblY01.TabIndex = 789
        '
        'lblX01
        '
        Me.lblX01.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblX01.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblX01.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblX01.LabelText = "x"
        Me.lblX01.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblX01.Location = New System.Drawing.Point(227, 67)
        Me.lblX01.Name = "lblX01"
        Me.lblX01.Size = New System.Drawing.Size(39, 16)
        Me.lblX01.TabIndex = 788
        '
        'lblY00
        '
        Me.lblY00.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblY00.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblY00.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblY00.LabelText = "y"
        Me.lblY00.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblY00.Location = New System.Drawing.Point(182, 67)
        Me.lblY00.Name = "lblY00"
        Me.lblY00.Size = New System.Drawing.Size(39, 16)
        Me.lblY00.TabIndex = 787
        '
        'lblX00
        '
        Me.lblX00.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblX00.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblX00.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblX00.LabelText = "x"
        Me.lblX00.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblX00.Location = New System.Drawing.Point(141, 67)
        Me.lblX00.Name = "lblX00"
        Me.lblX00.Size = New System.Drawing.Size(39, 16)
        Me.lblX00.TabIndex = 786
        '
        'txtMotor1Position77
        '
        Me.txtMotor1Position77.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position77.Location = New System.Drawing.Point(783, 238)
        Me.txtMotor1Position77.Name = "txtMotor1Position77"
        Me.txtMotor1Position77.ReadOnly = True
        Me.txtMotor1Position77.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position77.TabIndex = 785
        Me.txtMotor1Position77.Text = "0"
        Me.txtMotor1Position77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position76
        '
        Me.txtMotor1Position76.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position76.Location = New System.Drawing.Point(697, 238)
        Me.txtMotor1Position76.Name = "txtMotor1Position76"
        Me.txtMotor1Position76.ReadOnly = True
        Me.txtMotor1Position76.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position76.TabIndex = 784
        Me.txtMotor1Position76.Text = "0"
        Me.txtMotor1Position76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position75
        '
        Me.txtMotor1Position75.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position75.Location = New System.Drawing.Point(611, 238)
        Me.txtMotor1Position75.Name = "txtMotor1Position75"
        Me.txtMotor1Position75.ReadOnly = True
        Me.txtMotor1Position75.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position75.TabIndex = 783
        Me.txtMotor1Position75.Text = "0"
        Me.txtMotor1Position75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position74
        '
        Me.txtMotor1Position74.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position74.Location = New System.Drawing.Point(525, 238)
        Me.txtMotor1Position74.Name = "txtMotor1Position74"
        Me.txtMotor1Position74.ReadOnly = True
        Me.txtMotor1Position74.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position74.TabIndex = 782
        Me.txtMotor1Position74.Text = "0"
        Me.txtMotor1Position74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position73
        '
        Me.txtMotor1Position73.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position73.Location = New System.Drawing.Point(439, 238)
        Me.txtMotor1Position73.Name = "txtMotor1Position73"
        Me.txtMotor1Position73.ReadOnly = True
        Me.txtMotor1Position73.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position73.TabIndex = 781
        Me.txtMotor1Position73.Text = "0"
        Me.txtMotor1Position73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position72
        '
        Me.txtMotor1Position72.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position72.Location = New System.Drawing.Point(353, 238)
        Me.txtMotor1Position72.Name = "txtMotor1Position72"
        Me.txtMotor1Position72.ReadOnly = True
        Me.txtMotor1Position72.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position72.TabIndex = 780
        Me.txtMotor1Position72.Text = "0"
        Me.txtMotor1Position72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position71
        '
        Me.txtMotor1Position71.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position71.Location = New System.Drawing.Point(267, 238)
        Me.txtMotor1Position71.Name = "txtMotor1Position71"
        Me.txtMotor1Position71.ReadOnly = True
        Me.txtMotor1Position71.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position71.TabIndex = 779
        Me.txtMotor1Position71.Text = "0"
        Me.txtMotor1Position71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position78
        '
        Me.txtMotor1Position78.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position78.Location = New System.Drawing.Point(869, 238)
        Me.txtMotor1Position78.Name = "txtMotor1Position78"
        Me.txtMotor1Position78.ReadOnly = True
        Me.txtMotor1Position78.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position78.TabIndex = 778
        Me.txtMotor1Position78.Text = "0"
        Me.txtMotor1Position78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position70
        '
        Me.txtMotor1Position70.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position70.Location = New System.Drawing.Point(181, 238)
        Me.txtMotor1Position70.Name = "txtMotor1Position70"
        Me.txtMotor1Position70.ReadOnly = True
        Me.txtMotor1Position70.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position70.TabIndex = 777
        Me.txtMotor1Position70.Text = "0"
        Me.txtMotor1Position70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position77
        '
        Me.txtMotor0Position77.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position77.Location = New System.Drawing.Point(743, 238)
        Me.txtMotor0Position77.Name = "txtMotor0Position77"
        Me.txtMotor0Position77.ReadOnly = True
        Me.txtMotor0Position77.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position77.TabIndex = 776
        Me.txtMotor0Position77.Text = "0"
        Me.txtMotor0Position77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position76
        '
        Me.txtMotor0Position76.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position76.Location = New System.Drawing.Point(657, 238)
        Me.txtMotor0Position76.Name = "txtMotor0Position76"
        Me.txtMotor0Position76.ReadOnly = True
        Me.txtMotor0Position76.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position76.TabIndex = 775
        Me.txtMotor0Position76.Text = "0"
        Me.txtMotor0Position76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position75
        '
        Me.txtMotor0Position75.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position75.Location = New System.Drawing.Point(571, 238)
        Me.txtMotor0Position75.Name = "txtMotor0Position75"
        Me.txtMotor0Position75.ReadOnly = True
        Me.txtMotor0Position75.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position75.TabIndex = 774
        Me.txtMotor0Position75.Text = "0"
        Me.txtMotor0Position75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position74
        '
        Me.txtMotor0Position74.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position74.Location = New System.Drawing.Point(485, 238)
        Me.txtMotor0Position74.Name = "txtMotor0Position74"
        Me.txtMotor0Position74.ReadOnly = True
        Me.txtMotor0Position74.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position74.TabIndex = 773
        Me.txtMotor0Position74.Text = "0"
        Me.txtMotor0Position74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position73
        '
        Me.txtMotor0Position73.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position73.Location = New System.Drawing.Point(399, 238)
        Me.txtMotor0Position73.Name = "txtMotor0Position73"
        Me.txtMotor0Position73.ReadOnly = True
        Me.txtMotor0Position73.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position73.TabIndex = 772
        Me.txtMotor0Position73.Text = "0"
        Me.txtMotor0Position73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position72
        '
        Me.txtMotor0Position72.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position72.Location = New System.Drawing.Point(313, 238)
        Me.txtMotor0Position72.Name = "txtMotor0Position72"
        Me.txtMotor0Position72.ReadOnly = True
        Me.txtMotor0Position72.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position72.TabIndex = 771
        Me.txtMotor0Position72.Text = "0"
        Me.txtMotor0Position72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position71
        '
        Me.txtMotor0Position71.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position71.Location = New System.Drawing.Point(227, 238)
        Me.txtMotor0Position71.Name = "txtMotor0Position71"
        Me.txtMotor0Position71.ReadOnly = True
        Me.txtMotor0Position71.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position71.TabIndex = 770
        Me.txtMotor0Position71.Text = "0"
        Me.txtMotor0Position71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position78
        '
        Me.txtMotor0Position78.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position78.Location = New System.Drawing.Point(829, 238)
        Me.txtMotor0Position78.Name = "txtMotor0Position78"
        Me.txtMotor0Position78.ReadOnly = True
        Me.txtMotor0Position78.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position78.TabIndex = 769
        Me.txtMotor0Position78.Text = "0"
        Me.txtMotor0Position78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position70
        '
        Me.txtMotor0Position70.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position70.Location = New System.Drawing.Point(141, 238)
        Me.txtMotor0Position70.Name = "txtMotor0Position70"
        Me.txtMotor0Position70.ReadOnly = True
        Me.txtMotor0Position70.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position70.TabIndex = 768
        Me.txtMotor0Position70.Text = "0"
        Me.txtMotor0Position70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position67
        '
        Me.txtMotor1Position67.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position67.Location = New System.Drawing.Point(783, 216)
        Me.txtMotor1Position67.Name = "txtMotor1Position67"
        Me.txtMotor1Position67.ReadOnly = True
        Me.txtMotor1Position67.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position67.TabIndex = 767
        Me.txtMotor1Position67.Text = "0"
        Me.txtMotor1Position67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position66
        '
        Me.txtMotor1Position66.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position66.Location = New System.Drawing.Point(697, 216)
        Me.txtMotor1Position66.Name = "txtMotor1Position66"
        Me.txtMotor1Position66.ReadOnly = True
        Me.txtMotor1Position66.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position66.TabIndex = 766
        Me.txtMotor1Position66.Text = "0"
        Me.txtMotor1Position66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position65
        '
        Me.txtMotor1Position65.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position65.Location = New System.Drawing.Point(611, 216)
        Me.txtMotor1Position65.Name = "txtMotor1Position65"
        Me.txtMotor1Position65.ReadOnly = True
        Me.txtMotor1Position65.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position65.TabIndex = 765
        Me.txtMotor1Position65.Text = "0"
        Me.txtMotor1Position65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position64
        '
        Me.txtMotor1Position64.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position64.Location = New System.Drawing.Point(525, 216)
        Me.txtMotor1Position64.Name = "txtMotor1Position64"
        Me.txtMotor1Position64.ReadOnly = True
        Me.txtMotor1Position64.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position64.TabIndex = 764
        Me.txtMotor1Position64.Text = "0"
        Me.txtMotor1Position64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position63
        '
        Me.txtMotor1Position63.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position63.Location = New System.Drawing.Point(439, 216)
        Me.txtMotor1Position63.Name = "txtMotor1Position63"
        Me.txtMotor1Position63.ReadOnly = True
        Me.txtMotor1Position63.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position63.TabIndex = 763
        Me.txtMotor1Position63.Text = "0"
        Me.txtMotor1Position63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position62
        '
        Me.txtMotor1Position62.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position62.Location = New System.Drawing.Point(353, 216)
        Me.txtMotor1Position62.Name = "txtMotor1Position62"
        Me.txtMotor1Position62.ReadOnly = True
        Me.txtMotor1Position62.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position62.TabIndex = 762
        Me.txtMotor1Position62.Text = "0"
        Me.txtMotor1Position62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position61
        '
        Me.txtMotor1Position61.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position61.Location = New System.Drawing.Point(267, 216)
        Me.txtMotor1Position61.Name = "txtMotor1Position61"
        Me.txtMotor1Position61.ReadOnly = True
        Me.txtMotor1Position61.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position61.TabIndex = 761
        Me.txtMotor1Position61.Text = "0"
        Me.txtMotor1Position61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position68
        '
        Me.txtMotor1Position68.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position68.Location = New System.Drawing.Point(869, 216)
        Me.txtMotor1Position68.Name = "txtMotor1Position68"
        Me.txtMotor1Position68.ReadOnly = True
        Me.txtMotor1Position68.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position68.TabIndex = 760
        Me.txtMotor1Position68.Text = "0"
        Me.txtMotor1Position68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position60
        '
        Me.txtMotor1Position60.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position60.Location = New System.Drawing.Point(181, 216)
        Me.txtMotor1Position60.Name = "txtMotor1Position60"
        Me.txtMotor1Position60.ReadOnly = True
        Me.txtMotor1Position60.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position60.TabIndex = 759
        Me.txtMotor1Position60.Text = "0"
        Me.txtMotor1Position60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position67
        '
        Me.txtMotor0Position67.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position67.Location = New System.Drawing.Point(743, 216)
        Me.txtMotor0Position67.Name = "txtMotor0Position67"
        Me.txtMotor0Position67.ReadOnly = True
        Me.txtMotor0Position67.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position67.TabIndex = 758
        Me.txtMotor0Position67.Text = "0"
        Me.txtMotor0Position67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStepperMotor0MaximumPosition
        '
        Me.txtStepperMotor0MaximumPosition.BackColor = System.Drawing.SystemColors.Control
        Me.txtStepperMotor0MaximumPosition.Location = New System.Drawing.Point(210, 319)
        Me.txtStepperMotor0MaximumPosition.Name = "txtStepperMotor0MaximumPosition"
        Me.txtStepperMotor0MaximumPosition.ReadOnly = True
        Me.txtStepperMotor0MaximumPosition.Size = New System.Drawing.Size(40, 20)
        Me.txtStepperMotor0MaximumPosition.TabIndex = 634
        Me.txtStepperMotor0MaximumPosition.Text = "0"
        Me.txtStepperMotor0MaximumPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStepperMotor0Position
        '
        Me.txtStepperMotor0Position.Location = New System.Drawing.Point(114, 319)
        Me.txtStepperMotor0Position.Name = "txtStepperMotor0Position"
        Me.txtStepperMotor0Position.ReadOnly = True
        Me.txtStepperMotor0Position.Size = New System.Drawing.Size(54, 20)
        Me.txtStepperMotor0Position.TabIndex = 620
        Me.txtStepperMotor0Position.Text = "0"
        Me.txtStepperMotor0Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStepperMotor1MaximumPosition
        '
        Me.txtStepperMotor1MaximumPosition.BackColor = System.Drawing.SystemColors.Control
        Me.txtStepperMotor1MaximumPosition.Location = New System.Drawing.Point(210, 343)
        Me.txtStepperMotor1MaximumPosition.Name = "txtStepperMotor1MaximumPosition"
        Me.txtStepperMotor1MaximumPosition.ReadOnly = True
        Me.txtStepperMotor1MaximumPosition.Size = New System.Drawing.Size(40, 20)
        Me.txtStepperMotor1MaximumPosition.TabIndex = 635
        Me.txtStepperMotor1MaximumPosition.Text = "0"
        Me.txtStepperMotor1MaximumPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMinimumStepperMotorPosition
        '
        Me.lblMinimumStepperMotorPosition.BackColor = System.Drawing.SystemColors.Control
        Me.lblMinimumStepperMotorPosition.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMinimumStepperMotorPosition.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMinimumStepperMotorPosition.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMinimumStepperMotorPosition.LabelText = "Min"
        Me.lblMinimumStepperMotorPosition.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMinimumStepperMotorPosition.Location = New System.Drawing.Point(72, 298)
        Me.lblMinimumStepperMotorPosition.Name = "lblMinimumStepperMotorPosition"
        Me.lblMinimumStepperMotorPosition.Size = New System.Drawing.Size(40, 20)
        Me.lblMinimumStepperMotorPosition.TabIndex = 633
        '
        'lblMaximumStepperMotorPosition
        '
        Me.lblMaximumStepperMotorPosition.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMaximumStepperMotorPosition.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMaximumStepperMotorPosition.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMaximumStepperMotorPosition.LabelText = "Max"
        Me.lblMaximumStepperMotorPosition.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMaximumStepperMotorPosition.Location = New System.Drawing.Point(210, 298)
        Me.lblMaximumStepperMotorPosition.Name = "lblMaximumStepperMotorPosition"
        Me.lblMaximumStepperMotorPosition.Size = New System.Drawing.Size(40, 20)
        Me.lblMaximumStepperMotorPosition.TabIndex = 636
        '
        'txtStepperMotor1Position
        '
        Me.txtStepperMotor1Position.Location = New System.Drawing.Point(114, 343)
        Me.txtStepperMotor1Position.Name = "txtStepperMotor1Position"
        Me.txtStepperMotor1Position.ReadOnly = True
        Me.txtStepperMotor1Position.Size = New System.Drawing.Size(54, 20)
        Me.txtStepperMotor1Position.TabIndex = 622
        Me.txtStepperMotor1Position.Text = "0"
        Me.txtStepperMotor1Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position66
        '
        Me.txtMotor0Position66.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position66.Location = New System.Drawing.Point(657, 216)
        Me.txtMotor0Position66.Name = "txtMotor0Position66"
        Me.txtMotor0Position66.ReadOnly = True
        Me.txtMotor0Position66.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position66.TabIndex = 757
        Me.txtMotor0Position66.Text = "0"
        Me.txtMotor0Position66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblStepperMotorPosition
        '
        Me.lblStepperMotorPosition.BackColor = System.Drawing.SystemColors.Control
        Me.lblStepperMotorPosition.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblStepperMotorPosition.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblStepperMotorPosition.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblStepperMotorPosition.LabelText = "Motor Position"
        Me.lblStepperMotorPosition.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStepperMotorPosition.Location = New System.Drawing.Point(114, 298)
        Me.lblStepperMotorPosition.Name = "lblStepperMotorPosition"
        Me.lblStepperMotorPosition.Size = New System.Drawing.Size(94, 20)
        Me.lblStepperMotorPosition.TabIndex = 623
        '
        'txtMotor0Position65
        '
        Me.txtMotor0Position65.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position65.Location = New System.Drawing.Point(571, 216)
        Me.txtMotor0Position65.Name = "txtMotor0Position65"
        Me.txtMotor0Position65.ReadOnly = True
        Me.txtMotor0Position65.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position65.TabIndex = 756
        Me.txtMotor0Position65.Text = "0"
        Me.txtMotor0Position65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position64
        '
        Me.txtMotor0Position64.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position64.Location = New System.Drawing.Point(485, 216)
        Me.txtMotor0Position64.Name = "txtMotor0Position64"
        Me.txtMotor0Position64.ReadOnly = True
        Me.txtMotor0Position64.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position64.TabIndex = 755
        Me.txtMotor0Position64.Text = "0"
        Me.txtMotor0Position64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStepperMotor0MinimumPosition
        '
        Me.txtStepperMotor0MinimumPosition.BackColor = System.Drawing.SystemColors.Control
        Me.txtStepperMotor0MinimumPosition.Location = New System.Drawing.Point(72, 319)
        Me.txtStepperMotor0MinimumPosition.Name = "txtStepperMotor0MinimumPosition"
        Me.txtStepperMotor0MinimumPosition.ReadOnly = True
        Me.txtStepperMotor0MinimumPosition.Size = New System.Drawing.Size(40, 20)
        Me.txtStepperMotor0MinimumPosition.TabIndex = 631
        Me.txtStepperMotor0MinimumPosition.Text = "0"
        Me.txtStepperMotor0MinimumPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position63
        '
        Me.txtMotor0Position63.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position63.Location = New System.Drawing.Point(399, 216)
        Me.txtMotor0Position63.Name = "txtMotor0Position63"
        Me.txtMotor0Position63.ReadOnly = True
        Me.txtMotor0Position63.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position63.TabIndex = 754
        Me.txtMotor0Position63.Text = "0"
        Me.txtMotor0Position63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position62
        '
        Me.txtMotor0Position62.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position62.Location = New System.Drawing.Point(313, 216)
        Me.txtMotor0Position62.Name = "txtMotor0Position62"
        Me.txtMotor0Position62.ReadOnly = True
        Me.txtMotor0Position62.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position62.TabIndex = 753
        Me.txtMotor0Position62.Text = "0"
        Me.txtMotor0Position62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position61
        '
        Me.txtMotor0Position61.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position61.Location = New System.Drawing.Point(227, 216)
        Me.txtMotor0Position61.Name = "txtMotor0Position61"
        Me.txtMotor0Position61.ReadOnly = True
        Me.txtMotor0Position61.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position61.TabIndex = 752
        Me.txtMotor0Position61.Text = "0"
        Me.txtMotor0Position61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStepperMotor1MinimumPosition
        '
        Me.txtStepperMotor1MinimumPosition.BackColor = System.Drawing.SystemColors.Control
        Me.txtStepperMotor1MinimumPosition.Location = New System.Drawing.Point(72, 343)
        Me.txtStepperMotor1MinimumPosition.Name = "txtStepperMotor1MinimumPosition"
        Me.txtStepperMotor1MinimumPosition.ReadOnly = True
        Me.txtStepperMotor1MinimumPosition.Size = New System.Drawing.Size(40, 20)
        Me.txtStepperMotor1MinimumPosition.TabIndex = 632
        Me.txtStepperMotor1MinimumPosition.Text = "0"
        Me.txtStepperMotor1MinimumPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position68
        '
        Me.txtMotor0Position68.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position68.Location = New System.Drawing.Point(829, 216)
        Me.txtMotor0Position68.Name = "txtMotor0Position68"
        Me.txtMotor0Position68.ReadOnly = True
        Me.txtMotor0Position68.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position68.TabIndex = 751
        Me.txtMotor0Position68.Text = "0"
        Me.txtMotor0Position68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position60
        '
        Me.txtMotor0Position60.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position60.Location = New System.Drawing.Point(141, 216)
        Me.txtMotor0Position60.Name = "txtMotor0Position60"
        Me.txtMotor0Position60.ReadOnly = True
        Me.txtMotor0Position60.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position60.TabIndex = 750
        Me.txtMotor0Position60.Text = "0"
        Me.txtMotor0Position60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position57
        '
        Me.txtMotor1Position57.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position57.Location = New System.Drawing.Point(783, 194)
        Me.txtMotor1Position57.Name = "txtMotor1Position57"
        Me.txtMotor1Position57.ReadOnly = True
        Me.txtMotor1Position57.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position57.TabIndex = 749
        Me.txtMotor1Position57.Text = "0"
        Me.txtMotor1Position57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position56
        '
        Me.txtMotor1Position56.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position56.Location = New System.Drawing.Point(697, 194)
        Me.txtMotor1Position56.Name = "txtMotor1Position56"
        Me.txtMotor1Position56.ReadOnly = True
        Me.txtMotor1Position56.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position56.TabIndex = 748
        Me.txtMotor1Position56.Text = "0"
        Me.txtMotor1Position56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position55
        '
        Me.txtMotor1Position55.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position55.Location = New System.Drawing.Point(611, 194)
        Me.txtMotor1Position55.Name = "txtMotor1Position55"
        Me.txtMotor1Position55.ReadOnly = True
        Me.txtMotor1Position55.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position55.TabIndex = 747
        Me.txtMotor1Position55.Text = "0"
        Me.txtMotor1Position55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position54
        '
        Me.txtMotor1Position54.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position54.Location = New System.Drawing.Point(525, 194)
        Me.txtMotor1Position54.Name = "txtMotor1Position54"
        Me.txtMotor1Position54.ReadOnly = True
        Me.txtMotor1Position54.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position54.TabIndex = 746
        Me.txtMotor1Position54.Text = "0"
        Me.txtMotor1Position54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position53
        '
        Me.txtMotor1Position53.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position53.Location = New System.Drawing.Point(439, 194)
        Me.txtMotor1Position53.Name = "txtMotor1Position53"
        Me.txtMotor1Position53.ReadOnly = True
        Me.txtMotor1Position53.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position53.TabIndex = 745
        Me.txtMotor1Position53.Text = "0"
        Me.txtMotor1Position53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position52
        '
        Me.txtMotor1Position52.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position52.Location = New System.Drawing.Point(353, 194)
        Me.txtMotor1Position52.Name = "txtMotor1Position52"
        Me.txtMotor1Position52.ReadOnly = True
        Me.txtMotor1Position52.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position52.TabIndex = 744
        Me.txtMotor1Position52.Text = "0"
        Me.txtMotor1Position52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position51
        '
        Me.txtMotor1Position51.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position51.Location = New System.Drawing.Point(267, 194)
        Me.txtMotor1Position51.Name = "txtMotor1Position51"
        Me.txtMotor1Position51.ReadOnly = True
        Me.txtMotor1Position51.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position51.TabIndex = 743
        Me.txtMotor1Position51.Text = "0"
        Me.txtMotor1Position51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position58
        '
        Me.txtMotor1Position58.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position58.Location = New System.Drawing.Point(869, 194)
        Me.txtMotor1Position58.Name = "txtMotor1Position58"
        Me.txtMotor1Position58.ReadOnly = True
        Me.txtMotor1Position58.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position58.TabIndex = 742
        Me.txtMotor1Position58.Text = "0"
        Me.txtMotor1Position58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position50
        '
        Me.txtMotor1Position50.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor1Position50.Location = New System.Drawing.Point(181, 194)
        Me.txtMotor1Position50.Name = "txtMotor1Position50"
        Me.txtMotor1Position50.ReadOnly = True
        Me.txtMotor1Position50.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position50.TabIndex = 741
        Me.txtMotor1Position50.Text = "0"
        Me.txtMotor1Position50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position57
        '
        Me.txtMotor0Position57.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position57.Location = New System.Drawing.Point(743, 194)
        Me.txtMotor0Position57.Name = "txtMotor0Position57"
        Me.txtMotor0Position57.ReadOnly = True
        Me.txtMotor0Position57.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position57.TabIndex = 740
        Me.txtMotor0Position57.Text = "0"
        Me.txtMotor0Position57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position56
        '
        Me.txtMotor0Position56.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position56.Location = New System.Drawing.Point(657, 194)
        Me.txtMotor0Position56.Name = "txtMotor0Position56"
        Me.txtMotor0Position56.ReadOnly = True
        Me.txtMotor0Position56.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position56.TabIndex = 739
        Me.txtMotor0Position56.Text = "0"
        Me.txtMotor0Position56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position55
        '
        Me.txtMotor0Position55.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position55.Location = New System.Drawing.Point(571, 194)
        Me.txtMotor0Position55.Name = "txtMotor0Position55"
        Me.txtMotor0Position55.ReadOnly = True
        Me.txtMotor0Position55.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position55.TabIndex = 738
        Me.txtMotor0Position55.Text = "0"
        Me.txtMotor0Position55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position54
        '
        Me.txtMotor0Position54.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position54.Location = New System.Drawing.Point(485, 194)
        Me.txtMotor0Position54.Name = "txtMotor0Position54"
        Me.txtMotor0Position54.ReadOnly = True
        Me.txtMotor0Position54.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position54.TabIndex = 737
        Me.txtMotor0Position54.Text = "0"
        Me.txtMotor0Position54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position53
        '
        Me.txtMotor0Position53.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position53.Location = New System.Drawing.Point(399, 194)
        Me.txtMotor0Position53.Name = "txtMotor0Position53"
        Me.txtMotor0Position53.ReadOnly = True
        Me.txtMotor0Position53.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position53.TabIndex = 736
        Me.txtMotor0Position53.Text = "0"
        Me.txtMotor0Position53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position52
        '
        Me.txtMotor0Position52.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position52.Location = New System.Drawing.Point(313, 194)
        Me.txtMotor0Position52.Name = "txtMotor0Position52"
        Me.txtMotor0Position52.ReadOnly = True
        Me.txtMotor0Position52.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position52.TabIndex = 735
        Me.txtMotor0Position52.Text = "0"
        Me.txtMotor0Position52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position51
        '
        Me.txtMotor0Position51.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position51.Location = New System.Drawing.Point(227, 194)
        Me.txtMotor0Position51.Name = "txtMotor0Position51"
        Me.txtMotor0Position51.ReadOnly = True
        Me.txtMotor0Position51.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position51.TabIndex = 734
        Me.txtMotor0Position51.Text = "0"
        Me.txtMotor0Position51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position58
        '
        Me.txtMotor0Position58.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position58.Location = New System.Drawing.Point(829, 194)
        Me.txtMotor0Position58.Name = "txtMotor0Position58"
        Me.txtMotor0Position58.ReadOnly = True
        Me.txtMotor0Position58.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position58.TabIndex = 733
        Me.txtMotor0Position58.Text = "0"
        Me.txtMotor0Position58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position50
        '
        Me.txtMotor0Position50.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtMotor0Position50.Location = New System.Drawing.Point(141, 194)
        Me.txtMotor0Position50.Name = "txtMotor0Position50"
        Me.txtMotor0Position50.ReadOnly = True
        Me.txtMotor0Position50.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position50.TabIndex = 732
        Me.txtMotor0Position50.Text = "0"
        Me.txtMotor0Position50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position47
        '
        Me.txtMotor1Position47.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position47.Location = New System.Drawing.Point(783, 172)
        Me.txtMotor1Position47.Name = "txtMotor1Position47"
        Me.txtMotor1Position47.ReadOnly = True
        Me.txtMotor1Position47.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position47.TabIndex = 731
        Me.txtMotor1Position47.Text = "0"
        Me.txtMotor1Position47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position46
        '
        Me.txtMotor1Position46.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position46.Location = New System.Drawing.Point(697, 172)
        Me.txtMotor1Position46.Name = "txtMotor1Position46"
        Me.txtMotor1Position46.ReadOnly = True
        Me.txtMotor1Position46.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position46.TabIndex = 730
        Me.txtMotor1Position46.Text = "0"
        Me.txtMotor1Position46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position45
        '
        Me.txtMotor1Position45.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position45.Location = New System.Drawing.Point(611, 172)
        Me.txtMotor1Position45.Name = "txtMotor1Position45"
        Me.txtMotor1Position45.ReadOnly = True
        Me.txtMotor1Position45.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position45.TabIndex = 729
        Me.txtMotor1Position45.Text = "0"
        Me.txtMotor1Position45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position44
        '
        Me.txtMotor1Position44.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position44.Location = New System.Drawing.Point(525, 172)
        Me.txtMotor1Position44.Name = "txtMotor1Position44"
        Me.txtMotor1Position44.ReadOnly = True
        Me.txtMotor1Position44.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position44.TabIndex = 728
        Me.txtMotor1Position44.Text = "0"
        Me.txtMotor1Position44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position43
        '
        Me.txtMotor1Position43.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position43.Location = New System.Drawing.Point(439, 172)
        Me.txtMotor1Position43.Name = "txtMotor1Position43"
        Me.txtMotor1Position43.ReadOnly = True
        Me.txtMotor1Position43.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position43.TabIndex = 727
        Me.txtMotor1Position43.Text = "0"
        Me.txtMotor1Position43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position42
        '
        Me.txtMotor1Position42.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position42.Location = New System.Drawing.Point(353, 172)
        Me.txtMotor1Position42.Name = "txtMotor1Position42"
        Me.txtMotor1Position42.ReadOnly = True
        Me.txtMotor1Position42.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position42.TabIndex = 726
        Me.txtMotor1Position42.Text = "0"
        Me.txtMotor1Position42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position41
        '
        Me.txtMotor1Position41.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position41.Location = New System.Drawing.Point(267, 172)
        Me.txtMotor1Position41.Name = "txtMotor1Position41"
        Me.txtMotor1Position41.ReadOnly = True
        Me.txtMotor1Position41.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position41.TabIndex = 725
        Me.txtMotor1Position41.Text = "0"
        Me.txtMotor1Position41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position48
        '
        Me.txtMotor1Position48.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position48.Location = New System.Drawing.Point(869, 172)
        Me.txtMotor1Position48.Name = "txtMotor1Position48"
        Me.txtMotor1Position48.ReadOnly = True
        Me.txtMotor1Position48.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position48.TabIndex = 724
        Me.txtMotor1Position48.Text = "0"
        Me.txtMotor1Position48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor1Position40
        '
        Me.txtMotor1Position40.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor1Position40.Location = New System.Drawing.Point(181, 172)
        Me.txtMotor1Position40.Name = "txtMotor1Position40"
        Me.txtMotor1Position40.ReadOnly = True
        Me.txtMotor1Position40.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor1Position40.TabIndex = 723
        Me.txtMotor1Position40.Text = "0"
        Me.txtMotor1Position40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position47
        '
        Me.txtMotor0Position47.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position47.Location = New System.Drawing.Point(743, 172)
        Me.txtMotor0Position47.Name = "txtMotor0Position47"
        Me.txtMotor0Position47.ReadOnly = True
        Me.txtMotor0Position47.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position47.TabIndex = 722
        Me.txtMotor0Position47.Text = "0"
        Me.txtMotor0Position47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position46
        '
        Me.txtMotor0Position46.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position46.Location = New System.Drawing.Point(657, 172)
        Me.txtMotor0Position46.Name = "txtMotor0Position46"
        Me.txtMotor0Position46.ReadOnly = True
        Me.txtMotor0Position46.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position46.TabIndex = 721
        Me.txtMotor0Position46.Text = "0"
        Me.txtMotor0Position46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position45
        '
        Me.txtMotor0Position45.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position45.Location = New System.Drawing.Point(571, 172)
        Me.txtMotor0Position45.Name = "txtMotor0Position45"
        Me.txtMotor0Position45.ReadOnly = True
        Me.txtMotor0Position45.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position45.TabIndex = 720
        Me.txtMotor0Position45.Text = "0"
        Me.txtMotor0Position45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position44
        '
        Me.txtMotor0Position44.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position44.Location = New System.Drawing.Point(485, 172)
        Me.txtMotor0Position44.Name = "txtMotor0Position44"
        Me.txtMotor0Position44.ReadOnly = True
        Me.txtMotor0Position44.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position44.TabIndex = 719
        Me.txtMotor0Position44.Text = "0"
        Me.txtMotor0Position44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position43
        '
        Me.txtMotor0Position43.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position43.Location = New System.Drawing.Point(399, 172)
        Me.txtMotor0Position43.Name = "txtMotor0Position43"
        Me.txtMotor0Position43.ReadOnly = True
        Me.txtMotor0Position43.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position43.TabIndex = 718
        Me.txtMotor0Position43.Text = "0"
        Me.txtMotor0Position43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position42
        '
        Me.txtMotor0Position42.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position42.Location = New System.Drawing.Point(313, 172)
        Me.txtMotor0Position42.Name = "txtMotor0Position42"
        Me.txtMotor0Position42.ReadOnly = True
        Me.txtMotor0Position42.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position42.TabIndex = 717
        Me.txtMotor0Position42.Text = "0"
        Me.txtMotor0Position42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position41
        '
        Me.txtMotor0Position41.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position41.Location = New System.Drawing.Point(227, 172)
        Me.txtMotor0Position41.Name = "txtMotor0Position41"
        Me.txtMotor0Position41.ReadOnly = True
        Me.txtMotor0Position41.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position41.TabIndex = 716
        Me.txtMotor0Position41.Text = "0"
        Me.txtMotor0Position41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMotor0Position48
        '
        Me.txtMotor0Position48.BackColor = System.Drawing.SystemColors.Control
        Me.txtMotor0Position48.Location = New System.Drawing.Point(829, 172)
        Me.txtMotor0Position48.Name = "txtMotor0Position48"
        Me.txtMotor0Position48.ReadOnly = True
        Me.txtMotor0Position48.Size = New System.Drawing.Size(40, 20)
        Me.txtMotor0Position48.TabIndex = 715
        Me.txtMotor0Position48.Text = "0"

    End Sub

End Class
