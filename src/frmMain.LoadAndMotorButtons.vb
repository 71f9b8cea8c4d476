' Loads a user-chosen settings file into the controller through clsC10, and handles the buttons
' that move, nudge and home two motors. The load walks the INI file in a fixed order: system id,
' six servos' position duty cycles and accelerations, eight objectives with nine locations each,
' two motors' performance values, then 29 dichroic names. Servo, location and motor values are
' read back from the device after they are set. ConfigureUI runs last so the form reflects what
' was loaded. Each handler wraps its work in Try/Catch, shows failures in a message box, and calls
' AvertControlFocus only when its calls succeed.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is sent to the controller unless the dialog returns OK; cancelling goes straight to
    ''' AvertControlFocus. An exception part way through stops the load. Settings already written
    ''' stay on the device, later sections are not sent, and ConfigureUI does not run.
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        Try
            Dim fd As OpenFileDialog = New OpenFileDialog()
            ' The filter limits the dialog's list to .ini files; the text before the bar is the
            ' label shown in the file-type box.
            fd.Filter = "Settings File|*.ini"
            fd.Title = "Select a Confocal settings file"

            If fd.ShowDialog() = DialogResult.OK Then
                ' Repaints the form right after the dialog closes. The rest of this handler runs
                ' on the UI thread, so normal paint messages would not be processed until the
                ' whole load finishes.
                Me.Refresh()
                Dim strINIFile As String = fd.FileName
                ' The system id is shown exactly as read, with no check. Every INIRead call in
                ' this handler passes "-1" as its last argument.
                Dim strSysID As String = INIAccess.INIRead(strINIFile, "config", "sysid", "-1")
                txtSystemID.Text = strSysID

                Dim acceleration As String = String.Empty
                Dim dutyCycle As String = String.Empty
                ' Servos 0 to 5, with positions 0 to 9 each, make 60 duty-cycle reads. For
                ' example, servo 3 position 7 uses key "servo3_pos7" in section "servo".
                For servoCount As Integer = 0 To 5
                    'Set positions
                    For positionCount As Integer = 0 To 9
                        ' The marker holds the current servo index while that servo's positions
                        ' are sent, and is left at 5 when the loop ends.
                        activeServoMarker = servoCount
                        dutyCycle = INIAccess.INIRead(strINIFile, "servo", "servo" & servoCount & "_pos" & positionCount, "-1")
                        ' The duty cycle is passed on as the text read from the file, with no
                        ' conversion here.
                        clsC10.SetServoPositionDutyCycle(servoCount, positionCount, dutyCycle)
                    Next
                    'set acceleration
                    acceleration = INIAccess.INIRead(strINIFile, "servo", "servo" & servoCount & "_acc", "-1")
                    ' Acceleration is sent once per servo, after all ten positions, from a key
                    ' such as "servo0_acc".
                    clsC10.SetServoAcceleration(servoCount, acceleration)
                    'Read out last set point as feedback for INI file
                    clsC10.GetServoPositionDutyCycle(servoCount)
                    'read back dter from device
                    clsC10.GetServoDutyChangeRate(servoCount)

                Next

                ' xCoord and yCoord are shared by all 72 iterations, but each is assigned before
                ' use in every iteration.
                Dim locationName As String = String.Empty
                Dim xCoord As Integer = 0
                Dim yCoord As Integer = 0
                ' Eight objectives with nine locations each make 72 location writes. Each
                ' objective's index is set on the controller before any of its locations are
                ' programmed, and that order holds for every objective.
                For objectiveCount As Integer = 0 To 7
                    ' activeObjectiveMarker and activeLocationMarker track the current indices and
                    ' are left at 7 and 8 after both loops finish.
                    activeObjectiveMarker = objectiveCount
                    clsC10.SetObjectiveLensIndex(objectiveCount)
                    For locationCount As Integer = 0 To 8
                        ' The location name comes from the shared "aperture" section, keyed only
                        ' by location, so location 3 gets the same "name3" under every objective.
                        ' Its coordinates come from that objective's own section, for example
                        ' section "objective2", key "coord3_x".
                        activeLocationMarker = locationCount
                        'read form initfile.
                        locationName = INIAccess.INIRead(strINIFile, "aperture", "name" & locationCount, "-1")
                        ' xCoord and yCoord are Integer, so the read result is converted on assignment.
                        ' Text that cannot be converted throws and stops the load at this point.
                        xCoord = INIAccess.INIRead(strINIFile, "objective" & objectiveCount, "coord" & locationCount & "_x", "-1")
                        yCoord = INIAccess.INIRead(strINIFile, "objective" & objectiveCount, "coord" & locationCount & "_y", "-1")
                        clsC10.ProgramMotorLocationAlt(locationCount, xCoord, yCoord, locationName)
                        'reading back value from device
                        clsC10.GetProgrammedMotorLocation(locationCount)
                    Next
                Next
                ' ConfigureUI shows objective 0 again, so the controller selects it too.
                clsC10.SetObjectiveLensIndex(0)
                'Read in motor performance from INI file
                Dim arrValues() As String = {String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty}
                ' The six motor values are read in a fixed order: ac, sl, ss, pt, dt, fd.
                ' SetMotorPerformance receives them as positional arguments in that order, so each
                ' array index must stay matched to its key suffix.
                arrValues(0) = INIAccess.INIRead(strINIFile, "motor", "motor0_ac", "-1")
                arrValues(1) = INIAccess.INIRead(strINIFile, "motor", "motor0_sl", "-1")
                arrValues(2) = INIAccess.INIRead(strINIFile, "motor", "motor0_ss", "-1")
                arrValues(3) = INIAccess.INIRead(strINIFile, "motor", "motor0_pt", "-1")
                arrValues(4) = INIAccess.INIRead(strINIFile, "motor", "motor0_dt", "-1")
                arrValues(5) = INIAccess.INIRead(strINIFile, "motor", "motor0_fd", "-1")
                'set motor performance
                blnMnCommandCleared = False
                ' blnMnCommandCleared is reset to False just before this send. The same reset
                ' happens again before motor 1, rather than once for both motors.
                clsC10.SetMotorPerformance(0, arrValues(0), arrValues(1), arrValues(2), arrValues(3), arrValues(4), arrValues(5))
                ' Blocks the UI thread for 2500 ms before the read-back. With two motors the load
                ' waits at least 5 seconds here, and the form does not respond meanwhile.
                System.Threading.Thread.Sleep(2500)
                'Read back the motor performance from the device
                clsC10.ReadC10("NULL", "NULL")
                ' For each motor, ReadC10("NULL", "NULL") is called first and GetMotorPerformance
                ' second.
                clsC10.GetMotorPerformance(0)

                'Read in motor performance from INI file
                arrValues(0) = INIAccess.INIRead(strINIFile, "motor", "motor1_ac", "-1")
                arrValues(1) = INIAccess.INIRead(strINIFile, "motor", "motor1_sl", "-1")
                arrValues(2) = INIAccess.INIRead(strINIFile, "motor", "motor1_ss", "-1")
                arrValues(3) = INIAccess.INIRead(strINIFile, "motor", "motor1_pt", "-1")
                arrValues(4) = INIAccess.INIRead(strINIFile, "motor", "motor1_dt", "-1")
                arrValues(5) = INIAccess.INIRead(strINIFile, "motor", "motor1_fd", "-1")
                ' Motor 1 follows the same sequence: reset the flag, send, wait 2500 ms, read
                ' back. arrValues now holds motor 1's values, since all six slots were overwritten
                ' above.
                blnMnCommandCleared = False
                clsC10.SetMotorPerformance(1, arrValues(0), arrValues(1), arrValues(2), arrValues(3), arrValues(4), arrValues(5))
                System.Threading.Thread.Sleep(2500)
                'Read back the motor performance from the device
                clsC10.ReadC10("NULL", "NULL")
                ' This read-back ends the motor section. Dichroic names below are sent without any
                ' read-back.
                clsC10.GetMotorPerformance(1)


                ' Dichroic names use one flat index across servos. Servos 0 and 1 have positions 0
                ' to 3; servos 2 to 4 have positions 0 to 6, giving indices 0 to 28. For example,
                ' servo2_0 maps to 8 because 4 + 4 slots come before it, and servo4_6 maps to 22 +
                ' 6 = 28.
                Dim dichroicName As String = String.Empty

                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo0_0", "-1")
                clsC10.SetDichroicName(0, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo0_1", "-1")
                clsC10.SetDichroicName(1, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo0_2", "-1")
                clsC10.SetDichroicName(2, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo0_3", "-1")
                clsC10.SetDichroicName(3, dichroicName)

                ' Servo 1's first slot is index 4, right after servo 0's four entries.
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo1_0", "-1")
                clsC10.SetDichroicName(4, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo1_1", "-1")
                clsC10.SetDichroicName(5, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo1_2", "-1")
                clsC10.SetDichroicName(6, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo1_3", "-1")
                clsC10.SetDichroicName(7, dichroicName)

                ' Servo 2 starts at 8 and, unlike servos 0 and 1, has seven entries, ending at 14.
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo2_0", "-1")
                clsC10.SetDichroicName(8, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo2_1", "-1")
                clsC10.SetDichroicName(9, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo2_2", "-1")
                clsC10.SetDichroicName(10, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo2_3", "-1")
                clsC10.SetDichroicName(11, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo2_4", "-1")
                clsC10.SetDichroicName(12, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo2_5", "-1")
                clsC10.SetDichroicName(13, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo2_6", "-1")
                clsC10.SetDichroicName(14, dichroicName)

                ' Servo 3 starts at 15, which is 8 + 7.
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo3_0", "-1")
                clsC10.SetDichroicName(15, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo3_1", "-1")
                clsC10.SetDichroicName(16, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo3_2", "-1")
                clsC10.SetDichroicName(17, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo3_3", "-1")
                clsC10.SetDichroicName(18, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo3_4", "-1")
                clsC10.SetDichroicName(19, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo3_5", "-1")
                clsC10.SetDichroicName(20, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo3_6", "-1")
                clsC10.SetDichroicName(21, dichroicName)

                ' Servo 4 starts at 22, which is 15 + 7, and ends at 28, the last dichroic index.
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo4_0", "-1")
                clsC10.SetDichroicName(22, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo4_1", "-1")
                clsC10.SetDichroicName(23, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo4_2", "-1")
                clsC10.SetDichroicName(24, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo4_3", "-1")
                clsC10.SetDichroicName(25, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo4_4", "-1")
                clsC10.SetDichroicName(26, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo4_5", "-1")
                clsC10.SetDichroicName(27, dichroicName)
                dichroicName = INIAccess.INIRead(strINIFile, "dichroic", "servo4_6", "-1")
                clsC10.SetDichroicName(28, dichroicName)

                'Reload the UI to reflect INI file values
                ConfigureUI()
            End If
            ' Runs after a completed load and after a cancelled dialog, but not when an exception
            ' is caught.
            AvertControlFocus()
        Catch ex As Exception
            ' Shows the exception text and stack trace, then returns without rethrowing, so the
            ' form keeps running.
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Both targets are converted with CInt before each move, and text that is not numeric throws.
    ''' If only motor 1's box is bad, motor 0 has already been sent its move. CInt rounds a .5
    ''' fraction to the nearest even integer, so "2.5" becomes 2 and "3.5" becomes 4.
    ''' </summary>
    Private Sub btnMoveAbsolute_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMoveAbsolute.Click
        Try
            clsC10.MoveMotorAbsolute(0, CInt(txtAbsoluteStepperMotor0Position.Text))
            clsC10.MoveMotorAbsolute(1, CInt(txtAbsoluteStepperMotor1Position.Text))
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The relative buttons differ only in motor index and signed offset; each motor has offsets of
    ''' ±1, ±5, ±10, ±50, ±100, ±500 and ±1000. The offset is a fixed constant, so no text box is
    ''' read.
    ''' </summary>
    Private Sub btnMotor0RelativeN1000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeN1000.Click
        Try
            clsC10.MoveMotorRelative(0, -1000)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor0RelativeN100_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeN100.Click
        Try
            clsC10.MoveMotorRelative(0, -100)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor0RelativeN10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeN10.Click
        Try
            clsC10.MoveMotorRelative(0, -10)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor0RelativeN1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeN1.Click
        Try
            clsC10.MoveMotorRelative(0, -1)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The flags change only after HomeMotor returns: blnMotorHomeCommandIssued(0) becomes True,
    ''' blnMotorHomed(0) becomes False, then tmrMotor0Homing is enabled. If HomeMotor throws, none
    ''' of these change and the timer stays off.
    ''' </summary>
    Private Sub btnMotor0Home_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0Home.Click
        Try
            clsC10.HomeMotor(0)
            blnMotorHomeCommandIssued(0) = True
            blnMotorHomed(0) = False
            tmrMotor0Homing.Enabled = True
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor0RelativeP1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeP1.Click
        Try
            clsC10.MoveMotorRelative(0, 1)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor0RelativeP10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeP10.Click
        Try
            clsC10.MoveMotorRelative(0, 10)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor0RelativeP100_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeP100.Click
        Try
            clsC10.MoveMotorRelative(0, 100)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor0RelativeP1000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeP1000.Click
        Try
            clsC10.MoveMotorRelative(0, 1000)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Motor 1's relative buttons mirror motor 0's, with index 1 as the first argument.
    ''' </summary>
    Private Sub btnMotor1RelativeN1000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeN1000.Click
        Try
            clsC10.MoveMotorRelative(1, -1000)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor1RelativeN100_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeN100.Click
        Try
            clsC10.MoveMotorRelative(1, -100)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor1RelativeN10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeN10.Click
        Try
            clsC10.MoveMotorRelative(1, -10)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor1RelativeN1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeN1.Click
        Try
            clsC10.MoveMotorRelative(1, -1)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as motor 0's home handler, using index 1 and tmrMotor1Homing. The two motors keep
    ''' separate slots in both flag arrays.
    ''' </summary>
    Private Sub btnMotor1Home_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1Home.Click
        Try
            clsC10.HomeMotor(1)
            blnMotorHomeCommandIssued(1) = True
            blnMotorHomed(1) = False
            tmrMotor1Homing.Enabled = True
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor1RelativeP1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeP1.Click
        Try
            clsC10.MoveMotorRelative(1, 1)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor1RelativeP10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeP10.Click
        Try
            clsC10.MoveMotorRelative(1, 10)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor1RelativeP100_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeP100.Click
        Try
            clsC10.MoveMotorRelative(1, 100)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor1RelativeP1000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeP1000.Click
        Try
            clsC10.MoveMotorRelative(1, 1000)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The ±5, ±50 and ±500 handlers below are grouped apart from the other offsets but make the
    ''' same MoveMotorRelative call.
    ''' </summary>
    Private Sub btnMotor0RelativeN500_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeN500.Click
        Try
            clsC10.MoveMotorRelative(0, -500)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor0RelativeN50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeN50.Click
        Try
            clsC10.MoveMotorRelative(0, -50)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor0RelativeN5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeN5.Click
        Try
            clsC10.MoveMotorRelative(0, -5)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor1RelativeN500_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeN500.Click
        Try
            clsC10.MoveMotorRelative(1, -500)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor1RelativeN50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeN50.Click
        Try
            clsC10.MoveMotorRelative(1, -50)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor1RelativeN5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeN5.Click
        Try
            clsC10.MoveMotorRelative(1, -5)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor0RelativeP5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeP5.Click
        Try
            clsC10.MoveMotorRelative(0, 5)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor0RelativeP50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeP50.Click
        Try
            clsC10.MoveMotorRelative(0, 50)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor0RelativeP500_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor0RelativeP500.Click
        Try
            clsC10.MoveMotorRelative(0, 500)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor1RelativeP5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeP5.Click
        Try
            clsC10.MoveMotorRelative(1, 5)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnMotor1RelativeP50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeP50.Click
        Try
            clsC10.MoveMotorRelative(1, 50)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' As in every handler here, AvertControlFocus runs only when the move call returns without an
    ''' exception; otherwise the message box is shown instead.
    ''' </summary>
    Private Sub btnMotor1RelativeP500_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotor1RelativeP500.Click
        Try
            clsC10.MoveMotorRelative(1, 500)
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub
End Class
