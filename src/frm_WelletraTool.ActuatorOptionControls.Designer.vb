Partial Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    Friend WithEvents nud_ParA_Bremsenwiderstand_Leistung As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_ParA_Bremsen_Widerstand_Leistung As System.Windows.Forms.Label
    Friend WithEvents nud_ParA_Bremsenwiderstand_Wert As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_ParA_Bremsen_Widerstand_Wert As System.Windows.Forms.Label
    Friend WithEvents nud_ParA_Geber_Motor_Untersetzung As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_Geber_Motor_Uebersetzung As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_off_abs_max_pos As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_ParA_max_Pos_Offeset As System.Windows.Forms.Label
    Friend WithEvents nud_off_abs_min_pos As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_ParA_min_Pos_offset As System.Windows.Forms.Label
    Friend WithEvents cbo_ParA_Rotation_A_B As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ParA_Rotation_A_B As System.Windows.Forms.Label
    Friend WithEvents nud_ParA_G_Untersetzung As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_G_Uebersetzung As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_ParA_G_Untersetzung As System.Windows.Forms.Label
    Friend WithEvents lbl_ParA_G_Uebersetzung As System.Windows.Forms.Label
    Friend WithEvents gb_AdditionalFunctions As System.Windows.Forms.GroupBox
    Friend WithEvents cb_option_Digital_Output_In_Position As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_Digital_Output_Error As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_analog_output As System.Windows.Forms.CheckBox
    Friend WithEvents cb_encoder_on_motor_shaft As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_slow_motion As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_2_DO As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_trust As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_acceleration As System.Windows.Forms.CheckBox
    Friend WithEvents cb_option_speed As System.Windows.Forms.CheckBox
    Friend WithEvents cb_analog_setpoint As System.Windows.Forms.CheckBox
    Friend WithEvents cbt_Reset_Encoder As System.Windows.Forms.Button
    Friend WithEvents cb_trust_controlled As System.Windows.Forms.CheckBox
    Friend WithEvents cbt_Werkseinstellung_programmieren As System.Windows.Forms.Button
    Friend WithEvents cb_8_prog_positions As System.Windows.Forms.CheckBox
    Friend WithEvents cb_2_prog_positions As System.Windows.Forms.CheckBox
    Friend WithEvents lb_Error As System.Windows.Forms.Label
    Friend WithEvents lb_In_Positon As System.Windows.Forms.Label
    Friend WithEvents cbt_WelletraSett_Cancel As System.Windows.Forms.Button
    Friend WithEvents cbt_WelletraSett_Send As System.Windows.Forms.Button
    Friend WithEvents lbl_CylinderSettings As System.Windows.Forms.Label
    Friend WithEvents cbo_ParA_Motor_Parameteridentifikation As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_ParA_M_Motorschaltung As System.Windows.Forms.ComboBox
    Friend WithEvents nud_ParA_SpeicherMode As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_M_Stator_Widerstand As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_ParA_M_cos_phi As System.Windows.Forms.NumericUpDown
End Class
