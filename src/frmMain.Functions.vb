Imports System
Imports System.Threading
Imports System.Math
Imports System.Object
Imports System.Single
Imports dragonGL.dragonGL
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    '
    'variables
    '



    '
    'controls
    '

    '
    'functions
    '

    '
    '   This function configures the settings of the ui for the current application
    '
    Private Sub ConfigureUI()
        ' purpose : This function configures the settings of the ui for the current application
        ' inputs  : Nothing
        ' outputs : Nothing
        ' calls   : Nothing
        ' called  : Form_Load
        Try

            'initial settings
            activeLocationMarker = 0
            activeObjectiveMarker = 0
            activeServoMarker = 0

            'set radio buttons
            rboServo0.Checked = True
            rboServoRecallPosition.Checked = True
            rboObjective0.Checked = True
            rboStepperRecallPosition.Checked = True

            'set servo settings
            hsbServoDutyCycle.Value = servoStoredDutyCycles(0, 0)
            ' The text is taken from the scroll bar's value rather than from the stored array, so
            ' it shows what the bar actually holds.
            txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            txtServoDutyCycleMin.Text = FormatLength(3, servoDutyCycleMin)
            txtServoDutyCycleMax.Text = FormatLength(3, servoDutyCycleMax)

            txtServoAccelerationMin.Text = FormatLength(3, servoAccelerationMin)
            txtServoAccelerationMax.Text = FormatLength(3, servoAccelerationMax)
            hsbServoAcceleration.Value = servoStoredAccelerations(0)
            txtServoAcceleration.Text = FormatLength(3, servoStoredAccelerations(0))

        Catch ex As Exception
            MsgBox(ex.Message + ControlChars.CrLf + ex.StackTrace)

        End Try

    End Sub

    '
    '   This function creates a usb connection to the Confocal10
    '
    Private Function ConnectUSB(ByVal mode As Integer) As Integer
        'purpose: This function creates a usb connection to the Confocal10
        'inputs: mode status flag
        'outputs: Nothing
        'calls: Nothing
        'called by: usbConnect(), dialogConfig()
        Try

            ' Mode 0 disconnects and mode 1 connects. Any other mode does nothing.
            Select Case mode
                Case 0  'disconnect
                    'close usb device
                    Call clsC10.Close_USB_Device()
                    Call UpdateStatusListBox(0, "Disconnect")
                    ' On failure this exits before the timers below are turned off, so they keep
                    ' running.
                    If clsC10.FT_Status <> ResponseCode.FT_OK Then
                        'failure
                        Call UpdateStatusListBox(1, "FAIL")
                        Exit Function
                    Else
                        'success
                        Call UpdateStatusListBox(1, "PASS")
                        btnDeviceConnection.ButtonText = "Connect"
                        Call ChangeButtonColor("OFF", btnDeviceConnection)
                    End If

                    'reset timers
                    tmrMotor0Homing.Enabled = False
                    tmrMotor1Homing.Enabled = False
                    tmrNotHomedFlash.Enabled = False
                    tmrPositionEvents.Enabled = False
                    tmrRepeatInterval.Enabled = False

                Case 1  'connect

                    ' Entry 0 opens the device by the text of the selected item. Entries 1 to 8
                    ' open by device index SelectedIndex - 1, so entry 1 opens device 0. With no
                    ' selection or a higher index nothing is opened, and the check below sees
                    ' whatever FT_Status was left from before.
                    Select Case cboConnectionMethod.SelectedIndex
                        Case 0
                            'open usb device
                            Call clsC10.Open_USB_Device_By_Description(CStr(cboConnectionMethod.SelectedItem))
                        Case 1 To 8
                            'open usb device
                            Call clsC10.Open_USB_Device_By_Index(cboConnectionMethod.SelectedIndex - 1)
                    End Select

                    Call UpdateStatusListBox(0, "Connect")
                    If clsC10.FT_Status <> ResponseCode.FT_OK Then
                        'failure
                        Call UpdateStatusListBox(1, "FAIL")
                        Exit Function
                    Else
                        'success
                        Call UpdateStatusListBox(1, "PASS")
                        btnDeviceConnection.ButtonText = "Disconnect"
                        Call ChangeButtonColor("ON", btnDeviceConnection)
                    End If

                    'reset usb device
                    Call clsC10.Reset_USB_Device()
                    Call UpdateStatusListBox(0, "Reset")
                    ' Each step runs only if the one before it reported FT_OK. A failure here ends
                    ' the connect with the button already showing Disconnect, and the timers are
                    ' not started.
                    If clsC10.FT_Status <> ResponseCode.FT_OK Then
                        'failure
                        Call UpdateStatusListBox(1, "FAIL")
                        Exit Function
                    Else
                        'success
                        Call UpdateStatusListBox(1, "PASS")
                    End If

                    'purge input usb buffer
                    Call clsC10.Purge_USB_Device_In()
                    Call UpdateStatusListBox(0, "Input purge")
                    If clsC10.FT_Status <> ResponseCode.FT_OK Then
                        'failure
                        Call UpdateStatusListBox(1, "FAIL")
                        Exit Function
                    Else
                        'success
                        Call UpdateStatusListBox(1, "PASS")
                    End If

                    'purge output usb buffer
                    Call clsC10.Purge_USB_Device_Out()
                    Call UpdateStatusListBox(0, "Output purge")
                    If clsC10.FT_Status <> ResponseCode.FT_OK Then
                        'failure
                        Call UpdateStatusListBox(1, "FAIL")
                        Exit Function
                    Else
                        'success
                        Call UpdateStatusListBox(1, "PASS")
                    End If


                    'Initialization procedures:
                    'Read data from the Confocal10 in order to initialize the UI to the current tool settings
                    '
                    'define servo positions
                    For x As Integer = 0 To 5
                        activeServoMarker = x
                        'read servo position from eeprom
                        Call clsC10.GetServoPositionDutyCycle(activeServoMarker)
                        Call clsC10.GetServoDutyChangeRate(activeServoMarker)
                    Next
                    ' After reading servos 0 to 5, servo 0 is selected and read again, so the
                    ' marker and the last reading match rboServo0.
                    rboServo0.Checked = True
                    activeServoMarker = 0
                    Call clsC10.GetServoPositionDutyCycle(activeServoMarker)
                    Call clsC10.GetServoDutyChangeRate(activeServoMarker)
                    'define objective positions
                    For j As Integer = 0 To 7
                        activeObjectiveMarker = j
                        Call clsC10.SetObjectiveLensIndex(activeObjectiveMarker)
                        For i As Integer = 0 To 8
                            activeLocationMarker = i
                            'read programmed motor locations
                            Call clsC10.GetProgrammedMotorLocation(activeLocationMarker)
                        Next
                    Next
                    ' Objective 0 is selected again so the device and the radio button agree once
                    ' the loop ends.
                    rboObjective0.Checked = True
                    activeObjectiveMarker = 0
                    Call clsC10.SetObjectiveLensIndex(activeObjectiveMarker)

                    'find motor home and set current position
                    Call clsC10.HomeMotor(-1)

                    'get motor performance settings
                    For j As Integer = 0 To 1
                        Call clsC10.GetMotorPerformance(j)
                    Next

                    'get dichroic names
                    For x As Integer = 0 To 31
                        'set marker
                        activeDichroicMarker = x
                        Call clsC10.GetDichroicName(activeDichroicMarker)
                    Next

                    'configure ui
                    Call ConfigureUI()

                    'initialize timers
                    tmrNotHomedFlash.Enabled = True
                    tmrPositionEvents.Enabled = True
            End Select

        Catch ex As Exception
            MsgBox(ex.Message + ControlChars.CrLf + ex.StackTrace)

        End Try

    End Function

    '
    '   This function formats a number with the requested count of decimal places
    '
    Private Function FormatLength(ByVal mode As Integer, ByVal data As Double)
        'purpose: This function formats a number with the requested count of decimal places
        'inputs: mode decimal places, double data
        'outputs: string formatted data
        'calls: Nothing
        'called by: UpdateCurrentStepperMotorPosition
        Try

            ' Mode gives the number of decimal places, and Format rounds. For example, mode 2 with
            ' 3.14159 gives "3.14". A mode outside 0 to 3 matches no case, so the function returns
            ' Nothing.
            Select Case mode
                Case 0
                    Return Format(data, "0")
                Case 1
                    Return Format(data, "0.0")
                Case 2
                    Return Format(data, "0.00")
                Case 3
                    Return Format(data, "0.000")

            End Select

        Catch ex As Exception
            MsgBox(ex.Message + ControlChars.CrLf + ex.StackTrace)
            Return "0"

        End Try

    End Function

    '
    '   This function pre-pends zeroes to a string in order to make its length equal to four characters
    '
    Private Function PadString(ByVal mode As Integer, ByVal strInput As String) As String
        'purpose: This function pre-pends zeroes to a string in order to make its length equal to four characters
        'inputs: string data
        'outputs: string with appropriate pre-pended zeroes
        'calls: Nothing
        Try

            Dim strOutput As String = String.Empty
            Dim strPreZeroes As String = String.Empty

            ' Mode 0 left-pads to four characters and mode 1 to two, so "7" becomes "0007" or
            ' "07". Longer inputs and other modes are returned unchanged.
            Select Case mode
                Case 0
                    Select Case strInput.Length
                        Case 0
                            strPreZeroes = "0000"
                        Case 1
                            strPreZeroes = "000"
                        Case 2
                            strPreZeroes = "00"
                        Case 3
                            strPreZeroes = "0"
                        Case Else
                            strPreZeroes = ""
                    End Select
                Case 1
                    Select Case strInput.Length
                        Case 0
                            strPreZeroes = "00"
                        Case 1
                            strPreZeroes = "0"
                        Case Else
                            strPreZeroes = ""
                    End Select
            End Select
            strOutput = strPreZeroes + strInput

            PadString = strOutput

        Catch ex As Exception
            MsgBox(ex.Message + ControlChars.CrLf + ex.StackTrace)
            Return strInput

        End Try

    End Function

    '
    '   This function sends a Confocal10 text-box-command to the unit and updates important variables appropriately
    '
    Private Sub SendTextBoxCommand()
        'purpose: This function sends a Confocal10 text-box-command to the unit and updates important variables appropriately
        'inputs: Nothing
        'outputs: Nothing
        'calls: SendCommand
        'called by: cmdSend_Click
        Try

            Dim strText As String = txtCommand.Text
            Dim motorSelect As Integer

            If strText.Length > 0 Then
                'set motor mn related checks
                If strText.StartsWith("Mn") Then
                    blnMnCommandCleared = False
                End If

                'set dichroic related properties
                If strText.StartsWith("Pt") Then
                    ' The dichroic index is the one or two characters after "Pt " with a trailing
                    ' space trimmed, so "Pt 7" and "Pt 7 " give 7 and "Pt 12" gives 12.
                    activeDichroicMarker = CInt(Mid(strText, 4, 2).TrimEnd(" "c))
                End If

                'send text command
                Call clsC10.SendC10(strText, True, "")

                'if test was a homing command, set arrays
                If strText.StartsWith("Ho") Then
                    If strText.Length > "Ho".Length Then
                        ' The character after "Ho " picks the motor: 0 or 1 homes that motor, and
                        ' 2 homes both. Any other digit sets no flags and starts no homing timer.
                        Select Case CInt(strText.Substring(3, 1))
                            Case 0
                                blnMotorHomeCommandIssued(0) = True
                                blnMotorHomed(0) = False
                                tmrMotor0Homing.Enabled = True
                            Case 1
                                blnMotorHomeCommandIssued(1) = True
                                blnMotorHomed(1) = False
                                tmrMotor1Homing.Enabled = True
                            Case 2
                                blnMotorHomeCommandIssued(0) = True
                                blnMotorHomed(0) = False
                                tmrMotor0Homing.Enabled = True
                                blnMotorHomeCommandIssued(1) = True
                                blnMotorHomed(1) = False
                                tmrMotor1Homing.Enabled = True
                        End Select
                    End If
                End If

                'if test was a set manual motor position command, set arrays
                If strText.StartsWith("Mn") Then
                    'wait for command to come in
                    Thread.Sleep(2500)
                    'clear to proceed
                    Call clsC10.ReadC10("NULL", "NULL")
                    'call query of motor location
                    motorSelect = CInt(strText.Substring(3, 1))
                    strText = "Mo " + CStr(motorSelect)
                    Call clsC10.SendC10(strText, True, "GET")
                End If

            Else
                Call UpdateStatusListBox(0, "cannot send null command")
            End If

        Catch ex As Exception
            MsgBox(ex.Message + ControlChars.CrLf + ex.StackTrace)

        End Try

    End Sub

    '
    '   This function updates the current stepper position label box on the form
    '
    Public Sub UpdateCurrentStepperMotorPosition(ByVal motorIndex As Integer, ByVal position As Integer)
        ' purpose: This function updates the current stepper position label on the form
        ' inputs : int stepper position
        ' outputs: none
        ' calls   : FormatLength()
        ' called  : refreshDeviceVariables()
        Try

            ' Only motors 0 and 1 have a text box, and other indexes are ignored. Positions are
            ' shown with no decimal places.
            Select Case motorIndex
                Case 0
                    txtStepperMotor0Position.Text = FormatLength(0, position)
                Case 1
                    txtStepperMotor1Position.Text = FormatLength(0, position)
                Case Else
                    Exit Sub
            End Select

        Catch ex As Exception
            MsgBox(ex.Message + ControlChars.CrLf + ex.StackTrace)

        End Try

    End Sub

End Class
