' Serves as a test console for a native host driver: it starts the driver on load, then polls it
' on timers to show calibration voltages, live analog and digital inputs, axis readings and wheel
' weights, and sends force-feedback and motion-platform settings back to it. Timer1 does most of
' the display work and on each tick also resends force-feedback values taken from the trackbars.
' Timer2 feeds motion dynamic parameters from the first attached DirectInput game controller and
' refreshes the status text. CheckBox4 switches the source of those parameters: while it is
' checked, Timer2 skips the joystick and Timer1 sends TrackBar3 instead, which Button9 and
' Button10 nudge around its midpoint. Both timers start only after start_JALTALORBabel has
' returned 1, since every tick calls into the driver.
Imports System.Runtime.InteropServices
Imports Microsoft.DirectX.DirectInput

Public Class fMain


    ' PUNTEROS FUNCIONES EXTERNAS MOTION PLATFORM
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function start_JALTALORBabel() As Integer
    End Function

    ' PUNTEROS FUNCIONES EXTERNAS FFB
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function FFB_setActive(i As Integer) As Integer

    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function FFB_setLock(i As Integer) As Integer

    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function FFB_setVehicleStarted(i As Integer) As Integer

    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function FFB_setStrongness(i As Single) As Integer

    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function FFB_setSpeed(i As Single) As Integer

    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function FFB_getStatus() As Integer

    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function FFB_updateWheelParameters(st_wheel_left_airpressure As Single, st_wheel_right_airpressure As Single, st_wheel_type As Single) As Integer

    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function FFB_updateRoadParameters(st_road_friction As Single, st_road_rugosity As Single) As Integer

    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function FFB_updateDynamicParameters(st_vehicle_speed As Single, st_wheel_left_lateralforce As Single, st_wheel_left_shock As Single, st_wheel_right_lateralforce As Single, st_wheel_right_shock As Single) As Integer

    End Function
    ' Llamada a ENTRADAS/SALIDAS SMKBABEL
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function getValue_JALTALORBabel(<MarshalAs(UnmanagedType.LPStr)> s As String) As Single

    End Function
    ''' <summary>
    ''' Every import binds to the same native library with the Cdecl convention, and string
    ''' arguments carry MarshalAs LPStr even though CharSet is Unicode, so channel names such as
    ''' "GAS" or "STEER" reach the driver as single-byte ANSI text.
    ''' </summary>
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function setValue_JALTALORBabel(<MarshalAs(UnmanagedType.LPStr)> s As String, value As Single) As Boolean

    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function getAIValueForCalibration_JALTALORBabel(<MarshalAs(UnmanagedType.LPStr)> s As String) As Single

    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function setCalibration_JALTALORBabel(<MarshalAs(UnmanagedType.LPStr)> s As String, valueA As Single, valueB As Single) As Integer

    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function MP_sendCommand(command As Integer) As Integer

    End Function

    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function MP_updateMotionParameters(optimizationType As Integer, motionType As Integer, speed As Single, acc As Single, frontalPar As Single, lateralPar As Single) As Integer

    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function MP_updateDynamicParameters(frontal As Single, lateral As Single, xacc As Single, yacc As Single, zacc As Single) As Integer

    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function MP_getParameter(id As Integer) As Single

    End Function


    <DllImport("SMKBABEL_HOSTDRIVER.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Function MP_updateRumble(rmode As Integer, freq As Single, int As Single) As Integer

    End Function



    ' joystick variables
    Dim joyExist As Boolean
    ''' <summary>
    ''' js holds the latest joystick snapshot, written by joystickPolling and Timer2_Tick.
    ''' joystickDevice is created only in fMain_Load and stays Nothing when no controller is
    ''' attached, which is why joyExist is checked before every use.
    ''' </summary>
    Dim js As JoystickState
    Dim joystickDevice As Device


    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        fAbout.Show()
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' Clamps p into the range from bottom to top, with top passed first. For example, limit(1.3,
    ''' 1, 0) returns 1, limit(-0.2, 1, 0) returns 0, and 0.42 comes back unchanged. Callers
    ''' multiply the result by 454, so a reading of 1 fills a bar 454 pixels wide.
    ''' </summary>
    Private Function limit(p As Single, top As Single, bottom As Single) As Single
        If (p > top) Then
            Return top
        End If
        If (p < bottom) Then
            Return bottom
        End If
        Return p
    End Function
    ''' <summary>
    ''' For the six analog channels it reads calibration voltages and then live values into the same
    ''' locals, showing both as text and the live values as bar widths. It then sets checkboxes from
    ''' the digital inputs, resends force-feedback settings, and redraws the axis, weight and swing
    ''' bars from fresh driver readings.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        a.Width = 0
        b.Width = 0
        c.Width = 0
        d.Width = 0
        ee.Width = 0
        pbwheel.Width = 0

        ' g1..g6 are reused. They first hold calibration voltages, then live values; g1 last holds
        ' SWING.
        Dim g1 As Single
        Dim g2 As Single
        Dim g3 As Single
        Dim g4 As Single
        Dim g5 As Single

        ' valores de calibrado
        g1 = getAIValueForCalibration_JALTALORBabel("GAS")
        ' Each raw calibration reading is shown with a " v" suffix. The live values read
        ' afterwards overwrite these same variables, so the order of the two blocks matters.
        g2 = getAIValueForCalibration_JALTALORBabel("FBRAKE")
        g3 = getAIValueForCalibration_JALTALORBabel("RBRAKE")
        g4 = getAIValueForCalibration_JALTALORBabel("CLUTCH")
        g5 = getAIValueForCalibration_JALTALORBabel("GEAR")
        Dim g6 As Single
        g6 = getAIValueForCalibration_JALTALORBabel("STEER")

        tbav.Text = g1 & " v"
        tbfdv.Text = g2 & " v"
        tbftv.Text = g3 & " v"
        tbev.Text = g4 & " v"
        tbcv.Text = g5 & " v"
        tbwv.Text = g6 & " v"

        ' valores de ENTRADAS Y SALIDAS
        g1 = getValue_JALTALORBabel("GAS")
        g2 = getValue_JALTALORBabel("FBRAKE")
        g3 = getValue_JALTALORBabel("RBRAKE")
        g4 = getValue_JALTALORBabel("CLUTCH")
        g5 = getValue_JALTALORBabel("GEAR")
        g6 = getValue_JALTALORBabel("STEER")

        tba.Text = g1
        tbfd.Text = g2
        tbft.Text = g3
        tbe.Text = g4
        tbc.Text = g5
        tbw.Text = g6


        ' Each live value is clamped to 0..1 and scaled by 454, and assigning the Single to Width
        ' rounds it to whole pixels with banker's rounding. For example, a GAS value of 0.25 gives
        ' 113.5, which becomes 114.
        a.Width = limit(g2, 1, 0) * 454
        b.Width = limit(g3, 1, 0) * 454
        c.Width = limit(g1, 1, 0) * 454
        d.Width = limit(g4, 1, 0) * 454
        ee.Width = limit(g5, 1, 0) * 454
        pbwheel.Width = limit(g6, 1, 0) * 454


        ' inputs N_BITS!!!
        If getValue_JALTALORBabel("LUZPOS") > 0.5 Then
            ' Each digital input comes back as a Single, and anything above 0.5 counts as on, so a
            ' reading of 0 unchecks the box and 1 checks it.
            luzpos.Checked = True
        Else
            luzpos.Checked = False
        End If
        If getValue_JALTALORBabel("LUZCRC") > 0.5 Then
            luzcrc.Checked = True
        Else
            luzcrc.Checked = False
        End If
        If getValue_JALTALORBabel("LUZCARR") > 0.5 Then
            luzcarr.Checked = True
        Else
            luzcarr.Checked = False
        End If
        If getValue_JALTALORBabel("INTDER") > 0.5 Then
            intder.Checked = True
        Else
            intder.Checked = False
        End If
        If getValue_JALTALORBabel("INTIZQ") > 0.5 Then
            intizq.Checked = True
        Else
            intizq.Checked = False
        End If
        If getValue_JALTALORBabel("CLAXON") > 0.5 Then
            claxon.Checked = True
        Else
            claxon.Checked = False
        End If
        If getValue_JALTALORBabel("KEY1") > 0.5 Then
            key1.Checked = True
        Else
            key1.Checked = False
        End If
        If getValue_JALTALORBabel("KEY2") > 0.5 Then
            key2.Checked = True
        Else
            key2.Checked = False
        End If
        If getValue_JALTALORBabel("IGNITION") > 0.5 Then
            ingn.Checked = True
        Else
            ingn.Checked = False
        End If

        ' ACTUALIZAR PARAMETROS VOLANTE:
        FFB_setStrongness(tbbp.Value / 255)
        ' These values are resent on every tick, so moving tbbp, tbbs, tbv or tbr takes effect at
        ' the next tick without any Scroll handler. Dividing by 255 maps a setting of 255 to 1.0
        ' and 128 to about 0.502, while the other road, wheel and dynamic arguments are fixed at
        ' 0.5 or 0.
        FFB_setSpeed(tbbs.Value / 255)
        FFB_updateDynamicParameters(tbv.Value / 255, 0, 0, 0, 0)
        FFB_updateRoadParameters(0.5, tbr.Value / 255)
        FFB_updateWheelParameters(0.5, 0.5, 0.5)

        ' This is the TrackBar3 half of the CheckBox4 switch. The value is divided by 4095, so
        ' 2048 sends about 0.5001 and 4095 sends 1.0, and the other four arguments are held at
        ' 0.5.
        If CheckBox4.Checked = True Then
            MP_updateDynamicParameters(0.5, 0.5, TrackBar3.Value / 4095, 0.5, 0.5)

        End If


        'ANGULOS DE LOS EJES

        eje1p.Width = limit(MP_getParameter(7), 1, 0) * 454

        ' Each parameter is read by its numeric id and clamped to 0..1 before scaling, so
        ' out-of-range readings pin the bar at 0 or 454 pixels.
        eje2p.Width = limit(MP_getParameter(8), 1, 0) * 454

        ' VELOCIDADES DE LOS EJES
        eje1v.Width = limit(MP_getParameter(11), 1, 0) * 454

        eje2v.Width = limit(MP_getParameter(12), 1, 0) * 454
        ' PARES DE LOS EJES
        eje1par.Width = limit(MP_getParameter(9), 1, 0) * 454

        eje2par.Width = limit(MP_getParameter(10), 1, 0) * 454


        ' PESOS DE LAS RUEDAS

        pesor.Width = limit(getValue_JALTALORBabel("RWEIGHT"), 1, 0) * 454

        pesol.Width = limit(getValue_JALTALORBabel("LWEIGHT"), 1, 0) * 454

        ' The balance bar sits at half width and moves by half the right-minus-left difference.
        ' For example, RWEIGHT 0.8 and LWEIGHT 0.4 give 0.5 + 0.2 = 0.7, about 318 pixels, and
        ' equal weights give 227.
        pesom.Width = limit(0.5 + ((getValue_JALTALORBabel("RWEIGHT") - getValue_JALTALORBabel("LWEIGHT")) / 2), 1, 0) * 454

        ' The raw difference is shown without clamping, so it is negative when the left reading is
        ' larger.
        tbpeso.Text = getValue_JALTALORBabel("RWEIGHT") - getValue_JALTALORBabel("LWEIGHT")

        ' latitudinal angle

        g1 = getValue_JALTALORBabel("SWING")

        ' g1 is reused once more here, now holding the SWING reading.
        PictureBox2.Width = limit(g1, 1, 0) * 454

        TextBox4.Text = g1

    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' The driver must start and return 1 before anything else; any other code is shown and End
    ''' terminates the application before the timers start. With no controller attached, a message
    ''' is shown, joyExist stays False, and both timers still start so driver readings keep
    ''' updating.
    ''' </summary>
    Private Sub fMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim rc As Integer
        ' cargar el dll
        rc = start_JALTALORBabel()

        If rc <> 1 Then
            MsgBox("Error al conectar con módulo. Error code: " & rc, MsgBoxStyle.Critical, "SMKMOTO_TESTER system message")
            End
        End If

        ' cargar el joystick para controlar tilt....
        Dim vJoystickInstance As DeviceInstance

        Dim vDevices As DeviceList

        vDevices = Manager.GetDevices(DeviceClass.GameControl, EnumDevicesFlags.AttachedOnly)

        joyExist = False


        ' Only the first attached game controller is used, and MoveNext has to run before Current
        ' holds a device instance.
        If vDevices.Count > 0 Then
            vDevices.MoveNext()
            vJoystickInstance = vDevices.Current

            joystickDevice = New Device(vJoystickInstance.InstanceGuid)

            ' NonExclusive with Background lets the device be read while the form is not in front,
            ' without locking out other programs. The data format has to be set before Acquire.
            joystickDevice.SetCooperativeLevel(Me, CooperativeLevelFlags.NonExclusive Or CooperativeLevelFlags.Background)
            joystickDevice.SetDataFormat(DeviceDataFormat.Joystick)
            joystickDevice.Acquire()
            joyExist = True

        Else

            MsgBox("por favor conecte un joystick para manejar la plataforma de  movimiento", MsgBoxStyle.Critical, "calnotra: error message")

        End If

        Timer2.Start()
        Timer1.Start()

    End Sub


    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        ' The trackbar value is divided by 1000 before it is written to GEARF, so a setting of 500
        ' sends 0.5.
        setValue_JALTALORBabel("GEARF", TrackBar1.Value / 1000)
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If (CheckBox1.Checked) Then
            FFB_setActive(1)
        Else
            FFB_setActive(0)
        End If

    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If (CheckBox2.Checked) Then
            FFB_setVehicleStarted(1)
        Else
            FFB_setVehicleStarted(0)
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If (CheckBox3.Checked) Then
            FFB_setLock(1)
        Else
            FFB_setLock(0)
        End If
    End Sub

    Private Sub tbbs_Scroll(sender As Object, e As EventArgs) Handles tbbs.Scroll

    End Sub

    Private Sub tbbp_Scroll(sender As Object, e As EventArgs) Handles tbbp.Scroll

    End Sub

    Private Sub tbv_Scroll(sender As Object, e As EventArgs) Handles tbv.Scroll
        TrackBar2.Value = tbv.Value
    End Sub

    Private Sub tbr_Scroll(sender As Object, e As EventArgs) Handles tbr.Scroll

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Refreshes js from the device. Any exception during Poll or the state read sets joyExist to
    ''' False, and since only fMain_Load sets it True, joystick input stays off from then on.
    ''' </summary>
    Private Sub joystickPolling()
        Try
            ' poll the joystick for it's state
            joystickDevice.Poll()
            ' save the current state
            js = joystickDevice.CurrentJoystickState

        Catch ex As Exception
            ' an exception was thrown when trying to pull the joystick state report
            joyExist = False

        End Try
    End Sub

    ''' <summary>
    ''' The status line is refreshed on every tick, whether or not the joystick branch runs.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' The joystick is skipped while CheckBox4 is checked, which leaves Timer1's TrackBar3
        ' value as the only source of motion dynamic parameters.
        If joyExist And (Not CheckBox4.Checked) Then
            ' pull the state of the joystick
            joystickPolling()

            If joyExist Then
                js = joystickDevice.CurrentJoystickState

                ' DirectInput axes in their default 0..65535 range are divided by 65535, so a
                ' centred axis near 32768 shows 0.5 after rounding to three places. The same
                ' values go to MP_updateDynamicParameters with Y as the first argument, X second,
                ' Z last and the middle two held at 0.5.
                jx.Text = "JOY X: " & Math.Round(js.X / 65535, 3)
                jy.Text = "JOY Y: " & Math.Round(js.Y / 65535, 3)
                jz.Text = "JOY Z: " & Math.Round(js.Z / 65535, 3)

                ' actualizar parametros mp dinamicos:
                MP_updateDynamicParameters(js.Y / 65535, js.X / 65535, 0.5, 0.5, js.Z / 65535)
            End If


        End If
        ' do the rest of the processing that might be necessary from any input changes perhaps

        status.Text = "MP Status: " & MP_getParameter(0)

    End Sub

    ' engage
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MP_sendCommand(1)
    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MP_sendCommand(0)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MP_sendCommand(3)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim optimization As Integer

        optimization = 1

        If (Not opt.Checked) Then
            optimization = 0
        End If

        ' The text box contents go straight to the native call, so Visual Basic converts them to
        ' Integer and Single implicitly. Text that cannot be converted raises an
        ' InvalidCastException in this handler.
        MP_updateMotionParameters(optimization, mtype.Text, bspeed.Text, bacc.Text, fp.Text, lp.Text)


    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' As with Button4, rtype, rfreq and rint are converted implicitly from their text to the
        ' Integer and Single arguments.
        MP_updateRumble(rtype.Text, rfreq.Text, rint.Text)


    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click


        ' Any parameter id typed into tbcod can be queried here, not only the ids Timer1 and
        ' Timer2 read.
        tbrescod.Text = MP_getParameter(tbcod.Text)

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' The text in TextBox1 is sent as the channel name, so any channel the driver knows can be
        ' read, beyond those polled by Timer1.
        TextBox2.Text = getValue_JALTALORBabel(TextBox1.Text)

    End Sub

    Private Sub luzcarr_CheckedChanged(sender As Object, e As EventArgs) Handles luzcarr.CheckedChanged

    End Sub

    Private Sub luzpos_CheckedChanged(sender As Object, e As EventArgs) Handles luzpos.CheckedChanged

    End Sub

    Private Sub key1_CheckedChanged(sender As Object, e As EventArgs) Handles key1.CheckedChanged

    End Sub

    Private Sub key2_CheckedChanged(sender As Object, e As EventArgs) Handles key2.CheckedChanged

    End Sub

    Private Sub ingn_CheckedChanged(sender As Object, e As EventArgs) Handles ingn.CheckedChanged

    End Sub

    Private Sub intizq_CheckedChanged(sender As Object, e As EventArgs) Handles intizq.CheckedChanged

    End Sub

    Private Sub intder_CheckedChanged(sender As Object, e As EventArgs) Handles intder.CheckedChanged

    End Sub

    Private Sub claxon_CheckedChanged(sender As Object, e As EventArgs) Handles claxon.CheckedChanged

    End Sub

    Private Sub eje1p_Click(sender As Object, e As EventArgs) Handles eje1p.Click

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        TrackBar3.Value = 2047
    End Sub

    Private Sub Label27_Click(sender As Object, e As EventArgs) Handles Label27.Click

    End Sub

    ''' <summary>
    ''' tbv and TrackBar2 mirror each other. Scroll is raised only by user interaction, not when
    ''' Value is set in code, so the two handlers do not trigger each other.
    ''' </summary>
    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs) Handles TrackBar2.Scroll
        tbv.Value = TrackBar2.Value
    End Sub


    Private Sub TrackBar3_DragLeave(sender As Object, e As EventArgs) Handles TrackBar3.DragLeave


    End Sub

    Private Sub TrackBar3_MouseLeave(sender As Object, e As EventArgs)

    End Sub

    Private Sub TrackBar3_DragOver(sender As Object, e As DragEventArgs) Handles TrackBar3.DragOver

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

    End Sub

    Private Sub Button9_MouseUp(sender As Object, e As MouseEventArgs) Handles Button9.MouseUp
        ' Releasing either button returns TrackBar3 to 2048, so the offset from MouseDown lasts
        ' only while the button is held.
        TrackBar3.Value = 2048
    End Sub

    Private Sub Button10_MouseUp(sender As Object, e As MouseEventArgs) Handles Button10.MouseUp
        TrackBar3.Value = 2048

    End Sub

    Private Sub Button10_MouseClick(sender As Object, e As MouseEventArgs) Handles Button10.MouseClick


    End Sub

    Private Sub Button10_MouseCaptureChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Pushes TrackBar3 below its midpoint by the fraction in TextBox3 of the 4095 span. For
    ''' example, "0.1" gives 2047.5 - 409.5 = 1638, and a zero offset gives 2047.5, which rounds to
    ''' 2048 on assignment.
    ''' </summary>
    Private Sub Button10_MouseDown(sender As Object, e As MouseEventArgs) Handles Button10.MouseDown

        Dim vinc As Single = CSng(TextBox3.Text) * 4095

        Dim vlr As Single

        vlr = 2047.5

        vlr -= vinc

        vlr = limit(vlr, 4095, 0)

        ' The value is clamped to 0..4095 before this point, and any exception from the assignment
        ' is swallowed, so the trackbar then keeps its previous value.
        Try
            TrackBar3.Value = vlr
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Mirrors Button10_MouseDown in the upward direction. For example, "0.1" gives 2047.5 + 409.5
    ''' = 2457, while "0.6" gives 4504.5, which is clamped to 4095.
    ''' </summary>
    Private Sub Button9_MouseDown(sender As Object, e As MouseEventArgs) Handles Button9.MouseDown


        Dim vinc As Single = CSng(TextBox3.Text) * 4095
        Dim vlr As Single

        vlr = 2047.5

        vlr += vinc

        vlr = limit(vlr, 4095, 0)
        Try
            TrackBar3.Value = vlr
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' TrackBar3 is enabled only while CheckBox4 selects it as the motion source. While it is
    ''' disabled, Timer1 does not send its value.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged

        If CheckBox4.Checked = True Then
            TrackBar3.Enabled = True
        Else
            TrackBar3.Enabled = False
        End If

    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TrackBar3_Scroll(sender As Object, e As EventArgs) Handles TrackBar3.Scroll

    End Sub
End Class
