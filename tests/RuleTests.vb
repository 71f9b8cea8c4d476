Imports System.IO
Imports Confocal_Control

''' <summary>
''' The rules and error paths that the jobs rest on.
''' </summary>
Public Class RuleTests

    ''' <summary>
    ''' The file mixes key case, spaces around the equals sign, comments and blanks; lookups ignore
    ''' case and trim the value, and a key in another section, an absent section or an absent file
    ''' gives the default.
    ''' </summary>
    <Fact>
    Public Sub INIReadFindsKeysWithoutCaseAndFallsBackToTheDefault()
        Dim file As String = Path.GetTempFileName()
        System.IO.File.WriteAllLines(file, {"; settings", "[Config]", "SysID = abc", "", "[servo]", "servo0_pos0=0.1"})
        Assert.Equal("abc", INIAccess.INIRead(file, "config", "sysid", "-1"))
        Assert.Equal("0.1", INIAccess.INIRead(file, "SERVO", "Servo0_Pos0", "-1"))
        ' sysid lives only under config, so the lookup stays within its named section.
        Assert.Equal("-1", INIAccess.INIRead(file, "servo", "sysid", "-1"))
        Assert.Equal("-1", INIAccess.INIRead(file, "motor", "motor0_ac", "-1"))
        Assert.Equal("-1", INIAccess.INIRead(file & ".missing", "config", "sysid", "-1"))
    End Sub

    <Fact>
    Public Sub INIWriteSetsOrAddsTheKeyAndKeepsTheRest()
        Dim file As String = Path.GetTempFileName()
        System.IO.File.WriteAllLines(file, {"; settings", "[config]", "sysid=abc", "", "[servo]", "servo0_pos0=0.1", ""})
        ' The expected lines show an existing key rewritten in place under the caller's spelling,
        ' a new key added after its section's last entry, a new section appended at the end, and
        ' Nothing written as an empty value.
        INIAccess.INIWrite(file, "CONFIG", "SysID", "xyz")
        INIAccess.INIWrite(file, "config", "date", "today")
        INIAccess.INIWrite(file, "motor", "motor0_ac", "1.5")
        INIAccess.INIWrite(file, "servo", "servo0_name", Nothing)
        Assert.Equal({"; settings", "[config]", "SysID=xyz", "date=today", "", "[servo]", "servo0_pos0=0.1", "servo0_name=", "", "[motor]", "motor0_ac=1.5"}, _
                     System.IO.File.ReadAllLines(file))
    End Sub

    <Fact>
    Public Sub LoadSendsTheDefaultOfAMissingKey()
        Run(Sub()
                Dim form As frmMain = Connected()
                form.txtSystemID.Text = "MissingKey"
                Click(form.btnSave)
                ' Save wrote the file beside the executable, named from the system ID box;
                ' dropping two keys makes Load fall back to -1 for them.
                Dim file As String = Path.Combine(Application.StartupPath, "MissingKey.ini")
                System.IO.File.WriteAllLines(file, System.IO.File.ReadAllLines(file).Where(Function(line) Not line.StartsWith("motor0_ac=") AndAlso Not line.StartsWith("sysid=")))
                ' The Ui timer types this path into the open dialog that Load shows.
                FileToOpen = file
                Click(form.btnLoad)
                ' The missing acceleration becomes -1, written with two decimal places both in the
                ' command sent and in the box.
                Assert.Contains(StatusLines(form), Function(line) line.StartsWith("Sending string ""Mn 0 -1.00 "))
                Assert.Equal("-1.00", form.txtMotor0Acceleration.Text)
                Assert.Equal("-1", form.txtSystemID.Text)
                System.IO.File.Delete(file)
            End Sub)
    End Sub

    <Fact>
    Public Sub HomeLimitsFillOnlyTheHomedMotorsBoxes()
        Run(Sub()
                Dim form As frmMain = Connected()
                Send(form, "Ho 1")
                Pump(1600)
                Send(form, "Ir 0")
                ' Marking the boxes shows which ones the reply to Ho overwrites: only motor 1 was
                ' homed here, so motor 0's boxes must keep x.
                For Each box As TextBox In {form.txtStepperMotor0MaximumPosition, form.txtStepperMotor0MinimumPosition, form.txtStepperMotor1MaximumPosition}
                    box.Text = "x"
                Next
                Send(form, "Ho")
                Assert.Equal("x", form.txtStepperMotor0MaximumPosition.Text)
                Assert.Equal("x", form.txtStepperMotor0MinimumPosition.Text)
                Assert.Equal("18000", form.txtStepperMotor1MaximumPosition.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub LocationNamesKeepInnerQuotesAndShowForObjectiveZero()
        Run(Sub()
                Dim form As frmMain = Connected()
                SelectObjective(form, 0)
                ' Selecting objective 0 again reloads its row; the name keeps everything after the
                ' three numbers, inner quotes included.
                Send(form, "Pa 1 5 6 it's 'A'")
                SelectObjective(form, 0)
                Assert.Equal("it's 'A'", form.txtPosition1Name.Text)
                Assert.Equal("6", form.txtMotor1Position01.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CommandLineDichroicNameTakesATwoDigitIndex()
        Run(Sub()
                Dim form As frmMain = Connected()
                ' The index 12 splits into servo 2, dichroic 4.
                Send(form, "Pt 12 FITC")
                Assert.Equal("FITC", form.txtServo2Dichroic4.Text)
                ' Without a name the command is only sent, and no dialog opens.
                Send(form, "Pt 7")
                Assert.Contains("Sending string ""Pt 7""", StatusLines(form))
                Assert.Empty(Dialogs)
            End Sub)
    End Sub
End Class
