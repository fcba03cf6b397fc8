Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    'nach Tabwechsel, Übergabe der Istwerte in die Datagridview Feldern
    Private Sub tab_Main_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_Main.SelectedIndexChanged


        'Überprüfung ob der Zugriff für diesen Tab erlaubt ist
        Dim access_error As Boolean = False
        access_error = False

        ' Each rule pairs a tab count and the bus setting with a tab index and the lowest
        ' password_level allowed to open that tab. With five tabs, only index 2 is guarded, and it
        ' needs level 2; for example, level 1 choosing index 2 sets the error.
        If tab_Main.TabCount = 5 And tab_Main.SelectedIndex = 2 And password_level < 2 Then
            access_error = True
        End If
        ' With six tabs and no bus control, index 2 needs level 2. Index 5, which the flags below
        ' treat as the Welletra settings tab in this layout, needs level 8.
        If tab_Main.TabCount = 6 And cb_Bus_Controlled.Checked = False And ((tab_Main.SelectedIndex = 2 And password_level < 2) Or (tab_Main.SelectedIndex = 5 And password_level < 8)) Then
            access_error = True
        End If
        ' With six tabs and bus control, indices 2 and 3 both need level 2, and this rule gives no
        ' tab a level 8 requirement.
        If tab_Main.TabCount = 6 And cb_Bus_Controlled.Checked = True And ((tab_Main.SelectedIndex = 2 And password_level < 2) Or (tab_Main.SelectedIndex = 3 And password_level < 2)) Then
            access_error = True
        End If
        ' With seven tabs, indices 2 and 3 need level 2, and index 6 (the Welletra settings tab
        ' when bus controlled) needs level 8. The refresh timer clears password_level after
        ' password_reset_value ticks, so access granted earlier can lapse and the next tab change
        ' is refused.
        If tab_Main.TabCount = 7 And ((tab_Main.SelectedIndex = 2 And password_level < 2) Or (tab_Main.SelectedIndex = 3 And password_level < 2) Or (tab_Main.SelectedIndex = 6 And password_level < 8)) Then
            access_error = True
        End If

        ' The And operators do not short-circuit, but every operand is a plain property read, so
        ' evaluating all of them has no side effects.
        If access_error = True Then
            ' The tab control is hidden while the message box is up and shown again only after the
            ' jump to tab 0.
            tab_Main.Visible = False
            MessageBox.Show("Unable to load this tab." & vbCrLf & "You have insufficient access privileges." & vbCrLf & "Please enter the correct password", "Tab Access Error")

            ' Changing SelectedIndex raises this handler again for tab 0, which no rule guards.
            ' The nested run sets the flags and colours for tab 0, and the outer run then carries
            ' on with the same index.
            tab_Main.SelectedIndex = 0  'set to fixed tab
            tab_Main.Visible = True
        End If


        ' Both boxes are recomputed on every tab change from the current date: 13 times day times
        ' month times year, and the second box three times that. The products stay within Integer
        ' range, and Str puts a leading space before a non-negative number.
        tb_s_p.Text = Str(13 * (DateAndTime.Day(Now)) * Month(Now) * Year(Now))
        tb_r_p.Text = Str(13 * (DateAndTime.Day(Now)) * Month(Now) * Year(Now) * 3)

        ' The tab flags follow the selected index. tim_RefreshValues_Tick reads a tab's parameter
        ' group only while its flag is set and ControlWord.Bit0 is clear, so these assignments
        ' decide which values are polled next.
        If tab_Main.SelectedIndex = 0 Then
            tab_Com_Config_activ = True
        Else
            tab_Com_Config_activ = False
        End If

        ' Entering the settings tab copies the configured frequency and torque limits into the set
        ' fields, so the yellow checks further down compare those limits against the read-back
        ' values.
        If tab_Main.SelectedIndex = 1 Then
            tab_Customer_Settings_activ = True

            ' A limit of zero or less leaves the control as it was. A positive limit must lie
            ' within the control's Minimum and Maximum, because NumericUpDown rejects values
            ' outside that range.
            If WELLETRA_MAX_Frequency > 0 Then
                nud_PME_Max_Frequenz.Value = WELLETRA_MAX_Frequency 'Max Frequenzvorgabe neu !!12-08-2012
            End If
            If WELLETRA_MAX_Torque > 0 Then
                nud_PME_Max_Force.Value = WELLETRA_MAX_Torque
            End If

        Else
            tab_Customer_Settings_activ = False
        End If

        If tab_Main.SelectedIndex = 2 Then
            tab_Customer_Advance_Config_activ = True
        Else
            tab_Customer_Advance_Config_activ = False
        End If

        ' Bus control inserts the bus tab at index 3 and moves the errors, help and Welletra
        ' settings tabs from indices 3, 4 and 5 to 4, 5 and 6. The flags must use the mapping that
        ' matches the checkbox.
        If cb_Bus_Controlled.Checked = True Then

            If tab_Main.SelectedIndex = 3 Then
                tab_BusSettings_activ = True
                ' Clearing this flag lets the tick show its no-field-bus-module message once more
                ' each time the bus tab is entered.
                EM_No_Bus_Module_Show_only_one_time = 0
            Else
                tab_BusSettings_activ = False
            End If

            If tab_Main.SelectedIndex = 4 Then
                tab_Errors_activ = True
            Else
                tab_Errors_activ = False
            End If

            If tab_Main.SelectedIndex = 5 Then
                tab_Help_activ = True
            Else
                tab_Help_activ = False
            End If

            If tab_Main.SelectedIndex = 6 Then
                tab_Welletra_Settings_activ = True
            Else
                tab_Welletra_Settings_activ = False
            End If

        Else

            ' Without bus control, tab_BusSettings_activ is not assigned here and keeps whatever
            ' value it last had.
            If tab_Main.SelectedIndex = 3 Then
                tab_Errors_activ = True
            Else
                tab_Errors_activ = False
            End If

            If tab_Main.SelectedIndex = 4 Then
                tab_Help_activ = True
            Else
                tab_Help_activ = False
            End If

            If tab_Main.SelectedIndex = 5 Then
                tab_Welletra_Settings_activ = True
            Else
                tab_Welletra_Settings_activ = False
            End If

        End If

        ' From here on, each set value is compared with its read-back box, which the refresh timer
        ' fills. A differing pair turns yellow and a matching pair white. The text is converted to
        ' a number for the comparison, so 10 against "10.0" stays white while 10 against "12"
        ' turns yellow. A box holding no number raises an error that this handler does not catch.
        If nud_PME_Pos_Eingefahren.Value <> txt_IW_PME_Pos_Eingefahren.Text Then      ' Textbox values für ISTWERT
            nud_PME_Pos_Eingefahren.BackColor = Color.Yellow
        Else
            nud_PME_Pos_Eingefahren.BackColor = Color.White
        End If

        If nud_PME_Pos_Ausgefahren.Value <> txt_IW_PME_Pos_Ausgefahren.Text Then      ' Textbox values für ISTWERT
            nud_PME_Pos_Ausgefahren.BackColor = Color.Yellow
        Else
            nud_PME_Pos_Ausgefahren.BackColor = Color.White
        End If

        If nud_PME_Rueckmeldung_Eingefahren.Value <> txt_IW_PME_Rueckmeldung_Eingefahren.Text Then      ' Textbox values für ISTWERT
            nud_PME_Rueckmeldung_Eingefahren.BackColor = Color.Yellow
        Else
            nud_PME_Rueckmeldung_Eingefahren.BackColor = Color.White
        End If

        If nud_PME_Rueckmeldung_Ausgefahren.Value <> txt_IW_PME_Rueckmeldung_Ausgefahren.Text Then      ' Textbox values für ISTWERT
            nud_PME_Rueckmeldung_Ausgefahren.BackColor = Color.Yellow
        Else
            nud_PME_Rueckmeldung_Ausgefahren.BackColor = Color.White
        End If

        If nud_PME_Rueckmeldung_VorPosEingefahren.Value <> txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Text Then      ' Textbox values für ISTWERT
            nud_PME_Rueckmeldung_VorPosEingefahren.BackColor = Color.Yellow
        Else
            nud_PME_Rueckmeldung_VorPosEingefahren.BackColor = Color.White
        End If

        If nud_PME_Rueckmeldung_VorPosAusgefahren.Value <> txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Text Then      ' Textbox values für ISTWERT
            nud_PME_Rueckmeldung_VorPosAusgefahren.BackColor = Color.Yellow
        Else
            nud_PME_Rueckmeldung_VorPosAusgefahren.BackColor = Color.White
        End If

        ' These checks only colour the set fields. The tick separately colours the read-back
        ' frequency boxes orange when they exceed the maximum frequency or the potentiometer is
        ' below 99.
        If nud_PME_Frequenz_retracted_position.Value <> txt_IW_PME_Frequenz_retracted_position.Text Then      ' Textbox values für ISTWERT
            nud_PME_Frequenz_retracted_position.BackColor = Color.Yellow
        Else
            nud_PME_Frequenz_retracted_position.BackColor = Color.White
        End If

        If nud_PME_Frequenz_extended_position.Value <> txt_IW_PME_Frequenz_extended_position.Text Then      ' Textbox values für ISTWERT
            nud_PME_Frequenz_extended_position.BackColor = Color.Yellow
        Else
            nud_PME_Frequenz_extended_position.BackColor = Color.White
        End If

        ' The limit just copied from WELLETRA_MAX_Frequency on the settings tab is tested here, so
        ' a limit that differs from the read-back maximum shows yellow at once.
        If nud_PME_Max_Frequenz.Value <> txt_IW_PME_max_Frequenz.Text Then      ' Textbox values für ISTWERT
            nud_PME_Max_Frequenz.BackColor = Color.Yellow
        Else
            nud_PME_Max_Frequenz.BackColor = Color.White
        End If

        If nud_PME_Beschleunigung.Value <> txt_IW_PME_Beschleunigung.Text Then      ' Textbox values für ISTWERT
            nud_PME_Beschleunigung.BackColor = Color.Yellow
        Else
            nud_PME_Beschleunigung.BackColor = Color.White
        End If

        If nud_PME_Verzoegerung.Value <> txt_IW_PME_Verzoegerung.Text Then      ' Textbox values für ISTWERT
            nud_PME_Verzoegerung.BackColor = Color.Yellow
        Else
            nud_PME_Verzoegerung.BackColor = Color.White
        End If

        ' Like the frequency, the torque limit copied in above is compared straight away with the
        ' value the tick reads from parameter 112.
        If nud_PME_Max_Force.Value <> txt_IW_PME_max_Force.Text Then      ' Textbox values für ISTWERT
            nud_PME_Max_Force.BackColor = Color.Yellow
        Else
            nud_PME_Max_Force.BackColor = Color.White
        End If

        If nud_PME_Pos1.Value <> txt_IW_PME_Pos1.Text Then      ' Textbox values für ISTWERT
            nud_PME_Pos1.BackColor = Color.Yellow
        Else
            nud_PME_Pos1.BackColor = Color.White
        End If

        If nud_PME_Pos2.Value <> txt_IW_PME_Pos2.Text Then      ' Textbox values für ISTWERT
            nud_PME_Pos2.BackColor = Color.Yellow
        Else
            nud_PME_Pos2.BackColor = Color.White
        End If

        If nud_PME_Pos4.Value <> txt_IW_PME_Pos4.Text Then      ' Textbox values für ISTWERT
            nud_PME_Pos4.BackColor = Color.Yellow
        Else
            nud_PME_Pos4.BackColor = Color.White
        End If

        If nud_PME_Pos6.Value <> txt_IW_PME_Pos6.Text Then      ' Textbox values für ISTWERT
            nud_PME_Pos6.BackColor = Color.Yellow
        Else
            nud_PME_Pos6.BackColor = Color.White
        End If

        If nud_PME_Pos7.Value <> txt_IW_PME_Pos7.Text Then      ' Textbox values für ISTWERT
            nud_PME_Pos7.BackColor = Color.Yellow
        Else
            nud_PME_Pos7.BackColor = Color.White
        End If

        If nud_PME_Pos8.Value <> txt_IW_PME_Pos8.Text Then      ' Textbox values für ISTWERT
            nud_PME_Pos8.BackColor = Color.Yellow
        Else
            nud_PME_Pos8.BackColor = Color.White
        End If

        ' The analog output range and rotation are compared with the tick's reads of parameter
        ' 613, sub-indices 61 and 62.
        If nud_PME_Range_Aout.Value <> txt_IW_PME_Range_Aout.Text Then      ' Textbox values für ISTWERT
            nud_PME_Range_Aout.BackColor = Color.Yellow
        Else
            nud_PME_Range_Aout.BackColor = Color.White
        End If

        If nud_PME_Rotation_Aout.Value <> txt_IW_PME_Rotation_Aout.Text Then      ' Textbox values für ISTWERT
            nud_PME_Rotation_Aout.BackColor = Color.Yellow
        Else
            nud_PME_Rotation_Aout.BackColor = Color.White
        End If

        If nud_PME_Pfaktor.Value <> txt_IW_PME_Pfaktor.Text Then      ' Textbox values für ISTWERT
            nud_PME_Pfaktor.BackColor = Color.Yellow
        Else
            nud_PME_Pfaktor.BackColor = Color.White
        End If

        If nud_PME_PositionWindow.Value <> txt_IW_PME_PositionWindow.Text Then      ' Textbox values für ISTWERT
            nud_PME_PositionWindow.BackColor = Color.Yellow
        Else
            nud_PME_PositionWindow.BackColor = Color.White
        End If

        If nud_PME_HystereseDigitalOutput.Value <> txt_IW_PME_HystereseDigitalOutput.Text Then      ' Textbox values für ISTWERT
            nud_PME_HystereseDigitalOutput.BackColor = Color.Yellow
        Else
            nud_PME_HystereseDigitalOutput.BackColor = Color.White
        End If

        If nud_PME_Bremseneinfallzeit.Value <> txt_IW_PME_Bremseneinfallzeit.Text Then      ' Textbox values für ISTWERT
            nud_PME_Bremseneinfallzeit.BackColor = Color.Yellow
        Else
            nud_PME_Bremseneinfallzeit.BackColor = Color.White
        End If

        If nud_PME_Bremsenlueftzeit.Value <> txt_IW_PME_Bremsenlueftzeit.Text Then      ' Textbox values für ISTWERT
            nud_PME_Bremsenlueftzeit.BackColor = Color.Yellow
        Else
            nud_PME_Bremsenlueftzeit.BackColor = Color.White
        End If

        ' The tick fills the read-back box from this same combo's Items, at the index read from
        ' parameter 220, so the pair matches when the same entry is selected.
        If cbo_PME_Motor_Parameteridentifikation.SelectedItem <> txt_IW_PME_Motor_Parameteridentifikation.Text Then      ' Textbox values für ISTWERT
            cbo_PME_Motor_Parameteridentifikation.BackColor = Color.Yellow
        Else
            cbo_PME_Motor_Parameteridentifikation.BackColor = Color.White
        End If

        ' Combo pairs from here on are compared as plain strings, with no numeric conversion, so
        ' the two texts must be identical.
        If cb_BusAdress.Text <> cb_IW_Bus_Adress.Text Then      ' Textbox values für ISTWERT
            cb_BusAdress.BackColor = Color.Yellow
        Else
            cb_BusAdress.BackColor = Color.White
        End If ' Textbox values für ISTWERT

        If cb_Bus_BaudRate.Text <> cb_IW_Bus_BaudRate.Text Then      ' Textbox values für ISTWERT
            cb_Bus_BaudRate.BackColor = Color.Yellow
        Else
            cb_Bus_BaudRate.BackColor = Color.White
        End If ' Textbox values für ISTWERT

        If cb_BusSetPoint_1.Text <> cb_IW_Bus_Setpoint1.Text Then      ' Textbox values für ISTWERT textChanged_ISTWERT
            cb_BusSetPoint_1.BackColor = Color.Yellow
        Else
            cb_BusSetPoint_1.BackColor = Color.White
        End If 'Textbox values für ISTWERT

        If cb_BusSetPoint_2.Text <> cb_IW_Bus_Setpoint2.Text Then      ' Textbox values für ISTWERT
            cb_BusSetPoint_2.BackColor = Color.Yellow
        Else
            cb_BusSetPoint_2.BackColor = Color.White
        End If 'Textbox values für ISTWERT

        If cb_BusSetPoint_3.Text <> cb_IW_Bus_Setpoint3.Text Then      ' Textbox values für ISTWERT
            cb_BusSetPoint_3.BackColor = Color.Yellow
        Else
            cb_BusSetPoint_3.BackColor = Color.White
        End If 'Textbox values für ISTWERT

        If cb_Actual_Bus_Value1.Text <> cb_IW_Actual_Bus_Value1.Text Then      ' Textbox values für ISTWERT
            cb_Actual_Bus_Value1.BackColor = Color.Yellow
        Else
            cb_Actual_Bus_Value1.BackColor = Color.White
        End If ' Textbox values für ISTWERT

        If cb_Actual_Bus_Value2.Text <> cb_IW_Actual_Bus_Value2.Text Then      ' Textbox values für ISTWERT
            cb_Actual_Bus_Value2.BackColor = Color.Yellow
        Else
            cb_Actual_Bus_Value2.BackColor = Color.White
        End If ' Textbox values für ISTWERT

        If cb_Actual_Bus_Value3.Text <> cb_IW_Actual_Bus_Value3.Text Then      ' Textbox values für ISTWERT
            cb_Actual_Bus_Value3.BackColor = Color.Yellow
        Else
            cb_Actual_Bus_Value3.BackColor = Color.White
        End If ' Textbox values für ISTWERT

        If cb_Function_Statusword_Bit10.Text <> cb_IW_Function_Statusword_Bit10.Text Then      ' Textbox values für ISTWERT
            cb_Function_Statusword_Bit10.BackColor = Color.Yellow
        Else
            cb_Function_Statusword_Bit10.BackColor = Color.White
        End If ' Textbox values für ISTWERT

        If cb_Function_Statusword_Bit13.Text <> cb_IW_Function_Statusword_Bit13.Text Then      ' Textbox values für ISTWERT
            cb_Function_Statusword_Bit13.BackColor = Color.Yellow
        Else
            cb_Function_Statusword_Bit13.BackColor = Color.White
        End If ' Textbox values für ISTWERT

        ' The tick sets the read-back combo's index from parameter 509, so this compares the
        ' display text of the two selected entries.
        If cb_Source_Controlword.Text <> cb_IW_Source_Controlword.Text Then
            cb_Source_Controlword.BackColor = Color.Yellow

        Else
            cb_Source_Controlword.BackColor = Color.White
        End If

        ' Unlike its neighbours, this numeric field is compared by its Text. The formatted display
        ' must therefore equal the read-back text exactly for the field to stay white.
        If nud_ParA_SpeicherMode_BP.Text <> txt_IW_ParA_SpeicherMode_BP.Text Then
            nud_ParA_SpeicherMode_BP.BackColor = Color.Yellow

        Else
            nud_ParA_SpeicherMode_BP.BackColor = Color.White
        End If

        ' When the encoder sits on the motor shaft, the encoder-to-motor gearing pair and its
        ' read-back boxes are hidden. Their colours below are still updated while hidden.
        If cb_encoder_on_motor_shaft.Checked = True Then
            txt_IW_ParA_Geber_Motor_Uebersetzung.Visible = False
            nud_ParA_Geber_Motor_Uebersetzung.Visible = False
            txt_IW_ParA_Geber_Motor_Untersetzung.Visible = False
            nud_ParA_Geber_Motor_Untersetzung.Visible = False
        Else
            txt_IW_ParA_Geber_Motor_Uebersetzung.Visible = True
            nud_ParA_Geber_Motor_Uebersetzung.Visible = True
            txt_IW_ParA_Geber_Motor_Untersetzung.Visible = True
            nud_ParA_Geber_Motor_Untersetzung.Visible = True
        End If

        ' The tick reads the minimum and maximum positions from parameters 616 and 615 with factor
        ' 1000.
        If nud_ParA_min_Pos.Value <> txt_IW_ParA_min_Pos.Text Then
            nud_ParA_min_Pos.BackColor = Color.Yellow

        Else
            nud_ParA_min_Pos.BackColor = Color.White
        End If

        '************************** added 13 Jul 2018
        If nud_off_abs_min_pos.Value <> txt_IW_ParA_min_Pos_Offset.Text Then
            ' The read-back offsets come from parameter 613, sub-indices 55 and 56. The tick also
            ' uses these to narrow the stroke that the cylinder drawing scales between.
            nud_off_abs_min_pos.BackColor = Color.Yellow

        Else
            nud_off_abs_min_pos.BackColor = Color.White
        End If

        If nud_ParA_max_Pos.Value <> txt_IW_ParA_max_Pos.Text Then
            nud_ParA_max_Pos.BackColor = Color.Yellow

        Else
            nud_ParA_max_Pos.BackColor = Color.White
        End If

        '************************** added 13 Jul 2018
        If nud_off_abs_max_pos.Value <> txt_IW_ParA_max_Pos_Offset.Text Then
            nud_off_abs_max_pos.BackColor = Color.Yellow

        Else
            nud_off_abs_max_pos.BackColor = Color.White
        End If


        If nud_ParA_min_Frequenz.Value <> txt_IW_ParA_min_Frequenz.Text Then
            nud_ParA_min_Frequenz.BackColor = Color.Yellow

        Else
            nud_ParA_min_Frequenz.BackColor = Color.White
        End If


        If nud_ParA_max_Frequenz.Value <> txt_IW_ParA_max_Frequenz.Text Then
            nud_ParA_max_Frequenz.BackColor = Color.Yellow

        Else
            nud_ParA_max_Frequenz.BackColor = Color.White
        End If

        If nud_ParA_Drehmoment.Value <> txt_IW_ParA_Drehmoment.Text Then
            nud_ParA_Drehmoment.BackColor = Color.Yellow

        Else
            nud_ParA_Drehmoment.BackColor = Color.White
        End If


        ' The rated frequency and speed read back here also feed the tick's pole-count and
        ' maximum-speed calculations, so a mismatch shown here affects those derived values once
        ' sent.
        If nud_ParA_M_Nennfrequenz.Value <> txt_IW_ParA_M_Nennfrequenz.Text Then
            nud_ParA_M_Nennfrequenz.BackColor = Color.Yellow

        Else
            nud_ParA_M_Nennfrequenz.BackColor = Color.White
        End If


        If nud_ParA_M_Nenndrehzahl.Value <> txt_IW_ParA_M_Nenndrehzahl.Text Then
            nud_ParA_M_Nenndrehzahl.BackColor = Color.Yellow

        Else
            nud_ParA_M_Nenndrehzahl.BackColor = Color.White
        End If


        If nud_ParA_M_Nennstrom.Value <> txt_IW_ParA_M_Nennstrom.Text Then
            nud_ParA_M_Nennstrom.BackColor = Color.Yellow

        Else
            nud_ParA_M_Nennstrom.BackColor = Color.White
        End If


        If nud_ParA_M_Nennspannung.Value <> txt_IW_ParA_M_Nennspannung.Text Then
            nud_ParA_M_Nennspannung.BackColor = Color.Yellow

        Else
            nud_ParA_M_Nennspannung.BackColor = Color.White
        End If

        If nud_ParA_M_Nennleistung.Value <> txt_IW_ParA_M_Nennleistung.Text Then
            nud_ParA_M_Nennleistung.BackColor = Color.Yellow

        Else
            nud_ParA_M_Nennleistung.BackColor = Color.White
        End If


        If nud_ParA_M_cos_phi.Value <> txt_IW_ParA_M_cos_phi.Text Then
            nud_ParA_M_cos_phi.BackColor = Color.Yellow

        Else
            nud_ParA_M_cos_phi.BackColor = Color.White
        End If

        ' The tick fills the read-back text from this combo's Items, at the index read from
        ' parameter 207, so equal entries give equal text.
        If cbo_ParA_M_Motorschaltung.Text <> txt_IW_ParA_M_Motorschaltung.Text Then
            cbo_ParA_M_Motorschaltung.BackColor = Color.Yellow

        Else
            cbo_ParA_M_Motorschaltung.BackColor = Color.White

        End If

        If nud_ParA_M_Stator_Widerstand.Value <> txt_IW_ParA_M_Stator_Widerstand.Text Then
            nud_ParA_M_Stator_Widerstand.BackColor = Color.Yellow

        Else
            nud_ParA_M_Stator_Widerstand.BackColor = Color.White
        End If

        ' The gear values read back here divide and multiply the tick's speed results, so they
        ' also affect the displayed speeds.
        If nud_ParA_G_Uebersetzung.Value <> txt_IW_ParA_G_Uebersetzung.Text Then
            nud_ParA_G_Uebersetzung.BackColor = Color.Yellow

        Else
            nud_ParA_G_Uebersetzung.BackColor = Color.White
        End If

        If nud_ParA_G_Untersetzung.Value <> txt_IW_ParA_G_Untersetzung.Text Then
            nud_ParA_G_Untersetzung.BackColor = Color.Yellow

        Else
            nud_ParA_G_Untersetzung.BackColor = Color.White
        End If

        ' These two are compared even while the encoder check above has hidden them.
        If nud_ParA_Geber_Motor_Uebersetzung.Value <> txt_IW_ParA_Geber_Motor_Uebersetzung.Text Then
            nud_ParA_Geber_Motor_Uebersetzung.BackColor = Color.Yellow

        Else
            nud_ParA_Geber_Motor_Uebersetzung.BackColor = Color.White
        End If

        If nud_ParA_Geber_Motor_Untersetzung.Value <> txt_IW_ParA_Geber_Motor_Untersetzung.Text Then
            nud_ParA_Geber_Motor_Untersetzung.BackColor = Color.Yellow

        Else
            nud_ParA_Geber_Motor_Untersetzung.BackColor = Color.White
        End If


        If cbo_ParA_Rotation_A_B.Text <> txt_IW_ParA_Rotation_A_B.Text Then
            cbo_ParA_Rotation_A_B.BackColor = Color.Yellow

        Else
            cbo_ParA_Rotation_A_B.BackColor = Color.White
        End If

        If cbo_ParA_Motor_Parameteridentifikation.Text <> txt_IW_ParA_Motor_Parameteridentifikation.Text Then
            cbo_ParA_Motor_Parameteridentifikation.BackColor = Color.Yellow

        Else
            cbo_ParA_Motor_Parameteridentifikation.BackColor = Color.White
        End If


        'Bit 87
        If nud_ParA_Bremsenwiderstand_Chopper.Value <> txt_IW_ParA_Bremsenwiderstand_Chopper.Text Then
            nud_ParA_Bremsenwiderstand_Chopper.BackColor = Color.Yellow

        Else
            nud_ParA_Bremsenwiderstand_Chopper.BackColor = Color.White
        End If

        'Bit 88
        If nud_ParA_Bremsenwiderstand_Wert.Value <> txt_IW_ParA_Bremsenwiderstand_Wert.Text Then
            nud_ParA_Bremsenwiderstand_Wert.BackColor = Color.Yellow

        Else
            nud_ParA_Bremsenwiderstand_Wert.BackColor = Color.White
        End If

        'Bit 89
        If nud_ParA_Bremsenwiderstand_Leistung.Value <> txt_IW_ParA_Bremsenwiderstand_Leistung.Text Then
            nud_ParA_Bremsenwiderstand_Leistung.BackColor = Color.Yellow

        Else
            nud_ParA_Bremsenwiderstand_Leistung.BackColor = Color.White
        End If

        ' This mode field is compared by Value, unlike the similarly named bus-tab field above,
        ' which is compared by Text.
        If nud_ParA_SpeicherMode.Value <> txt_IW_ParA_SpeicherMode.Text Then
            nud_ParA_SpeicherMode.BackColor = Color.Yellow

        Else
            nud_ParA_SpeicherMode.BackColor = Color.White
        End If



        ' The potentiometer analog-input option is shown only when both boxes are checked and
        ' hidden in every other case.
        If cb_FC_205E.Checked = True And cb_analog_setpoint.Checked = True Then


            cb_Option_Poti_Analog_Input.Visible = True


        Else

            cb_Option_Poti_Analog_Input.Visible = False


        End If


    End Sub


    ''' <summary>
    ''' Limits the factor used by the tick's free parameter read to 1, 10, 100 or 1000. For example,
    ''' stepping up from 10 gives 11, which snaps back to 1, and typing 50 also becomes 1.
    ''' </summary>
    Private Sub nud_PME_Parameter_Faktor_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Parameter_Faktor.ValueChanged

        If nud_PME_Parameter_Faktor.Value <> 1 And nud_PME_Parameter_Faktor.Value <> 10 And nud_PME_Parameter_Faktor.Value <> 100 And nud_PME_Parameter_Faktor.Value <> 1000 Then
            ' Setting Value raises ValueChanged again, but 1 passes the test, so the nested call
            ' changes nothing and the recursion ends there.
            nud_PME_Parameter_Faktor.Value = 1
        End If

    End Sub


End Class
