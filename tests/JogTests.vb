''' <summary>
''' Exercises jogging, the speed slider, the encoder reset and the extended range on a connected
''' window, checking both form fields and drive parameters. Jog buttons react to press and release
''' separately, so the tests raise OnMouseDown and OnMouseUp through Window.Mouse instead of a
''' click. While a jog button is held, jog_mode_active is set and the refresh timer runs at 200 ms
''' instead of 500 ms. Release writes the stop values to parameter 740 and restores the 500 ms
''' interval.
''' </summary>
Public Class JogTests

    <Fact>
    Public Sub JogRunsWhileHeldAndStopsOnRelease()
        Using link As New DriveLink(), w As New Window()
            w.Connect(link)
            w.WaitForFirstPass()
            w.Form.tb_speed_fast.Text = "25"
            w.Mouse(w.Form.btnJogRight, "OnMouseDown")
            Assert.True(w.Field("jog_mode_active"))
            Assert.Equal(200, w.Form.tim_RefreshValues.Interval)
            w.Pump(600)
            ' After 600 ms of 200 ms ticks the running word and setpoint have been sent; speed 25
            ' gives 25 × 327.68 = 8192.
            Assert.Equal("1151", w.Form.tb_bus_Control_Word.Text)
            Assert.Equal("8192", w.Form.tb_bus_Setpoint1.Text)
            w.Mouse(w.Form.btnJogRight, "OnMouseUp")
            ' Release writes 1150, one below the running word, and sets the setpoint to 0.
            Assert.Equal(1150.0, w.Read(740, 0))
            Assert.Equal(0.0, w.Read(740, 1))
            Assert.Equal(500, w.Form.tim_RefreshValues.Interval)

            w.Form.tb_speed_slow.Text = "5"
            w.Mouse(w.Form.btnJogLeft_slow, "OnMouseDown")
            ' The slow left button uses tb_speed_slow with a negative sign: 5 × 327.68 = 1638.4,
            ' sent as -1638.
            Assert.Equal(-1638.0, w.Read(740, 1))
            w.Mouse(w.Form.btnJogLeft_slow, "OnMouseUp")
            Assert.False(w.Field("jog_mode_active"))
        End Using
    End Sub

    <Fact>
    Public Sub SpeedSliderSetsTheFastSpeed()
        Using link As New DriveLink(), w As New Window()
            w.Connect(link)
            w.WaitForFirstPass()
            w.Form.sbSpeed.Value = 4096
            ' Setting Value raises no Scroll event, so OnScroll is invoked to run the form's
            ' handler; 4096 / 327.68 = 12.5.
            GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w.Form.sbSpeed, New Object() {EventArgs.Empty})
            Assert.Equal("12.5", w.Form.tb_speed_fast.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EncoderResetMakesTheValueThePositionButNotWhileJogging()
        Using link As New DriveLink(), w As New Window()
            w.Connect(link)
            w.WaitForFirstPass()
            w.Form.NUD_Reset_Encoder_Value_Customer.Value = 12.5D
            w.Mouse(w.Form.btnJogRight_slow, "OnMouseDown")
            w.Mouse(w.Form.cbt_Reset_Encoder_Customer, "OnMouseClick")
            ' The reset is refused while jogging and the position stays at 150.
            Assert.Equal("Please remove the enable drive signal !", Assert.Single(w.Messages))
            Assert.Equal(150.0, w.Read(601, 0, 1000))

            w.Mouse(w.Form.btnJogRight_slow, "OnMouseUp")
            w.Mouse(w.Form.cbt_Reset_Encoder_Customer, "OnMouseClick")
            Assert.Equal("'Encoder Reset' finished", w.Messages(1))
            ' After release the reset writes 12.5, read back with divisor 1000.
            Assert.Equal(12.5, w.Read(601, 0, 1000))
            Assert.Equal("12.5", w.Form.txt_IW_Position.Text)
            Assert.True(w.Form.lbl_new_encoder_value.Visible)
            Assert.Equal("12.5", w.Form.lbl_new_encoder_value.Text)
            Assert.True(w.Form.tim_RefreshValues.Enabled)
            w.Pump(1000)
            ' A further second of polling still shows 12.5, so the refresh reads the new position
            ' back.
            Assert.Equal("12.5", w.Form.txt_IW_Position.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BiggerRangeWidensTheLimitsUntilThePositionIsBack()
        Using link As New DriveLink("601 0 310000" & vbLf & "700 0 147"), w As New Window()
            w.Connect(link)
            w.WaitForFirstPass()
            w.Pump(600)
            Assert.Equal("Position Out Of Range (Extended)", w.Form.lbl_Position_Range.Text)
            Assert.False(w.Form.btnJogLeft_slow.Enabled)
            w.Form.CB_Bigger_Range.Checked = True
            ' 601/0 at 310000 is 310 with divisor 1000; the wider limits become 311 and 0.
            Assert.Equal(311.0, w.Read(615, 0, 1000))
            Assert.Equal(0.0, w.Read(616, 0, 1000))
            w.Pump(600)
            Assert.True(w.Form.btnJogLeft_slow.Enabled)
            ' Only the slow left jog is allowed, moving back toward the normal range.
            Assert.False(w.Form.btnJogRight_slow.Enabled)

            w.Call("WriteParameterDW", 601, 0, "0", "2", "49", "F0")
            w.Call("WriteParameterDW", 700, 0, "0", "0", "0", "0")
            w.Pump(1200)
            ' Once the position is back in range the box clears itself and 615 returns to 300.
            Assert.False(w.Form.CB_Bigger_Range.Checked)
            Assert.Equal(300.0, w.Read(615, 0, 1000))
            Assert.True(w.Form.btnJogRight.Enabled)
        End Using
    End Sub

End Class
