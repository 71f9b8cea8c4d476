Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeObjectiveLayout()

    Me.txtMotor0Position48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position40
    '
    Me.txtMotor0Position40.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor0Position40.Location = New System.Drawing.Point(141, 172)
    Me.txtMotor0Position40.Name = "txtMotor0Position40"
    Me.txtMotor0Position40.ReadOnly = True
    Me.txtMotor0Position40.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position40.TabIndex = 714
    Me.txtMotor0Position40.Text = "0"
    Me.txtMotor0Position40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position37
    '
    Me.txtMotor1Position37.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position37.Location = New System.Drawing.Point(783, 150)
    Me.txtMotor1Position37.Name = "txtMotor1Position37"
    Me.txtMotor1Position37.ReadOnly = True
    Me.txtMotor1Position37.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position37.TabIndex = 713
    Me.txtMotor1Position37.Text = "0"
    Me.txtMotor1Position37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position36
    '
    Me.txtMotor1Position36.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position36.Location = New System.Drawing.Point(697, 150)
    Me.txtMotor1Position36.Name = "txtMotor1Position36"
    Me.txtMotor1Position36.ReadOnly = True
    Me.txtMotor1Position36.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position36.TabIndex = 712
    Me.txtMotor1Position36.Text = "0"
    Me.txtMotor1Position36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position35
    '
    Me.txtMotor1Position35.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position35.Location = New System.Drawing.Point(611, 150)
    Me.txtMotor1Position35.Name = "txtMotor1Position35"
    Me.txtMotor1Position35.ReadOnly = True
    Me.txtMotor1Position35.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position35.TabIndex = 711
    Me.txtMotor1Position35.Text = "0"
    Me.txtMotor1Position35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position34
    '
    Me.txtMotor1Position34.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position34.Location = New System.Drawing.Point(525, 150)
    Me.txtMotor1Position34.Name = "txtMotor1Position34"
    Me.txtMotor1Position34.ReadOnly = True
    Me.txtMotor1Position34.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position34.TabIndex = 710
    Me.txtMotor1Position34.Text = "0"
    Me.txtMotor1Position34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position33
    '
    Me.txtMotor1Position33.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position33.Location = New System.Drawing.Point(439, 150)
    Me.txtMotor1Position33.Name = "txtMotor1Position33"
    Me.txtMotor1Position33.ReadOnly = True
    Me.txtMotor1Position33.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position33.TabIndex = 709
    Me.txtMotor1Position33.Text = "0"
    Me.txtMotor1Position33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position32
    '
    Me.txtMotor1Position32.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position32.Location = New System.Drawing.Point(353, 150)
    Me.txtMotor1Position32.Name = "txtMotor1Position32"
    Me.txtMotor1Position32.ReadOnly = True
    Me.txtMotor1Position32.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position32.TabIndex = 708
    Me.txtMotor1Position32.Text = "0"
    Me.txtMotor1Position32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position31
    '
    Me.txtMotor1Position31.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position31.Location = New System.Drawing.Point(267, 150)
    Me.txtMotor1Position31.Name = "txtMotor1Position31"
    Me.txtMotor1Position31.ReadOnly = True
    Me.txtMotor1Position31.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position31.TabIndex = 707
    Me.txtMotor1Position31.Text = "0"
    Me.txtMotor1Position31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position38
    '
    Me.txtMotor1Position38.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position38.Location = New System.Drawing.Point(869, 150)
    Me.txtMotor1Position38.Name = "txtMotor1Position38"
    Me.txtMotor1Position38.ReadOnly = True
    Me.txtMotor1Position38.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position38.TabIndex = 706
    Me.txtMotor1Position38.Text = "0"
    Me.txtMotor1Position38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position30
    '
    Me.txtMotor1Position30.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position30.Location = New System.Drawing.Point(181, 150)
    Me.txtMotor1Position30.Name = "txtMotor1Position30"
    Me.txtMotor1Position30.ReadOnly = True
    Me.txtMotor1Position30.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position30.TabIndex = 705
    Me.txtMotor1Position30.Text = "0"
    Me.txtMotor1Position30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position37
    '
    Me.txtMotor0Position37.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position37.Location = New System.Drawing.Point(743, 150)
    Me.txtMotor0Position37.Name = "txtMotor0Position37"
    Me.txtMotor0Position37.ReadOnly = True
    Me.txtMotor0Position37.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position37.TabIndex = 704
    Me.txtMotor0Position37.Text = "0"
    Me.txtMotor0Position37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position36
    '
    Me.txtMotor0Position36.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position36.Location = New System.Drawing.Point(657, 150)
    Me.txtMotor0Position36.Name = "txtMotor0Position36"
    Me.txtMotor0Position36.ReadOnly = True
    Me.txtMotor0Position36.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position36.TabIndex = 703
    Me.txtMotor0Position36.Text = "0"
    Me.txtMotor0Position36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position35
    '
    Me.txtMotor0Position35.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position35.Location = New System.Drawing.Point(571, 150)
    Me.txtMotor0Position35.Name = "txtMotor0Position35"
    Me.txtMotor0Position35.ReadOnly = True
    Me.txtMotor0Position35.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position35.TabIndex = 702
    Me.txtMotor0Position35.Text = "0"
    Me.txtMotor0Position35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position34
    '
    Me.txtMotor0Position34.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position34.Location = New System.Drawing.Point(485, 150)
    Me.txtMotor0Position34.Name = "txtMotor0Position34"
    Me.txtMotor0Position34.ReadOnly = True
    Me.txtMotor0Position34.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position34.TabIndex = 701
    Me.txtMotor0Position34.Text = "0"
    Me.txtMotor0Position34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position33
    '
    Me.txtMotor0Position33.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position33.Location = New System.Drawing.Point(399, 150)
    Me.txtMotor0Position33.Name = "txtMotor0Position33"
    Me.txtMotor0Position33.ReadOnly = True
    Me.txtMotor0Position33.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position33.TabIndex = 700
    Me.txtMotor0Position33.Text = "0"
    Me.txtMotor0Position33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position32
    '
    Me.txtMotor0Position32.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position32.Location = New System.Drawing.Point(313, 150)
    Me.txtMotor0Position32.Name = "txtMotor0Position32"
    Me.txtMotor0Position32.ReadOnly = True
    Me.txtMotor0Position32.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position32.TabIndex = 699
    Me.txtMotor0Position32.Text = "0"
    Me.txtMotor0Position32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position31
    '
    Me.txtMotor0Position31.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position31.Location = New System.Drawing.Point(227, 150)
    Me.txtMotor0Position31.Name = "txtMotor0Position31"
    Me.txtMotor0Position31.ReadOnly = True
    Me.txtMotor0Position31.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position31.TabIndex = 698
    Me.txtMotor0Position31.Text = "0"
    Me.txtMotor0Position31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position38
    '
    Me.txtMotor0Position38.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position38.Location = New System.Drawing.Point(829, 150)
    Me.txtMotor0Position38.Name = "txtMotor0Position38"
    Me.txtMotor0Position38.ReadOnly = True
    Me.txtMotor0Position38.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position38.TabIndex = 697
    Me.txtMotor0Position38.Text = "0"
    Me.txtMotor0Position38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position30
    '
    Me.txtMotor0Position30.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position30.Location = New System.Drawing.Point(141, 150)
    Me.txtMotor0Position30.Name = "txtMotor0Position30"
    Me.txtMotor0Position30.ReadOnly = True
    Me.txtMotor0Position30.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position30.TabIndex = 696
    Me.txtMotor0Position30.Text = "0"
    Me.txtMotor0Position30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position27
    '
    Me.txtMotor1Position27.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor1Position27.Location = New System.Drawing.Point(783, 128)
    Me.txtMotor1Position27.Name = "txtMotor1Position27"
    Me.txtMotor1Position27.ReadOnly = True
    Me.txtMotor1Position27.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position27.TabIndex = 695
    Me.txtMotor1Position27.Text = "0"
    Me.txtMotor1Position27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position26
    '
    Me.txtMotor1Position26.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor1Position26.Location = New System.Drawing.Point(697, 128)
    Me.txtMotor1Position26.Name = "txtMotor1Position26"
    Me.txtMotor1Position26.ReadOnly = True
    Me.txtMotor1Position26.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position26.TabIndex = 694
    Me.txtMotor1Position26.Text = "0"
    Me.txtMotor1Position26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position25
    '
    Me.txtMotor1Position25.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor1Position25.Location = New System.Drawing.Point(611, 128)
    Me.txtMotor1Position25.Name = "txtMotor1Position25"
    Me.txtMotor1Position25.ReadOnly = True
    Me.txtMotor1Position25.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position25.TabIndex = 693
    Me.txtMotor1Position25.Text = "0"
    Me.txtMotor1Position25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position24
    '
    Me.txtMotor1Position24.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor1Position24.Location = New System.Drawing.Point(525, 128)
    Me.txtMotor1Position24.Name = "txtMotor1Position24"
    Me.txtMotor1Position24.ReadOnly = True
    Me.txtMotor1Position24.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position24.TabIndex = 692
    Me.txtMotor1Position24.Text = "0"
    Me.txtMotor1Position24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position23
    '
    Me.txtMotor1Position23.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor1Position23.Location = New System.Drawing.Point(439, 128)
    Me.txtMotor1Position23.Name = "txtMotor1Position23"
    Me.txtMotor1Position23.ReadOnly = True
    Me.txtMotor1Position23.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position23.TabIndex = 691
    Me.txtMotor1Position23.Text = "0"
    Me.txtMotor1Position23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position22
    '
    Me.txtMotor1Position22.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor1Position22.Location = New System.Drawing.Point(353, 128)
    Me.txtMotor1Position22.Name = "txtMotor1Position22"
    Me.txtMotor1Position22.ReadOnly = True
    Me.txtMotor1Position22.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position22.TabIndex = 690
    Me.txtMotor1Position22.Text = "0"
    Me.txtMotor1Position22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position21
    '
    Me.txtMotor1Position21.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor1Position21.Location = New System.Drawing.Point(267, 128)
    Me.txtMotor1Position21.Name = "txtMotor1Position21"
    Me.txtMotor1Position21.ReadOnly = True
    Me.txtMotor1Position21.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position21.TabIndex = 689
    Me.txtMotor1Position21.Text = "0"
    Me.txtMotor1Position21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position28
    '
    Me.txtMotor1Position28.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor1Position28.Location = New System.Drawing.Point(869, 128)
    Me.txtMotor1Position28.Name = "txtMotor1Position28"
    Me.txtMotor1Position28.ReadOnly = True
    Me.txtMotor1Position28.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position28.TabIndex = 688
    Me.txtMotor1Position28.Text = "0"
    Me.txtMotor1Position28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position20
    '
    Me.txtMotor1Position20.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor1Position20.Location = New System.Drawing.Point(181, 128)
    Me.txtMotor1Position20.Name = "txtMotor1Position20"
    Me.txtMotor1Position20.ReadOnly = True
    Me.txtMotor1Position20.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position20.TabIndex = 687
    Me.txtMotor1Position20.Text = "0"
    Me.txtMotor1Position20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position27
    '
    Me.txtMotor0Position27.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor0Position27.Location = New System.Drawing.Point(743, 128)
    Me.txtMotor0Position27.Name = "txtMotor0Position27"
    Me.txtMotor0Position27.ReadOnly = True
    Me.txtMotor0Position27.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position27.TabIndex = 686
    Me.txtMotor0Position27.Text = "0"
    Me.txtMotor0Position27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position26
    '
    Me.txtMotor0Position26.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor0Position26.Location = New System.Drawing.Point(657, 128)
    Me.txtMotor0Position26.Name = "txtMotor0Position26"
    Me.txtMotor0Position26.ReadOnly = True
    Me.txtMotor0Position26.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position26.TabIndex = 685
    Me.txtMotor0Position26.Text = "0"
    Me.txtMotor0Position26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position25
    '
    Me.txtMotor0Position25.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor0Position25.Location = New System.Drawing.Point(571, 128)
    Me.txtMotor0Position25.Name = "txtMotor0Position25"
    Me.txtMotor0Position25.ReadOnly = True
    Me.txtMotor0Position25.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position25.TabIndex = 684
    Me.txtMotor0Position25.Text = "0"
    Me.txtMotor0Position25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position24
    '
    Me.txtMotor0Position24.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor0Position24.Location = New System.Drawing.Point(485, 128)
    Me.txtMotor0Position24.Name = "txtMotor0Position24"
    Me.txtMotor0Position24.ReadOnly = True
    Me.txtMotor0Position24.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position24.TabIndex = 683
    Me.txtMotor0Position24.Text = "0"
    Me.txtMotor0Position24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position23
    '
    Me.txtMotor0Position23.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor0Position23.Location = New System.Drawing.Point(399, 128)
    Me.txtMotor0Position23.Name = "txtMotor0Position23"
    Me.txtMotor0Position23.ReadOnly = True
    Me.txtMotor0Position23.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position23.TabIndex = 682
    Me.txtMotor0Position23.Text = "0"
    Me.txtMotor0Position23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position22
    '
    Me.txtMotor0Position22.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor0Position22.Location = New System.Drawing.Point(313, 128)
    Me.txtMotor0Position22.Name = "txtMotor0Position22"
    Me.txtMotor0Position22.ReadOnly = True
    Me.txtMotor0Position22.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position22.TabIndex = 681
    Me.txtMotor0Position22.Text = "0"
    Me.txtMotor0Position22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position21
    '
    Me.txtMotor0Position21.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor0Position21.Location = New System.Drawing.Point(227, 128)
    Me.txtMotor0Position21.Name = "txtMotor0Position21"
    Me.txtMotor0Position21.ReadOnly = True
    Me.txtMotor0Position21.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position21.TabIndex = 680
    Me.txtMotor0Position21.Text = "0"
    Me.txtMotor0Position21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position28
    '
    Me.txtMotor0Position28.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor0Position28.Location = New System.Drawing.Point(829, 128)
    Me.txtMotor0Position28.Name = "txtMotor0Position28"
    Me.txtMotor0Position28.ReadOnly = True
    Me.txtMotor0Position28.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position28.TabIndex = 679
    Me.txtMotor0Position28.Text = "0"
    Me.txtMotor0Position28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position20
    '
    Me.txtMotor0Position20.BackColor = System.Drawing.SystemColors.Control
    Me.txtMotor0Position20.Location = New System.Drawing.Point(141, 128)
    Me.txtMotor0Position20.Name = "txtMotor0Position20"
    Me.txtMotor0Position20.ReadOnly = True
    Me.txtMotor0Position20.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position20.TabIndex = 678
    Me.txtMotor0Position20.Text = "0"
    Me.txtMotor0Position20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position17
    '
    Me.txtMotor1Position17.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position17.Location = New System.Drawing.Point(783, 106)
    Me.txtMotor1Position17.Name = "txtMotor1Position17"
    Me.txtMotor1Position17.ReadOnly = True
    Me.txtMotor1Position17.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position17.TabIndex = 677
    Me.txtMotor1Position17.Text = "0"
    Me.txtMotor1Position17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position16
    '
    Me.txtMotor1Position16.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position16.Location = New System.Drawing.Point(697, 106)
    Me.txtMotor1Position16.Name = "txtMotor1Position16"
    Me.txtMotor1Position16.ReadOnly = True
    Me.txtMotor1Position16.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position16.TabIndex = 676
    Me.txtMotor1Position16.Text = "0"
    Me.txtMotor1Position16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position15
    '
    Me.txtMotor1Position15.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position15.Location = New System.Drawing.Point(611, 106)
    Me.txtMotor1Position15.Name = "txtMotor1Position15"
    Me.txtMotor1Position15.ReadOnly = True
    Me.txtMotor1Position15.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position15.TabIndex = 675
    Me.txtMotor1Position15.Text = "0"
    Me.txtMotor1Position15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position14
    '
    Me.txtMotor1Position14.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position14.Location = New System.Drawing.Point(525, 106)
    Me.txtMotor1Position14.Name = "txtMotor1Position14"
    Me.txtMotor1Position14.ReadOnly = True
    Me.txtMotor1Position14.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position14.TabIndex = 674
    Me.txtMotor1Position14.Text = "0"
    Me.txtMotor1Position14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position13
    '
    Me.txtMotor1Position13.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position13.Location = New System.Drawing.Point(439, 106)
    Me.txtMotor1Position13.Name = "txtMotor1Position13"
    Me.txtMotor1Position13.ReadOnly = True
    Me.txtMotor1Position13.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position13.TabIndex = 673
    Me.txtMotor1Position13.Text = "0"
    Me.txtMotor1Position13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position12
    '
    Me.txtMotor1Position12.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position12.Location = New System.Drawing.Point(353, 106)
    Me.txtMotor1Position12.Name = "txtMotor1Position12"
    Me.txtMotor1Position12.ReadOnly = True
    Me.txtMotor1Position12.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position12.TabIndex = 672
    Me.txtMotor1Position12.Text = "0"
    Me.txtMotor1Position12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position11
    '
    Me.txtMotor1Position11.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position11.Location = New System.Drawing.Point(267, 106)
    Me.txtMotor1Position11.Name = "txtMotor1Position11"
    Me.txtMotor1Position11.ReadOnly = True
    Me.txtMotor1Position11.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position11.TabIndex = 671
    Me.txtMotor1Position11.Text = "0"
    Me.txtMotor1Position11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position18
    '
    Me.txtMotor1Position18.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position18.Location = New System.Drawing.Point(869, 106)
    Me.txtMotor1Position18.Name = "txtMotor1Position18"
    Me.txtMotor1Position18.ReadOnly = True
    Me.txtMotor1Position18.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position18.TabIndex = 670
    Me.txtMotor1Position18.Text = "0"
    Me.txtMotor1Position18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor1Position10
    '
    Me.txtMotor1Position10.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor1Position10.Location = New System.Drawing.Point(181, 106)
    Me.txtMotor1Position10.Name = "txtMotor1Position10"
    Me.txtMotor1Position10.ReadOnly = True
    Me.txtMotor1Position10.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor1Position10.TabIndex = 669
    Me.txtMotor1Position10.Text = "0"
    Me.txtMotor1Position10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position17
    '
    Me.txtMotor0Position17.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position17.Location = New System.Drawing.Point(743, 106)
    Me.txtMotor0Position17.Name = "txtMotor0Position17"
    Me.txtMotor0Position17.ReadOnly = True
    Me.txtMotor0Position17.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position17.TabIndex = 668
    Me.txtMotor0Position17.Text = "0"
    Me.txtMotor0Position17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position16
    '
    Me.txtMotor0Position16.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position16.Location = New System.Drawing.Point(657, 106)
    Me.txtMotor0Position16.Name = "txtMotor0Position16"
    Me.txtMotor0Position16.ReadOnly = True
    Me.txtMotor0Position16.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position16.TabIndex = 667
    Me.txtMotor0Position16.Text = "0"
    Me.txtMotor0Position16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position15
    '
    Me.txtMotor0Position15.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position15.Location = New System.Drawing.Point(571, 106)
    Me.txtMotor0Position15.Name = "txtMotor0Position15"
    Me.txtMotor0Position15.ReadOnly = True
    Me.txtMotor0Position15.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position15.TabIndex = 666
    Me.txtMotor0Position15.Text = "0"
    Me.txtMotor0Position15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position14
    '
    Me.txtMotor0Position14.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position14.Location = New System.Drawing.Point(485, 106)
    Me.txtMotor0Position14.Name = "txtMotor0Position14"
    Me.txtMotor0Position14.ReadOnly = True
    Me.txtMotor0Position14.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position14.TabIndex = 665
    Me.txtMotor0Position14.Text = "0"
    Me.txtMotor0Position14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position13
    '
    Me.txtMotor0Position13.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position13.Location = New System.Drawing.Point(399, 106)
    Me.txtMotor0Position13.Name = "txtMotor0Position13"
    Me.txtMotor0Position13.ReadOnly = True
    Me.txtMotor0Position13.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position13.TabIndex = 664
    Me.txtMotor0Position13.Text = "0"
    Me.txtMotor0Position13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position12
    '
    Me.txtMotor0Position12.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position12.Location = New System.Drawing.Point(313, 106)
    Me.txtMotor0Position12.Name = "txtMotor0Position12"
    Me.txtMotor0Position12.ReadOnly = True
    Me.txtMotor0Position12.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position12.TabIndex = 663
    Me.txtMotor0Position12.Text = "0"
    Me.txtMotor0Position12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position11
    '
    Me.txtMotor0Position11.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position11.Location = New System.Drawing.Point(227, 106)
    Me.txtMotor0Position11.Name = "txtMotor0Position11"
    Me.txtMotor0Position11.ReadOnly = True
    Me.txtMotor0Position11.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position11.TabIndex = 662
    Me.txtMotor0Position11.Text = "0"
    Me.txtMotor0Position11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position18
    '
    Me.txtMotor0Position18.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position18.Location = New System.Drawing.Point(829, 106)
    Me.txtMotor0Position18.Name = "txtMotor0Position18"
    Me.txtMotor0Position18.ReadOnly = True
    Me.txtMotor0Position18.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position18.TabIndex = 661
    Me.txtMotor0Position18.Text = "0"
    Me.txtMotor0Position18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtMotor0Position10
    '
    Me.txtMotor0Position10.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtMotor0Position10.Location = New System.Drawing.Point(141, 106)
    Me.txtMotor0Position10.Name = "txtMotor0Position10"
    Me.txtMotor0Position10.ReadOnly = True
    Me.txtMotor0Position10.Size = New System.Drawing.Size(40, 20)
    Me.txtMotor0Position10.TabIndex = 660
    Me.txtMotor0Position10.Text = "0"
    Me.txtMotor0Position10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'lblObjective7
    '
    Me.lblObjective7.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.lblObjective7.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
    Me.lblObjective7.LabelGradientColor2 = System.Drawing.Color.White
    Me.lblObjective7.LabelText = "Objective 7"
    Me.lblObjective7.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.lblObjective7.Location = New System.Drawing.Point(6, 237)
    Me.lblObjective7.Name = "lblObjective7"
    Me.lblObjective7.Size = New System.Drawing.Size(70, 20)
    Me.lblObjective7.TabIndex = 659
    '
    'lblObjective6
    '
    Me.lblObjective6.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.lblObjective6.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
    Me.lblObjective6.LabelGradientColor2 = System.Drawing.Color.White
    Me.lblObjective6.LabelText = "Objective 6"
    Me.lblObjective6.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.lblObjective6.Location = New System.Drawing.Point(6, 215)
    Me.lblObjective6.Name = "lblObjective6"
    Me.lblObjective6.Size = New System.Drawing.Size(70, 20)
    Me.lblObjective6.TabIndex = 658
    '
    'lblObjectiveSelect
    '
    Me.lblObjectiveSelect.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.lblObjectiveSelect.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
    Me.lblObjectiveSelect.LabelGradientColor2 = System.Drawing.Color.White
    Me.lblObjectiveSelect.LabelText = "Objective Select"
    Me.lblObjectiveSelect.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.lblObjectiveSelect.Location = New System.Drawing.Point(80, 55)
    Me.lblObjectiveSelect.Name = "lblObjectiveSelect"
    Me.lblObjectiveSelect.Size = New System.Drawing.Size(57, 28)
    Me.lblObjectiveSelect.TabIndex = 657
    '
    'grpObjectiveSelect
    '
    Me.grpObjectiveSelect.Controls.Add(Me.rboObjective6)
    Me.grpObjectiveSelect.Controls.Add(Me.rboObjective7)
    Me.grpObjectiveSelect.Controls.Add(Me.rboObjective1)
    Me.grpObjectiveSelect.Controls.Add(Me.rboObjective2)
    Me.grpObjectiveSelect.Controls.Add(Me.rboObjective0)
    Me.grpObjectiveSelect.Controls.Add(Me.rboObjective3)
    Me.grpObjectiveSelect.Controls.Add(Me.rboObjective4)
    Me.grpObjectiveSelect.Controls.Add(Me.rboObjective5)
    Me.grpObjectiveSelect.Location = New System.Drawing.Point(80, 79)
    Me.grpObjectiveSelect.Name = "grpObjectiveSelect"
    Me.grpObjectiveSelect.Size = New System.Drawing.Size(57, 179)
    Me.grpObjectiveSelect.TabIndex = 656
    Me.grpObjectiveSelect.TabStop = False
    '
    'rboObjective6
    '
    Me.rboObjective6.AutoSize = True
    Me.rboObjective6.Location = New System.Drawing.Point(22, 141)
    Me.rboObjective6.Name = "rboObjective6"
    Me.rboObjective6.Size = New System.Drawing.Size(14, 13)
    Me.rboObjective6.TabIndex = 419
    Me.rboObjective6.UseVisualStyleBackColor = True
    '
    'rboObjective7
    '
    Me.rboObjective7.AutoSize = True
    Me.rboObjective7.Location = New System.Drawing.Point(22, 163)
    Me.rboObjective7.Name = "rboObjective7"
    Me.rboObjective7.Size = New System.Drawing.Size(14, 13)
    Me.rboObjective7.TabIndex = 420
    Me.rboObjective7.UseVisualStyleBackColor = True
    '
    'rboObjective1
    '
    Me.rboObjective1.AutoSize = True
    Me.rboObjective1.Location = New System.Drawing.Point(22, 31)
    Me.rboObjective1.Name = "rboObjective1"
    Me.rboObjective1.Size = New System.Drawing.Size(14, 13)
    Me.rboObjective1.TabIndex = 414
    Me.rboObjective1.UseVisualStyleBackColor = True
    '
    'rboObjective2
    '
    Me.rboObjective2.AutoSize = True
    Me.rboObjective2.Location = New System.Drawing.Point(22, 53)
    Me.rboObjective2.Name = "rboObjective2"
    Me.rboObjective2.Size = New System.Drawing.Size(14, 13)
    Me.rboObjective2.TabIndex = 415
    Me.rboObjective2.UseVisualStyleBackColor = True
    '
    'rboObjective0
    '
    Me.rboObjective0.AutoSize = True
    Me.rboObjective0.Checked = True
    Me.rboObjective0.Location = New System.Drawing.Point(22, 9)
    Me.rboObjective0.Name = "rboObjective0"
    Me.rboObjective0.Size = New System.Drawing.Size(14, 13)
    Me.rboObjective0.TabIndex = 413
    Me.rboObjective0.TabStop = True
    Me.rboObjective0.UseVisualStyleBackColor = True
    '
    'rboObjective3
    '
    Me.rboObjective3.AutoSize = True
    Me.rboObjective3.Location = New System.Drawing.Point(22, 75)
    Me.rboObjective3.Name = "rboObjective3"
    Me.rboObjective3.Size = New System.Drawing.Size(14, 13)
    Me.rboObjective3.TabIndex = 416
    Me.rboObjective3.UseVisualStyleBackColor = True
    '
    'rboObjective4
    '
    Me.rboObjective4.AutoSize = True
    Me.rboObjective4.Location = New System.Drawing.Point(22, 97)
    Me.rboObjective4.Name = "rboObjective4"
    Me.rboObjective4.Size = New System.Drawing.Size(14, 13)
    Me.rboObjective4.TabIndex = 417
    Me.rboObjective4.UseVisualStyleBackColor = True
    '
    'rboObjective5
    '
    Me.rboObjective5.AutoSize = True
    Me.rboObjective5.Location = New System.Drawing.Point(22, 119)
    Me.rboObjective5.Name = "rboObjective5"
    Me.rboObjective5.Size = New System.Drawing.Size(14, 13)
    Me.rboObjective5.TabIndex = 418
    Me.rboObjective5.UseVisualStyleBackColor = True
    '
    'lblObjective5
    '
    Me.lblObjective5.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.lblObjective5.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
    Me.lblObjective5.LabelGradientColor2 = System.Drawing.Color.White
    Me.lblObjective5.LabelText = "Objective 5"
    Me.lblObjective5.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.lblObjective5.Location = New System.Drawing.Point(6, 193)
    Me.lblObjective5.Name = "lblObjective5"
    Me.lblObjective5.Size = New System.Drawing.Size(70, 20)
    Me.lblObjective5.TabIndex = 655
    '
    'lblObjective4
    '
    Me.lblObjective4.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.lblObjective4.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
    Me.lblObjective4.LabelGradientColor2 = System.Drawing.Color.White
    Me.lblObjective4.LabelText = "Objective 4"
    Me.lblObjective4.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.lblObjective4.Location = New System.Drawing.Point(6, 171)
    Me.lblObjective4.Name = "lblObjective4"
    Me.lblObjective4.Size = New System.Drawing.Size(70, 20)
    Me.lblObjective4.TabIndex = 654
    '
    'lblObjective3
    '
    Me.lblObjective3.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.lblObjective3.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
    Me.lblObjective3.LabelGradientColor2 = System.Drawing.Color.White
    Me.lblObjective3.LabelText = "Objective 3"
    Me.lblObjective3.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.lblObjective3.Location = New System.Drawing.Point(6, 149)
    Me.lblObjective3.Name = "lblObjective3"
    Me.lblObjective3.Size = New System.Drawing.Size(70, 20)
    Me.lblObjective3.TabIndex = 653
    '
    'lblObjective2
    '
    Me.lblObjective2.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.lblObjective2.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
    Me.lblObjective2.LabelGradientColor2 = System.Drawing.Color.White
    Me.lblObjective2.LabelText = "Objective 2"
    Me.lblObjective2.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.lblObjective2.Location = New System.Drawing.Point(6, 127)
    Me.lblObjective2.Name = "lblObjective2"
    Me.lblObjective2.Size = New System.Drawing.Size(70, 20)
    Me.lblObjective2.TabIndex = 652
    '
    'lblObjective1
    '
    Me.lblObjective1.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.lblObjective1.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
    Me.lblObjective1.LabelGradientColor2 = System.Drawing.Color.White
    Me.lblObjective1.LabelText = "Objective 1"
    Me.lblObjective1.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.lblObjective1.Location = New System.Drawing.Point(6, 106)
    Me.lblObjective1.Name = "lblObjective1"
    Me.lblObjective1.Size = New System.Drawing.Size(70, 20)
    Me.lblObjective1.TabIndex = 651
    '
    'lblObjective0
    '
    Me.lblObjective0.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.lblObjective0.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
    Me.lblObjective0.LabelGradientColor2 = System.Drawing.Color.White
    Me.lblObjective0.LabelText = "Objective 0"
    Me.lblObjective0.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.lblObjective0.Location = New System.Drawing.Point(6, 84)
    Me.lblObjective0.Name = "lblObjective0"
    Me.lblObjective0.Size = New System.Drawing.Size(70, 20)
    Me.lblObjective0.TabIndex = 650
    '
    'btnMotor1RelativeP500
    '
    Me.btnMotor1RelativeP500.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.btnMotor1RelativeP500.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
    Me.btnMotor1RelativeP500.ButtonGradientColor2 = System.Drawing.Color.LightGray
    Me.btnMotor1RelativeP500.ButtonImage = Nothing
    Me.btnMotor1RelativeP500.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor1RelativeP500.ButtonState = dragonGB.dragonGB.States.Normal
    Me.btnMotor1RelativeP500.ButtonStateLock = False
    Me.btnMotor1RelativeP500.ButtonText = "+ 500"
    Me.btnMotor1RelativeP500.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor1RelativeP500.Location = New System.Drawing.Point(709, 343)
    Me.btnMotor1RelativeP500.Name = "btnMotor1RelativeP500"
    Me.btnMotor1RelativeP500.Size = New System.Drawing.Size(40, 20)
    Me.btnMotor1RelativeP500.TabIndex = 648
    '
    'btnMotor0RelativeP500
    '
    Me.btnMotor0RelativeP500.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.btnMotor0RelativeP500.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
    Me.btnMotor0RelativeP500.ButtonGradientColor2 = System.Drawing.Color.LightGray
    Me.btnMotor0RelativeP500.ButtonImage = Nothing
    Me.btnMotor0RelativeP500.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor0RelativeP500.ButtonState = dragonGB.dragonGB.States.Normal
    Me.btnMotor0RelativeP500.ButtonStateLock = False
    Me.btnMotor0RelativeP500.ButtonText = "+ 500"
    Me.btnMotor0RelativeP500.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor0RelativeP500.Location = New System.Drawing.Point(709, 319)
    Me.btnMotor0RelativeP500.Name = "btnMotor0RelativeP500"
    Me.btnMotor0RelativeP500.Size = New System.Drawing.Size(40, 20)
    Me.btnMotor0RelativeP500.TabIndex = 647
    '
    'btnMotor1RelativeP50
    '
    Me.btnMotor1RelativeP50.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.btnMotor1RelativeP50.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
    Me.btnMotor1RelativeP50.ButtonGradientColor2 = System.Drawing.Color.LightGray
    Me.btnMotor1RelativeP50.ButtonImage = Nothing
    Me.btnMotor1RelativeP50.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor1RelativeP50.ButtonState = dragonGB.dragonGB.States.Normal
    Me.btnMotor1RelativeP50.ButtonStateLock = False
    Me.btnMotor1RelativeP50.ButtonText = "+ 50"
    Me.btnMotor1RelativeP50.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor1RelativeP50.Location = New System.Drawing.Point(637, 343)
    Me.btnMotor1RelativeP50.Name = "btnMotor1RelativeP50"
    Me.btnMotor1RelativeP50.Size = New System.Drawing.Size(30, 20)
    Me.btnMotor1RelativeP50.TabIndex = 646
    '
    'btnMotor0RelativeP50
    '
    Me.btnMotor0RelativeP50.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.btnMotor0RelativeP50.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
    Me.btnMotor0RelativeP50.ButtonGradientColor2 = System.Drawing.Color.LightGray
    Me.btnMotor0RelativeP50.ButtonImage = Nothing
    Me.btnMotor0RelativeP50.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor0RelativeP50.ButtonState = dragonGB.dragonGB.States.Normal
    Me.btnMotor0RelativeP50.ButtonStateLock = False
    Me.btnMotor0RelativeP50.ButtonText = "+ 50"
    Me.btnMotor0RelativeP50.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor0RelativeP50.Location = New System.Drawing.Point(637, 319)
    Me.btnMotor0RelativeP50.Name = "btnMotor0RelativeP50"
    Me.btnMotor0RelativeP50.Size = New System.Drawing.Size(30, 20)
    Me.btnMotor0RelativeP50.TabIndex = 645
    '
    'btnMotor1RelativeP5
    '
    Me.btnMotor1RelativeP5.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.btnMotor1RelativeP5.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
    Me.btnMotor1RelativeP5.ButtonGradientColor2 = System.Drawing.Color.LightGray
    Me.btnMotor1RelativeP5.ButtonImage = Nothing
    Me.btnMotor1RelativeP5.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor1RelativeP5.ButtonState = dragonGB.dragonGB.States.Normal
    Me.btnMotor1RelativeP5.ButtonStateLock = False
    Me.btnMotor1RelativeP5.ButtonText = "+ 5"
    Me.btnMotor1RelativeP5.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor1RelativeP5.Location = New System.Drawing.Point(575, 343)
    Me.btnMotor1RelativeP5.Name = "btnMotor1RelativeP5"
    Me.btnMotor1RelativeP5.Size = New System.Drawing.Size(30, 20)
    Me.btnMotor1RelativeP5.TabIndex = 644
    '
    'btnMotor0RelativeP5
    '
    Me.btnMotor0RelativeP5.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.btnMotor0RelativeP5.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
    Me.btnMotor0RelativeP5.ButtonGradientColor2 = System.Drawing.Color.LightGray
    Me.btnMotor0RelativeP5.ButtonImage = Nothing
    Me.btnMotor0RelativeP5.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor0RelativeP5.ButtonState = dragonGB.dragonGB.States.Normal
    Me.btnMotor0RelativeP5.ButtonStateLock = False
    Me.btnMotor0RelativeP5.ButtonText = "+ 5"
    Me.btnMotor0RelativeP5.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor0RelativeP5.Location = New System.Drawing.Point(575, 319)
    Me.btnMotor0RelativeP5.Name = "btnMotor0RelativeP5"
    Me.btnMotor0RelativeP5.Size = New System.Drawing.Size(30, 20)
    Me.btnMotor0RelativeP5.TabIndex = 643
    '
    'btnMotor1RelativeN5
    '
    Me.btnMotor1RelativeN5.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.btnMotor1RelativeN5.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
    Me.btnMotor1RelativeN5.ButtonGradientColor2 = System.Drawing.Color.LightGray
    Me.btnMotor1RelativeN5.ButtonImage = Nothing
    Me.btnMotor1RelativeN5.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor1RelativeN5.ButtonState = dragonGB.dragonGB.States.Normal
    Me.btnMotor1RelativeN5.ButtonStateLock = False
    Me.btnMotor1RelativeN5.ButtonText = "- 5"
    Me.btnMotor1RelativeN5.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor1RelativeN5.Location = New System.Drawing.Point(462, 343)
    Me.btnMotor1RelativeN5.Name = "btnMotor1RelativeN5"
    Me.btnMotor1RelativeN5.Size = New System.Drawing.Size(30, 20)
    Me.btnMotor1RelativeN5.TabIndex = 642
    '
    'btnMotor0RelativeN5
    '
    Me.btnMotor0RelativeN5.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.btnMotor0RelativeN5.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
    Me.btnMotor0RelativeN5.ButtonGradientColor2 = System.Drawing.Color.LightGray
    Me.btnMotor0RelativeN5.ButtonImage = Nothing
    Me.btnMotor0RelativeN5.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor0RelativeN5.ButtonState = dragonGB.dragonGB.States.Normal
    Me.btnMotor0RelativeN5.ButtonStateLock = False
    Me.btnMotor0RelativeN5.ButtonText = "- 5"
    Me.btnMotor0RelativeN5.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor0RelativeN5.Location = New System.Drawing.Point(462, 319)
    Me.btnMotor0RelativeN5.Name = "btnMotor0RelativeN5"
    Me.btnMotor0RelativeN5.Size = New System.Drawing.Size(30, 20)
    Me.btnMotor0RelativeN5.TabIndex = 641
    '
    'btnMotor1RelativeN50
    '
    Me.btnMotor1RelativeN50.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.btnMotor1RelativeN50.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
    Me.btnMotor1RelativeN50.ButtonGradientColor2 = System.Drawing.Color.LightGray
    Me.btnMotor1RelativeN50.ButtonImage = Nothing
    Me.btnMotor1RelativeN50.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor1RelativeN50.ButtonState = dragonGB.dragonGB.States.Normal
    Me.btnMotor1RelativeN50.ButtonStateLock = False
    Me.btnMotor1RelativeN50.ButtonText = "- 50"
    Me.btnMotor1RelativeN50.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor1RelativeN50.Location = New System.Drawing.Point(400, 343)
    Me.btnMotor1RelativeN50.Name = "btnMotor1RelativeN50"
    Me.btnMotor1RelativeN50.Size = New System.Drawing.Size(30, 20)
    Me.btnMotor1RelativeN50.TabIndex = 640
    '
    'btnMotor0RelativeN50
    '
    Me.btnMotor0RelativeN50.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.btnMotor0RelativeN50.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
    Me.btnMotor0RelativeN50.ButtonGradientColor2 = System.Drawing.Color.LightGray
    Me.btnMotor0RelativeN50.ButtonImage = Nothing
    Me.btnMotor0RelativeN50.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor0RelativeN50.ButtonState = dragonGB.dragonGB.States.Normal
    Me.btnMotor0RelativeN50.ButtonStateLock = False
    Me.btnMotor0RelativeN50.ButtonText = "- 50"
    Me.btnMotor0RelativeN50.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor0RelativeN50.Location = New System.Drawing.Point(400, 319)
    Me.btnMotor0RelativeN50.Name = "btnMotor0RelativeN50"
    Me.btnMotor0RelativeN50.Size = New System.Drawing.Size(30, 20)
    Me.btnMotor0RelativeN50.TabIndex = 639
    '
    'btnMotor1RelativeN500
    '
    Me.btnMotor1RelativeN500.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.btnMotor1RelativeN500.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
    Me.btnMotor1RelativeN500.ButtonGradientColor2 = System.Drawing.Color.LightGray
    Me.btnMotor1RelativeN500.ButtonImage = Nothing
    Me.btnMotor1RelativeN500.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnMotor1RelativeN500.ButtonState = dragonGB.dragonGB.States.Normal
    Me.btnMotor1RelativeN500.ButtonStateLock = False
    Me.btnMotor1RelativeN500.ButtonText = "- 500"

    End Sub

#End Region

End Class
