Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

#Region "Zugang und Seiten"

    ''' <summary>
    ''' An entry equal to the day's value in tb_s_p gives level 2, one equal to tb_r_p level 8. The
    ''' actuator page is shown while the level is 8, so the timer's reset to 0, which clears this
    ''' box, takes it away again. Str puts a space before both values, hence Trim.
    ''' </summary>
    Private Sub tb_password_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_password.TextChanged
        If tb_password.Text <> "" And tb_password.Text = Trim(tb_s_p.Text) Then password_level = 2
        If tb_password.Text <> "" And tb_password.Text = Trim(tb_r_p.Text) Then password_level = 8

        If password_level >= 8 Then
            If Not tab_Main.TabPages.Contains(WELLETRA_Actuator_Settings_Tab) Then tab_Main.TabPages.Add(WELLETRA_Actuator_Settings_Tab)
        Else
            If tab_Main.SelectedTab Is WELLETRA_Actuator_Settings_Tab Then tab_Main.SelectedIndex = 0 'set to fixed tab
            tab_Main.TabPages.Remove(WELLETRA_Actuator_Settings_Tab)
        End If
    End Sub

    ''' <summary>
    ''' The bus page stands at index 3, between the advanced page and the errors page, while the
    ''' box is checked.
    ''' </summary>
    Private Sub cb_Bus_Controlled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Bus_Controlled.CheckedChanged
        If cb_Bus_Controlled.Checked = True Then
            tab_Main.TabPages.Insert(3, Bus_Settings_Tab)
        Else
            tab_Main.TabPages.Remove(Bus_Settings_Tab)
        End If
    End Sub

    ''' <summary>
    ''' The box checked last, by Connect from the type it reads or on the actuator page, gives the
    ''' drive type.
    ''' </summary>
    Private Sub cb_FC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_FC_205E.CheckedChanged, cb_FC_535E.CheckedChanged
        If sender Is cb_FC_205E And cb_FC_205E.Checked = True Then Type_of_FC = 2
        If sender Is cb_FC_535E And cb_FC_535E.Checked = True Then Type_of_FC = 5
    End Sub

#End Region

#Region "Optionen"

    ''' <summary>
    ''' The option boxes in bit order: bit n of option_value (613/54) is box n of the first row,
    ''' bit n of option_value_1 (613/21) box n of the second.
    ''' </summary>
    Private Function Option_Boxes() As CheckBox()()
        Return New CheckBox()() {
            New CheckBox() {cb_2_prog_positions, cb_8_prog_positions, cb_analog_setpoint, cb_trust_controlled, cb_PROFIBUS, cb_PROFINET,
                            cb_option_2_DO, cb_option_speed, cb_Option_Poti_Analog_Input, cb_option_acceleration, cb_option_trust, cb_option_slow_motion, cb_option_analog_output},
            New CheckBox() {cb_option_Digital_Output_Error, cb_option_Digital_Output_In_Position, cb_option_Digital_Output_Torque_Limit, cb_option_Digital_Output_Brake}}
    End Function

    Private Sub calculate_option_to_Value()
        Dim boxes As CheckBox()() = Option_Boxes()
        option_value = 0
        option_value_1 = 0
        For i As Integer = 0 To boxes(0).Length - 1
            If boxes(0)(i).Checked Then option_value = option_value Or (1 << i)
        Next
        For i As Integer = 0 To boxes(1).Length - 1
            If boxes(1)(i).Checked Then option_value_1 = option_value_1 Or (1 << i)
        Next
    End Sub

    Private Sub calculate_value_to_option()
        Dim boxes As CheckBox()() = Option_Boxes()
        For i As Integer = 0 To boxes(0).Length - 1
            boxes(0)(i).Checked = (option_value_vfc And (1 << i)) <> 0
        Next
        For i As Integer = 0 To boxes(1).Length - 1
            boxes(1)(i).Checked = (option_value_vfc_1 And (1 << i)) <> 0
        Next
    End Sub

    Private Sub cb_option_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_option_acceleration.CheckedChanged, cb_option_speed.CheckedChanged, cb_option_trust.CheckedChanged, cb_option_2_DO.CheckedChanged, cb_option_analog_output.CheckedChanged, cb_option_slow_motion.CheckedChanged
        Option_acceleration()
        Option_Speed()
        Option_trust()
        Option_2_additional_digital_outputs()
        Option_analog_output()
        Option_slow_motion()
    End Sub

    Private Sub cb_8_prog_positions_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_8_prog_positions.CheckedChanged
        If cb_8_prog_positions.Checked = True Then
            show_8_positions()
        Else
            no_8_positions()
        End If
    End Sub

    ''' <summary>
    ''' The _CAS boxes on the advanced page and their twins on the actuator page show one setting.
    ''' </summary>
    Private Sub cb_option_CAS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_option_Digital_Output_Error_CAS.CheckedChanged, cb_option_Digital_Output_In_Position_CAS.CheckedChanged, cb_option_Digital_Output_Torque_Limit_CAS.CheckedChanged, cb_option_Digital_Output_Brake_CAS.CheckedChanged, cb_option_trust_limiting_switch_off_CAS.CheckedChanged
        cb_option_Digital_Output_Error.Checked = cb_option_Digital_Output_Error_CAS.Checked
        cb_option_Digital_Output_In_Position.Checked = cb_option_Digital_Output_In_Position_CAS.Checked
        cb_option_Digital_Output_Torque_Limit.Checked = cb_option_Digital_Output_Torque_Limit_CAS.Checked
        cb_option_Digital_Output_Brake.Checked = cb_option_Digital_Output_Brake_CAS.Checked
        cb_option_trust_limiting_switch_off.Checked = cb_option_trust_limiting_switch_off_CAS.Checked
    End Sub

    Private Sub cb_option_twin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_option_Digital_Output_Error.CheckedChanged, cb_option_Digital_Output_In_Position.CheckedChanged, cb_option_Digital_Output_Torque_Limit.CheckedChanged, cb_option_Digital_Output_Brake.CheckedChanged, cb_option_trust_limiting_switch_off.CheckedChanged
        cb_option_Digital_Output_Error_CAS.Checked = cb_option_Digital_Output_Error.Checked
        cb_option_Digital_Output_In_Position_CAS.Checked = cb_option_Digital_Output_In_Position.Checked
        cb_option_Digital_Output_Torque_Limit_CAS.Checked = cb_option_Digital_Output_Torque_Limit.Checked
        cb_option_Digital_Output_Brake_CAS.Checked = cb_option_Digital_Output_Brake.Checked
        cb_option_trust_limiting_switch_off_CAS.Checked = cb_option_trust_limiting_switch_off.Checked
    End Sub

    Private Sub Option_acceleration()
        lbl_PME_Beschleunigung.Visible = cb_option_acceleration.Checked
        txt_IW_PME_Beschleunigung.Visible = cb_option_acceleration.Checked
        nud_PME_Beschleunigung.Visible = cb_option_acceleration.Checked
        lbl_PME_Verzoegerung.Visible = cb_option_acceleration.Checked
        txt_IW_PME_Verzoegerung.Visible = cb_option_acceleration.Checked
        nud_PME_Verzoegerung.Visible = cb_option_acceleration.Checked
    End Sub

    Private Sub Option_Speed()
        lbl_PME_Poti_Einstellung.Visible = cb_option_speed.Checked
        txt_IW_PME_Poti_Einstellung.Visible = cb_option_speed.Checked
    End Sub

    Private Sub Option_trust()
        lbl_PME_max_Force.Visible = cb_option_trust.Checked
        txt_IW_PME_max_Force.Visible = cb_option_trust.Checked
        nud_PME_Max_Force.Visible = cb_option_trust.Checked
        lbl_PME_Poti_Einstellung2.Visible = cb_option_trust.Checked
        txt_IW_PME_Poti_Einstellung2.Visible = cb_option_trust.Checked
        lb_Function_At_Current_Limit_CAS.Visible = cb_option_trust.Checked
        cb_option_trust_limiting_switch_off_CAS.Visible = cb_option_trust.Checked
    End Sub

    ''' <summary>
    ''' The two switch points before the end positions drive the additional outputs.
    ''' </summary>
    Private Sub Option_2_additional_digital_outputs()
        lbl_PME_Rueckmeldung_VorPosEingefahren.Visible = cb_option_2_DO.Checked
        txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Visible = cb_option_2_DO.Checked
        nud_PME_Rueckmeldung_VorPosEingefahren.Visible = cb_option_2_DO.Checked
        lbl_PME_Rueckmeldung_VorPosAusgefahren.Visible = cb_option_2_DO.Checked
        txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Visible = cb_option_2_DO.Checked
        nud_PME_Rueckmeldung_VorPosAusgefahren.Visible = cb_option_2_DO.Checked
        LB_Function_Digital_Output.Visible = cb_option_2_DO.Checked
        cb_option_Digital_Output_Error_CAS.Visible = cb_option_2_DO.Checked
        cb_option_Digital_Output_In_Position_CAS.Visible = cb_option_2_DO.Checked
        cb_option_Digital_Output_Torque_Limit_CAS.Visible = cb_option_2_DO.Checked
        cb_option_Digital_Output_Brake_CAS.Visible = cb_option_2_DO.Checked
    End Sub

    Private Sub Option_analog_output()
        lbl_PME_Range_Aout.Visible = cb_option_analog_output.Checked
        txt_IW_PME_Range_Aout.Visible = cb_option_analog_output.Checked
        nud_PME_Range_Aout.Visible = cb_option_analog_output.Checked
        lbl_Comment_value_Range_Aout_0.Visible = cb_option_analog_output.Checked
        lbl_Comment_value_Range_Aout_1.Visible = cb_option_analog_output.Checked
        lbl_PME_Rotation_Aout.Visible = cb_option_analog_output.Checked
        txt_IW_PME_Rotation_Aout.Visible = cb_option_analog_output.Checked
        nud_PME_Rotation_Aout.Visible = cb_option_analog_output.Checked
        lbl_Comment_value_rotation_0.Visible = cb_option_analog_output.Checked
        lbl_Comment_value_rotation_1.Visible = cb_option_analog_output.Checked
        lbl_PME_Rotation_Aout_force.Visible = cb_option_analog_output.Checked
        txt_IW_PME_Rotation_Aout_Force.Visible = cb_option_analog_output.Checked
        nud_PME_Rotation_Aout_Force.Visible = cb_option_analog_output.Checked
        lbl_Comment_value_rotation_Force_0.Visible = cb_option_analog_output.Checked
        lbl_Comment_value_rotation_Force_1.Visible = cb_option_analog_output.Checked
    End Sub

    ''' <summary>
    ''' Slow motion drives the end positions at their own frequencies.
    ''' </summary>
    Private Sub Option_slow_motion()
        lbl_frequecy_retracted_position.Visible = cb_option_slow_motion.Checked
        txt_IW_PME_Frequenz_retracted_position.Visible = cb_option_slow_motion.Checked
        nud_PME_Frequenz_retracted_position.Visible = cb_option_slow_motion.Checked
        lbl_frequecy_extended_position.Visible = cb_option_slow_motion.Checked
        txt_IW_PME_Frequenz_extended_position.Visible = cb_option_slow_motion.Checked
        nud_PME_Frequenz_extended_position.Visible = cb_option_slow_motion.Checked
        lb_2Speed.Visible = cb_option_slow_motion.Checked
        cb_Option_2_different_Speeds.Visible = cb_option_slow_motion.Checked
    End Sub

