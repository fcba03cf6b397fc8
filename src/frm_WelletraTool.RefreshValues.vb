' Refreshes the form from a connected drive on each timer tick. It reads one parameter group for
' each tab flag that is set, plus live values on every tick. The first tick, marked by
' All_values_read below 0.5, sets every tab flag so each group is read once, then leaves only
' tab_Com_Config_activ set and raises All_values_read to 1. Speeds, pole count, bit boxes and the
' cylinder bar are computed from boxes filled by earlier reads, so the order of the groups
' matters. Out_Of_Pos_High and Out_Of_Pos_Low latch limit states across ticks and gate the jog
' buttons.
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each Tick of tim_RefreshValues. Each read goes through ReadParameterDW with a
    ''' parameter number, an index, a factor of 1, 10, 100 or 1000, and a target box text, combo
    ''' index or variable. The code after each read treats that target as holding the fresh value.
    ''' Many steps assign a Double or Integer to a Text property and rely on implicit conversion to
    ''' text.
    ''' </summary>
    Private Sub tim_RefreshValues_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_RefreshValues.Tick
        ' Any runtime error, such as CDbl on an empty box or a combo index out of range, jumps to
        ' the end of the sub; values already written this tick stay, the remaining reads are
        ' skipped, the error is shown, and polling goes on while the port is open.
        On Error GoTo Lbl_Error
        ' locvalue receives numeric codes that are used as combo item indexes. locpoint and
        ' szselected carry the moving cylinder bar's position and size through the steps near the
        ' end.
        Dim locvalue As Double, locpoint As Point, szselected As Drawing.Size
        ' Counts ticks since the counter was last zero; the tick after it passes
        ' password_reset_value clears the level and the password box.
        If password_reset_counter > password_reset_value Then
            password_level = 0
            password_reset_counter = 0
            tb_password.Text = ""
        Else
            password_reset_counter = password_reset_counter + 1
        End If
        '-------------------------------------------------------------
        tim_RefreshValues.Enabled = False

        ' First pass: every group flag is set so that all groups are read once. The flags are
        ' narrowed again near the end of this same tick. All_values_read is only raised at the
        ' very end, so a tick that fails midway repeats the whole first pass on the next tick.
        If All_values_read < 0.5 Then
            tab_Com_Config_activ = True
            tab_Customer_Settings_activ = True
            tab_Customer_Advance_Config_activ = True
            tab_Errors_activ = True
            tab_Help_activ = True
            tab_Welletra_Settings_activ = True
            tab_BusSettings_activ = True
        End If
        ''**************************************
        ''**************************************
        If tab_Customer_Settings_activ And Not ControlWord.Bit0 Then
            ReadParameterDW(609, 1, 1000, txt_IW_PME_Pos1.Text)
            ReadParameterDW(613, 1, 1000, txt_IW_PME_Pos_Eingefahren.Text)
            Add_Offset(txt_IW_PME_Pos_Eingefahren.Text)
            ReadParameterDW(613, 3, 1000, txt_IW_PME_Pos_Ausgefahren.Text)
            Add_Offset(txt_IW_PME_Pos_Ausgefahren.Text)
            ReadParameterDW(613, 57, 1000, txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Text)
            ReadParameterDW(613, 58, 1000, txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Text)
            ReadParameterDW(613, 59, 1000, txt_IW_PME_Rueckmeldung_Eingefahren.Text)
            ReadParameterDW(613, 60, 1000, txt_IW_PME_Rueckmeldung_Ausgefahren.Text)
            ReadParameterDW(105, 0, 10, txt_IW_PME_max_Frequenz.Text)
            ReadParameterDW(709, 0, 10, txt_IW_PME_Poti_Einstellung.Text)
            ' With cb_option_speed unchecked, the read value is replaced by 100, so the below-99
            ' checks further down never mark anything for this reason.
            If cb_option_speed.Checked = False Then txt_IW_PME_Poti_Einstellung.Text = 100
            ' Skipped on the first pass, when the motor and gearing boxes used below have not been
            ' filled yet; they are read in the Welletra settings group later in the same tick.
            If All_values_read > 0.8 Then
                Dim locfaktor As Double
                Dim locmaxspeed As Double
                ' Ratio of the programmed maximum frequency to the motor's nominal frequency, for
                ' example 100 and 50 give 2. An empty nominal frequency box makes CDbl fail here,
                ' and the tick ends at the error handler.
                locfaktor = CDbl(txt_IW_PME_max_Frequenz.Text) / CDbl(txt_IW_ParA_M_Nennfrequenz.Text)
                ' Any value under 99 turns the box orange. Val reads leading digits only, so
                ' non-numeric text counts as 0 and is marked as well.
                If Val(txt_IW_PME_Poti_Einstellung.Text) < 99 Then
                    txt_IW_PME_Poti_Einstellung.BackColor = Color.Orange
                Else
                    txt_IW_PME_Poti_Einstellung.BackColor = Color.White
                End If

                ' The two frequency boxes compared here still hold the values read on the previous
                ' tick, because they are refreshed only further down. The label therefore follows
                ' fresh values one tick late. It is hidden whenever neither frequency box is
                ' visible.
                If (Val(txt_IW_PME_Frequenz_extended_position.Text) > Val(txt_IW_PME_max_Frequenz.Text) Or
                    Val(txt_IW_PME_Frequenz_retracted_position.Text) > Val(txt_IW_PME_max_Frequenz.Text) Or
                    Val(txt_IW_PME_Poti_Einstellung.Text) < 99) And
                   (txt_IW_PME_Frequenz_extended_position.Visible Or txt_IW_PME_Frequenz_retracted_position.Visible) Then
                    Lbl_IW_PME_Real_Frequency_Less_than_Programmed.Visible = True
                Else
                    Lbl_IW_PME_Real_Frequency_Less_than_Programmed.Visible = False
                End If

                ' The maximum frequency box turns orange only for the frequency comparison, not
                ' for the low Poti value, and again only while a frequency box is visible.
                If ((Val(txt_IW_PME_Frequenz_extended_position.Text) > Val(txt_IW_PME_max_Frequenz.Text)) Or
                    (Val(txt_IW_PME_Frequenz_retracted_position.Text) > Val(txt_IW_PME_max_Frequenz.Text))) And
                    (txt_IW_PME_Frequenz_extended_position.Visible Or txt_IW_PME_Frequenz_retracted_position.Visible) Then
                    txt_IW_PME_max_Frequenz.BackColor = Color.Orange
                Else
                    txt_IW_PME_max_Frequenz.BackColor = Color.White
                End If
                ' The frequency pair is read only while one of its boxes is visible, and from
                ' different parameters for each Type_of_FC. For any other type the boxes keep
                ' their previous text.
                If txt_IW_PME_Frequenz_extended_position.Visible Or txt_IW_PME_Frequenz_retracted_position.Visible Then
                    If Type_of_FC = 2 Then
                        ReadParameterDW(465, 0, 10, txt_IW_PME_Frequenz_retracted_position.Text)
                        ReadParameterDW(465, 1, 10, txt_IW_PME_Frequenz_extended_position.Text)
                    End If
                    If Type_of_FC = 5 Then
                        ReadParameterDW(429, 0, 10, txt_IW_PME_Frequenz_retracted_position.Text)
                        ReadParameterDW(430, 0, 10, txt_IW_PME_Frequenz_extended_position.Text)
                    End If
                End If
                ' These two checks run after the reads, so they use this tick's frequencies,
                ' unlike the label check above. They do not depend on the boxes being visible.
                If Val(txt_IW_PME_Frequenz_extended_position.Text) > Val(txt_IW_PME_max_Frequenz.Text) Or
                    Val(txt_IW_PME_Poti_Einstellung.Text) < 99 Then
                    txt_IW_PME_Frequenz_extended_position.BackColor = Color.Orange
                Else
                    txt_IW_PME_Frequenz_extended_position.BackColor = Color.White
                End If
                If Val(txt_IW_PME_Frequenz_retracted_position.Text) > Val(txt_IW_PME_max_Frequenz.Text) Or
                    Val(txt_IW_PME_Poti_Einstellung.Text) < 99 Then
                    txt_IW_PME_Frequenz_retracted_position.BackColor = Color.Orange
                Else
                    txt_IW_PME_Frequenz_retracted_position.BackColor = Color.White
                End If
                ' Each later If overwrites the earlier one, so the last threshold passed wins.
                ' Each threshold equals 120 × frequency ÷ the next larger pole count: at 50 Hz
                ' that gives 750, 1000 and 1500. So 50 Hz with 1440 rpm passes 750 and 1000 but
                ' not 1500, giving 4 poles. At 60 Hz the thresholds are 900, 1200 and 1800, and
                ' 1720 rpm also gives 4.
                If CDbl(txt_IW_ParA_M_Nennfrequenz.Text) < 60 Then
                    cbo_ParA_Motor_Polzahl.Text = 8
                    If CDbl(txt_IW_ParA_M_Nenndrehzahl.Text) > 750 Then cbo_ParA_Motor_Polzahl.Text = 6
                    If CDbl(txt_IW_ParA_M_Nenndrehzahl.Text) > 1000 Then cbo_ParA_Motor_Polzahl.Text = 4
                    If CDbl(txt_IW_ParA_M_Nenndrehzahl.Text) > 1500 Then cbo_ParA_Motor_Polzahl.Text = 2
                End If
                If CDbl(txt_IW_ParA_M_Nennfrequenz.Text) >= 60 Then
                    cbo_ParA_Motor_Polzahl.Text = 8
                    If CDbl(txt_IW_ParA_M_Nenndrehzahl.Text) > 900 Then cbo_ParA_Motor_Polzahl.Text = 6
                    If CDbl(txt_IW_ParA_M_Nenndrehzahl.Text) > 1200 Then cbo_ParA_Motor_Polzahl.Text = 4
                    If CDbl(txt_IW_ParA_M_Nenndrehzahl.Text) > 1800 Then cbo_ParA_Motor_Polzahl.Text = 2
                End If
                ' 60 × f ÷ (poles ÷ 2) ÷ 60 reduces to f ÷ (poles ÷ 2). This is scaled by the Poti
                ' percentage, locfaktor and the gear boxes, then cut to a whole number by Int.
                ' Example: Poti 100, 50 Hz and 4 poles give 25; locfaktor 2 gives 50; ÷
                ' Uebersetzung 10 × Untersetzung 4 gives 20.
                locmaxspeed = Int(CDbl(txt_IW_PME_Poti_Einstellung.Text) / 100 * (60 * CDbl(txt_IW_ParA_M_Nennfrequenz.Text) / (CDbl(cbo_ParA_Motor_Polzahl.Text) / 2) / 60) * locfaktor / CDbl(txt_IW_ParA_G_Uebersetzung.Text) * CDbl(txt_IW_ParA_G_Untersetzung.Text))
                ' A negative Uebersetzung makes the result negative, and only its magnitude is
                ' shown.
                If locmaxspeed >= 0 Then
                    txt_IW_PME_max_Speed.Text = locmaxspeed
                Else
                    txt_IW_PME_max_Speed.Text = -locmaxspeed
                End If


                ReadParameterDW(112, 0, 1, txt_IW_PME_max_Force.Text)
                ' The second Poti value comes from a different parameter for each drive type. For
                ' Type_of_FC 2 with cb_option_trust unchecked it is forced to 100, as with the
                ' speed option above. Type 5 always shows the read value.
                If Type_of_FC = 2 Then
                    ReadParameterDW(709, 1, 10, txt_IW_PME_Poti_Einstellung2.Text)
                    If cb_option_trust.Checked = False Then txt_IW_PME_Poti_Einstellung2.Text = 100
                End If
                If Type_of_FC = 5 Then
                    ReadParameterDW(712, 0, 10, txt_IW_PME_Poti_Einstellung2.Text)
                End If
                ReadParameterDW(102, 0, 100, txt_IW_PME_Beschleunigung.Text)
                ReadParameterDW(103, 0, 100, txt_IW_PME_Verzoegerung.Text)

                ReadParameterDW(613, 0, 1000, txt_IW_PME_Pos2.Text)
                Add_Offset(txt_IW_PME_Pos2.Text)
                ReadParameterDW(613, 2, 1000, txt_IW_PME_Pos4.Text)
                Add_Offset(txt_IW_PME_Pos4.Text)
                ReadParameterDW(613, 4, 1000, txt_IW_PME_Pos6.Text)
                Add_Offset(txt_IW_PME_Pos6.Text)
                ReadParameterDW(613, 5, 1000, txt_IW_PME_Pos7.Text)
                Add_Offset(txt_IW_PME_Pos7.Text)
                ReadParameterDW(613, 6, 1000, txt_IW_PME_Pos8.Text)
                Add_Offset(txt_IW_PME_Pos8.Text)
                ' This flag is set only inside the All_values_read block, so the first pass reads
                ' the leading boxes of this group without marking the group as read.
                tab_Customer_Settings_was_read = True
            End If
        End If
        ''**************************************
        If tab_Customer_Advance_Config_activ And Not ControlWord.Bit0 Then
            ReadParameterDW(613, 61, 1000, txt_IW_PME_Range_Aout.Text)
            ReadParameterDW(613, 62, 1000, txt_IW_PME_Rotation_Aout.Text)
            ReadParameterDW(611, 0, 10, txt_IW_PME_Pfaktor.Text)
            ReadParameterDW(612, 0, 10, txt_IW_PME_PositionWindow.Text)
            ReadParameterDW(625, 0, 100, txt_IW_PME_HystereseDigitalOutput.Text)
            ReadParameterDW(107, 0, 100, txt_IW_PME_Bremseneinfallzeit.Text)
            ReadParameterDW(114, 0, 100, txt_IW_PME_Bremsenlueftzeit.Text)
            ReadParameterDW(208, 0, 100, txt_IW_PME_m_Stator_Widerstand.Text)
            ' The identification setting arrives as a number that is used directly as an item
            ' index. The text shown is whatever item sits at that position in
            ' cbo_PME_Motor_Parameteridentifikation.
            ReadParameterDW(220, 0, 1, locvalue)
            txt_IW_PME_Motor_Parameteridentifikation.Text = cbo_PME_Motor_Parameteridentifikation.Items(locvalue).ToString
            ' Reads the parameter picked in the address, subaddress and factor up-downs on every
            ' tick this group runs. The value box therefore follows the drive live while the
            ' selection changes.
            ReadParameterDW(Convert.ToInt32(nud_PME_Parameter_Adresse.Value), Convert.ToInt32(nud_PME_Parameter_Subadresse.Value), Convert.ToInt32(nud_PME_Parameter_Faktor.Value), txt_IW_Parameter_Wert.Text)
            tab_Customer_Advance_Config_was_read = True
        End If
        ''**************************************

        'ErrorWord

        ReadParameterDW(700, 0, 1, txt_IW_Stoerung_aktuell.Text)
        ' The current error is read on every tick, outside any tab flag, because the error picture
        ' and the range logic below need it even with the errors tab closed. All comparisons
        ' against it are exact string matches, so they depend on how the read value is formatted
        ' as text.
        If txt_IW_Stoerung_aktuell.Text = "0" Then
            pb_Errors.Visible = False
        Else
            pb_Errors.Visible = True
        End If

        ' The jog buttons come back only when the error is neither 147 nor 148 and neither
        ' out-of-range flag is latched. Otherwise they keep whatever state the blocks below, or
        ' earlier ticks, left them in.
        If txt_IW_Stoerung_aktuell.Text <> "147" And txt_IW_Stoerung_aktuell.Text <> "148" Then
            If Out_Of_Pos_High = 0 And Out_Of_Pos_Low = 0 Then
                lbl_Position_Range.Text = "Position In Range"
                lbl_Position_Range.Visible = False
                btnJogLeft_slow.Enabled = True
                btnJogLeft.Enabled = True
                btnJogRight.Enabled = True
                btnJogRight_slow.Enabled = True
                bt_jog.Enabled = True
            End If
        End If

        ' Enters the extended out-of-range state. The sign of the gear Uebersetzung decides which
        ' code means this side: with 10 it is 147, with -10 it is 148, and with 0 or non-numeric
        ' text neither matches. Because Out_Of_Pos_High = 1 is part of the condition, the state
        ' stays latched on later ticks after the error clears, until the reset step after the
        ' digital outputs.
        If (txt_IW_Stoerung_aktuell.Text = "147" And Val(txt_IW_ParA_G_Uebersetzung.Text) > 0) Or (txt_IW_Stoerung_aktuell.Text = "148" And Val(txt_IW_ParA_G_Uebersetzung.Text) < 0) Or Out_Of_Pos_High = 1 Then
            lbl_Position_Range.Text = "Position Out Of Range (Extended)"
            lbl_Position_Range.Visible = True
            CB_Bigger_Range.Visible = True
            Out_Of_Pos_High = 1

            ' With CB_Bigger_Range checked, only btnJogLeft_slow stays usable here. With it
            ' unchecked, all jogging is blocked.
            If CB_Bigger_Range.Checked = True Then
                btnJogLeft_slow.Enabled = True
                btnJogLeft.Enabled = False
                btnJogRight.Enabled = False
                btnJogRight_slow.Enabled = False
                bt_jog.Enabled = False
            Else
                btnJogLeft_slow.Enabled = False
                btnJogLeft.Enabled = False
                btnJogRight.Enabled = False
                btnJogRight_slow.Enabled = False
                bt_jog.Enabled = False
            End If
        End If


        ' Mirror of the block above for the retracted side, with the codes swapped. If both flags
        ' are latched, this block runs last, so its label text and button states win.
        If (txt_IW_Stoerung_aktuell.Text = "148" And Val(txt_IW_ParA_G_Uebersetzung.Text) > 0) Or (txt_IW_Stoerung_aktuell.Text = "147" And Val(txt_IW_ParA_G_Uebersetzung.Text) < 0) Or Out_Of_Pos_Low = 1 Then
            lbl_Position_Range.Text = "Position Out Of Range (Retracted)"
            lbl_Position_Range.Visible = True
            CB_Bigger_Range.Visible = True
            Out_Of_Pos_Low = 1

            ' Here only btnJogRight_slow is left enabled when CB_Bigger_Range is checked.
            If CB_Bigger_Range.Checked = True Then
                btnJogLeft_slow.Enabled = False
                btnJogLeft.Enabled = False
                btnJogRight.Enabled = False
                btnJogRight_slow.Enabled = True
                bt_jog.Enabled = False
            Else
                btnJogLeft_slow.Enabled = False
                btnJogLeft.Enabled = False
                btnJogRight.Enabled = False
                btnJogRight_slow.Enabled = False
                bt_jog.Enabled = False
            End If
        End If


        ''**************************************
        If tab_Errors_activ And Not ControlWord.Bit0 Then
            ReadParameterDW(700, 0, 10, txt_IW_Stoerung_aktuell.Text)
            ReadParameterDW(700, 1, 10, txt_IW_Warnung_aktuell.Text)
            ReadParameterDW(700, 2, 10, txt_IW_Stoerung_Grund_Einschaltsperre.Text)
            ReadParameterDW(714, 0, 100, txt_operating_hour.Text)
            ReadParameterDW(715, 0, 100, txt_enable_hour.Text)
            ReadParameterDW(613, 39, 1, txt_operating_hour_enc.Text)
            ReadParameterDW(613, 40, 1, txt_enable_hour_enc.Text)
            ReadParameterDW(701, 0, 10, txt_IW_Stoerung_Letzte_1.Text)
            ReadParameterDW(701, 1, 10, txt_IW_Stoerung_Letzte_2.Text)
            ReadParameterDW(701, 2, 10, txt_IW_Stoerung_Letzte_3.Text)
            ReadParameterDW(701, 3, 10, txt_IW_Stoerung_Letzte_4.Text)
            ReadParameterDW(701, 4, 10, txt_IW_Stoerung_Letzte_5.Text)

            ReadParameterDW(702, 0, 10, txt_freq_LF_1.Text)
            ReadParameterDW(702, 1, 10, txt_freq_LF_2.Text)
            ReadParameterDW(702, 2, 10, txt_freq_LF_3.Text)
            ReadParameterDW(702, 3, 10, txt_freq_LF_4.Text)
            ReadParameterDW(702, 4, 10, txt_freq_LF_5.Text)

            ReadParameterDW(703, 0, 10, txt_Current_LF_1.Text)
            ReadParameterDW(703, 1, 10, txt_Current_LF_2.Text)
            ReadParameterDW(703, 2, 10, txt_Current_LF_3.Text)
            ReadParameterDW(703, 3, 10, txt_Current_LF_4.Text)
            ReadParameterDW(703, 4, 10, txt_Current_LF_5.Text)

            ReadParameterDW(704, 0, 1, txt_Voltage_LF_1.Text)
            ReadParameterDW(704, 1, 1, txt_Voltage_LF_2.Text)
            ReadParameterDW(704, 2, 1, txt_Voltage_LF_3.Text)
            ReadParameterDW(704, 3, 1, txt_Voltage_LF_4.Text)
            ReadParameterDW(704, 4, 1, txt_Voltage_LF_5.Text)

            ReadParameterDW(705, 0, 1, txt_Voltage_IC_LF_1.Text)
            ReadParameterDW(705, 1, 1, txt_Voltage_IC_LF_2.Text)
            ReadParameterDW(705, 2, 1, txt_Voltage_IC_LF_3.Text)
            ReadParameterDW(705, 3, 1, txt_Voltage_IC_LF_4.Text)
            ReadParameterDW(705, 4, 1, txt_Voltage_IC_LF_5.Text)

            ReadParameterDW(706, 0, 1, txt_P_Set_LF_1.Text)
            ReadParameterDW(706, 1, 1, txt_P_Set_LF_2.Text)
            ReadParameterDW(706, 2, 1, txt_P_Set_LF_3.Text)
            ReadParameterDW(706, 3, 1, txt_P_Set_LF_4.Text)
            ReadParameterDW(706, 4, 1, txt_P_Set_LF_5.Text)

            ReadParameterDW(799, 0, 100, txt_w_hour_lf1.Text)
            ReadParameterDW(799, 1, 100, txt_w_hour_lf2.Text)
            ReadParameterDW(799, 2, 100, txt_w_hour_lf3.Text)
            ReadParameterDW(799, 3, 100, txt_w_hour_lf4.Text)
            ReadParameterDW(799, 4, 100, txt_w_hour_lf5.Text)

            ReadParameterDW(750, 0, 1, txt_overcurrent_err.Text)
            ReadParameterDW(751, 0, 1, txt_overvoltage_err.Text)
            ReadParameterDW(752, 0, 1, txt_line_err.Text)
            ReadParameterDW(753, 0, 1, txt_overtemp_err.Text)
            ReadParameterDW(754, 0, 1, txt_lostpara_err.Text)
            ReadParameterDW(755, 0, 1, txt_system_err.Text)
            ReadParameterDW(756, 0, 1, txt_timeout_err.Text)
            ReadParameterDW(757, 0, 1, txt_customer_err.Text)
            tab_Errors_was_read = True
        End If
        ''**************************************
        If tab_Help_activ And Not ControlWord.Bit0 Then
            ReadParameterDW(700, 0, 10, txt_Status_actuell_error.Text)
            ReadParameterDW(700, 1, 10, txt_Status_actuell_warning.Text)
            ReadParameterDW(700, 2, 10, txt_Status_reason_switch_off.Text)
            ReadParameterDW(709, 0, 10, txt_Voltage_Pot1.Text)
            ReadParameterDW(709, 1, 10, txt_Voltage_Pot2.Text)
            ReadParameterDW(709, 2, 10, txt_Voltage_Ext_AIN1.Text)
            ReadParameterDW(709, 3, 10, txt_Voltage_Ext_AIN2.Text)
            ReadParameterDW(710, 0, 1, txt_Voltage_Ext_Aout1.Text)
            ReadParameterDW(710, 1, 1, txt_Voltage_Ext_Aout2.Text)
            ReadParameterDW(707, 0, 10, txt_Software_Version1.Text)
            ReadParameterDW(707, 1, 10, txt_Software_Version2.Text)
            ReadParameterDW(707, 2, 10, txt_Software_Version3.Text)
            ReadParameterDW(714, 0, 100, txt_Unit_under_Power.Text)
            ReadParameterDW(715, 0, 100, txt_Unit_in_action.Text)
            ReadParameterDW(739, 0, 1, txt_Temp_coolingplate_FC.Text)
            ReadParameterDW(739, 1, 1, txt_Temp_Inside_FC.Text)
            ReadParameterDW(737, 0, 1, txt_Proz_Breakresistor.Text)
            ReadParameterDW(738, 0, 1, txt_Motor_Auslastung.Text)
            ReadParameterDW(747, 0, 1, txt_Voltage_range_FC.Text)
            ReadParameterDW(748, 0, 1, txt_Can_Open_status.Text)
            ' The DIP switch parameter is read only for Type_of_FC 2; every other type shows an
            ' empty box.
            If Type_of_FC = 2 Then
                ReadParameterDW(749, 0, 1, txt_Status_DIP_switches.Text)
            Else
                txt_Status_DIP_switches.Text = ""
            End If
            ReadParameterDW(741, 0, 1, tb_Statuswort.Text)
            ReadParameterDW(743, 0, 100, txt_Type_Power_FC.Text)
            ReadParameterDW(744, 0, 1, txt_Type_Version_FC.Text)
            ReadParameterDW(728, 0, 1, txt_Input_Voltage.Text)
            ReadParameterDW(736, 0, 1, txt_Middle_Voltage.Text)
            ReadParameterDW(722, 0, 1, txt_Output_Voltage.Text)
            ReadParameterDW(732, 0, 10, txt_Current_Phase_U.Text)
            ReadParameterDW(733, 0, 10, txt_Current_Phase_V.Text)
            ReadParameterDW(734, 0, 10, txt_Current_Phase_W.Text)
            ReadParameterDW(750, 0, 1, txt_Stat_Overcurrent.Text)
            ReadParameterDW(751, 0, 1, txt_Stat_Overvoltage.Text)
            ReadParameterDW(752, 0, 1, txt_Stat_Netzfehler.Text)
            ReadParameterDW(753, 0, 1, txt_Stat_Overtemp.Text)
            ReadParameterDW(754, 0, 1, txt_Stat_loose_Parameter.Text)
            ReadParameterDW(755, 0, 1, txt_Stat_system_fault.Text)
            ReadParameterDW(756, 0, 1, txt_Stat_Time_out.Text)
            ReadParameterDW(757, 0, 1, txt_Stat_customer_error.Text)
            ' Shows the motor wiring text that the settings group last wrote into
            ' txt_IW_ParA_M_Motorschaltung, which may come from an earlier tick. The 0 written
            ' first is always overwritten by the next line.
            txt_IW_PME_Star_Delta_Wiring.Text = 0
            txt_IW_PME_Star_Delta_Wiring.Text = txt_IW_ParA_M_Motorschaltung.Text
            txt_Prog_FC_Version.Text = Type_of_FC
            ' Each tb_613_N box receives index N − 1; for example tb_613_20 holds index 19.
            ReadParameterDW(613, 19, 1000, tb_613_20.Text)
            ReadParameterDW(613, 20, 1000, tb_613_21.Text)
            ReadParameterDW(613, 21, 1000, tb_613_22.Text)
            ReadParameterDW(613, 22, 1000, tb_613_23.Text)
            ReadParameterDW(613, 23, 1000, tb_613_24.Text)
            ReadParameterDW(613, 24, 1000, tb_613_25.Text)
            ReadParameterDW(613, 25, 1000, tb_613_26.Text)
            ReadParameterDW(613, 26, 1000, tb_613_27.Text)
            ReadParameterDW(613, 27, 1000, tb_613_28.Text)
            ReadParameterDW(613, 28, 1000, tb_613_29.Text)
            ReadParameterDW(613, 29, 1000, tb_Drehung_1_10P_Hub.Text)
            ReadParameterDW(613, 30, 1000, tb_Drehung_11_20P_Hub.Text)
            ReadParameterDW(613, 31, 1000, tb_Drehung_21_30P_Hub.Text)
            ReadParameterDW(613, 32, 1000, tb_Drehung_31_40P_Hub.Text)
            ReadParameterDW(613, 33, 1000, tb_Drehung_41_50P_Hub.Text)
            ReadParameterDW(613, 34, 1000, tb_Drehung_51_60P_Hub.Text)
            ReadParameterDW(613, 35, 1000, tb_Drehung_61_70P_Hub.Text)
            ReadParameterDW(613, 36, 1000, tb_Drehung_71_80P_Hub.Text)
            ReadParameterDW(613, 37, 1000, tb_Drehung_81_90P_Hub.Text)
            ReadParameterDW(613, 38, 1000, tb_Drehung_91_100P_Hub.Text)
            ReadParameterDW(613, 39, 1000, tb_Betriebsstunden_EPS.Text)
            ReadParameterDW(613, 40, 1000, tb_Betriebstunden_in_Betrieb.Text)
            ReadParameterDW(613, 41, 1000, tb_Anzahl_Umdrehungen_1000.Text)
            ReadParameterDW(613, 42, 1000, tb_Anzahl_Umdrehungen_10000000.Text)
            ReadParameterDW(613, 43, 1000, tb_Reserve44.Text)
            ReadParameterDW(613, 44, 1000, tb_Anzahl_Pos_Eingefahren_erreicht.Text)
            ReadParameterDW(613, 45, 1000, tb_Anzahl_Pos_Ausgefahren_erreicht.Text)
            ReadParameterDW(613, 46, 1000, tb_min_Pos_unterschritten.Text)
            ReadParameterDW(613, 47, 1000, tb_max_Pos_ueberschritten.Text)
            ReadParameterDW(613, 48, 1000, tb_Fehlermeldung.Text)
            ReadParameterDW(613, 49, 1000, tb_Serien_Nr_EPS_Can.Text)
            ReadParameterDW(613, 50, 1000, tb_Software_Version_EPS_Can.Text)
            tb_Reserve_52.Text = "0"
            ReadParameterDW(613, 52, 1, tb_Reserve_53.Text)
            ReadParameterDW(613, 53, 1000, tb_Reserve_54.Text)
            ReadParameterDW(613, 54, 1000, tb_TordaRio_Version_Option.Text)
            ReadParameterDW(613, 55, 1000, tb_Offset_absolut_min_Pos.Text)
            ReadParameterDW(613, 56, 1000, tb_Offset_absolut_max_Pos.Text)
            ReadParameterDW(613, 57, 1000, tb_Schaltpunkt_Out1_SC_Pin10.Text)
            ReadParameterDW(613, 58, 1000, tb_Schaltpunkt_Out2_SC_Pin11.Text)
            ReadParameterDW(613, 59, 1000, tb_Schaltpunkt_Relais1_Pin8.Text)
            ReadParameterDW(613, 60, 1000, tb_Schaltpunkt_Relais2_Pin9.Text)
            ReadParameterDW(613, 61, 1000, tb_Analogausgang_Wertebereich.Text)
            ReadParameterDW(613, 62, 1000, tb_Analogausgang_Drehsinn.Text)
            ReadParameterDW(616, 0, 1000, tb_Min_Pos.Text)
            ReadParameterDW(613, 55, 1000, tb_Min_Pos_Offset.Text)
            ReadParameterDW(613, 56, 1000, tb_Max_Pos_Offset.Text)
            ReadParameterDW(615, 0, 1000, tb_Max_Pos.Text)
            tab_Help_was_read = True
        End If
        ''**************************************
        If tab_Welletra_Settings_was_read Then
            ' This group is gated on the Welletra settings having been read once, not on any tab
            ' being active or on ControlWord.Bit0. Since that group runs after this check, the
            ' first tick skips this block and every later tick runs it whatever tab is open.
            If Type_of_FC = 2 Then
                ' For Type_of_FC 2, the bus buttons depend on the status bit worth 8. A value of
                ' 12 gives 12 And 8 = 8, so the buttons stay enabled. A value of 4 gives 0, which
                ' disables them while the bus tab is active. With the tab inactive they are
                ' enabled whatever the status.
                ReadParameterDW(748, 0, 1, tb_Systembus_Status.Text)
                If tab_BusSettings_activ And (Val(tb_Systembus_Status.Text) And 8) = 0 Then
                    cbt_BusPara_Send.Enabled = False
                    cbt_BusPara_Cancel.Enabled = False
                Else
                    cbt_BusPara_Send.Enabled = True
                    cbt_BusPara_Cancel.Enabled = True
                End If

                ' The warning appears only while EM_No_Bus_Module_Show_only_one_time is 0, and the
                ' flag is set to 1 right after it. Nothing in this handler sets it back. The
                ' status text is appended directly after the last sentence of the message.
                If tab_BusSettings_activ And (Val(tb_Systembus_Status.Text) And 8) = 0 And EM_No_Bus_Module_Show_only_one_time = 0 _
                    And cb_Bus_Controlled.Checked = True Then

                    MsgBox("No Field Bus Module is detected !" & vbNewLine & vbNewLine & "Please check the internal connection !" & tb_Systembus_Status.Text)
                    EM_No_Bus_Module_Show_only_one_time = 1
                End If
            End If
            If Type_of_FC = 5 Then
                ' Type_of_FC 5 reads a different status parameter and uses a threshold instead of
                ' a bit. Values below 1536 disable the bus buttons while the tab is active and can
                ' raise the same one-time warning.
                ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)
                If tab_BusSettings_activ And (Val(tb_Systembus_Status.Text) < 1536) Then
                    cbt_BusPara_Send.Enabled = False
                    cbt_BusPara_Cancel.Enabled = False
                Else
                    cbt_BusPara_Send.Enabled = True
                    cbt_BusPara_Cancel.Enabled = True
                End If

                If tab_BusSettings_activ And (Val(tb_Systembus_Status.Text) < 1536) And EM_No_Bus_Module_Show_only_one_time = 0 _
                    And cb_Bus_Controlled.Checked = True Then

                    MsgBox("No Field Bus Module is detected !" & vbNewLine & vbNewLine & "Please check the internal connection !" & tb_Systembus_Status.Text)
                    EM_No_Bus_Module_Show_only_one_time = 1
                End If
            End If

            ' For Type_of_FC 2 the address and baud rate combos are refreshed only when
            ' bus-controlled with cb_PROFIBUS checked. For type 5, a status from 1536 up to 5375
            ' hides all of these controls instead. Outside both cases their visibility is left as
            ' it was.
            If tab_BusSettings_activ And ((Type_of_FC = 2 And cb_Bus_Controlled.Checked = True And cb_PROFIBUS.Checked = True) Or (Type_of_FC = 5 And Val(tb_Systembus_Status.Text) >= 1536 And Val(tb_Systembus_Status.Text) < 5376)) Then
                If Type_of_FC = 2 Then
                    ' The read value goes straight into SelectedIndex, so the item order of each
                    ' combo must follow the drive's codes. An index beyond the item list raises an
                    ' error and ends the tick.
                    ReadParameterDW(180, 0, 1, cb_IW_Bus_Adress.SelectedIndex)
                    ReadParameterDW(181, 0, 1, cb_IW_Bus_BaudRate.SelectedIndex)
                    lbl_BusAdress.Visible = True
                    cb_IW_Bus_Adress.Visible = True
                    cb_BusAdress.Visible = False
                    lbl_Bus_BaudRate.Visible = True
                    cb_IW_Bus_BaudRate.Visible = True
                    cb_Bus_BaudRate.Visible = False
                    lbl_Bus_BaudRate.Visible = True
                End If
                If Type_of_FC = 5 Then
                    lbl_BusAdress.Visible = False
                    cb_IW_Bus_Adress.Visible = False
                    cb_BusAdress.Visible = False
                    lbl_Bus_BaudRate.Visible = False
                    cb_IW_Bus_BaudRate.Visible = False
                    cb_Bus_BaudRate.Visible = False
                End If
            End If

            ' Setpoint and actual-value mappings: type 2 keeps all three in one parameter at
            ' indexes 0, 4 and 8, while type 5 uses three consecutive parameters. Any other
            ' Type_of_FC leaves these combos unchanged.
            If Type_of_FC = 2 Then
                ReadParameterDW(546, 0, 1, cb_IW_Bus_Setpoint1.SelectedIndex)
            Else
                If Type_of_FC = 5 Then
                    ReadParameterDW(546, 0, 1, cb_IW_Bus_Setpoint1.SelectedIndex)
                End If
            End If

            If Type_of_FC = 2 Then
                ReadParameterDW(546, 4, 1, cb_IW_Bus_Setpoint2.SelectedIndex)
            Else
                If Type_of_FC = 5 Then
                    ReadParameterDW(547, 0, 1, cb_IW_Bus_Setpoint2.SelectedIndex)
                End If
            End If
            If Type_of_FC = 2 Then
                ReadParameterDW(546, 8, 1, cb_IW_Bus_Setpoint3.SelectedIndex)
            Else
                If Type_of_FC = 5 Then
                    ReadParameterDW(548, 0, 1, cb_IW_Bus_Setpoint3.SelectedIndex)
                End If
            End If
            If Type_of_FC = 2 Then
                ReadParameterDW(543, 0, 1, cb_IW_Actual_Bus_Value1.SelectedIndex)
            Else
                If Type_of_FC = 5 Then
                    ReadParameterDW(543, 0, 1, cb_IW_Actual_Bus_Value1.SelectedIndex)
                End If
            End If
            If Type_of_FC = 2 Then
                ReadParameterDW(543, 4, 1, cb_IW_Actual_Bus_Value2.SelectedIndex)
            Else
                If Type_of_FC = 5 Then
                    ReadParameterDW(544, 0, 1, cb_IW_Actual_Bus_Value2.SelectedIndex)
                End If
            End If
            If Type_of_FC = 2 Then
                ReadParameterDW(543, 8, 1, cb_IW_Actual_Bus_Value3.SelectedIndex)
            Else
                If Type_of_FC = 5 Then
                    ReadParameterDW(545, 0, 1, cb_IW_Actual_Bus_Value3.SelectedIndex)
                End If
            End If

            ' These reads run for every drive type whenever the group runs.
            ReadParameterDW(481, 8, 1, cb_IW_Function_Statusword_Bit10.SelectedIndex)
            ReadParameterDW(481, 9, 1, cb_IW_Function_Statusword_Bit13.SelectedIndex)
            ReadParameterDW(509, 0, 1, cb_IW_Source_Controlword.SelectedIndex)
            ReadParameterDW(560, 0, 1, txt_IW_ParA_SpeicherMode_BP.Text)
            If Type_of_FC = 2 And cb_Bus_Controlled.Checked = True Then
                ReadParameterDW(170, 0, 1, tb_Bus_Actual_Fault.Text)
                ReadParameterDW(170, 1, 1, tb_Bus_last_Fault.Text)
                ReadParameterDW(173, 0, 1, tb_Bus_Unit_Status.Text)
                ReadParameterDW(174, 0, 1, tb_Bus_Unit_Status_Digital_Inputs.Text)
                ReadParameterDW(176, 1, 1, tb_bus_Control_Word.Text)
                ReadParameterDW(176, 2, 1, tb_bus_Setpoint1.Text)
                ReadParameterDW(176, 3, 1, tb_bus_Setpoint2.Text)
                ReadParameterDW(176, 4, 1, tb_bus_Setpoint3.Text)
                ReadParameterDW(177, 1, 1, tb_bus_Status_Word.Text)
                ReadParameterDW(177, 2, 1, tb_bus_actual_val1.Text)
                ReadParameterDW(177, 3, 1, tb_bus_actual_val2.Text)
                ReadParameterDW(177, 4, 1, tb_bus_actual_val3.Text)
                ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)
                If Type_of_FC = 2 And cb_Bus_Controlled.Checked = True And cb_PROFINET.Checked = True Then
                    ReadParameterDW(185, 0, 1, tb_IP_1.Text)
                    ReadParameterDW(185, 1, 1, tb_IP_2.Text)
                    ReadParameterDW(185, 2, 1, tb_IP_3.Text)
                    ReadParameterDW(185, 3, 1, tb_IP_4.Text)
                    ReadParameterDW(186, 0, 1, tb_Sub_Net_1.Text)
                    ReadParameterDW(186, 1, 1, tb_Sub_Net_2.Text)
                    ReadParameterDW(186, 2, 1, tb_Sub_Net_3.Text)
                    ReadParameterDW(186, 3, 1, tb_Sub_Net_4.Text)
                    ' The set-address boxes are filled from the drive only once. After that
                    ' read_param_160_161 stays True, so later ticks leave those boxes as the user
                    ' edits them. The type 5 path below shares the same flag, so whichever path
                    ' runs first fills them.
                    If read_param_160_161 = False Then
                        ReadParameterDW(160, 0, 1, tb_ip_set_1.Text)
                        ReadParameterDW(160, 1, 1, tb_ip_set_2.Text)
                        ReadParameterDW(160, 2, 1, tb_ip_set_3.Text)
                        ReadParameterDW(160, 3, 1, tb_ip_set_4.Text)

                        ReadParameterDW(161, 0, 1, tb_Sub_Net_Set_1.Text)
                        ReadParameterDW(161, 1, 1, tb_Sub_Net_Set_2.Text)
                        ReadParameterDW(161, 2, 1, tb_Sub_Net_Set_3.Text)
                        ReadParameterDW(161, 3, 1, tb_Sub_Net_Set_4.Text)
                        read_param_160_161 = True
                    End If
                End If
            End If
            ' For Type_of_FC 5, the four bus fault and unit status rows are hidden. The control
            ' and status words come from parameters 740 and 741 instead of 176 and 177.
            If Type_of_FC = 5 Then
                Label82.Visible = False
                tb_Bus_Actual_Fault.Visible = False
                Label83.Visible = False
                tb_Bus_last_Fault.Visible = False
                Label84.Visible = False
                tb_Bus_Unit_Status.Visible = False
                Label85.Visible = False
                tb_Bus_Unit_Status_Digital_Inputs.Visible = False
                ReadParameterDW(740, 0, 1, tb_bus_Control_Word.Text)
                ReadParameterDW(740, 1, 1, tb_bus_Setpoint1.Text)
                ReadParameterDW(740, 2, 1, tb_bus_Setpoint2.Text)
                ReadParameterDW(740, 3, 1, tb_bus_Setpoint3.Text)
                ReadParameterDW(741, 0, 1, tb_bus_Status_Word.Text)
                ReadParameterDW(741, 1, 1, tb_bus_actual_val1.Text)
                ReadParameterDW(741, 2, 1, tb_bus_actual_val2.Text)
                ReadParameterDW(741, 3, 1, tb_bus_actual_val3.Text)
                ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)


                ' Status values from 5376 to 5631 hide the address and baud rate controls and read
                ' the same IP and subnet parameters as the type 2 path.
                If Type_of_FC = 5 And (Val(tb_Systembus_Status.Text) >= 5376 And Val(tb_Systembus_Status.Text) <= 5631) Then 'IO-Link
                    lbl_BusAdress.Visible = False
                    cb_IW_Bus_Adress.Visible = False
                    cb_BusAdress.Visible = False
                    lbl_Bus_BaudRate.Visible = False
                    cb_IW_Bus_BaudRate.Visible = False
                    cb_Bus_BaudRate.Visible = False
                    ReadParameterDW(185, 0, 1, tb_IP_1.Text)
                    ReadParameterDW(185, 1, 1, tb_IP_2.Text)
                    ReadParameterDW(185, 2, 1, tb_IP_3.Text)
                    ReadParameterDW(185, 3, 1, tb_IP_4.Text)
                    ReadParameterDW(186, 0, 1, tb_Sub_Net_1.Text)
                    ReadParameterDW(186, 1, 1, tb_Sub_Net_2.Text)
                    ReadParameterDW(186, 2, 1, tb_Sub_Net_3.Text)
                    ReadParameterDW(186, 3, 1, tb_Sub_Net_4.Text)
                    If read_param_160_161 = False Then
                        ReadParameterDW(160, 0, 1, tb_ip_set_1.Text)
                        ReadParameterDW(160, 1, 1, tb_ip_set_2.Text)
                        ReadParameterDW(160, 2, 1, tb_ip_set_3.Text)
                        ReadParameterDW(160, 3, 1, tb_ip_set_4.Text)

                        ReadParameterDW(161, 0, 1, tb_Sub_Net_Set_1.Text)
                        ReadParameterDW(161, 1, 1, tb_Sub_Net_Set_2.Text)
                        ReadParameterDW(161, 2, 1, tb_Sub_Net_Set_3.Text)
                        ReadParameterDW(161, 3, 1, tb_Sub_Net_Set_4.Text)
                        read_param_160_161 = True
                    End If
                End If
            End If

            ' Splits the control word into sixteen 0/1 boxes, testing bit n with mask 2^n.
            ' Example: 1151 is 1024 + 127, so B0 to B6 and B10 show 1. Val gives 0 for empty or
            ' non-numeric text, which clears every box. A negative value such as -1 sets all
            ' sixteen.
            If (Val(tb_bus_Control_Word.Text) And 1) <> 0 Then tb_Bus_CW_B0.Text = 1 Else tb_Bus_CW_B0.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 2) <> 0 Then tb_Bus_CW_B1.Text = 1 Else tb_Bus_CW_B1.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 4) <> 0 Then tb_Bus_CW_B2.Text = 1 Else tb_Bus_CW_B2.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 8) <> 0 Then tb_Bus_CW_B3.Text = 1 Else tb_Bus_CW_B3.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 16) <> 0 Then tb_Bus_CW_B4.Text = 1 Else tb_Bus_CW_B4.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 32) <> 0 Then tb_Bus_CW_B5.Text = 1 Else tb_Bus_CW_B5.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 64) <> 0 Then tb_Bus_CW_B6.Text = 1 Else tb_Bus_CW_B6.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 128) <> 0 Then tb_Bus_CW_B7.Text = 1 Else tb_Bus_CW_B7.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 256) <> 0 Then tb_Bus_CW_B8.Text = 1 Else tb_Bus_CW_B8.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 512) <> 0 Then tb_Bus_CW_B9.Text = 1 Else tb_Bus_CW_B9.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 1024) <> 0 Then tb_Bus_CW_B10.Text = 1 Else tb_Bus_CW_B10.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 2048) <> 0 Then tb_Bus_CW_B11.Text = 1 Else tb_Bus_CW_B11.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 4096) <> 0 Then tb_Bus_CW_B12.Text = 1 Else tb_Bus_CW_B12.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 8192) <> 0 Then tb_Bus_CW_B13.Text = 1 Else tb_Bus_CW_B13.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 16384) <> 0 Then tb_Bus_CW_B14.Text = 1 Else tb_Bus_CW_B14.Text = 0
            If (Val(tb_bus_Control_Word.Text) And 32768) <> 0 Then tb_Bus_CW_B15.Text = 1 Else tb_Bus_CW_B15.Text = 0

            ' Same split for the status word, with the same masks.
            If (Val(tb_bus_Status_Word.Text) And 1) <> 0 Then tb_Bus_SW_B0.Text = 1 Else tb_Bus_SW_B0.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 2) <> 0 Then tb_Bus_SW_B1.Text = 1 Else tb_Bus_SW_B1.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 4) <> 0 Then tb_Bus_SW_B2.Text = 1 Else tb_Bus_SW_B2.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 8) <> 0 Then tb_Bus_SW_B3.Text = 1 Else tb_Bus_SW_B3.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 16) <> 0 Then tb_Bus_SW_B4.Text = 1 Else tb_Bus_SW_B4.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 32) <> 0 Then tb_Bus_SW_B5.Text = 1 Else tb_Bus_SW_B5.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 64) <> 0 Then tb_Bus_SW_B6.Text = 1 Else tb_Bus_SW_B6.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 128) <> 0 Then tb_Bus_SW_B7.Text = 1 Else tb_Bus_SW_B7.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 256) <> 0 Then tb_Bus_SW_B8.Text = 1 Else tb_Bus_SW_B8.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 512) <> 0 Then tb_Bus_SW_B9.Text = 1 Else tb_Bus_SW_B9.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 1024) <> 0 Then tb_Bus_SW_B10.Text = 1 Else tb_Bus_SW_B10.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 2048) <> 0 Then tb_Bus_SW_B11.Text = 1 Else tb_Bus_SW_B11.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 4096) <> 0 Then tb_Bus_SW_B12.Text = 1 Else tb_Bus_SW_B12.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 8192) <> 0 Then tb_Bus_SW_B13.Text = 1 Else tb_Bus_SW_B13.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 16384) <> 0 Then tb_Bus_SW_B14.Text = 1 Else tb_Bus_SW_B14.Text = 0
            If (Val(tb_bus_Status_Word.Text) And 32768) <> 0 Then tb_Bus_SW_B15.Text = 1 Else tb_Bus_SW_B15.Text = 0

            ' Live monitor for the parameter chosen in the three _BP up-downs, refreshed on every
            ' tick this group runs.
            ReadParameterDW(Convert.ToInt32(nud_PME_Parameter_Adresse_BP.Value), Convert.ToInt32(nud_PME_Parameter_Subadresse_BP.Value), Convert.ToInt32(nud_PME_Parameter_Faktor_BP.Value), txt_IW_Parameter_Wert_BP.Text)
            tab_BusSettings_was_read = True
        End If
        ''**************************************
        If tab_Welletra_Settings_activ And Not ControlWord.Bit0 Then
            ReadParameterDW(616, 0, 1000, txt_IW_ParA_min_Pos.Text)
            ReadParameterDW(615, 0, 1000, txt_IW_ParA_max_Pos.Text)
            ReadParameterDW(301, 0, 1, txt_IW_ParA_Rotation_A_B.Text)
            ReadParameterDW(104, 0, 10, txt_IW_ParA_min_Frequenz.Text)
            ReadParameterDW(105, 0, 10, txt_IW_ParA_max_Frequenz.Text)
            ReadParameterDW(112, 0, 1, txt_IW_ParA_Drehmoment.Text)
            ReadParameterDW(201, 0, 10, txt_IW_ParA_M_Nennfrequenz.Text)
            ReadParameterDW(202, 0, 1, txt_IW_ParA_M_Nenndrehzahl.Text)
            ReadParameterDW(203, 0, 10, txt_IW_ParA_M_Nennstrom.Text)
            ReadParameterDW(204, 0, 1, txt_IW_ParA_M_Nennspannung.Text)
            ReadParameterDW(205, 0, 100, txt_IW_ParA_M_Nennleistung.Text)
            ReadParameterDW(206, 0, 100, txt_IW_ParA_M_cos_phi.Text)

            ' As with the identification code, the wiring code is used as an item index, and the
            ' matching combo text is shown.
            ReadParameterDW(207, 0, 1, locvalue)
            txt_IW_ParA_M_Motorschaltung.Text = cbo_ParA_M_Motorschaltung.Items(locvalue).ToString

            ReadParameterDW(208, 0, 100, txt_IW_ParA_M_Stator_Widerstand.Text)
            ReadParameterDW(607, 2, 1, txt_IW_ParA_G_Uebersetzung.Text)
            ReadParameterDW(608, 2, 1, txt_IW_ParA_G_Untersetzung.Text)
            ReadParameterDW(607, 1, 1, txt_IW_ParA_Geber_Motor_Uebersetzung.Text)
            ReadParameterDW(608, 1, 1, txt_IW_ParA_Geber_Motor_Untersetzung.Text)

            ReadParameterDW(220, 0, 1, locvalue)
            txt_IW_ParA_Motor_Parameteridentifikation.Text = cbo_ParA_Motor_Parameteridentifikation.Items(locvalue).ToString
            ReadParameterDW(560, 0, 1, txt_IW_ParA_SpeicherMode.Text)
            ReadParameterDW(613, 55, 1000, txt_IW_ParA_min_Pos_Offset.Text)
            ReadParameterDW(613, 56, 1000, txt_IW_ParA_max_Pos_Offset.Text)

            ' Working limits inside the raw limits: the minimum is raised by its offset and the
            ' maximum lowered by its offset. Example: min 0 with offset 5 gives 5, and max 300
            ' with offset 10 gives 290. The cylinder bar is scaled between these two values.
            txt_CS_IW_ParA_min_Pos.Text = Val(txt_IW_ParA_min_Pos.Text) + Val(txt_IW_ParA_min_Pos_Offset.Text)
            txt_CS_IW_ParA_max_Pos.Text = Val(txt_IW_ParA_max_Pos.Text) - Val(txt_IW_ParA_max_Pos_Offset.Text)

            ReadParameterDW(555, 0, 1, txt_IW_ParA_Bremsenwiderstand_Chopper.Text)
            ReadParameterDW(556, 0, 1, txt_IW_ParA_Bremsenwiderstand_Wert.Text)
            ReadParameterDW(557, 0, 100, txt_IW_ParA_Bremsenwiderstand_Leistung.Text)
            tab_Welletra_Settings_was_read = True
        End If

        ' Setpoint and actual position, speed, current and digital I/O are read on every tick,
        ' whatever the tab flags or ControlWord.Bit0.
        ReadParameterDW(602, 0, 1000, txt_SP_Position.Text)
        Add_Offset(txt_SP_Position.Text)
        ReadParameterDW(601, 0, 1000, txt_IW_Position.Text)
        Add_Offset(txt_IW_Position.Text)
        ReadParameterDW(717, 0, 1, txt_IW_Drehzahl.Text)

        ' Speed is shown as a magnitude, and anything at or below 3 becomes 0. So -2 gives 2 and
        ' then 0, while -120 gives 120.
        If Val(txt_IW_Drehzahl.Text) < 0 Then txt_IW_Drehzahl.Text = -CDbl(txt_IW_Drehzahl.Text)
        If Val(txt_IW_Drehzahl.Text) <= 3 Then txt_IW_Drehzahl.Text = 0

        If All_values_read > 0.8 Then
            Dim locspeed As Double
            ' Output speed is rpm ÷ 60 ÷ Uebersetzung × Untersetzung, truncated by Int. Example:
            ' 1440 rpm with 10 and 4 gives 24 ÷ 10 × 4 = 9.6, shown as 9. Like the customer block,
            ' this is skipped on the first pass.
            locspeed = Int(CDbl(txt_IW_Drehzahl.Text) / 60 / CDbl(txt_IW_ParA_G_Uebersetzung.Text) * CDbl(txt_IW_ParA_G_Untersetzung.Text))
            If locspeed < 0 Then locspeed = -1 * locspeed
            ' After Int and the sign flip, locspeed is a whole number of at least 0, so this step
            ' only turns a result of exactly 1 into 0.
            If (locspeed <= 1 And locspeed > 0) Or (locspeed >= -1 And locspeed < 0) Then
                locspeed = 0
            End If
            txt_IW_Geschwindigkeit.Text = locspeed
        End If
        ReadParameterDW(719, 0, 10, txt_IW_Motorstrom.Text)
        ReadParameterDW(720, 0, 10, txt_IW_Motorstrom_DM.Text)
        ReadParameterDW(708, 0, 1, txt_IW_Digitale_Eingaenge.Text)
        ReadParameterDW(711, 0, 1, txt_IW_Digitale_Ausgaenge.Text)
        ReadParameterDW(509, 0, 1, cb_IW_Source_Controlword.SelectedIndex)
        ' Takes the low eight bits of the input and output words, from mask 1 for DIN1/DOUT1 up to
        ' mask 128 for DIN8/DOUT8. Example: inputs 37 = 32 + 4 + 1 set DIN6, DIN3 and DIN1. Bits
        ' above 128 are not shown.
        If (Val(txt_IW_Digitale_Eingaenge.Text) And 128) <> 0 Then txt_IW_Digitale_Eingaenge_DIN8.Text = 1 Else txt_IW_Digitale_Eingaenge_DIN8.Text = 0
        If (Val(txt_IW_Digitale_Eingaenge.Text) And 64) <> 0 Then txt_IW_Digitale_Eingaenge_DIN7.Text = 1 Else txt_IW_Digitale_Eingaenge_DIN7.Text = 0
        If (Val(txt_IW_Digitale_Eingaenge.Text) And 32) <> 0 Then txt_IW_Digitale_Eingaenge_DIN6.Text = 1 Else txt_IW_Digitale_Eingaenge_DIN6.Text = 0
        If (Val(txt_IW_Digitale_Eingaenge.Text) And 16) <> 0 Then txt_IW_Digitale_Eingaenge_DIN5.Text = 1 Else txt_IW_Digitale_Eingaenge_DIN5.Text = 0
        If (Val(txt_IW_Digitale_Eingaenge.Text) And 8) <> 0 Then txt_IW_Digitale_Eingaenge_DIN4.Text = 1 Else txt_IW_Digitale_Eingaenge_DIN4.Text = 0
        If (Val(txt_IW_Digitale_Eingaenge.Text) And 4) <> 0 Then txt_IW_Digitale_Eingaenge_DIN3.Text = 1 Else txt_IW_Digitale_Eingaenge_DIN3.Text = 0
        If (Val(txt_IW_Digitale_Eingaenge.Text) And 2) <> 0 Then txt_IW_Digitale_Eingaenge_DIN2.Text = 1 Else txt_IW_Digitale_Eingaenge_DIN2.Text = 0
        If (Val(txt_IW_Digitale_Eingaenge.Text) And 1) <> 0 Then txt_IW_Digitale_Eingaenge_DIN1.Text = 1 Else txt_IW_Digitale_Eingaenge_DIN1.Text = 0
        If (Val(txt_IW_Digitale_Ausgaenge.Text) And 128) <> 0 Then txt_IW_Digitale_Ausgaenge_DOUT8.Text = 1 Else txt_IW_Digitale_Ausgaenge_DOUT8.Text = 0
        If (Val(txt_IW_Digitale_Ausgaenge.Text) And 64) <> 0 Then txt_IW_Digitale_Ausgaenge_DOUT7.Text = 1 Else txt_IW_Digitale_Ausgaenge_DOUT7.Text = 0
        If (Val(txt_IW_Digitale_Ausgaenge.Text) And 32) <> 0 Then txt_IW_Digitale_Ausgaenge_DOUT6.Text = 1 Else txt_IW_Digitale_Ausgaenge_DOUT6.Text = 0
        If (Val(txt_IW_Digitale_Ausgaenge.Text) And 16) <> 0 Then txt_IW_Digitale_Ausgaenge_DOUT5.Text = 1 Else txt_IW_Digitale_Ausgaenge_DOUT5.Text = 0
        If (Val(txt_IW_Digitale_Ausgaenge.Text) And 8) <> 0 Then txt_IW_Digitale_Ausgaenge_DOUT4.Text = 1 Else txt_IW_Digitale_Ausgaenge_DOUT4.Text = 0
        If (Val(txt_IW_Digitale_Ausgaenge.Text) And 4) <> 0 Then txt_IW_Digitale_Ausgaenge_DOUT3.Text = 1 Else txt_IW_Digitale_Ausgaenge_DOUT3.Text = 0
        If (Val(txt_IW_Digitale_Ausgaenge.Text) And 2) <> 0 Then txt_IW_Digitale_Ausgaenge_DOUT2.Text = 1 Else txt_IW_Digitale_Ausgaenge_DOUT2.Text = 0
        If (Val(txt_IW_Digitale_Ausgaenge.Text) And 1) <> 0 Then txt_IW_Digitale_Ausgaenge_DOUT1.Text = 1 Else txt_IW_Digitale_Ausgaenge_DOUT1.Text = 0
        ' Clears both out-of-range latches and hides CB_Bigger_Range in two cases. Either the box
        ' is checked, a latch is set, and the position lies strictly between
        ' Save_txt_IW_Para_min_pos and Save_txt_IW_Para_max_pos. Or the box is unchecked and the
        ' current error text matches none of the listed forms. Clearing here lets the enabling
        ' step later in this tick turn the jog buttons back on.
        If (CB_Bigger_Range.Checked = True And ((CDbl(txt_IW_Position.Text) > Save_txt_IW_Para_min_pos) And (CDbl(txt_IW_Position.Text) < Save_txt_IW_Para_max_pos)) And (Out_Of_Pos_High = 1 Or Out_Of_Pos_Low = 1)) Or
            (CB_Bigger_Range.Checked = False And (txt_IW_Stoerung_aktuell.Text <> "147" And txt_IW_Stoerung_aktuell.Text <> "14,7" And txt_IW_Stoerung_aktuell.Text <> "148" And txt_IW_Stoerung_aktuell.Text <> "14,8")) Then
            CB_Bigger_Range.Checked = False
            CB_Bigger_Range.Visible = False
            Out_Of_Pos_High = 0
            Out_Of_Pos_Low = 0
        End If
        ' Bus output word 17 (16 + 1) shows the running picture and hides the ready picture, while
        ' 1 alone shows only the ready picture. The switch-on block picture is hidden only when
        ' the port is open and the reason value is 0. Drive types other than 2 and 5 leave all
        ' three pictures unchanged.
        If Type_of_FC = 2 Then
            ReadParameterDW(700, 0, 10, txt_IW_Error.Text)
            ReadParameterDW(700, 1, 10, txt_IW_Warning.Text)
            ReadParameterDW(700, 2, 10, txt_IW_Reason_not_to_start.Text)
            ReadParameterDW(741, 4, 1, txt_IW_Bus_Out_5.Text)
            If sp_ComConnection.IsOpen = True And (Val(txt_IW_Bus_Out_5.Text) And 16) <> 0 Then
                PB_FU_laeuft.Visible = True
            Else
                PB_FU_laeuft.Visible = False
            End If
            If sp_ComConnection.IsOpen = True And (Val(txt_IW_Bus_Out_5.Text) And 1) <> 0 And (Val(txt_IW_Bus_Out_5.Text) And 16) = 0 Then 'READY
                PB_Einschaltbereit.Visible = True
            Else
                PB_Einschaltbereit.Visible = False
            End If
            If sp_ComConnection.IsOpen = True And Val(txt_IW_Reason_not_to_start.Text) = 0 Then
                PB_Einschaltsperre.Visible = False
            Else
                PB_Einschaltsperre.Visible = True
            End If
        End If

        ' Same reads and picture logic as the Type_of_FC 2 block above.
        If Type_of_FC = 5 Then
            ReadParameterDW(700, 0, 10, txt_IW_Error.Text)
            ReadParameterDW(700, 1, 10, txt_IW_Warning.Text)
            ReadParameterDW(700, 2, 10, txt_IW_Reason_not_to_start.Text)
            ReadParameterDW(741, 4, 1, txt_IW_Bus_Out_5.Text)
            If sp_ComConnection.IsOpen = True And (Val(txt_IW_Bus_Out_5.Text) And 16) <> 0 Then
                PB_FU_laeuft.Visible = True
            Else
                PB_FU_laeuft.Visible = False
            End If
            If sp_ComConnection.IsOpen = True And (Val(txt_IW_Bus_Out_5.Text) And 1) <> 0 And (Val(txt_IW_Bus_Out_5.Text) And 16) = 0 Then 'READY
                PB_Einschaltbereit.Visible = True
            Else
                PB_Einschaltbereit.Visible = False
            End If
            If sp_ComConnection.IsOpen = True And Val(txt_IW_Reason_not_to_start.Text) = 0 Then
                PB_Einschaltsperre.Visible = False
            Else
                PB_Einschaltsperre.Visible = True
            End If

        End If

        'Cylinder
        locpoint.X = pb_CylinderMove.Location.X

        ' Above the raw maximum the bar's top reaches pb_Scaling's top, and below the raw minimum
        ' it collapses to pb_Cylinder's top. In between, it is scaled over 325 pixels between the
        ' working limits. These two tests use the raw limits, while the scaling uses the offset
        ' limits.
        If CDbl(txt_IW_ParA_max_Pos.Text) < CDbl(txt_IW_Position.Text) Then
            locpoint.Y = pb_Scaling.Location.Y
        ElseIf CDbl(txt_IW_ParA_min_Pos.Text) > CDbl(txt_IW_Position.Text) Then
            locpoint.Y = pb_Cylinder.Location.Y
        Else

            ' A zero product, from a zero position or equal working limits, temporarily sets the
            ' position to 0.0001. That only changes the product when the span is non-zero, and the
            ' text is set back to 0 afterwards. With equal limits the bar keeps zero height.
            If (CDbl(txt_CS_IW_ParA_max_Pos.Text) - CDbl(txt_CS_IW_ParA_min_Pos.Text)) * CDbl(txt_IW_Position.Text) = 0 Then
                txt_IW_Position.Text = 0.0001
            End If
            If (CDbl(txt_CS_IW_ParA_max_Pos.Text) - CDbl(txt_CS_IW_ParA_min_Pos.Text)) * CDbl(txt_IW_Position.Text) <> 0 Then
                ' Example: working limits 5 and 290 with position 147.5 give 142.5 ÷ 285 = 0.5.
                ' The top then sits 162.5 pixels above pb_Cylinder, rounded to a whole pixel when
                ' stored in the Point.
                locpoint.Y = pb_Cylinder.Location.Y - (((CDbl(txt_IW_Position.Text) - CDbl(txt_CS_IW_ParA_min_Pos.Text)) / (CDbl(txt_CS_IW_ParA_max_Pos.Text) - CDbl(txt_CS_IW_ParA_min_Pos.Text))) * 325)
            Else
                locpoint.Y = pb_Cylinder.Location.Y
            End If

            If CDbl(txt_IW_Position.Text) = 0.0001 Then
                txt_IW_Position.Text = 0
            End If
        End If

        ' The bar is moved first, then resized to keep its width, with a height of
        ' pb_Cylinder.Location.Y minus the new top. So its bottom edge stays at the cylinder's
        ' top; for example, a top 162 pixels higher gives height 162.
        pb_CylinderMove.Location = locpoint
        szselected = pb_CylinderMove.Size
        locpoint.X = szselected.Width
        locpoint.Y = pb_Cylinder.Location.Y - locpoint.Y
        pb_CylinderMove.Size = locpoint
        ' Polling resumes here. The steps below run with the timer enabled, which is why the
        ' first-pass check switches it off again before showing its message box.
        tim_RefreshValues.Enabled = True

        '*****IO - Tab configuration

        If All_values_read < 0.5 Then
            'checking if rs485 failure has occured - when power is removed and started again while the program is running
            ReadParameterDW(613, 43, 1000, tb_Reserve44.Text)
            ' On the first pass, a nonzero index 43 of parameter 613 stops the timer, shows the
            ' message and ends the whole process with End.
            If tb_Reserve44.Text <> "0" Then
                tim_RefreshValues.Enabled = False
                MsgBox("Please remove power from drive before you start the program again!!" & vbNewLine & _
                       vbNewLine & _
                       "The program will be stopped now.")
                End
            End If

            ' The option values are read into variables rather than boxes and passed to
            ' calculate_value_to_option. The tab flags are then narrowed, so later ticks read only
            ' the groups whose flags are set again.
            ReadParameterDW(613, 54, 1000, option_value_vfc)
            ReadParameterDW(613, 21, 1000, option_value_vfc_1)
            calculate_value_to_option()
            tab_Com_Config_activ = True
            tab_Customer_Settings_activ = False
            tab_Customer_Advance_Config_activ = False
            tab_Errors_activ = False
            tab_Help_activ = False
            tab_BusSettings_activ = False
            tab_Welletra_Settings_activ = False
        End If
        ' From here on All_values_read stays 1, so the condition below depends only on the port
        ' being open, and the derived-value blocks run on every later tick.
        All_values_read = 1
        ' While the port is open, the send, cancel, factory-setting and encoder reset buttons are
        ' enabled on each tick.
        If sp_ComConnection.IsOpen = True And All_values_read > 0.5 Then
            pb_Connected.Visible = True
            pb_Disconnected.Visible = False
            cbt_CustSett_Send.Enabled = True
            cbt_CustSett_Cancel.Enabled = True
            cbt_CustAdvSett_Send.Enabled = True
            cbt_CustAdvSett_Cancel.Enabled = True
            cbt_CustAdvSett_Send_Special_Parameter_DW.Enabled = True
            cbt_CustAdvSett_Send_Special_Parameter_W.Enabled = True
            cbt_WelletraSett_Send.Enabled = True
            cbt_WelletraSett_Cancel.Enabled = True
            cbt_Werkseinstellung_programmieren.Enabled = True
            cbt_Reset_Encoder.Enabled = True
            pb_Data_Transfer_right_hand.Visible = True
            ' Jog controls are enabled by the same rule as near the top. This also covers a latch
            ' cleared earlier in this same tick, and here the two speed boxes are enabled too.
            If txt_IW_Stoerung_aktuell.Text <> "147" And txt_IW_Stoerung_aktuell.Text <> "14.7" And txt_IW_Stoerung_aktuell.Text <> "148" And txt_IW_Stoerung_aktuell.Text <> "14.8" Then
                If Out_Of_Pos_High = 0 And Out_Of_Pos_Low = 0 Then
                    bt_jog.Enabled = True
                    btnJogLeft.Enabled = True
                    btnJogLeft_slow.Enabled = True
                    btnJogRight.Enabled = True
                    btnJogRight_slow.Enabled = True
                    tb_speed_fast.Enabled = True
                    tb_speed_slow.Enabled = True
                End If
            End If
            Nud_Jog_Position.Enabled = True
            sbSpeed.Enabled = True
        End If
        ' With the port closed both transfer pictures are hidden, so the toggle below does nothing
        ' and the animation stops.
        If sp_ComConnection.IsOpen = False Then
            pb_Data_Transfer_left_hand.Visible = False
            pb_Data_Transfer_right_hand.Visible = False
        End If
        '*****IO - Tab configuration

        If pb_Data_Transfer_left_hand.Visible = True Then
            pb_Data_Transfer_left_hand.Visible = False
            pb_Data_Transfer_right_hand.Visible = True
        ElseIf pb_Data_Transfer_right_hand.Visible = True Then
            pb_Data_Transfer_right_hand.Visible = False
            pb_Data_Transfer_left_hand.Visible = True
        End If

        ' Negative readings are mapped into 0 to 65535 by adding 65536, so -1 becomes 65535, and
        ' the range tests below work on unsigned values.
        ReadParameterDW(999, 0, 1, tb_IW_Type_FC_P999.Text)
        If Val(tb_IW_Type_FC_P999.Text) < 0 Then
            tb_IW_Type_FC_P999.Text = 65536 + Val(tb_IW_Type_FC_P999.Text)
        End If
        ReadParameterDW(744, 0, 1, tb_IW_Type_FC_P744.Text)
        If Val(tb_IW_Type_FC_P744.Text) < 0 Then
            tb_IW_Type_FC_P744.Text = 65536 + Val(tb_IW_Type_FC_P744.Text)
        End If

        ' The drive type text is chosen from two ranges of the P999 value plus exact P744 codes. A
        ' code that matches nothing leaves the previous text. Code 513 gives different text
        ' depending on which range P999 falls in, and in the first range 4609 and 513 give the
        ' same text.
        If (Val(tb_IW_Type_FC_P999.Text) >= 37888 And Val(tb_IW_Type_FC_P999.Text) <= 38079) Or (Val(tb_IW_Type_FC_P999.Text) >= 38656 And Val(tb_IW_Type_FC_P999.Text) <= 38719) Then
            'Type of FC 511E,...
            If Val(tb_IW_Type_FC_P744.Text) = 0 Then
                tb_Type_of_FC.Text = "SK500E (Online)"
                txt_Type_FC_Online.Text = "500E"
            End If
            If Val(tb_IW_Type_FC_P744.Text) = 4096 Then
                tb_Type_of_FC.Text = "SK510/515E (Online)"
                txt_Type_FC_Online.Text = "510/515E"
            End If
            '------------------------------------
            If Val(tb_IW_Type_FC_P744.Text) = 257 Then
                tb_Type_of_FC.Text = "SK520E (Online)"
                txt_Type_FC_Online.Text = "520E"
            End If
            If Val(tb_IW_Type_FC_P744.Text) = 4609 Then
                tb_Type_of_FC.Text = "SK530/535E (Online)"
                txt_Type_FC_Online.Text = "530/535E"
            End If
            '------------------------------------
            If Val(tb_IW_Type_FC_P744.Text) = 513 Then
                tb_Type_of_FC.Text = "SK530/535E (Online)"
                txt_Type_FC_Online.Text = "530/535E"
            End If
            If Val(tb_IW_Type_FC_P744.Text) = 4865 Then
                tb_Type_of_FC.Text = "SK540/545E (Online)"
                txt_Type_FC_Online.Text = "540/545E"
            End If
        End If

        If Val(tb_IW_Type_FC_P999.Text) >= 38144 And Val(tb_IW_Type_FC_P999.Text) <= 38207 Then
            'Type of FC 51.3E,...
            If Val(tb_IW_Type_FC_P744.Text) = 512 Then
                tb_Type_of_FC.Text = "SK205E (Online)"
                txt_Type_FC_Online.Text = "205E"
            End If
            If Val(tb_IW_Type_FC_P744.Text) = 513 Then
                tb_Type_of_FC.Text = "SK215E (Online)"
                txt_Type_FC_Online.Text = "215E"
            End If
            If Val(tb_IW_Type_FC_P744.Text) = 514 Then
                tb_Type_of_FC.Text = "SK225E (Online)"
                txt_Type_FC_Online.Text = "225E"
            End If
            If Val(tb_IW_Type_FC_P744.Text) = 515 Then
                tb_Type_of_FC.Text = "SK235E (Online)"
                txt_Type_FC_Online.Text = "235E"
            End If
            If Val(tb_IW_Type_FC_P744.Text) = 516 Then
                tb_Type_of_FC.Text = "SK200E (Online)"
                txt_Type_FC_Online.Text = "200E"
            End If
            If Val(tb_IW_Type_FC_P744.Text) = 517 Then
                tb_Type_of_FC.Text = "SK210E (Online)"
                txt_Type_FC_Online.Text = "210E"
            End If
            If Val(tb_IW_Type_FC_P744.Text) = 518 Then
                tb_Type_of_FC.Text = "SK220E (Online)"
                txt_Type_FC_Online.Text = "220E"
            End If
            If Val(tb_IW_Type_FC_P744.Text) = 519 Then
                tb_Type_of_FC.Text = "SK230E (Online)"
                txt_Type_FC_Online.Text = "230E"
            End If
        End If

' Normal completion also falls through to this label; Err.Number is 0 then and nothing more
' happens.
Lbl_Error:
        If Err.Number <> 0 Then
            ' The timer is off while fctErrorHandler runs with the form name and this sub's name,
            ' so no new tick starts meanwhile. If the port has closed, the timer stays off after
            ' the handler returns.
            tim_RefreshValues.Enabled = False
            fctErrorHandler(Me.Name, "tim_RefreshValues_Tick")
            tim_RefreshValues.Enabled = sp_ComConnection.IsOpen
        End If
    End Sub

End Class
