''' <summary>One test a job of the bench, each through fMain on the stand-ins.</summary>
Public Class JobTests

    <Fact>
    Public Sub InputsShowVoltsValuesBarsAndDigitalInputs()
        ' A channel's value is its volts over 5, so 0.5 v gives 0.1 and 3 v gives 0.6; es-ES shows
        ' a decimal comma while the file uses a dot.
        Using bench As New Bench("FBRAKE 0.5;RBRAKE 1;GAS 1.5;CLUTCH 2;GEAR 2.5;STEER 3;LUZPOS 5;LUZCARR 5;INTIZQ 5;KEY1 5;IGNITION 5")
            Dim f As Global.CALNOTRA.fMain = bench.Form
            ' One Timer1 tick is what carries the inputs file onto the boxes, bars and checkboxes.
            Bench.Tick(f.Timer1)
            Assert.Equal({"0,5 v", "1 v", "1,5 v", "2 v", "2,5 v", "3 v"}, {f.tbfdv.Text, f.tbftv.Text, f.tbav.Text, f.tbev.Text, f.tbcv.Text, f.tbwv.Text})
            Assert.Equal({"0,1", "0,2", "0,3", "0,4", "0,5", "0,6"}, {f.tbfd.Text, f.tbft.Text, f.tba.Text, f.tbe.Text, f.tbc.Text, f.tbw.Text})
            ' Widths are the value times 454, rounded: 0.1 gives 45.4, so 45, and 0.2 gives 90.8,
            ' so 91.
            Assert.Equal({45, 91, 136, 182, 227, 272}, {f.a.Width, f.b.Width, f.c.Width, f.d.Width, f.ee.Width, f.pbwheel.Width})
            ' Channels at 5 v read on; boxes whose channel the file leaves out read off.
            Assert.Equal({True, False, True, False, True, False, True, False, True},
                         {f.luzpos.Checked, f.luzcrc.Checked, f.luzcarr.Checked, f.intder.Checked, f.intizq.Checked, f.claxon.Checked, f.key1.Checked, f.key2.Checked, f.ingn.Checked})

            ' WriteInputs replaces the whole file, so this tick sees only GAS: 5 v over 5 is 1,
            ' which also shows each tick rereads the file.
            bench.WriteInputs("GAS 5")
            Bench.Tick(f.Timer1)
            Assert.Equal("1", f.tba.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GetValueReadsTheNamedChannel()
        Using bench As New Bench("GAS 1.5")
            bench.Form.TextBox1.Text = "GAS"
            ' Button7 reads the channel named in TextBox1: GAS at 1.5 v gives 1.5 / 5 = 0.3.
            bench.Form.Button7.PerformClick()
            Assert.Equal("0,3", bench.Form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GearShiftVibrationSetsGearf()
        Using bench As New Bench()
            bench.Form.TrackBar1.Value = 250
            ' Setting Value from code raises only ValueChanged, so Scroll is raised by hand; 250
            ' goes out as GEARF 0.25, a thousandth a step.
            Bench.Raise(bench.Form.TrackBar1, "OnScroll", EventArgs.Empty)
            Assert.Contains("setValue_JALTALORBabel GEARF 0.25", bench.Traced())
        End Using
    End Sub

    <Fact>
    Public Sub ColumnSwitchesSendOneOrZero()
        Using bench As New Bench()
            Dim f As Global.CALNOTRA.fMain = bench.Form
            f.CheckBox1.Checked = True
            f.CheckBox2.Checked = True
            f.CheckBox3.Checked = True
            f.CheckBox1.Checked = False
            ' Exact match: each switch sends 1 on check and 0 on uncheck, in order, and no other
            ' call is traced.
            Assert.Equal({"FFB_setActive 1", "FFB_setVehicleStarted 1", "FFB_setLock 1", "FFB_setActive 0"}, bench.Traced())
        End Using
    End Sub

    <Fact>
    Public Sub ColumnFeelIsSentEveryTickOver255()
        Using bench As New Bench()
            Dim f As Global.CALNOTRA.fMain = bench.Form
            ' Sliders go out over 255: 51 gives 0.2, 102 gives 0.4, 153 gives 0.6, 204 gives 0.8.
            f.tbbp.Value = 51
            f.tbbs.Value = 102
            f.tbv.Value = 153
            f.tbr.Value = 204
            Bench.Tick(f.Timer1)
            Dim traced As String() = bench.Traced()
            Assert.Contains("FFB_setStrongness 0.2", traced)
            Assert.Contains("FFB_setSpeed 0.4", traced)
            Assert.Contains("FFB_updateDynamicParameters 0.6 0 0 0 0", traced)
            Assert.Contains("FFB_updateRoadParameters 0.5 0.8", traced)
            Assert.Contains("FFB_updateWheelParameters 0.5 0.5 0.5", traced)
        End Using
    End Sub

    <Fact>
    Public Sub PlatformCommandsShowInTheStatus()
        Using bench As New Bench()
            ' PerformClick clicks only a button that can be selected, which needs its tab page
            ' shown, so tests pick the tab first.
            bench.Form.TabControl1.SelectedTab = bench.Form.TabPage3
            Dim f As Global.CALNOTRA.fMain = bench.Form
            f.Button1.PerformClick()
            ' Each command is read back after one Timer2 tick: Button1 gives 1, Button3 gives 3,
            ' Button2 gives 0.
            Bench.Tick(f.Timer2)
            Assert.Equal("MP Status: 1", f.status.Text)
            f.Button3.PerformClick()
            Bench.Tick(f.Timer2)
            Assert.Equal("MP Status: 3", f.status.Text)
            f.Button2.PerformClick()
            Bench.Tick(f.Timer2)
            Assert.Equal("MP Status: 0", f.status.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MovementParametersAreSent()
        Using bench As New Bench()
            bench.Form.TabControl1.SelectedTab = bench.Form.TabPage3
            Dim f As Global.CALNOTRA.fMain = bench.Form
            f.opt.Checked = True
            f.mtype.Text = "2"
            ' Boxes take es-ES text with a comma, but the trace writes a dot; opt sends 1 checked
            ' and 0 not.
            f.bspeed.Text = "0,5"
            f.bacc.Text = "0,25"
            f.fp.Text = "1"
            f.Button4.PerformClick()
            f.opt.Checked = False
            f.Button4.PerformClick()
            Assert.Equal({"MP_updateMotionParameters 1 2 0.5 0.25 1 0", "MP_updateMotionParameters 0 2 0.5 0.25 1 0"}, bench.Traced())
        End Using
    End Sub

    <Fact>
    Public Sub RumbleIsSent()
        Using bench As New Bench()
            bench.Form.TabControl1.SelectedTab = bench.Form.TabPage3
            Dim f As Global.CALNOTRA.fMain = bench.Form
            f.rtype.Text = "1"
            f.rfreq.Text = "20"
            f.rint.Text = "0,5"
            f.Button5.PerformClick()
            Assert.Equal({"MP_updateRumble 1 20 0.5"}, bench.Traced())
        End Using
    End Sub

    <Fact>
    Public Sub ConsultarShowsTheParameter()
        Using bench As New Bench()
            bench.Form.TabControl1.SelectedTab = bench.Form.TabPage4
            bench.Form.tbcod.Text = "7"
            bench.Form.Button6.PerformClick()
            ' For code 7 in tbcod the expected answer is 0,5.
            Assert.Equal("0,5", bench.Form.tbrescod.Text)
        End Using
    End Sub

    <Fact>
    Public Sub JoystickDrivesThePlatform()
        Using bench As New Bench()
            Dim f As Global.CALNOTRA.fMain = bench.Form
            ' Axes span 0 to 65535: 16384 / 65535 ≈ 0.2500038, shown as 0,25 on the label and
            ' 0.250004 in the trace; 65535 gives 1, 0 gives 0.
            bench.Joystick("16384 65535 0")
            Bench.Tick(f.Timer2)
            Assert.Equal({"JOY X: 0,25", "JOY Y: 1", "JOY Z: 0"}, {f.jx.Text, f.jy.Text, f.jz.Text})
            Assert.Contains("MP_updateDynamicParameters 1 0.250004 0.5 0.5 0", bench.Traced())
        End Using
    End Sub

    <Fact>
    Public Sub ManualAccelerationPushesAndSendsTrackBar3()
        Using bench As New Bench()
            bench.Form.TabControl1.SelectedTab = bench.Form.TabPage4
            Dim f As Global.CALNOTRA.fMain = bench.Form
            f.CheckBox4.Checked = True
            Assert.True(f.TrackBar3.Enabled)
            ' Holding Button9 puts TrackBar3 about 819, a fifth of 4095, above centre (2866),
            ' Button10 as far below (1228); release returns it to 2048.
            Bench.Press(f.Button9)
            Assert.Equal(2866, f.TrackBar3.Value)
            Bench.Tick(f.Timer1)
            ' TrackBar3 is sent over 4095: 2866 / 4095 = 0.699878.
            Assert.Contains("MP_updateDynamicParameters 0.5 0.5 0.699878 0.5 0.5", bench.Traced())
            Bench.Release(f.Button9)
            Assert.Equal(2048, f.TrackBar3.Value)
            Bench.Press(f.Button10)
            Assert.Equal(1228, f.TrackBar3.Value)
            Bench.Release(f.Button10)
            Assert.Equal(2048, f.TrackBar3.Value)
            ' Button8 resets to 2047, one below where a release leaves it.
            f.Button8.PerformClick()
            Assert.Equal(2047, f.TrackBar3.Value)
        End Using
    End Sub

    <Fact>
    Public Sub PlatformAxesWeightAndTiltAreShown()
        Using bench As New Bench("RWEIGHT 4;LWEIGHT 2;SWING 1")
            Dim f As Global.CALNOTRA.fMain = bench.Form
            f.TabControl1.SelectedTab = f.TabPage3
            f.Button1.PerformClick()
            bench.Joystick("16384 65535 0")
            f.TabControl1.SelectedTab = f.TabPage4
            Bench.Tick(f.Timer2)
            ' Timer2 takes the joystick in, Timer1 draws; a quarter of 454 is 113.5, which 114 and
            ' 113 straddle, and Y at 65535 fills 454.
            Bench.Tick(f.Timer1)
            Assert.Equal({114, 454, 113, 227}, {f.eje1p.Width, f.eje2p.Width, f.eje1v.Width, f.eje2v.Width})
            ' RWEIGHT 4 reads 0.8, so 363 (363.2); LWEIGHT 2 reads 0.4, so 182 (181.6); SWING 1
            ' reads 0.2, giving 91 and 0,2.
            Assert.Equal({363, 182, 318}, {f.pesor.Width, f.pesol.Width, f.pesom.Width})
            Assert.Equal("0,4", f.tbpeso.Text)
            Assert.Equal(91, f.PictureBox2.Width)
            Assert.Equal("0,2", f.TextBox4.Text)

            f.CheckBox4.Checked = True
            ' TrackBar3 at the top of 4095 under manual acceleration should fill eje2par and
            ' half-fill eje1par.
            f.TrackBar3.Value = 4095
            Bench.Tick(f.Timer1)
            Assert.Equal({227, 454}, {f.eje1par.Width, f.eje2par.Width})
        End Using
    End Sub

    <Fact>
    Public Sub AboutLinkOpensFAbout()
        Using bench As New Bench()
            ' Single also checks that exactly one fAbout opens.
            Bench.Raise(bench.Form.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(bench.Form.LinkLabel1.Links(0)))
            Dim about As Global.CALNOTRA.fAbout = Application.OpenForms.OfType(Of Global.CALNOTRA.fAbout)().Single()
            Assert.True(about.Visible)
            ' fAbout's Button1 closes it, leaving none open.
            about.Button1.PerformClick()
            Assert.Empty(Application.OpenForms.OfType(Of Global.CALNOTRA.fAbout)())
        End Using
    End Sub
End Class
