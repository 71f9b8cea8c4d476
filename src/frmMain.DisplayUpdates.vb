' Pushes values into this form's list boxes, text boxes and acceleration scroll bar, and forces
' each changed control to repaint at once with Refresh. Some routines first store their input in
' the form-level arrays motorPerformance and dichroicNames, so an array can change even when the
' display update after it fails. The three mode-based list-box routines share one protocol: mode 0
' appends a line and selects it, and mode 1 rewrites the last line as the selected text padded
' with dots plus a result, so a mode 1 call expects a mode 0 call before it. The motor, dichroic
' and servo routines pick their controls through Select Case on an index, and an index with no
' matching case changes no per-item control. Every routine catches any exception, shows its
' message and stack trace in a message box and returns normally, so callers are never told that an
' update failed.
Option Strict On
Imports dragonGL
Imports dragonGB
Imports dragonHSB

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mode 0 appends strText as a new last line and selects it, which also scrolls the list to
    ''' show it. Mode 1 completes a line: it takes the selected item's text, pads it on the right
    ''' with dots to 50 characters, appends strText and writes the result into the last item, not
    ''' the selected one. The two are the same only while the last line is still selected. Any other
    ''' mode only refreshes the list.
    ''' </summary>
    Public Sub UpdateApertureCoordinateCalculatorListBox(ByVal mode As Integer, ByVal strText As String) 'mode: 0 = New; 1 = Update

        Try
            Select Case mode
                Case 0
                    lstApertureCoordinateCalculator.Items.Add(strText)
                    lstApertureCoordinateCalculator.SelectedIndex = lstApertureCoordinateCalculator.Items.Count - 1
                Case 1
                    ' If no item is selected, SelectedItem is Nothing and ToString throws a
                    ' NullReferenceException, which the catch below reports; the last line then
                    ' stays as it was.
                    coordinateCalculatorSelectedItem = lstApertureCoordinateCalculator.SelectedItem.ToString
                    coordinateCalculatorPadLength = 50
                    ' Worked example: a selected line "Move to aperture 2" has 18 characters, so
                    ' PadRight adds 32 dots to reach 50, and strText "OK" follows, giving 52
                    ' characters. A line that is already 50 or more characters long gets no dots,
                    ' so a second mode 1 call on a still-selected rewritten line appends its text
                    ' directly after the first result.
                    lstApertureCoordinateCalculator.Items(lstApertureCoordinateCalculator.Items.Count - 1) = coordinateCalculatorSelectedItem.PadRight(coordinateCalculatorPadLength, "."c) & strText
            End Select
            ' Refresh repaints the list immediately instead of waiting for the message loop, so
            ' the new line shows even while the calling code keeps the UI thread busy.
            lstApertureCoordinateCalculator.Refresh()
        Catch ex As Exception
            ' Every exception ends here: its message and stack trace go to a modal message box and
            ' the method returns normally, so the caller carries on as if the update had
            ' succeeded.
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try

    End Sub
    ''' <summary>
    ''' Same append-and-complete protocol as the aperture list, on lstServoPositionCalculator, with
    ''' its own fields servoPositionSelectedItem and servoPositionPadLength and the same width of 50
    ''' set on every mode 1 call.
    ''' </summary>
    Public Sub UpdateServoPositionCalculatorListBox(ByVal mode As Integer, ByVal strText As String) 'mode: 0 = New; 1 = Update

        Try

            Select Case mode
                Case 0
                    lstServoPositionCalculator.Items.Add(strText)
                    lstServoPositionCalculator.SelectedIndex = lstServoPositionCalculator.Items.Count - 1
                Case 1
                    ' Throws when no line is selected; the catch then leaves the last line
                    ' unchanged.
                    servoPositionSelectedItem = lstServoPositionCalculator.SelectedItem.ToString
                    servoPositionPadLength = 50
                    ' The padded text replaces the last item, which equals the selected one only
                    ' while the last line is selected; a 45-character line, for example, gets 5
                    ' dots before strText.
                    lstServoPositionCalculator.Items(lstServoPositionCalculator.Items.Count - 1) = servoPositionSelectedItem.PadRight(servoPositionPadLength, "."c) & strText
            End Select
            lstServoPositionCalculator.Refresh()

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try

    End Sub
    ''' <summary>
    ''' Shows the stored maximum and minimum positions of one stepper motor. motorLimits is a flat
    ''' array for both motors: entries 0 and 1 are motor 0's maximum and minimum, and entries 2 and
    ''' 3 are motor 1's. A call for motor 1 therefore needs at least four entries even though it
    ''' ignores the first two. The strings go into the text boxes unchanged, and any other
    ''' motorSelect changes nothing.
    ''' </summary>
    Public Sub UpdateMotorLimitFields(ByVal motorSelect As Integer, ByVal motorLimits As String())
        Try
            Select Case motorSelect
                Case 0
                    ' An array that is too short throws IndexOutOfRangeException; for motor 0, a
                    ' one-entry array sets the maximum box and then fails before the minimum box
                    ' changes.
                    txtStepperMotor0MaximumPosition.Text = motorLimits(0)
                    txtStepperMotor0MinimumPosition.Text = motorLimits(1)
                    txtStepperMotor0MaximumPosition.Refresh()
                    txtStepperMotor0MinimumPosition.Refresh()
                Case 1
                    txtStepperMotor1MaximumPosition.Text = motorLimits(2)
                    txtStepperMotor1MinimumPosition.Text = motorLimits(3)
                    txtStepperMotor1MaximumPosition.Refresh()
                    txtStepperMotor1MinimumPosition.Refresh()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' Parses six performance values of one motor into row motorSelect of motorPerformance, then
    ''' shows the same six strings in that motor's boxes. The entries are fixed in this order:
    ''' acceleration, speed limit, step size, position tolerance, disable time and failure distance.
    ''' </summary>
    Public Sub UpdateMotorPerformanceFields(ByVal motorSelect As Integer, ByVal performance As String())
        Try
            For i As Integer = 0 To 5
                ' All six numbers are stored before any text box changes. If CDbl fails on entry
                ' 3, entries 0 to 2 are already stored for this motor while its text boxes still
                ' show the old values. performance needs at least six entries. CDbl reads the
                ' text with the current culture's decimal separator.
                motorPerformance(motorSelect, i) = CDbl(performance(i))
            Next
            ' The text boxes receive the caller's strings, not the parsed doubles, so "1.50" shows
            ' as "1.50" rather than "1.5". A motorSelect other than 0 or 1 matches no case, so
            ' only the array writes above take effect, provided motorPerformance has such a row.
            Select Case motorSelect
                Case 0
                    txtMotor0Acceleration.Text = performance(0)
                    txtMotor0SpeedLimit.Text = performance(1)
                    txtMotor0StepSize.Text = performance(2)
                    txtMotor0PositionTolerance.Text = performance(3)
                    txtMotor0DisableTime.Text = performance(4)
                    txtMotor0FailureDistance.Text = performance(5)
                    txtMotor0Acceleration.Refresh()
                    txtMotor0SpeedLimit.Refresh()
                    txtMotor0StepSize.Refresh()
                    txtMotor0PositionTolerance.Refresh()
                    txtMotor0DisableTime.Refresh()
                    txtMotor0FailureDistance.Refresh()
                Case 1
                    txtMotor1Acceleration.Text = performance(0)
                    txtMotor1SpeedLimit.Text = performance(1)
                    txtMotor1StepSize.Text = performance(2)
                    txtMotor1PositionTolerance.Text = performance(3)
                    txtMotor1DisableTime.Text = performance(4)
                    txtMotor1FailureDistance.Text = performance(5)
                    txtMotor1Acceleration.Refresh()
                    txtMotor1SpeedLimit.Refresh()
                    txtMotor1StepSize.Refresh()
                    txtMotor1PositionTolerance.Refresh()
                    txtMotor1DisableTime.Refresh()
                    txtMotor1FailureDistance.Refresh()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' Same protocol as the calculator lists with one difference: the pad width comes from the
    ''' field statusPadLength instead of being set to 50 on each call. With a width of 40, for
    ''' example, a 30-character line gets 10 dots and strText begins at character 41. A negative
    ''' width makes PadRight throw, which the catch reports.
    ''' </summary>
    Public Sub UpdateStatusListBox(ByVal mode As Integer, ByVal strText As String) 'Mode: 0 = New; 1 = Update
        Try
            Select Case mode
                Case 0
                    lstStatus.Items.Add(strText)
                    lstStatus.SelectedIndex = lstStatus.Items.Count - 1
                Case 1
                    ' Nothing selected makes this throw, so a mode 1 call on an empty or
                    ' unselected list only shows the error box.
                    statusSelectedItem = lstStatus.SelectedItem.ToString
                    lstStatus.Items(lstStatus.Items.Count - 1) = statusSelectedItem.PadRight(statusPadLength, "."c) & strText
            End Select

            lstStatus.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub
    Public Sub UpdateHomingTimerEventsListBox(ByVal strText As String)
        Try
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' Each call appends one line and selects it, which scrolls the list to the newest entry. Lines
    ''' are never removed or rewritten here, so the list grows by one item per call.
    ''' </summary>
    Public Sub UpdatePositionTimerEventsListBox(ByVal strText As String)
        Try
            lstPositionTimerEvents.Items.Add(strText)
            lstPositionTimerEvents.SelectedIndex = lstPositionTimerEvents.Items.Count - 1
            lstPositionTimerEvents.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' Stores a dichroic name at a flat index and shows it in the matching text box. The index runs
    ''' servo by servo: 0 to 3 are servo 0's slots 0 to 3, 4 to 7 are servo 1's slots 0 to 3, 8 to
    ''' 14 are servo 2's slots 0 to 6, 15 to 21 are servo 3's, and 22 to 28 are servo 4's. For
    ''' example, index 17 lies in 15 to 21, so it belongs to servo 3 at slot 17 − 15 = 2, and
    ''' txtServo3Dichroic2 shows the name.
    ''' </summary>
    Public Sub UpdateStoredDichroicNames(ByVal dichroic As Integer, ByVal name As String)
        Try
            ' The name is stored before any box changes; an index outside the bounds of
            ' dichroicNames throws here, leaving both the array and every box unchanged.
            dichroicNames(dichroic) = name
            Select Case dichroic
                Case 0
                    txtServo0Dichroic0.Text = name
                    txtServo0Dichroic0.Refresh()
                Case 1
                    txtServo0Dichroic1.Text = name
                    txtServo0Dichroic1.Refresh()
                Case 2
                    txtServo0Dichroic2.Text = name
                    txtServo0Dichroic2.Refresh()
                Case 3
                    txtServo0Dichroic3.Text = name
                    txtServo0Dichroic3.Refresh()
                Case 4
                    txtServo1Dichroic0.Text = name
                    txtServo1Dichroic0.Refresh()
                Case 5
                    txtServo1Dichroic1.Text = name
                    txtServo1Dichroic1.Refresh()
                Case 6
                    txtServo1Dichroic2.Text = name
                    txtServo1Dichroic2.Refresh()
                Case 7
                    txtServo1Dichroic3.Text = name
                    txtServo1Dichroic3.Refresh()
                Case 8
                    txtServo2Dichroic0.Text = name
                    txtServo2Dichroic0.Refresh()
                Case 9
                    txtServo2Dichroic1.Text = name
                    txtServo2Dichroic1.Refresh()
                Case 10
                    txtServo2Dichroic2.Text = name
                    txtServo2Dichroic2.Refresh()
                Case 11
                    txtServo2Dichroic3.Text = name
                    txtServo2Dichroic3.Refresh()
                Case 12
                    txtServo2Dichroic4.Text = name
                    txtServo2Dichroic4.Refresh()
                Case 13
                    txtServo2Dichroic5.Text = name
                    txtServo2Dichroic5.Refresh()
                Case 14
                    txtServo2Dichroic6.Text = name
                    txtServo2Dichroic6.Refresh()
                Case 15
                    txtServo3Dichroic0.Text = name
                    txtServo3Dichroic0.Refresh()
                Case 16
                    txtServo3Dichroic1.Text = name
                    txtServo3Dichroic1.Refresh()
                Case 17
                    txtServo3Dichroic2.Text = name
                    txtServo3Dichroic2.Refresh()
                Case 18
                    txtServo3Dichroic3.Text = name
                    txtServo3Dichroic3.Refresh()
                Case 19
                    txtServo3Dichroic4.Text = name
                    txtServo3Dichroic4.Refresh()
                Case 20
                    txtServo3Dichroic5.Text = name
                    txtServo3Dichroic5.Refresh()
                Case 21
                    txtServo3Dichroic6.Text = name
                    txtServo3Dichroic6.Refresh()
                Case 22
                    txtServo4Dichroic0.Text = name
                    txtServo4Dichroic0.Refresh()
                Case 23
                    txtServo4Dichroic1.Text = name
                    txtServo4Dichroic1.Refresh()
                Case 24
                    txtServo4Dichroic2.Text = name
                    txtServo4Dichroic2.Refresh()
                Case 25
                    txtServo4Dichroic3.Text = name
                    txtServo4Dichroic3.Refresh()
                Case 26
                    txtServo4Dichroic4.Text = name
                    txtServo4Dichroic4.Refresh()
                Case 27
                    txtServo4Dichroic5.Text = name
                    txtServo4Dichroic5.Refresh()
                Case 28
                    txtServo4Dichroic6.Text = name
                    txtServo4Dichroic6.Refresh()
                Case 29
                Case 30
                Case 31
            End Select
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' Shows one servo's stored acceleration in the shared scroll bar hsbServoAcceleration, the
    ''' shared box txtServoAcceleration and, for servos 0 to 5, that servo's own box. The shared
    ''' pair is set before the Select, so for a servo outside 0 to 5 only the shared pair changes.
    ''' </summary>
    Public Sub UpdateStoredServoAccelerations(ByVal servo As Integer)
        Try
            ' If this assignment throws, for example because servo is outside
            ' servoStoredAccelerations, neither text box changes.
            hsbServoAcceleration.Value = servoStoredAccelerations(servo)
            ' FormatLength(3, ...) is called with the same arguments for the shared box and the
            ' per-servo box below, so both show the same text.
            txtServoAcceleration.Text = CStr(FormatLength(3, servoStoredAccelerations(servo)))
            Select Case servo
                Case 0
                    txtServo0Acceleration.Text = CStr(FormatLength(3, servoStoredAccelerations(servo)))
                    txtServo0Acceleration.Refresh()
                Case 1
                    txtServo1Acceleration.Text = CStr(FormatLength(3, servoStoredAccelerations(servo)))
                    txtServo1Acceleration.Refresh()
                Case 2
                    txtServo2Acceleration.Text = CStr(FormatLength(3, servoStoredAccelerations(servo)))
                    txtServo2Acceleration.Refresh()
                Case 3
                    txtServo3Acceleration.Text = CStr(FormatLength(3, servoStoredAccelerations(servo)))
                    txtServo3Acceleration.Refresh()
                Case 4
                    txtServo4Acceleration.Text = CStr(FormatLength(3, servoStoredAccelerations(servo)))
                    txtServo4Acceleration.Refresh()
                Case 5
                    txtServo5Acceleration.Text = CStr(FormatLength(3, servoStoredAccelerations(servo)))
                    txtServo5Acceleration.Refresh()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' Shows one servo's ten stored duty cycles, columns 0 to 9 of row servo in
    ''' servoStoredDutyCycles, together with its stored acceleration in that servo's boxes, each
    ''' formatted by FormatLength(3, ...). Unlike UpdateStoredServoAccelerations, it leaves the
    ''' shared scroll bar and txtServoAcceleration untouched. Servos 0 to 5 are handled; any other
    ''' index changes nothing and raises no error.
    ''' </summary>
    Public Sub UpdateStoredServoPositions(ByVal servo As Integer)
        Try
            Select Case servo
                Case 0

                    ' All eleven texts are assigned before the run of Refresh calls. If a
                    ' formatting call throws partway through, the boxes already assigned keep
                    ' their new text and the remaining boxes keep their old text.
                    txtServo0DutyCycle0.Text = CStr(FormatLength(3, servoStoredDutyCycles(0, 0)))
                    txtServo0DutyCycle1.Text = CStr(FormatLength(3, servoStoredDutyCycles(0, 1)))
                    txtServo0DutyCycle2.Text = CStr(FormatLength(3, servoStoredDutyCycles(0, 2)))
                    txtServo0DutyCycle3.Text = CStr(FormatLength(3, servoStoredDutyCycles(0, 3)))
                    txtServo0DutyCycle4.Text = CStr(FormatLength(3, servoStoredDutyCycles(0, 4)))
                    txtServo0DutyCycle5.Text = CStr(FormatLength(3, servoStoredDutyCycles(0, 5)))
                    txtServo0DutyCycle6.Text = CStr(FormatLength(3, servoStoredDutyCycles(0, 6)))
                    txtServo0DutyCycle7.Text = CStr(FormatLength(3, servoStoredDutyCycles(0, 7)))
                    txtServo0DutyCycle8.Text = CStr(FormatLength(3, servoStoredDutyCycles(0, 8)))
                    txtServo0DutyCycle9.Text = CStr(FormatLength(3, servoStoredDutyCycles(0, 9)))
                    txtServo0Acceleration.Text = CStr(FormatLength(3, servoStoredAccelerations(0)))
                    txtServo0DutyCycle0.Refresh()
                    txtServo0DutyCycle1.Refresh()
                    txtServo0DutyCycle2.Refresh()
                    txtServo0DutyCycle3.Refresh()
                    txtServo0DutyCycle4.Refresh()
                    txtServo0DutyCycle5.Refresh()
                    txtServo0DutyCycle6.Refresh()
                    txtServo0DutyCycle7.Refresh()
                    txtServo0DutyCycle8.Refresh()
                    txtServo0DutyCycle9.Refresh()
                    txtServo0Acceleration.Refresh()

                Case 1

                    txtServo1DutyCycle0.Text = CStr(FormatLength(3, servoStoredDutyCycles(1, 0)))
                    txtServo1DutyCycle1.Text = CStr(FormatLength(3, servoStoredDutyCycles(1, 1)))
                    txtServo1DutyCycle2.Text = CStr(FormatLength(3, servoStoredDutyCycles(1, 2)))
                    txtServo1DutyCycle3.Text = CStr(FormatLength(3, servoStoredDutyCycles(1, 3)))
                    txtServo1DutyCycle4.Text = CStr(FormatLength(3, servoStoredDutyCycles(1, 4)))
                    txtServo1DutyCycle5.Text = CStr(FormatLength(3, servoStoredDutyCycles(1, 5)))
                    txtServo1DutyCycle6.Text = CStr(FormatLength(3, servoStoredDutyCycles(1, 6)))
                    txtServo1DutyCycle7.Text = CStr(FormatLength(3, servoStoredDutyCycles(1, 7)))
                    txtServo1DutyCycle8.Text = CStr(FormatLength(3, servoStoredDutyCycles(1, 8)))
                    txtServo1DutyCycle9.Text = CStr(FormatLength(3, servoStoredDutyCycles(1, 9)))
                    txtServo1Acceleration.Text = CStr(FormatLength(3, servoStoredAccelerations(1)))
                    txtServo1DutyCycle0.Refresh()
                    txtServo1DutyCycle1.Refresh()
                    txtServo1DutyCycle2.Refresh()
                    txtServo1DutyCycle3.Refresh()
                    txtServo1DutyCycle4.Refresh()
                    txtServo1DutyCycle5.Refresh()
                    txtServo1DutyCycle6.Refresh()
                    txtServo1DutyCycle7.Refresh()
                    txtServo1DutyCycle8.Refresh()
                    txtServo1DutyCycle9.Refresh()
                    txtServo1Acceleration.Refresh()

                Case 2

                    txtServo2DutyCycle0.Text = CStr(FormatLength(3, servoStoredDutyCycles(2, 0)))
                    txtServo2DutyCycle1.Text = CStr(FormatLength(3, servoStoredDutyCycles(2, 1)))
                    txtServo2DutyCycle2.Text = CStr(FormatLength(3, servoStoredDutyCycles(2, 2)))
                    txtServo2DutyCycle3.Text = CStr(FormatLength(3, servoStoredDutyCycles(2, 3)))
                    txtServo2DutyCycle4.Text = CStr(FormatLength(3, servoStoredDutyCycles(2, 4)))
                    txtServo2DutyCycle5.Text = CStr(FormatLength(3, servoStoredDutyCycles(2, 5)))
                    txtServo2DutyCycle6.Text = CStr(FormatLength(3, servoStoredDutyCycles(2, 6)))
                    txtServo2DutyCycle7.Text = CStr(FormatLength(3, servoStoredDutyCycles(2, 7)))
                    txtServo2DutyCycle8.Text = CStr(FormatLength(3, servoStoredDutyCycles(2, 8)))
                    txtServo2DutyCycle9.Text = CStr(FormatLength(3, servoStoredDutyCycles(2, 9)))
                    txtServo2Acceleration.Text = CStr(FormatLength(3, servoStoredAccelerations(2)))
                    txtServo2DutyCycle0.Refresh()
                    txtServo2DutyCycle1.Refresh()
                    txtServo2DutyCycle2.Refresh()
                    txtServo2DutyCycle3.Refresh()
                    txtServo2DutyCycle4.Refresh()
                    txtServo2DutyCycle5.Refresh()
                    txtServo2DutyCycle6.Refresh()
                    txtServo2DutyCycle7.Refresh()
                    txtServo2DutyCycle8.Refresh()
                    txtServo2DutyCycle9.Refresh()
                    txtServo2Acceleration.Refresh()

                Case 3

                    txtServo3DutyCycle0.Text = CStr(FormatLength(3, servoStoredDutyCycles(3, 0)))
                    txtServo3DutyCycle1.Text = CStr(FormatLength(3, servoStoredDutyCycles(3, 1)))
                    txtServo3DutyCycle2.Text = CStr(FormatLength(3, servoStoredDutyCycles(3, 2)))
                    txtServo3DutyCycle3.Text = CStr(FormatLength(3, servoStoredDutyCycles(3, 3)))
                    txtServo3DutyCycle4.Text = CStr(FormatLength(3, servoStoredDutyCycles(3, 4)))
                    txtServo3DutyCycle5.Text = CStr(FormatLength(3, servoStoredDutyCycles(3, 5)))
                    txtServo3DutyCycle6.Text = CStr(FormatLength(3, servoStoredDutyCycles(3, 6)))
                    txtServo3DutyCycle7.Text = CStr(FormatLength(3, servoStoredDutyCycles(3, 7)))
                    txtServo3DutyCycle8.Text = CStr(FormatLength(3, servoStoredDutyCycles(3, 8)))
                    txtServo3DutyCycle9.Text = CStr(FormatLength(3, servoStoredDutyCycles(3, 9)))
                    txtServo3Acceleration.Text = CStr(FormatLength(3, servoStoredAccelerations(3)))
                    txtServo3DutyCycle0.Refresh()
                    txtServo3DutyCycle1.Refresh()
                    txtServo3DutyCycle2.Refresh()
                    txtServo3DutyCycle3.Refresh()
                    txtServo3DutyCycle4.Refresh()
                    txtServo3DutyCycle5.Refresh()
                    txtServo3DutyCycle6.Refresh()
                    txtServo3DutyCycle7.Refresh()
                    txtServo3DutyCycle8.Refresh()
                    txtServo3DutyCycle9.Refresh()
                    txtServo3Acceleration.Refresh()

                Case 4

                    txtServo4DutyCycle0.Text = CStr(FormatLength(3, servoStoredDutyCycles(4, 0)))
                    txtServo4DutyCycle1.Text = CStr(FormatLength(3, servoStoredDutyCycles(4, 1)))
                    txtServo4DutyCycle2.Text = CStr(FormatLength(3, servoStoredDutyCycles(4, 2)))
                    txtServo4DutyCycle3.Text = CStr(FormatLength(3, servoStoredDutyCycles(4, 3)))
                    txtServo4DutyCycle4.Text = CStr(FormatLength(3, servoStoredDutyCycles(4, 4)))
                    txtServo4DutyCycle5.Text = CStr(FormatLength(3, servoStoredDutyCycles(4, 5)))
                    txtServo4DutyCycle6.Text = CStr(FormatLength(3, servoStoredDutyCycles(4, 6)))
                    txtServo4DutyCycle7.Text = CStr(FormatLength(3, servoStoredDutyCycles(4, 7)))
                    txtServo4DutyCycle8.Text = CStr(FormatLength(3, servoStoredDutyCycles(4, 8)))
                    txtServo4DutyCycle9.Text = CStr(FormatLength(3, servoStoredDutyCycles(4, 9)))
                    txtServo4Acceleration.Text = CStr(FormatLength(3, servoStoredAccelerations(4)))
                    txtServo4DutyCycle0.Refresh()
                    txtServo4DutyCycle1.Refresh()
                    txtServo4DutyCycle2.Refresh()
                    txtServo4DutyCycle3.Refresh()
                    txtServo4DutyCycle4.Refresh()
                    txtServo4DutyCycle5.Refresh()
                    txtServo4DutyCycle6.Refresh()
                    txtServo4DutyCycle7.Refresh()
                    txtServo4DutyCycle8.Refresh()
                    txtServo4DutyCycle9.Refresh()
                    txtServo4Acceleration.Refresh()

                Case 5

                    txtServo5DutyCycle0.Text = CStr(FormatLength(3, servoStoredDutyCycles(5, 0)))
                    txtServo5DutyCycle1.Text = CStr(FormatLength(3, servoStoredDutyCycles(5, 1)))
                    txtServo5DutyCycle2.Text = CStr(FormatLength(3, servoStoredDutyCycles(5, 2)))
                    txtServo5DutyCycle3.Text = CStr(FormatLength(3, servoStoredDutyCycles(5, 3)))
                    txtServo5DutyCycle4.Text = CStr(FormatLength(3, servoStoredDutyCycles(5, 4)))
                    txtServo5DutyCycle5.Text = CStr(FormatLength(3, servoStoredDutyCycles(5, 5)))
                    txtServo5DutyCycle6.Text = CStr(FormatLength(3, servoStoredDutyCycles(5, 6)))
                    txtServo5DutyCycle7.Text = CStr(FormatLength(3, servoStoredDutyCycles(5, 7)))
                    txtServo5DutyCycle8.Text = CStr(FormatLength(3, servoStoredDutyCycles(5, 8)))
                    txtServo5DutyCycle9.Text = CStr(FormatLength(3, servoStoredDutyCycles(5, 9)))
                    txtServo5Acceleration.Text = CStr(FormatLength(3, servoStoredAccelerations(5)))
                    txtServo5DutyCycle0.Refresh()
                    txtServo5DutyCycle1.Refresh()
                    txtServo5DutyCycle2.Refresh()
                    txtServo5DutyCycle3.Refresh()
                    txtServo5DutyCycle4.Refresh()
                    txtServo5DutyCycle5.Refresh()
                    txtServo5DutyCycle6.Refresh()
                    txtServo5DutyCycle7.Refresh()
                    txtServo5DutyCycle8.Refresh()
                    txtServo5DutyCycle9.Refresh()
                    txtServo5Acceleration.Refresh()

            End Select
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

End Class
