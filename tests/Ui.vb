Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Confocal_Control

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests' window work on one STA thread with a message loop, where the program's default
''' frmMain lives, and drives its controls as a user does. Dialogs that open are answered from a
''' timer on that thread: a message box with Reply, the file dialog with FileToOpen.
''' </summary>
Friend Module Ui
    Private context As SynchronizationContext
    Private ReadOnly answered As New List(Of Form)

    ''' <summary>
    ''' The text of each message box and the title of each file dialog answered, in order.
    ''' </summary>
    Public ReadOnly Dialogs As New List(Of String)
    Public Reply As DialogResult = DialogResult.Yes
    Public FileToOpen As String

    Public Sub Run(ByVal body As Action)
        If context Is Nothing Then Start()
        Dim failure As ExceptionDispatchInfo = Nothing
        context.Send(Sub(state)
                         Try
                             Dialogs.Clear()
                             Reply = DialogResult.Yes
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         End Try
                     End Sub, Nothing)
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        Dim loopThread As New Thread(Sub()
                                         context = New WindowsFormsSynchronizationContext()
                                         SynchronizationContext.SetSynchronizationContext(context)
                                         Dim answering As New System.Windows.Forms.Timer With {.Interval = 200}
                                         AddHandler answering.Tick, AddressOf AnswerDialogs
                                         answering.Start()
                                         ready.Set()
                                         Application.Run()
                                     End Sub)
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.IsBackground = True
        loopThread.Start()
        ready.WaitOne()
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If TypeOf dialog Is frmMain OrElse answered.Contains(dialog) Then Continue For
            answered.Add(dialog)
            Dim owner As FieldInfo = dialog.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic)
            If owner IsNot Nothing Then
                Dim fileDialog As FileDialog = CType(owner.GetValue(dialog), FileDialog)
                Dialogs.Add(fileDialog.Title)
                FieldOf(fileDialog, "fileNameComboBox").Text = FileToOpen
                CType(FieldOf(fileDialog, "openSaveButton"), Button).PerformClick()
            Else
                Dim text As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Dialogs.Add(If(text Is Nothing, dialog.Text, CStr(text.GetValue(dialog))))
                dialog.DialogResult = Reply
            End If
        Next
    End Sub

    Private Function FieldOf(ByVal dialog As FileDialog, ByVal name As String) As Control
        Return CType(GetType(FileDialog).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog), Control)
    End Function

    ''' <summary>
    ''' The program's default window, shown.
    ''' </summary>
    Public Function Window() As frmMain
        Dim form As frmMain = Global.Confocal_Control.My.MyProject.Forms.frmMain
        If Not form.Visible Then
            form.Show()
            Pump(300)
        End If
        Return form
    End Function

    ''' <summary>
    ''' A new default window in place of the old one, as at the program's start.
    ''' </summary>
    Public Function FreshWindow() As frmMain
        Global.Confocal_Control.My.MyProject.Forms.frmMain = Nothing
        Return Window()
    End Function

    ''' <summary>
    ''' The window, connected to the controller through CONFOCAL_0.
    ''' </summary>
    Public Function Connected() As frmMain
        Dim form As frmMain = Window()
        If form.btnDeviceConnection.ButtonText = "Connect" Then
            form.cboConnectionMethod.SelectedIndex = 0
            Click(form.btnDeviceConnection)
        End If
        Return form
    End Function

    ''' <summary>
    ''' Selects another objective and then objective n, so that its row is read again.
    ''' </summary>
    Public Sub SelectObjective(ByVal form As frmMain, ByVal n As Integer)
        CType(form.Controls.Find("rboObjective" & ((n + 1) Mod 8), True)(0), RadioButton).Checked = True
        CType(form.Controls.Find("rboObjective" & n, True)(0), RadioButton).Checked = True
    End Sub

    Public Sub SelectServo(ByVal form As frmMain, ByVal n As Integer)
        CType(form.Controls.Find("rboServo" & ((n + 1) Mod 6), True)(0), RadioButton).Checked = True
        CType(form.Controls.Find("rboServo" & n, True)(0), RadioButton).Checked = True
    End Sub

    Public Sub Pump(ByVal milliseconds As Integer)
        PumpUntil(Function() False, milliseconds)
    End Sub

    ''' <summary>
    ''' Lets the window run until condition holds or the time is up; returns the condition.
    ''' </summary>
    Public Function PumpUntil(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 5000) As Boolean
        Dim until As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(10)
        Loop While DateTime.Now < until
        Return condition()
    End Function

    Public Sub Click(ByVal control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub PressEnter(ByVal box As TextBox)
        Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ''' <summary>
    ''' Types a command into the command line and presses Enter.
    ''' </summary>
    Public Sub Send(ByVal form As frmMain, ByVal command As String)
        form.txtCommand.Text = command
        PressEnter(form.txtCommand)
    End Sub

    ''' <summary>
    ''' Drags a scroll bar's thumb to each x in turn through the bar's own mouse handling, then
    ''' releases it; after each move, check runs.
    ''' </summary>
    Public Sub Drag(ByVal bar As dragonHSB.dragonHSB, ByVal xs() As Integer, ByVal check As Action)
        ' The stand-in's arrows and thumb are each as wide as the bar is high.
        Dim travel As Integer = bar.Width - 3 * bar.Height
        Dim grab As Integer = bar.Height + CInt((bar.Value - bar.Minimum) / (bar.Maximum - bar.Minimum) * travel) + bar.Height \ 2
        Raise(bar, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, grab, 5, 0))
        For Each x As Integer In xs
            Raise(bar, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, x, 5, 0))
            check()
        Next
        Raise(bar, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, xs(xs.Length - 1), 5, 0))
    End Sub

    Private Sub Raise(ByVal control As Control, ByVal handler As String, ByVal args As EventArgs)
        Dim method As MethodInfo = control.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {args.GetType()}, Nothing)
        method.Invoke(control, New Object() {args})
    End Sub

    Public Function StatusLines(ByVal form As frmMain) As List(Of String)
        Return form.lstStatus.Items.Cast(Of Object)().Select(Function(item) item.ToString()).ToList()
    End Function

    ''' <summary>
    ''' The reply line logged right after the send of command, with its four leading spaces.
    ''' </summary>
    Public Function ReplyTo(ByVal form As frmMain, ByVal command As String) As String
        Dim lines As List(Of String) = StatusLines(form)
        Dim index As Integer = lines.LastIndexOf("Sending string """ & command & """")
        Assert.True(index >= 0 AndAlso index + 1 < lines.Count, "no reply to " & command)
        Return lines(index + 1)
    End Function
End Module
