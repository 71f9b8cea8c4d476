Imports System.Drawing.Drawing2D
Imports System.Drawing.Point
Imports System.Drawing.SystemColors
Imports System.ComponentModel
Imports System.Threading
Imports System.IO.Ports
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so any method whose Handles clause names this field is attached to
    ''' whatever object the field holds, and assigning a different object to the field moves those
    ''' handlers to the new object. The same holds for every WithEvents field in this class.
    ''' </summary>
    Friend WithEvents btnMotor1RelativeP500 As dragonGB.dragonGB
    Friend WithEvents btnMotor0RelativeP500 As dragonGB.dragonGB
    Friend WithEvents btnClearCoordinates As dragonGB.dragonGB
    ''' <summary>
    ''' The shared prefix on this button, the list box and the numeric box below links them by name
    ''' only; their declarations alone create no connection between them.
    ''' </summary>
    Friend WithEvents btnCalculateServoPositions As dragonGB.dragonGB
    ''' <summary>
    ''' A ListBox keeps its entries in Items as objects and shows each entry's ToString text.
    ''' Items.Clear empties it, and SelectedIndex reads -1 while nothing is selected, so code that
    ''' indexes Items with SelectedIndex must check for -1 first.
    ''' </summary>
    Friend WithEvents lstServoPositionCalculator As System.Windows.Forms.ListBox
    Friend WithEvents btnStorePositions As dragonGB.dragonGB
    Friend WithEvents lblServoPositionCalculator0 As dragonGL.dragonGL
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal held between Minimum and Maximum, and setting it outside
    ''' that range throws. CInt rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Friend WithEvents numServoPositionCalculator As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' If rboDescending and rboAscending both sit directly in this group box with AutoCheck left at
    ''' its default of True, checking one unchecks the other, so at most one of the two is checked
    ''' at any time.
    ''' </summary>
    Friend WithEvents grpServoPositionOrder As System.Windows.Forms.GroupBox
    Friend WithEvents rboDescending As System.Windows.Forms.RadioButton
    Friend WithEvents rboAscending As System.Windows.Forms.RadioButton
    Friend WithEvents btnClearPositions As dragonGB.dragonGB
    Friend WithEvents lblCommand As dragonGL.dragonGL
    Friend WithEvents grpMotorPerformance As System.Windows.Forms.GroupBox
    Friend WithEvents lblMotorFailureDistance As dragonGL.dragonGL
    Friend WithEvents lblMotorDisableTime As dragonGL.dragonGL
    Friend WithEvents lblMotorPositionTolerance As dragonGL.dragonGL
    Friend WithEvents lblMotorStepSize As dragonGL.dragonGL
    Friend WithEvents lblMotorSpeedLimit As dragonGL.dragonGL
    Friend WithEvents lblMotorAcceleration As dragonGL.dragonGL
    Friend WithEvents lblMotor1Performance As dragonGL.dragonGL
    Friend WithEvents lblMotor0Performance As dragonGL.dragonGL
    ''' <summary>
    ''' Each motor has six performance boxes: acceleration, speed limit, step size, position
    ''' tolerance, disable time and failure distance. That is twelve boxes for the two motors.
    ''' </summary>
    Friend WithEvents txtMotor0FailureDistance As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox.Text gives an empty string for an empty box, and converting that with CInt or CDbl
    ''' throws InvalidCastException, while Integer.TryParse returns False and sets its result to 0.
    ''' Text such as "12.5" converts with CDbl to 12.5, but Integer.TryParse rejects it.
    ''' </summary>
    Friend WithEvents txtMotor0DisableTime As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0PositionTolerance As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0StepSize As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0SpeedLimit As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Acceleration As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1FailureDistance As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1DisableTime As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1PositionTolerance As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1StepSize As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1SpeedLimit As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Acceleration As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The two homing timers are separate instances, each with its own Interval and Enabled state.
    ''' Both tick on the UI thread, so their handlers never run at the same moment.
    ''' </summary>
    Friend WithEvents tmrMotor0Homing As System.Windows.Forms.Timer
    Friend WithEvents tmrMotor1Homing As System.Windows.Forms.Timer
    Friend WithEvents lblPositionTimerEvents As dragonGL.dragonGL
    Friend WithEvents lstPositionTimerEvents As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Any value passed to a Timer's Interval must be an Integer of at least 1 millisecond. A
    ''' Decimal such as 250.5 converted with CInt gives 250, and an Interval of 0 or less throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents numRepeatInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRepeatInterval As dragonGL.dragonGL
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop, so while one
    ''' Tick handler is still running no further Tick starts. A handler slower than Interval
    ''' stretches the gap between ticks rather than overlapping them, and setting Enabled to False
    ''' stops further ticks.
    ''' </summary>
    Friend WithEvents tmrRepeatInterval As System.Windows.Forms.Timer
    Friend WithEvents lblRepeatCount As dragonGL.dragonGL
    Friend WithEvents lblRepeatStart As dragonGL.dragonGL
    ''' <summary>
    ''' A Date or TimeSpan formatted with ToString follows the current culture, so text such as
    ''' 03/04 reads as March 4 under one culture and April 3 under another. Code that parses these
    ''' boxes back must use the same culture that wrote them.
    ''' </summary>
    Friend WithEvents txtRepeatCount As System.Windows.Forms.TextBox
    Friend WithEvents txtRepeatStart As System.Windows.Forms.TextBox
    Friend WithEvents lblRepeatDuration As dragonGL.dragonGL
    Friend WithEvents txtRepeatDuration As System.Windows.Forms.TextBox
    Friend WithEvents txtRepeatLast As System.Windows.Forms.TextBox
    Friend WithEvents lblRepeatLast As dragonGL.dragonGL
    ''' <summary>
    ''' Servos 0 and 1 each have four dichroic boxes, numbered 0 to 3. Servos 2, 3 and 4 each have
    ''' seven, numbered 0 to 6. That makes 4 + 4 + 7 + 7 + 7 = 29 boxes. Servo 5 has no dichroic
    ''' boxes and no dichroic label.
    ''' </summary>
    Friend WithEvents txtServo2Dichroic0 As System.Windows.Forms.TextBox
    Friend WithEvents lblServo2Dichroics As dragonGL.dragonGL
    Friend WithEvents lblServo3Dichroics As dragonGL.dragonGL
    Friend WithEvents lblServo4Dichroics As dragonGL.dragonGL
    Friend WithEvents lblServo1Dichroics As dragonGL.dragonGL
    Friend WithEvents lblServo0Dichroics As dragonGL.dragonGL
    ''' <summary>
    ''' The dichroic boxes are declared in the order 0, 1, 3, 2, 6, which has no effect on the form:
    ''' each box's place comes from its Location and its tab order from its TabIndex.
    ''' </summary>
    Friend WithEvents txtServo2Dichroic1 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo2Dichroic3 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo2Dichroic2 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo2Dichroic6 As System.Windows.Forms.TextBox
    Friend WithEvents lblObjective0 As dragonGL.dragonGL
    Friend WithEvents lblObjective7 As dragonGL.dragonGL
    Friend WithEvents lblObjective6 As dragonGL.dragonGL
    ''' <summary>
    ''' Radio buttons uncheck one another automatically only when they share a parent container and
    ''' AutoCheck is True. Buttons in different containers can both be checked at once.
    ''' </summary>
    Friend WithEvents rboObjective6 As System.Windows.Forms.RadioButton
    Friend WithEvents rboObjective7 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Motor 1 has nine boxes whose names end in 70 through 78, declared in the order 77 down to
    ''' 71, then 78, then 70. Declaration order changes neither layout nor tab order.
    ''' </summary>
    Friend WithEvents txtMotor1Position77 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position76 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position75 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position74 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position73 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position72 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position71 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position78 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position70 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Motor 0 has the same nine suffixes, 70 through 78, in the same declaration order as motor 1.
    ''' </summary>
    Friend WithEvents txtMotor0Position77 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position76 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position75 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position74 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position73 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position72 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position71 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position78 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position70 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The groups ending in 60 to 68 and 50 to 58 repeat that pattern, with nine boxes per motor in
    ''' each group.
    ''' </summary>
    Friend WithEvents txtMotor1Position67 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position66 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position65 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position64 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position63 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position62 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position61 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position68 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position60 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position67 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position66 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position65 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position64 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position63 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position62 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position61 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position68 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position60 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position57 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position56 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position55 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position54 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position53 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position52 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position51 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position58 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position50 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position57 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position56 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position55 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position54 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position53 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position52 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position51 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position58 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position50 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position47 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position46 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position45 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position44 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position43 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position42 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position41 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position48 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Position40 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position47 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position46 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position45 As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Position44 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The X and Y labels come in pairs with the suffixes 00, 01 and 02, so lblX00 goes with lblY00
    ''' and lblX02 goes with lblY02.
    ''' </summary>
    Friend WithEvents lblY02 As dragonGL.dragonGL
    Friend WithEvents lblX02 As dragonGL.dragonGL
    Friend WithEvents lblY01 As dragonGL.dragonGL
    Friend WithEvents lblX01 As dragonGL.dragonGL
    Friend WithEvents lblY00 As dragonGL.dragonGL
    Friend WithEvents lblX00 As dragonGL.dragonGL
    Friend WithEvents lblMotor1Position As dragonGL.dragonGL
    Friend WithEvents lblMotor0Position As dragonGL.dragonGL
    Friend WithEvents lblYAperture As dragonGL.dragonGL
    Friend WithEvents lblXAperture As dragonGL.dragonGL


#End Region

    'These variables track repetitions of the command-line command.
    ''' <summary>
    ''' The TimeSpan starts at TimeSpan.Zero and the Date fields start at Date.MinValue. Subtracting
    ''' one Date from another gives a TimeSpan, for example 09:15:00 minus 09:00:30 is 00:14:30.
    ''' </summary>
    Private repeatDuration As TimeSpan
    ''' <summary>
    ''' Subtracting repeatStart from repeatLast while either still holds Date.MinValue gives a
    ''' misleading span. A real time of day minus Date.MinValue spans hundreds of thousands of days
    ''' rather than a few seconds or minutes.
    ''' </summary>
    Private repeatLast As Date
    Private repeatStart As Date
    ''' <summary>
    ''' A StreamWriter buffers its text. Nothing is certain to reach the file until Flush, Close or
    ''' Dispose is called, and the file stays open for as long as the writer is not closed.
    ''' </summary>
    Private sWriter As StreamWriter

End Class
