Partial Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeActuatorPage()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_WelletraTool))
        Me.txt_IW_ParA_Bremsenwiderstand_Leistung.ShortcutsEnabled = False
        Me.txt_IW_ParA_Bremsenwiderstand_Leistung.TabStop = False
        Me.txt_IW_ParA_Bremsenwiderstand_Wert.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_Bremsenwiderstand_Wert, "txt_IW_ParA_Bremsenwiderstand_Wert")
        Me.txt_IW_ParA_Bremsenwiderstand_Wert.Name = "txt_IW_ParA_Bremsenwiderstand_Wert"
        Me.txt_IW_ParA_Bremsenwiderstand_Wert.ReadOnly = True
        Me.txt_IW_ParA_Bremsenwiderstand_Wert.ShortcutsEnabled = False
        Me.txt_IW_ParA_Bremsenwiderstand_Wert.TabStop = False
        Me.txt_IW_ParA_Geber_Motor_Untersetzung.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_Geber_Motor_Untersetzung, "txt_IW_ParA_Geber_Motor_Untersetzung")
        Me.txt_IW_ParA_Geber_Motor_Untersetzung.Name = "txt_IW_ParA_Geber_Motor_Untersetzung"
        Me.txt_IW_ParA_Geber_Motor_Untersetzung.ReadOnly = True
        Me.txt_IW_ParA_Geber_Motor_Untersetzung.ShortcutsEnabled = False
        Me.txt_IW_ParA_Geber_Motor_Untersetzung.TabStop = False
        Me.txt_IW_ParA_Geber_Motor_Uebersetzung.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_Geber_Motor_Uebersetzung, "txt_IW_ParA_Geber_Motor_Uebersetzung")
        Me.txt_IW_ParA_Geber_Motor_Uebersetzung.Name = "txt_IW_ParA_Geber_Motor_Uebersetzung"
        Me.txt_IW_ParA_Geber_Motor_Uebersetzung.ReadOnly = True
        Me.txt_IW_ParA_Geber_Motor_Uebersetzung.ShortcutsEnabled = False
        Me.txt_IW_ParA_Geber_Motor_Uebersetzung.TabStop = False
        Me.txt_IW_ParA_max_Pos_Offset.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_max_Pos_Offset, "txt_IW_ParA_max_Pos_Offset")
        Me.txt_IW_ParA_max_Pos_Offset.ForeColor = System.Drawing.Color.Black
        Me.txt_IW_ParA_max_Pos_Offset.Name = "txt_IW_ParA_max_Pos_Offset"
        Me.txt_IW_ParA_max_Pos_Offset.ReadOnly = True
        Me.txt_IW_ParA_max_Pos_Offset.ShortcutsEnabled = False
        Me.txt_IW_ParA_max_Pos_Offset.TabStop = False
        Me.txt_IW_ParA_min_Pos_Offset.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_min_Pos_Offset, "txt_IW_ParA_min_Pos_Offset")
        Me.txt_IW_ParA_min_Pos_Offset.Name = "txt_IW_ParA_min_Pos_Offset"
        Me.txt_IW_ParA_min_Pos_Offset.ReadOnly = True
        Me.txt_IW_ParA_min_Pos_Offset.ShortcutsEnabled = False
        Me.txt_IW_ParA_min_Pos_Offset.TabStop = False
        Me.txt_IW_ParA_Rotation_A_B.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_Rotation_A_B, "txt_IW_ParA_Rotation_A_B")
        Me.txt_IW_ParA_Rotation_A_B.Name = "txt_IW_ParA_Rotation_A_B"
        Me.txt_IW_ParA_Rotation_A_B.ReadOnly = True
        Me.txt_IW_ParA_Rotation_A_B.ShortcutsEnabled = False
        Me.txt_IW_ParA_Rotation_A_B.TabStop = False
        Me.txt_IW_ParA_G_Untersetzung.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_G_Untersetzung, "txt_IW_ParA_G_Untersetzung")
        Me.txt_IW_ParA_G_Untersetzung.Name = "txt_IW_ParA_G_Untersetzung"
        Me.txt_IW_ParA_G_Untersetzung.ReadOnly = True
        Me.txt_IW_ParA_G_Untersetzung.ShortcutsEnabled = False
        Me.txt_IW_ParA_G_Untersetzung.TabStop = False
        Me.txt_IW_ParA_G_Uebersetzung.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_G_Uebersetzung, "txt_IW_ParA_G_Uebersetzung")
        Me.txt_IW_ParA_G_Uebersetzung.Name = "txt_IW_ParA_G_Uebersetzung"
        Me.txt_IW_ParA_G_Uebersetzung.ReadOnly = True
        Me.txt_IW_ParA_G_Uebersetzung.ShortcutsEnabled = False
        Me.txt_IW_ParA_G_Uebersetzung.TabStop = False
        Me.txt_IW_ParA_SpeicherMode.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_SpeicherMode, "txt_IW_ParA_SpeicherMode")
        Me.txt_IW_ParA_SpeicherMode.Name = "txt_IW_ParA_SpeicherMode"
        Me.txt_IW_ParA_SpeicherMode.ReadOnly = True
        Me.txt_IW_ParA_SpeicherMode.ShortcutsEnabled = False
        Me.txt_IW_ParA_SpeicherMode.TabStop = False
        Me.txt_IW_ParA_Motor_Parameteridentifikation.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_Motor_Parameteridentifikation, "txt_IW_ParA_Motor_Parameteridentifikation")
        Me.txt_IW_ParA_Motor_Parameteridentifikation.Name = "txt_IW_ParA_Motor_Parameteridentifikation"
        Me.txt_IW_ParA_Motor_Parameteridentifikation.ReadOnly = True
        Me.txt_IW_ParA_Motor_Parameteridentifikation.ShortcutsEnabled = False
        Me.txt_IW_ParA_Motor_Parameteridentifikation.TabStop = False
        Me.txt_IW_ParA_M_Stator_Widerstand.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_M_Stator_Widerstand, "txt_IW_ParA_M_Stator_Widerstand")
        Me.txt_IW_ParA_M_Stator_Widerstand.Name = "txt_IW_ParA_M_Stator_Widerstand"
        Me.txt_IW_ParA_M_Stator_Widerstand.ReadOnly = True
        Me.txt_IW_ParA_M_Stator_Widerstand.ShortcutsEnabled = False
        Me.txt_IW_ParA_M_Stator_Widerstand.TabStop = False
        Me.txt_IW_ParA_M_Motorschaltung.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_M_Motorschaltung, "txt_IW_ParA_M_Motorschaltung")
        Me.txt_IW_ParA_M_Motorschaltung.Name = "txt_IW_ParA_M_Motorschaltung"
        Me.txt_IW_ParA_M_Motorschaltung.ReadOnly = True
        Me.txt_IW_ParA_M_Motorschaltung.ShortcutsEnabled = False
        Me.txt_IW_ParA_M_Motorschaltung.TabStop = False
        Me.txt_IW_ParA_M_cos_phi.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_M_cos_phi, "txt_IW_ParA_M_cos_phi")
        Me.txt_IW_ParA_M_cos_phi.Name = "txt_IW_ParA_M_cos_phi"
        Me.txt_IW_ParA_M_cos_phi.ReadOnly = True
        Me.txt_IW_ParA_M_cos_phi.ShortcutsEnabled = False
        Me.txt_IW_ParA_M_cos_phi.TabStop = False
        Me.txt_IW_ParA_M_Nennleistung.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_M_Nennleistung, "txt_IW_ParA_M_Nennleistung")
        Me.txt_IW_ParA_M_Nennleistung.Name = "txt_IW_ParA_M_Nennleistung"
        Me.txt_IW_ParA_M_Nennleistung.ReadOnly = True
        Me.txt_IW_ParA_M_Nennleistung.ShortcutsEnabled = False
        Me.txt_IW_ParA_M_Nennleistung.TabStop = False
        Me.txt_IW_ParA_M_Nennspannung.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_M_Nennspannung, "txt_IW_ParA_M_Nennspannung")
        Me.txt_IW_ParA_M_Nennspannung.Name = "txt_IW_ParA_M_Nennspannung"
        Me.txt_IW_ParA_M_Nennspannung.ReadOnly = True
        Me.txt_IW_ParA_M_Nennspannung.ShortcutsEnabled = False
        Me.txt_IW_ParA_M_Nennspannung.TabStop = False
        Me.txt_IW_ParA_M_Nennstrom.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_M_Nennstrom, "txt_IW_ParA_M_Nennstrom")
        Me.txt_IW_ParA_M_Nennstrom.Name = "txt_IW_ParA_M_Nennstrom"
        Me.txt_IW_ParA_M_Nennstrom.ReadOnly = True
        Me.txt_IW_ParA_M_Nennstrom.ShortcutsEnabled = False
        Me.txt_IW_ParA_M_Nennstrom.TabStop = False
        Me.txt_IW_ParA_M_Nenndrehzahl.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_M_Nenndrehzahl, "txt_IW_ParA_M_Nenndrehzahl")
        Me.txt_IW_ParA_M_Nenndrehzahl.Name = "txt_IW_ParA_M_Nenndrehzahl"
        Me.txt_IW_ParA_M_Nenndrehzahl.ReadOnly = True
        Me.txt_IW_ParA_M_Nenndrehzahl.ShortcutsEnabled = False
        Me.txt_IW_ParA_M_Nenndrehzahl.TabStop = False
        Me.txt_IW_ParA_M_Nennfrequenz.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_M_Nennfrequenz, "txt_IW_ParA_M_Nennfrequenz")
        Me.txt_IW_ParA_M_Nennfrequenz.Name = "txt_IW_ParA_M_Nennfrequenz"
        Me.txt_IW_ParA_M_Nennfrequenz.ReadOnly = True
        Me.txt_IW_ParA_M_Nennfrequenz.ShortcutsEnabled = False
        Me.txt_IW_ParA_M_Nennfrequenz.TabStop = False
        Me.txt_IW_ParA_Drehmoment.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_Drehmoment, "txt_IW_ParA_Drehmoment")
        Me.txt_IW_ParA_Drehmoment.Name = "txt_IW_ParA_Drehmoment"
        Me.txt_IW_ParA_Drehmoment.ReadOnly = True
        Me.txt_IW_ParA_Drehmoment.ShortcutsEnabled = False
        Me.txt_IW_ParA_Drehmoment.TabStop = False
        Me.txt_IW_ParA_max_Frequenz.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_max_Frequenz, "txt_IW_ParA_max_Frequenz")
        Me.txt_IW_ParA_max_Frequenz.Name = "txt_IW_ParA_max_Frequenz"
        Me.txt_IW_ParA_max_Frequenz.ReadOnly = True
        Me.txt_IW_ParA_max_Frequenz.ShortcutsEnabled = False
        Me.txt_IW_ParA_max_Frequenz.TabStop = False
        Me.txt_IW_ParA_min_Frequenz.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_min_Frequenz, "txt_IW_ParA_min_Frequenz")
        Me.txt_IW_ParA_min_Frequenz.Name = "txt_IW_ParA_min_Frequenz"
        Me.txt_IW_ParA_min_Frequenz.ReadOnly = True
        Me.txt_IW_ParA_min_Frequenz.ShortcutsEnabled = False
        Me.txt_IW_ParA_min_Frequenz.TabStop = False
        Me.txt_IW_ParA_max_Pos.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_max_Pos, "txt_IW_ParA_max_Pos")
        Me.txt_IW_ParA_max_Pos.ForeColor = System.Drawing.Color.Black
        Me.txt_IW_ParA_max_Pos.Name = "txt_IW_ParA_max_Pos"
        Me.txt_IW_ParA_max_Pos.ReadOnly = True
        Me.txt_IW_ParA_max_Pos.ShortcutsEnabled = False
        Me.txt_IW_ParA_max_Pos.TabStop = False
        Me.txt_IW_ParA_min_Pos.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_min_Pos, "txt_IW_ParA_min_Pos")
        Me.txt_IW_ParA_min_Pos.Name = "txt_IW_ParA_min_Pos"
        Me.txt_IW_ParA_min_Pos.ReadOnly = True
        Me.txt_IW_ParA_min_Pos.ShortcutsEnabled = False
        Me.txt_IW_ParA_min_Pos.TabStop = False
        resources.ApplyResources(Me.nud_ParA_Bremsenwiderstand_Chopper, "nud_ParA_Bremsenwiderstand_Chopper")
        Me.nud_ParA_Bremsenwiderstand_Chopper.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nud_ParA_Bremsenwiderstand_Chopper.Name = "nud_ParA_Bremsenwiderstand_Chopper"
        Me.nud_ParA_Bremsenwiderstand_Chopper.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nud_ParA_Bremsenwiderstand_Leistung.DecimalPlaces = 2
        resources.ApplyResources(Me.nud_ParA_Bremsenwiderstand_Leistung, "nud_ParA_Bremsenwiderstand_Leistung")
        Me.nud_ParA_Bremsenwiderstand_Leistung.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.nud_ParA_Bremsenwiderstand_Leistung.Name = "nud_ParA_Bremsenwiderstand_Leistung"
        resources.ApplyResources(Me.lbl_ParA_Bremsen_Widerstand_Leistung, "lbl_ParA_Bremsen_Widerstand_Leistung")
        Me.lbl_ParA_Bremsen_Widerstand_Leistung.Name = "lbl_ParA_Bremsen_Widerstand_Leistung"
        resources.ApplyResources(Me.nud_ParA_Bremsenwiderstand_Wert, "nud_ParA_Bremsenwiderstand_Wert")
        Me.nud_ParA_Bremsenwiderstand_Wert.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.nud_ParA_Bremsenwiderstand_Wert.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nud_ParA_Bremsenwiderstand_Wert.Name = "nud_ParA_Bremsenwiderstand_Wert"
        Me.nud_ParA_Bremsenwiderstand_Wert.Value = New Decimal(New Integer() {120, 0, 0, 0})
        resources.ApplyResources(Me.lbl_ParA_Bremsen_Widerstand_Wert, "lbl_ParA_Bremsen_Widerstand_Wert")
        Me.lbl_ParA_Bremsen_Widerstand_Wert.Name = "lbl_ParA_Bremsen_Widerstand_Wert"
        resources.ApplyResources(Me.nud_ParA_Geber_Motor_Untersetzung, "nud_ParA_Geber_Motor_Untersetzung")
        Me.nud_ParA_Geber_Motor_Untersetzung.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.nud_ParA_Geber_Motor_Untersetzung.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_ParA_Geber_Motor_Untersetzung.Name = "nud_ParA_Geber_Motor_Untersetzung"
        Me.nud_ParA_Geber_Motor_Untersetzung.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.nud_ParA_Geber_Motor_Uebersetzung, "nud_ParA_Geber_Motor_Uebersetzung")
        Me.nud_ParA_Geber_Motor_Uebersetzung.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.nud_ParA_Geber_Motor_Uebersetzung.Minimum = New Decimal(New Integer() {65000, 0, 0, -2147483648})
        Me.nud_ParA_Geber_Motor_Uebersetzung.Name = "nud_ParA_Geber_Motor_Uebersetzung"
        Me.nud_ParA_Geber_Motor_Uebersetzung.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_off_abs_max_pos.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_off_abs_max_pos, "nud_off_abs_max_pos")
        Me.nud_off_abs_max_pos.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nud_off_abs_max_pos.Name = "nud_off_abs_max_pos"
        Me.ToolTip1.SetToolTip(Me.nud_off_abs_max_pos, resources.GetString("nud_off_abs_max_pos.ToolTip"))
        Me.nud_off_abs_max_pos.Value = New Decimal(New Integer() {2, 0, 0, 0})
        resources.ApplyResources(Me.lbl_ParA_max_Pos_Offeset, "lbl_ParA_max_Pos_Offeset")
        Me.lbl_ParA_max_Pos_Offeset.Name = "lbl_ParA_max_Pos_Offeset"
        Me.ToolTip1.SetToolTip(Me.lbl_ParA_max_Pos_Offeset, resources.GetString("lbl_ParA_max_Pos_Offeset.ToolTip"))
        Me.nud_off_abs_min_pos.BackColor = System.Drawing.Color.White
        Me.nud_off_abs_min_pos.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_off_abs_min_pos, "nud_off_abs_min_pos")
        Me.nud_off_abs_min_pos.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nud_off_abs_min_pos.Name = "nud_off_abs_min_pos"
        Me.ToolTip1.SetToolTip(Me.nud_off_abs_min_pos, resources.GetString("nud_off_abs_min_pos.ToolTip"))
        Me.nud_off_abs_min_pos.Value = New Decimal(New Integer() {2, 0, 0, 0})
        resources.ApplyResources(Me.lbl_ParA_min_Pos_offset, "lbl_ParA_min_Pos_offset")
        Me.lbl_ParA_min_Pos_offset.Name = "lbl_ParA_min_Pos_offset"
        Me.ToolTip1.SetToolTip(Me.lbl_ParA_min_Pos_offset, resources.GetString("lbl_ParA_min_Pos_offset.ToolTip"))
        Me.cbo_ParA_Rotation_A_B.FormattingEnabled = True
        resources.ApplyResources(Me.cbo_ParA_Rotation_A_B, "cbo_ParA_Rotation_A_B")
        Me.cbo_ParA_Rotation_A_B.Name = "cbo_ParA_Rotation_A_B"
        resources.ApplyResources(Me.lbl_ParA_Rotation_A_B, "lbl_ParA_Rotation_A_B")
        Me.lbl_ParA_Rotation_A_B.Name = "lbl_ParA_Rotation_A_B"
        resources.ApplyResources(Me.nud_ParA_G_Untersetzung, "nud_ParA_G_Untersetzung")
        Me.nud_ParA_G_Untersetzung.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.nud_ParA_G_Untersetzung.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_ParA_G_Untersetzung.Name = "nud_ParA_G_Untersetzung"
        Me.ToolTip1.SetToolTip(Me.nud_ParA_G_Untersetzung, resources.GetString("nud_ParA_G_Untersetzung.ToolTip"))
        Me.nud_ParA_G_Untersetzung.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.nud_ParA_G_Uebersetzung, "nud_ParA_G_Uebersetzung")
        Me.nud_ParA_G_Uebersetzung.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.nud_ParA_G_Uebersetzung.Minimum = New Decimal(New Integer() {65000, 0, 0, -2147483648})
        Me.nud_ParA_G_Uebersetzung.Name = "nud_ParA_G_Uebersetzung"
        Me.ToolTip1.SetToolTip(Me.nud_ParA_G_Uebersetzung, resources.GetString("nud_ParA_G_Uebersetzung.ToolTip"))
        Me.nud_ParA_G_Uebersetzung.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.lbl_ParA_G_Untersetzung, "lbl_ParA_G_Untersetzung")
        Me.lbl_ParA_G_Untersetzung.Name = "lbl_ParA_G_Untersetzung"
        Me.ToolTip1.SetToolTip(Me.lbl_ParA_G_Untersetzung, resources.GetString("lbl_ParA_G_Untersetzung.ToolTip"))
        resources.ApplyResources(Me.lbl_ParA_G_Uebersetzung, "lbl_ParA_G_Uebersetzung")
        Me.lbl_ParA_G_Uebersetzung.Name = "lbl_ParA_G_Uebersetzung"
        Me.ToolTip1.SetToolTip(Me.lbl_ParA_G_Uebersetzung, resources.GetString("lbl_ParA_G_Uebersetzung.ToolTip"))
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_unit_without_actuator)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_Digital_Output_Brake)
        Me.gb_AdditionalFunctions.Controls.Add(Me.lb_Brake)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_PROFINET)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_PROFIBUS)
        Me.gb_AdditionalFunctions.Controls.Add(Me.bt_Parameter_for_teststation)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_Digital_Output_In_Position)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_Digital_Output_Torque_Limit)
        Me.gb_AdditionalFunctions.Controls.Add(Me.lb_Torque_Limit)
        Me.gb_AdditionalFunctions.Controls.Add(Me.Nud_Reset_Encoder_Value)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_trust_limiting_switch_off)
        Me.gb_AdditionalFunctions.Controls.Add(Me.lbl_type_of_FC)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_FC_535E)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_FC_205E)
        Me.gb_AdditionalFunctions.Controls.Add(Me.tb_Type_of_FC)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_Bus_Controlled)
        Me.gb_AdditionalFunctions.Controls.Add(Me.tb_IW_Type_FC_P999)
        Me.gb_AdditionalFunctions.Controls.Add(Me.tb_IW_Type_FC_P744)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_Digital_Output_Error)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_analog_output)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_encoder_on_motor_shaft)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_slow_motion)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_2_DO)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_trust)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_acceleration)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_option_speed)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_analog_setpoint)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cbt_Reset_Encoder)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_trust_controlled)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cbt_Werkseinstellung_programmieren)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_8_prog_positions)
        Me.gb_AdditionalFunctions.Controls.Add(Me.lb_Error)
        Me.gb_AdditionalFunctions.Controls.Add(Me.lb_In_Positon)
        Me.gb_AdditionalFunctions.Controls.Add(Me.cb_2_prog_positions)
        resources.ApplyResources(Me.gb_AdditionalFunctions, "gb_AdditionalFunctions")
        Me.gb_AdditionalFunctions.Name = "gb_AdditionalFunctions"
        Me.gb_AdditionalFunctions.TabStop = False
        resources.ApplyResources(Me.cb_unit_without_actuator, "cb_unit_without_actuator")
        Me.cb_unit_without_actuator.Name = "cb_unit_without_actuator"
        Me.ToolTip1.SetToolTip(Me.cb_unit_without_actuator, resources.GetString("cb_unit_without_actuator.ToolTip"))
        Me.cb_unit_without_actuator.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_option_Digital_Output_Brake, "cb_option_Digital_Output_Brake")
        Me.cb_option_Digital_Output_Brake.Name = "cb_option_Digital_Output_Brake"
        Me.cb_option_Digital_Output_Brake.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lb_Brake, "lb_Brake")
        Me.lb_Brake.BackColor = System.Drawing.Color.Transparent
        Me.lb_Brake.Name = "lb_Brake"
        resources.ApplyResources(Me.cb_PROFINET, "cb_PROFINET")
        Me.cb_PROFINET.Name = "cb_PROFINET"
        Me.cb_PROFINET.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_PROFIBUS, "cb_PROFIBUS")
        Me.cb_PROFIBUS.Name = "cb_PROFIBUS"
        Me.cb_PROFIBUS.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.bt_Parameter_for_teststation, "bt_Parameter_for_teststation")
        Me.bt_Parameter_for_teststation.Name = "bt_Parameter_for_teststation"
        Me.ToolTip1.SetToolTip(Me.bt_Parameter_for_teststation, resources.GetString("bt_Parameter_for_teststation.ToolTip"))
        Me.bt_Parameter_for_teststation.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_option_Digital_Output_In_Position, "cb_option_Digital_Output_In_Position")
        Me.cb_option_Digital_Output_In_Position.Name = "cb_option_Digital_Output_In_Position"
        Me.cb_option_Digital_Output_In_Position.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_option_Digital_Output_Torque_Limit, "cb_option_Digital_Output_Torque_Limit")
        Me.cb_option_Digital_Output_Torque_Limit.Name = "cb_option_Digital_Output_Torque_Limit"
        Me.cb_option_Digital_Output_Torque_Limit.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lb_Torque_Limit, "lb_Torque_Limit")
        Me.lb_Torque_Limit.BackColor = System.Drawing.Color.Transparent
        Me.lb_Torque_Limit.Name = "lb_Torque_Limit"
        Me.Nud_Reset_Encoder_Value.DecimalPlaces = 3
        resources.ApplyResources(Me.Nud_Reset_Encoder_Value, "Nud_Reset_Encoder_Value")
        Me.Nud_Reset_Encoder_Value.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.Nud_Reset_Encoder_Value.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.Nud_Reset_Encoder_Value.Name = "Nud_Reset_Encoder_Value"
        Me.ToolTip1.SetToolTip(Me.Nud_Reset_Encoder_Value, resources.GetString("Nud_Reset_Encoder_Value.ToolTip"))
        resources.ApplyResources(Me.cb_option_trust_limiting_switch_off, "cb_option_trust_limiting_switch_off")
        Me.cb_option_trust_limiting_switch_off.Name = "cb_option_trust_limiting_switch_off"
        Me.ToolTip1.SetToolTip(Me.cb_option_trust_limiting_switch_off, resources.GetString("cb_option_trust_limiting_switch_off.ToolTip"))
        Me.cb_option_trust_limiting_switch_off.UseMnemonic = False
        Me.cb_option_trust_limiting_switch_off.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lbl_type_of_FC, "lbl_type_of_FC")
        Me.lbl_type_of_FC.Name = "lbl_type_of_FC"
        resources.ApplyResources(Me.cb_FC_535E, "cb_FC_535E")
        Me.cb_FC_535E.Name = "cb_FC_535E"
        Me.cb_FC_535E.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_FC_205E, "cb_FC_205E")
        Me.cb_FC_205E.Name = "cb_FC_205E"
        Me.cb_FC_205E.UseVisualStyleBackColor = True
        Me.tb_Type_of_FC.BackColor = System.Drawing.Color.LightGray
        Me.tb_Type_of_FC.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.tb_Type_of_FC, "tb_Type_of_FC")
        Me.tb_Type_of_FC.Name = "tb_Type_of_FC"
        Me.tb_Type_of_FC.ReadOnly = True
        Me.tb_Type_of_FC.ShortcutsEnabled = False
        Me.tb_Type_of_FC.TabStop = False
        resources.ApplyResources(Me.cb_Bus_Controlled, "cb_Bus_Controlled")
        Me.cb_Bus_Controlled.Name = "cb_Bus_Controlled"
        Me.cb_Bus_Controlled.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_option_Digital_Output_Error, "cb_option_Digital_Output_Error")
        Me.cb_option_Digital_Output_Error.Name = "cb_option_Digital_Output_Error"
        Me.cb_option_Digital_Output_Error.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_option_analog_output, "cb_option_analog_output")
        Me.cb_option_analog_output.Name = "cb_option_analog_output"
        Me.cb_option_analog_output.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_encoder_on_motor_shaft, "cb_encoder_on_motor_shaft")
        Me.cb_encoder_on_motor_shaft.CausesValidation = False
        Me.cb_encoder_on_motor_shaft.Checked = True
        Me.cb_encoder_on_motor_shaft.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cb_encoder_on_motor_shaft.Name = "cb_encoder_on_motor_shaft"
        Me.cb_encoder_on_motor_shaft.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_option_slow_motion, "cb_option_slow_motion")
        Me.cb_option_slow_motion.Name = "cb_option_slow_motion"
        Me.cb_option_slow_motion.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_option_2_DO, "cb_option_2_DO")
        Me.cb_option_2_DO.Name = "cb_option_2_DO"
        Me.cb_option_2_DO.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_option_trust, "cb_option_trust")
        Me.cb_option_trust.Name = "cb_option_trust"
        Me.cb_option_trust.UseMnemonic = False
        Me.cb_option_trust.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_option_acceleration, "cb_option_acceleration")
        Me.cb_option_acceleration.Name = "cb_option_acceleration"
        Me.cb_option_acceleration.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_option_speed, "cb_option_speed")
        Me.cb_option_speed.Name = "cb_option_speed"
        Me.cb_option_speed.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_analog_setpoint, "cb_analog_setpoint")
        Me.cb_analog_setpoint.Name = "cb_analog_setpoint"
        Me.cb_analog_setpoint.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cbt_Reset_Encoder, "cbt_Reset_Encoder")
        Me.cbt_Reset_Encoder.Name = "cbt_Reset_Encoder"
        Me.ToolTip1.SetToolTip(Me.cbt_Reset_Encoder, resources.GetString("cbt_Reset_Encoder.ToolTip"))
        Me.cbt_Reset_Encoder.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_trust_controlled, "cb_trust_controlled")
        Me.cb_trust_controlled.Name = "cb_trust_controlled"
        Me.cb_trust_controlled.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cbt_Werkseinstellung_programmieren, "cbt_Werkseinstellung_programmieren")
        Me.cbt_Werkseinstellung_programmieren.Name = "cbt_Werkseinstellung_programmieren"
        Me.ToolTip1.SetToolTip(Me.cbt_Werkseinstellung_programmieren, resources.GetString("cbt_Werkseinstellung_programmieren.ToolTip"))
        Me.cbt_Werkseinstellung_programmieren.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_8_prog_positions, "cb_8_prog_positions")
        Me.cb_8_prog_positions.Name = "cb_8_prog_positions"
        Me.cb_8_prog_positions.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lb_Error, "lb_Error")
        Me.lb_Error.BackColor = System.Drawing.Color.Transparent
        Me.lb_Error.Name = "lb_Error"
        resources.ApplyResources(Me.lb_In_Positon, "lb_In_Positon")
        Me.lb_In_Positon.BackColor = System.Drawing.Color.Transparent
        Me.lb_In_Positon.Name = "lb_In_Positon"
        resources.ApplyResources(Me.cb_2_prog_positions, "cb_2_prog_positions")
        Me.cb_2_prog_positions.Name = "cb_2_prog_positions"
        Me.cb_2_prog_positions.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cbt_WelletraSett_Cancel, "cbt_WelletraSett_Cancel")
        Me.cbt_WelletraSett_Cancel.Name = "cbt_WelletraSett_Cancel"
        Me.ToolTip1.SetToolTip(Me.cbt_WelletraSett_Cancel, resources.GetString("cbt_WelletraSett_Cancel.ToolTip"))
        Me.cbt_WelletraSett_Cancel.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cbt_WelletraSett_Send, "cbt_WelletraSett_Send")
        Me.cbt_WelletraSett_Send.Name = "cbt_WelletraSett_Send"
        Me.ToolTip1.SetToolTip(Me.cbt_WelletraSett_Send, resources.GetString("cbt_WelletraSett_Send.ToolTip"))
        Me.cbt_WelletraSett_Send.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lbl_CylinderSettings, "lbl_CylinderSettings")
        Me.lbl_CylinderSettings.Name = "lbl_CylinderSettings"
        Me.cbo_ParA_Motor_Parameteridentifikation.FormattingEnabled = True
        resources.ApplyResources(Me.cbo_ParA_Motor_Parameteridentifikation, "cbo_ParA_Motor_Parameteridentifikation")
        Me.cbo_ParA_Motor_Parameteridentifikation.Name = "cbo_ParA_Motor_Parameteridentifikation"
        Me.cbo_ParA_M_Motorschaltung.FormattingEnabled = True
        resources.ApplyResources(Me.cbo_ParA_M_Motorschaltung, "cbo_ParA_M_Motorschaltung")
        Me.cbo_ParA_M_Motorschaltung.Name = "cbo_ParA_M_Motorschaltung"
        resources.ApplyResources(Me.nud_ParA_SpeicherMode, "nud_ParA_SpeicherMode")
        Me.nud_ParA_SpeicherMode.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nud_ParA_SpeicherMode.Name = "nud_ParA_SpeicherMode"
        Me.nud_ParA_SpeicherMode.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_ParA_M_Stator_Widerstand.DecimalPlaces = 2
        resources.ApplyResources(Me.nud_ParA_M_Stator_Widerstand, "nud_ParA_M_Stator_Widerstand")
        Me.nud_ParA_M_Stator_Widerstand.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.nud_ParA_M_Stator_Widerstand.Name = "nud_ParA_M_Stator_Widerstand"
        Me.nud_ParA_M_Stator_Widerstand.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nud_ParA_M_cos_phi.DecimalPlaces = 2
        resources.ApplyResources(Me.nud_ParA_M_cos_phi, "nud_ParA_M_cos_phi")
        Me.nud_ParA_M_cos_phi.Maximum = New Decimal(New Integer() {9, 0, 0, 65536})
        Me.nud_ParA_M_cos_phi.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.nud_ParA_M_cos_phi.Name = "nud_ParA_M_cos_phi"
        Me.nud_ParA_M_cos_phi.Value = New Decimal(New Integer() {74, 0, 0, 131072})
        Me.nud_ParA_M_Nennleistung.DecimalPlaces = 2
        resources.ApplyResources(Me.nud_ParA_M_Nennleistung, "nud_ParA_M_Nennleistung")
        Me.nud_ParA_M_Nennleistung.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.nud_ParA_M_Nennleistung.Name = "nud_ParA_M_Nennleistung"
        Me.nud_ParA_M_Nennleistung.Value = New Decimal(New Integer() {37, 0, 0, 131072})
        resources.ApplyResources(Me.nud_ParA_M_Nennspannung, "nud_ParA_M_Nennspannung")
        Me.nud_ParA_M_Nennspannung.Maximum = New Decimal(New Integer() {800, 0, 0, 0})
        Me.nud_ParA_M_Nennspannung.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nud_ParA_M_Nennspannung.Name = "nud_ParA_M_Nennspannung"
        Me.nud_ParA_M_Nennspannung.Value = New Decimal(New Integer() {400, 0, 0, 0})
        Me.nud_ParA_M_Nennstrom.DecimalPlaces = 1
        resources.ApplyResources(Me.nud_ParA_M_Nennstrom, "nud_ParA_M_Nennstrom")
        Me.nud_ParA_M_Nennstrom.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.nud_ParA_M_Nennstrom.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nud_ParA_M_Nennstrom.Name = "nud_ParA_M_Nennstrom"
        Me.nud_ParA_M_Nennstrom.Value = New Decimal(New Integer() {15, 0, 0, 65536})
        resources.ApplyResources(Me.nud_ParA_M_Nenndrehzahl, "nud_ParA_M_Nenndrehzahl")
        Me.nud_ParA_M_Nenndrehzahl.Maximum = New Decimal(New Integer() {24000, 0, 0, 0})
        Me.nud_ParA_M_Nenndrehzahl.Minimum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.nud_ParA_M_Nenndrehzahl.Name = "nud_ParA_M_Nenndrehzahl"
        Me.nud_ParA_M_Nenndrehzahl.Value = New Decimal(New Integer() {1380, 0, 0, 0})
        resources.ApplyResources(Me.nud_ParA_M_Nennfrequenz, "nud_ParA_M_Nennfrequenz")
        Me.nud_ParA_M_Nennfrequenz.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.nud_ParA_M_Nennfrequenz.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nud_ParA_M_Nennfrequenz.Name = "nud_ParA_M_Nennfrequenz"
        Me.nud_ParA_M_Nennfrequenz.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.nud_ParA_Drehmoment.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.nud_ParA_Drehmoment, "nud_ParA_Drehmoment")
        Me.nud_ParA_Drehmoment.Maximum = New Decimal(New Integer() {401, 0, 0, 0})
        Me.nud_ParA_Drehmoment.Minimum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.nud_ParA_Drehmoment.Name = "nud_ParA_Drehmoment"
        Me.nud_ParA_Drehmoment.Value = New Decimal(New Integer() {35, 0, 0, 0})
        Me.nud_ParA_max_Frequenz.DecimalPlaces = 1
        resources.ApplyResources(Me.nud_ParA_max_Frequenz, "nud_ParA_max_Frequenz")
        Me.nud_ParA_max_Frequenz.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.nud_ParA_max_Frequenz.Name = "nud_ParA_max_Frequenz"
        Me.nud_ParA_max_Frequenz.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.nud_ParA_min_Frequenz.DecimalPlaces = 1
        resources.ApplyResources(Me.nud_ParA_min_Frequenz, "nud_ParA_min_Frequenz")
        Me.nud_ParA_min_Frequenz.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.nud_ParA_min_Frequenz.Name = "nud_ParA_min_Frequenz"
        Me.nud_ParA_min_Frequenz.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nud_ParA_max_Pos.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_ParA_max_Pos, "nud_ParA_max_Pos")
        Me.nud_ParA_max_Pos.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_ParA_max_Pos.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_ParA_max_Pos.Name = "nud_ParA_max_Pos"
        Me.ToolTip1.SetToolTip(Me.nud_ParA_max_Pos, resources.GetString("nud_ParA_max_Pos.ToolTip"))
        Me.nud_ParA_max_Pos.Value = New Decimal(New Integer() {102, 0, 0, 0})
        Me.nud_ParA_min_Pos.BackColor = System.Drawing.Color.White
        Me.nud_ParA_min_Pos.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_ParA_min_Pos, "nud_ParA_min_Pos")
        Me.nud_ParA_min_Pos.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_ParA_min_Pos.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_ParA_min_Pos.Name = "nud_ParA_min_Pos"
        Me.ToolTip1.SetToolTip(Me.nud_ParA_min_Pos, resources.GetString("nud_ParA_min_Pos.ToolTip"))
        Me.nud_ParA_min_Pos.Value = New Decimal(New Integer() {2, 0, 0, -2147483648})
        resources.ApplyResources(Me.lbl_ParA_SpeicherMode, "lbl_ParA_SpeicherMode")
        Me.lbl_ParA_SpeicherMode.Name = "lbl_ParA_SpeicherMode"
        resources.ApplyResources(Me.lbl_ParA_Motor_Parameteridentifikation, "lbl_ParA_Motor_Parameteridentifikation")
        Me.lbl_ParA_Motor_Parameteridentifikation.Name = "lbl_ParA_Motor_Parameteridentifikation"
        resources.ApplyResources(Me.lbl_ParA_M_Nennspannung, "lbl_ParA_M_Nennspannung")
        Me.lbl_ParA_M_Nennspannung.Name = "lbl_ParA_M_Nennspannung"
        resources.ApplyResources(Me.lbl_ParA_M_Stator_Widerstand, "lbl_ParA_M_Stator_Widerstand")
        Me.lbl_ParA_M_Stator_Widerstand.Name = "lbl_ParA_M_Stator_Widerstand"
        resources.ApplyResources(Me.lbl_ParA_M_Motorschaltung, "lbl_ParA_M_Motorschaltung")
        Me.lbl_ParA_M_Motorschaltung.Name = "lbl_ParA_M_Motorschaltung"
        resources.ApplyResources(Me.lbl_ParA_M_cos_phi, "lbl_ParA_M_cos_phi")
        Me.lbl_ParA_M_cos_phi.Name = "lbl_ParA_M_cos_phi"
        resources.ApplyResources(Me.lbl_ParA_M_Nennleistung, "lbl_ParA_M_Nennleistung")
        Me.lbl_ParA_M_Nennleistung.Name = "lbl_ParA_M_Nennleistung"
        resources.ApplyResources(Me.lbl_ParA_M_Nennstrom, "lbl_ParA_M_Nennstrom")
        Me.lbl_ParA_M_Nennstrom.Name = "lbl_ParA_M_Nennstrom"
        resources.ApplyResources(Me.lbl_ParA_M_Nenndrehzahl, "lbl_ParA_M_Nenndrehzahl")
        Me.lbl_ParA_M_Nenndrehzahl.Name = "lbl_ParA_M_Nenndrehzahl"
        resources.ApplyResources(Me.lbl_ParA_M_Nennfrequenz, "lbl_ParA_M_Nennfrequenz")
        Me.lbl_ParA_M_Nennfrequenz.Name = "lbl_ParA_M_Nennfrequenz"
        resources.ApplyResources(Me.lbl_ParA_Drehmoment, "lbl_ParA_Drehmoment")
        Me.lbl_ParA_Drehmoment.Name = "lbl_ParA_Drehmoment"
        resources.ApplyResources(Me.lbl_ParA_max_Frequenz, "lbl_ParA_max_Frequenz")
        Me.lbl_ParA_max_Frequenz.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ParA_max_Frequenz.Name = "lbl_ParA_max_Frequenz"
        resources.ApplyResources(Me.lbl_ParA_min_Frequenz, "lbl_ParA_min_Frequenz")
        Me.lbl_ParA_min_Frequenz.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ParA_min_Frequenz.Name = "lbl_ParA_min_Frequenz"
        resources.ApplyResources(Me.lbl_ParA_max_Pos, "lbl_ParA_max_Pos")
        Me.lbl_ParA_max_Pos.Name = "lbl_ParA_max_Pos"
        Me.ToolTip1.SetToolTip(Me.lbl_ParA_max_Pos, resources.GetString("lbl_ParA_max_Pos.ToolTip"))
        resources.ApplyResources(Me.lbl_ParA_min_Pos, "lbl_ParA_min_Pos")
        Me.lbl_ParA_min_Pos.Name = "lbl_ParA_min_Pos"
        Me.ToolTip1.SetToolTip(Me.lbl_ParA_min_Pos, resources.GetString("lbl_ParA_min_Pos.ToolTip"))
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1, Me.RectangleShape5, Me.RectangleShape2})
        Me.ShapeContainer1.TabStop = False
        resources.ApplyResources(Me.RectangleShape1, "RectangleShape1")
        Me.RectangleShape1.Name = "RectangleShape1"
        resources.ApplyResources(Me.RectangleShape5, "RectangleShape5")
        Me.RectangleShape5.Name = "RectangleShape5"
        resources.ApplyResources(Me.RectangleShape2, "RectangleShape2")
        Me.RectangleShape2.Name = "RectangleShape2"
        resources.ApplyResources(Me.lbl_ParA_Bremsen_Widerstand_Chopper, "lbl_ParA_Bremsen_Widerstand_Chopper")
        Me.lbl_ParA_Bremsen_Widerstand_Chopper.Name = "lbl_ParA_Bremsen_Widerstand_Chopper"
        Me.Nud_Jog_Position.DecimalPlaces = 3
        resources.ApplyResources(Me.Nud_Jog_Position, "Nud_Jog_Position")
        Me.Nud_Jog_Position.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.Nud_Jog_Position.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.Nud_Jog_Position.Name = "Nud_Jog_Position"
        Me.ToolTip1.SetToolTip(Me.Nud_Jog_Position, resources.GetString("Nud_Jog_Position.ToolTip"))
        resources.ApplyResources(Me.btnJogLeft_slow, "btnJogLeft_slow")
        Me.btnJogLeft_slow.Name = "btnJogLeft_slow"
        Me.ToolTip1.SetToolTip(Me.btnJogLeft_slow, resources.GetString("btnJogLeft_slow.ToolTip"))
        Me.btnJogLeft_slow.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.btnJogRight_slow, "btnJogRight_slow")
        Me.btnJogRight_slow.Name = "btnJogRight_slow"
        Me.ToolTip1.SetToolTip(Me.btnJogRight_slow, resources.GetString("btnJogRight_slow.ToolTip"))
        Me.btnJogRight_slow.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.bt_jog, "bt_jog")
        Me.bt_jog.Name = "bt_jog"
        Me.ToolTip1.SetToolTip(Me.bt_jog, resources.GetString("bt_jog.ToolTip"))
        Me.bt_jog.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.btnJogLeft, "btnJogLeft")
        Me.btnJogLeft.Name = "btnJogLeft"
        Me.ToolTip1.SetToolTip(Me.btnJogLeft, resources.GetString("btnJogLeft.ToolTip"))
        Me.btnJogLeft.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.btnJogRight, "btnJogRight")
        Me.btnJogRight.Name = "btnJogRight"
        Me.ToolTip1.SetToolTip(Me.btnJogRight, resources.GetString("btnJogRight.ToolTip"))
        Me.btnJogRight.UseVisualStyleBackColor = True
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.Controls.Add(Me.Nud_Jog_Position)
        Me.Panel1.Controls.Add(Me.CB_Bigger_Range)
        Me.Panel1.Controls.Add(Me.lbl_Position_Range)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.lb_Hz2)
        Me.Panel1.Controls.Add(Me.lb_Hertz1)
        Me.Panel1.Controls.Add(Me.tb_speed_fast)
        Me.Panel1.Controls.Add(Me.tb_speed_slow)
        Me.Panel1.Controls.Add(Me.btnJogLeft_slow)
        Me.Panel1.Controls.Add(Me.btnJogRight_slow)
        Me.Panel1.Controls.Add(Me.bt_jog)
        Me.Panel1.Controls.Add(Me.tb_Jog_Position)
        Me.Panel1.Controls.Add(Me.btnJogLeft)
        Me.Panel1.Controls.Add(Me.btnJogRight)
        Me.Panel1.Controls.Add(Me.sbSpeed)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.TrackBar1)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        resources.ApplyResources(Me.CB_Bigger_Range, "CB_Bigger_Range")
        Me.CB_Bigger_Range.Name = "CB_Bigger_Range"
        Me.CB_Bigger_Range.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lbl_Position_Range, "lbl_Position_Range")
        Me.lbl_Position_Range.ForeColor = System.Drawing.Color.Red
        Me.lbl_Position_Range.Name = "lbl_Position_Range"
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        resources.ApplyResources(Me.lb_Hz2, "lb_Hz2")
        Me.lb_Hz2.Name = "lb_Hz2"
        resources.ApplyResources(Me.lb_Hertz1, "lb_Hertz1")
        Me.lb_Hertz1.Name = "lb_Hertz1"
        Me.tb_Jog_Position.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Jog_Position, "tb_Jog_Position")
        Me.tb_Jog_Position.Name = "tb_Jog_Position"
        Me.tb_Jog_Position.ShortcutsEnabled = False
        Me.tb_Jog_Position.TabStop = False
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        resources.ApplyResources(Me.TrackBar1, "TrackBar1")
        Me.TrackBar1.Name = "TrackBar1"
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        resources.ApplyResources(Me.pb_Errors, "pb_Errors")
        Me.pb_Errors.Name = "pb_Errors"
        Me.pb_Errors.TabStop = False
        Me.PictureBox2.Image = Global.TordaRio.My.Resources.Resources.tordario_icon
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pn_ActiveState)
        Me.Controls.Add(Me.pb_Errors)
        Me.Controls.Add(Me.tab_Main)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_WelletraTool"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.pn_ActiveState.ResumeLayout(False)
        Me.pn_ActiveState.PerformLayout()
        CType(Me.pb_Cylinder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_time_out, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Einschaltsperre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Einschaltbereit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_FU_laeuft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Scaling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Data_Transfer_right_hand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Data_Transfer_left_hand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_CylinderMove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Disconnected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Connected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_Main.ResumeLayout(False)
        Me.pg_Connection.ResumeLayout(False)
        Me.pg_Connection.PerformLayout()
        CType(Me.NUD_Reset_Encoder_Value_Customer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pg_CustomerSettings.ResumeLayout(False)
        Me.pg_CustomerSettings.PerformLayout()
        CType(Me.nud_PME_Frequenz_extended_position, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Frequenz_retracted_position, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Max_Force, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Pos2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Pos1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Pos8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Pos7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Pos6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Pos4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Rueckmeldung_VorPosAusgefahren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Rueckmeldung_VorPosEingefahren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Verzoegerung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Beschleunigung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Max_Frequenz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Rueckmeldung_Ausgefahren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Rueckmeldung_Eingefahren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Pos_Ausgefahren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Pos_Eingefahren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pg_CustomerAdvancedSettings.ResumeLayout(False)
        Me.pg_CustomerAdvancedSettings.PerformLayout()
        CType(Me.nud_PME_Rotation_Aout_Force, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_HystereseDigitalOutput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Parameter_Wert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Parameter_Faktor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Parameter_Subadresse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Parameter_Adresse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Bremsenlueftzeit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Bremseneinfallzeit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_PositionWindow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Pfaktor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Rotation_Aout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Range_Aout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pg_BusParameter.ResumeLayout(False)
        Me.pg_BusParameter.PerformLayout()
        CType(Me.nud_PME_Parameter_Faktor_BP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Parameter_Subadresse_BP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_PME_Parameter_Adresse_BP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_SpeicherMode_BP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pg_Errors.ResumeLayout(False)
        Me.pg_Errors.PerformLayout()
        Me.pg_Help.ResumeLayout(False)
        Me.pg_Help.PerformLayout()
        Me.pg_CylinderSettings.ResumeLayout(False)
        Me.pg_CylinderSettings.PerformLayout()
        CType(Me.nud_ParA_Bremsenwiderstand_Chopper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_Bremsenwiderstand_Leistung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_Bremsenwiderstand_Wert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_Geber_Motor_Untersetzung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_Geber_Motor_Uebersetzung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_off_abs_max_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_off_abs_min_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_G_Untersetzung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_G_Uebersetzung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_AdditionalFunctions.ResumeLayout(False)
        Me.gb_AdditionalFunctions.PerformLayout()
        CType(Me.Nud_Reset_Encoder_Value, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_SpeicherMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_M_Stator_Widerstand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_M_cos_phi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_M_Nennleistung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_M_Nennspannung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_M_Nennstrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_M_Nenndrehzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_M_Nennfrequenz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_Drehmoment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_max_Frequenz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_min_Frequenz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_max_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ParA_min_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nud_Jog_Position, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Errors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
