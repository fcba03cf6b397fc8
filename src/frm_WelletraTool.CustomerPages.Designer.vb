Partial Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeCustomerPages()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_WelletraTool))
        Me.nud_PME_Rueckmeldung_VorPosEingefahren.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_PME_Rueckmeldung_VorPosEingefahren, "nud_PME_Rueckmeldung_VorPosEingefahren")
        Me.nud_PME_Rueckmeldung_VorPosEingefahren.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_PME_Rueckmeldung_VorPosEingefahren.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_PME_Rueckmeldung_VorPosEingefahren.Name = "nud_PME_Rueckmeldung_VorPosEingefahren"
        Me.nud_PME_Rueckmeldung_VorPosEingefahren.Value = New Decimal(New Integer() {15, 0, 0, 0})
        resources.ApplyResources(Me.lbl_PME_Rueckmeldung_VorPosEingefahren, "lbl_PME_Rueckmeldung_VorPosEingefahren")
        Me.lbl_PME_Rueckmeldung_VorPosEingefahren.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PME_Rueckmeldung_VorPosEingefahren.Name = "lbl_PME_Rueckmeldung_VorPosEingefahren"
        resources.ApplyResources(Me.lbl_PME_Rueckmeldung_VorPosAusgefahren, "lbl_PME_Rueckmeldung_VorPosAusgefahren")
        Me.lbl_PME_Rueckmeldung_VorPosAusgefahren.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PME_Rueckmeldung_VorPosAusgefahren.Name = "lbl_PME_Rueckmeldung_VorPosAusgefahren"
        resources.ApplyResources(Me.lbl_PME_Poti_Einstellung2, "lbl_PME_Poti_Einstellung2")
        Me.lbl_PME_Poti_Einstellung2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PME_Poti_Einstellung2.Name = "lbl_PME_Poti_Einstellung2"
        resources.ApplyResources(Me.cbt_CustSett_Cancel, "cbt_CustSett_Cancel")
        Me.cbt_CustSett_Cancel.Name = "cbt_CustSett_Cancel"
        Me.ToolTip1.SetToolTip(Me.cbt_CustSett_Cancel, resources.GetString("cbt_CustSett_Cancel.ToolTip"))
        Me.cbt_CustSett_Cancel.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cbt_CustSett_Send, "cbt_CustSett_Send")
        Me.cbt_CustSett_Send.Name = "cbt_CustSett_Send"
        Me.ToolTip1.SetToolTip(Me.cbt_CustSett_Send, resources.GetString("cbt_CustSett_Send.ToolTip"))
        Me.cbt_CustSett_Send.UseVisualStyleBackColor = True
        Me.nud_PME_Verzoegerung.BackColor = System.Drawing.Color.White
        Me.nud_PME_Verzoegerung.DecimalPlaces = 1
        resources.ApplyResources(Me.nud_PME_Verzoegerung, "nud_PME_Verzoegerung")
        Me.nud_PME_Verzoegerung.Maximum = New Decimal(New Integer() {320, 0, 0, 0})
        Me.nud_PME_Verzoegerung.Name = "nud_PME_Verzoegerung"
        Me.nud_PME_Verzoegerung.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_PME_Beschleunigung.BackColor = System.Drawing.Color.White
        Me.nud_PME_Beschleunigung.DecimalPlaces = 1
        resources.ApplyResources(Me.nud_PME_Beschleunigung, "nud_PME_Beschleunigung")
        Me.nud_PME_Beschleunigung.Maximum = New Decimal(New Integer() {320, 0, 0, 0})
        Me.nud_PME_Beschleunigung.Name = "nud_PME_Beschleunigung"
        Me.nud_PME_Beschleunigung.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_PME_Max_Frequenz.BackColor = System.Drawing.Color.White
        Me.nud_PME_Max_Frequenz.DecimalPlaces = 1
        Me.nud_PME_Max_Frequenz.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.nud_PME_Max_Frequenz, "nud_PME_Max_Frequenz")
        Me.nud_PME_Max_Frequenz.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.nud_PME_Max_Frequenz.Name = "nud_PME_Max_Frequenz"
        Me.nud_PME_Rueckmeldung_Ausgefahren.BackColor = System.Drawing.Color.White
        Me.nud_PME_Rueckmeldung_Ausgefahren.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_PME_Rueckmeldung_Ausgefahren, "nud_PME_Rueckmeldung_Ausgefahren")
        Me.nud_PME_Rueckmeldung_Ausgefahren.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_PME_Rueckmeldung_Ausgefahren.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_PME_Rueckmeldung_Ausgefahren.Name = "nud_PME_Rueckmeldung_Ausgefahren"
        Me.nud_PME_Rueckmeldung_Ausgefahren.Value = New Decimal(New Integer() {90, 0, 0, 0})
        Me.nud_PME_Rueckmeldung_Eingefahren.BackColor = System.Drawing.Color.White
        Me.nud_PME_Rueckmeldung_Eingefahren.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_PME_Rueckmeldung_Eingefahren, "nud_PME_Rueckmeldung_Eingefahren")
        Me.nud_PME_Rueckmeldung_Eingefahren.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_PME_Rueckmeldung_Eingefahren.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_PME_Rueckmeldung_Eingefahren.Name = "nud_PME_Rueckmeldung_Eingefahren"
        Me.nud_PME_Rueckmeldung_Eingefahren.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nud_PME_Pos_Ausgefahren.BackColor = System.Drawing.Color.White
        Me.nud_PME_Pos_Ausgefahren.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_PME_Pos_Ausgefahren, "nud_PME_Pos_Ausgefahren")
        Me.nud_PME_Pos_Ausgefahren.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_PME_Pos_Ausgefahren.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_PME_Pos_Ausgefahren.Name = "nud_PME_Pos_Ausgefahren"
        Me.nud_PME_Pos_Ausgefahren.Value = New Decimal(New Integer() {95, 0, 0, 0})
        Me.nud_PME_Pos_Eingefahren.BackColor = System.Drawing.Color.White
        Me.nud_PME_Pos_Eingefahren.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_PME_Pos_Eingefahren, "nud_PME_Pos_Eingefahren")
        Me.nud_PME_Pos_Eingefahren.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_PME_Pos_Eingefahren.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_PME_Pos_Eingefahren.Name = "nud_PME_Pos_Eingefahren"
        Me.nud_PME_Pos_Eingefahren.Value = New Decimal(New Integer() {5, 0, 0, 0})
        resources.ApplyResources(Me.lbl_CustomerSettings, "lbl_CustomerSettings")
        Me.lbl_CustomerSettings.Name = "lbl_CustomerSettings"
        resources.ApplyResources(Me.lbl_PME_Poti_Einstellung, "lbl_PME_Poti_Einstellung")
        Me.lbl_PME_Poti_Einstellung.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PME_Poti_Einstellung.Name = "lbl_PME_Poti_Einstellung"
        resources.ApplyResources(Me.lbl_PME_Verzoegerung, "lbl_PME_Verzoegerung")
        Me.lbl_PME_Verzoegerung.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PME_Verzoegerung.Name = "lbl_PME_Verzoegerung"
        resources.ApplyResources(Me.lbl_PME_Beschleunigung, "lbl_PME_Beschleunigung")
        Me.lbl_PME_Beschleunigung.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PME_Beschleunigung.Name = "lbl_PME_Beschleunigung"
        resources.ApplyResources(Me.lbl_PME_max_frequenz, "lbl_PME_max_frequenz")
        Me.lbl_PME_max_frequenz.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PME_max_frequenz.Name = "lbl_PME_max_frequenz"
        resources.ApplyResources(Me.lbl_PME_Rueckmeldung_Ausgefahren, "lbl_PME_Rueckmeldung_Ausgefahren")
        Me.lbl_PME_Rueckmeldung_Ausgefahren.Name = "lbl_PME_Rueckmeldung_Ausgefahren"
        resources.ApplyResources(Me.lbl_PME_Rueckmeldung_Eingefahren, "lbl_PME_Rueckmeldung_Eingefahren")
        Me.lbl_PME_Rueckmeldung_Eingefahren.Name = "lbl_PME_Rueckmeldung_Eingefahren"
        resources.ApplyResources(Me.lbl_PME_Pos_Ausgefahren, "lbl_PME_Pos_Ausgefahren")
        Me.lbl_PME_Pos_Ausgefahren.Name = "lbl_PME_Pos_Ausgefahren"
        resources.ApplyResources(Me.lbl_PME_Pos_Eingefahren, "lbl_PME_Pos_Eingefahren")
        Me.lbl_PME_Pos_Eingefahren.Name = "lbl_PME_Pos_Eingefahren"
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        Me.pg_CustomerAdvancedSettings.BackColor = System.Drawing.Color.LightGray
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cb_option_Digital_Output_Brake_CAS)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lb_2Speed)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cb_Option_2_different_Speeds)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cb_option_Digital_Output_Torque_Limit_CAS)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lb_Speed_Setpoint_Poti_Analog_Input)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cb_Option_Poti_Analog_Input)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lb_Function_At_Current_Limit_CAS)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cb_option_trust_limiting_switch_off_CAS)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.LB_Function_Digital_Output)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cb_option_Digital_Output_In_Position_CAS)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cb_option_Digital_Output_Error_CAS)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_m_Stator_Widerstand)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_m_Stator_Widerstand)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_Motor_Parameteridentifikation)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cbo_PME_Motor_Parameteridentifikation)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Motor_Parameteridentifikation)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.Label67)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.Label66)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.Label65)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.Label64)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Comment_value_rotation_Force_1)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Comment_value_rotation_Force_0)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_Rotation_Aout_Force)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Rotation_Aout_Force)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Rotation_Aout_force)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_HystereseDigitalOutput)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_HystereseDigitalOutput)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lb_Hysterese_digital_output)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Comment_value_rotation_1)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Comment_value_rotation_0)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Comment_value_Range_Aout_1)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Comment_value_Range_Aout_0)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cbt_CustAdvSett_Send_Special_Parameter_W)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cbt_CustAdvSett_Send_Special_Parameter_DW)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Parameter_Wert)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Parameter_Faktor)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Parameter_Wert)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_Parameter_Wert)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_Bremsenlueftzeit)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_Bremseneinfallzeit)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_PositionWindow)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_Pfaktor)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_Rotation_Aout)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.txt_IW_PME_Range_Aout)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Parameter_Subadresse)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Parameter_Adresse)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_Parameter_Adresse)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Bremsenlueftzeit)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Bremseneinfallzeit)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Bremsenlueftzeit)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Bremseneinfallzeit)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_PositionWindow)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Pfaktor)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_PositionWindow)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Pfaktor)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cbt_CustAdvSett_Cancel)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.cbt_CustAdvSett_Send)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Rotation_Aout)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.nud_PME_Range_Aout)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_CustomerAdvancedSettings)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Rotation_Aout)
        Me.pg_CustomerAdvancedSettings.Controls.Add(Me.lbl_PME_Range_Aout)
        resources.ApplyResources(Me.pg_CustomerAdvancedSettings, "pg_CustomerAdvancedSettings")
        Me.pg_CustomerAdvancedSettings.Name = "pg_CustomerAdvancedSettings"
        Me.ToolTip1.SetToolTip(Me.pg_CustomerAdvancedSettings, resources.GetString("pg_CustomerAdvancedSettings.ToolTip"))
        resources.ApplyResources(Me.cb_option_Digital_Output_Brake_CAS, "cb_option_Digital_Output_Brake_CAS")
        Me.cb_option_Digital_Output_Brake_CAS.Name = "cb_option_Digital_Output_Brake_CAS"
        Me.cb_option_Digital_Output_Brake_CAS.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lb_2Speed, "lb_2Speed")
        Me.lb_2Speed.Name = "lb_2Speed"
        Me.ToolTip1.SetToolTip(Me.lb_2Speed, resources.GetString("lb_2Speed.ToolTip"))
        resources.ApplyResources(Me.cb_Option_2_different_Speeds, "cb_Option_2_different_Speeds")
        Me.cb_Option_2_different_Speeds.Name = "cb_Option_2_different_Speeds"
        Me.cb_Option_2_different_Speeds.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_option_Digital_Output_Torque_Limit_CAS, "cb_option_Digital_Output_Torque_Limit_CAS")
        Me.cb_option_Digital_Output_Torque_Limit_CAS.Name = "cb_option_Digital_Output_Torque_Limit_CAS"
        Me.cb_option_Digital_Output_Torque_Limit_CAS.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lb_Speed_Setpoint_Poti_Analog_Input, "lb_Speed_Setpoint_Poti_Analog_Input")
        Me.lb_Speed_Setpoint_Poti_Analog_Input.Name = "lb_Speed_Setpoint_Poti_Analog_Input"
        Me.ToolTip1.SetToolTip(Me.lb_Speed_Setpoint_Poti_Analog_Input, resources.GetString("lb_Speed_Setpoint_Poti_Analog_Input.ToolTip"))
        resources.ApplyResources(Me.cb_Option_Poti_Analog_Input, "cb_Option_Poti_Analog_Input")
        Me.cb_Option_Poti_Analog_Input.Name = "cb_Option_Poti_Analog_Input"
        Me.cb_Option_Poti_Analog_Input.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lb_Function_At_Current_Limit_CAS, "lb_Function_At_Current_Limit_CAS")
        Me.lb_Function_At_Current_Limit_CAS.Name = "lb_Function_At_Current_Limit_CAS"
        resources.ApplyResources(Me.cb_option_trust_limiting_switch_off_CAS, "cb_option_trust_limiting_switch_off_CAS")
        Me.cb_option_trust_limiting_switch_off_CAS.Name = "cb_option_trust_limiting_switch_off_CAS"
        Me.ToolTip1.SetToolTip(Me.cb_option_trust_limiting_switch_off_CAS, resources.GetString("cb_option_trust_limiting_switch_off_CAS.ToolTip"))
        Me.cb_option_trust_limiting_switch_off_CAS.UseMnemonic = False
        Me.cb_option_trust_limiting_switch_off_CAS.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.LB_Function_Digital_Output, "LB_Function_Digital_Output")
        Me.LB_Function_Digital_Output.Name = "LB_Function_Digital_Output"
        resources.ApplyResources(Me.cb_option_Digital_Output_In_Position_CAS, "cb_option_Digital_Output_In_Position_CAS")
        Me.cb_option_Digital_Output_In_Position_CAS.Name = "cb_option_Digital_Output_In_Position_CAS"
        Me.cb_option_Digital_Output_In_Position_CAS.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cb_option_Digital_Output_Error_CAS, "cb_option_Digital_Output_Error_CAS")
        Me.cb_option_Digital_Output_Error_CAS.Name = "cb_option_Digital_Output_Error_CAS"
        Me.cb_option_Digital_Output_Error_CAS.UseVisualStyleBackColor = True
        Me.txt_IW_PME_m_Stator_Widerstand.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_m_Stator_Widerstand, "txt_IW_PME_m_Stator_Widerstand")
        Me.txt_IW_PME_m_Stator_Widerstand.Name = "txt_IW_PME_m_Stator_Widerstand"
        Me.txt_IW_PME_m_Stator_Widerstand.ReadOnly = True
        Me.txt_IW_PME_m_Stator_Widerstand.ShortcutsEnabled = False
        Me.txt_IW_PME_m_Stator_Widerstand.TabStop = False
        resources.ApplyResources(Me.lbl_PME_m_Stator_Widerstand, "lbl_PME_m_Stator_Widerstand")
        Me.lbl_PME_m_Stator_Widerstand.Name = "lbl_PME_m_Stator_Widerstand"
        Me.txt_IW_PME_Motor_Parameteridentifikation.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Motor_Parameteridentifikation, "txt_IW_PME_Motor_Parameteridentifikation")
        Me.txt_IW_PME_Motor_Parameteridentifikation.Name = "txt_IW_PME_Motor_Parameteridentifikation"
        Me.txt_IW_PME_Motor_Parameteridentifikation.ReadOnly = True
        Me.txt_IW_PME_Motor_Parameteridentifikation.ShortcutsEnabled = False
        Me.txt_IW_PME_Motor_Parameteridentifikation.TabStop = False
        Me.cbo_PME_Motor_Parameteridentifikation.FormattingEnabled = True
        resources.ApplyResources(Me.cbo_PME_Motor_Parameteridentifikation, "cbo_PME_Motor_Parameteridentifikation")
        Me.cbo_PME_Motor_Parameteridentifikation.Name = "cbo_PME_Motor_Parameteridentifikation"
        resources.ApplyResources(Me.lbl_PME_Motor_Parameteridentifikation, "lbl_PME_Motor_Parameteridentifikation")
        Me.lbl_PME_Motor_Parameteridentifikation.Name = "lbl_PME_Motor_Parameteridentifikation"
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Name = "Label67"
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Name = "Label66"
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Name = "Label65"
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Name = "Label64"
        resources.ApplyResources(Me.lbl_Comment_value_rotation_Force_1, "lbl_Comment_value_rotation_Force_1")
        Me.lbl_Comment_value_rotation_Force_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Comment_value_rotation_Force_1.Name = "lbl_Comment_value_rotation_Force_1"
        resources.ApplyResources(Me.lbl_Comment_value_rotation_Force_0, "lbl_Comment_value_rotation_Force_0")
        Me.lbl_Comment_value_rotation_Force_0.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Comment_value_rotation_Force_0.Name = "lbl_Comment_value_rotation_Force_0"
        Me.txt_IW_PME_Rotation_Aout_Force.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Rotation_Aout_Force, "txt_IW_PME_Rotation_Aout_Force")
        Me.txt_IW_PME_Rotation_Aout_Force.Name = "txt_IW_PME_Rotation_Aout_Force"
        Me.txt_IW_PME_Rotation_Aout_Force.ReadOnly = True
        Me.txt_IW_PME_Rotation_Aout_Force.ShortcutsEnabled = False
        Me.txt_IW_PME_Rotation_Aout_Force.TabStop = False
        Me.nud_PME_Rotation_Aout_Force.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.nud_PME_Rotation_Aout_Force, "nud_PME_Rotation_Aout_Force")
        Me.nud_PME_Rotation_Aout_Force.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_PME_Rotation_Aout_Force.Name = "nud_PME_Rotation_Aout_Force"
        Me.nud_PME_Rotation_Aout_Force.UseWaitCursor = True
        resources.ApplyResources(Me.lbl_PME_Rotation_Aout_force, "lbl_PME_Rotation_Aout_force")
        Me.lbl_PME_Rotation_Aout_force.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PME_Rotation_Aout_force.Name = "lbl_PME_Rotation_Aout_force"
        Me.txt_IW_PME_HystereseDigitalOutput.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_HystereseDigitalOutput, "txt_IW_PME_HystereseDigitalOutput")
        Me.txt_IW_PME_HystereseDigitalOutput.Name = "txt_IW_PME_HystereseDigitalOutput"
        Me.txt_IW_PME_HystereseDigitalOutput.ReadOnly = True
        Me.txt_IW_PME_HystereseDigitalOutput.ShortcutsEnabled = False
        Me.txt_IW_PME_HystereseDigitalOutput.TabStop = False
        Me.nud_PME_HystereseDigitalOutput.BackColor = System.Drawing.Color.White
        Me.nud_PME_HystereseDigitalOutput.DecimalPlaces = 2
        resources.ApplyResources(Me.nud_PME_HystereseDigitalOutput, "nud_PME_HystereseDigitalOutput")
        Me.nud_PME_HystereseDigitalOutput.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nud_PME_HystereseDigitalOutput.Name = "nud_PME_HystereseDigitalOutput"
        resources.ApplyResources(Me.lb_Hysterese_digital_output, "lb_Hysterese_digital_output")
        Me.lb_Hysterese_digital_output.BackColor = System.Drawing.Color.Transparent
        Me.lb_Hysterese_digital_output.Name = "lb_Hysterese_digital_output"
        resources.ApplyResources(Me.lbl_Comment_value_rotation_1, "lbl_Comment_value_rotation_1")
        Me.lbl_Comment_value_rotation_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Comment_value_rotation_1.Name = "lbl_Comment_value_rotation_1"
        resources.ApplyResources(Me.lbl_Comment_value_rotation_0, "lbl_Comment_value_rotation_0")
        Me.lbl_Comment_value_rotation_0.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Comment_value_rotation_0.Name = "lbl_Comment_value_rotation_0"
        resources.ApplyResources(Me.lbl_Comment_value_Range_Aout_1, "lbl_Comment_value_Range_Aout_1")
        Me.lbl_Comment_value_Range_Aout_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Comment_value_Range_Aout_1.Name = "lbl_Comment_value_Range_Aout_1"
        resources.ApplyResources(Me.lbl_Comment_value_Range_Aout_0, "lbl_Comment_value_Range_Aout_0")
        Me.lbl_Comment_value_Range_Aout_0.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Comment_value_Range_Aout_0.Name = "lbl_Comment_value_Range_Aout_0"
        resources.ApplyResources(Me.cbt_CustAdvSett_Send_Special_Parameter_W, "cbt_CustAdvSett_Send_Special_Parameter_W")
        Me.cbt_CustAdvSett_Send_Special_Parameter_W.Name = "cbt_CustAdvSett_Send_Special_Parameter_W"
        Me.cbt_CustAdvSett_Send_Special_Parameter_W.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cbt_CustAdvSett_Send_Special_Parameter_DW, "cbt_CustAdvSett_Send_Special_Parameter_DW")
        Me.cbt_CustAdvSett_Send_Special_Parameter_DW.Name = "cbt_CustAdvSett_Send_Special_Parameter_DW"
        Me.cbt_CustAdvSett_Send_Special_Parameter_DW.UseVisualStyleBackColor = True
        Me.nud_PME_Parameter_Wert.BackColor = System.Drawing.Color.White
        Me.nud_PME_Parameter_Wert.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_PME_Parameter_Wert, "nud_PME_Parameter_Wert")
        Me.nud_PME_Parameter_Wert.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_PME_Parameter_Wert.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_PME_Parameter_Wert.Name = "nud_PME_Parameter_Wert"
        Me.nud_PME_Parameter_Faktor.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.nud_PME_Parameter_Faktor, "nud_PME_Parameter_Faktor")
        Me.nud_PME_Parameter_Faktor.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nud_PME_Parameter_Faktor.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_PME_Parameter_Faktor.Name = "nud_PME_Parameter_Faktor"
        Me.nud_PME_Parameter_Faktor.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.lbl_Parameter_Wert, "lbl_Parameter_Wert")
        Me.lbl_Parameter_Wert.Name = "lbl_Parameter_Wert"
        Me.txt_IW_Parameter_Wert.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Parameter_Wert, "txt_IW_Parameter_Wert")
        Me.txt_IW_Parameter_Wert.Name = "txt_IW_Parameter_Wert"
        Me.txt_IW_Parameter_Wert.ReadOnly = True
        Me.txt_IW_Parameter_Wert.ShortcutsEnabled = False
        Me.txt_IW_Parameter_Wert.TabStop = False
        Me.txt_IW_PME_Bremsenlueftzeit.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Bremsenlueftzeit, "txt_IW_PME_Bremsenlueftzeit")
        Me.txt_IW_PME_Bremsenlueftzeit.Name = "txt_IW_PME_Bremsenlueftzeit"
        Me.txt_IW_PME_Bremsenlueftzeit.ReadOnly = True
        Me.txt_IW_PME_Bremsenlueftzeit.ShortcutsEnabled = False
        Me.txt_IW_PME_Bremsenlueftzeit.TabStop = False
        Me.txt_IW_PME_Bremseneinfallzeit.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Bremseneinfallzeit, "txt_IW_PME_Bremseneinfallzeit")
        Me.txt_IW_PME_Bremseneinfallzeit.Name = "txt_IW_PME_Bremseneinfallzeit"
        Me.txt_IW_PME_Bremseneinfallzeit.ReadOnly = True
        Me.txt_IW_PME_Bremseneinfallzeit.ShortcutsEnabled = False
        Me.txt_IW_PME_Bremseneinfallzeit.TabStop = False
        Me.txt_IW_PME_PositionWindow.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_PositionWindow, "txt_IW_PME_PositionWindow")
        Me.txt_IW_PME_PositionWindow.Name = "txt_IW_PME_PositionWindow"
        Me.txt_IW_PME_PositionWindow.ReadOnly = True
        Me.txt_IW_PME_PositionWindow.ShortcutsEnabled = False
        Me.txt_IW_PME_PositionWindow.TabStop = False
        Me.txt_IW_PME_Pfaktor.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Pfaktor, "txt_IW_PME_Pfaktor")
        Me.txt_IW_PME_Pfaktor.Name = "txt_IW_PME_Pfaktor"
        Me.txt_IW_PME_Pfaktor.ReadOnly = True
        Me.txt_IW_PME_Pfaktor.ShortcutsEnabled = False
        Me.txt_IW_PME_Pfaktor.TabStop = False
        Me.txt_IW_PME_Rotation_Aout.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Rotation_Aout, "txt_IW_PME_Rotation_Aout")
        Me.txt_IW_PME_Rotation_Aout.Name = "txt_IW_PME_Rotation_Aout"
        Me.txt_IW_PME_Rotation_Aout.ReadOnly = True
        Me.txt_IW_PME_Rotation_Aout.ShortcutsEnabled = False
        Me.txt_IW_PME_Rotation_Aout.TabStop = False
        Me.txt_IW_PME_Range_Aout.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Range_Aout, "txt_IW_PME_Range_Aout")
        Me.txt_IW_PME_Range_Aout.Name = "txt_IW_PME_Range_Aout"
        Me.txt_IW_PME_Range_Aout.ReadOnly = True
        Me.txt_IW_PME_Range_Aout.ShortcutsEnabled = False
        Me.txt_IW_PME_Range_Aout.TabStop = False
        Me.nud_PME_Parameter_Subadresse.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.nud_PME_Parameter_Subadresse, "nud_PME_Parameter_Subadresse")
        Me.nud_PME_Parameter_Subadresse.Name = "nud_PME_Parameter_Subadresse"
        Me.nud_PME_Parameter_Adresse.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.nud_PME_Parameter_Adresse, "nud_PME_Parameter_Adresse")
        Me.nud_PME_Parameter_Adresse.Maximum = New Decimal(New Integer() {799, 0, 0, 0})
        Me.nud_PME_Parameter_Adresse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_PME_Parameter_Adresse.Name = "nud_PME_Parameter_Adresse"
        Me.nud_PME_Parameter_Adresse.Value = New Decimal(New Integer() {736, 0, 0, 0})
        resources.ApplyResources(Me.lbl_Parameter_Adresse, "lbl_Parameter_Adresse")
        Me.lbl_Parameter_Adresse.Name = "lbl_Parameter_Adresse"
        Me.nud_PME_Bremsenlueftzeit.BackColor = System.Drawing.Color.White
        Me.nud_PME_Bremsenlueftzeit.DecimalPlaces = 2
        resources.ApplyResources(Me.nud_PME_Bremsenlueftzeit, "nud_PME_Bremsenlueftzeit")
        Me.nud_PME_Bremsenlueftzeit.Maximum = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.nud_PME_Bremsenlueftzeit.Name = "nud_PME_Bremsenlueftzeit"
        Me.nud_PME_Bremseneinfallzeit.BackColor = System.Drawing.Color.White
        Me.nud_PME_Bremseneinfallzeit.DecimalPlaces = 2
        resources.ApplyResources(Me.nud_PME_Bremseneinfallzeit, "nud_PME_Bremseneinfallzeit")
        Me.nud_PME_Bremseneinfallzeit.Maximum = New Decimal(New Integer() {250, 0, 0, 131072})
        Me.nud_PME_Bremseneinfallzeit.Name = "nud_PME_Bremseneinfallzeit"
        resources.ApplyResources(Me.lbl_PME_Bremsenlueftzeit, "lbl_PME_Bremsenlueftzeit")
        Me.lbl_PME_Bremsenlueftzeit.Name = "lbl_PME_Bremsenlueftzeit"
        resources.ApplyResources(Me.lbl_PME_Bremseneinfallzeit, "lbl_PME_Bremseneinfallzeit")
        Me.lbl_PME_Bremseneinfallzeit.Name = "lbl_PME_Bremseneinfallzeit"
        Me.nud_PME_PositionWindow.BackColor = System.Drawing.Color.White
        Me.nud_PME_PositionWindow.DecimalPlaces = 1
        resources.ApplyResources(Me.nud_PME_PositionWindow, "nud_PME_PositionWindow")
        Me.nud_PME_PositionWindow.Name = "nud_PME_PositionWindow"
        Me.nud_PME_Pfaktor.BackColor = System.Drawing.Color.White
        Me.nud_PME_Pfaktor.DecimalPlaces = 1
        resources.ApplyResources(Me.nud_PME_Pfaktor, "nud_PME_Pfaktor")
        Me.nud_PME_Pfaktor.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nud_PME_Pfaktor.Name = "nud_PME_Pfaktor"
        Me.nud_PME_Pfaktor.Value = New Decimal(New Integer() {50, 0, 0, 65536})
        resources.ApplyResources(Me.lbl_PME_PositionWindow, "lbl_PME_PositionWindow")
        Me.lbl_PME_PositionWindow.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PME_PositionWindow.Name = "lbl_PME_PositionWindow"
        resources.ApplyResources(Me.lbl_PME_Pfaktor, "lbl_PME_Pfaktor")
        Me.lbl_PME_Pfaktor.Name = "lbl_PME_Pfaktor"
        resources.ApplyResources(Me.cbt_CustAdvSett_Cancel, "cbt_CustAdvSett_Cancel")
        Me.cbt_CustAdvSett_Cancel.Name = "cbt_CustAdvSett_Cancel"
        Me.ToolTip1.SetToolTip(Me.cbt_CustAdvSett_Cancel, resources.GetString("cbt_CustAdvSett_Cancel.ToolTip"))
        Me.cbt_CustAdvSett_Cancel.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.cbt_CustAdvSett_Send, "cbt_CustAdvSett_Send")
        Me.cbt_CustAdvSett_Send.Name = "cbt_CustAdvSett_Send"
        Me.ToolTip1.SetToolTip(Me.cbt_CustAdvSett_Send, resources.GetString("cbt_CustAdvSett_Send.ToolTip"))
        Me.cbt_CustAdvSett_Send.UseVisualStyleBackColor = True
        Me.nud_PME_Rotation_Aout.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.nud_PME_Rotation_Aout, "nud_PME_Rotation_Aout")
        Me.nud_PME_Rotation_Aout.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_PME_Rotation_Aout.Name = "nud_PME_Rotation_Aout"
        Me.nud_PME_Range_Aout.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.nud_PME_Range_Aout, "nud_PME_Range_Aout")
        Me.nud_PME_Range_Aout.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_PME_Range_Aout.Name = "nud_PME_Range_Aout"
        resources.ApplyResources(Me.lbl_CustomerAdvancedSettings, "lbl_CustomerAdvancedSettings")
        Me.lbl_CustomerAdvancedSettings.Name = "lbl_CustomerAdvancedSettings"
        resources.ApplyResources(Me.lbl_PME_Rotation_Aout, "lbl_PME_Rotation_Aout")
        Me.lbl_PME_Rotation_Aout.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PME_Rotation_Aout.Name = "lbl_PME_Rotation_Aout"
        resources.ApplyResources(Me.lbl_PME_Range_Aout, "lbl_PME_Range_Aout")
        Me.lbl_PME_Range_Aout.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PME_Range_Aout.Name = "lbl_PME_Range_Aout"
        Me.pg_BusParameter.BackColor = System.Drawing.Color.LightGray
        Me.pg_BusParameter.Controls.Add(Me.cbt_IP_Set)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_Set_4)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_Set_3)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_Set_2)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_Set_1)
        Me.pg_BusParameter.Controls.Add(Me.tb_ip_set_4)
        Me.pg_BusParameter.Controls.Add(Me.tb_ip_set_3)
        Me.pg_BusParameter.Controls.Add(Me.tb_ip_set_2)
        Me.pg_BusParameter.Controls.Add(Me.tb_ip_set_1)
        Me.pg_BusParameter.Controls.Add(Me.Lb_IP_Adress_Set)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_4)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_3)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_2)
        Me.pg_BusParameter.Controls.Add(Me.tb_Sub_Net_1)
        Me.pg_BusParameter.Controls.Add(Me.Lb_IP_Adress_ACT)
        Me.pg_BusParameter.Controls.Add(Me.tb_IP_4)
        Me.pg_BusParameter.Controls.Add(Me.tb_IP_3)
        Me.pg_BusParameter.Controls.Add(Me.tb_IP_2)
        Me.pg_BusParameter.Controls.Add(Me.tb_IP_1)
        Me.pg_BusParameter.Controls.Add(Me.tb_Systembus_Status)
        Me.pg_BusParameter.Controls.Add(Me.cb_Advanced_Bus_Info)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_Status_Word)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_Control_Word)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B15)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B14)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B13)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B12)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B11)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B10)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B9)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B8)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B7)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B6)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B5)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B4)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B3)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B2)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B1)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_SW_B0)
        Me.pg_BusParameter.Controls.Add(Me.Label114)
        Me.pg_BusParameter.Controls.Add(Me.Label115)
        Me.pg_BusParameter.Controls.Add(Me.Label116)
        Me.pg_BusParameter.Controls.Add(Me.Label117)
        Me.pg_BusParameter.Controls.Add(Me.Label118)
        Me.pg_BusParameter.Controls.Add(Me.Label119)
        Me.pg_BusParameter.Controls.Add(Me.Label120)
        Me.pg_BusParameter.Controls.Add(Me.Label121)
        Me.pg_BusParameter.Controls.Add(Me.Label122)
        Me.pg_BusParameter.Controls.Add(Me.Label123)
        Me.pg_BusParameter.Controls.Add(Me.Label124)
        Me.pg_BusParameter.Controls.Add(Me.Label125)
        Me.pg_BusParameter.Controls.Add(Me.Label126)
        Me.pg_BusParameter.Controls.Add(Me.Label127)
        Me.pg_BusParameter.Controls.Add(Me.Label128)
        Me.pg_BusParameter.Controls.Add(Me.Label129)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B15)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B14)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B13)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B12)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B11)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B10)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B9)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B8)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B7)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B6)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B5)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B4)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B3)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B2)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B1)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_CW_B0)
        Me.pg_BusParameter.Controls.Add(Me.Label110)
        Me.pg_BusParameter.Controls.Add(Me.Label111)
        Me.pg_BusParameter.Controls.Add(Me.Label112)
        Me.pg_BusParameter.Controls.Add(Me.Label113)
        Me.pg_BusParameter.Controls.Add(Me.Label106)
        Me.pg_BusParameter.Controls.Add(Me.Label107)
        Me.pg_BusParameter.Controls.Add(Me.Label108)
        Me.pg_BusParameter.Controls.Add(Me.Label109)
        Me.pg_BusParameter.Controls.Add(Me.Label102)
        Me.pg_BusParameter.Controls.Add(Me.Label103)
        Me.pg_BusParameter.Controls.Add(Me.Label104)
        Me.pg_BusParameter.Controls.Add(Me.Label105)
        Me.pg_BusParameter.Controls.Add(Me.Label101)
        Me.pg_BusParameter.Controls.Add(Me.Label100)
        Me.pg_BusParameter.Controls.Add(Me.Label99)
        Me.pg_BusParameter.Controls.Add(Me.Label98)
        Me.pg_BusParameter.Controls.Add(Me.Label94)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_actual_val3)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_actual_val2)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_actual_val1)
        Me.pg_BusParameter.Controls.Add(Me.Label95)
        Me.pg_BusParameter.Controls.Add(Me.Label96)
        Me.pg_BusParameter.Controls.Add(Me.Label97)
        Me.pg_BusParameter.Controls.Add(Me.Label93)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_Setpoint3)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_Setpoint2)
        Me.pg_BusParameter.Controls.Add(Me.tb_bus_Setpoint1)
        Me.pg_BusParameter.Controls.Add(Me.Label92)
        Me.pg_BusParameter.Controls.Add(Me.Label91)
        Me.pg_BusParameter.Controls.Add(Me.Label90)
        Me.pg_BusParameter.Controls.Add(Me.Label89)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Source_Controlword)
        Me.pg_BusParameter.Controls.Add(Me.cb_Source_Controlword)
        Me.pg_BusParameter.Controls.Add(Me.cbt_BusPara_Cancel)
        Me.pg_BusParameter.Controls.Add(Me.cbt_BusPara_Send)
        Me.pg_BusParameter.Controls.Add(Me.Label86)
        Me.pg_BusParameter.Controls.Add(Me.nud_PME_Parameter_Faktor_BP)
        Me.pg_BusParameter.Controls.Add(Me.Label87)
        Me.pg_BusParameter.Controls.Add(Me.txt_IW_Parameter_Wert_BP)
        Me.pg_BusParameter.Controls.Add(Me.nud_PME_Parameter_Subadresse_BP)
        Me.pg_BusParameter.Controls.Add(Me.nud_PME_Parameter_Adresse_BP)
        Me.pg_BusParameter.Controls.Add(Me.Label88)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_Unit_Status_Digital_Inputs)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_Unit_Status)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_last_Fault)
        Me.pg_BusParameter.Controls.Add(Me.tb_Bus_Actual_Fault)
        Me.pg_BusParameter.Controls.Add(Me.Label85)
        Me.pg_BusParameter.Controls.Add(Me.Label84)
        Me.pg_BusParameter.Controls.Add(Me.Label83)
        Me.pg_BusParameter.Controls.Add(Me.Label82)
        Me.pg_BusParameter.Controls.Add(Me.Label81)
        Me.pg_BusParameter.Controls.Add(Me.txt_IW_ParA_SpeicherMode_BP)
        Me.pg_BusParameter.Controls.Add(Me.nud_ParA_SpeicherMode_BP)
        Me.pg_BusParameter.Controls.Add(Me.Label80)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Function_Statusword_Bit13)
        Me.pg_BusParameter.Controls.Add(Me.cb_Function_Statusword_Bit13)
        Me.pg_BusParameter.Controls.Add(Me.Label79)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Function_Statusword_Bit10)
        Me.pg_BusParameter.Controls.Add(Me.cb_Function_Statusword_Bit10)
        Me.pg_BusParameter.Controls.Add(Me.lbl_Bus_BaudRate)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Bus_BaudRate)
        Me.pg_BusParameter.Controls.Add(Me.cb_Bus_BaudRate)
        Me.pg_BusParameter.Controls.Add(Me.lbl_BusAdress)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Bus_Adress)
        Me.pg_BusParameter.Controls.Add(Me.cb_BusAdress)
        Me.pg_BusParameter.Controls.Add(Me.Label75)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Bus_Setpoint3)
        Me.pg_BusParameter.Controls.Add(Me.cb_BusSetPoint_3)
        Me.pg_BusParameter.Controls.Add(Me.Label74)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Bus_Setpoint2)
        Me.pg_BusParameter.Controls.Add(Me.cb_BusSetPoint_2)
        Me.pg_BusParameter.Controls.Add(Me.Label76)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Bus_Setpoint1)
        Me.pg_BusParameter.Controls.Add(Me.cb_BusSetPoint_1)
        Me.pg_BusParameter.Controls.Add(Me.Label73)
        Me.pg_BusParameter.Controls.Add(Me.Label72)
        Me.pg_BusParameter.Controls.Add(Me.Label1)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Actual_Bus_Value3)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Actual_Bus_Value2)
        Me.pg_BusParameter.Controls.Add(Me.cb_Actual_Bus_Value3)
        Me.pg_BusParameter.Controls.Add(Me.cb_Actual_Bus_Value2)
        Me.pg_BusParameter.Controls.Add(Me.cb_IW_Actual_Bus_Value1)
        Me.pg_BusParameter.Controls.Add(Me.cb_Actual_Bus_Value1)
        resources.ApplyResources(Me.pg_BusParameter, "pg_BusParameter")
        Me.pg_BusParameter.Name = "pg_BusParameter"
        Me.ToolTip1.SetToolTip(Me.pg_BusParameter, resources.GetString("pg_BusParameter.ToolTip"))
        resources.ApplyResources(Me.cbt_IP_Set, "cbt_IP_Set")
        Me.cbt_IP_Set.Name = "cbt_IP_Set"
        Me.ToolTip1.SetToolTip(Me.cbt_IP_Set, resources.GetString("cbt_IP_Set.ToolTip"))
        Me.cbt_IP_Set.UseVisualStyleBackColor = True
        Me.tb_Sub_Net_Set_4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Sub_Net_Set_4, "tb_Sub_Net_Set_4")
        Me.tb_Sub_Net_Set_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tb_Sub_Net_Set_4.Name = "tb_Sub_Net_Set_4"
        Me.tb_Sub_Net_Set_4.ShortcutsEnabled = False
        Me.tb_Sub_Net_Set_4.TabStop = False
        Me.tb_Sub_Net_Set_3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Sub_Net_Set_3, "tb_Sub_Net_Set_3")
        Me.tb_Sub_Net_Set_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tb_Sub_Net_Set_3.Name = "tb_Sub_Net_Set_3"
        Me.tb_Sub_Net_Set_3.ShortcutsEnabled = False
        Me.tb_Sub_Net_Set_3.TabStop = False
        Me.tb_Sub_Net_Set_2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Sub_Net_Set_2, "tb_Sub_Net_Set_2")
        Me.tb_Sub_Net_Set_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tb_Sub_Net_Set_2.Name = "tb_Sub_Net_Set_2"
        Me.tb_Sub_Net_Set_2.ShortcutsEnabled = False
        Me.tb_Sub_Net_Set_2.TabStop = False
        Me.tb_Sub_Net_Set_1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Sub_Net_Set_1, "tb_Sub_Net_Set_1")
        Me.tb_Sub_Net_Set_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tb_Sub_Net_Set_1.Name = "tb_Sub_Net_Set_1"
        Me.tb_Sub_Net_Set_1.ShortcutsEnabled = False
        Me.tb_Sub_Net_Set_1.TabStop = False
        Me.tb_ip_set_4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_ip_set_4, "tb_ip_set_4")
        Me.tb_ip_set_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tb_ip_set_4.Name = "tb_ip_set_4"
        Me.tb_ip_set_4.ShortcutsEnabled = False
        Me.tb_ip_set_4.TabStop = False
        Me.tb_ip_set_3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_ip_set_3, "tb_ip_set_3")
        Me.tb_ip_set_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tb_ip_set_3.Name = "tb_ip_set_3"
        Me.tb_ip_set_3.ShortcutsEnabled = False
        Me.tb_ip_set_3.TabStop = False
        Me.tb_ip_set_2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_ip_set_2, "tb_ip_set_2")
        Me.tb_ip_set_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tb_ip_set_2.Name = "tb_ip_set_2"
        Me.tb_ip_set_2.ShortcutsEnabled = False
        Me.tb_ip_set_2.TabStop = False
        Me.tb_ip_set_1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_ip_set_1, "tb_ip_set_1")
        Me.tb_ip_set_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tb_ip_set_1.Name = "tb_ip_set_1"
        Me.tb_ip_set_1.ShortcutsEnabled = False
        Me.tb_ip_set_1.TabStop = False
        resources.ApplyResources(Me.Lb_IP_Adress_Set, "Lb_IP_Adress_Set")
        Me.Lb_IP_Adress_Set.Name = "Lb_IP_Adress_Set"
        Me.tb_Sub_Net_4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Sub_Net_4, "tb_Sub_Net_4")
        Me.tb_Sub_Net_4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Sub_Net_4.Name = "tb_Sub_Net_4"
        Me.tb_Sub_Net_4.ReadOnly = True
        Me.tb_Sub_Net_4.ShortcutsEnabled = False
        Me.tb_Sub_Net_4.TabStop = False
        Me.tb_Sub_Net_3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Sub_Net_3, "tb_Sub_Net_3")
        Me.tb_Sub_Net_3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Sub_Net_3.Name = "tb_Sub_Net_3"
        Me.tb_Sub_Net_3.ReadOnly = True
        Me.tb_Sub_Net_3.ShortcutsEnabled = False
        Me.tb_Sub_Net_3.TabStop = False
        Me.tb_Sub_Net_2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Sub_Net_2, "tb_Sub_Net_2")
        Me.tb_Sub_Net_2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Sub_Net_2.Name = "tb_Sub_Net_2"
        Me.tb_Sub_Net_2.ReadOnly = True
        Me.tb_Sub_Net_2.ShortcutsEnabled = False
        Me.tb_Sub_Net_2.TabStop = False
        Me.tb_Sub_Net_1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Sub_Net_1, "tb_Sub_Net_1")
        Me.tb_Sub_Net_1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Sub_Net_1.Name = "tb_Sub_Net_1"
        Me.tb_Sub_Net_1.ReadOnly = True
        Me.tb_Sub_Net_1.ShortcutsEnabled = False
        Me.tb_Sub_Net_1.TabStop = False
        resources.ApplyResources(Me.Lb_IP_Adress_ACT, "Lb_IP_Adress_ACT")
        Me.Lb_IP_Adress_ACT.Name = "Lb_IP_Adress_ACT"
        Me.tb_IP_4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_IP_4, "tb_IP_4")
        Me.tb_IP_4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_IP_4.Name = "tb_IP_4"
        Me.tb_IP_4.ReadOnly = True
        Me.tb_IP_4.ShortcutsEnabled = False
        Me.tb_IP_4.TabStop = False
        Me.tb_IP_3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_IP_3, "tb_IP_3")
        Me.tb_IP_3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_IP_3.Name = "tb_IP_3"
        Me.tb_IP_3.ReadOnly = True
        Me.tb_IP_3.ShortcutsEnabled = False
        Me.tb_IP_3.TabStop = False
        Me.tb_IP_2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_IP_2, "tb_IP_2")
        Me.tb_IP_2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_IP_2.Name = "tb_IP_2"
        Me.tb_IP_2.ReadOnly = True
        Me.tb_IP_2.ShortcutsEnabled = False
        Me.tb_IP_2.TabStop = False
        Me.tb_IP_1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_IP_1, "tb_IP_1")
        Me.tb_IP_1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_IP_1.Name = "tb_IP_1"
        Me.tb_IP_1.ReadOnly = True
        Me.tb_IP_1.ShortcutsEnabled = False
        Me.tb_IP_1.TabStop = False
        Me.tb_Systembus_Status.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Systembus_Status, "tb_Systembus_Status")
        Me.tb_Systembus_Status.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Systembus_Status.Name = "tb_Systembus_Status"
        Me.tb_Systembus_Status.ReadOnly = True
        Me.tb_Systembus_Status.ShortcutsEnabled = False
        Me.tb_Systembus_Status.TabStop = False
        resources.ApplyResources(Me.cb_Advanced_Bus_Info, "cb_Advanced_Bus_Info")
        Me.cb_Advanced_Bus_Info.Name = "cb_Advanced_Bus_Info"
        Me.cb_Advanced_Bus_Info.UseVisualStyleBackColor = True
        Me.tb_bus_Status_Word.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_bus_Status_Word, "tb_bus_Status_Word")
        Me.tb_bus_Status_Word.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_bus_Status_Word.Name = "tb_bus_Status_Word"
        Me.tb_bus_Status_Word.ReadOnly = True
        Me.tb_bus_Status_Word.ShortcutsEnabled = False
        Me.tb_bus_Status_Word.TabStop = False
        Me.tb_bus_Control_Word.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_bus_Control_Word, "tb_bus_Control_Word")
        Me.tb_bus_Control_Word.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_bus_Control_Word.Name = "tb_bus_Control_Word"
        Me.tb_bus_Control_Word.ReadOnly = True
        Me.tb_bus_Control_Word.ShortcutsEnabled = False
        Me.tb_bus_Control_Word.TabStop = False
        Me.tb_Bus_SW_B15.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B15, "tb_Bus_SW_B15")
        Me.tb_Bus_SW_B15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B15.Name = "tb_Bus_SW_B15"
        Me.tb_Bus_SW_B15.ReadOnly = True
        Me.tb_Bus_SW_B15.ShortcutsEnabled = False
        Me.tb_Bus_SW_B15.TabStop = False
        Me.tb_Bus_SW_B14.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B14, "tb_Bus_SW_B14")
        Me.tb_Bus_SW_B14.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B14.Name = "tb_Bus_SW_B14"
        Me.tb_Bus_SW_B14.ReadOnly = True
        Me.tb_Bus_SW_B14.ShortcutsEnabled = False
        Me.tb_Bus_SW_B14.TabStop = False
        Me.tb_Bus_SW_B13.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B13, "tb_Bus_SW_B13")
        Me.tb_Bus_SW_B13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
    End Sub

End Class