#End Region

#Region "Tippbetrieb und Geber"

    ''' <summary>
    ''' A jog runs while its button is held: Bit0 of the control word and SetPoint1 go out with
    ''' every telegram, and the timer polls at FastInterval. 16384 in SetPoint1 is the maximum
    ''' frequency; the left buttons drive towards the retracted end.
    ''' </summary>
    Private Sub btnJog_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnJogLeft.MouseDown, btnJogRight.MouseDown, btnJogLeft_slow.MouseDown, btnJogRight_slow.MouseDown
        On Error GoTo Fehler_Behandlung
        Dim speed As Double = Val(tb_speed_slow.Text)
        If sender Is btnJogLeft Or sender Is btnJogRight Then speed = Val(tb_speed_fast.Text)
        If sender Is btnJogLeft Or sender Is btnJogLeft_slow Then speed = -speed

        SetPoint1.Value = CShort(speed / Val(txt_IW_PME_max_Frequenz.Text) * 16384)
        ControlWord.Bit0 = True
        jog_mode_active = True
        tim_RefreshValues.Interval = FastInterval
Fehler_Behandlung:
    End Sub

    Private Sub btnJog_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnJogLeft.MouseUp, btnJogRight.MouseUp, btnJogLeft_slow.MouseUp, btnJogRight_slow.MouseUp
        StopToJog()
    End Sub

    Private Sub StopToJog()
        ControlWord = New STW(True)
        SetPoint1.Value = 0
        jog_mode_active = False
        tim_RefreshValues.Interval = NormalInterval
    End Sub

    ''' <summary>
    ''' The slider covers the setpoint's full scale and sets the fast jog speed in Hz.
    ''' </summary>
    Private Sub sbSpeed_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sbSpeed.Scroll
        tb_speed_fast.Text = Math.Round(sbSpeed.Value / 16384 * Val(txt_IW_PME_max_Frequenz.Text), 1)
    End Sub

    ''' <summary>
    ''' Writes the new encoder value as the actual position (601): the actuator page's value while
    ''' that page is open, else the Connection page's. Polling waits until FinishToReset_Encoder.
    ''' </summary>
    Private Sub PrepareToReset_Encoder()
        Dim byte_1 As String = ""
        Dim byte_2 As String = ""
        Dim byte_3 As String = ""
        Dim byte_4 As String = ""

        tim_RefreshValues.Enabled = False
        If tab_Welletra_Settings_activ = True Then
            lbl_new_encoder_value.Text = Nud_Reset_Encoder_Value.Value
        Else
            lbl_new_encoder_value.Text = NUD_Reset_Encoder_Value_Customer.Value
        End If
        Convert_Input_DW(lbl_new_encoder_value.Text, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(601, 0, byte_1, byte_2, byte_3, byte_4)
    End Sub

    Private Sub FinishToReset_Encoder()
        ReadParameterDW(601, 0, 1000, txt_IW_Position.Text)
        Add_Offset(txt_IW_Position.Text)
        lbl_Encoder_Set.Visible = True
        lbl_new_encoder_value.Visible = True
        lbl_Encoder_Set_2.Visible = True
        tim_RefreshValues.Enabled = sp_ComConnection.IsOpen
    End Sub

    ''' <summary>
    ''' Checking the box saves the position range and widens it on the drive just enough to hold
    ''' the present position, so the actuator can be jogged back; the timer clears the box once
    ''' the position is inside the saved range again, and the saved range is written back.
    ''' </summary>
    Private Sub CB_Bigger_Range_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Bigger_Range.CheckedChanged
        On Error GoTo Fehler_Behandlung
        Dim byte_1 As String = ""
        Dim byte_2 As String = ""
        Dim byte_3 As String = ""
        Dim byte_4 As String = ""

        If CB_Bigger_Range.Checked = True Then
            Save_txt_IW_Para_min_pos = Val(txt_IW_ParA_min_Pos.Text)
            Save_txt_IW_Para_max_pos = Val(txt_IW_ParA_max_Pos.Text)
            temp_min_pos = Math.Min(Save_txt_IW_Para_min_pos, Int(Val(txt_IW_Position.Text)) - 1)
            temp_max_pos = Math.Max(Save_txt_IW_Para_max_pos, Int(Val(txt_IW_Position.Text)) + 1)
        Else
            temp_min_pos = Save_txt_IW_Para_min_pos
            temp_max_pos = Save_txt_IW_Para_max_pos
        End If
        temp_min_pos_string = temp_min_pos
        temp_max_pos_string = temp_max_pos

        Convert_Input_DW(temp_min_pos_string, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(616, 0, byte_1, byte_2, byte_3, byte_4)
        Convert_Input_DW(temp_max_pos_string, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(615, 0, byte_1, byte_2, byte_3, byte_4)
Fehler_Behandlung:
    End Sub

#End Region

#Region "Datei und Netzwerk"

    ''' <summary>
    ''' The new values of the settings pages: every nud_ and cbo_ field on them.
    ''' </summary>
    Private Function Settings_Fields() As List(Of Control)
        Dim fields As New List(Of Control)
        For Each page As TabPage In New TabPage() {pg_CustomerSettings, pg_CustomerAdvancedSettings, pg_BusParameter, pg_CylinderSettings}
            For Each c As Control In page.Controls
                If c.Name.StartsWith("nud_") Or c.Name.StartsWith("cbo_") Then fields.Add(c)
            Next
        Next
        Return fields
    End Function

    ''' <summary>
    ''' Writes one line "name=value" per field to the file the user chooses.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        Dim lines As New List(Of String)

        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        For Each c As Control In Settings_Fields()
            If TypeOf c Is NumericUpDown Then lines.Add(c.Name & "=" & CType(c, NumericUpDown).Value) Else lines.Add(c.Name & "=" & c.Text)
        Next
        IO.File.WriteAllLines(SaveFileDialog1.FileName, lines)
    End Sub

    ''' <summary>
    ''' Reads such a file back into the same fields; their handlers mark what differs from the
    ''' drive, and the pages' Sends write it.
    ''' </summary>
    Private Sub Load_File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load_File.Click
        On Error GoTo Fehler_Behandlung
        Dim fields As List(Of Control) = Settings_Fields()

        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        For Each line As String In IO.File.ReadAllLines(OpenFileDialog1.FileName)
            Dim field As Control = fields.Find(Function(c) c.Name = Split(line, "=")(0))
            If TypeOf field Is NumericUpDown Then CType(field, NumericUpDown).Value = CDec(Split(line, "=")(1)) Else field.Text = Split(line, "=")(1)
        Next
Fehler_Behandlung:
    End Sub

    Private Sub cbt_IP_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_IP_Set.Click
        On Error GoTo Error_Trap
        WriteParameterW(160, 0, tb_ip_set_1.Text)
        WriteParameterW(160, 1, tb_ip_set_2.Text)
        WriteParameterW(160, 2, tb_ip_set_3.Text)
        WriteParameterW(160, 3, tb_ip_set_4.Text)
        WriteParameterW(161, 0, tb_Sub_Net_Set_1.Text)
        WriteParameterW(161, 1, tb_Sub_Net_Set_2.Text)
        WriteParameterW(161, 2, tb_Sub_Net_Set_3.Text)
        WriteParameterW(161, 3, tb_Sub_Net_Set_4.Text)
Error_Trap:
    End Sub

#End Region

End Class
