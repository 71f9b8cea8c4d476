' Event handlers for the main window that turn clicks, scroll-bar releases and radio-button
' changes into calls on clsC10, for stepper coordinates stored per objective and for servo
' positions, duty cycle and acceleration. The handlers share form-level state:
' activeObjectiveMarker, activeLocationMarker and activeServoMarker hold the objective, location
' and servo that the next clsC10 call targets, and each handler sets the marker right before the
' call. frmMain_Load sets blnReady only after setting up the connection combo box, and every
' radio-button handler does nothing until blnReady is set. Most store and set calls are followed
' by a Get call on clsC10 for the same index. Each handler catches every exception and shows its
' message and stack trace in a message box, so no error leaves an event.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Stepper Motor (i.e. Objective Lenses and Apertures) Code"

#Region "Coordinate Recall and Storage Buttons"

    ''' <summary>
    ''' Acts on stepper location 3 in one of two modes. The mode comes from the recall and store
    ''' radio buttons when the click happens, not from the button's caption. If neither radio button
    ''' is checked, only the marker changes.
    ''' </summary>
    Private Sub btnStepperCoordinate3_Click(sender As Object, e As EventArgs) Handles btnStepperCoordinate3.Click
        Try
            ' The shared marker is set before the branch, so it stays at 3 even if the clsC10 call
            ' that follows throws.
            activeLocationMarker = 3
            If rboStepperRecallPosition.Checked Then
                ' Recall passes the constant 2 as the first argument and the location index as the
                ' second. The same pair of arguments is used for every coordinate button.
                clsC10.MoveMotorProgrammed(2, activeLocationMarker)
            ElseIf rboStepperStoreCoordinate.Checked Then
                ' Store mode passes String.Empty as the second argument.
                ' GetProgrammedMotorLocation then reads the same index back, right after the
                ' write.
                clsC10.ProgramMotorLocation(activeLocationMarker, String.Empty)
                clsC10.GetProgrammedMotorLocation(activeLocationMarker)
            End If
            ' Called at the end of nearly every handler here, after the hardware calls. It is
            ' skipped when an exception jumps to the Catch.
            AvertControlFocus()
        Catch ex As Exception
            ' Shows the message and the full stack trace in one box. The handler then returns
            ' normally, so any state set earlier in the Try stays as it was.
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Location 4 version of the coordinate handler. It follows the same recall, or
    ''' store-then-read-back, order as the other buttons.
    ''' </summary>
    Private Sub btnStepperCoordinate4_Click(sender As Object, e As EventArgs) Handles btnStepperCoordinate4.Click
        Try
            activeLocationMarker = 4
            If rboStepperRecallPosition.Checked Then
                clsC10.MoveMotorProgrammed(2, activeLocationMarker)
            ElseIf rboStepperStoreCoordinate.Checked Then
                clsC10.ProgramMotorLocation(activeLocationMarker, String.Empty)
                clsC10.GetProgrammedMotorLocation(activeLocationMarker)
            End If
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Location 5. Only the index written to activeLocationMarker differs from the neighbouring
    ''' handlers.
    ''' </summary>
    Private Sub btnStepperCoordinate5_Click(sender As Object, e As EventArgs) Handles btnStepperCoordinate5.Click
        Try
            activeLocationMarker = 5
            If rboStepperRecallPosition.Checked Then
                clsC10.MoveMotorProgrammed(2, activeLocationMarker)
            ElseIf rboStepperStoreCoordinate.Checked Then
                clsC10.ProgramMotorLocation(activeLocationMarker, String.Empty)
                clsC10.GetProgrammedMotorLocation(activeLocationMarker)
            End If
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Location 6. If neither radio button is checked, only the marker changes and
    ''' AvertControlFocus runs.
    ''' </summary>
    Private Sub btnStepperCoordinate6_Click(sender As Object, e As EventArgs) Handles btnStepperCoordinate6.Click
        Try
            activeLocationMarker = 6
            If rboStepperRecallPosition.Checked Then
                clsC10.MoveMotorProgrammed(2, activeLocationMarker)
            ElseIf rboStepperStoreCoordinate.Checked Then
                clsC10.ProgramMotorLocation(activeLocationMarker, String.Empty)
                clsC10.GetProgrammedMotorLocation(activeLocationMarker)
            End If
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub


    ''' <summary>
    ''' Location 7. Store mode reads the slot back right after programming it.
    ''' </summary>
    Private Sub btnStepperCoordinate7_Click(sender As Object, e As EventArgs) Handles btnStepperCoordinate7.Click
        Try
            activeLocationMarker = 7
            If rboStepperRecallPosition.Checked Then
                clsC10.MoveMotorProgrammed(2, activeLocationMarker)
            ElseIf rboStepperStoreCoordinate.Checked Then
                clsC10.ProgramMotorLocation(activeLocationMarker, String.Empty)
                clsC10.GetProgrammedMotorLocation(activeLocationMarker)
            End If
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Location 8, the highest index that btnStoreCoordinates writes in its 0 to 8 loop.
    ''' </summary>
    Private Sub btnStepperCoordinate8_Click(sender As Object, e As EventArgs) Handles btnStepperCoordinate8.Click
        Try
            activeLocationMarker = 8
            If rboStepperRecallPosition.Checked Then
                clsC10.MoveMotorProgrammed(2, activeLocationMarker)
            ElseIf rboStepperStoreCoordinate.Checked Then
                clsC10.ProgramMotorLocation(activeLocationMarker, String.Empty)
                clsC10.GetProgrammedMotorLocation(activeLocationMarker)
            End If
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Writes all nine calculated aperture locations for the current objective in one batch, but
    ''' only after the calculator has run and the user confirms the overwrite.
    ''' </summary>
    Private Sub btnStoreCoordinates_Click(sender As Object, e As EventArgs) Handles btnStoreCoordinates.Click
        Dim result As System.Windows.Forms.DialogResult
        Dim locationCount As Integer

        Try
            ' blnCoordinatesCalculated is maintained elsewhere. While it is False, the handler
            ' only shows the warning and stores nothing.
            If blnCoordinatesCalculated = False Then
                System.Windows.Forms.MessageBox.Show("Coordinates need to be calculated first!", "Coordinate Calculator", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation, System.Windows.Forms.MessageBoxDefaultButton.Button1)
            Else
                ' The prompt names activeObjectiveMarker, the objective most recently chosen
                ' through the rboObjective handlers. Answering No skips the whole write.
                result = System.Windows.Forms.MessageBox.Show("Overwrite stored coordinates for Objective " & activeObjectiveMarker & "?", "Coordinate Calculator", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Exclamation, System.Windows.Forms.MessageBoxDefaultButton.Button1)
                If (result = System.Windows.Forms.DialogResult.Yes) Then
                    ' Repaints the form before the loop so the dialog's area is redrawn while the
                    ' loop's calls run.
                    Me.Refresh()
                    ' Covers locations 0 through 8 inclusive, nine slots. Afterwards
                    ' activeLocationMarker is left at 8, or at the index that failed if a call
                    ' throws partway.
                    For locationCount = 0 To 8 Step 1
                        activeLocationMarker = locationCount
                        ' Row 0 and row 1 of calculatedApertureCoordinates give the two values for
                        ' each location column. For example, location 4 sends
                        ' calculatedApertureCoordinates(0, 4) and (1, 4). The array must have at
                        ' least nine columns, or index 8 throws and slots 0 through 7 stay
                        ' written.
                        clsC10.ProgramMotorLocationAlt(activeLocationMarker, calculatedApertureCoordinates(0, locationCount), calculatedApertureCoordinates(1, locationCount), String.Empty)
                        ' Reads each slot back inside the loop, right after writing it, rather
                        ' than once at the end.
                        clsC10.GetProgrammedMotorLocation(activeLocationMarker)
                    Next locationCount
                End If
            End If
            ' Runs on every path that does not throw: the not-calculated warning, a No answer, and
            ' a finished write.
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

#End Region

#End Region

#Region "Servo Motor (i.e. Flipper Motors) Code"

#Region "Position Recall and Storage Buttons"

    ''' <summary>
    ''' Batch write of the ten calculated servo positions for the selected servo, gated and
    ''' confirmed the same way as the coordinate batch.
    ''' </summary>
    Private Sub btnStorePositions_Click(sender As Object, e As EventArgs) Handles btnStorePositions.Click
        Dim result As System.Windows.Forms.DialogResult
        Dim positionCount As Integer

        Try
            ' blnPositionsCalculated is set outside this file. When it is False, nothing is sent.
            If blnPositionsCalculated = False Then
                System.Windows.Forms.MessageBox.Show("Positions need to be calculated first!", "Position Calculator", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation, System.Windows.Forms.MessageBoxDefaultButton.Button1)
            Else
                ' activeServoMarker comes from the last servo radio selection or from the
                ' acceleration scroll bar.
                result = System.Windows.Forms.MessageBox.Show("Overwrite stored positions for Servo " & activeServoMarker & "?", "Position Calculator", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Exclamation, System.Windows.Forms.MessageBoxDefaultButton.Button1)
                If (result = System.Windows.Forms.DialogResult.Yes) Then
                    ' Repaints the form before the series of hardware calls.
                    Me.Refresh()
                    ' Positions 0 through 9 inclusive, ten values, so calculatedServoPositions
                    ' must hold at least ten elements. If one call fails, the earlier positions
                    ' stay written.
                    For positionCount = 0 To 9 Step 1
                        clsC10.SetServoPositionDutyCycle(activeServoMarker, positionCount, calculatedServoPositions(positionCount))
                    Next positionCount
                    ' Unlike the coordinate batch, the read back happens once for the whole servo
                    ' after the loop, not per position.
                    clsC10.GetServoPositionDutyCycle(activeServoMarker)
                End If
            End If
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

#End Region

#End Region


    ''' <summary>
    ''' Only moves focus away from the combo box. The chosen index is not acted on here. This also
    ''' fires when frmMain_Load sets SelectedIndex, before blnReady is True.
    ''' </summary>
    Private Sub cboConnectionMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboConnectionMethod.SelectedIndexChanged
        Try

            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Startup: sets the window caption, selects the first connection method, then opens the
    ''' radio-button handlers by setting blnReady.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' AssemblyInfo supplies Title, which becomes the form caption.
            Dim AppInfo As New AssemblyInfo

            Me.Text = AppInfo.Title

            ' Setting SelectedIndex raises cboConnectionMethod_SelectedIndexChanged synchronously,
            ' before the next line runs.
            cboConnectionMethod.SelectedIndex = 0

            ' The rbo handlers test this flag. Any CheckedChanged raised before this point,
            ' including during form construction, is ignored.
            blnReady = True

            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the duty cycle only when the scroll ends, so dragging produces one clsC10 call rather
    ''' than one per scroll step. The empty parameter list relies on Visual Basic's relaxed delegate
    ''' matching for Handles.
    ''' </summary>
    Private Sub hsbServoDutyCycle_EndScroll() Handles hsbServoDutyCycle.EndScroll
        Try

            ' Uses activeServoMarker as it stands. Unlike the acceleration handler, this one does
            ' not re-read the servo radio buttons first.
            clsC10.SetServoDutyCycle(activeServoMarker, hsbServoDutyCycle.Value)

            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Fires on every scroll step and only updates the displayed value, so the text box follows the
    ''' drag while the hardware is updated at EndScroll.
    ''' </summary>
    Private Sub hsbServoDutyCycle_Scroll() Handles hsbServoDutyCycle.Scroll
        Try
            ' FormatLength is given 3 and the scroll-bar value; its result replaces the text box
            ' contents.
            txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the acceleration value when the scroll ends, after re-deriving the target servo from
    ''' the radio buttons.
    ''' </summary>
    Private Sub hsbServoAcceleration_EndScroll() Handles hsbServoAcceleration.EndScroll
        Try
            ' Checks the radio buttons in order 0 to 5. If none is checked, activeServoMarker
            ' keeps its previous value. Unlike the rboServo handlers, this does not depend on
            ' blnReady.
            If (rboServo0.Checked = True) Then
                activeServoMarker = 0
            ElseIf (rboServo1.Checked = True) Then
                activeServoMarker = 1
            ElseIf (rboServo2.Checked = True) Then
                activeServoMarker = 2
            ElseIf (rboServo3.Checked = True) Then
                activeServoMarker = 3
            ElseIf (rboServo4.Checked = True) Then
                activeServoMarker = 4
            ElseIf (rboServo5.Checked = True) Then
                activeServoMarker = 5
            End If

            ' Writes the acceleration for the chosen servo.
            clsC10.SetServoAcceleration(activeServoMarker, hsbServoAcceleration.Value)
            ' Reads back through GetServoDutyChangeRate, the same Get call the servo radio
            ' handlers use, for the servo just written.
            clsC10.GetServoDutyChangeRate(activeServoMarker)

            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Display-only counterpart of the acceleration EndScroll, formatted with FormatLength and 3
    ''' like the duty-cycle text.
    ''' </summary>
    Private Sub hsbServoAcceleration_Scroll() Handles hsbServoAcceleration.Scroll
        Try
            txtServoAcceleration.Text = FormatLength(3, hsbServoAcceleration.Value)

            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Drives the repeat timer from the numeric box. Zero stops it; any other value restarts the
    ''' repeat statistics and the timer.
    ''' </summary>
    Private Sub numRepeatInterval_ValueChanged(sender As Object, e As EventArgs) Handles numRepeatInterval.ValueChanged

        Try
            ' Zero means stop. The counters and text boxes keep their last values so the finished
            ' run stays visible.
            If (numRepeatInterval.Value = 0) Then
                tmrRepeatInterval.Enabled = False
            Else
                ' Resets the run. repeatCount and repeatStart are form-level fields that the
                ' timer's own handler is expected to advance.
                repeatCount = 0

                ' Captures the local wall-clock start of the new run. txtRepeatStart shows it
                ' through Date-to-String conversion in the current culture.
                repeatStart = Date.Now

                txtRepeatCount.Text = repeatCount
                txtRepeatDuration.Text = ""
                txtRepeatLast.Text = ""
                ' repeatCount and repeatStart go into Text by implicit conversion, which needs
                ' Option Strict Off.
                txtRepeatStart.Text = repeatStart

                ' Disabling before changing Interval and enabling afterwards restarts the
                ' countdown, so the first tick after a change comes one full new interval later.
                tmrRepeatInterval.Enabled = False
                ' Convert.ToInt32 on a Decimal rounds to the nearest integer, with ties going to
                ' the even one: 250.5 becomes 250 and 251.5 becomes 252.
                tmrRepeatInterval.Interval = Convert.ToInt32(numRepeatInterval.Value)
                tmrRepeatInterval.Enabled = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub


    ''' <summary>
    ''' Selects objective 0 and refreshes its nine stored locations from clsC10.
    ''' </summary>
    Private Sub rboObjective0_CheckedChanged(sender As Object, e As EventArgs) Handles rboObjective0.CheckedChanged
        Dim locationCount As Integer

        Try
            ' CheckedChanged fires for both the button being cleared and the one being set, so the
            ' Checked test limits the work to the newly selected objective. Uses And rather than
            ' AndAlso, so both sides are always evaluated.
            If (blnReady = True And rboObjective0.Checked = True) Then
                activeObjectiveMarker = 0
                ' Sets the objective index first, so the GetProgrammedMotorLocation calls that
                ' follow belong to this objective.
                clsC10.SetObjectiveLensIndex(activeObjectiveMarker)
                ' Reads locations 0 through 8 one at a time. The loop leaves activeLocationMarker
                ' at 8.
                For locationCount = 0 To 8 Step 1
                    activeLocationMarker = locationCount
                    clsC10.GetProgrammedMotorLocation(activeLocationMarker)
                Next locationCount

            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Objective 1. Same set-index-then-read-nine-locations sequence.
    ''' </summary>
    Private Sub rboObjective1_CheckedChanged(sender As Object, e As EventArgs) Handles rboObjective1.CheckedChanged
        Dim locationCount As Integer

        Try
            If (blnReady = True And rboObjective1.Checked = True) Then
                activeObjectiveMarker = 1
                clsC10.SetObjectiveLensIndex(activeObjectiveMarker)

                For locationCount = 0 To 8 Step 1
                    activeLocationMarker = locationCount
                    clsC10.GetProgrammedMotorLocation(activeLocationMarker)
                Next locationCount

            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Objective 2. The blnReady guard keeps startup radio changes from reaching clsC10.
    ''' </summary>
    Private Sub rboObjective2_CheckedChanged(sender As Object, e As EventArgs) Handles rboObjective2.CheckedChanged
        Dim locationCount As Integer

        Try
            If (blnReady = True And rboObjective2.Checked = True) Then
                activeObjectiveMarker = 2
                clsC10.SetObjectiveLensIndex(activeObjectiveMarker)

                For locationCount = 0 To 8 Step 1
                    activeLocationMarker = locationCount
                    clsC10.GetProgrammedMotorLocation(activeLocationMarker)
                Next locationCount

            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Objective 3. A failure partway through the read loop leaves activeLocationMarker at the
    ''' failing index.
    ''' </summary>
    Private Sub rboObjective3_CheckedChanged(sender As Object, e As EventArgs) Handles rboObjective3.CheckedChanged
        Dim locationCount As Integer

        Try
            If (blnReady = True And rboObjective3.Checked = True) Then
                activeObjectiveMarker = 3
                clsC10.SetObjectiveLensIndex(activeObjectiveMarker)

                For locationCount = 0 To 8 Step 1
                    activeLocationMarker = locationCount
                    clsC10.GetProgrammedMotorLocation(activeLocationMarker)
                Next locationCount

            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Objective 4. Changing this selection also changes which objective btnStoreCoordinates names
    ''' and overwrites.
    ''' </summary>
    Private Sub rboObjective4_CheckedChanged(sender As Object, e As EventArgs) Handles rboObjective4.CheckedChanged
        Dim locationCount As Integer

        Try
            If (blnReady = True And rboObjective4.Checked = True) Then
                activeObjectiveMarker = 4
                clsC10.SetObjectiveLensIndex(activeObjectiveMarker)

                For locationCount = 0 To 8 Step 1
                    activeLocationMarker = locationCount
                    clsC10.GetProgrammedMotorLocation(activeLocationMarker)
                Next locationCount

            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub


    ''' <summary>
    ''' Objective 5. The same nine-slot read-back as the other objective handlers.
    ''' </summary>
    Private Sub rboObjective5_CheckedChanged(sender As Object, e As EventArgs) Handles rboObjective5.CheckedChanged
        Dim locationCount As Integer

        Try
            If (blnReady = True And rboObjective5.Checked = True) Then
                activeObjectiveMarker = 5
                clsC10.SetObjectiveLensIndex(activeObjectiveMarker)

                For locationCount = 0 To 8 Step 1
                    activeLocationMarker = locationCount
                    clsC10.GetProgrammedMotorLocation(activeLocationMarker)
                Next locationCount
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Objective 6. Only the index given to SetObjectiveLensIndex differs.
    ''' </summary>
    Private Sub rboObjective6_CheckedChanged(sender As Object, e As EventArgs) Handles rboObjective6.CheckedChanged
        Dim locationCount As Integer

        Try
            If (blnReady = True And rboObjective6.Checked = True) Then
                activeObjectiveMarker = 6
                clsC10.SetObjectiveLensIndex(activeObjectiveMarker)

                For locationCount = 0 To 8 Step 1
                    activeLocationMarker = locationCount
                    clsC10.GetProgrammedMotorLocation(activeLocationMarker)
                Next locationCount
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' Objective 7, the highest objective index handled here.
    ''' </summary>
    Private Sub rboObjective7_CheckedChanged(sender As Object, e As EventArgs) Handles rboObjective7.CheckedChanged
        Dim locationCount As Integer

        Try
            If (blnReady = True And rboObjective7.Checked = True) Then
                activeObjectiveMarker = 7
                clsC10.SetObjectiveLensIndex(activeObjectiveMarker)

                For locationCount = 0 To 8 Step 1
                    activeLocationMarker = locationCount
                    clsC10.GetProgrammedMotorLocation(activeLocationMarker)
                Next locationCount
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub


    ''' <summary>
    ''' Relabels the nine stepper coordinate buttons, 0 through 8, with btnStringStore. This is
    ''' cosmetic: the click handlers read rboStepperStoreCoordinate directly.
    ''' </summary>
    Private Sub rboStepperStoreCoordinate_CheckedChanged(sender As Object, e As EventArgs) Handles rboStepperStoreCoordinate.CheckedChanged
        Try
            If (blnReady = True And rboStepperStoreCoordinate.Checked = True) Then
                btnStepperCoordinate0.ButtonText = btnStringStore
                btnStepperCoordinate1.ButtonText = btnStringStore
                btnStepperCoordinate2.ButtonText = btnStringStore
                btnStepperCoordinate3.ButtonText = btnStringStore
                btnStepperCoordinate4.ButtonText = btnStringStore
                btnStepperCoordinate5.ButtonText = btnStringStore
                btnStepperCoordinate6.ButtonText = btnStringStore
                btnStepperCoordinate7.ButtonText = btnStringStore
                btnStepperCoordinate8.ButtonText = btnStringStore
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Relabels the same nine stepper buttons for recall mode when that radio button becomes
    ''' checked after startup.
    ''' </summary>
    Private Sub rboStepperRecallPosition_CheckedChanged(sender As Object, e As EventArgs) Handles rboStepperRecallPosition.CheckedChanged
        Try
            If (blnReady = True And rboStepperRecallPosition.Checked = True) Then
                btnStepperCoordinate0.ButtonText = btnStringRecall
                btnStepperCoordinate1.ButtonText = btnStringRecall
                btnStepperCoordinate2.ButtonText = btnStringRecall
                btnStepperCoordinate3.ButtonText = btnStringRecall
                btnStepperCoordinate4.ButtonText = btnStringRecall
                btnStepperCoordinate5.ButtonText = btnStringRecall
                btnStepperCoordinate6.ButtonText = btnStringRecall
                btnStepperCoordinate7.ButtonText = btnStringRecall
                btnStepperCoordinate8.ButtonText = btnStringRecall
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Relabels the ten servo position buttons, 0 through 9, with btnStringRecall. The servo set
    ''' has one more button than the stepper set.
    ''' </summary>
    Private Sub rboServoRecallPosition_CheckedChanged(sender As Object, e As EventArgs) Handles rboServoRecallPosition.CheckedChanged
        Try
            If (blnReady = True And rboServoRecallPosition.Checked = True) Then
                btnServoPosition0.ButtonText = btnStringRecall
                btnServoPosition1.ButtonText = btnStringRecall
                btnServoPosition2.ButtonText = btnStringRecall
                btnServoPosition3.ButtonText = btnStringRecall
                btnServoPosition4.ButtonText = btnStringRecall
                btnServoPosition5.ButtonText = btnStringRecall
                btnServoPosition6.ButtonText = btnStringRecall
                btnServoPosition7.ButtonText = btnStringRecall
                btnServoPosition8.ButtonText = btnStringRecall
                btnServoPosition9.ButtonText = btnStringRecall
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Servo counterpart of the store-mode relabel, again covering the ten position buttons.
    ''' </summary>
    Private Sub rboServoStorePosition_CheckedChanged(sender As Object, e As EventArgs) Handles rboServoStorePosition.CheckedChanged
        Try
            If (blnReady = True And rboServoStorePosition.Checked = True) Then
                btnServoPosition0.ButtonText = btnStringStore
                btnServoPosition1.ButtonText = btnStringStore
                btnServoPosition2.ButtonText = btnStringStore
                btnServoPosition3.ButtonText = btnStringStore
                btnServoPosition4.ButtonText = btnStringStore
                btnServoPosition5.ButtonText = btnStringStore
                btnServoPosition6.ButtonText = btnStringStore
                btnServoPosition7.ButtonText = btnStringStore
                btnServoPosition8.ButtonText = btnStringStore
                btnServoPosition9.ButtonText = btnStringStore
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Selects servo 0 and reads its stored position duty cycles and its change rate from clsC10.
    ''' </summary>
    Private Sub rboServo0_CheckedChanged(sender As Object, e As EventArgs) Handles rboServo0.CheckedChanged
        Try
            If (blnReady = True And rboServo0.Checked = True) Then
                activeServoMarker = 0
                ' The position read comes before the change-rate read. Both use the marker set on
                ' the line above.
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Servo 1. The same two read calls after the marker is updated.
    ''' </summary>
    Private Sub rboServo1_CheckedChanged(sender As Object, e As EventArgs) Handles rboServo1.CheckedChanged
        Try
            If (blnReady = True And rboServo1.Checked = True) Then
                activeServoMarker = 1
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Servo 2. Also sets the servo that hsbServoDutyCycle_EndScroll will write to next.
    ''' </summary>
    Private Sub rboServo2_CheckedChanged(sender As Object, e As EventArgs) Handles rboServo2.CheckedChanged
        Try
            If (blnReady = True And rboServo2.Checked = True) Then
                activeServoMarker = 2
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Servo 3. Ignored until blnReady is set in frmMain_Load.
    ''' </summary>
    Private Sub rboServo3_CheckedChanged(sender As Object, e As EventArgs) Handles rboServo3.CheckedChanged
        Try
            If (blnReady = True And rboServo3.Checked = True) Then
                activeServoMarker = 3
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Servo 4. Only the newly checked button acts, not the one being cleared.
    ''' </summary>
    Private Sub rboServo4_CheckedChanged(sender As Object, e As EventArgs) Handles rboServo4.CheckedChanged
        Try
            If (blnReady = True And rboServo4.Checked = True) Then
                activeServoMarker = 4
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Servo 5, the last servo that both these handlers and hsbServoAcceleration_EndScroll
    ''' recognise.
    ''' </summary>
    Private Sub rboServo5_CheckedChanged(sender As Object, e As EventArgs) Handles rboServo5.CheckedChanged
        Try
            If (blnReady = True And rboServo5.Checked = True) Then
                activeServoMarker = 5
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
                clsC10.GetServoDutyChangeRate(activeServoMarker)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub


End Class
