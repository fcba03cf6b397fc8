''' <summary>
''' Tests the Send and Cancel buttons of the customer, advanced, bus and actuator pages, the
''' free-parameter writes and the option boxes, mostly at level 8 with a drive connected. Each page
''' is shown and pumped first so its read-back fields fill; Cancel copies them into the editable
''' fields. An edited field turns yellow, and Send writes the scaled value to the drive and turns
''' the field white again. Results are checked by reading parameters back through ReadParameterDW,
''' and the option test reconnects to show that option states come from the drive rather than
''' staying in the form.
''' </summary>
Public Class SettingsTests

    ''' <summary>At access level 8, connected to the stand-in, after the first pass.</summary>
    Private Function Open(ByVal link As DriveLink) As Window
        ' Level 8 is set before connecting; the window is returned undisposed, so the caller's
        ' Using owns it.
        Dim w As New Window()
        w.SetLevel(8)
        w.Connect(link)
        w.WaitForFirstPass()
        Return w
    End Function

    <Fact>
    Public Sub CustomerSendWritesAndCancelRestores()
        Using link As New DriveLink(), w As Window = Open(link)
            w.Form.tab_Main.SelectedTab = w.Form.pg_CustomerSettings
            w.Pump(1500)
            Assert.Equal("1", w.Form.txt_IW_PME_Beschleunigung.Text)
            w.Form.cbt_CustSett_Cancel.PerformClick()
            ' Cancel fills the editable fields from the values just read, here 40 for
            ' nud_PME_Pos2.
            Assert.Equal(40D, w.Form.nud_PME_Pos2.Value)
            w.Form.nud_PME_Beschleunigung.Value = 2D
            w.Form.nud_PME_Pos_Eingefahren.Value = 30D
            Assert.Equal(Color.Yellow, w.Form.nud_PME_Beschleunigung.BackColor)
            w.Form.cbt_CustSett_Send.PerformClick()
            Assert.Equal(Color.White, w.Form.nud_PME_Beschleunigung.BackColor)
            ' Acceleration 2 is written as 200 to 102/0.
            Assert.Equal(200.0, w.Read(102, 0))
            ' nud_PME_Pos_Eingefahren at 30 is written to 613/1 as 30000 minus the value at 609/1.
            Assert.Equal(30000.0 - w.Read(609, 1), w.Read(613, 1))
            w.Pump(1500)
            w.Form.nud_PME_Beschleunigung.Value = 3D
            w.Form.cbt_CustSett_Cancel.PerformClick()
            ' After pumping, the read-back holds the sent 2, so Cancel restores 2 rather than the
            ' earlier value.
            Assert.Equal(2D, w.Form.nud_PME_Beschleunigung.Value)
            Assert.Equal(Color.White, w.Form.nud_PME_Beschleunigung.BackColor)
            Assert.Empty(w.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AdvancedSendCancelAndTheFreeParameter()
        Using link As New DriveLink(), w As Window = Open(link)
            w.Form.tab_Main.SelectedTab = w.Form.pg_CustomerAdvancedSettings
            w.Form.nud_PME_Parameter_Adresse.Value = 601
            w.Form.nud_PME_Parameter_Faktor.Value = 1000
            w.Pump(1500)
            ' Address 601 with factor 1000 shows the drive's value divided by 1000, 150.
            Assert.Equal("150", w.Form.txt_IW_Parameter_Wert.Text)
            w.Form.nud_PME_Parameter_Wert.Value = 42
            w.Form.cbt_CustAdvSett_Send_Special_Parameter_DW.PerformClick()
            ' The value is multiplied by the factor: 42 × 1000 = 42000, written as a double word.
            Assert.Equal(42000.0, w.Read(601, 0))
            w.Form.nud_PME_Parameter_Adresse.Value = 560
            w.Form.nud_PME_Parameter_Faktor.Value = 1
            w.Form.nud_PME_Parameter_Wert.Value = 3
            w.Form.cbt_CustAdvSett_Send_Special_Parameter_W.PerformClick()
            ' With factor 1 the W button writes 3 unchanged as a word to 560/0.
            Assert.Equal(3.0, w.Read(560, 0))

            w.Form.nud_PME_Pfaktor.Value = 7.5D
            Assert.Equal(Color.Yellow, w.Form.nud_PME_Pfaktor.BackColor)
            w.Form.cbt_CustAdvSett_Send.PerformClick()
            ' nud_PME_Pfaktor 7.5 is written as 75.
            Assert.Equal(75.0, w.Read(611, 0))
            w.Pump(1500)
            w.Form.nud_PME_Pfaktor.Value = 1D
            w.Form.cbt_CustAdvSett_Cancel.PerformClick()
            Assert.Equal(7.5D, w.Form.nud_PME_Pfaktor.Value)
            Assert.Empty(w.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub BusSendCancelAndAdvancedInfo()
        Using link As New DriveLink("509 0 3"), w As Window = Open(link)
            w.Form.cb_Bus_Controlled.Checked = True
            w.Form.tab_Main.SelectedTab = w.Form.pg_BusParameter
            w.Pump(1500)
            Assert.True(w.Form.cbt_BusPara_Send.Enabled)
            w.Form.cb_Source_Controlword.SelectedIndex = 3
            w.Form.cb_BusSetPoint_1.SelectedIndex = 1
            w.Form.cb_BusSetPoint_2.SelectedIndex = 22
            w.Form.cb_Actual_Bus_Value1.SelectedIndex = 7
            ' Index 7 is not kept; the box falls back to 0.
            Assert.Equal(0, w.Form.cb_Actual_Bus_Value1.SelectedIndex)
            w.Form.cbt_BusPara_Send.PerformClick()
            Assert.Equal(22.0, w.Read(547, 0))
            ' Setpoint 2 at index 22 is written to both 547/0 and 613/27.
            Assert.Equal(22.0, w.Read(613, 27))
            ' Setpoint 1 at index 1, just sent, with source 3: parameter 600 is 2.
            Assert.Equal(2.0, w.Read(600, 0))
            w.Pump(1500)
            ' After pumping, the read-back box shows the sent 22.
            Assert.Equal(22, w.Form.cb_IW_Bus_Setpoint2.SelectedIndex)
            w.Form.cb_BusSetPoint_2.SelectedIndex = 21
            Assert.Equal(Color.Yellow, w.Form.cb_BusSetPoint_2.BackColor)
            w.Form.cbt_BusPara_Cancel.PerformClick()
            ' Cancel returns the edited box to the read-back 22.
            Assert.Equal(22, w.Form.cb_BusSetPoint_2.SelectedIndex)

            w.Form.cb_Advanced_Bus_Info.Checked = True
            Assert.True(w.Form.tb_bus_Control_Word.Visible)
            ' Advanced info shows the control word, while tb_IP_1 stays hidden with this setup.
            Assert.False(w.Form.tb_IP_1.Visible)
            Assert.Empty(w.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ActuatorSendCancelAndFactorySettings()
        Using link As New DriveLink(), w As Window = Open(link)
            w.Form.tab_Main.SelectedTab = w.Form.pg_CylinderSettings
            w.Pump(1500)
            w.Form.cbt_WelletraSett_Cancel.PerformClick()
            Assert.Equal(1400D, w.Form.nud_ParA_M_Nenndrehzahl.Value)
            w.Form.nud_ParA_M_Nenndrehzahl.Value = 1450
            Assert.Equal(Color.Yellow, w.Form.nud_ParA_M_Nenndrehzahl.BackColor)
            w.Form.cbt_WelletraSett_Send.PerformClick()
            Assert.Equal(1450.0, w.Read(202, 0))
            ' The same send also sets 613/23, which reads 50 with divisor 10000.
            Assert.Equal(50.0, w.Read(613, 23, 10000))
            Assert.Equal(Color.White, w.Form.nud_ParA_M_Nenndrehzahl.BackColor)
            w.Form.cbt_Werkseinstellung_programmieren.PerformClick()
            ' Factory settings writes 1 to 523/0.
            Assert.Equal(1.0, w.Read(523, 0))
            Assert.Empty(w.Messages)
            ' 330 times 100 does not fit the word: the send stops there and says so.
            w.Form.nud_ParA_Bremsenwiderstand_Leistung.Value = 330
            w.Form.cbt_WelletraSett_Send.PerformClick()
            Assert.StartsWith("Es ist ein Fehler aufgetreten", Assert.Single(w.Messages))
            ' The failed send leaves the field yellow, so it still counts as unsent.
            Assert.Equal(Color.Yellow, w.Form.nud_ParA_Bremsenwiderstand_Leistung.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub OptionCodesRoundTripThroughTheDrive()
        Using link As New DriveLink(), w As Window = Open(link)
            ' Initial option states come from the drive values read at connect.
            Assert.True(w.Form.cb_option_acceleration.Checked)
            Assert.False(w.Form.cb_8_prog_positions.Checked)
            w.Form.cb_option_acceleration.Checked = False
            w.Form.cb_PROFINET.Checked = True
            w.Form.cb_option_Digital_Output_Brake.Checked = True
            w.Form.tab_Main.SelectedTab = w.Form.pg_CustomerAdvancedSettings
            w.Form.cbt_CustAdvSett_Send.PerformClick()
            ' The expected word is 7872 - 512 + 32 = 7392, read with divisor 1000.
            Assert.Equal(7872.0 - 512 + 32, w.Read(613, 54, 1000))
            Assert.Equal(8.0, w.Read(613, 21, 1000))

            w.Form.tab_Main.SelectedTab = w.Form.pg_Connection
            w.Form.cbt_Serial_Disconnect.PerformClick()
            Assert.False(w.Form.sp_ComConnection.IsOpen)
            w.Form.cb_option_acceleration.Checked = True
            w.Form.cb_PROFINET.Checked = False
            w.Form.cb_option_Digital_Output_Brake.Checked = False
            ' The boxes are flipped while disconnected; after reconnecting they show the sent
            ' states again, so the drive's values replace the local changes.
            w.Connect(link)
            w.WaitForFirstPass()
            Assert.False(w.Form.cb_option_acceleration.Checked)
            Assert.True(w.Form.cb_PROFINET.Checked)
            Assert.True(w.Form.cb_option_Digital_Output_Brake.Checked)
            ' The CAS twin follows its main box.
            Assert.True(w.Form.cb_option_Digital_Output_Brake_CAS.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub OptionBoxesShowTheirFieldsAndTwinsFollowEachOther()
        ' No drive is needed, since only visibility, layout and linked boxes are checked.
        Using w As New Window()
            w.Form.tab_Main.SelectedTab = w.Form.pg_CustomerSettings
            w.Form.cb_option_acceleration.Checked = True
            Assert.True(w.Form.nud_PME_Beschleunigung.Visible)
            w.Form.cb_option_acceleration.Checked = False
            Assert.False(w.Form.nud_PME_Beschleunigung.Visible)
            Assert.False(w.Form.txt_IW_PME_Verzoegerung.Visible)
            w.Form.cb_option_slow_motion.Checked = True
            Assert.True(w.Form.nud_PME_Frequenz_retracted_position.Visible)

            w.Form.cb_8_prog_positions.Checked = True
            ' Checking eight positions moves the layout; unchecking puts nud_PME_Pos_Eingefahren
            ' at (280, 63) and hides nud_PME_Pos8.
            Assert.Equal(New Point(393, 121), w.Form.lbl_PME_Pos_Eingefahren.Location)
            Assert.True(w.Form.nud_PME_Pos8.Visible)
            w.Form.cb_8_prog_positions.Checked = False
            Assert.Equal(New Point(280, 63), w.Form.nud_PME_Pos_Eingefahren.Location)
            Assert.False(w.Form.nud_PME_Pos8.Visible)

            w.Form.cb_option_Digital_Output_Error_CAS.Checked = True
            ' Twins follow in both directions: the CAS box sets its main box, and a main box sets
            ' its CAS box.
            Assert.True(w.Form.cb_option_Digital_Output_Error.Checked)
            w.Form.cb_option_trust_limiting_switch_off.Checked = True
            Assert.True(w.Form.cb_option_trust_limiting_switch_off_CAS.Checked)
        End Using
    End Sub

End Class
