Imports System.Globalization
Imports System.IO
Imports Confocal_Control

''' <summary>
''' One test for each job of shared/jobs.md, driven through the window's controls against the
''' controller stand-in.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Finds the named control anywhere under the form, nested containers included, because Find is
    ''' told to search children, and returns its text. Taking the first match throws when no control
    ''' has that name, so a misspelt box name fails the test at once instead of passing quietly.
    ''' </summary>
    Private Shared Function Box(ByVal form As frmMain, ByVal name As String) As String
        Return form.Controls.Find(name, True)(0).Text
    End Function

    ''' <summary>
    ''' Formats to three decimals with the invariant culture, so the separator is always a period
    ''' whatever the machine's locale: 0.044 gives "0.044" and 0.15 gives "0.150". Boxes compared
    ''' against this string only agree where the window also shows three decimals.
    ''' </summary>
    Private Shared Function Three(ByVal value As Double) As String
        Return value.ToString("0.000", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Pumps, with 3000 passed to PumpUntil, until both position boxes show exactly the given
    ''' strings. The match is on text, so "100" and "100.0" differ. Callers assert the result
    ''' because polling fills these boxes some time after a move.
    ''' </summary>
    Private Shared Function Positions(ByVal form As frmMain, ByVal x As String, ByVal y As String) As Boolean
        Return PumpUntil(Function() form.txtStepperMotor0Position.Text = x AndAlso form.txtStepperMotor1Position.Text = y, 3000)
    End Function

    ''' <summary>
    ''' Only types the A and D coordinates. Nothing is computed until a caller clicks the calculate
    ''' button.
    ''' </summary>
    Private Shared Sub TypeApertures(ByVal form As frmMain, ByVal ax As String, ByVal ay As String, ByVal dx As String, ByVal dy As String)
        form.txtApertureAMotor0.Text = ax
        form.txtApertureAMotor1.Text = ay
        form.txtApertureDMotor0.Text = dx
        form.txtApertureDMotor1.Text = dy
    End Sub

    ''' <summary>
    ''' Both absolute boxes are set before the click so the move sees them together. J06 passes an
    ''' empty y here to reach the window's empty-box handling.
    ''' </summary>
    Private Shared Sub MoveTo(ByVal form As frmMain, ByVal x As String, ByVal y As String)
        form.txtAbsoluteStepperMotor0Position.Text = x
        form.txtAbsoluteStepperMotor1Position.Text = y
        Click(form.btnMoveAbsolute)
    End Sub

    ''' <summary>
    ''' Walks the whole control tree. visit is declared as Nothing first so the lambda can call
    ''' itself. The counts 95 and 60 are exact, so adding or removing any label or button on the
    ''' window means changing these numbers.
    ''' </summary>
    <Fact>
    Public Sub J01_StartOpensTheWindowTitledWithEveryCaption()
        Run(Sub()
                Dim form As frmMain = Window()
                Assert.Equal("Confocal Control", form.Text)
                Dim labels As New List(Of dragonGL.dragonGL)
                Dim buttons As New List(Of dragonGB.dragonGB)
                Dim visit As Action(Of Control) = Nothing
                visit = Sub(parent)
                            For Each child As Control In parent.Controls
                                If TypeOf child Is dragonGL.dragonGL Then labels.Add(CType(child, dragonGL.dragonGL))
                                If TypeOf child Is dragonGB.dragonGB Then buttons.Add(CType(child, dragonGB.dragonGB))
                                visit(child)
                            Next
                        End Sub
                visit(form)
                Assert.Equal(95, labels.Count)
                Assert.Equal(60, buttons.Count)
                ' An empty caption on any label or button fails here, however deeply it is nested.
                Assert.DoesNotContain(labels, Function(label) label.LabelText = "")
                Assert.DoesNotContain(buttons, Function(button) button.ButtonText = "")
                Assert.Equal("CONFOCAL_0", form.cboConnectionMethod.SelectedItem)
            End Sub)
    End Sub

    ''' <summary>
    ''' Covers three connection cases in order. First a disconnect that must end with PASS and stop
    ''' the timers. Then a connect with selection index 4 that reports FAIL and leaves the button
    ''' reading Connect. Last, a connect with index 1 after four boxes are blanked, so the values
    ''' checked afterwards must have come from the controller.
    ''' </summary>
    <Fact>
    Public Sub J02_ConnectFillsTheWindowFromTheControllerAndDisconnectStopsTheTimers()
        Run(Sub()
                Dim form As frmMain = Connected()
                Send(form, "Ne 2 4 0.123")
                Send(form, "Pt 9 DAPI")
                Send(form, "Mn 1 4.5 2 0.001 3 0.5 100")
                Send(form, "Ho 2")
                Pump(1700)

                Click(form.btnDeviceConnection)
                Assert.StartsWith("Disconnect.", StatusLines(form).Last())
                Assert.EndsWith("PASS", StatusLines(form).Last())
                Assert.Equal("Connect", form.btnDeviceConnection.ButtonText)
                Assert.False(form.tmrPositionEvents.Enabled OrElse form.tmrNotHomedFlash.Enabled OrElse form.tmrMotor0Homing.Enabled)

                form.cboConnectionMethod.SelectedIndex = 4
                Click(form.btnDeviceConnection)
                ' Status lines pad a step name with dots to 122 characters before the result.
                ' "Connect" has 7 letters, so 122 - 7 = 115 dots, the same count built below for
                ' each step name.
                Assert.Equal("Connect" & New String("."c, 115) & "FAIL", StatusLines(form).Last())
                Assert.Equal("Connect", form.btnDeviceConnection.ButtonText)

                ' Blanking these boxes before reconnecting means the later asserts show that the
                ' connect refilled them. The 4.5 sent with Mn must come back formatted as "4.50".
                For Each name As String In {"txtServo2DutyCycle4", "txtServo2Dichroic1", "txtMotor1Acceleration", "txtStepperMotor1MaximumPosition"}
                    form.Controls.Find(name, True)(0).Text = ""
                Next
                form.cboConnectionMethod.SelectedIndex = 1
                Click(form.btnDeviceConnection)
                Dim lines As List(Of String) = StatusLines(form)
                For Each stepName As String In {"Connect", "Reset", "Input purge", "Output purge"}
                    Assert.Contains(stepName & New String("."c, 122 - stepName.Length) & "PASS", lines)
                Next
                Assert.Equal("Disconnect", form.btnDeviceConnection.ButtonText)
                ' After a connect, both the position polling and the not-homed flash timers must
                ' be running.
                Assert.True(form.tmrPositionEvents.Enabled AndAlso form.tmrNotHomedFlash.Enabled)
                Assert.Equal("0.123", form.txtServo2DutyCycle4.Text)
                Assert.Equal("DAPI", form.txtServo2Dichroic1.Text)
                Assert.Equal("4.50", form.txtMotor1Acceleration.Text)
                Assert.Equal("18000", form.txtStepperMotor1MaximumPosition.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' The position boxes must show the values set through the command line, and an unhomed motor's
    ''' home button must flash.
    ''' </summary>
    <Fact>
    Public Sub J03_PollingShowsThePositionsAndFlashesAnUnhomedMotor()
        Run(Sub()
                Dim form As frmMain = Connected()
                Send(form, "Ra 0 321")
                Send(form, "Ra 1 -654")
                Send(form, "Ir 0")
                ' The event list is cleared after the sends, so the entries found below can only
                ' come from polls made afterwards.
                form.lstPositionTimerEvents.Items.Clear()
                Assert.True(Positions(form, "321", "-654"))
                Dim events As List(Of String) = form.lstPositionTimerEvents.Items.Cast(Of String)().ToList()
                Assert.Contains("Sending string ""Rn 0""", events)
                ' A reply entry keeps its leading spaces, the trailing question mark and the LF
                ' then CR pair exactly as listed.
                Assert.Contains("    321?" & vbLf & vbCr, events)
                ' The set gathers every gradient colour seen while pumping. The wait ends only
                ' once both Salmon and WhiteSmoke have appeared, which shows the button
                ' alternating rather than holding one colour.
                Dim colours As New HashSet(Of Color)
                Assert.True(PumpUntil(Function()
                                          colours.Add(form.btnMotor0Home.ButtonGradientColor1)
                                          Return colours.Contains(Color.Salmon) AndAlso colours.Contains(Color.WhiteSmoke)
                                      End Function, 3000))
            End Sub)
    End Sub

    ''' <summary>
    ''' Homing motor 1 must run its homing timer until it stops by itself, then show the limits and
    ''' end the flash.
    ''' </summary>
    <Fact>
    Public Sub J04_HomeShowsTheLimitsAndStopsTheFlash()
        Run(Sub()
                Dim form As frmMain = Connected()
                Send(form, "Ir 1")
                ' The limit boxes are blanked so their later values, 18000 and 0, can only have
                ' come from homing.
                form.txtStepperMotor1MaximumPosition.Text = ""
                form.txtStepperMotor1MinimumPosition.Text = ""
                Click(form.btnMotor1Home)
                Assert.True(form.tmrMotor1Homing.Enabled)
                Assert.True(PumpUntil(Function() Not form.tmrMotor1Homing.Enabled, 6000))
                Assert.Equal("18000", form.txtStepperMotor1MaximumPosition.Text)
                Assert.Equal("0", form.txtStepperMotor1MinimumPosition.Text)
                Assert.True(PumpUntil(Function() form.blnIsMotorHomed(1), 2000))
                ' PumpUntil must give False here: over the whole 1600 wait the home button may
                ' never turn Salmon again once the motor is homed.
                Assert.False(PumpUntil(Function() form.btnMotor1Home.ButtonGradientColor1 = Color.Salmon, 1600))
            End Sub)
    End Sub

    ''' <summary>
    ''' Starting from (100, 1000), the N50 jog on motor 1 gives 1000 - 50 = 950 and the P500 jog on
    ''' motor 0 gives 100 + 500 = 600. The final wait accepts the two moves finishing in either
    ''' order.
    ''' </summary>
    <Fact>
    Public Sub J05_JogMovesTheMotorByItsStep()
        Run(Sub()
                Dim form As frmMain = Connected()
                MoveTo(form, "100", "1000")
                Assert.True(Positions(form, "100", "1000"))
                Click(form.btnMotor1RelativeN50)
                Click(form.btnMotor0RelativeP500)
                Assert.True(Positions(form, "600", "950"))
            End Sub)
    End Sub

    ''' <summary>
    ''' A move with both boxes filled raises no dialog. A move with an empty box raises exactly one
    ''' dialog and still moves the other motor.
    ''' </summary>
    <Fact>
    Public Sub J06_MoveAbsoluteAndAnEmptyBox()
        Run(Sub()
                Dim form As frmMain = Connected()
                MoveTo(form, "1234", "-77")
                Assert.True(Positions(form, "1234", "-77"))
                Assert.Empty(Dialogs)
                ' With y empty, x still reaches 2000 and y keeps -77. The extra pump checks that y
                ' does not drift afterwards.
                MoveTo(form, "2000", "")
                Assert.Single(Dialogs)
                Assert.True(Positions(form, "2000", "-77"))
                Pump(1100)
                Assert.Equal("-77", form.txtStepperMotor1Position.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Objective 3 is checked before the command is sent. The box suffix 32 pairs that objective
    ''' with the index 2 in the command, so SelectObjective must show the pair the controller holds.
    ''' </summary>
    <Fact>
    Public Sub J07_SelectObjectiveShowsItsStoredLocations()
        Run(Sub()
                Dim form As frmMain = Connected()
                form.rboObjective3.Checked = True
                Send(form, "Pa 2 111 222")
                SelectObjective(form, 3)
                Assert.Equal("111", form.txtMotor0Position32.Text)
                Assert.Equal("222", form.txtMotor1Position32.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Storing and recalling use the same button, and the mode radio decides which happens.
    ''' </summary>
    <Fact>
    Public Sub J08_StoreAndRecallACoordinate()
        Run(Sub()
                Dim form As frmMain = Connected()
                form.rboObjective5.Checked = True
                form.rboStepperStoreCoordinate.Checked = True
                ' Checking the Store or Recall radio relabels the whole set of coordinate buttons,
                ' so any one of them shows the current mode.
                Assert.Equal("Store", form.btnStepperCoordinate4.ButtonText)
                MoveTo(form, "400", "500")
                Assert.True(Positions(form, "400", "500"))
                ' In store mode, button 4 copies the current positions into the objective 5 boxes
                ' ending in 54. In recall mode, the same button moves the stage back to them.
                Click(form.btnStepperCoordinate4)
                Assert.Equal("400", form.txtMotor0Position54.Text)
                Assert.Equal("500", form.txtMotor1Position54.Text)

                MoveTo(form, "0", "0")
                Assert.True(Positions(form, "0", "0"))
                form.rboStepperRecallPosition.Checked = True
                Assert.Equal("Recall", form.btnStepperCoordinate8.ButtonText)
                Click(form.btnStepperCoordinate4)
                Assert.True(Positions(form, "400", "500"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Covers the aperture calculator's results, its two input mistakes, and calculation with A and
    ''' D swapped.
    ''' </summary>
    <Fact>
    Public Sub J09_ApertureCalculatorAndItsMistakes()
        Run(Sub()
                Dim form As frmMain = Window()
                TypeApertures(form, "1000", "2000", "9000", "2000")
                Click(form.btnCalculateApertureCoordinates)
                Dim lines As List(Of String) = form.lstApertureCoordinateCalculator.Items.Cast(Of String)().ToList()
                Assert.Equal(9, lines.Count)
                Dim micro As String = ChrW(&HB5) & "m) = ("
                ' From A (1000, 2000) and D (9000, 2000), a span of 8000 in x, the expected B, C
                ' and D x values lie 2500, 5000 and 7500 beyond A. E keeps A's x, with y 2500
                ' below: 2000 - 2500 = -500. Entry 0 and the entries after 4 are not checked.
                Assert.Equal("Aperture B (45" & micro & "3500,2000)", lines(1))
                Assert.Equal("Aperture C (60" & micro & "6000,2000)", lines(2))
                Assert.Equal("Aperture D (80" & micro & "8500,2000)", lines(3))
                Assert.Equal("Aperture E (100" & micro & "1000,-500)", lines(4))
                Assert.Empty(Dialogs)

                ' Equal x for A and D gives exactly one dialog with this text. An empty D x gives
                ' a second dialog. Neither mistake changes the listed results.
                form.txtApertureDMotor0.Text = "1000"
                Click(form.btnCalculateApertureCoordinates)
                Assert.Equal({"Cannot have the same values for Motor 0 (x)!"}, Dialogs)
                form.txtApertureDMotor0.Text = ""
                Click(form.btnCalculateApertureCoordinates)
                Assert.Equal(2, Dialogs.Count)
                Assert.Equal(lines, form.lstApertureCoordinateCalculator.Items.Cast(Of String)())

                ' With A and D swapped, the offsets run the other way, so D's x becomes 9000 -
                ' 7500 = 1500.
                TypeApertures(form, "9000", "2000", "1000", "2000")
                Click(form.btnCalculateApertureCoordinates)
                Assert.Equal("Aperture D (80" & micro & "1500,2000)", form.lstApertureCoordinateCalculator.Items(3))
            End Sub)
    End Sub

    ''' <summary>
    ''' Import copies stored locations 0 and 3 of the checked objective into the A and D boxes, in
    ''' the order A x, A y, D x, D y.
    ''' </summary>
    <Fact>
    Public Sub J10_ImportTakesLocationsZeroAndThreeOfTheActiveObjective()
        Run(Sub()
                Dim form As frmMain = Connected()
                form.rboObjective2.Checked = True
                Send(form, "Pa 0 10 20")
                Send(form, "Pa 3 30 40")
                SelectObjective(form, 2)
                Click(form.btnImportCoordinates)
                Assert.Equal({"10", "20", "30", "40"}, {form.txtApertureAMotor0.Text, form.txtApertureAMotor1.Text, form.txtApertureDMotor0.Text, form.txtApertureDMotor1.Text})
            End Sub)
    End Sub

    ''' <summary>
    ''' Storing must refuse before any calculation, then put the calculated apertures into the
    ''' checked objective's locations.
    ''' </summary>
    <Fact>
    Public Sub J11_StoreCalculatedCoordinatesOnlyAfterCalculate()
        Run(Sub()
                ' A fresh window has never calculated, so storing gives only this message. The
                ' form is then replaced, and storing after a calculation must leave Dialogs at a
                ' count of 2, checked without clearing it in between.
                Dim form As frmMain = FreshWindow()
                Click(form.btnStoreCoordinates)
                Assert.Equal({"Coordinates need to be calculated first!"}, Dialogs)

                form = Connected()
                form.rboObjective6.Checked = True
                TypeApertures(form, "1000", "2000", "9000", "2000")
                Click(form.btnCalculateApertureCoordinates)
                Click(form.btnStoreCoordinates)
                Assert.Equal(2, Dialogs.Count)
                ' The calculated A, B, D and E values traced in J09 land in locations 0, 1, 3 and
                ' 4 of objective 6. Location 2 is not checked here.
                Assert.Equal({"1000", "2000", "3500", "2000", "8500", "2000", "1000", "-500"}, _
                             {form.txtMotor0Position60.Text, form.txtMotor1Position60.Text, form.txtMotor0Position61.Text, form.txtMotor1Position61.Text, _
                              form.txtMotor0Position63.Text, form.txtMotor1Position63.Text, form.txtMotor0Position64.Text, form.txtMotor1Position64.Text})
                Send(form, "Li 8")
                ' The controller's reply for location 8 must start with the pair shown in the
                ' boxes ending in 68, so what the window shows matches the controller.
                Assert.StartsWith("    (" & form.txtMotor0Position68.Text & ", " & form.txtMotor1Position68.Text & ")", ReplyTo(form, "Li 8"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Reply is set to No and then Yes before each clear. After No, location 7 keeps its loaded 5.
    ''' After Yes, all nine locations of objective 1, numbered 0 to 8, read "0" for both motors.
    ''' </summary>
    <Fact>
    Public Sub J12_ClearCoordinatesAfterYes()
        Run(Sub()
                Dim form As frmMain = Connected()
                form.rboObjective1.Checked = True
                Send(form, "Pa 7 5 6")
                SelectObjective(form, 1)
                Reply = DialogResult.No
                Click(form.btnClearCoordinates)
                Assert.Equal("5", form.txtMotor0Position17.Text)
                Reply = DialogResult.Yes
                Click(form.btnClearCoordinates)
                For k As Integer = 0 To 8
                    Assert.Equal("0", Box(form, "txtMotor0Position1" & k))
                    Assert.Equal("0", Box(form, "txtMotor1Position1" & k))
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' Selecting servo 4 shows its duty cycle at index 2, and shows its rate in the servo's own
    ''' box, the shared box and the scroll bar. The bar must hold 0.044 exactly as a Double.
    ''' </summary>
    <Fact>
    Public Sub J13_SelectServoShowsItsDutiesAndRate()
        Run(Sub()
                Dim form As frmMain = Connected()
                Send(form, "Ne 4 2 0.222")
                Send(form, "Na 4 0.044")
                SelectServo(form, 4)
                Assert.Equal("0.222", form.txtServo4DutyCycle2.Text)
                Assert.Equal("0.044", form.txtServo4Acceleration.Text)
                Assert.Equal("0.044", form.txtServoAcceleration.Text)
                Assert.Equal(0.044, form.hsbServoAcceleration.Value)
            End Sub)
    End Sub

    ''' <summary>
    ''' Storing and recalling a servo duty cycle use the same button, with the mode radio choosing
    ''' which happens.
    ''' </summary>
    <Fact>
    Public Sub J14_StoreAndRecallAServoPosition()
        Run(Sub()
                Dim form As frmMain = Connected()
                form.rboServo1.Checked = True
                form.rboServoStorePosition.Checked = True
                Assert.Equal("Store", form.btnServoPosition9.ButtonText)
                ' The two drags only need to leave different duty values. The test reads whatever
                ' the first one set rather than assuming a number.
                Drag(form.hsbServoDutyCycle, {60}, Sub() Return)
                Dim stored As String = form.txtServoDutyCycle.Text
                Click(form.btnServoPosition5)
                Assert.Equal(stored, form.txtServo1DutyCycle5.Text)

                Drag(form.hsbServoDutyCycle, {120}, Sub() Return)
                Assert.NotEqual(stored, form.txtServoDutyCycle.Text)
                form.rboServoRecallPosition.Checked = True
                Assert.Equal("Recall", form.btnServoPosition0.ButtonText)
                ' Recall must restore both the text and the bar, and the bar's Value must equal
                ' the stored text parsed as a Double.
                Click(form.btnServoPosition5)
                Assert.Equal(stored, form.txtServoDutyCycle.Text)
                Assert.Equal(CDbl(stored), form.hsbServoDutyCycle.Value)
            End Sub)
    End Sub

    ''' <summary>
    ''' The duty bar's box must follow each drag step, and the final value must be sent when the
    ''' mouse is released.
    ''' </summary>
    <Fact>
    Public Sub J15_DutyScrollBarFollowsAndSendsOnRelease()
        Run(Sub()
                Dim form As frmMain = Connected()
                form.rboServo0.Checked = True
                Dim bar As dragonHSB.dragonHSB = form.hsbServoDutyCycle
                Dim seen As New List(Of Double)
                ' The callback runs at each drag step and checks that the box mirrors the bar to
                ' three decimals. The recorded values must rise strictly as the pointer moves
                ' right.
                Drag(bar, {50, 80, 110}, Sub()
                                             Assert.Equal(Three(bar.Value), form.txtServoDutyCycle.Text)
                                             seen.Add(bar.Value)
                                         End Sub)
                Assert.True(seen(0) < seen(1) AndAlso seen(1) < seen(2))
                ' After release, the status must hold the send of the final value for servo 0, and
                ' reading it back from the controller gives the same three-decimal text.
                Assert.Contains("Sending string ""Nd 0 " & Three(bar.Value) & """", StatusLines(form))
                Send(form, "Nd 0")
                Assert.StartsWith("    " & Three(bar.Value), ReplyTo(form, "Nd 0"))
            End Sub)
    End Sub

    ''' <summary>
    ''' As with the duty bar, the shared rate box follows each drag step. The final rate is also
    ''' sent for servo 2, copied into that servo's own box and read back from the controller.
    ''' </summary>
    <Fact>
    Public Sub J16_AccelerationScrollBarSendsAndShowsTheRateReadBack()
        Run(Sub()
                Dim form As frmMain = Connected()
                form.rboServo2.Checked = True
                Dim bar As dragonHSB.dragonHSB = form.hsbServoAcceleration
                Drag(bar, {40, 90}, Sub() Assert.Equal(Three(bar.Value), form.txtServoAcceleration.Text))
                Dim rate As String = Three(bar.Value)
                Assert.Contains("Sending string ""Na 2 " & rate & """", StatusLines(form))
                Assert.Equal(rate, form.txtServo2Acceleration.Text)
                Send(form, "Na 2")
                Assert.StartsWith("    " & rate, ReplyTo(form, "Na 2"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Both directions are checked from the same start, with both radios set on each pass so the
    ''' direction never depends on the previous pass.
    ''' </summary>
    <Fact>
    Public Sub J17_ServoPositionCalculatorAscendingAndDescending()
        Run(Sub()
                Dim form As frmMain = Window()
                ' The start box holds 0 to 0.249.
                form.numServoPositionCalculator.Value = 0.15D
                For Each sign As Integer In {1, -1}
                    form.rboAscending.Checked = (sign = 1)
                    form.rboDescending.Checked = (sign = -1)
                    Click(form.btnCalculateServoPositions)
                    Dim expected As New List(Of String)
                    For k As Integer = 0 To 6
                        ' The seven positions step by 0.008046875 from the start, up or down. For
                        ' k = 6, 0.15 + 0.04828125 = 0.19828125 shows as "0.198", and descending
                        ' gives 0.10171875, shown as "0.102".
                        expected.Add("Position " & k & " = " & Three(0.15 + sign * k * 0.008046875))
                    Next
                    Assert.Equal(expected, form.lstServoPositionCalculator.Items.Cast(Of String)())
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' As with apertures, storing must refuse before a calculation, then write the calculated
    ''' positions for the checked servo.
    ''' </summary>
    <Fact>
    Public Sub J18_StoreCalculatedServoPositionsOnlyAfterCalculate()
        Run(Sub()
                Dim form As frmMain = FreshWindow()
                Click(form.btnStorePositions)
                Assert.Equal({"Positions need to be calculated first!"}, Dialogs)

                form = Connected()
                form.rboServo2.Checked = True
                form.numServoPositionCalculator.Value = 0.1D
                form.rboAscending.Checked = True
                Click(form.btnCalculateServoPositions)
                Click(form.btnStorePositions)
                Assert.Equal(2, Dialogs.Count)
                For k As Integer = 0 To 9
                    ' Seven calculated positions fill indexes 0 to 6 of servo 2; for example, k =
                    ' 3 gives 0.1 + 0.024140625 = 0.124140625, shown as "0.124". Indexes 7 to 9
                    ' must read "0.000".
                    Assert.Equal(If(k < 7, Three(0.1 + k * 0.008046875), "0.000"), Box(form, "txtServo2DutyCycle" & k))
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' Clearing must set all ten duty cycles of the selected servo, indexes 0 to 9, to "0.000",
    ''' including the one loaded just before.
    ''' </summary>
    <Fact>
    Public Sub J19_ClearServoPositionsAfterYes()
        Run(Sub()
                Dim form As frmMain = Connected()
                Send(form, "Ne 3 9 0.100")
                SelectServo(form, 3)
                Assert.Equal("0.100", form.txtServo3DutyCycle9.Text)
                Click(form.btnClearPositions)
                For k As Integer = 0 To 9
                    Assert.Equal("0.000", Box(form, "txtServo3DutyCycle" & k))
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' Pressing Enter in a dichroic box must send the name with the number 17 for servo 3's box 2.
    ''' The Pu reply for that number returns the name with four leading spaces.
    ''' </summary>
    <Fact>
    Public Sub J20_DichroicNameIsReadBack()
        Run(Sub()
                Dim form As frmMain = Connected()
                form.txtServo3Dichroic2.Text = "Cy5 filter"
                PressEnter(form.txtServo3Dichroic2)
                Assert.Contains("Sending string ""Pt 17 Cy5 filter""", StatusLines(form))
                Assert.Equal("    Cy5 filter", ReplyTo(form, "Pu 17"))
                Assert.Equal("Cy5 filter", form.txtServo3Dichroic2.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Typed commands must reach the controller, and replies must update the window, start timers
    ''' or raise dialogs.
    ''' </summary>
    <Fact>
    Public Sub J21_CommandLine()
        Run(Sub()
                Dim form As frmMain = Connected()
                Send(form, "V?")
                Assert.StartsWith("    Confocal10", ReplyTo(form, "V?"))
                Send(form, "Mn 0 1.5 2 0.001 3 0.5 100")
                ' Each motor setting from the Mn reply is shown with its own number of decimals:
                ' 1.5 as "1.50", 0.001 as "0.0010" and 0.5 as "0.500".
                Assert.Equal({"1.50", "2.00", "0.0010", "3.00", "0.500", "100.00"}, _
                             {form.txtMotor0Acceleration.Text, form.txtMotor0SpeedLimit.Text, form.txtMotor0StepSize.Text, _
                              form.txtMotor0PositionTolerance.Text, form.txtMotor0DisableTime.Text, form.txtMotor0FailureDistance.Text})
                Assert.Contains("Sending string ""Mo 0""", StatusLines(form))
                Send(form, "Ho 2")
                Assert.True(form.tmrMotor0Homing.Enabled AndAlso form.tmrMotor1Homing.Enabled)
                ' An Mo for motor 5 must raise exactly one dialog, starting with the command in
                ' parentheses. An empty command must leave this message as the last status line.
                Send(form, "Mo 5")
                Assert.StartsWith("ReadC10:(Mo 5)", Dialogs.Single())
                Send(form, "")
                Assert.Equal("cannot send null command", StatusLines(form).Last())
            End Sub)
    End Sub

    ''' <summary>
    ''' An interval above zero repeats the command and fills the count, start, last and duration
    ''' boxes. Setting it to 0 must stop the timer, and the count stays unchanged over the following
    ''' 800.
    ''' </summary>
    <Fact>
    Public Sub J22_RepeatCommandUntilZero()
        Run(Sub()
                Dim form As frmMain = Connected()
                form.txtCommand.Text = "V?"
                form.numRepeatInterval.Value = 300
                Assert.True(PumpUntil(Function() CInt(form.txtRepeatCount.Text) >= 3, 5000))
                Assert.NotEqual("", form.txtRepeatStart.Text)
                Assert.NotEqual("", form.txtRepeatLast.Text)
                Assert.True(CDbl(form.txtRepeatDuration.Text) > 0)
                form.numRepeatInterval.Value = 0
                Dim count As String = form.txtRepeatCount.Text
                Pump(800)
                Assert.False(form.tmrRepeatInterval.Enabled)
                Assert.Equal(count, form.txtRepeatCount.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Saving must write every section and the window's values into a file named from the system
    ''' ID.
    ''' </summary>
    <Fact>
    Public Sub J23_SaveWritesTheWindowsValues()
        Run(Sub()
                Dim form As frmMain = Connected()
                Send(form, "Ne 1 6 0.211")
                SelectServo(form, 1)
                form.txtSystemID.Text = "SaveJob"
                Click(form.btnSave)
                ' The file sits beside the application and is deleted at the end, so later runs
                ' start without it.
                Dim file As String = Path.Combine(Application.StartupPath, "SaveJob.ini")
                Dim text As String = System.IO.File.ReadAllText(file)
                For Each section As String In {"aperture", "config", "dichroic", "motor", "objective0", "objective7", "servo"}
                    Assert.Contains("[" & section & "]", text)
                Next
                ' The stored ID and date come out in lower case, although the ID was typed in
                ' mixed case. The saved motor rate is compared after formatting to two decimals,
                ' the way the box shows it.
                Assert.Equal("savejob", INIAccess.INIRead(file, "config", "sysid", ""))
                Assert.Equal(form.txtDate.Text.ToLower(), INIAccess.INIRead(file, "config", "date", ""))
                Assert.NotEqual("", form.txtDate.Text)
                Assert.Equal(0.211, CDbl(INIAccess.INIRead(file, "servo", "servo1_pos6", "")))
                Assert.Equal(form.txtMotor0Position08.Text, INIAccess.INIRead(file, "objective0", "coord8_x", ""))
                Assert.Equal(form.txtMotor1Acceleration.Text, CDbl(INIAccess.INIRead(file, "motor", "motor1_ac", "")).ToString("0.00"))
                Assert.Equal("30" & ChrW(&HB5) & "m", INIAccess.INIRead(file, "aperture", "name0", ""))
                System.IO.File.Delete(file)
            End Sub)
    End Sub

    ''' <summary>
    ''' Loading a saved file must send its values to the controller and show them as read back.
    ''' </summary>
    <Fact>
    Public Sub J24_LoadSendsTheFileAndShowsItsValuesReadBack()
        Run(Sub()
                Dim form As frmMain = Connected()
                Send(form, "Ne 5 7 0.210")
                Send(form, "Mn 1 7.25 2 0.001 3 0.5 100")
                Send(form, "Pt 22 GFP")
                SelectServo(form, 5)
                form.txtSystemID.Text = "LoadJob"
                Click(form.btnSave)
                Dim file As String = Path.Combine(Application.StartupPath, "LoadJob.ini")

                ' These commands overwrite the values saved above, so the file is the only source
                ' of the values checked after loading.
                Send(form, "Ne 5 7 0.010")
                Send(form, "Mn 1 1 1 0.001 1 0.5 1")
                Send(form, "Pt 22 other")
                SelectServo(form, 5)
                form.txtSystemID.Text = ""
                FileToOpen = file
                Click(form.btnLoad)
                ' FileToOpen supplies the chosen path, and the only dialog recorded must be the
                ' file chooser with this title.
                Assert.Equal({"Select a Confocal settings file"}, Dialogs)
                Assert.Equal("loadjob", form.txtSystemID.Text)
                Assert.Equal("0.210", form.txtServo5DutyCycle7.Text)
                Assert.Equal("7.25", form.txtMotor1Acceleration.Text)
                Assert.Equal("GFP", form.txtServo4Dichroic0.Text)
                Assert.Equal("30" & ChrW(&HB5) & "m", form.txtPosition0Name.Text)
                ' After loading, the Os reply must be 0 followed by LF and CR.
                Send(form, "Os")
                Assert.Equal("    0" & vbLf & vbCr, ReplyTo(form, "Os"))
                System.IO.File.Delete(file)
            End Sub)
    End Sub
End Class
