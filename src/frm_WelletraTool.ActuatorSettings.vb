' Sends actuator, motor and option settings from the form's numeric and combo controls to the
' converter, and restores the controls from the read-back values on cancel. On send, each edited
' value is compared with its read-back txt_IW_ box and, if different, scaled and turned into hex
' byte strings by Convert_Input_W or Convert_Input_DW. The result is then written by
' WriteParameterW or WriteParameterDW under a parameter number and subindex. Maximum frequency,
' torque and the option codes are written on every send, and Transfer_Version_Optionpackets then
' re-toggles the option checkboxes. Both handlers route errors to fctErrorHandler, so a failure
' stops the sequence part-way.
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    Private Sub cbt_WelletraSett_Send_Click(sender As Object, e As EventArgs) Handles cbt_WelletraSett_Send.Click
        ' Any runtime error, such as a CShort overflow, jumps straight to the end, where it is
        ' shown. Parameters already written stay on the converter and the rest are not sent.
        On Error GoTo fehlermeldung

        ' The four strings are shared output buffers for every conversion: Convert_Input_W sets
        ' the first two to high and low byte hex text, and Convert_Input_DW is given all four.
        ' Each write sends whatever the buffers hold at that moment, so every write must directly
        ' follow its own conversion.
        Dim Wert_1W As String = ""
        Dim Wert_2W As String = ""
        Dim Wert_3W As String = ""
        Dim Wert_4W As String = ""

        ' Only for converter type 5 are parameters 515 and 514 written, before anything else, with
        ' the fixed values 32 and 5 and factor 1. 32 becomes hex 20, sent as "0" and "20"; 5 is
        ' sent as "0" and "5".
        If Type_of_FC = 5 Then
            Convert_Input_W("32", 1, Wert_1W, Wert_2W) : WriteParameterW(515, 0, Wert_1W, Wert_2W)    'Speicher Mode =3 ->auch nach Reset bleiben die Parameter erhalten
            Convert_Input_W("5", 1, Wert_1W, Wert_2W) : WriteParameterW(514, 0, Wert_1W, Wert_2W)    'Motortyp auswählen -> Induktionsmotor
        End If

        ' Setting Checked to False and back to True raises CheckedChanged twice and leaves the box
        ' checked, so whatever reacts to that event runs again before the option code is written.
        ' If this box and cb_FC_535E are both checked, 613/25 is written twice and the value 5 is
        ' written last.
        If cb_FC_205E.Checked = True Then
            cb_FC_205E.Checked = False
            cb_FC_205E.Checked = True
            Convert_Input_DW(2, 1, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
            WriteParameterDW(613, 25, Wert_1W, Wert_2W, Wert_3W, Wert_4W) 'Option Code
        End If
        If cb_FC_535E.Checked = True Then
            cb_FC_535E.Checked = False
            cb_FC_535E.Checked = True
            Convert_Input_DW(5, 1, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
            WriteParameterDW(613, 25, Wert_1W, Wert_2W, Wert_3W, Wert_4W) 'Option Code
        End If

        ' Each of these blocks writes only when the control differs from the value read back into
        ' its txt_IW_ box. The text is converted to Double for the comparison, so a non-numeric
        ' read-back raises an error and ends the send here. The read-back box is not updated after
        ' a write, so the difference remains until the values are read again.
        If System.Convert.ToDouble(nud_ParA_min_Pos.Value) <> txt_IW_ParA_min_Pos.Text Then
            ' Positions go through the double-word path with factor 1000, to parameter 616
            ' subindex 0 here and to 615 for the maximum. The two offset blocks use 613 subindices
            ' 55 and 56 the same way.
            Convert_Input_DW(nud_ParA_min_Pos.Text, 1000, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
            WriteParameterDW(616, 0, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
            nud_ParA_min_Pos.BackColor = Color.White
        End If

        If System.Convert.ToDouble(nud_off_abs_min_pos.Value) <> txt_IW_ParA_min_Pos_Offset.Text Then
            Convert_Input_DW(nud_off_abs_min_pos.Text, 1000, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
            WriteParameterDW(613, 55, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
            nud_off_abs_min_pos.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_ParA_max_Pos.Value) <> txt_IW_ParA_max_Pos.Text Then
            Convert_Input_DW(nud_ParA_max_Pos.Value, 1000, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
            WriteParameterDW(615, 0, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
            nud_ParA_max_Pos.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_off_abs_max_pos.Value) <> txt_IW_ParA_max_Pos_Offset.Text Then
            Convert_Input_DW(nud_off_abs_max_pos.Text, 1000, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
            WriteParameterDW(613, 56, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
            nud_off_abs_max_pos.BackColor = Color.White
        End If
        ' Minimum frequency uses the word path with factor 10, so 12,5 is sent as 125, which is
        ' hex 7D and goes out as the bytes "0" and "7D".
        If System.Convert.ToDouble(nud_ParA_min_Frequenz.Value) <> txt_IW_ParA_min_Frequenz.Text Then
            Convert_Input_W(nud_ParA_min_Frequenz.Value, 10, Wert_1W, Wert_2W)
            WriteParameterW(104, 0, Wert_1W, Wert_2W)
            nud_ParA_min_Frequenz.BackColor = Color.White
        End If
        ' Before the new maximum frequency goes out, the fast and slow speed boxes are clamped
        ' down to it: with a maximum of 50 and a fast speed of 60, tb_speed_fast becomes 50. Val
        ' reads only the leading number of the text, so an empty box counts as 0 and is never
        ' changed.
        If System.Convert.ToDouble(nud_ParA_max_Frequenz.Value) < Val(tb_speed_fast.Text) Then
            tb_speed_fast.Text = nud_ParA_max_Frequenz.Value
        End If
        If System.Convert.ToDouble(nud_ParA_max_Frequenz.Value) < Val(tb_speed_slow.Text) Then
            tb_speed_slow.Text = nud_ParA_max_Frequenz.Value
        End If
        ' Maximum frequency and torque are written on every send, with no comparison against the
        ' read-back. Frequency goes to 105 as a word scaled by 10 (50 becomes 500, hex 1F4, bytes
        ' "1" and "F4"). It also goes to 613/23 as a double word scaled by 10000, with
        ' WELLETRA_MAX_Frequency updated between the two writes.
        Convert_Input_W(nud_ParA_max_Frequenz.Text, 10, Wert_1W, Wert_2W)
        WriteParameterW(105, 0, Wert_1W, Wert_2W)
        WELLETRA_MAX_Frequency = nud_ParA_max_Frequenz.Value
        Convert_Input_DW(nud_ParA_max_Frequenz.Text, 10000, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
        WriteParameterDW(613, 23, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
        nud_ParA_max_Frequenz.BackColor = Color.White
        ' Torque follows the same pattern: a word to 112 with factor 1 and a double word to 613/24
        ' scaled by 1000, with WELLETRA_MAX_Torque updated in between. With factor 1, CShort
        ' rounds a fractional torque, and halves go to the even neighbour.
        Convert_Input_W(nud_ParA_Drehmoment.Text, 1, Wert_1W, Wert_2W)
        WriteParameterW(112, 0, Wert_1W, Wert_2W)
        WELLETRA_MAX_Torque = nud_ParA_Drehmoment.Value
        Convert_Input_DW(nud_ParA_Drehmoment.Text, 1000, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
        WriteParameterDW(613, 24, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
        nud_ParA_Drehmoment.BackColor = Color.White
        ' The motor rating fields (201 to 206 and 208) are written only when changed, each with
        ' its own factor: 10 for frequency and current, 1 for speed and voltage, 100 for power,
        ' cos phi and stator resistance. A scaled value outside the Short range overflows in
        ' Convert_Input_W and stops the send.
        If System.Convert.ToDouble(nud_ParA_M_Nennfrequenz.Value) <> txt_IW_ParA_M_Nennfrequenz.Text Then
            Convert_Input_W(nud_ParA_M_Nennfrequenz.Text, 10, Wert_1W, Wert_2W)
            WriteParameterW(201, 0, Wert_1W, Wert_2W)
            nud_ParA_M_Nennfrequenz.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_ParA_M_Nenndrehzahl.Value) <> txt_IW_ParA_M_Nenndrehzahl.Text Then
            Convert_Input_W(nud_ParA_M_Nenndrehzahl.Text, 1, Wert_1W, Wert_2W)
            WriteParameterW(202, 0, Wert_1W, Wert_2W)
            nud_ParA_M_Nenndrehzahl.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_ParA_M_Nennstrom.Value) <> txt_IW_ParA_M_Nennstrom.Text Then
            Convert_Input_W(nud_ParA_M_Nennstrom.Text, 10, Wert_1W, Wert_2W)
            WriteParameterW(203, 0, Wert_1W, Wert_2W)
            nud_ParA_M_Nennstrom.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_ParA_M_Nennspannung.Value) <> txt_IW_ParA_M_Nennspannung.Text Then
            Convert_Input_W(nud_ParA_M_Nennspannung.Text, 1, Wert_1W, Wert_2W)
            WriteParameterW(204, 0, Wert_1W, Wert_2W)
            nud_ParA_M_Nennspannung.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_ParA_M_Nennleistung.Value) <> txt_IW_ParA_M_Nennleistung.Text Then
            Convert_Input_W(nud_ParA_M_Nennleistung.Text, 100, Wert_1W, Wert_2W)
            WriteParameterW(205, 0, Wert_1W, Wert_2W)
            nud_ParA_M_Nennleistung.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_ParA_M_cos_phi.Value) <> txt_IW_ParA_M_cos_phi.Text Then
            Convert_Input_W(nud_ParA_M_cos_phi.Text, 100, Wert_1W, Wert_2W)
            WriteParameterW(206, 0, Wert_1W, Wert_2W)
            nud_ParA_M_cos_phi.BackColor = Color.White
        End If
        ' The comparison uses SelectedValue, but the value written to 207 is SelectedIndex, so the
        ' order of the list items decides what the converter receives.
        If cbo_ParA_M_Motorschaltung.SelectedValue <> txt_IW_ParA_M_Motorschaltung.Text Then
            Convert_Input_W(cbo_ParA_M_Motorschaltung.SelectedIndex, 1, Wert_1W, Wert_2W)
            WriteParameterW(207, 0, Wert_1W, Wert_2W)
            cbo_ParA_M_Motorschaltung.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_ParA_M_Stator_Widerstand.Value) <> txt_IW_ParA_M_Stator_Widerstand.Text Then
            Convert_Input_W(nud_ParA_M_Stator_Widerstand.Text, 100, Wert_1W, Wert_2W)
            WriteParameterW(208, 0, Wert_1W, Wert_2W)
            nud_ParA_M_Stator_Widerstand.BackColor = Color.White
        End If

        ' The ratio fields share parameters 607 and 608, all with factor 1: subindex 2 takes the
        ' nud_ParA_G_ pair and subindex 1 takes the nud_ParA_Geber_Motor_ pair.
        If System.Convert.ToDouble(nud_ParA_G_Uebersetzung.Value) <> txt_IW_ParA_G_Uebersetzung.Text Then
            Convert_Input_W(nud_ParA_G_Uebersetzung.Text, 1, Wert_1W, Wert_2W)
            WriteParameterW(607, 2, Wert_1W, Wert_2W)
            nud_ParA_G_Uebersetzung.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_ParA_G_Untersetzung.Value) <> txt_IW_ParA_G_Untersetzung.Text Then
            Convert_Input_W(nud_ParA_G_Untersetzung.Text, 1, Wert_1W, Wert_2W)
            WriteParameterW(608, 2, Wert_1W, Wert_2W)
            nud_ParA_G_Untersetzung.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_ParA_Geber_Motor_Uebersetzung.Value) <> txt_IW_ParA_Geber_Motor_Uebersetzung.Text Then
            Convert_Input_W(nud_ParA_Geber_Motor_Uebersetzung.Text, 1, Wert_1W, Wert_2W)
            WriteParameterW(607, 1, Wert_1W, Wert_2W)
            nud_ParA_Geber_Motor_Uebersetzung.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_ParA_Geber_Motor_Untersetzung.Value) <> txt_IW_ParA_Geber_Motor_Untersetzung.Text Then
            Convert_Input_W(nud_ParA_Geber_Motor_Untersetzung.Text, 1, Wert_1W, Wert_2W)
            WriteParameterW(608, 1, Wert_1W, Wert_2W)
            nud_ParA_Geber_Motor_Untersetzung.BackColor = Color.White
        End If
        ' Unlike the other combo boxes, rotation sends its displayed Text. Convert_Input_W passes
        ' that text through Val, so only a leading number in it is sent, and text without one
        ' becomes 0.
        If cbo_ParA_Rotation_A_B.SelectedValue <> txt_IW_ParA_Rotation_A_B.Text Then
            Convert_Input_W(cbo_ParA_Rotation_A_B.Text, 1, Wert_1W, Wert_2W)
            WriteParameterW(301, 0, Wert_1W, Wert_2W)
            cbo_ParA_Rotation_A_B.BackColor = Color.White
        End If
        If cbo_ParA_Motor_Parameteridentifikation.SelectedValue <> txt_IW_ParA_Motor_Parameteridentifikation.Text Then
            Convert_Input_W(cbo_ParA_Motor_Parameteridentifikation.SelectedIndex, 1, Wert_1W, Wert_2W)
            WriteParameterW(220, 0, Wert_1W, Wert_2W)
            cbo_ParA_Motor_Parameteridentifikation.BackColor = Color.White
        End If
        If cbo_ParA_Motor_Parameteridentifikation.SelectedValue <> txt_IW_ParA_Motor_Parameteridentifikation.Text Then
            Convert_Input_W(cbo_ParA_Motor_Parameteridentifikation.SelectedIndex, 1, Wert_1W, Wert_2W)
            WriteParameterW(220, 0, Wert_1W, Wert_2W)
            cbo_ParA_Motor_Parameteridentifikation.BackColor = Color.White
        End If
        ' Chopper and resistor value go to 555 and 556 with factor 1, the power goes to 557 scaled
        ' by 100, and the storage mode field goes to 560.
        If System.Convert.ToDouble(nud_ParA_Bremsenwiderstand_Chopper.Value) <> txt_IW_ParA_Bremsenwiderstand_Chopper.Text Then
            Convert_Input_W(nud_ParA_Bremsenwiderstand_Chopper.Text, 1, Wert_1W, Wert_2W)
            WriteParameterW(555, 0, Wert_1W, Wert_2W)
            nud_ParA_Bremsenwiderstand_Chopper.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_ParA_Bremsenwiderstand_Wert.Value) <> txt_IW_ParA_Bremsenwiderstand_Wert.Text Then
            Convert_Input_W(nud_ParA_Bremsenwiderstand_Wert.Text, 1, Wert_1W, Wert_2W)
            WriteParameterW(556, 0, Wert_1W, Wert_2W)
            nud_ParA_Bremsenwiderstand_Wert.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_ParA_Bremsenwiderstand_Leistung.Value) <> txt_IW_ParA_Bremsenwiderstand_Leistung.Text Then
            Convert_Input_W(nud_ParA_Bremsenwiderstand_Leistung.Text, 100, Wert_1W, Wert_2W)
            WriteParameterW(557, 0, Wert_1W, Wert_2W)
            nud_ParA_Bremsenwiderstand_Leistung.BackColor = Color.White
        End If
        If System.Convert.ToDouble(nud_ParA_SpeicherMode.Value) <> txt_IW_ParA_SpeicherMode.Text Then
            Convert_Input_W(nud_ParA_SpeicherMode.Text, 1, Wert_1W, Wert_2W)
            WriteParameterW(560, 0, Wert_1W, Wert_2W)
            nud_ParA_SpeicherMode.BackColor = Color.White
        End If
        ' The option codes are sent on every send, right after calculate_option_to_Value runs.
        ' option_value goes to 613/54 and option_value_1 to 613/21, both through the double-word
        ' path with factor 1000.
        calculate_option_to_Value()
        Convert_Input_DW(option_value, 1000, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
        WriteParameterDW(613, 54, Wert_1W, Wert_2W, Wert_3W, Wert_4W) 'Option Code
        Convert_Input_DW(option_value_1, 1000, Wert_1W, Wert_2W, Wert_3W, Wert_4W)
        WriteParameterDW(613, 21, Wert_1W, Wert_2W, Wert_3W, Wert_4W) 'Option Code

        ' This step is reached only when every write above has succeeded, since any error skips
        ' straight to the label.
        Transfer_Version_Optionpackets()
' Normal completion also falls through to this label, but Err.Number is then 0, so the handler is
' called only after an error.
fehlermeldung:
        If Err.Number <> 0 Then fctErrorHandler(Me.Name, "cbt_WelletraSett_Send_Click")
    End Sub
    ''' <summary>
    ''' Re-raises CheckedChanged on the option checkboxes by toggling each one and restoring its
    ''' state. Nothing is written to the converter in this method itself.
    ''' </summary>
    Private Sub Transfer_Version_Optionpackets()
        ' In a single-line If, every statement after Then is conditional. So only checked boxes
        ' are toggled, and they end checked; unchecked boxes raise no event.
        If cb_2_prog_positions.Checked = True Then cb_2_prog_positions.Checked = False : cb_2_prog_positions.Checked = True
        If cb_8_prog_positions.Checked = True Then cb_8_prog_positions.Checked = False : cb_8_prog_positions.Checked = True
        If cb_analog_setpoint.Checked = True Then cb_analog_setpoint.Checked = False : cb_analog_setpoint.Checked = True
        If cb_trust_controlled.Checked = True Then cb_trust_controlled.Checked = False : cb_trust_controlled.Checked = True
        If cb_PROFIBUS.Checked = True Then cb_PROFIBUS.Checked = False : cb_PROFIBUS.Checked = True
        If cb_PROFINET.Checked = True Then cb_PROFINET.Checked = False : cb_PROFINET.Checked = True

        ' Here the Else branch toggles unchecked boxes True and then False. Every box in this
        ' group therefore raises CheckedChanged twice and ends in its original state, checked or
        ' not.
        If cb_option_2_DO.Checked = True Then cb_option_2_DO.Checked = False : cb_option_2_DO.Checked = True Else cb_option_2_DO.Checked = True : cb_option_2_DO.Checked = False
        If cb_option_speed.Checked = True Then cb_option_speed.Checked = False : cb_option_speed.Checked = True Else cb_option_speed.Checked = True : cb_option_speed.Checked = False
        If cb_Option_Poti_Analog_Input.Checked = True Then cb_Option_Poti_Analog_Input.Checked = False : cb_Option_Poti_Analog_Input.Checked = True Else cb_Option_Poti_Analog_Input.Checked = True : cb_Option_Poti_Analog_Input.Checked = False
        If cb_option_acceleration.Checked = True Then cb_option_acceleration.Checked = False : cb_option_acceleration.Checked = True Else cb_option_acceleration.Checked = True : cb_option_acceleration.Checked = False
        If cb_option_trust.Checked = True Then cb_option_trust.Checked = False : cb_option_trust.Checked = True Else cb_option_trust.Checked = True : cb_option_trust.Checked = False
        If cb_option_slow_motion.Checked = True Then cb_option_slow_motion.Checked = False : cb_option_slow_motion.Checked = True Else cb_option_slow_motion.Checked = True : cb_option_slow_motion.Checked = False
        If cb_option_analog_output.Checked = True Then cb_option_analog_output.Checked = False : cb_option_analog_output.Checked = True Else cb_option_analog_output.Checked = True : cb_option_analog_output.Checked = False
        ' The digital-output options go back to the checked-only form, so unchecked boxes here
        ' raise no event.
        If cb_option_Digital_Output_Error.Checked = True Then cb_option_Digital_Output_Error.Checked = False : cb_option_Digital_Output_Error.Checked = True
        If cb_option_Digital_Output_In_Position.Checked = True Then cb_option_Digital_Output_In_Position.Checked = False : cb_option_Digital_Output_In_Position.Checked = True
        If cb_option_Digital_Output_Torque_Limit.Checked = True Then cb_option_Digital_Output_Torque_Limit.Checked = False : cb_option_Digital_Output_Torque_Limit.Checked = True
        If cb_option_Digital_Output_Brake.Checked = True Then cb_option_Digital_Output_Brake.Checked = False : cb_option_Digital_Output_Brake.Checked = True
    End Sub

    ''' <summary>
    ''' Discards pending edits by copying each read-back txt_IW_ value into its control and
    ''' resetting its back color. The text is converted implicitly to the control's Decimal Value. A
    ''' non-numeric read-back, or one outside the control's Minimum and Maximum, raises an error
    ''' that jumps to the handler and leaves the remaining fields unrestored.
    ''' </summary>
    Private Sub cbt_WelletraSett_Cancel_Click(sender As Object, e As EventArgs) Handles cbt_WelletraSett_Cancel.Click
        On Error GoTo fehlermeldung
        nud_ParA_min_Pos.BackColor = Color.White
        nud_ParA_min_Pos.Value = txt_IW_ParA_min_Pos.Text                                    ' Minimale_Position         str(ParA_min_Pos)     , Controldaten!min_pos
        nud_off_abs_min_pos.BackColor = Color.White
        nud_off_abs_min_pos.Value = txt_IW_ParA_min_Pos_Offset.Text
        nud_ParA_max_Pos.BackColor = Color.White
        nud_ParA_max_Pos.Value = txt_IW_ParA_max_Pos.Text                                    ' Maximale_Position         str(ParA_max_Pos)     , Controldaten!max_pos
        nud_off_abs_max_pos.BackColor = Color.White
        nud_off_abs_max_pos.Value = txt_IW_ParA_max_Pos_Offset.Text
        nud_ParA_min_Frequenz.BackColor = Color.White
        nud_ParA_min_Frequenz.Value = txt_IW_ParA_min_Frequenz.Text                          ' Minimale_Frequenz         str(ParA_min_Frequenz), Controldaten!01-min-speed
        nud_ParA_max_Frequenz.BackColor = Color.White
        nud_ParA_max_Frequenz.Value = txt_IW_ParA_max_Frequenz.Text                          ' Maximale_Frquenz          str(ParA_max_Frequenz), Controldaten!02-max-speed
        nud_ParA_Drehmoment.BackColor = Color.White
        nud_ParA_Drehmoment.Value = txt_IW_ParA_Drehmoment.Text                              ' Maximales_Drehmoment      str(ParA_max_Torque)  , Controldaten!03-max-torque

        nud_ParA_M_Nennfrequenz.BackColor = Color.White
        nud_ParA_M_Nennfrequenz.Value = txt_IW_ParA_M_Nennfrequenz.Text                      ' Nennfrequenz              str(ParA_M_Nennfrequenz), Motordaten!rated-frequency
        nud_ParA_M_Nenndrehzahl.BackColor = Color.White
        nud_ParA_M_Nenndrehzahl.Value = txt_IW_ParA_M_Nenndrehzahl.Text                      ' Nenndrehzahl              str(ParA_M_Nenndrehzahl), Motordaten!rated-speed
        nud_ParA_M_Nennstrom.BackColor = Color.White
        nud_ParA_M_Nennstrom.Value = txt_IW_ParA_M_Nennstrom.Text                            ' Nennstrom                 str(ParA_M_Nennstrom) , Motordaten!rated-current
        nud_ParA_M_Nennspannung.BackColor = Color.White
        nud_ParA_M_Nennspannung.Value = txt_IW_ParA_M_Nennspannung.Text                      ' Nennspannung              str(ParA_M_Nennspannung) , Motordaten!rated-voltage
        nud_ParA_M_Nennleistung.BackColor = Color.White
        nud_ParA_M_Nennleistung.Value = txt_IW_ParA_M_Nennleistung.Text                      ' Nennleistung              str(ParA_M_Nennleistung), Motordaten!rated-apparent-power
        nud_ParA_M_cos_phi.BackColor = Color.White
        nud_ParA_M_cos_phi.Value = txt_IW_ParA_M_cos_phi.Text                                ' cos_phi                   str(ParA_M_cos_phi)   , Motordaten!cos-phi
        cbo_ParA_M_Motorschaltung.BackColor = Color.White
        ' Clearing Text first makes SelectedText fill an empty edit area, so the box ends up
        ' showing exactly the read-back text. This box and the identification box are restored by
        ' text, while rotation is restored through SelectedValue.
        cbo_ParA_M_Motorschaltung.Text = "" : cbo_ParA_M_Motorschaltung.SelectedText = txt_IW_ParA_M_Motorschaltung.Text
        nud_ParA_M_Stator_Widerstand.BackColor = Color.White
        nud_ParA_M_Stator_Widerstand.Value = txt_IW_ParA_M_Stator_Widerstand.Text            ' Statorwiderstand          str(ParA_M_Stator_Widerstand) Motordaten!stator-resistance-winding-temp

        nud_ParA_G_Uebersetzung.BackColor = Color.White
        nud_ParA_G_Uebersetzung.Value = txt_IW_ParA_G_Uebersetzung.Text                      ' Übersetzung               str(ParA_G_Uebersetzung)
        nud_ParA_G_Untersetzung.BackColor = Color.White
        nud_ParA_G_Untersetzung.Value = txt_IW_ParA_G_Untersetzung.Text                      ' Untersetzung              str(ParA_G_Untersetzung)
        nud_ParA_Geber_Motor_Uebersetzung.BackColor = Color.White
        nud_ParA_Geber_Motor_Uebersetzung.Value = txt_IW_ParA_Geber_Motor_Uebersetzung.Text  ' Geber_Motor_Uebersetzung    str(ParA_Geber_Motor_Uebersetzung)
        nud_ParA_Geber_Motor_Untersetzung.BackColor = Color.White
        nud_ParA_Geber_Motor_Untersetzung.Value = txt_IW_ParA_Geber_Motor_Untersetzung.Text  ' Geber_Motor_Untersetzung    str(ParA_Geber_Motor_Untersetzung)
        cbo_ParA_Rotation_A_B.BackColor = Color.White
        cbo_ParA_Rotation_A_B.SelectedValue = txt_IW_ParA_Rotation_A_B.Text                  ' Rotationssinn             str(ParA_Rotation_A_B), Controldaten!phase
        cbo_ParA_Motor_Parameteridentifikation.BackColor = Color.White
        cbo_ParA_Motor_Parameteridentifikation.Text = "" : cbo_ParA_Motor_Parameteridentifikation.SelectedText = txt_IW_ParA_Motor_Parameteridentifikation.Text                                                            ' Magnetparameter           str(ParA_Motor_Parameteridentifikation)
        nud_ParA_SpeicherMode.BackColor = Color.White
        nud_ParA_SpeicherMode.Value = txt_IW_ParA_SpeicherMode.Text                          'SpeicherMode                Intromat()!Speichermode
        nud_ParA_Bremsenwiderstand_Chopper.BackColor = Color.White
        nud_ParA_Bremsenwiderstand_Chopper.Value = txt_IW_ParA_Bremsenwiderstand_Chopper.Text
        nud_ParA_Bremsenwiderstand_Wert.BackColor = Color.White
        nud_ParA_Bremsenwiderstand_Wert.Value = txt_IW_ParA_Bremsenwiderstand_Wert.Text
        nud_ParA_Bremsenwiderstand_Leistung.BackColor = Color.White
        nud_ParA_Bremsenwiderstand_Leistung.Value = txt_IW_ParA_Bremsenwiderstand_Leistung.Text

fehlermeldung:
        If Err.Number <> 0 Then fctErrorHandler(Me.Name, "cbt_WelletraSett_Cancel_Click")
    End Sub
    ''' <summary>
    ''' Turns a numeric string into a 16-bit value split into high and low byte hex strings for
    ''' WriteParameterW. The caller's factor moves decimals into the integer, so "12,5" with factor
    ''' 10 becomes 125.
    ''' </summary>
    Private Sub Convert_Input_W(ByVal Eingabewert As String,
                                  ByVal Faktor As Integer,
                                  ByRef Wert_1W As String,
                                  ByRef Wert_2W As String)

        Dim Wert_1Word As String = ""

        ' Commas are replaced by points because Val reads only a point as the decimal separator;
        ' "12,5" would otherwise read as 12. CShort rounds halves to even and raises an overflow
        ' outside -32768 to 32767. A negative result becomes its two's complement, so -1 gives
        ' "FFFF". An empty or non-numeric input reads as 0.
        Wert_1Word = Hex(CShort(Val(Replace(Eingabewert, ",", ".", 1, -1, CompareMethod.Binary)) * Faktor))
        Wert_1Word = Strings.Right(Wert_1Word, 4)
        ' The bytes are not zero-padded: a three-digit result such as "1F4" splits into "1" and
        ' "F4", and a one-digit result such as "5" gives "0" and "5".
        Wert_1W = "0"
        Wert_2W = "0"
        If Len(Wert_1Word) = 4 Then
            Wert_1W = Mid(Wert_1Word, 1, 2)
            Wert_2W = Mid(Wert_1Word, 3, 2)
        End If
        If Len(Wert_1Word) = 3 Then
            Wert_1W = Mid(Wert_1Word, 1, 1)
            Wert_2W = Mid(Wert_1Word, 2, 2)
        End If
        If Len(Wert_1Word) = 2 Then
            Wert_1W = "0"
            Wert_2W = Mid(Wert_1Word, 1, 2)
        End If
        If Len(Wert_1Word) = 1 Then
            Wert_1W = "0"
            Wert_2W = Mid(Wert_1Word, 1, 1)
        End If
    End Sub
End Class
