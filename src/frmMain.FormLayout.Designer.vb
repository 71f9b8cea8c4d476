Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeFormLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'grpDichroicNames
        '
        Me.grpDichroicNames.Location = New System.Drawing.Point(241, 165)
        Me.grpDichroicNames.Name = "grpDichroicNames"
        Me.grpDichroicNames.Size = New System.Drawing.Size(206, 817)
        Me.grpDichroicNames.TabIndex = 671
        Me.grpDichroicNames.TabStop = False
        '
        'grpSaveLoad
        '
        Me.grpSaveLoad.Controls.Add(Me.lblDate)
        Me.grpSaveLoad.Controls.Add(Me.txtDate)
        Me.grpSaveLoad.Controls.Add(Me.btnLoad)
        Me.grpSaveLoad.Controls.Add(Me.btnSave)
        Me.grpSaveLoad.Controls.Add(Me.txtSystemID)
        Me.grpSaveLoad.Controls.Add(Me.lblSystemID)
        Me.grpSaveLoad.Location = New System.Drawing.Point(555, 838)
        Me.grpSaveLoad.Name = "grpSaveLoad"
        Me.grpSaveLoad.Size = New System.Drawing.Size(177, 173)
        Me.grpSaveLoad.TabIndex = 672
        Me.grpSaveLoad.TabStop = False
        Me.grpSaveLoad.Text = "Save / Load Settings"
        '
        'lblDate
        '
        Me.lblDate.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDate.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblDate.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblDate.LabelText = "Date"
        Me.lblDate.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDate.Location = New System.Drawing.Point(6, 126)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(165, 20)
        Me.lblDate.TabIndex = 635
        '
        'txtDate
        '
        Me.txtDate.Location = New System.Drawing.Point(6, 147)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = True
        Me.txtDate.Size = New System.Drawing.Size(165, 20)
        Me.txtDate.TabIndex = 634
        Me.txtDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnLoad
        '
        Me.btnLoad.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnLoad.ButtonGradientColor1 = System.Drawing.SystemColors.Window
        Me.btnLoad.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnLoad.ButtonImage = Nothing
        Me.btnLoad.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLoad.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnLoad.ButtonStateLock = False
        Me.btnLoad.ButtonText = "Load from File"
        Me.btnLoad.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLoad.Location = New System.Drawing.Point(6, 42)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(165, 20)
        Me.btnLoad.TabIndex = 633
        '
        'btnSave
        '
        Me.btnSave.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnSave.ButtonGradientColor1 = System.Drawing.SystemColors.Window
        Me.btnSave.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnSave.ButtonImage = Nothing
        Me.btnSave.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSave.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnSave.ButtonStateLock = False
        Me.btnSave.ButtonText = "Save to File"
        Me.btnSave.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSave.Location = New System.Drawing.Point(6, 19)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(165, 20)
        Me.btnSave.TabIndex = 632
        '
        'txtSystemID
        '
        Me.txtSystemID.BackColor = System.Drawing.SystemColors.Window
        Me.txtSystemID.Location = New System.Drawing.Point(6, 94)
        Me.txtSystemID.Name = "txtSystemID"
        Me.txtSystemID.Size = New System.Drawing.Size(165, 20)
        Me.txtSystemID.TabIndex = 631
        Me.txtSystemID.Text = "0"
        Me.txtSystemID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSystemID
        '
        Me.lblSystemID.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblSystemID.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblSystemID.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblSystemID.LabelText = "System ID"
        Me.lblSystemID.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSystemID.Location = New System.Drawing.Point(6, 73)
        Me.lblSystemID.Name = "lblSystemID"
        Me.lblSystemID.Size = New System.Drawing.Size(165, 20)
        Me.lblSystemID.TabIndex = 403
        '
        'tab0
        '
        Me.tab0.Controls.Add(Me.TabPage1)
        Me.tab0.Controls.Add(Me.TabPage2)
        Me.tab0.Location = New System.Drawing.Point(923, 3)
        Me.tab0.Name = "tab0"
        Me.tab0.SelectedIndex = 0
        Me.tab0.Size = New System.Drawing.Size(455, 1008)
        Me.tab0.TabIndex = 673
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnClearPositions)
        Me.TabPage1.Controls.Add(Me.numServoPositionCalculator)
        Me.TabPage1.Controls.Add(Me.picServo01)
        Me.TabPage1.Controls.Add(Me.btnStorePositions)
        Me.TabPage1.Controls.Add(Me.lblServoPositionCalculator0)
        Me.TabPage1.Controls.Add(Me.lstServoPositionCalculator)
        Me.TabPage1.Controls.Add(Me.picServo234)
        Me.TabPage1.Controls.Add(Me.btnCalculateServoPositions)
        Me.TabPage1.Controls.Add(Me.grpServoPositionOrder)
        Me.TabPage1.Controls.Add(Me.grpDichroicNames)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(447, 982)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Servo Position Calculator"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lblYAperture)
        Me.TabPage2.Controls.Add(Me.lblXAperture)
        Me.TabPage2.Controls.Add(Me.btnClearCoordinates)
        Me.TabPage2.Controls.Add(Me.picAperture)
        Me.TabPage2.Controls.Add(Me.lstApertureCoordinateCalculator)
        Me.TabPage2.Controls.Add(Me.btnStoreCoordinates)
        Me.TabPage2.Controls.Add(Me.lblApertureA)
        Me.TabPage2.Controls.Add(Me.btnImportCoordinates)
        Me.TabPage2.Controls.Add(Me.txtApertureAMotor1)
        Me.TabPage2.Controls.Add(Me.btnCalculateApertureCoordinates)
        Me.TabPage2.Controls.Add(Me.txtApertureDMotor0)
        Me.TabPage2.Controls.Add(Me.txtApertureDMotor1)
        Me.TabPage2.Controls.Add(Me.lblApertureD)
        Me.TabPage2.Controls.Add(Me.txtApertureAMotor0)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(447, 982)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Aperture Coordinate Calculator"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lblYAperture
        '
        Me.lblYAperture.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblYAperture.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblYAperture.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblYAperture.LabelText = "y"
        Me.lblYAperture.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblYAperture.Location = New System.Drawing.Point(321, 6)
        Me.lblYAperture.Name = "lblYAperture"
        Me.lblYAperture.Size = New System.Drawing.Size(39, 16)
        Me.lblYAperture.TabIndex = 797
        '
        'lblXAperture
        '
        Me.lblXAperture.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblXAperture.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblXAperture.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblXAperture.LabelText = "x"
        Me.lblXAperture.LabelTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lblXAperture.Location = New System.Drawing.Point(280, 6)
        Me.lblXAperture.Name = "lblXAperture"
        Me.lblXAperture.Size = New System.Drawing.Size(39, 16)
        Me.lblXAperture.TabIndex = 796
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1380, 1013)
        Me.Controls.Add(Me.tab0)
        Me.Controls.Add(Me.txtRepeatLast)
        Me.Controls.Add(Me.lblRepeatLast)
        Me.Controls.Add(Me.txtRepeatDuration)
        Me.Controls.Add(Me.lblRepeatDuration)
        Me.Controls.Add(Me.txtRepeatStart)
        Me.Controls.Add(Me.txtRepeatCount)
        Me.Controls.Add(Me.lblRepeatStart)
        Me.Controls.Add(Me.lblRepeatCount)
        Me.Controls.Add(Me.lblRepeatInterval)
        Me.Controls.Add(Me.numRepeatInterval)
        Me.Controls.Add(Me.lblPositionTimerEvents)
        Me.Controls.Add(Me.lstPositionTimerEvents)
        Me.Controls.Add(Me.lblCommand)
        Me.Controls.Add(Me.txtCommand)
        Me.Controls.Add(Me.cboConnectionMethod)
        Me.Controls.Add(Me.grpServoControl)
        Me.Controls.Add(Me.btnDeviceConnection)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lstStatus)
        Me.Controls.Add(Me.grpStepperMotorControl)
        Me.Controls.Add(Me.grpSaveLoad)
        Me.Controls.Add(Me.grpMotorPerformance)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.grpServo2.ResumeLayout(False)
        Me.grpServo2.PerformLayout()
        Me.grpServoSelect.ResumeLayout(False)
        Me.grpServoSelect.PerformLayout()
        Me.grpServoControl.ResumeLayout(False)
        Me.grpServoControl.PerformLayout()
        Me.grpStepperMotorControl.ResumeLayout(False)
        Me.grpStepperMotorControl.PerformLayout()
        Me.grpObjectiveSelect.ResumeLayout(False)
        Me.grpObjectiveSelect.PerformLayout()
        Me.grpStepper0.ResumeLayout(False)
        Me.grpStepper0.PerformLayout()
        CType(Me.numServoPositionCalculator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpServoPositionOrder.ResumeLayout(False)
        Me.grpServoPositionOrder.PerformLayout()
        Me.grpMotorPerformance.ResumeLayout(False)
        Me.grpMotorPerformance.PerformLayout()
        CType(Me.numRepeatInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAperture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picServo234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picServo01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDichroicNames.ResumeLayout(False)
        Me.grpDichroicNames.PerformLayout()
        Me.grpSaveLoad.ResumeLayout(False)
        Me.grpSaveLoad.PerformLayout()
        Me.tab0.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
