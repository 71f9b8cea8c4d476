' Partial form class holding the main window's construction, disposal and shared state: active
' marker indices, per-motor homing flags, calculated aperture coordinates and servo positions,
' stored servo settings, and servo acceleration and duty-cycle bounds.
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

	Public Sub New()
		InitializeComponent()
	End Sub

	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' Managed components are released only on explicit disposal (disposing True), while the
		' base Dispose always runs.
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

    Public activeDichroicMarker As Integer = 0
    Public activeLocationMarker As Integer = 0
    Public activeObjectiveMarker As Integer = 0
    Public activeServoMarker As Integer = 0
    ''' <summary>
    ''' Sixteen labels, indexes 0 to 15, one for each column of calculatedApertureCoordinates and
    ''' slot of calculatedServoPositions; indexes 9 to 15 hold "NA".
    ''' </summary>
    Private apertureNames() As String = {"30" & Chr(&HB5) & "m", "45" & Chr(&HB5) & "m", "60" & Chr(&HB5) & "m", "80" & Chr(&HB5) & "m", "100" & Chr(&HB5) & "m", "120" & Chr(&HB5) & "m", "150" & Chr(&HB5) & "m", "250" & Chr(&HB5) & "m", "2000" & Chr(&HB5) & "m", "NA", "NA", "NA", "NA", "NA", "NA", "NA"}
    Private blnCoordinatesCalculated As Boolean = False
    ''' <summary>
    ''' Each two-element motor array uses indexes 0 and 1, matching the first dimension of
    ''' motorPerformance(1, 5).
    ''' </summary>
    Public blnIsMotorHomed() As Boolean = {False, False}
    Public blnMnCommandCleared As Boolean = True
    Public blnMotorHomeCommandIssued() As Boolean = {False, False}
    Public blnMotorHomed() As Boolean = {False, False}
    Private blnPositionsCalculated As Boolean = False
    Private blnReady As Boolean = False
    Private btnStringRecall As String = "Recall"
    Private btnStringStore As String = "Store"
    Private buttonGradientColor1 As Color = Color.White
    Private buttonGradientColor2 As Color = Color.LightGray
    ''' <summary>
    ''' Bounds (1, 15) give 2 rows by 16 columns.
    ''' </summary>
    Private calculatedApertureCoordinates(1, 15) As Integer
    Private calculatedServoPositions(15) As Double
    Private coordinateCalculatorPadLength As Integer = 50
    Private coordinateCalculatorSelectedItem As String = String.Empty
    Private dichroicNames(31) As String
    Private flashIndex As Integer = 0
    ' Declare the clsConfocal10 object that stores hardware information
    Public clsC10 As clsConfocal10 = New clsConfocal10
    Private motorPerformance(1, 5) As Double
    Private objectiveCoordinates(143) As Integer
    Private repeatCount As Integer = 0
    ''' <summary>
    ''' Acceleration range is 0.001 to 0.249; duty cycle range is 0.0 to 0.249.
    ''' </summary>
    Private servoAccelerationMax As Double = 0.249
    Private servoAccelerationMin As Double = 0.001
    Private servoDutyCycleMax As Double = 0.249
    Private servoDutyCycleMin As Double = 0.0
    Private servoPositionPadLength As Integer = 50
    Private servoPositionSelectedItem As String = String.Empty
    Public servoStoredAccelerations(5) As Double
    ''' <summary>
    ''' Six rows of ten duty cycles, with rows matching the six servoStoredAccelerations entries.
    ''' </summary>
    Public servoStoredDutyCycles(5, 9) As Double
    Private statusPadLength As Integer = 122
    Private statusSelectedItem As String = String.Empty
End Class
