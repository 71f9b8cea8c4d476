Imports dragonGB.dragonGB
Imports dragonGL.dragonGL
Imports dragonGL.dragonGL.DG_COORDINATE_SYSTEM
Imports dragonGL.dragonGL.DG_FIGURE_ALIGNMENT
Imports dragonGL.dragonGL.DG_FIGURE_ERASE_MODE
Imports dragonGL.dragonGL.DG_FIGURE_LINETYPE
Imports dragonGL.dragonGL.DG_FIGURE_REDRAW_MODE
Imports dragonGL.dragonGL.DG_GLOBAL_PROPERTY
Imports dragonGL.dragonGL.DG_GRAPH_PROPERTY
Imports dragonGL.dragonGL.DG_GRAPH_TYPE
Imports dragonGL.dragonGL.DG_PLOT_ORDERING
Imports dragonGL.dragonGL.DG_PLOT_TYPE
Imports dragonGL.dragonGL.DG_SLOT_TYPE
Imports Confocal_Control.INIAccess

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the settings file from the form's arrays and text boxes. Any index outside the
    ''' array bounds raises an exception, and the catch below reports it.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' i is reused as the outer counter for the aperture, objective and servo loops in turn.
        ' Each loop starts it again at 0, so no value carries from one loop into the next.
        Dim i As Integer
        ' iPosition counts servo slots inside the servo loop. It is only read within that inner
        ' loop.
        Dim iPosition As Integer
        ' iLocation counts the coordinate locations of one objective. It restarts at 0 for every
        ' objective.
        Dim iLocation As Integer
        ' sPath is built once and then passed to the StreamWriter and to every INIWrite call, so
        ' the headers and all keys target the same file.
        Dim sPath As String

        ' Everything from building the path onward sits inside one Try. A system ID that makes an
        ' invalid path, such as one with characters not allowed in a file name, therefore fails at
        ' the StreamWriter constructor and ends up in the message box below. The exception does
        ' not escape the click handler.
        Try
            ' The date is taken at save time and shown on the form before it is written, so the
            ' display and the file agree. CStr formats it in the current culture.
            txtDate.Text = CStr(Date.Now())
            ' The file name uses the system ID exactly as typed, while the sysid key below stores
            ' it lower-cased.
            sPath = Application.StartupPath & "\" & txtSystemID.Text & ".ini"
            ' Passing False truncates an existing file, so nothing from an earlier save survives
            ' and every key must be written again below.
            sWriter = New System.IO.StreamWriter(sPath, False)

            ' Every section header is laid down empty, in this order, before any key is written.
            ' The INIWrite calls below use exactly these section names.
            sWriter.WriteLine("[aperture]")
            ' Each header except the last is followed by one blank line. The file starts with
            ' thirteen section headers: aperture, config, dichroic, motor, objective0 to
            ' objective7, and servo.
            sWriter.WriteLine("")
            sWriter.WriteLine("[config]")
            sWriter.WriteLine("")
            sWriter.WriteLine("[dichroic]")
            sWriter.WriteLine("")
            sWriter.WriteLine("[motor]")
            sWriter.WriteLine("")
            sWriter.WriteLine("[objective0]")
            sWriter.WriteLine("")
            sWriter.WriteLine("[objective1]")
            sWriter.WriteLine("")
            sWriter.WriteLine("[objective2]")
            sWriter.WriteLine("")
            sWriter.WriteLine("[objective3]")
            sWriter.WriteLine("")
            sWriter.WriteLine("[objective4]")
            sWriter.WriteLine("")
            sWriter.WriteLine("[objective5]")
            sWriter.WriteLine("")
            sWriter.WriteLine("[objective6]")
            sWriter.WriteLine("")
            sWriter.WriteLine("[objective7]")
            sWriter.WriteLine("")
            ' [servo] is the last header and, unlike the others, has no blank line after it.
            sWriter.WriteLine("[servo]")

            ' The writer must be closed before INIWrite opens the same path. StreamWriter keeps
            ' the file open and lets other handles only read it until then.
            sWriter.Flush()
            ' Close releases the file. The sWriter field still refers to the closed writer
            ' afterwards, so a later use of it would need a new StreamWriter.
            sWriter.Close()

            ' Nine aperture names are written, keys name0 to name8, from apertureNames indices 0
            ' to 8 in order. If apertureNames has fewer than nine elements, the save stops at the
            ' first missing index and the catch reports it.
            For i = 0 To 8
                INIWrite(sPath, "aperture", "name" & i, apertureNames(i))
            Next

            ' sysid is stored lower-cased. A system ID typed as ABC is saved as abc under this key
            ' while the file itself is named ABC.ini.
            INIWrite(sPath, "config", "sysid", txtSystemID.Text.ToLower)
            ' ToLower on the date text changes only letters, such as a day-period designator in
            ' cultures that show one. Digits and separators are written exactly as they appear on
            ' the form.
            INIWrite(sPath, "config", "date", txtDate.Text.ToLower)

            ' The dichroic index is the servo's offset plus the slot. For example, servo3_0 is
            ' entry 15 because servos 0 and 1 take 4 entries each and servo 2 takes 7 (4 + 4 + 7 =
            ' 15).
            INIWrite(sPath, "dichroic", "servo0_0", dichroicNames(0))
            ' Servos 0 and 1 have four dichroic slots (_0 to _3) and servos 2 to 4 have seven (_0
            ' to _6). Keys and indices are listed by hand, so adding a slot to one servo means
            ' shifting every later index by one.
            INIWrite(sPath, "dichroic", "servo0_1", dichroicNames(1))
            INIWrite(sPath, "dichroic", "servo0_2", dichroicNames(2))
            INIWrite(sPath, "dichroic", "servo0_3", dichroicNames(3))
            INIWrite(sPath, "dichroic", "servo1_0", dichroicNames(4))
            INIWrite(sPath, "dichroic", "servo1_1", dichroicNames(5))
            INIWrite(sPath, "dichroic", "servo1_2", dichroicNames(6))
            INIWrite(sPath, "dichroic", "servo1_3", dichroicNames(7))
            ' Servo 2 starts at entry 8 = 4 + 4, the two four-slot servos before it.
            INIWrite(sPath, "dichroic", "servo2_0", dichroicNames(8))
            INIWrite(sPath, "dichroic", "servo2_1", dichroicNames(9))
            INIWrite(sPath, "dichroic", "servo2_2", dichroicNames(10))
            INIWrite(sPath, "dichroic", "servo2_3", dichroicNames(11))
            INIWrite(sPath, "dichroic", "servo2_4", dichroicNames(12))
            INIWrite(sPath, "dichroic", "servo2_5", dichroicNames(13))
            INIWrite(sPath, "dichroic", "servo2_6", dichroicNames(14))
            INIWrite(sPath, "dichroic", "servo3_0", dichroicNames(15))
            INIWrite(sPath, "dichroic", "servo3_1", dichroicNames(16))
            INIWrite(sPath, "dichroic", "servo3_2", dichroicNames(17))
            INIWrite(sPath, "dichroic", "servo3_3", dichroicNames(18))
            INIWrite(sPath, "dichroic", "servo3_4", dichroicNames(19))
            INIWrite(sPath, "dichroic", "servo3_5", dichroicNames(20))
            INIWrite(sPath, "dichroic", "servo3_6", dichroicNames(21))
            ' Servo 4 starts at 22 = 4 + 4 + 7 + 7. Its seven slots end at entry 28, the highest
            ' dichroic index written, so dichroicNames needs at least 29 entries.
            INIWrite(sPath, "dichroic", "servo4_0", dichroicNames(22))
            INIWrite(sPath, "dichroic", "servo4_1", dichroicNames(23))
            INIWrite(sPath, "dichroic", "servo4_2", dichroicNames(24))
            INIWrite(sPath, "dichroic", "servo4_3", dichroicNames(25))
            INIWrite(sPath, "dichroic", "servo4_4", dichroicNames(26))
            INIWrite(sPath, "dichroic", "servo4_5", dichroicNames(27))
            INIWrite(sPath, "dichroic", "servo4_6", dichroicNames(28))

            ' CStr on a Double uses the current culture's decimal separator, so these values parse
            ' back only under the same culture.
            INIWrite(sPath, "motor", "motor0_ac", CStr(motorPerformance(0, 0)))
            ' The first index is the motor and the second picks the key suffix: 0 ac, 1 sl, 2 ss,
            ' 3 pt, 4 dt, 5 fd. So motor0_sl reads motorPerformance(0, 1).
            INIWrite(sPath, "motor", "motor0_sl", CStr(motorPerformance(0, 1)))
            INIWrite(sPath, "motor", "motor0_ss", CStr(motorPerformance(0, 2)))
            INIWrite(sPath, "motor", "motor0_pt", CStr(motorPerformance(0, 3)))
            INIWrite(sPath, "motor", "motor0_dt", CStr(motorPerformance(0, 4)))
            INIWrite(sPath, "motor", "motor0_fd", CStr(motorPerformance(0, 5)))
            ' Motor 1 repeats the same six suffixes in the same order with first index 1. Only
            ' motors 0 and 1 are written, 12 keys in all.
            INIWrite(sPath, "motor", "motor1_ac", CStr(motorPerformance(1, 0)))
            INIWrite(sPath, "motor", "motor1_sl", CStr(motorPerformance(1, 1)))
            INIWrite(sPath, "motor", "motor1_ss", CStr(motorPerformance(1, 2)))
            INIWrite(sPath, "motor", "motor1_pt", CStr(motorPerformance(1, 3)))
            INIWrite(sPath, "motor", "motor1_dt", CStr(motorPerformance(1, 4)))
            INIWrite(sPath, "motor", "motor1_fd", CStr(motorPerformance(1, 5)))

            ' The index is objective × 18 + 2 × location + axis, where x is 0 and y is 1. For
            ' example, objective 2, location 3, y gives 36 + 7 = 43. The last index written is 7 ×
            ' 18 + 17 = 143.
            For i = 0 To 7
                ' Each objective gets nine locations, coord0 to coord8, each with an _x and a _y
                ' key. That gives 18 keys per objective section and 144 values across the eight
                ' sections.
                For iLocation = 0 To 8
                    ' The section name is built from i, so objective 5's coordinates land under
                    ' [objective5], matching a header laid down above. Location 8 x of objective 5
                    ' reads index 5 × 18 + 16 = 106.
                    INIWrite(sPath, "objective" & i, "coord" & iLocation & "_x", CStr(objectiveCoordinates(i * 18 + (2 * iLocation + 0))))
                    ' The y value always sits one index after its x value, so each location
                    ' occupies an adjacent pair in objectiveCoordinates. For example, location 8 y
                    ' of objective 5 is index 107.
                    INIWrite(sPath, "objective" & i, "coord" & iLocation & "_y", CStr(objectiveCoordinates(i * 18 + (2 * iLocation + 1))))
                Next
            Next

            ' Only slots 0 to 9 of each servo are written, followed by one _acc key per servo.
            For i = 0 To 5
                ' Six servos, 0 to 5, each get ten slot keys, 60 in all. For example, servo 2 slot
                ' 4 writes key servo2_pos4 from servoStoredDutyCycles(2, 4).
                For iPosition = 0 To 9
                    ' The values saved come from the local servoStoredDutyCycles array. The store
                    ' buttons below send a duty cycle to the controller without changing this
                    ' array, so a value stored that way reaches this file only if the array is
                    ' updated by some other code.
                    INIWrite(sPath, "servo", "servo" & i & "_pos" & iPosition, CStr(servoStoredDutyCycles(i, iPosition)))
                Next
                ' The _acc key follows the ten slot keys of the same servo.
                ' servoStoredAccelerations is indexed by the servo alone, 0 to 5.
                INIWrite(sPath, "servo", "servo" & i & "_acc", CStr(servoStoredAccelerations(i)))
            Next

            ' This runs only when every write succeeded. After an exception, control jumps to the
            ' catch and this call is skipped.
            AvertControlFocus()
        Catch ex As Exception
            ' A failure after the headers are closed leaves the file holding the headers and
            ' whatever keys were written up to that point. This message box is the only report of
            ' the failure.
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Button N acts on slot N of the servo in activeServoMarker. If neither mode button is
    ''' checked, nothing is sent to the controller and only the focus call runs.
    ''' </summary>
    Private Sub btnServoPosition0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition0.Click
        ' The calls run in order inside the Try. An exception from any controller call skips the
        ' remaining calls and AvertControlFocus, and goes straight to the message box.
        Try
            If (rboServoRecallPosition.Checked) Then
                ' Recall moves the servo first, then shows the duty cycle from
                ' servoStoredDutyCycles. The scroll bar and text box reflect the local array, not
                ' a value read back from the controller.
                clsC10.SetServoPosition(activeServoMarker, 0)
                ' In recall, the move command is sent before the scroll bar is touched. If the
                ' stored value lies outside the scroll bar's Minimum to Maximum range, setting
                ' Value throws after the servo has already been told to move, and the text box
                ' keeps its old text.
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 0)
                ' The text is derived from the scroll bar's Value, not from another read of the
                ' array, so the two controls always show the same number after a successful
                ' recall.
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                ' Store sends the scroll bar's current value as this slot's duty cycle. This
                ' method leaves servoStoredDutyCycles unchanged.
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 0, hsbServoDutyCycle.Value)
                ' These two read-back calls follow every store; their return values are not used
                ' in this method.
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            ' This runs after either branch and also when neither mode button is checked.
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Identical to slot 0 except for the literal 1, which appears in three places: the move, the
    ''' array column and the store. A change to the shared logic has to be repeated in all sixteen
    ''' position handlers.
    ''' </summary>
    Private Sub btnServoPosition1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition1.Click
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 1)
                ' activeServoMarker serves as both the row of servoStoredDutyCycles and the servo
                ' number passed to clsC10. Here it reads column 1 of the active servo's row.
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 1)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                ' Store sends the scroll bar value for slot 1 of the active servo. The value shown
                ' is whatever the scroll bar holds at the moment of the click.
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 1, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 2 handler. Only the literal 2 differs from slot 0.
    ''' </summary>
    Private Sub btnServoPosition2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition2.Click
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 2)
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 2)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                ' The slot argument here must match the button's number, or a store would program
                ' a different slot than the one pressed.
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 2, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 3 handler. Only the literal 3 differs from slot 0.
    ''' </summary>
    Private Sub btnServoPosition3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition3.Click
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 3)
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 3)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 3, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 4 handler. Recall of servo 2 through this button reads servoStoredDutyCycles(2, 4), the
    ''' value the save writes as servo2_pos4.
    ''' </summary>
    Private Sub btnServoPosition4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition4.Click
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 4)
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 4)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 4, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 5 handler. Only the literal 5 differs from slot 0.
    ''' </summary>
    Private Sub btnServoPosition5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition5.Click
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 5)
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 5)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 5, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 6 handler. Only the literal 6 differs from slot 0.
    ''' </summary>
    Private Sub btnServoPosition6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition6.Click
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 6)
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 6)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 6, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 7 handler. Only the literal 7 differs from slot 0.
    ''' </summary>
    Private Sub btnServoPosition7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition7.Click
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 7)
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 7)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 7, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 8 handler. Only the literal 8 differs from slot 0.
    ''' </summary>
    Private Sub btnServoPosition8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition8.Click
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 8)
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 8)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 8, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 9 is the highest slot whose stored duty cycle the save writes, as the servoN_pos9 key.
    ''' </summary>
    Private Sub btnServoPosition9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition9.Click
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 9)
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 9)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                ' As with every store, the duty cycle goes only to the controller.
                ' servoStoredDutyCycles(activeServoMarker, 9) keeps its previous value.
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 9, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if attached with AddHandler; the same
    ''' applies to slots 11 to 15 below. Its logic is otherwise the same as slots 0 to 9.
    ''' </summary>
    Private Sub btnServoPosition10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The order of the three calls matches the other handlers: move, then the scroll bar, then
        ' the text box in recall, and set, then two reads in store.
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 10)
                ' Column 10 is read here, but the save writes only columns 0 to 9. If
                ' servoStoredDutyCycles has fewer than 11 columns, this lookup throws after the
                ' move was sent, and the catch reports it.
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 10)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 10, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 11 handler. Like slots 10 to 15, it runs only when attached at run time.
    ''' </summary>
    Private Sub btnServoPosition11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 11)
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 11)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 11, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 12 handler. Only the literal 12 differs from slot 10.
    ''' </summary>
    Private Sub btnServoPosition12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 12)
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 12)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 12, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 13 handler. Only the literal 13 differs from slot 10.
    ''' </summary>
    Private Sub btnServoPosition13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 13)
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 13)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 13, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 14 handler. Only the literal 14 differs from slot 10.
    ''' </summary>
    Private Sub btnServoPosition14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 14)
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 14)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 14, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 15 is the highest column any handler reads, so recall through it needs at least 16
    ''' columns in servoStoredDutyCycles.
    ''' </summary>
    Private Sub btnServoPosition15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If (rboServoRecallPosition.Checked) Then
                clsC10.SetServoPosition(activeServoMarker, 15)
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 15)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
            ElseIf (rboServoStorePosition.Checked) Then
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 15, hsbServoDutyCycle.Value)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' The marker is set before the mode test, so it records the pressed coordinate even when
    ''' neither mode button is checked. Recall moves to the programmed location for that marker.
    ''' </summary>
    Private Sub btnStepperCoordinate0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStepperCoordinate0.Click
        ' An exception from either controller call skips AvertControlFocus and is shown in the
        ' message box. activeLocationMarker has already been set by then.
        Try
            ' activeLocationMarker is a form field, so this value stays after the click. Any other
            ' code that reads it sees the last coordinate button pressed, including one pressed
            ' with no mode checked.
            activeLocationMarker = 0
            If (rboStepperRecallPosition.Checked) Then
                ' The marker is passed rather than the literal 0, so this line reads the same in
                ' every coordinate handler. The first argument, 2, is also the same in each.
                clsC10.MoveMotorProgrammed(2, activeLocationMarker)
            ElseIf (rboStepperStoreCoordinate.Checked) Then
                ' Store programs the current location into this slot, then reads it back; the
                ' result of the read-back is not kept here.
                clsC10.ProgramMotorLocation(activeLocationMarker, String.Empty)
                ' The read-back uses the same marker just programmed, so it queries the slot that
                ' was written.
                clsC10.GetProgrammedMotorLocation(activeLocationMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Coordinate 1 handler. It differs from coordinate 0 only in the value given to
    ''' activeLocationMarker.
    ''' </summary>
    Private Sub btnStepperCoordinate1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStepperCoordinate1.Click
        Try
            activeLocationMarker = 1
            If (rboStepperRecallPosition.Checked) Then
                clsC10.MoveMotorProgrammed(2, activeLocationMarker)
            ElseIf (rboStepperStoreCoordinate.Checked) Then
                ' Store programs slot 1 and reads it back. Neither call changes
                ' objectiveCoordinates, which the save writes.
                clsC10.ProgramMotorLocation(activeLocationMarker, String.Empty)
                clsC10.GetProgrammedMotorLocation(activeLocationMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Coordinate 2 is the last coordinate button here, although each objective section in the save
    ''' holds nine locations, taken from objectiveCoordinates.
    ''' </summary>
    Private Sub btnStepperCoordinate2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStepperCoordinate2.Click
        Try
            activeLocationMarker = 2
            If (rboStepperRecallPosition.Checked) Then
                clsC10.MoveMotorProgrammed(2, activeLocationMarker)
            ElseIf (rboStepperStoreCoordinate.Checked) Then
                clsC10.ProgramMotorLocation(activeLocationMarker, String.Empty)
                ' As in the other coordinate handlers, the read-back result is discarded, and the
                ' focus call follows only when no exception occurred.
                clsC10.GetProgrammedMotorLocation(activeLocationMarker)
            End If

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

End Class
