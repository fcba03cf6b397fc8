' Controls which bus diagnostic fields are visible on this form, and highlights actuator parameter
' editors whose values differ from a matching text box. One checkbox handler shows or hides a
' large block of labels, bus word bit boxes, setpoint and actual value boxes, and parameter access
' controls. It then reads a status value through ReadParameterDW and uses that value, Type_of_FC
' and cb_PROFINET to decide whether the IP address and subnet fields may appear at all. Each other
' handler fires when its own editor changes and compares the editor's value with its txt_IW_ text
' box. A mismatch paints the editor yellow and a match paints it white, and any error in the
' comparison leaves the colour as it was.
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every toggle of cb_Advanced_Bus_Info, both checking and unchecking. The fixed groups
    ''' below always end up matching Checked, while the IP group also depends on the status read
    ''' further down.
    ''' </summary>
    Private Sub cb_Advanced_Bus_Info_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Advanced_Bus_Info.CheckedChanged

        ' Each label simply mirrors the checkbox. A label added to this panel needs its own line
        ' here, or it stays visible when the advanced view is turned off.
        Label82.Visible = cb_Advanced_Bus_Info.Checked
        Label83.Visible = cb_Advanced_Bus_Info.Checked
        Label84.Visible = cb_Advanced_Bus_Info.Checked
        Label85.Visible = cb_Advanced_Bus_Info.Checked
        Label87.Visible = cb_Advanced_Bus_Info.Checked
        Label88.Visible = cb_Advanced_Bus_Info.Checked
        Label90.Visible = cb_Advanced_Bus_Info.Checked
        Label91.Visible = cb_Advanced_Bus_Info.Checked
        Label92.Visible = cb_Advanced_Bus_Info.Checked
        Label93.Visible = cb_Advanced_Bus_Info.Checked
        Label94.Visible = cb_Advanced_Bus_Info.Checked
        Label95.Visible = cb_Advanced_Bus_Info.Checked
        Label96.Visible = cb_Advanced_Bus_Info.Checked
        Label97.Visible = cb_Advanced_Bus_Info.Checked
        Label98.Visible = cb_Advanced_Bus_Info.Checked
        Label99.Visible = cb_Advanced_Bus_Info.Checked
        Label100.Visible = cb_Advanced_Bus_Info.Checked
        Label101.Visible = cb_Advanced_Bus_Info.Checked
        Label102.Visible = cb_Advanced_Bus_Info.Checked
        Label103.Visible = cb_Advanced_Bus_Info.Checked
        Label104.Visible = cb_Advanced_Bus_Info.Checked
        Label105.Visible = cb_Advanced_Bus_Info.Checked
        Label106.Visible = cb_Advanced_Bus_Info.Checked
        Label107.Visible = cb_Advanced_Bus_Info.Checked
        Label108.Visible = cb_Advanced_Bus_Info.Checked
        Label109.Visible = cb_Advanced_Bus_Info.Checked
        Label110.Visible = cb_Advanced_Bus_Info.Checked
        Label111.Visible = cb_Advanced_Bus_Info.Checked
        Label112.Visible = cb_Advanced_Bus_Info.Checked
        Label113.Visible = cb_Advanced_Bus_Info.Checked
        Label114.Visible = cb_Advanced_Bus_Info.Checked
        Label115.Visible = cb_Advanced_Bus_Info.Checked
        Label116.Visible = cb_Advanced_Bus_Info.Checked
        Label117.Visible = cb_Advanced_Bus_Info.Checked
        Label118.Visible = cb_Advanced_Bus_Info.Checked
        Label119.Visible = cb_Advanced_Bus_Info.Checked
        Label120.Visible = cb_Advanced_Bus_Info.Checked
        Label121.Visible = cb_Advanced_Bus_Info.Checked
        Label122.Visible = cb_Advanced_Bus_Info.Checked
        Label123.Visible = cb_Advanced_Bus_Info.Checked
        Label124.Visible = cb_Advanced_Bus_Info.Checked
        Label125.Visible = cb_Advanced_Bus_Info.Checked
        Label126.Visible = cb_Advanced_Bus_Info.Checked
        Label127.Visible = cb_Advanced_Bus_Info.Checked
        Label128.Visible = cb_Advanced_Bus_Info.Checked
        Label129.Visible = cb_Advanced_Bus_Info.Checked
        ' The fault, actual value and control word boxes follow the same rule. This handler sets
        ' only their visibility, never their content.
        tb_Bus_Actual_Fault.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_actual_val1.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_actual_val2.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_actual_val3.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_Control_Word.Visible = cb_Advanced_Bus_Info.Checked
            ' The control word bit boxes B0 to B15 are toggled together with the word box above
            ' them, so the bits are never shown without the word.
            tb_Bus_CW_B0.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B0.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B1.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B2.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B3.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B4.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B5.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B6.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B7.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B8.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B9.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B10.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B11.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B12.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B13.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B14.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_CW_B15.Visible = cb_Advanced_Bus_Info.Checked
        '**********************************************************************************************************************************************************************************
        tb_Bus_last_Fault.Visible = cb_Advanced_Bus_Info.Checked
        ' The setpoint boxes and the status word box are shown and hidden with the checkbox like
        ' the groups above.
        tb_bus_Setpoint1.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_Setpoint2.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_Setpoint3.Visible = cb_Advanced_Bus_Info.Checked
        tb_bus_Status_Word.Visible = cb_Advanced_Bus_Info.Checked
            ' There is one status word bit box per bit, B0 to B15, set the same way as the control
            ' word bits.
            tb_Bus_SW_B0.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B1.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B2.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B3.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B4.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B5.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B6.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B7.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B8.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B9.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B10.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B11.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B12.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B13.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B14.Visible = cb_Advanced_Bus_Info.Checked
            tb_Bus_SW_B15.Visible = cb_Advanced_Bus_Info.Checked
        '**********************************************************************************************************************************************************************************
        tb_Bus_Unit_Status.Visible = cb_Advanced_Bus_Info.Checked

        ' The unit status box and its digital input box appear only in the advanced view.
        tb_Bus_Unit_Status_Digital_Inputs.Visible = cb_Advanced_Bus_Info.Checked

        ' The parameter access group of address, subaddress, factor and value box is hidden with
        ' everything else, so it can only be used while the checkbox is ticked.
        nud_PME_Parameter_Adresse_BP.Visible = cb_Advanced_Bus_Info.Checked
            nud_PME_Parameter_Subadresse_BP.Visible = cb_Advanced_Bus_Info.Checked
            nud_PME_Parameter_Faktor_BP.Visible = cb_Advanced_Bus_Info.Checked
            txt_IW_Parameter_Wert_BP.Visible = cb_Advanced_Bus_Info.Checked


        ' Called on each toggle, before the IP decision. The test below reads whatever
        ' tb_Systembus_Status holds after this call returns.
        ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)


        ' Val turns the status text into a number, and text that does not begin with digits gives
        ' 0, which fails the range. The range 5376 to 5631 is hex 1500 to 15FF, so for a 16-bit
        ' value the range holds exactly when the high byte is hex 15. For example, with Type_of_FC
        ' = 5, a status of "5400" passes and "5632" fails. With Type_of_FC = 2 the status is
        ' ignored and cb_PROFINET alone decides. VB's And evaluates both sides every time.
        If (Type_of_FC = 5 And Val(tb_Systembus_Status.Text) >= 5376 And Val(tb_Systembus_Status.Text) <= 5631) Or (Type_of_FC = 2 And cb_PROFINET.Checked) Then

            ' When the condition holds, the actual IP and subnet boxes follow the checkbox like
            ' the other groups.
            Lb_IP_Adress_ACT.Visible = cb_Advanced_Bus_Info.Checked

            tb_IP_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_4.Visible = cb_Advanced_Bus_Info.Checked

            tb_Sub_Net_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_4.Visible = cb_Advanced_Bus_Info.Checked


            ' The set-address boxes and the cbt_IP_Set button are shown only in the same branch as
            ' the actual-address boxes, so the set and actual groups always appear together.
            Lb_IP_Adress_Set.Visible = cb_Advanced_Bus_Info.Checked

            tb_ip_set_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_4.Visible = cb_Advanced_Bus_Info.Checked

            tb_Sub_Net_Set_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_4.Visible = cb_Advanced_Bus_Info.Checked
            cbt_IP_Set.Visible = cb_Advanced_Bus_Info.Checked


        Else
            ' Otherwise every IP field is forced hidden whatever the checkbox says, so the
            ' advanced view never shows them when the status or bus selection does not qualify.
            Lb_IP_Adress_ACT.Visible = False
            tb_IP_1.Visible = False
            tb_IP_2.Visible = False
            tb_IP_3.Visible = False
            tb_IP_4.Visible = False
            tb_Sub_Net_1.Visible = False
            tb_Sub_Net_2.Visible = False
            tb_Sub_Net_3.Visible = False
            tb_Sub_Net_4.Visible = False

            Lb_IP_Adress_Set.Visible = False
            tb_ip_set_1.Visible = False
            tb_ip_set_2.Visible = False
            tb_ip_set_3.Visible = False
            tb_ip_set_4.Visible = False
            tb_Sub_Net_Set_1.Visible = False
            tb_Sub_Net_Set_2.Visible = False
            tb_Sub_Net_Set_3.Visible = False
            tb_Sub_Net_Set_4.Visible = False
            cbt_IP_Set.Visible = False

        End If

    End Sub

    '***********************************************************************************
    Private Sub nud_ParA_min_Pos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_min_Pos.ValueChanged
        ' The comparison converts the text of txt_IW_ParA_min_Pos to a number before testing. A
        ' value of 12 against text "12" paints white, while against "10" it paints yellow.
        On Error GoTo Error_Trap
        If nud_ParA_min_Pos.Value <> txt_IW_ParA_min_Pos.Text Then
            nud_ParA_min_Pos.BackColor = Color.Yellow
        Else
            nud_ParA_min_Pos.BackColor = Color.White
        End If
' Error_Trap sits just before End Sub. An error in the comparison, such as text that cannot become
' a number, ends the handler silently and keeps the previous colour.
Error_Trap:
    End Sub
    '***********************************************************************************
    Private Sub nud_off_abs_min_Pos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_off_abs_min_pos.ValueChanged
        ' Checks the minimum position offset against txt_IW_ParA_min_Pos_Offset. Yellow marks a
        ' pending difference and white means the two agree again.
        On Error GoTo Error_Trap
        If nud_off_abs_min_pos.Value <> txt_IW_ParA_min_Pos_Offset.Text Then
            nud_off_abs_min_pos.BackColor = Color.Yellow
        Else
            nud_off_abs_min_pos.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '***********************************************************************************'******************************************************************
    Private Sub nud_ParA_max_Pos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_max_Pos.ValueChanged
        ' Checks the maximum position against txt_IW_ParA_max_Pos. The colour is recomputed on
        ' every change, so editing back to the shown value restores white.
        On Error GoTo Error_Trap
        If nud_ParA_max_Pos.Value <> txt_IW_ParA_max_Pos.Text Then
            nud_ParA_max_Pos.BackColor = Color.Yellow
        Else
            nud_ParA_max_Pos.BackColor = Color.White
        End If
Error_Trap:
    End Sub

    Private Sub nud_off_abs_max_Pos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_off_abs_max_pos.ValueChanged
        ' Checks the maximum offset against txt_IW_ParA_max_Pos_Offset. Each flag depends only on
        ' its own editor and text box, never on the minimum offset.
        On Error GoTo Error_Trap
        If nud_off_abs_max_pos.Value <> txt_IW_ParA_max_Pos_Offset.Text Then
            nud_off_abs_max_pos.BackColor = Color.Yellow
        Else
            nud_off_abs_max_pos.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************'******************************************************************
    Private Sub nud_ParA_min_Frequenz_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_min_Frequenz.ValueChanged
        ' Checks the minimum frequency against txt_IW_ParA_min_Frequenz. Because the test is
        ' numeric, text "05" and a value of 5 count as equal and give white.
        On Error GoTo Error_Trap
        If nud_ParA_min_Frequenz.Value <> txt_IW_ParA_min_Frequenz.Text Then
            nud_ParA_min_Frequenz.BackColor = Color.Yellow
        Else
            nud_ParA_min_Frequenz.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_max_Frequenz_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_max_Frequenz.ValueChanged
        ' Checks the maximum frequency against txt_IW_ParA_max_Frequenz the same way. Only
        ' BackColor changes here; the editor value is never written anywhere.
        On Error GoTo Error_Trap
        If nud_ParA_max_Frequenz.Value <> txt_IW_ParA_max_Frequenz.Text Then
            nud_ParA_max_Frequenz.BackColor = Color.Yellow
        Else
            nud_ParA_max_Frequenz.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_Drehmoment_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_Drehmoment.ValueChanged
        ' Checks Drehmoment against txt_IW_ParA_Drehmoment. ValueChanged also fires when code sets
        ' the value, so loading a value equal to the text paints white.
        On Error GoTo Error_Trap
        If nud_ParA_Drehmoment.Value <> txt_IW_ParA_Drehmoment.Text Then
            nud_ParA_Drehmoment.BackColor = Color.Yellow
        Else
            nud_ParA_Drehmoment.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_M_Nennfrequenz_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_Nennfrequenz.ValueChanged
        ' Each of the following handlers pairs one nud_ParA_M_ editor with its own txt_IW_ParA_M_
        ' box, starting with Nennfrequenz.
        On Error GoTo Error_Trap
        If nud_ParA_M_Nennfrequenz.Value <> txt_IW_ParA_M_Nennfrequenz.Text Then
            nud_ParA_M_Nennfrequenz.BackColor = Color.Yellow
        Else
            nud_ParA_M_Nennfrequenz.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_M_Nenndrehzahl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_Nenndrehzahl.ValueChanged
        ' For Nenndrehzahl, an editor at 1400 with text "1450" shows yellow. Setting the editor to
        ' 1450 turns it white.
        On Error GoTo Error_Trap
        If nud_ParA_M_Nenndrehzahl.Value <> txt_IW_ParA_M_Nenndrehzahl.Text Then
            nud_ParA_M_Nenndrehzahl.BackColor = Color.Yellow
        Else
            nud_ParA_M_Nenndrehzahl.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_M_Nennstrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_Nennstrom.ValueChanged
        ' Nennstrom uses the same numeric test, so the two sides are compared by value rather than
        ' character by character.
        On Error GoTo Error_Trap
        If nud_ParA_M_Nennstrom.Value <> txt_IW_ParA_M_Nennstrom.Text Then
            nud_ParA_M_Nennstrom.BackColor = Color.Yellow
        Else
            nud_ParA_M_Nennstrom.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_M_Nennspannung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_Nennspannung.ValueChanged
        ' Nennspannung gets its own flag, independent of the other rated values.
        On Error GoTo Error_Trap
        If nud_ParA_M_Nennspannung.Value <> txt_IW_ParA_M_Nennspannung.Text Then
            nud_ParA_M_Nennspannung.BackColor = Color.Yellow
        Else
            nud_ParA_M_Nennspannung.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_M_Nennleistung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_Nennleistung.ValueChanged
        ' Nennleistung is compared against txt_IW_ParA_M_Nennleistung in the same way.
        On Error GoTo Error_Trap
        If nud_ParA_M_Nennleistung.Value <> txt_IW_ParA_M_Nennleistung.Text Then
            nud_ParA_M_Nennleistung.BackColor = Color.Yellow
        Else
            nud_ParA_M_Nennleistung.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_M_cos_phi_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_cos_phi.ValueChanged
        ' cos_phi goes through the same numeric conversion of its text box before the compare.
        On Error GoTo Error_Trap
        If nud_ParA_M_cos_phi.Value <> txt_IW_ParA_M_cos_phi.Text Then
            nud_ParA_M_cos_phi.BackColor = Color.Yellow
        Else
            nud_ParA_M_cos_phi.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub cbo_ParA_M_Motorschaltung_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_ParA_M_Motorschaltung.SelectedIndexChanged
        ' For combo boxes, the SelectedValue object is compared late bound with the text, so the
        ' outcome depends on the values the list supplies. An error in that comparison exits
        ' through the trap with the colour unchanged.
        On Error GoTo Error_Trap
        If cbo_ParA_M_Motorschaltung.SelectedValue <> txt_IW_ParA_M_Motorschaltung.Text Then
            cbo_ParA_M_Motorschaltung.BackColor = Color.Yellow
        Else
            cbo_ParA_M_Motorschaltung.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_M_Stator_Widerstand_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_M_Stator_Widerstand.ValueChanged
        ' Stator_Widerstand follows the numeric pattern against txt_IW_ParA_M_Stator_Widerstand.
        On Error GoTo Error_Trap
        If nud_ParA_M_Stator_Widerstand.Value <> txt_IW_ParA_M_Stator_Widerstand.Text Then
            nud_ParA_M_Stator_Widerstand.BackColor = Color.Yellow
        Else
            nud_ParA_M_Stator_Widerstand.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_G_Uebersetzung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_G_Uebersetzung.ValueChanged
        ' Uebersetzung and Untersetzung are flagged separately, so changing one editor marks only
        ' that editor yellow.
        On Error GoTo Error_Trap
        On Error GoTo Error_Trap
        If nud_ParA_G_Uebersetzung.Value <> txt_IW_ParA_G_Uebersetzung.Text Then
            nud_ParA_G_Uebersetzung.BackColor = Color.Yellow
        Else
            nud_ParA_G_Uebersetzung.BackColor = Color.White
        End If
Error_Trap:
    End Sub

    Private Sub nud_ParA_G_Untersetzung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_G_Untersetzung.ValueChanged
        ' Untersetzung compares with txt_IW_ParA_G_Untersetzung alone; the ratio formed with
        ' Uebersetzung is not checked.
        On Error GoTo Error_Trap
        If nud_ParA_G_Untersetzung.Value <> txt_IW_ParA_G_Untersetzung.Text Then
            nud_ParA_G_Untersetzung.BackColor = Color.Yellow
        Else
            nud_ParA_G_Untersetzung.BackColor = Color.White
        End If
Error_Trap:
    End Sub

    Private Sub nud_ParA_Geber_Motor_Uebersetzung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_Geber_Motor_Uebersetzung.ValueChanged
        ' The Geber_Motor pair works like the gear pair: each editor has its own text box and its
        ' own colour.
        On Error GoTo Error_Trap
        On Error GoTo Error_Trap
        If nud_ParA_Geber_Motor_Uebersetzung.Value <> txt_IW_ParA_Geber_Motor_Uebersetzung.Text Then
            nud_ParA_Geber_Motor_Uebersetzung.BackColor = Color.Yellow
        Else
            nud_ParA_Geber_Motor_Uebersetzung.BackColor = Color.White
        End If
Error_Trap:
    End Sub

    Private Sub nud_ParA_Geber_Motor_Untersetzung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_Geber_Motor_Untersetzung.ValueChanged
        ' Geber_Motor_Untersetzung turns yellow whenever its value differs numerically from
        ' txt_IW_ParA_Geber_Motor_Untersetzung.
        On Error GoTo Error_Trap
        If nud_ParA_Geber_Motor_Untersetzung.Value <> txt_IW_ParA_Geber_Motor_Untersetzung.Text Then
            nud_ParA_Geber_Motor_Untersetzung.BackColor = Color.Yellow
        Else
            nud_ParA_Geber_Motor_Untersetzung.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub cbo_ParA_Rotation_A_B_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_ParA_Rotation_A_B.SelectedIndexChanged
        ' Rotation_A_B uses the late-bound SelectedValue comparison described for the first combo
        ' box.
        On Error GoTo Error_Trap
        If cbo_ParA_Rotation_A_B.SelectedValue <> txt_IW_ParA_Rotation_A_B.Text Then
            cbo_ParA_Rotation_A_B.BackColor = Color.Yellow
        Else
            cbo_ParA_Rotation_A_B.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub cbo_ParA_Motor_Parameteridentifikation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_ParA_Motor_Parameteridentifikation.SelectedIndexChanged
        ' Parameteridentifikation is likewise a combo box compared through SelectedValue with its
        ' text box.
        On Error GoTo Error_Trap
        If cbo_ParA_Motor_Parameteridentifikation.SelectedValue <> txt_IW_ParA_Motor_Parameteridentifikation.Text Then
            cbo_ParA_Motor_Parameteridentifikation.BackColor = Color.Yellow
        Else
            cbo_ParA_Motor_Parameteridentifikation.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_SpeicherMode_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_SpeicherMode.ValueChanged
        ' SpeicherMode is a numeric editor, so its text box content is converted to a number
        ' before the compare.
        On Error GoTo Error_Trap
        If nud_ParA_SpeicherMode.Value <> txt_IW_ParA_SpeicherMode.Text Then
            nud_ParA_SpeicherMode.BackColor = Color.Yellow
        Else
            nud_ParA_SpeicherMode.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_Bremsenwiderstand_Chopper_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_Bremsenwiderstand_Chopper.ValueChanged
        ' Chopper, Wert and Leistung each compare only with their own
        ' txt_IW_ParA_Bremsenwiderstand_ box.
        On Error GoTo Error_Trap
        If nud_ParA_Bremsenwiderstand_Chopper.Value <> txt_IW_ParA_Bremsenwiderstand_Chopper.Text Then
            nud_ParA_Bremsenwiderstand_Chopper.BackColor = Color.Yellow
        Else
            nud_ParA_Bremsenwiderstand_Chopper.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_Bremsenwiderstand_Wert_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_Bremsenwiderstand_Wert.ValueChanged
        ' Wert turns white once its value equals the converted text again.
        On Error GoTo Error_Trap
        If nud_ParA_Bremsenwiderstand_Wert.Value <> txt_IW_ParA_Bremsenwiderstand_Wert.Text Then
            nud_ParA_Bremsenwiderstand_Wert.BackColor = Color.Yellow
        Else
            nud_ParA_Bremsenwiderstand_Wert.BackColor = Color.White
        End If
Error_Trap:
    End Sub
    '************************************************************************************
    Private Sub nud_ParA_Bremsenwiderstand_Leistung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_Bremsenwiderstand_Leistung.ValueChanged
        ' Leistung follows the same rule, and its trap likewise leaves the colour untouched if the
        ' conversion fails.
        On Error GoTo Error_Trap
        If nud_ParA_Bremsenwiderstand_Leistung.Value <> txt_IW_ParA_Bremsenwiderstand_Leistung.Text Then
            nud_ParA_Bremsenwiderstand_Leistung.BackColor = Color.Yellow
        Else
            nud_ParA_Bremsenwiderstand_Leistung.BackColor = Color.White
        End If
Error_Trap:
    End Sub

End Class
