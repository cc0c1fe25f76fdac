''' <summary>The rules and error paths that the jobs rest on.</summary>
Public Class RuleTests

    <Fact>
    Public Sub LimitClampsBelowZeroAndAboveOne()
        ' FBRAKE -1 reads -0.2 and RBRAKE 6 reads 1.2; held within 0 to 1 they give bars of 0 and
        ' the full 454.
        Using bench As New Bench("FBRAKE -1;RBRAKE 6")
            Dim f As Global.CALNOTRA.fMain = bench.Form
            Bench.Tick(f.Timer1)
            Assert.Equal({0, 454}, {f.a.Width, f.b.Width})

            f.TabControl1.SelectedTab = f.TabPage4
            f.CheckBox4.Checked = True
            f.TextBox3.Text = "0,6"
            ' With 0,6 in TextBox3 the pressed level would drop below zero, so TrackBar3 is held
            ' at 0.
            Bench.Press(f.Button10)
            Assert.Equal(0, f.TrackBar3.Value)
        End Using
    End Sub

    <Fact>
    Public Sub DigitalInputIsOnOnlyAboveHalf()
        ' 2.5 v reads exactly 0.5 and stays off, 2.55 v reads 0.51 and turns on: the test is
        ' strictly above half.
        Using bench As New Bench("LUZPOS 2.5;LUZCRC 2.55")
            Bench.Tick(bench.Form.Timer1)
            Assert.False(bench.Form.luzpos.Checked)
            Assert.True(bench.Form.luzcrc.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub SpeedSlidersMirrorEachOther()
        Using bench As New Bench()
            Dim f As Global.CALNOTRA.fMain = bench.Form
            f.TrackBar2.Value = 100
            ' Scroll on either speed slider copies its value to the other.
            Bench.Raise(f.TrackBar2, "OnScroll", EventArgs.Empty)
            Assert.Equal(100, f.tbv.Value)
            f.tbv.Value = 200
            Bench.Raise(f.tbv, "OnScroll", EventArgs.Empty)
            Assert.Equal(200, f.TrackBar2.Value)
        End Using
    End Sub

    <Fact>
    Public Sub ManualAccelerationTakesThePlatformFromTheJoystick()
        Using bench As New Bench()
            Dim f As Global.CALNOTRA.fMain = bench.Form
            f.CheckBox4.Checked = True
            bench.Joystick("0 0 0")
            Bench.Tick(f.Timer2)
            Bench.Tick(f.Timer1)
            ' Under manual acceleration the joystick tick leaves X blank and the one MP_ line is
            ' TrackBar3 at 2047: 2047 / 4095 = 0.499878.
            Assert.Equal({"MP_updateDynamicParameters 0.5 0.5 0.499878 0.5 0.5"}, bench.Traced().Where(Function(line) line.StartsWith("MP_")))
            Assert.Equal("JOY X: ", f.jx.Text)

            f.CheckBox4.Checked = False
            Assert.False(f.TrackBar3.Enabled)
            ' Cleared, CheckBox4 disables TrackBar3 and Timer2 reads the joystick again.
            Bench.Tick(f.Timer2)
            Assert.Equal("JOY X: 0", f.jx.Text)
        End Using
    End Sub

    <Fact>
    Public Sub JoystickThatFailsStaysOffForTheSession()
        Using bench As New Bench()
            Dim f As Global.CALNOTRA.fMain = bench.Form
            File.Delete(bench.JoystickFile)
            Bench.Tick(f.Timer2)
            bench.Joystick("0 0 0")
            Bench.Tick(f.Timer2)
            Assert.Equal("JOY X: ", f.jx.Text)
            Assert.DoesNotContain(bench.Traced(), Function(line) line.StartsWith("MP_updateDynamicParameters"))
        End Using
    End Sub

    <Fact>
    Public Sub NonNumericMovementParameterSendsNothing()
        Using bench As New Bench()
            bench.Form.TabControl1.SelectedTab = bench.Form.TabPage3
            bench.Form.bspeed.Text = "rápido"
            ' A non-numeric speed throws InvalidCastException before any driver call, so nothing
            ' is traced.
            Assert.Throws(Of InvalidCastException)(Sub() bench.Form.Button4.PerformClick())
            Assert.Empty(bench.Traced())
        End Using
    End Sub
End Class
