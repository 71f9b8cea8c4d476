' Sends short text commands to a USB device through the FTDIUSBDevice base class and parses the
' replies into fields and lists on frmMain. Each public command method builds a two-letter code
' from Cmd followed by space-separated arguments and passes it to SendC10. SendC10 turns the text
' into a zero-terminated byte buffer, logs it, writes it and, since every call here asks for a
' reply, waits 100 ms before calling ReadC10. ReadC10 drains the receive queue into response,
' picks a parser by the sent command's first two characters, pushes the results into frmMain and
' then purges both device buffers. Some replies are filed under frmMain markers such as
' activeDichroicMarker and activeServoMarker rather than under the number in the command, so those
' markers must be set before the matching request.
Imports dragonGL
''' <summary>
''' Every reply is read inside the same call that sent its command, because SendC10 calls ReadC10
''' directly after writing.
''' </summary>
Public Class clsConfocal10
    Inherits FTDIUSBDevice
    ''' <summary>
    ''' Set from the queue status call at the start of each ReadC10 and passed on as the number of
    ''' bytes to read.
    ''' </summary>
    Private intBytesInRxQueue As Integer = 0
    ''' <summary>
    ''' Bytes actually read; ReadC10 parses only when this is above zero and converts exactly this
    ''' many bytes from FT_In_Buffer.
    ''' </summary>
    Private intBytesReceived As Integer = 0
    ''' <summary>
    ''' Reply text rebuilt on each read that gets data; the GetMotorPosition branch edits it in
    ''' place to strip a '?', and the nested read started by the SetDichroicName branch overwrites
    ''' it.
    ''' </summary>
    Private response As String = String.Empty

    ''' <summary>
    ''' Rebuilt by SendC10 for each command as one byte per character plus a trailing zero, then
    ''' assigned to FT_Out_Buffer.
    ''' </summary>
    Public CommandBuffer() As Byte

    ''' <summary>
    ''' Two-letter codes that start every command; ReadC10 chooses its parser by comparing the sent
    ''' command's first two characters with these. GetObjectiveLensIndex and SetObjectiveLensIndex
    ''' share "Os", and the three servo codes each serve for both reading and setting, so the reply
    ''' branch depends only on the code and gsMode decides whether a servo branch parses.
    ''' </summary>
    Public Structure Cmd
        Private Header As Integer
        Public Const GetDichroicName As String = "Pu"
        Public Const GetFirmwareVersion As String = "V?"
        Public Const GetIndexStatistics As String = "Be"
        Public Const GetMaxDuty As String = "Md"
        Public Const GetMotorPerformance As String = "Mo"
        Public Const GetMotorPosition As String = "Rn"
        Public Const GetMotorStatus As String = "Sr"
        Public Const GetObjectiveLensIndex As String = "Os"
        Public Const GetProgrammedMotorLocation As String = "Li"
        Public Const GetTrapInformation As String = "Db"
        Public Const HomeMotor As String = "Ho"
        Public Const InitializeMotor As String = "Ir"
        Public Const IsMotorHoming As String = "Sn"
        Public Const IsMotorMalfunctioning As String = "Sb"
        Public Const IsMotorMoving As String = "Si"
        Public Const MoveMotorAbsolute As String = "Ra"
        Public Const MoveMotorProgrammed As String = "Mg"
        Public Const MoveMotorRelative As String = "Rb"
        Public Const PingPong As String = "Ar"
        Public Const ProgramMotorLocation As String = "Pm"
        Public Const ProgramMotorLocationAlt As String = "Pa"
        Public Const ServoDutyChangeRate As String = "Na"
        Public Const ServoDutyCycle As String = "Nd"
        Public Const ServoPosition As String = "Np"
        Public Const ServoPositionDutyCycle As String = "Ne"
        Public Const SetDichroicName As String = "Pt"
        Public Const SetMotorPerformance As String = "Mn"
        Public Const SetObjectiveLensIndex As String = "Os"
    End Structure

    ''' <summary>
    ''' Rounds to decimalPlaces places, so FormatLength(1.23456, 2) gives "1.23". A decimalPlaces
    ''' outside 0 to 4 returns an empty string, which leaves an empty field in the command. Format
    ''' follows the current culture's decimal separator.
    ''' </summary>
    Private Function FormatLength(ByVal data As Double, ByVal decimalPlaces As Integer) As String
        Try
            Dim strFormattedData As String = String.Empty

            Select Case decimalPlaces
                Case 0
                    strFormattedData = Format(data, "0")
                Case 1
                    strFormattedData = Format(data, "0.0")
                Case 2
                    strFormattedData = Format(data, "0.00")
                Case 3
                    strFormattedData = Format(data, "0.000")
                Case 4
                    strFormattedData = Format(data, "0.0000")
            End Select

            Return strFormattedData
        Catch ex As Exception
            ' On a formatting failure the caller still gets "0" and builds its command with that
            ' value in place of the number.
            MsgBox("FormatLength:" + ex.Message + vbCrLf + ex.StackTrace)
            Return "0"
        End Try
    End Function

    ''' <summary>
    ''' ReadC10 stores the reply under frmMain.activeDichroicMarker, not under this dichroic number,
    ''' so the marker must already point at the same dichroic.
    ''' </summary>
    Public Sub GetDichroicName(ByVal dichroic As Integer)
        Try
            Dim command As String = Cmd.GetDichroicName & " " & dichroic

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetDichroicText:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' "V?" has no branch of its own in ReadC10, so the reply is only written to the status list.
    ''' </summary>
    Public Sub GetFirmwareVersion()
        Try
            Dim command As String = Cmd.GetFirmwareVersion

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetFirmwareVersion:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' "Be" has no parser in ReadC10; the reply is only logged.
    ''' </summary>
    Public Sub GetIndexStatistics(ByVal motorSelect As Integer)
        Try
            Dim command As String = Cmd.GetIndexStatistics & " " & motorSelect

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetIndexStatistics:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub GetMaxDuty()
        Try
            Dim command As String = Cmd.GetMaxDuty

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetMaxDuty:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' ReadC10 reads the motor number back from the fourth character of "Mo n", so only a
    ''' single-digit motorSelect reaches the matching performance fields.
    ''' </summary>
    Public Sub GetMotorPerformance(ByVal motorSelect As Integer)
        Try
            Dim command As String = Cmd.GetMotorPerformance & " " & motorSelect

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetMotorPerformance:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Both the command and its reply are logged to the position timer list; ReadC10 also sets
    ''' frmMain.blnIsMotorHomed for this motor from the reply.
    ''' </summary>
    Public Sub GetMotorPosition(ByVal motorSelect As Integer)
        Try
            Dim command As String = Cmd.GetMotorPosition & " " & motorSelect

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetMotorPosition:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' "Sr" has no parser in ReadC10; the reply is only logged.
    ''' </summary>
    Public Sub GetMotorStatus(ByVal motorSelect As Integer)
        Try
            Dim command As String = Cmd.GetMotorStatus & " " & motorSelect

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetMotorStatus:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub GetObjectiveLensIndex(ByVal objectiveSelect As Integer)
        Try
            Dim command As String = Cmd.GetObjectiveLensIndex

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetObjectiveLensIndex:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The reply is parsed for two coordinates in parentheses and a name between apostrophes, then
    ''' passed to UpdateProgrammedMotorLocationFields.
    ''' </summary>
    Public Sub GetProgrammedMotorLocation(ByVal locationSelect As Integer)
        Try
            Dim command As String = Cmd.GetProgrammedMotorLocation & " " & locationSelect

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetProgrammedMotorLocation:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' "Db" has no parser in ReadC10; the reply is only logged.
    ''' </summary>
    Public Sub GetTrapInformation()
        Try
            Dim command As String = Cmd.GetTrapInformation

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetTrapInformation:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The parsed value goes into frmMain.servoStoredAccelerations at activeServoMarker, so the
    ''' marker must be set to this servo first; SetServoAcceleration sends the same code with a
    ''' value appended.
    ''' </summary>
    Public Sub GetServoDutyChangeRate(ByVal servo As Integer)
        Try
            Dim command As String = Cmd.ServoDutyChangeRate & " " & servo

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetServoDutyChangeRate:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' "Nd" has no branch in ReadC10, so the reply is only logged in either mode.
    ''' </summary>
    Public Sub GetServoDutyCycle(ByVal servo As Integer)
        Try
            Dim command As String = Cmd.ServoDutyCycle & " " & servo

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetServoDutyCycle:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' In GET mode ReadC10 reads ten duty values from the reply into row activeServoMarker of
    ''' frmMain.servoStoredDutyCycles.
    ''' </summary>
    Public Sub GetServoPositionDutyCycle(ByVal servo As Integer)
        Try
            Dim command As String = Cmd.ServoPositionDutyCycle & " " & servo

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetServoPositionDutyCycle:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' A motorSelect of -1 sends the bare code in GET mode, and any other value adds the motor
    ''' number in SET mode; the HomeMotor branch of ReadC10 ignores gsMode, so both replies go
    ''' through the two-line limit parser.
    ''' </summary>
    Public Sub HomeMotor(ByVal motorSelect As Integer)
        Try
            Dim command As String = String.Empty

            If (motorSelect = -1) Then
                command = Cmd.HomeMotor
                SendC10(command, True, "GET")
            Else
                command = Cmd.HomeMotor & " " & motorSelect

                SendC10(command, True, "SET")
            End If
        Catch ex As Exception
            MsgBox("HomeMotor:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' "Ir" has no parser in ReadC10; the reply is only logged.
    ''' </summary>
    Public Sub InitializeMotor(ByVal motorSelect As Integer)
        Try
            Dim command As String = Cmd.InitializeMotor & " " & motorSelect

            SendC10(command, True, "SET")
        Catch ex As Exception
            MsgBox("InitializeMotor:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Logged in the homing timer list; only a reply starting with 'N' for motor 0 or 1 changes
    ''' state.
    ''' </summary>
    Public Sub IsMotorHoming(ByVal motorSelect As Integer)
        Try
            Dim command As String = Cmd.IsMotorHoming & " " & motorSelect

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("IsMotorHoming:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub IsMotorMalfunctioning(ByVal motorSelect As Integer)
        Try
            Dim command As String = Cmd.IsMotorMalfunctioning & " " & motorSelect

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("IsMotorMalfunctioning:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub IsMotorMoving(ByVal motorSelect As Integer)
        Try
            Dim command As String = Cmd.IsMotorMoving & " " & motorSelect

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("IsMotorMoving:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' For example, MoveMotorAbsolute(1, 500) sends "Ra 1 500".
    ''' </summary>
    Public Sub MoveMotorAbsolute(ByVal motorSelect As Integer, ByVal position As Integer)
        Try
            Dim command As String = Cmd.MoveMotorAbsolute & " " & motorSelect & " " & position

            SendC10(command, True, "SET")
        Catch ex As Exception
            MsgBox("MoveMotorAbsolute:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The location is stored in frmMain.activeLocationMarker before the command is sent, so it is
    ''' set whether or not the device answers.
    ''' </summary>
    Public Sub MoveMotorProgrammed(ByVal motorSelect As Integer, ByVal location As Integer)
        Try
            frmMain.activeLocationMarker = location

            Dim command As String = Cmd.MoveMotorProgrammed & " " & motorSelect & " " & location

            SendC10(command, True, "SET")
        Catch ex As Exception
            MsgBox("MoveMotorProgrammed:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' A negative distance keeps its minus sign in the text, e.g. MoveMotorRelative(0, -20) sends
    ''' "Rb 0 -20".
    ''' </summary>
    Public Sub MoveMotorRelative(ByVal motorSelect As Integer, ByVal distance As Integer)
        Try
            Dim command As String = Cmd.MoveMotorRelative & " " & motorSelect & " " & distance

            SendC10(command, True, "SET")
        Catch ex As Exception
            MsgBox("MoveMotorRelative:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub PingPong(ByVal motorSelect As Integer)
        Try
            Dim command As String = Cmd.PingPong & " " & motorSelect

            SendC10(command, True, "SET")
        Catch ex As Exception
            MsgBox("PingPong:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' An empty or Nothing locationName omits the name field, since VB string comparison treats
    ''' Nothing as equal to String.Empty; a name containing spaces is sent unquoted.
    ''' </summary>
    Public Sub ProgramMotorLocation(ByVal location As Integer, ByVal locationName As String)
        Try
            Dim command As String = String.Empty

            If (locationName <> String.Empty) Then
                command = Cmd.ProgramMotorLocation & " " & location & " " & locationName
            Else
                command = Cmd.ProgramMotorLocation & " " & location
            End If

            SendC10(command, True, "SET")
        Catch ex As Exception
            MsgBox("ProgramMotorLocation:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The name field follows the same rule, e.g. (2, 100, 250, "") sends "Pa 2 100 250".
    ''' </summary>
    Public Sub ProgramMotorLocationAlt(ByVal location As Integer, ByVal position0 As Integer, _
    ByVal position1 As Integer, ByVal locationName As String)
        Try
            Dim command As String = String.Empty

            If (locationName <> String.Empty) Then
                command = Cmd.ProgramMotorLocationAlt & " " & location & " " & position0 & " " & _
                position1 & " " & locationName
            Else
                command = Cmd.ProgramMotorLocationAlt & " " & location & " " & position0 & " " & _
                position1
            End If

            SendC10(command, True, "SET")
        Catch ex As Exception
            MsgBox("ProgramMotorLocationAlt:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Called by SendC10 with the command it has just sent; that command, not the reply, selects
    ''' the parser, and gsMode is checked only in the two servo branches.
    ''' </summary>
    Public Sub ReadC10(ByVal command As String, ByVal gsMode As String)
        ' The purges sit in Finally, so they run whether or not a parser below throws; an
        ' exception is reported in a message box.
        Try
            'How many bytes are waiting in the receive queue ?
            intBytesInRxQueue = Get_USB_Device_Queue_Status()

            'Get the data from the receive queue
            intBytesReceived = Read_Data_Bytes(intBytesInRxQueue)

            'Process the data if we got any
            If (intBytesReceived > 0) Then
                ' Each received byte becomes one character through Chr, so the reply is handled as
                ' single-byte text.
                response = String.Empty

                For i As Integer = 0 To intBytesReceived - 1
                    response = response & Chr(FT_In_Buffer(i))
                Next i

                ' Each branch expects a fixed reply layout; codes without a branch, such as "V?"
                ' or "Ir", fall to Case Else and are only logged.
                Select Case Left(command, 2)

                    Case Cmd.GetDichroicName
                        frmMain.UpdateStatusListBox(0, "    " + response)
                        ' Stored under activeDichroicMarker, which SetDichroicName sets before it
                        ' asks for the name back.
                        frmMain.UpdateStoredDichroicNames(frmMain.activeDichroicMarker, response)

                    Case Cmd.GetMotorPerformance
                        frmMain.UpdateStatusListBox(0, "    " + response)

                        ' Expects six fields separated by exactly five spaces: a sixth space
                        ' overflows spaceLocations, and fewer than five leaves a -1 that makes a
                        ' Substring throw.
                        Dim stringValues As String() = {String.Empty, String.Empty, String.Empty, _
                        String.Empty, String.Empty, String.Empty}

                        Dim valueCounter As Integer = 0
                        Dim spaceLocations As Integer() = {-1, -1, -1, -1, -1}
                        Dim i As Integer

                        For i = 0 To response.Length - 1
                            If (response.Substring(i, 1) = " ") Then
                                spaceLocations(valueCounter) = i
                                valueCounter = valueCounter + 1
                            End If
                        Next i

                        stringValues(0) = response.Substring(0, spaceLocations(0))
                        stringValues(1) = response.Substring(spaceLocations(0) + 1, _
                                        spaceLocations(1) - spaceLocations(0) - 1)
                        stringValues(2) = response.Substring(spaceLocations(1) + 1, _
                                        spaceLocations(2) - spaceLocations(1) - 1)
                        stringValues(3) = response.Substring(spaceLocations(2) + 1, _
                                        spaceLocations(3) - spaceLocations(2) - 1)
                        stringValues(4) = response.Substring(spaceLocations(3) + 1, _
                                        spaceLocations(4) - spaceLocations(3) - 1)
                        ' The last field drops the final three characters of the reply: for a
                        ' 20-character reply with its fifth space at 14, this is Substring(15, 2).
                        stringValues(5) = response.Substring(spaceLocations(4) + 1, _
                                        response.Length - spaceLocations(4) - 4)

                        ' The fourth character of "Mo n", which is the motor digit.
                        Dim motorSelect As Integer = CInt(command.Substring(3, 1))
                        frmMain.UpdateMotorPerformanceFields(motorSelect, stringValues)

                        ' Set only after the fields are filled, so it is left unchanged when any
                        ' parse above throws.
                        frmMain.blnMnCommandCleared = True

                    Case Cmd.GetMotorPosition
                        frmMain.UpdatePositionTimerEventsListBox("    " + response)

                        Dim motorSelect As Integer = CInt(command.Substring(3, 1))
                        Dim pos As Integer = 0
                        Dim posMark As Integer = 0

                        ' A '?' anywhere in the reply marks the motor as not homed, and only the
                        ' first '?' is removed before the number is read.
                        If (response.Contains("?")) Then
                            frmMain.blnIsMotorHomed(motorSelect) = False
                            posMark = response.IndexOf("?")
                            response = response.Remove(posMark, 1)
                        Else
                            frmMain.blnIsMotorHomed(motorSelect) = True
                        End If

                        ' Drops the last two characters: a seven-character reply starting with '?'
                        ' has six left after the removal, and Substring(0, 4) keeps the first
                        ' four.
                        pos = CInt(response.Substring(0, response.Length - 2))
                        frmMain.UpdateCurrentStepperMotorPosition(motorSelect, pos)

                    Case Cmd.GetProgrammedMotorLocation
                        frmMain.UpdateStatusListBox(0, "    " + response)

                        ' posMarks start at 0, so a missing delimiter makes one of the Substring
                        ' calls below throw. The first '(', ',' and ')' anywhere in the reply must
                        ' be the ones around the two coordinates.
                        Dim posMarks(4) As Integer
                        Dim i As Integer
                        Dim xCoord As Integer
                        Dim yCoord As Integer
                        Dim locationName As String

                        For i = 0 To response.Length - 1
                            If (response.Substring(i, 1) = "(") Then
                                posMarks(0) = i
                                Exit For
                            End If
                        Next i

                        For i = 0 To response.Length - 1
                            If (response.Substring(i, 1) = ",") Then
                                posMarks(1) = i
                                Exit For
                            End If
                        Next i

                        For i = 0 To response.Length - 1
                            If (response.Substring(i, 1) = ")") Then
                                posMarks(2) = i
                                Exit For
                            End If
                        Next i

                        xCoord = CInt(response.Substring(posMarks(0) + 1, posMarks(1) - posMarks(0)))
                        ' The y coordinate starts two characters after the comma and ends before
                        ' ')'. For "(3, 120)" the comma is at 2 and ')' at 7, so this takes
                        ' Substring(4, 3), which is "120".
                        yCoord = CInt(response.Substring(posMarks(1) + 2, posMarks(2) - posMarks(1) - 2))

                        For i = 0 To response.Length - 1
                            If (response.Substring(i, 1) = "'") Then
                                posMarks(3) = i
                                Exit For
                            End If
                        Next i

                        For i = response.Length - 1 To 0 Step -1
                            If (response.Substring(i, 1) = "'") Then
                                posMarks(4) = i
                                Exit For
                            End If
                        Next i

                        ' The name runs between the first and the last apostrophe; with fewer than
                        ' two apostrophes both marks are equal or still 0, the length becomes -1,
                        ' and Substring throws.
                        locationName = response.Substring(posMarks(3) + 1, posMarks(4) - posMarks(3) - 1)

                        frmMain.UpdateProgrammedMotorLocationFields(xCoord, yCoord, locationName)

                    Case Cmd.HomeMotor
                        frmMain.UpdateStatusListBox(0, "    " + response)

                        ' Expects exactly two linefeeds: a third overflows linefeedLocations, and
                        ' with fewer the -1 marks make a Substring throw.
                        Dim stringValues As String() = {String.Empty, String.Empty, String.Empty, String.Empty}
                        Dim linefeedCounter As Integer = 0
                        Dim linefeedLocations As Integer() = {-1, -1}
                        Dim i As Integer
                        Dim line0 As String
                        Dim line1 As String

                        For i = 0 To response.Length - 1
                            If (response.Substring(i, 1) = Chr(10)) Then
                                linefeedLocations(linefeedCounter) = i
                                linefeedCounter = linefeedCounter + 1
                            End If
                        Next i

                        line0 = response.Substring(0, linefeedLocations(0))
                        ' line1 skips the character right after the first linefeed and ends just
                        ' before the second; any text after the second linefeed is not read.
                        line1 = response.Substring(linefeedLocations(0) + 2, _
                                    linefeedLocations(1) - linefeedLocations(0) - 2)

                        Dim space0Counter As Integer = 0
                        Dim space1Counter As Integer = 0
                        ' Each line may hold at most two spaces, because a third overflows its
                        ' locations array.
                        Dim space0Locations As Integer() = {-1, -1}
                        Dim space1Locations As Integer() = {-1, -1}

                        For i = 0 To line0.Length - 1

                            If (line0.Substring(i, 1) = " ") Then
                                space0Locations(space0Counter) = i
                                space0Counter = space0Counter + 1
                            End If

                        Next i

                        For i = 0 To line1.Length - 1

                            If (line1.Substring(i, 1) = " ") Then
                                space1Locations(space1Counter) = i
                                space1Counter = space1Counter + 1
                            End If

                        Next i

                        ' A line containing '?' is not passed to UpdateMotorLimitFields, so the
                        ' fields for that motor stay as they were.
                        If (line0.Contains("?") = False) Then
                            ' Takes the text from the second character up to the second space,
                            ' which includes the first space, and the rest after the second space
                            ' becomes the next value.
                            stringValues(0) = line0.Substring(1, space0Locations(1) - 1)
                            stringValues(1) = line0.Substring(space0Locations(1) + 1, _
                            line0.Length - space0Locations(1) - 1)
                            frmMain.UpdateMotorLimitFields(0, stringValues)
                        End If

                        If (line1.Contains("?") = False) Then
                            stringValues(2) = line1.Substring(1, _
                        space1Locations(1) - 1)

                            stringValues(3) = line1.Substring(space1Locations(1) + 1, _
                            line1.Length - space1Locations(1) - 1)
                            ' The same array is passed both times, so for motor 1 it still holds
                            ' the two line0 values, or empty strings if line0 was skipped.
                            frmMain.UpdateMotorLimitFields(1, stringValues)
                        End If

                    Case Cmd.IsMotorHoming
                        frmMain.UpdateHomingTimerEventsListBox("    " + response)

                        Dim motorSelect As Integer = CInt(command.Substring(3, 1))
                        Dim result As String = response.Substring(0, 1)

                        ' Motors other than 0 and 1 are not tracked here, and a reply not starting
                        ' with 'N' leaves the flag unchanged instead of clearing it.
                        Select Case motorSelect
                            Case 0
                                If (result = "N") Then
                                    frmMain.blnMotorHomed(0) = True
                                End If
                            Case 1
                                If (result = "N") Then
                                    frmMain.blnMotorHomed(1) = True
                                End If
                        End Select

                    Case Cmd.ServoDutyChangeRate
                        frmMain.UpdateStatusListBox(0, "    " + response)

                        Select Case gsMode
                            Case "GET"
                                ' The first five characters are read as one number, so a reply
                                ' starting "0.250" gives 0.25.
                                Dim servoAccel As Double = CDbl(response.Substring(0, 5))

                                frmMain.servoStoredAccelerations(frmMain.activeServoMarker) = servoAccel

                                frmMain.UpdateStoredServoAccelerations(frmMain.activeServoMarker)
                        End Select

                    Case Cmd.ServoPositionDutyCycle
                        frmMain.UpdateStatusListBox(0, "    " + response)

                        Select Case gsMode
                            Case "GET"
                                Dim servoDuty As Double = 0
                                Dim positions(9) As Integer
                                Dim j As Integer = -1
                                Dim i As Integer
                                Dim k As Integer

                                ' Each duty value is found by its decimal point, so exactly ten
                                ' points are needed: an eleventh overflows positions, and fewer
                                ' leave zero entries that make Substring(-1, 5) throw.
                                For i = 0 To response.Length - 1
                                    If (response.Substring(i, 1) = ".") Then
                                        j = j + 1
                                        positions(j) = i
                                    End If
                                Next

                                For k = 0 To 9
                                    ' Each value is the five characters starting one before its
                                    ' point, e.g. a point at index 7 gives Substring(6, 5).
                                    servoDuty = CDbl(response.Substring(positions(k) - 1, 5))
                                    frmMain.servoStoredDutyCycles(frmMain.activeServoMarker, k) = servoDuty
                                Next

                                frmMain.UpdateStoredServoPositions(frmMain.activeServoMarker)
                        End Select

                    Case Cmd.GetObjectiveLensIndex
                        frmMain.UpdateStatusListBox(0, "    " + response)

                    ' Asks for the name straight back; that nested send and read overwrite
                    ' response and purge the buffers before this call's own Finally purges them
                    ' again.
                    Case Cmd.SetDichroicName
                        frmMain.UpdateStatusListBox(0, "    " + response)
                        'gets updated version of dichroic names
                        SendC10(Cmd.GetDichroicName & " " & frmMain.activeDichroicMarker, True, "GET")

                    Case Else
                        frmMain.UpdateStatusListBox(0, "    " + response)

                End Select
            End If
        Catch ex As Exception
            MsgBox("ReadC10:(" + command + ")" + ex.Message + vbCrLf + ex.StackTrace)
        Finally
            'reset the receive buffer. 
            Purge_USB_Device_In()

            'reset the transmit buffer.
            Purge_USB_Device_Out()
        End Try
    End Sub

    ''' <summary>
    ''' ReDim takes an upper bound, so CommandBuffer gets command.Length + 1 bytes, with the extra
    ''' last byte holding the terminating zero.
    ''' </summary>
    Public Sub SendC10(ByVal command As String, ByVal isReadCommand As Boolean, ByVal gsMode As String)
        Try
            'buffer command for Write_Data_Bytes
            ReDim CommandBuffer(command.Length)

            Dim j As Integer
            ' Stops at Length - 2 to leave the last slot for the zero, so "V?" becomes three
            ' bytes: 'V', '?' and 0. A character whose Asc value is above 255 makes CByte throw,
            ' and the command is then not sent.
            For j = 0 To CommandBuffer.Length - 2
                'convert command to array of ascii values
                CommandBuffer(j) = CByte(Asc(command.Substring(j, 1)))
            Next j

            CommandBuffer(CommandBuffer.Length - 1) = 0


            ' "Sn" and "Rn" commands are logged to the homing and position timer lists, matching
            ' where ReadC10 logs their replies; every other command goes to the status list.
            If (Left(command, 2) = Cmd.IsMotorHoming) Then
                frmMain.UpdateHomingTimerEventsListBox("Sending string " + Chr(34) + command + Chr(34))
            ElseIf (Left(command, 2) = Cmd.GetMotorPosition) Then
                frmMain.UpdatePositionTimerEventsListBox("Sending string " + Chr(34) + command + Chr(34))
            Else
                frmMain.UpdateStatusListBox(0, "Sending string " + Chr(34) + command + Chr(34))
            End If

            'set output character as transmit buffer
            FT_Out_Buffer = CommandBuffer

            'Send the data bytes out of the device
            Write_Data_Bytes(CommandBuffer.Length)

            ' After the fixed 100 ms wait, ReadC10 processes only what has already arrived; a
            ' reply that arrives later is not parsed by this call, and ReadC10 purges both buffers
            ' afterwards.
            If (isReadCommand = True) Then
                'give the device time to respond
                Threading.Thread.Sleep(100)
                ReadC10(command, gsMode)
            End If
        Catch ex As Exception
            MsgBox("SendC10:(" + command.Substring(0, 2) + ")" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The marker is set before sending because the SetDichroicName branch of ReadC10 uses it to
    ''' request the updated name and store it.
    ''' </summary>
    Public Sub SetDichroicName(ByVal dichroic As Integer, ByVal name As String)
        Try
            frmMain.activeDichroicMarker = dichroic

            Dim command As String = Cmd.SetDichroicName & " " & dichroic & " " & name

            SendC10(command, True, "SET")
        Catch ex As Exception
            MsgBox("SetDichroicText:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Each value is rounded to its own precision: SetMotorPerformance(1, 2.5, 10, 0.005, 0.1, 0.5,
    ''' 3) sends "Mn 1 2.50 10.00 0.0050 0.10 0.500 3.00".
    ''' </summary>
    Public Sub SetMotorPerformance(ByVal motorSelect As Integer, ByVal acceleration As Double, _
    ByVal speedLimit As Double, ByVal stepSize As Double, ByVal staticTolerance As Double, _
    ByVal disableTime As Double, ByVal failureDistance As Double)
        Try
            Dim command As String = Cmd.SetMotorPerformance & " " & motorSelect & " " & _
            FormatLength(acceleration, 2) & " " & FormatLength(speedLimit, 2) & " " & _
            FormatLength(stepSize, 4) & " " & FormatLength(staticTolerance, 2) & " " & _
            FormatLength(disableTime, 3) & " " & FormatLength(failureDistance, 2)

            SendC10(command, True, "SET")
        Catch ex As Exception
            MsgBox("SetMotorPerformance:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same "Os" code as GetObjectiveLensIndex, so its reply lands in the same branch of
    ''' ReadC10 and is only logged.
    ''' </summary>
    Public Sub SetObjectiveLensIndex(ByVal objectiveSelect As Integer)
        Try
            Dim command As String = Cmd.SetObjectiveLensIndex & " " & objectiveSelect

            SendC10(command, True, "GET")
        Catch ex As Exception
            MsgBox("SetObjectiveLensIndex:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Sent in SET mode, so ReadC10 only logs the reply and frmMain.servoStoredAccelerations is not
    ''' touched.
    ''' </summary>
    Public Sub SetServoAcceleration(ByVal servo As Integer, ByVal dutyChangeRate As Double)
        Try
            Dim command As String = Cmd.ServoDutyChangeRate & " " & servo & " " & _
            FormatLength(dutyChangeRate, 3)

            SendC10(command, True, "SET")
        Catch ex As Exception
            MsgBox("SetServoAcceleration:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' A duty cycle of 0.25 is sent as "Nd n 0.250".
    ''' </summary>
    Public Sub SetServoDutyCycle(ByVal servo As Integer, ByVal dutyCycle As Double)
        Try
            Dim command As String = Cmd.ServoDutyCycle & " " & servo & " " & _
            FormatLength(dutyCycle, 3)

            SendC10(command, True, "SET")
        Catch ex As Exception
            MsgBox("SetServoDutyCycle:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The reply has no parser in ReadC10 and is only logged.
    ''' </summary>
    Public Sub SetServoPosition(ByVal servo As Integer, ByVal position As Integer)
        Try
            Dim command As String = Cmd.ServoPosition & " " & servo & " " & position

            SendC10(command, True, "SET")
        Catch ex As Exception
            MsgBox("SetServoPosition:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub SetServoPositionDutyCycle(ByVal servo As Integer, ByVal position As Integer, _
    Optional ByVal dutyCycle As Double = -1)
        Try
            Dim command As String = String.Empty

            ' -1 marks an omitted duty cycle, so the command then carries only servo and position;
            ' in SET mode ReadC10 only logs the reply.
            If (dutyCycle = -1) Then
                command = Cmd.ServoPositionDutyCycle & " " & servo & " " & position
            Else
                command = Cmd.ServoPositionDutyCycle & " " & servo & " " & position & " " & _
                FormatLength(dutyCycle, 3)
            End If

            SendC10(command, True, "SET")
        Catch ex As Exception
            MsgBox("SetServoPositionDutyCycle:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
End Class
