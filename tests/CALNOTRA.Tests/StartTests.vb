''' <summary>
''' Showing the form is expected to load a 348×95 image, enable both timers and, within 300 ms of
''' pumping, fill steering volts and joystick X.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub LoadStartsDriverJoystickAndTimers()
        Using bench As New Bench("STEER 2.5")
            Assert.Equal(New Drawing.Size(348, 95), bench.Form.PictureBox1.Image.Size)
            Assert.True(bench.Form.Timer1.Enabled)
            Assert.True(bench.Form.Timer2.Enabled)
            Bench.Pump(300)
            Assert.Equal("2,5 v", bench.Form.tbwv.Text)
            Assert.Equal("JOY X: 0,5", bench.Form.jx.Text)
        End Using
    End Sub
End Class
