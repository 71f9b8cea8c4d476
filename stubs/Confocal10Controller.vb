' Stand-in for the Confocal10 controller behind the FTDI link (hardware that can't be had here). It
' keeps the state of two stepper motors, eight objectives of nine locations, six servos and 32
' dichroic names, and answers each command from that state as clsConfocal10 parses it.
Imports System.Globalization
Imports System.Text

Friend Class Confocal10Controller
    Private Const LineEnd As String = vbLf & vbCr
    Private Const MaxDuty As Double = 0.249
    Private Shared ReadOnly HomingTime As TimeSpan = TimeSpan.FromSeconds(1.5)
    Private Shared ReadOnly Invariant As CultureInfo = CultureInfo.InvariantCulture
    ' Decimal places of the six performance values, in the order Mn takes them.
    Private Shared ReadOnly PerformanceFormats() As String = {"0.00", "0.00", "0.0000", "0.00", "0.000", "0.00"}

    Private Class Motor
        Public Position As Integer
        Public Homed As Boolean
        Public HomingSince As DateTime?
        Public Maximum As Integer
        Public Minimum As Integer
        Public Performance() As Double = {1, 2, 0.001, 3, 0.5, 100}
        Public Moves As Integer
        Public Homings As Integer
    End Class

    Private Class Location
        Public X As Integer
        Public Y As Integer
        Public Name As String = String.Empty
    End Class

    Private Class Servo
        Public StoredDuties(9) As Double
        Public Duty As Double
        Public Rate As Double
    End Class

    Private ReadOnly motors() As Motor = {New Motor With {.Maximum = 25000}, New Motor With {.Maximum = 18000}}
    Private ReadOnly locations(7, 8) As Location
    Private ReadOnly servos(5) As Servo
    Private ReadOnly dichroicNames(31) As String
    Private selectedObjective As Integer
    Private rejected As Integer
    Private lastRejected As String = String.Empty

    Public Sub New()
        For objective As Integer = 0 To 7
            For k As Integer = 0 To 8
                locations(objective, k) = New Location()
            Next
        Next
        For s As Integer = 0 To 5
            servos(s) = New Servo With {.Rate = 0.01 + 0.005 * s}
            For k As Integer = 0 To 9
                servos(s).StoredDuties(k) = 0.05 + 0.01 * s + 0.005 * k
            Next
            servos(s).Duty = servos(s).StoredDuties(0)
        Next
        For n As Integer = 0 To 31
            dichroicNames(n) = String.Empty
        Next
    End Sub

    ''' <summary>
    ''' Acts on one command and returns the reply's characters, each standing for one byte.
    ''' </summary>
    Public Function Execute(ByVal command As String) As String
        FinishHoming()
        Dim code As String = If(command.Length >= 2, command.Substring(0, 2), command)
        Dim args() As String = command.Substring(code.Length).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        Try
            Select Case code
                Case "Rn"
                    Dim m As Motor = MotorAt(args, 0)
                    Return m.Position & If(m.Homed, "", "?") & LineEnd
                Case "Ra"
                    MoveTo(MotorAt(args, 0), Int(args, 1))
                Case "Rb"
                    Dim m As Motor = MotorAt(args, 0)
                    MoveTo(m, m.Position + Int(args, 1))
                Case "Ho"
                    If args.Length > 0 Then
                        For Each m As Motor In MotorsAt(Int(args, 0))
                            m.Homed = False
                            m.HomingSince = DateTime.Now
                        Next
                    End If
                    Return LimitLine(motors(0)) & LimitLine(motors(1))
                Case "Sn", "Si"
                    ' Only homing moves a motor for longer than a command takes.
                    Return YesNo(MotorAt(args, 0).HomingSince.HasValue) & LineEnd
                Case "Sb"
                    Return YesNo(False) & LineEnd
                Case "Sr"
                    Dim m As Motor = MotorAt(args, 0)
                    Return m.Position & " " & YesNo(m.Homed) & " " & YesNo(m.HomingSince.HasValue) & LineEnd
                Case "Ir"
                    Dim m As Motor = MotorAt(args, 0)
                    m.Homed = False
                    m.HomingSince = Nothing
                Case "Mn"
                    Dim m As Motor = MotorAt(args, 0)
                    Dim values(5) As Double
                    For i As Integer = 0 To 5
                        values(i) = Dbl(args, i + 1)
                    Next
                    m.Performance = values
                Case "Mo"
                    Dim m As Motor = MotorAt(args, 0)
                    Dim texts(5) As String
                    For i As Integer = 0 To 5
                        texts(i) = m.Performance(i).ToString(PerformanceFormats(i), Invariant)
                    Next
                    Return String.Join(" ", texts) & LineEnd & ChrW(0)
                Case "Os"
                    If args.Length = 0 Then Return selectedObjective & LineEnd
                    selectedObjective = Index(Int(args, 0), 7)
                Case "Pm"
                    Dim place As Location = LocationAt(args, 0)
                    place.X = motors(0).Position
                    place.Y = motors(1).Position
                    If args.Length > 1 Then place.Name = Rest(args, 1)
                Case "Pa"
                    Dim place As Location = LocationAt(args, 0)
                    Dim x As Integer = Int(args, 1), y As Integer = Int(args, 2)
                    place.X = x
                    place.Y = y
                    If args.Length > 3 Then place.Name = Rest(args, 3)
                Case "Li"
                    Dim place As Location = LocationAt(args, 0)
                    Return "(" & place.X & ", " & place.Y & ") '" & place.Name & "'" & LineEnd
                Case "Mg"
                    Dim place As Location = LocationAt(args, 1)
                    Dim which As Integer = Index(Int(args, 0), 2)
                    If which <> 1 Then MoveTo(motors(0), place.X)
                    If which <> 0 Then MoveTo(motors(1), place.Y)
                Case "Np"
                    Dim s As Servo = ServoAt(args, 0)
                    s.Duty = s.StoredDuties(Index(Int(args, 1), 9))
                Case "Nd"
                    Dim s As Servo = ServoAt(args, 0)
                    If args.Length = 1 Then Return Duty(s.Duty) & LineEnd
                    s.Duty = DutyIn(Dbl(args, 1))
                Case "Ne"
                    Dim s As Servo = ServoAt(args, 0)
                    If args.Length = 1 Then
                        Dim texts(9) As String
                        For k As Integer = 0 To 9
                            texts(k) = Duty(s.StoredDuties(k))
                        Next
                        Return String.Join(" ", texts) & LineEnd
                    End If
                    Dim slot As Integer = Index(Int(args, 1), 9)
                    s.StoredDuties(slot) = If(args.Length > 2, DutyIn(Dbl(args, 2)), s.Duty)
                Case "Na"
                    Dim s As Servo = ServoAt(args, 0)
                    If args.Length = 1 Then Return Duty(s.Rate) & LineEnd
                    s.Rate = DutyIn(Dbl(args, 1))
                Case "Md"
                    Return Duty(MaxDuty) & LineEnd
                Case "Pt"
                    Dim n As Integer = Index(Int(args, 0), 31)
                    Dim prefix As String = "Pt " & args(0) & " "
                    dichroicNames(n) = If(command.Length > prefix.Length, command.Substring(prefix.Length), String.Empty)
                Case "Pu"
                    Return dichroicNames(Index(Int(args, 0), 31))
                Case "V?"
                    Return "Confocal10 firmware 1.00" & LineEnd
                Case "Be"
                    Dim m As Motor = MotorAt(args, 0)
                    Return "moves " & m.Moves & " homings " & m.Homings & LineEnd
                Case "Db"
                    Return "traps " & rejected & " last '" & lastRejected & "'" & LineEnd
                Case "Ar"
                    Return "pong " & String.Join(" ", args) & LineEnd
                Case Else
                    Throw New FormatException("unknown command")
            End Select
            Return "OK" & LineEnd
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is IndexOutOfRangeException OrElse TypeOf ex Is OverflowException
            rejected += 1
            lastRejected = command
            Return "ERR " & code & LineEnd
        End Try
    End Function

    ''' <summary>
    ''' A motor whose homing time is up stands homed at position 0.
    ''' </summary>
    Private Sub FinishHoming()
        For Each m As Motor In motors
            If m.HomingSince.HasValue AndAlso DateTime.Now - m.HomingSince.Value >= HomingTime Then
                m.HomingSince = Nothing
                m.Homed = True
                m.Position = 0
                m.Homings += 1
            End If
        Next
    End Sub

    Private Shared Sub MoveTo(ByVal m As Motor, ByVal position As Integer)
        m.Position = position
        m.Moves += 1
    End Sub

    Private Shared Function LimitLine(ByVal m As Motor) As String
        If Not m.Homed Then Return " ?" & LineEnd
        Return " " & m.Maximum & " " & m.Minimum & LineEnd
    End Function

    Private Shared Function YesNo(ByVal value As Boolean) As String
        Return If(value, "Y", "N")
    End Function

    Private Shared Function Duty(ByVal value As Double) As String
        Return value.ToString("0.000", Invariant)
    End Function

    Private Shared Function DutyIn(ByVal value As Double) As Double
        If value < 0 OrElse value > MaxDuty Then Throw New FormatException("duty out of range")
        Return value
    End Function

    Private Shared Function Int(ByVal args() As String, ByVal i As Integer) As Integer
        Return Integer.Parse(args(i), NumberStyles.AllowLeadingSign, Invariant)
    End Function

    Private Shared Function Dbl(ByVal args() As String, ByVal i As Integer) As Double
        Return Double.Parse(args(i), NumberStyles.Float, Invariant)
    End Function

    Private Shared Function Rest(ByVal args() As String, ByVal first As Integer) As String
        Return String.Join(" ", args, first, args.Length - first)
    End Function

    Private Shared Function Index(ByVal value As Integer, ByVal last As Integer) As Integer
        If value < 0 OrElse value > last Then Throw New IndexOutOfRangeException()
        Return value
    End Function

    Private Function MotorAt(ByVal args() As String, ByVal i As Integer) As Motor
        Return motors(Index(Int(args, i), 1))
    End Function

    ''' <summary>
    ''' Motor 0 or 1, or 2 for both.
    ''' </summary>
    Private Function MotorsAt(ByVal which As Integer) As Motor()
        If Index(which, 2) = 2 Then Return motors
        Return New Motor() {motors(which)}
    End Function

    Private Function LocationAt(ByVal args() As String, ByVal i As Integer) As Location
        Return locations(selectedObjective, Index(Int(args, i), 8))
    End Function

    Private Function ServoAt(ByVal args() As String, ByVal i As Integer) As Servo
        Return servos(Index(Int(args, i), 5))
    End Function
End Class
