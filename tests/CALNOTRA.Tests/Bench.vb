''' <summary>
''' CALNOTRA's main form as the start makes it (its default instance), on the driver and joystick
''' stand-ins, with an inputs file, a trace file and a joystick file of the test's own, in es-ES.
''' </summary>
Friend NotInheritable Class Bench
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "calnotra-" & Path.GetRandomFileName())
    Public ReadOnly Form As Global.CALNOTRA.fMain

    Public Sub New(Optional inputs As String = "")
        Directory.CreateDirectory(folder)
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
        WriteInputs(inputs)
        Joystick("32767 32767 32767")
        Environment.SetEnvironmentVariable("SMKBABEL_INPUTS", InputsFile)
        Environment.SetEnvironmentVariable("SMKBABEL_TRACE", TraceFile)
        Environment.SetEnvironmentVariable("DIRECTINPUT_JOYSTICK", JoystickFile)
        Form = Global.CALNOTRA.My.MyProject.Forms.fMain
        Form.Show()
    End Sub

    Public ReadOnly Property InputsFile As String
        Get
            Return Path.Combine(folder, "inputs.txt")
        End Get
    End Property

    Public ReadOnly Property TraceFile As String
        Get
            Return Path.Combine(folder, "trace.txt")
        End Get
    End Property

    Public ReadOnly Property JoystickFile As String
        Get
            Return Path.Combine(folder, "joystick.txt")
        End Get
    End Property

    ''' <summary>Lines "NAME volts", one a channel.</summary>
    Public Sub WriteInputs(lines As String)
        File.WriteAllText(InputsFile, lines.Replace(";", vbLf))
    End Sub

    Public Sub Joystick(axes As String)
        File.WriteAllText(JoystickFile, axes)
    End Sub

    ''' <summary>The lines that the driver stand-in traced: each call that changed what it holds.</summary>
    Public Function Traced() As String()
        Return If(File.Exists(TraceFile), File.ReadAllLines(TraceFile), New String() {})
    End Function

    ''' <summary>Calls a control's protected On... method, as a user's action does.</summary>
    Public Shared Sub Raise(target As Object, method As String, args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

    ''' <summary>One tick of a timer: its handler runs once.</summary>
    Public Shared Sub Tick(timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    Public Shared Sub Press(button As Button)
        Raise(button, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
    End Sub

    Public Shared Sub Release(button As Button)
        Raise(button, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
    End Sub

    ''' <summary>Runs the message loop, so that the form's own timers tick.</summary>
    Public Shared Sub Pump(milliseconds As Integer)
        Dim until As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
        Directory.Delete(folder, True)
    End Sub
End Class
