Option Strict Off
Option Explicit On

Imports dragonGB
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Position File"
    ''' <summary>
    ''' Stores an X/Y pair for the active objective and location slot in objectiveCoordinates, then
    ''' shows both values in that slot's text boxes on the main window. The slot comes from
    ''' activeObjectiveMarker and activeLocationMarker, not from the arguments, so callers must set
    ''' those first. The label in name is shown only for objective 0 and is never written to
    ''' objectiveCoordinates. No value is returned, and errors are reported to the user rather than
    ''' to the caller.
    ''' </summary>
    Public Sub UpdateProgrammedMotorLocationFields(ByVal xCoord As Integer, ByVal yCoord As Integer, ByVal name As String)

        ' Everything, including the array writes, sits inside this Try. Any exception ends the
        ' method at the point of failure and becomes a message box, so the caller cannot tell
        ' whether the slot was saved.
        Try
            ' objectiveCoordinates is a flat list with 18 entries per objective: 9 location slots,
            ' each holding an X then a Y. For example, objective 2, location 3 gives X at 2 * 18 +
            ' 2 * 3 + 0 = 42 and Y at 43. Objective 7, location 8 gives 143 for Y, the last entry
            ' the shown cases can reach. activeLocationMarker has to stay within 0 to 8. Location
            ' 9 on objective 0 would give index 18, which is objective 1's location 0 X.
            objectiveCoordinates(activeObjectiveMarker * 18 + 2 * activeLocationMarker + 0) = xCoord
            ' The Y entry always directly follows its X. Any code that reads these pairs back
            ' relies on the + 0 / + 1 offsets matching this order.
            objectiveCoordinates(activeObjectiveMarker * 18 + 2 * activeLocationMarker + 1) = yCoord

            ' The array is written before any text box is touched. If a later step throws, the
            ' stored coordinates are already changed but the fields may still show the old values.
            ' Objective values other than 0 to 7 match no case, so only the array write happens
            ' and the window is left unchanged.
            Select Case activeObjectiveMarker
                ' Objective 0 owns array indices 0 to 17. Its nine cases each touch three
                ' controls, the X box, the Y box and a label box. Every case in objectives 1 to 7
                ' touches only two, so each case here has one more Text write and one more Refresh
                ' call. VB Select Case branches never fall through, so exactly one case in this
                ' block runs for a given activeLocationMarker.
                Case 0
                    ' Location values other than 0 to 8 match no case here or in the other
                    ' objective blocks. They update no field.
                    Select Case activeLocationMarker
                        ' Location 0 of objective 0 is the very start of the array, with X at 0 *
                        ' 18 + 2 * 0 + 0 = 0 and Y at index 1. The two boxes below show the same
                        ' xCoord and yCoord that were just stored there. Nothing is read back from
                        ' objectiveCoordinates.
                        Case 0
                            ' Control names encode the slot as two digits: objective, then
                            ' location. Motor0 holds X and Motor1 holds Y. Both axes are formatted
                            ' through FormatLength with the same first argument, 0, so their text
                            ' stays consistent.
                            Me.txtMotor0Position00.Text = FormatLength(0, xCoord)
                            ' The order of steps decides what a failure leaves behind. If
                            ' FormatLength throws on xCoord, the line above fails and this Y box,
                            ' the label and all three repaints are skipped, although the array
                            ' already holds both new values. If it throws here on yCoord, only the
                            ' X box has new text. With Option Strict Off, any non-String result of
                            ' FormatLength is converted to String implicitly, and a conversion
                            ' that fails also lands in the Catch.
                            Me.txtMotor1Position00.Text = FormatLength(0, yCoord)
                            ' Only objective 0 has label boxes, txtPosition0Name to
                            ' txtPosition8Name, indexed by location alone. A Nothing name shows as
                            ' an empty box.
                            Me.txtPosition0Name.Text = name
                            ' Refresh repaints each box immediately instead of waiting for the
                            ' message loop. This lets the new values appear even if the UI thread
                            ' stays busy after this call returns.
                            Me.txtMotor0Position00.Refresh()
                            ' All three Text writes finish before any repaint starts. Each box
                            ' therefore paints once with its final text rather than between
                            ' assignments. The order of the three Refresh calls does not change
                            ' what ends up shown.
                            Me.txtMotor1Position00.Refresh()
                            ' Only objective 0 refreshes a label box. None of the later blocks
                            ' touches any txtPosition?Name control, so a label written here stays
                            ' in place when the same location number is saved for another
                            ' objective.
                            Me.txtPosition0Name.Refresh()
                        ' Location 1 gives X at index 0 * 18 + 2 * 1 = 2 and Y at 3. The label
                        ' goes to txtPosition1Name. Every remaining case repeats case 0, and only
                        ' the digit suffix of the boxes and the number of the label box change
                        ' with the location.
                        Case 1
                            Me.txtMotor0Position01.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position01.Text = FormatLength(0, yCoord)
                            Me.txtPosition1Name.Text = name
                            Me.txtMotor0Position01.Refresh()
                            Me.txtMotor1Position01.Refresh()
                            Me.txtPosition1Name.Refresh()
                        ' Location 2 stores X at 4 and Y at 5 and shows the label in
                        ' txtPosition2Name. Each case names its controls directly instead of
                        ' looking them up. Adding a tenth location would therefore need a new case
                        ' and a new label box, and the array block would also have to grow,
                        ' because 18 entries per objective hold only nine pairs.
                        Case 2
                            Me.txtMotor0Position02.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position02.Text = FormatLength(0, yCoord)
                            Me.txtPosition2Name.Text = name
                            Me.txtMotor0Position02.Refresh()
                            Me.txtMotor1Position02.Refresh()
                            Me.txtPosition2Name.Refresh()
                        ' Location 3 uses indices 6 and 7. The label box number always equals
                        ' activeLocationMarker, because objective 0 is the only objective that has
                        ' labels.
                        Case 3
                            Me.txtMotor0Position03.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position03.Text = FormatLength(0, yCoord)
                            Me.txtPosition3Name.Text = name
                            Me.txtMotor0Position03.Refresh()
                            Me.txtMotor1Position03.Refresh()
                            Me.txtPosition3Name.Refresh()
                        ' Location 4 sits in the middle of objective 0's block, with X at 8 and Y
                        ' at 9.
                        Case 4
                            Me.txtMotor0Position04.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position04.Text = FormatLength(0, yCoord)
                            Me.txtPosition4Name.Text = name
                            Me.txtMotor0Position04.Refresh()
                            Me.txtMotor1Position04.Refresh()
                            Me.txtPosition4Name.Refresh()
                        ' Location 5 gives 2 * 5 = 10 for X and 11 for Y. The text shown in these
                        ' boxes comes from the arguments, not from the array. If the two ever
                        ' disagree, the array is the value this method last wrote.
                        Case 5
                            Me.txtMotor0Position05.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position05.Text = FormatLength(0, yCoord)
                            Me.txtPosition5Name.Text = name
                            Me.txtMotor0Position05.Refresh()
                            Me.txtMotor1Position05.Refresh()
                            Me.txtPosition5Name.Refresh()
                        ' Location 6 stores X at 12 and Y at 13, and the label goes to
                        ' txtPosition6Name.
                        Case 6
                            Me.txtMotor0Position06.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position06.Text = FormatLength(0, yCoord)
                            Me.txtPosition6Name.Text = name
                            Me.txtMotor0Position06.Refresh()
                            Me.txtMotor1Position06.Refresh()
                            Me.txtPosition6Name.Refresh()
                        ' Location 7 stores X at 14 and Y at 15. A second call with the same
                        ' markers overwrites both entries and all three boxes, and no earlier
                        ' value is kept anywhere.
                        Case 7
                            Me.txtMotor0Position07.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position07.Text = FormatLength(0, yCoord)
                            Me.txtPosition7Name.Text = name
                            Me.txtMotor0Position07.Refresh()
                            Me.txtMotor1Position07.Refresh()
                            Me.txtPosition7Name.Refresh()
                        ' Location 8 is the last pair of objective 0, with X at 16 and Y at 17.
                        ' The next index, 18, already belongs to objective 1, location 0.
                        Case 8
                            Me.txtMotor0Position08.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position08.Text = FormatLength(0, yCoord)
                            Me.txtPosition8Name.Text = name
                            Me.txtMotor0Position08.Refresh()
                            Me.txtMotor1Position08.Refresh()
                            ' After this repaint, control leaves the inner Select, the outer
                            ' Select and the Try in turn. No further step runs for objective 0,
                            ' and nothing is returned.
                            Me.txtPosition8Name.Refresh()
                    End Select
                ' Objectives 1 to 7 update only the two coordinate boxes. The name argument is
                ' ignored for them, so any label already shown elsewhere stays as it was.
                Case 1
                    ' Objective 1 covers indices 18 to 35. This inner Select chooses one of nine
                    ' box pairs suffixed 10 to 18. Each case does two Text writes and two Refresh
                    ' calls, and it never uses the name argument.
                    Select Case activeLocationMarker
                        ' Location 0 of objective 1 gives X at 1 * 18 + 0 = 18 and Y at 19, and
                        ' the values show in the boxes suffixed 10.
                        Case 0
                            ' The method checks neither the range nor the sign of xCoord and
                            ' yCoord. Any Integer is stored in the array and passed to
                            ' FormatLength unchanged, including negatives.
                            Me.txtMotor0Position10.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position10.Text = FormatLength(0, yCoord)
                            ' Both Text writes finish before either Refresh call, just as in
                            ' objective 0. If FormatLength throws for either axis, neither box in
                            ' this case is repainted by this call.
                            Me.txtMotor0Position10.Refresh()
                            Me.txtMotor1Position10.Refresh()
                        ' Location 1 of objective 1 gives X at 18 + 2 = 20 and Y at 21, and the
                        ' values show in the boxes suffixed 11.
                        Case 1
                            Me.txtMotor0Position11.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position11.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position11.Refresh()
                            Me.txtMotor1Position11.Refresh()
                        Case 2
                            Me.txtMotor0Position12.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position12.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position12.Refresh()
                            Me.txtMotor1Position12.Refresh()
                        Case 3
                            Me.txtMotor0Position13.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position13.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position13.Refresh()
                            Me.txtMotor1Position13.Refresh()
                        Case 4
                            Me.txtMotor0Position14.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position14.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position14.Refresh()
                            Me.txtMotor1Position14.Refresh()
                        Case 5
                            Me.txtMotor0Position15.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position15.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position15.Refresh()
                            Me.txtMotor1Position15.Refresh()
                        Case 6
                            Me.txtMotor0Position16.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position16.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position16.Refresh()
                            Me.txtMotor1Position16.Refresh()
                        Case 7
                            Me.txtMotor0Position17.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position17.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position17.Refresh()
                            Me.txtMotor1Position17.Refresh()
                        ' Location 8 of objective 1 gives X at 18 + 16 = 34 and Y at 35, which
                        ' closes this objective's block of 18 entries.
                        Case 8
                            Me.txtMotor0Position18.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position18.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position18.Refresh()
                            Me.txtMotor1Position18.Refresh()
                    End Select
                ' Objective 2 covers indices 36 to 53. For example, location 5 gives 2 * 18 + 2 *
                ' 5 = 46 for X and 47 for Y, and updates the boxes suffixed 25.
                Case 2
                    Select Case activeLocationMarker
                        Case 0
                            Me.txtMotor0Position20.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position20.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position20.Refresh()
                            Me.txtMotor1Position20.Refresh()
                        Case 1
                            Me.txtMotor0Position21.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position21.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position21.Refresh()
                            Me.txtMotor1Position21.Refresh()
                        Case 2
                            Me.txtMotor0Position22.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position22.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position22.Refresh()
                            Me.txtMotor1Position22.Refresh()
                        Case 3
                            Me.txtMotor0Position23.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position23.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position23.Refresh()
                            Me.txtMotor1Position23.Refresh()
                        Case 4
                            Me.txtMotor0Position24.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position24.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position24.Refresh()
                            Me.txtMotor1Position24.Refresh()
                        ' Location 5 of objective 2 gives indices 46 and 47, as in the example
                        ' above.
                        Case 5
                            Me.txtMotor0Position25.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position25.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position25.Refresh()
                            Me.txtMotor1Position25.Refresh()
                        Case 6
                            Me.txtMotor0Position26.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position26.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position26.Refresh()
                            Me.txtMotor1Position26.Refresh()
                        Case 7
                            Me.txtMotor0Position27.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position27.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position27.Refresh()
                            Me.txtMotor1Position27.Refresh()
                        Case 8
                            Me.txtMotor0Position28.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position28.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position28.Refresh()
                            Me.txtMotor1Position28.Refresh()
                    End Select
                ' Objective 3 covers indices 54 to 71. For example, location 4 gives 3 * 18 + 2 *
                ' 4 = 62 for X and 63 for Y, and updates the boxes suffixed 34.
                Case 3
                    Select Case activeLocationMarker
                        Case 0
                            Me.txtMotor0Position30.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position30.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position30.Refresh()
                            Me.txtMotor1Position30.Refresh()
                        Case 1
                            Me.txtMotor0Position31.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position31.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position31.Refresh()
                            Me.txtMotor1Position31.Refresh()
                        Case 2
                            Me.txtMotor0Position32.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position32.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position32.Refresh()
                            Me.txtMotor1Position32.Refresh()
                        Case 3
                            Me.txtMotor0Position33.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position33.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position33.Refresh()
                            Me.txtMotor1Position33.Refresh()
                        ' Location 4 of objective 3 gives indices 62 and 63.
                        Case 4
                            Me.txtMotor0Position34.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position34.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position34.Refresh()
                            Me.txtMotor1Position34.Refresh()
                        Case 5
                            Me.txtMotor0Position35.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position35.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position35.Refresh()
                            Me.txtMotor1Position35.Refresh()
                        Case 6
                            Me.txtMotor0Position36.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position36.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position36.Refresh()
                            Me.txtMotor1Position36.Refresh()
                        Case 7
                            Me.txtMotor0Position37.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position37.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position37.Refresh()
                            Me.txtMotor1Position37.Refresh()
                        Case 8
                            Me.txtMotor0Position38.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position38.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position38.Refresh()
                            Me.txtMotor1Position38.Refresh()
                    End Select
                ' Objective 4 covers indices 72 to 89. For example, location 8 gives 4 * 18 + 16 =
                ' 88 for X and 89 for Y, in the boxes suffixed 48.
                Case 4
                    Select Case activeLocationMarker
                        Case 0
                            Me.txtMotor0Position40.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position40.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position40.Refresh()
                            Me.txtMotor1Position40.Refresh()
                        Case 1
                            Me.txtMotor0Position41.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position41.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position41.Refresh()
                            Me.txtMotor1Position41.Refresh()
                        Case 2
                            Me.txtMotor0Position42.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position42.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position42.Refresh()
                            Me.txtMotor1Position42.Refresh()
                        Case 3
                            Me.txtMotor0Position43.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position43.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position43.Refresh()
                            Me.txtMotor1Position43.Refresh()
                        Case 4
                            Me.txtMotor0Position44.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position44.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position44.Refresh()
                            Me.txtMotor1Position44.Refresh()
                        Case 5
                            Me.txtMotor0Position45.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position45.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position45.Refresh()
                            Me.txtMotor1Position45.Refresh()
                        Case 6
                            Me.txtMotor0Position46.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position46.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position46.Refresh()
                            Me.txtMotor1Position46.Refresh()
                        Case 7
                            Me.txtMotor0Position47.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position47.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position47.Refresh()
                            Me.txtMotor1Position47.Refresh()
                        ' Location 8 of objective 4 gives indices 88 and 89, the last pair before
                        ' objective 5 starts at 90.
                        Case 8
                            Me.txtMotor0Position48.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position48.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position48.Refresh()
                            Me.txtMotor1Position48.Refresh()
                    End Select
                ' Objective 5 covers indices 90 to 107. For example, location 1 gives 5 * 18 + 2 =
                ' 92 for X and 93 for Y, and updates the boxes suffixed 51.
                Case 5
                    Select Case activeLocationMarker
                        Case 0
                            Me.txtMotor0Position50.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position50.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position50.Refresh()
                            Me.txtMotor1Position50.Refresh()
                        ' Location 1 of objective 5 gives indices 92 and 93.
                        Case 1
                            Me.txtMotor0Position51.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position51.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position51.Refresh()
                            Me.txtMotor1Position51.Refresh()
                        Case 2
                            Me.txtMotor0Position52.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position52.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position52.Refresh()
                            Me.txtMotor1Position52.Refresh()
                        Case 3
                            Me.txtMotor0Position53.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position53.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position53.Refresh()
                            Me.txtMotor1Position53.Refresh()
                        Case 4
                            Me.txtMotor0Position54.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position54.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position54.Refresh()
                            Me.txtMotor1Position54.Refresh()
                        Case 5
                            Me.txtMotor0Position55.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position55.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position55.Refresh()
                            Me.txtMotor1Position55.Refresh()
                        Case 6
                            Me.txtMotor0Position56.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position56.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position56.Refresh()
                            Me.txtMotor1Position56.Refresh()
                        Case 7
                            Me.txtMotor0Position57.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position57.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position57.Refresh()
                            Me.txtMotor1Position57.Refresh()
                        Case 8
                            Me.txtMotor0Position58.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position58.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position58.Refresh()
                            Me.txtMotor1Position58.Refresh()
                    End Select
                ' Objective 6 covers indices 108 to 125. For example, location 6 gives 6 * 18 + 12
                ' = 120 for X and 121 for Y, in the boxes suffixed 66.
                Case 6
                    Select Case activeLocationMarker
                        Case 0
                            Me.txtMotor0Position60.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position60.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position60.Refresh()
                            Me.txtMotor1Position60.Refresh()
                        Case 1
                            Me.txtMotor0Position61.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position61.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position61.Refresh()
                            Me.txtMotor1Position61.Refresh()
                        Case 2
                            Me.txtMotor0Position62.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position62.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position62.Refresh()
                            Me.txtMotor1Position62.Refresh()
                        Case 3
                            Me.txtMotor0Position63.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position63.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position63.Refresh()
                            Me.txtMotor1Position63.Refresh()
                        Case 4
                            Me.txtMotor0Position64.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position64.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position64.Refresh()
                            Me.txtMotor1Position64.Refresh()
                        Case 5
                            Me.txtMotor0Position65.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position65.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position65.Refresh()
                            Me.txtMotor1Position65.Refresh()
                        ' Location 6 of objective 6 gives indices 120 and 121.
                        Case 6
                            Me.txtMotor0Position66.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position66.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position66.Refresh()
                            Me.txtMotor1Position66.Refresh()
                        Case 7
                            Me.txtMotor0Position67.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position67.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position67.Refresh()
                            Me.txtMotor1Position67.Refresh()
                        Case 8
                            Me.txtMotor0Position68.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position68.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position68.Refresh()
                            Me.txtMotor1Position68.Refresh()
                    End Select
                ' Objective 7 is the last one with fields on the window. Its block ends at array
                ' index 7 * 18 + 17 = 143.
                Case 7
                    ' Objective 7 starts at 7 * 18 = 126. Its inner Select has the same nine cases
                    ' as the earlier objectives, with boxes suffixed 70 to 78.
                    Select Case activeLocationMarker
                        ' Location 0 of objective 7 gives X at 126 and Y at 127, and the values
                        ' show in the boxes suffixed 70.
                        Case 0
                            Me.txtMotor0Position70.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position70.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position70.Refresh()
                            Me.txtMotor1Position70.Refresh()
                        Case 1
                            Me.txtMotor0Position71.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position71.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position71.Refresh()
                            Me.txtMotor1Position71.Refresh()
                        Case 2
                            Me.txtMotor0Position72.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position72.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position72.Refresh()
                            Me.txtMotor1Position72.Refresh()
                        Case 3
                            Me.txtMotor0Position73.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position73.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position73.Refresh()
                            Me.txtMotor1Position73.Refresh()
                        Case 4
                            Me.txtMotor0Position74.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position74.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position74.Refresh()
                            Me.txtMotor1Position74.Refresh()
                        Case 5
                            Me.txtMotor0Position75.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position75.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position75.Refresh()
                            Me.txtMotor1Position75.Refresh()
                        Case 6
                            Me.txtMotor0Position76.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position76.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position76.Refresh()
                            Me.txtMotor1Position76.Refresh()
                        Case 7
                            Me.txtMotor0Position77.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position77.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position77.Refresh()
                            Me.txtMotor1Position77.Refresh()
                        ' The boxes suffixed 78 are the last coordinate pair on the window. Their
                        ' X is stored at 7 * 18 + 16 = 142.
                        Case 8
                            Me.txtMotor0Position78.Text = FormatLength(0, xCoord)
                            Me.txtMotor1Position78.Text = FormatLength(0, yCoord)
                            Me.txtMotor0Position78.Refresh()
                            ' After this repaint the method passes through both End Select lines
                            ' and leaves the Try normally. No value reports which boxes changed. A
                            ' caller that needs to know must read activeObjectiveMarker and
                            ' activeLocationMarker itself, because this method never changes
                            ' either marker.
                            Me.txtMotor1Position78.Refresh()
                    End Select
            End Select
        Catch ex As Exception
            ' Both the message and the stack trace are shown to the user, and the exception is not
            ' rethrown. Execution then returns normally to the caller, even if the array write or
            ' a field update failed partway.
            MsgBox(ex.Message & vbNewLine & ex.StackTrace)
        End Try

    End Sub

#End Region
End Class
