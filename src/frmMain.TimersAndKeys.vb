Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Form-level Events"

    ''' <summary>
    ''' flashIndex flips between 0 and 1 on each tick, so an unhomed motor's button alternates
    ''' between salmon and the normal grey every tick. A homed motor's button is reset to grey on
    ''' every tick, which clears a flash left in the salmon state.
    ''' </summary>
    Private Sub tmrNotHomedFlash_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrNotHomedFlash.Tick
        Try
            'This subroutine flashes the HOME button of a motor that is not yet homed.
            Me.flashIndex = 1 - Me.flashIndex

            'Motor0
            If blnIsMotorHomed(0) = False Then
                ' Since flashIndex starts at 0 and flips before this test, the first tick shows
                ' grey and the second shows salmon.
                If Me.flashIndex = 0 Then
                    Me.btnMotor0Home.ButtonGradientColor1 = Color.Salmon
                    Me.btnMotor0Home.ButtonGradientColor2 = Color.Salmon
                Else
                    Me.btnMotor0Home.ButtonGradientColor1 = Color.WhiteSmoke
                    Me.btnMotor0Home.ButtonGradientColor2 = Color.LightGray
                End If
            Else
                Me.btnMotor0Home.ButtonGradientColor1 = Color.WhiteSmoke
                Me.btnMotor0Home.ButtonGradientColor2 = Color.LightGray
            End If

            'Motor1
            If blnIsMotorHomed(1) = False Then
                If Me.flashIndex = 0 Then
                    Me.btnMotor1Home.ButtonGradientColor1 = Color.Salmon
                    Me.btnMotor1Home.ButtonGradientColor2 = Color.Salmon
                Else
                    Me.btnMotor1Home.ButtonGradientColor1 = Color.WhiteSmoke
                    Me.btnMotor1Home.ButtonGradientColor2 = Color.LightGray
                End If
            Else
                Me.btnMotor1Home.ButtonGradientColor1 = Color.WhiteSmoke
                Me.btnMotor1Home.ButtonGradientColor2 = Color.LightGray
            End If

        Catch ex As System.Exception
            ' Errors are shown to the operator and the timer stays enabled, so a failure that
            ' persists will appear again on later ticks.
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub tmrPositionEvents_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrPositionEvents.Tick
        Try
            ' Positions are requested only after blnMnCommandCleared becomes True. Until then,
            ' ticks do nothing.
            If blnMnCommandCleared = True Then
                'Request motor positions
                clsC10.GetMotorPosition(0)
                clsC10.GetMotorPosition(1)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Motor 1 has its own handler below, so changes to one are not picked up by the other.
    ''' </summary>
    Private Sub tmrMotor0Homing_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrMotor0Homing.Tick
        Try
            'Motor0
            If blnMotorHomeCommandIssued(0) = True Then
                'Query the homing status
                clsC10.IsMotorHoming(0)
            End If
            ' This is tested on every tick, even when no home command was issued, so a motor
            ' already marked homed stops the timer on its first tick.
            If blnMotorHomed(0) = True Then
                'The motor has become HOMED
                Me.tmrMotor0Homing.Enabled = False
                ' The timer is disabled before HomeMotor runs, so if HomeMotor throws, this
                ' handler still stops repeating and the error box is shown once rather than on
                ' every tick.
                clsC10.HomeMotor(-1)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' This handler mirrors the motor 0 handler but uses index 1 and its own timer. The two are
    ''' kept separate so each motor's polling can stop on its own.
    ''' </summary>
    Private Sub tmrMotor1Homing_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrMotor1Homing.Tick
        Try
            'Motor1
            If blnMotorHomeCommandIssued(1) = True Then
                'Query the homing status
                Me.clsC10.IsMotorHoming(1)
            End If
            ' As with motor 0, the timer is stopped before HomeMotor(-1) is called, so a failure
            ' there is reported only once.
            If blnMotorHomed(1) = True Then
                'The motor has become HOMED
                Me.tmrMotor1Homing.Enabled = False
                Me.clsC10.HomeMotor(-1)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' repeatStart must be set before this timer is enabled. Otherwise it holds DateTime's default
    ''' value and the shown duration is the whole span since year 1. Example: start at 10:00:00.0
    ''' and a tick at 10:00:05.5 shows 5.5.
    ''' </summary>
    Private Sub tmrRepeatInterval_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRepeatInterval.Tick
        Try
            'Send the command
            SendTextBoxCommand()
            'Record the repetition time
            repeatCount = repeatCount + 1
            ' These updates run only after SendTextBoxCommand returns normally. A failed send
            ' leaves the count and times unchanged and is reported instead.
            repeatLast = DateTime.Now
            txtRepeatCount.Text = CStr(repeatCount)
            txtRepeatLast.Text = CStr(repeatLast)
            repeatDuration = repeatLast - repeatStart
            ' TotalSeconds is a Double, so fractions appear, formatted by the current culture like
            ' the time above.
            txtRepeatDuration.Text = CStr(repeatDuration.TotalSeconds)
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

#End Region

#Region "Key Press Events"

    ''' <summary>
    ''' Only the Enter key (character 13) sends the command; all other keys are left to the text
    ''' box.
    ''' </summary>
    Private Sub txtCommand_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCommand.KeyPress
        'Send the commands entered in the command-line textbox (txtCommand) when the carriage return key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                SendTextBoxCommand()
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Each dichroic box passes one flat slot number that runs across all servos. Servo0 and Servo1
    ''' have 4 boxes each (0-3, 4-7). Servo2, Servo3 and Servo4 have 7 each (8-14, 15-21, 22-28).
    ''' For example, Servo3 box 2 is 15 + 2 = 17. Adding a box to one servo shifts every later
    ''' number.
    ''' </summary>
    Private Sub txtServo0Dichroic0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo0Dichroic0.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                ' The cast requires that this handler only ever be attached to a TextBox. The text
                ' is passed as typed, including an empty string.
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(0, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo0Dichroic1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo0Dichroic1.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(1, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo0Dichroic2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo0Dichroic2.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(2, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo0Dichroic3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo0Dichroic3.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(3, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo1Dichroic0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo1Dichroic0.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(4, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo1Dichroic1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo1Dichroic1.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(5, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo1Dichroic2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo1Dichroic2.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(6, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo1Dichroic3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo1Dichroic3.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(7, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo2Dichroic0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo2Dichroic0.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(8, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo2Dichroic1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo2Dichroic1.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(9, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo2Dichroic2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo2Dichroic2.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(10, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo2Dichroic3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo2Dichroic3.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(11, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo2Dichroic4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo2Dichroic4.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(12, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo2Dichroic5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo2Dichroic5.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(13, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo2Dichroic6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo2Dichroic6.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(14, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo3Dichroic0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo3Dichroic0.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(15, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo3Dichroic1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo3Dichroic1.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(16, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo3Dichroic2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo3Dichroic2.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(17, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo3Dichroic3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo3Dichroic3.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(18, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo3Dichroic4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo3Dichroic4.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(19, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo3Dichroic5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo3Dichroic5.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(20, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo3Dichroic6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo3Dichroic6.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(21, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo4Dichroic0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo4Dichroic0.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(22, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo4Dichroic1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo4Dichroic1.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(23, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo4Dichroic2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo4Dichroic2.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(24, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo4Dichroic3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo4Dichroic3.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(25, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo4Dichroic4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo4Dichroic4.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(26, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo4Dichroic5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo4Dichroic5.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(27, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtServo4Dichroic6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServo4Dichroic6.KeyPress
        'Sets the dichroic name in clsC10 after the Enter key is pressed.
        Try
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                Dim txt As TextBox
                txt = CType(sender, TextBox)
                Me.clsC10.SetDichroicName(28, txt.Text)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' lblStatus.Select moves keyboard focus to the status label, so that the last clicked button
    ''' no longer holds it.
    ''' </summary>
    Private Sub AvertControlFocus()
        'This subroutine moves the focus away from the button controls to lblStatus
        Try
            Me.lblStatus.Select()
        Catch ex As System.Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Only the exact strings "ON" and "OFF" change the button. Any other mode leaves it as it is.
    ''' </summary>
    Private Sub ChangeButtonColor(ByVal strMode As String, ByRef btn As dragonGB.dragonGB)
        Try
            'The variables buttonGradientColor1 and buttonGradientColor2 hold the colors
            'that are restored when OFF is sent.
            Select Case strMode
                Case Is = "ON"
                    'For Down-State command
                    btn.ButtonGradientColor1 = System.Drawing.Color.FromArgb(255, 199, 255, 203)
                    btn.ButtonGradientColor2 = System.Drawing.Color.FromArgb(255, 120, 206, 138)
                Case Is = "OFF"
                    'For return from Down-State command
                    btn.ButtonGradientColor1 = buttonGradientColor1
                    btn.ButtonGradientColor2 = buttonGradientColor2
            End Select
        Catch exc As Exception
            ' The mode string is appended so that an error can be tied to the call that caused it.
            MsgBox(exc.Message & vbCrLf & exc.StackTrace & vbCrLf & "Case Is = " & strMode)
        End Try
    End Sub

#End Region

End Class
