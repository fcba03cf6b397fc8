' Lets the user edit customer parameters on two settings tabs and write them to a device. Each
' editor is paired with a txt_IW_ text box (or cb_IW_ combo) holding the read-back value. The
' ValueChanged and SelectedIndexChanged handlers turn an editor yellow while it differs from that
' value and white when it matches. The Send handlers pass each value and a factor to
' Convert_Input_DW or Convert_Input_W, then to WriteParameterDW or WriteParameterW with a
' parameter number and sub-index, and turn the editor white. The Cancel handlers copy the
' read-back values back into the editors.
Option Explicit On

Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

#Region "Customer Settings"

    ''' <summary>
    ''' Writes the basic customer settings. Every position and feedback threshold is written on each
    ''' click. Maximum frequency, the two position frequencies, force, acceleration and deceleration
    ''' are written only when the editor differs from its read-back box. The order matters: the
    ''' retracted-position block near the end overwrites sub-indexes already written for positions 2
    ''' to 8.
    ''' </summary>
    Private Sub cbt_CustSett_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_CustSett_Send.Click
        ' Any run-time error jumps to the label and skips all remaining writes, so a failure
        ' part-way leaves the device partly updated. A normal run also falls through to the label,
        ' which is why the handler checks Err.Number there.
        On Error GoTo Fehler_Behandlung

        ' The same four variables are passed to every conversion and write call in this handler
        ' and reused from one parameter to the next.
        Dim byte_1 As String = ""
        Dim byte_2 As String = ""
        Dim byte_3 As String = ""
        Dim byte_4 As String = ""

        'position 1
        Convert_Input_DW(nud_PME_Pos1.Text, 1000, byte_1, byte_2, byte_3, byte_4)
        ' Position 1 uses parameter 609, sub-index 1, while the other positions use parameter 613.
        WriteParameterDW(609, 1, byte_1, byte_2, byte_3, byte_4)
        nud_PME_Pos1.BackColor = System.Drawing.Color.White
        ' Only position 1 is read back right after being written, with the same factor of 1000
        ' that was used to send it.
        ReadParameterDW(609, 1, 1000, txt_IW_PME_Pos1.Text)

        'Position Eingefahren
        Convert_Input_DW_613(nud_PME_Pos_Eingefahren.Text, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(613, 1, byte_1, byte_2, byte_3, byte_4)
        nud_PME_Pos_Eingefahren.BackColor = System.Drawing.Color.White

        'Position Ausgefahren
        Convert_Input_DW_613(nud_PME_Pos_Ausgefahren.Value, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(613, 3, byte_1, byte_2, byte_3, byte_4)
        nud_PME_Pos_Ausgefahren.BackColor = System.Drawing.Color.White

        'Rückmeldung Eingefahren
        Convert_Input_DW(nud_PME_Rueckmeldung_Eingefahren.Value, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(613, 59, byte_1, byte_2, byte_3, byte_4)
        nud_PME_Rueckmeldung_Eingefahren.BackColor = System.Drawing.Color.White

        'Rückmeldung Ausgefahren
        Convert_Input_DW(nud_PME_Rueckmeldung_Ausgefahren.Text, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(613, 60, byte_1, byte_2, byte_3, byte_4)
        nud_PME_Rueckmeldung_Ausgefahren.BackColor = System.Drawing.Color.White

        'Rückmeldung Vorwarnung Eingefahren
        Convert_Input_DW(nud_PME_Rueckmeldung_VorPosEingefahren.Value, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(613, 57, byte_1, byte_2, byte_3, byte_4)
        nud_PME_Rueckmeldung_VorPosEingefahren.BackColor = System.Drawing.Color.White

        'Rückmeldung Voranmeldung Ausgefahren
        Convert_Input_DW(nud_PME_Rueckmeldung_VorPosAusgefahren.Text, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(613, 58, byte_1, byte_2, byte_3, byte_4)
        nud_PME_Rueckmeldung_VorPosAusgefahren.BackColor = System.Drawing.Color.White

        ' The Decimal editor value is compared with the read-back text, so the text is converted
        ' to a number. If that text is not numeric, the cast throws, and the handler jumps to the
        ' error label and skips everything after this point.
        If nud_PME_Max_Frequenz.Value <> txt_IW_PME_max_Frequenz.Text Then
            'prüfen ob geschwindigkeit i2c fast oder slow noch kleiner ist
            If nud_PME_Max_Frequenz.Value < Val(tb_speed_fast.Text) Then
                tb_speed_fast.Text = nud_PME_Max_Frequenz.Value
            End If
            If nud_PME_Max_Frequenz.Value < Val(tb_speed_slow.Text) Then
                tb_speed_slow.Text = nud_PME_Max_Frequenz.Value
            End If

            ' The frequency is sent with factor 10 to parameter 105, sub-index 0.
            Convert_Input_W(nud_PME_Max_Frequenz.Text, 10, byte_1, byte_2)
            WriteParameterW(105, 0, byte_1, byte_2)
            nud_PME_Max_Frequenz.BackColor = System.Drawing.Color.White
        End If

        If nud_PME_Frequenz_retracted_position.Value <> txt_IW_PME_Frequenz_retracted_position.Text Then
            'frequenz eingefahren
            Convert_Input_W(nud_PME_Frequenz_retracted_position.Text, 10, byte_1, byte_2)
            ' Type_of_FC selects the target parameter. Value 2 uses parameter 465 (sub-index 0
            ' retracted, 1 extended); value 5 uses 429 and 430, both sub-index 0. Any other value
            ' writes nothing, yet the editor is still turned white.
            If Type_of_FC = 2 Then
                WriteParameterW(465, 0, byte_1, byte_2)
            End If
            If Type_of_FC = 5 Then
                WriteParameterW(429, 0, byte_1, byte_2)
            End If
            nud_PME_Frequenz_retracted_position.BackColor = System.Drawing.Color.White
        End If

        If nud_PME_Frequenz_extended_position.Value <> txt_IW_PME_Frequenz_extended_position.Text Then
            'frequenz ausgefahren
            Convert_Input_W(nud_PME_Frequenz_extended_position.Text, 10, byte_1, byte_2)
            If Type_of_FC = 2 Then
                WriteParameterW(465, 1, byte_1, byte_2)
            End If
            If Type_of_FC = 5 Then
                WriteParameterW(430, 0, byte_1, byte_2)
            End If
            nud_PME_Frequenz_extended_position.BackColor = System.Drawing.Color.White
        End If

        ' Force uses factor 1, while acceleration and deceleration below use factor 100, each
        ' written to its own parameter at sub-index 0.
        If nud_PME_Max_Force.Value <> txt_IW_PME_max_Force.Text Then
            Convert_Input_W(nud_PME_Max_Force.Text, 1, byte_1, byte_2)
            WriteParameterW(112, 0, byte_1, byte_2)
            nud_PME_Max_Force.BackColor = System.Drawing.Color.White
        End If

        If nud_PME_Beschleunigung.Value <> txt_IW_PME_Beschleunigung.Text Then
            Convert_Input_W(nud_PME_Beschleunigung.Text, 100, byte_1, byte_2)
            WriteParameterW(102, 0, byte_1, byte_2)
            nud_PME_Beschleunigung.BackColor = System.Drawing.Color.White
        End If

        If nud_PME_Verzoegerung.Value <> txt_IW_PME_Verzoegerung.Text Then
            Convert_Input_W(nud_PME_Verzoegerung.Text, 100, byte_1, byte_2)
            WriteParameterW(103, 0, byte_1, byte_2)
            nud_PME_Verzoegerung.BackColor = System.Drawing.Color.White
        End If

        'position 2
        Convert_Input_DW_613(nud_PME_Pos2.Text, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(613, 0, byte_1, byte_2, byte_3, byte_4)
        nud_PME_Pos2.BackColor = System.Drawing.Color.White

        'position 4
        Convert_Input_DW_613(nud_PME_Pos4.Text, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(613, 2, byte_1, byte_2, byte_3, byte_4)
        nud_PME_Pos4.BackColor = System.Drawing.Color.White

        'position 6
        Convert_Input_DW_613(nud_PME_Pos6.Text, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(613, 4, byte_1, byte_2, byte_3, byte_4)
        nud_PME_Pos6.BackColor = System.Drawing.Color.White

        'position 7
        Convert_Input_DW_613(nud_PME_Pos7.Text, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(613, 5, byte_1, byte_2, byte_3, byte_4)
        nud_PME_Pos7.BackColor = System.Drawing.Color.White

        'position 8
        Convert_Input_DW_613(nud_PME_Pos8.Text, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(613, 6, byte_1, byte_2, byte_3, byte_4)
        nud_PME_Pos8.BackColor = System.Drawing.Color.White

        'bei kundenparameter
        If cb_2_prog_positions.Checked = True Then

            'Position Eingefahren
            Convert_Input_DW_613(nud_PME_Pos_Eingefahren.Text, 1000, byte_1, byte_2, byte_3, byte_4)
            ' With cb_2_prog_positions checked, the retracted position is written to all five
            ' sub-indexes. This replaces the values of positions 2 to 8 that were just sent, so
            ' the device ends up holding the retracted value in each.
            WriteParameterDW(613, 0, byte_1, byte_2, byte_3, byte_4)
            WriteParameterDW(613, 2, byte_1, byte_2, byte_3, byte_4)
            WriteParameterDW(613, 4, byte_1, byte_2, byte_3, byte_4)
            WriteParameterDW(613, 5, byte_1, byte_2, byte_3, byte_4)
            WriteParameterDW(613, 6, byte_1, byte_2, byte_3, byte_4)


        End If

        'Parameterabgleich min
        Convert_Input_DW_613(txt_IW_ParA_min_Pos.Text, 1000, byte_1, byte_2, byte_3, byte_4)
        ' The minimum and maximum are taken from the read-back boxes, not from editors, so they
        ' are resent as displayed: minimum to parameter 616 and maximum to 615, both sub-index 0.
        WriteParameterDW(616, 0, byte_1, byte_2, byte_3, byte_4)

        'Parameterabgleich max 
        Convert_Input_DW_613(txt_IW_ParA_max_Pos.Text, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(615, 0, byte_1, byte_2, byte_3, byte_4)

Fehler_Behandlung:
        ' Err.Number is non-zero only when the label was reached through an error, so a successful
        ' run reports nothing.
        If Err.Number <> 0 Then fctErrorHandler(Me.Name, "cbt_CustSett_Send_Click")

    End Sub

    ''' <summary>
    ''' Discards the edits on the basic tab by loading each editor from its read-back text box and
    ''' turning it white. Assigning text to NumericUpDown.Value converts it to Decimal. Text outside
    ''' the control's Minimum and Maximum makes the assignment throw, so the handler jumps to the
    ''' error label and the remaining editors keep their edited values.
    ''' </summary>
    Private Sub cbt_CustSett_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_CustSett_Cancel.Click
        On Error GoTo Fehler_Behandlung

        'Position Eingefahren
        nud_PME_Pos_Eingefahren.BackColor = System.Drawing.Color.White
        nud_PME_Pos_Eingefahren.Value = txt_IW_PME_Pos_Eingefahren.Text

        'Position Ausgefahren
        nud_PME_Pos_Ausgefahren.BackColor = System.Drawing.Color.White
        nud_PME_Pos_Ausgefahren.Value = txt_IW_PME_Pos_Ausgefahren.Text

        'Rückmeldung Eingefahren
        nud_PME_Rueckmeldung_Eingefahren.BackColor = System.Drawing.Color.White
        nud_PME_Rueckmeldung_Eingefahren.Value = txt_IW_PME_Rueckmeldung_Eingefahren.Text

        'Rückmeldung Ausgefahren
        nud_PME_Rueckmeldung_Ausgefahren.BackColor = System.Drawing.Color.White
        nud_PME_Rueckmeldung_Ausgefahren.Value = txt_IW_PME_Rueckmeldung_Ausgefahren.Text

        'Rückmeldung Vorwarnung Eingefahren
        nud_PME_Rueckmeldung_VorPosEingefahren.BackColor = System.Drawing.Color.White
        nud_PME_Rueckmeldung_VorPosEingefahren.Value = txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Text

        'Rückmeldung Voranmeldung Ausgefahren
        nud_PME_Rueckmeldung_VorPosAusgefahren.BackColor = System.Drawing.Color.White
        nud_PME_Rueckmeldung_VorPosAusgefahren.Value = txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Text

        nud_PME_Frequenz_retracted_position.BackColor = System.Drawing.Color.White
        ' Setting Value raises ValueChanged on the editor. Any handler attached to it then
        ' recompares the editor against the same read-back text.
        nud_PME_Frequenz_retracted_position.Value = txt_IW_PME_Frequenz_retracted_position.Text

        nud_PME_Frequenz_extended_position.BackColor = System.Drawing.Color.White
        nud_PME_Frequenz_extended_position.Value = txt_IW_PME_Frequenz_extended_position.Text

        nud_PME_Max_Frequenz.BackColor = System.Drawing.Color.White
        nud_PME_Max_Frequenz.Value = txt_IW_PME_max_Frequenz.Text

        nud_PME_Max_Force.BackColor = System.Drawing.Color.White
        nud_PME_Max_Force.Value = txt_IW_PME_max_Force.Text

        nud_PME_Beschleunigung.BackColor = System.Drawing.Color.White
        nud_PME_Beschleunigung.Value = txt_IW_PME_Beschleunigung.Text

        nud_PME_Verzoegerung.BackColor = System.Drawing.Color.White
        nud_PME_Verzoegerung.Value = txt_IW_PME_Verzoegerung.Text

        ' The position editors are reloaded without resetting their background color, unlike the
        ' editors above.
        nud_PME_Pos1.Value = txt_IW_PME_Pos1.Text
        nud_PME_Pos2.Value = txt_IW_PME_Pos2.Text
        nud_PME_Pos4.Value = txt_IW_PME_Pos4.Text
        nud_PME_Pos6.Value = txt_IW_PME_Pos6.Text
        nud_PME_Pos7.Value = txt_IW_PME_Pos7.Text
        nud_PME_Pos8.Value = txt_IW_PME_Pos8.Text

Fehler_Behandlung:
        If Err.Number <> 0 Then fctErrorHandler(Me.Name, "cbt_CustSett_Cancel_Click")

    End Sub


#End Region

#Region "Customer Advanced Settings"

    ''' <summary>
    ''' Colors the editor yellow while it differs from the read-back value and white when it
    ''' matches. If the read-back text cannot be converted, the error is swallowed at the label and
    ''' the color stays as it was; unlike the Send handlers, nothing is reported. The next four
    ''' handlers do the same for their own controls.
    ''' </summary>
    Private Sub nud_PME_Range_Aout_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Range_Aout.ValueChanged
        On Error GoTo Fehler_Behandlung

        If nud_PME_Range_Aout.Value <> txt_IW_PME_Range_Aout.Text Then
            nud_PME_Range_Aout.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Range_Aout.BackColor = System.Drawing.Color.White
        End If

Fehler_Behandlung:
    End Sub

    Private Sub nud_PME_Rotation_Aout_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Rotation_Aout.ValueChanged
        On Error GoTo Fehler_Behandlung

        If nud_PME_Rotation_Aout.Value <> txt_IW_PME_Rotation_Aout.Text Then
            nud_PME_Rotation_Aout.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Rotation_Aout.BackColor = System.Drawing.Color.White
        End If

Fehler_Behandlung:
    End Sub

    Private Sub nud_PME_HystereseDigitalOutput_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_HystereseDigitalOutput.ValueChanged
        On Error GoTo Fehler_Behandlung

        If nud_PME_HystereseDigitalOutput.Value <> txt_IW_PME_HystereseDigitalOutput.Text Then
            nud_PME_HystereseDigitalOutput.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_HystereseDigitalOutput.BackColor = System.Drawing.Color.White
        End If

Fehler_Behandlung:
    End Sub

    Private Sub nud_PME_Bremseneinfallzeit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Bremseneinfallzeit.ValueChanged
        On Error GoTo Fehler_Behandlung

        If nud_PME_Bremseneinfallzeit.Value <> txt_IW_PME_Bremseneinfallzeit.Text Then
            nud_PME_Bremseneinfallzeit.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Bremseneinfallzeit.BackColor = System.Drawing.Color.White
        End If

Fehler_Behandlung:
    End Sub

    Private Sub nud_PME_Bremsenlueftzeit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_PME_Bremsenlueftzeit.ValueChanged
        On Error GoTo Fehler_Behandlung

        If nud_PME_Bremsenlueftzeit.Value <> txt_IW_PME_Bremsenlueftzeit.Text Then
            nud_PME_Bremsenlueftzeit.BackColor = System.Drawing.Color.Yellow
        Else
            nud_PME_Bremsenlueftzeit.BackColor = System.Drawing.Color.White
        End If

Fehler_Behandlung:
    End Sub

    Private Sub cbo_PME_Motor_Parameteridentifikation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_PME_Motor_Parameteridentifikation.SelectedIndexChanged
        On Error GoTo Fehler_Behandlung

        ' The combo's SelectedValue, not its index or text, is compared with the read-back text.
        If cbo_PME_Motor_Parameteridentifikation.SelectedValue <> txt_IW_PME_Motor_Parameteridentifikation.Text Then
            cbo_PME_Motor_Parameteridentifikation.BackColor = System.Drawing.Color.Yellow
        Else
            cbo_PME_Motor_Parameteridentifikation.BackColor = System.Drawing.Color.White
        End If

Fehler_Behandlung:
    End Sub

    ''' <summary>
    ''' Writes the advanced settings. Each field is sent only when its editor differs from the
    ''' read-back value. After that, the two option fields are always written, even if nothing else
    ''' changed.
    ''' </summary>
    Private Sub cbt_CustAdvSett_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_CustAdvSett_Send.Click
        On Error GoTo Fehler_Behandlung

        Dim byte_1 As String = ""
        Dim byte_2 As String = ""
        Dim byte_3 As String = ""
        Dim byte_4 As String = ""

        'Aueßangsbereich
        If nud_PME_Range_Aout.Value <> txt_IW_PME_Range_Aout.Text Then
            ' The analog output range and rotation go to parameter 613 at sub-indexes 61 and 62,
            ' with factor 1000.
            Convert_Input_DW(nud_PME_Range_Aout.Text, 1000, byte_1, byte_2, byte_3, byte_4)
            WriteParameterDW(613, 61, byte_1, byte_2, byte_3, byte_4)
            nud_PME_Range_Aout.BackColor = System.Drawing.Color.White
        End If

        'Aueßangsrotation
        If nud_PME_Rotation_Aout.Value <> txt_IW_PME_Rotation_Aout.Text Then
            Convert_Input_DW(nud_PME_Rotation_Aout.Text, 1000, byte_1, byte_2, byte_3, byte_4)
            WriteParameterDW(613, 62, byte_1, byte_2, byte_3, byte_4)
            nud_PME_Rotation_Aout.BackColor = System.Drawing.Color.White
        End If

        'P-Faktor
        If nud_PME_Pfaktor.Value <> txt_IW_PME_Pfaktor.Text Then
            ' The P factor and position window use factor 10 and go to parameters 611 and 612. The
            ' hysteresis and the two brake times use factor 100 and go to parameters 625, 107 and
            ' 114.
            Convert_Input_W(nud_PME_Pfaktor.Text, 10, byte_1, byte_2)
            WriteParameterW(611, 0, byte_1, byte_2)
            nud_PME_Pfaktor.BackColor = System.Drawing.Color.White
        End If

        'Positions-Fenster
        If nud_PME_PositionWindow.Value <> txt_IW_PME_PositionWindow.Text Then
            Convert_Input_W(nud_PME_PositionWindow.Text, 10, byte_1, byte_2)
            WriteParameterW(612, 0, byte_1, byte_2)
            nud_PME_PositionWindow.BackColor = System.Drawing.Color.White
        End If

        'Hysterese Endage
        If nud_PME_HystereseDigitalOutput.Value <> txt_IW_PME_HystereseDigitalOutput.Text Then
            Convert_Input_W(nud_PME_HystereseDigitalOutput.Text, 100, byte_1, byte_2)
            WriteParameterW(625, 0, byte_1, byte_2)
            nud_PME_HystereseDigitalOutput.BackColor = System.Drawing.Color.White
        End If

        'Bremseinfallzeit
        If nud_PME_Bremseneinfallzeit.Value <> txt_IW_PME_Bremseneinfallzeit.Text Then
            Convert_Input_W(nud_PME_Bremseneinfallzeit.Text, 100, byte_1, byte_2)
            WriteParameterW(107, 0, byte_1, byte_2)
            nud_PME_Bremseneinfallzeit.BackColor = System.Drawing.Color.White
        End If

        'Bremse lüften
        If nud_PME_Bremsenlueftzeit.Value <> txt_IW_PME_Bremsenlueftzeit.Text Then
            Convert_Input_W(nud_PME_Bremsenlueftzeit.Text, 100, byte_1, byte_2)
            WriteParameterW(114, 0, byte_1, byte_2)
            nud_PME_Bremsenlueftzeit.BackColor = System.Drawing.Color.White
        End If

        'Parameteridentifikationsmodus
        If cbo_PME_Motor_Parameteridentifikation.SelectedValue <> txt_IW_PME_Motor_Parameteridentifikation.Text Then
            ' The change check uses SelectedValue, but the value sent is SelectedIndex, the item's
            ' position in the list, with factor 1, to parameter 220.
            Convert_Input_W(cbo_PME_Motor_Parameteridentifikation.SelectedIndex, 1, byte_1, byte_2)
            WriteParameterW(220, 0, byte_1, byte_2)
            cbo_PME_Motor_Parameteridentifikation.BackColor = System.Drawing.Color.White
        End If

        ' calculate_option_to_Value runs before option_value and option_value_1 are converted.
        ' These two go to parameter 613 at sub-indexes 54 and 21 on every send.
        calculate_option_to_Value()
        Convert_Input_DW(option_value, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(613, 54, byte_1, byte_2, byte_3, byte_4)

        Convert_Input_DW(option_value_1, 1000, byte_1, byte_2, byte_3, byte_4)
        WriteParameterDW(613, 21, byte_1, byte_2, byte_3, byte_4)

Fehler_Behandlung:
        If Err.Number <> 0 Then fctErrorHandler(Me.Name, "cbt_CustAdvSett_Send_Click")
    End Sub

    ''' <summary>
    ''' Writes any 4-byte parameter the user specifies by address, sub-address and factor. It writes
    ''' only when the value differs from the read-back box.
    ''' </summary>
    Private Sub cbt_CustAdvSett_Send_Special_Parameter_DW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_CustAdvSett_Send_Special_Parameter_DW.Click
        On Error GoTo Fehler_Behandlung

        Dim byte_1 As String = ""
        Dim byte_2 As String = ""
        Dim byte_3 As String = ""
        Dim byte_4 As String = ""

        If nud_PME_Parameter_Wert.Value <> txt_IW_Parameter_Wert.Text Then
            ' CInt on the Decimal factor rounds halves to the nearest even integer, so 2.5 becomes
            ' 2 and 3.5 becomes 4.
            Convert_Input_DW(nud_PME_Parameter_Wert.Text, CInt(nud_PME_Parameter_Faktor.Value), byte_1, byte_2, byte_3, byte_4)
            ' Non-numeric address or sub-address text makes CInt throw, which routes to
            ' fctErrorHandler. In that case nothing is written, because the conversion has already
            ' finished but the write has not started.
            WriteParameterDW(CInt(nud_PME_Parameter_Adresse.Text), CInt(nud_PME_Parameter_Subadresse.Text), byte_1, byte_2, byte_3, byte_4)
            nud_PME_Parameter_Wert.BackColor = System.Drawing.Color.White
        End If

Fehler_Behandlung:
        If Err.Number <> 0 Then fctErrorHandler(Me.Name, "cbt_CustAdvSett_Send_Special_Parameter_DW_Click")
    End Sub

    ''' <summary>
    ''' Works the same way as the 4-byte variant above, but converts the value to two bytes and
    ''' writes it with WriteParameterW.
    ''' </summary>
    Private Sub cbt_CustAdvSett_Send_Special_Parameter_W_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_CustAdvSett_Send_Special_Parameter_W.Click
        On Error GoTo Fehler_Behandlung

        Dim byte_1 As String = ""
        Dim byte_2 As String = ""
        If nud_PME_Parameter_Wert.Value <> txt_IW_Parameter_Wert.Text Then
            Convert_Input_W(nud_PME_Parameter_Wert.Text, CInt(nud_PME_Parameter_Faktor.Value), byte_1, byte_2)
            WriteParameterW(CInt(nud_PME_Parameter_Adresse.Text), CInt(nud_PME_Parameter_Subadresse.Text), byte_1, byte_2)
            nud_PME_Parameter_Wert.BackColor = System.Drawing.Color.White
        End If

Fehler_Behandlung:
        If Err.Number <> 0 Then fctErrorHandler(Me.Name, "cbt_CustAdvSett_Send_Special_Parameter_W_Click")
    End Sub

    ''' <summary>
    ''' Discards the edits on the advanced tab by reloading each editor from its read-back box and
    ''' turning it white. As on the basic tab, a value outside an editor's range throws and leaves
    ''' the remaining editors unchanged.
    ''' </summary>
    Private Sub cbt_CustAdvSett_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_CustAdvSett_Cancel.Click
        On Error GoTo Fehler_Behandlung

        'Aueßangsbereich Motorstrom
        nud_PME_Range_Aout.BackColor = System.Drawing.Color.White
        nud_PME_Range_Aout.Value = txt_IW_PME_Range_Aout.Text

        'Aueßangsrotation Motorstrom
        nud_PME_Rotation_Aout.BackColor = System.Drawing.Color.White
        nud_PME_Rotation_Aout.Value = txt_IW_PME_Rotation_Aout.Text

        'P-Faktor
        nud_PME_Pfaktor.BackColor = System.Drawing.Color.White
        nud_PME_Pfaktor.Value = txt_IW_PME_Pfaktor.Text

        'Positions-Fenster
        nud_PME_PositionWindow.BackColor = System.Drawing.Color.White
        nud_PME_PositionWindow.Value = txt_IW_PME_PositionWindow.Text

        'Hysterese Endage
        nud_PME_HystereseDigitalOutput.BackColor = System.Drawing.Color.White
        nud_PME_HystereseDigitalOutput.Value = txt_IW_PME_HystereseDigitalOutput.Text

        'Bremseinfallzeit
        nud_PME_Bremseneinfallzeit.BackColor = System.Drawing.Color.White
        nud_PME_Bremseneinfallzeit.Value = txt_IW_PME_Bremseneinfallzeit.Text

        'Bremse lüften
        nud_PME_Bremsenlueftzeit.BackColor = System.Drawing.Color.White
        nud_PME_Bremsenlueftzeit.Value = txt_IW_PME_Bremsenlueftzeit.Text

        'Parameteridentifikationsmodus
        cbo_PME_Motor_Parameteridentifikation.BackColor = System.Drawing.Color.White
        ' The combo is not reset by index. Its edit text is cleared, and the read-back text is
        ' then inserted as SelectedText.
        cbo_PME_Motor_Parameteridentifikation.Text = ""
        cbo_PME_Motor_Parameteridentifikation.SelectedText = txt_IW_PME_Motor_Parameteridentifikation.Text

Fehler_Behandlung:
        If Err.Number <> 0 Then fctErrorHandler(Me.Name, "cbt_CustAdvSett_Cancel_Click")
    End Sub

    ''' <summary>
    ''' Indexes 7, 10, 11 and 12 cannot be chosen and are forced back to 0. Setting SelectedIndex
    ''' inside this handler raises SelectedIndexChanged again, so a nested call compares and colors
    ''' with index 0 before this call finishes. Example: picking 10 resets to 0; if
    ''' cb_IW_Actual_Bus_Value1 is also at 0, both calls end with white.
    ''' </summary>
    Private Sub cb_Actual_Bus_Value1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Actual_Bus_Value1.SelectedIndexChanged
        On Error GoTo Fehler_Behandlung

        If cb_Actual_Bus_Value1.SelectedIndex = 7 Or cb_Actual_Bus_Value1.SelectedIndex = 10 Or cb_Actual_Bus_Value1.SelectedIndex = 11 Or cb_Actual_Bus_Value1.SelectedIndex = 12 Then
            cb_Actual_Bus_Value1.SelectedIndex = 0
        End If

        ' Unlike the numeric editors, the comparison here is index against index with the
        ' read-back combo, so no text conversion is involved.
        If cb_Actual_Bus_Value1.SelectedIndex <> cb_IW_Actual_Bus_Value1.SelectedIndex Then
            cb_Actual_Bus_Value1.BackColor = System.Drawing.Color.Yellow
        Else
            cb_Actual_Bus_Value1.BackColor = System.Drawing.Color.White
        End If

Fehler_Behandlung:

    End Sub

    ''' <summary>
    ''' Follows the same rules as the first bus value selector: the same blocked indexes, reset to
    ''' 0, and comparison with cb_IW_Actual_Bus_Value2.
    ''' </summary>
    Private Sub cb_Actual_Bus_Value2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Actual_Bus_Value2.SelectedIndexChanged
        On Error GoTo Fehler_Behandlung

        If cb_Actual_Bus_Value2.SelectedIndex = 7 Or cb_Actual_Bus_Value2.SelectedIndex = 10 Or cb_Actual_Bus_Value2.SelectedIndex = 11 Or cb_Actual_Bus_Value2.SelectedIndex = 12 Then
            cb_Actual_Bus_Value2.SelectedIndex = 0
        End If

        If cb_Actual_Bus_Value2.SelectedIndex <> cb_IW_Actual_Bus_Value2.SelectedIndex Then
            cb_Actual_Bus_Value2.BackColor = System.Drawing.Color.Yellow
        Else
            cb_Actual_Bus_Value2.BackColor = System.Drawing.Color.White
        End If

Fehler_Behandlung:

    End Sub

    ''' <summary>
    ''' Follows the same rules for the third selector, comparing against cb_IW_Actual_Bus_Value3.
    ''' Errors here are swallowed without a report.
    ''' </summary>
    Private Sub cb_Actual_Bus_Value3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Actual_Bus_Value3.SelectedIndexChanged
        On Error GoTo Fehler_Behandlung

        If cb_Actual_Bus_Value3.SelectedIndex = 7 Or cb_Actual_Bus_Value3.SelectedIndex = 10 Or cb_Actual_Bus_Value3.SelectedIndex = 11 Or cb_Actual_Bus_Value3.SelectedIndex = 12 Then
            cb_Actual_Bus_Value3.SelectedIndex = 0
        End If

        If cb_Actual_Bus_Value3.SelectedIndex <> cb_IW_Actual_Bus_Value3.SelectedIndex Then
            cb_Actual_Bus_Value3.BackColor = System.Drawing.Color.Yellow
        Else
            cb_Actual_Bus_Value3.BackColor = System.Drawing.Color.White
        End If

Fehler_Behandlung:

    End Sub

#End Region

End Class
