Imports dragonGB
Imports dragonGL
Imports System.Drawing.Drawing2D
Imports Confocal_Control.clsConfocal10

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'THIS REGION OF CODE ALIGNS APERTURES USING A TRIANGULATION SCHEME

    Private Sub btnCalculateApertureCoordinates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculateApertureCoordinates.Click
        'This code calulates the requisite motor positions for centering
        'apertures
        Try
            ' CHANGE THESE VALUES TO ADJUST THE CALCULATION
            ' d1 is the short vector magnitude (perpendicular to short side of Delta (the larger 30 degree triangle))
            ' d2 is the long vector magnitude (perpendicular to long side of delta (the larger 30 degree triangle))
            ' Measured in motor counts
            Dim d1 As Double = 2500
            ' d2 is the spacing between the A to D row and the parallel E to H row; d1 is the
            ' spacing between neighbours within a row.
            Dim d2 As Double = 2500

            ' L2 is the short leg of the larger 30 degree triangle between apertures
            ' Dont change these values unless you have measured them

            Dim L2 As Double = 6626
            ' With L1 = 6000 and L2 = 6626, atan(L1 / L2) is about 0.736 rad (42.2°). The
            ' hypotenuse c = L2 / cos of that angle equals √(L1² + L2²), about 8939 counts, and is
            ' the distance from A to aperture I.
            Dim L1 As Double = 6000

            ' CHANGE THE VALUES IN THE GUI TO THE PROPER MOTOR 0 AND MOTOR 1 COORDINATES AT APERTURES A AND D 
            ' Aperture A: 30 microns
            ' Aperture D: 80 microns
            ' ONLY THEN RUN THE ALIGNMENT CALCULATOR -- NOTHING ELSE MATTERS

            ' Collect the initial and final coordinates from the GUI and assign them to variables
            Dim xa, ya, xc, yc As Double
            ' CType from String throws on empty or non-numeric text; the Catch below reports it
            ' before anything is cleared.
            xa = CType(txtApertureAMotor0.Text, Double)
            ya = CType(txtApertureAMotor1.Text, Double)

            xc = CType(txtApertureDMotor0.Text, Double)
            yc = CType(txtApertureDMotor1.Text, Double)

            ' Equal motor 0 values are refused
            If xa = xc Then
                MessageBox.Show("Cannot have the same values for Motor 0 (x)!", "Coordinate Calculator", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                ' This returns before the listbox is cleared and before the flag is set, so the
                ' previous results stay on screen and stay valid.
                Return
            End If

            ' Clear the coordinate calculator listbox
            lstApertureCoordinateCalculator.Items.Clear()

            ' Establish the factors to be calculated as part of the triangle calculations
            Dim m, x_t As Double

            '
            ' SECTION CONTAINING THE CALCULATION
            '
            ' m is the angle of the line of sight from aperture A to aperture D
            m = Math.Atan2(yc - ya, xc - xa) 'The angle from A toward D, in any quadrant

            ' Step 1a: Calculate alpha, the angle of the larger triangle
            x_t = Math.Atan(L1 / L2)

            ' Variable that carries the value alpha - m by slope addition
            Dim k, c As Double
            k = x_t - m

            ' Step 2a: Get the hypotenuse of the larger triangle, hyp = adjacent / cos(alpha)
            c = L2 / Math.Cos(x_t)

            ' Return the coordinates to display to the device
            Dim p(1), q(1), r(1), s(1), t(1), u(1), v(1), k1(1), l(1) As Double
            ' Base point x and y (primary aperture)
            p(0) = xa
            p(1) = ya

            ' Base aperture (LOC0)
            calculatedApertureCoordinates(0, 0) = CType(p(0), Integer) 'Motor 0
            ' CType to Integer rounds half to even (2.5 → 2, 3.5 → 4) and throws OverflowException
            ' outside the Int32 range. The array is indexed (motor, location) and must be at least
            ' (1, 8) before this runs.
            calculatedApertureCoordinates(1, 0) = CType(p(1), Integer) 'Motor 1

            ' Add formatted coordinates to the listbox

            UpdateApertureCoordinateCalculatorListBox(0, "Aperture A (30" & Chr(181) & "m) = (" & FormatLength(0, p(0)) & "," & FormatLength(0, p(1)) & ")")


            ' Secondary aperture (LOC+1) -- Long vector
            q(0) = xa + (1 * d1 * Math.Cos(m))
            ' Math.Atan2 keeps the quadrant, so the A→D row advances toward the entered D. For
            ' example, A = (1000, 2000) and D entered at (9000, 2000) give m = 0, so B = (3500,
            ' 2000), C = (6000, 2000) and D = (8500, 2000).
            q(1) = ya + (1 * d1 * Math.Sin(m))

            calculatedApertureCoordinates(0, 1) = CType(q(0), Integer) 'Motor 0
            calculatedApertureCoordinates(1, 1) = CType(q(1), Integer) 'Motor 1

            ' Add formatted coordinates to the listbox
            UpdateApertureCoordinateCalculatorListBox(0, "Aperture B (45" & Chr(181) & "m) = (" & FormatLength(0, q(0)) & "," & FormatLength(0, q(1)) & ")")

            ' Secondary aperture (LOC+2)
            r(0) = xa + (2 * d1 * Math.Cos(m))
            r(1) = ya + (2 * d1 * Math.Sin(m))

            calculatedApertureCoordinates(0, 2) = CType(r(0), Integer) 'Motor 0
            calculatedApertureCoordinates(1, 2) = CType(r(1), Integer) 'Motor 1

            ' Add formatted coordinates to the listbox
            UpdateApertureCoordinateCalculatorListBox(0, "Aperture C (60" & Chr(181) & "m) = (" & FormatLength(0, r(0)) & "," & FormatLength(0, r(1)) & ")")

            ' Secondary aperture (LOC+3)
            s(0) = xa + (3 * d1 * Math.Cos(m))
            ' The entered D only sets the direction m; its distance from A is not used. This D is
            ' therefore always 3 × d1 = 7500 counts from A along that line, and can differ from
            ' the D coordinates typed in.
            s(1) = ya + (3 * d1 * Math.Sin(m))

            calculatedApertureCoordinates(0, 3) = CType(s(0), Integer) 'Motor 0
            calculatedApertureCoordinates(1, 3) = CType(s(1), Integer) 'Motor 1

            ' Add formatted coordinates to the listbox
            UpdateApertureCoordinateCalculatorListBox(0, "Aperture D (80" & Chr(181) & "m) = (" & FormatLength(0, s(0)) & "," & FormatLength(0, s(1)) & ")")

            ' Represents translation from aperture A by a height of d2 -- a line perpendicular to the line of sight
            t(0) = xa + (1 * d2 * Math.Sin(m))
            ' (sin m, −cos m) is the row direction turned 90° clockwise, so E to H form a row
            ' parallel to A to D, d2 counts away. With m = 0 and A = (1000, 2000), E is (1000,
            ' −500); negative counts are not rejected.
            t(1) = ya - (1 * d2 * Math.Cos(m))

            calculatedApertureCoordinates(0, 4) = CType(t(0), Integer) 'Motor 0
            calculatedApertureCoordinates(1, 4) = CType(t(1), Integer) 'Motor 1

            ' Add formatted coordinates to the listbox
            UpdateApertureCoordinateCalculatorListBox(0, "Aperture E (100" & Chr(181) & "m) = (" & FormatLength(0, t(0)) & "," & FormatLength(0, t(1)) & ")")


            ' Secondary apertures (LOC+5)
            u(0) = t(0) + (1 * d1 * Math.Cos(m))
            u(1) = t(1) + (1 * d1 * Math.Sin(m))

            calculatedApertureCoordinates(0, 5) = CType(u(0), Integer) 'Motor 0
            calculatedApertureCoordinates(1, 5) = CType(u(1), Integer) 'Motor 1

            ' Add formatted coordinates to the listbox
            UpdateApertureCoordinateCalculatorListBox(0, "Aperture F (120" & Chr(181) & "m) = (" & FormatLength(0, u(0)) & "," & FormatLength(0, u(1)) & ")")

            ' Secondary aperture (LOC+6)
            v(0) = t(0) + (2 * d1 * Math.Cos(m))
            v(1) = t(1) + (2 * d1 * Math.Sin(m))

            calculatedApertureCoordinates(0, 6) = CType(v(0), Integer) 'Motor 0
            calculatedApertureCoordinates(1, 6) = CType(v(1), Integer) 'Motor 1

            ' Add formatted coordinates to the listbox
            UpdateApertureCoordinateCalculatorListBox(0, "Aperture G (150" & Chr(181) & "m) = (" & FormatLength(0, v(0)) & "," & FormatLength(0, v(1)) & ")")

            ' Secondary aperture (LOC+7)
            k1(0) = t(0) + (3 * d1 * Math.Cos(m))
            k1(1) = t(1) + (3 * d1 * Math.Sin(m))

            calculatedApertureCoordinates(0, 7) = CType(k1(0), Integer) 'Motor 0
            calculatedApertureCoordinates(1, 7) = CType(k1(1), Integer) 'Motor 1

            ' Add formatted coordinates to the listbox
            UpdateApertureCoordinateCalculatorListBox(0, "Aperture H (250" & Chr(181) & "m) = (" & FormatLength(0, k1(0)) & "," & FormatLength(0, k1(1)) & ")")


            ' Secondary aperture (LOC+8)
            l(0) = xa + (c * Math.Cos(k))
            l(1) = ya - (c * Math.Sin(k))
            calculatedApertureCoordinates(0, 8) = CType(l(0), Integer) 'Motor 0
            calculatedApertureCoordinates(1, 8) = CType(l(1), Integer) 'Motor 1

            ' Add formatted coordinates to the listbox
            UpdateApertureCoordinateCalculatorListBox(0, "Aperture I (2000" & Chr(181) & "m) = (" & FormatLength(0, l(0)) & "," & FormatLength(0, l(1)) & ")")

            ' Set the bool flag to true
            blnCoordinatesCalculated = True
            AvertControlFocus()
        Catch ex As Exception
            ' A failure part-way through leaves the listbox partly filled while
            ' blnCoordinatesCalculated keeps its earlier value.
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub


    ' THIS REGION CALCULATES SERVO POSITIONS AND CONTROLS THE DISPLAY

    Private Sub btnCalculateServoPositions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculateServoPositions.Click
        Try
            ' Initialize an array of positions
            Dim i As Integer
            Dim counter As Integer
            For i = 0 To calculatedServoPositions.Length - 1
                calculatedServoPositions(i) = 0
            Next

            ' Grab the start coordinate
            Dim start As Double = CType(Me.numServoPositionCalculator.Value, Double)

            ' Figure the step coordinate
            Dim stepCoordinate As Double = 0.008046875

            ' If the user has selected a descending array, make the step coordinate negative
            If Me.rboDescending.Checked = True Then
                ' Only the sign changes; the magnitude is always 0.008046875 per position.
                stepCoordinate = -stepCoordinate
            End If
            Me.lstServoPositionCalculator.Items.Clear()

            ' Loop and populate an array
            For counter = 0 To 6
                ' For example, start 1.5 gives positions 1.5, 1.508046875, … up to 1.54828125 at
                ' position 6, or down to 1.45171875 when descending.
                calculatedServoPositions(counter) = start + (counter * stepCoordinate)
                UpdateServoPositionCalculatorListBox(0, "Position " & counter & " = " & FormatLength(3, calculatedServoPositions(counter)))
            Next

            ' Indices up to 15 are written, so calculatedServoPositions must hold at least 16
            ' elements. Otherwise the exception is caught here and the flag is not set.
            For counter = 7 To 15
                calculatedServoPositions(counter) = 0
            Next
            ' This is reached only after all sixteen entries are written; an exception leaves the
            ' flag at its previous value.
            blnPositionsCalculated = True
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnClearPositions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearPositions.Click
        Try
            ' Clear all the locations beginning with the stored point selected
            Dim result As DialogResult
            ' Button1 is Yes, so pressing Enter confirms the clear.
            result = MessageBox.Show("Clear stored positions for Servo " & activeServoMarker & "?", "Position Calculator", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            If result = DialogResult.Yes Then
                ' Repaints the area under the closed dialog before the hardware calls below block
                ' the UI thread.
                Me.Refresh()
                ' Only slots 0 through 9 are zeroed; any slot above 9 keeps its stored value.
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 0, 0)
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 1, 0)
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 2, 0)
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 3, 0)
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 4, 0)
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 5, 0)
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 6, 0)
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 7, 0)
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 8, 0)
                clsC10.SetServoPositionDutyCycle(activeServoMarker, 9, 0)
                clsC10.GetServoPositionDutyCycle(activeServoMarker)
            End If
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnClearCoordinates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCoordinates.Click
        Try
            Dim result As DialogResult
            result = MessageBox.Show("Clear stored coordinates for Objective " & activeObjectiveMarker & "?", "Coordinate Calculator", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            If result = DialogResult.Yes Then
                Me.Refresh()
                Dim i As Integer
                ' Locations 0 to 8 match the nine aperture columns of
                ' calculatedApertureCoordinates.
                For i = 0 To 8
                    ' This writes the public field, so after the loop it stays at 8 instead of the
                    ' location selected before.
                    activeLocationMarker = i
                    clsC10.ProgramMotorLocationAlt(activeLocationMarker, 0, 0, "")
                    clsC10.GetProgrammedMotorLocation(activeLocationMarker)
                Next
            End If
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnDeviceConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeviceConnection.Click
        Try
            ' Any button text other than these two does nothing.
            Select Case btnDeviceConnection.ButtonText
                Case "Connect"
                    ConnectUSB(1)
                Case "Disconnect"
                    ConnectUSB(0)
            End Select
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnImportCoordinates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportCoordinates.Click
        Try
            ' Text box names hold the objective in the first digit and the location in the second.
            ' Location 0 is aperture A and location 3 is aperture D, matching LOC0 and LOC+3
            ' above. Values outside 0 to 7 leave the fields unchanged.
            Select Case activeObjectiveMarker
                Case 0 ' 20x
                    Me.txtApertureAMotor0.Text = Me.txtMotor0Position00.Text
                    Me.txtApertureAMotor1.Text = Me.txtMotor1Position00.Text
                    Me.txtApertureDMotor0.Text = Me.txtMotor0Position03.Text
                    Me.txtApertureDMotor1.Text = Me.txtMotor1Position03.Text
                Case 1 ' 10x
                    Me.txtApertureAMotor0.Text = Me.txtMotor0Position10.Text
                    Me.txtApertureAMotor1.Text = Me.txtMotor1Position10.Text
                    Me.txtApertureDMotor0.Text = Me.txtMotor0Position13.Text
                    Me.txtApertureDMotor1.Text = Me.txtMotor1Position13.Text
                Case 2 ' HC PL Apo (-) 10x
                    Me.txtApertureAMotor0.Text = Me.txtMotor0Position20.Text
                    Me.txtApertureAMotor1.Text = Me.txtMotor1Position20.Text
                    Me.txtApertureDMotor0.Text = Me.txtMotor0Position23.Text
                    Me.txtApertureDMotor1.Text = Me.txtMotor1Position23.Text
                Case 3 ' HC PL Apo 63x 1.4 OIL (-)
                    Me.txtApertureAMotor0.Text = Me.txtMotor0Position30.Text
                    Me.txtApertureAMotor1.Text = Me.txtMotor1Position30.Text
                    Me.txtApertureDMotor0.Text = Me.txtMotor0Position33.Text
                    Me.txtApertureDMotor1.Text = Me.txtMotor1Position33.Text
                Case 4 ' HC PL Apo 63x 1.2 Water
                    Me.txtApertureAMotor0.Text = Me.txtMotor0Position40.Text
                    Me.txtApertureAMotor1.Text = Me.txtMotor1Position40.Text
                    Me.txtApertureDMotor0.Text = Me.txtMotor0Position43.Text
                    Me.txtApertureDMotor1.Text = Me.txtMotor1Position43.Text
                Case 5 ' HC PL Apo 63x 0.9 Dry
                    Me.txtApertureAMotor0.Text = Me.txtMotor0Position50.Text
                    Me.txtApertureAMotor1.Text = Me.txtMotor1Position50.Text
                    Me.txtApertureDMotor0.Text = Me.txtMotor0Position53.Text
                    Me.txtApertureDMotor1.Text = Me.txtMotor1Position53.Text
                Case 6 ' N-Achroplan 20x 1.4 0il
                    Me.txtApertureAMotor0.Text = Me.txtMotor0Position60.Text
                    Me.txtApertureAMotor1.Text = Me.txtMotor1Position60.Text
                    Me.txtApertureDMotor0.Text = Me.txtMotor0Position63.Text
                    Me.txtApertureDMotor1.Text = Me.txtMotor1Position63.Text
                Case 7 ' OBJECTIVE +
                    Me.txtApertureAMotor0.Text = Me.txtMotor0Position70.Text
                    Me.txtApertureAMotor1.Text = Me.txtMotor1Position70.Text
                    Me.txtApertureDMotor0.Text = Me.txtMotor0Position73.Text
                    Me.txtApertureDMotor1.Text = Me.txtMotor1Position73.Text

            End Select
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub


End Class
