Partial Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeErrorsPage()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_WelletraTool))
        Me.cb_IW_Actual_Bus_Value3.Items.AddRange(New Object() {resources.GetString("cb_IW_Actual_Bus_Value3.Items"), resources.GetString("cb_IW_Actual_Bus_Value3.Items1"), resources.GetString("cb_IW_Actual_Bus_Value3.Items2"), resources.GetString("cb_IW_Actual_Bus_Value3.Items3"), resources.GetString("cb_IW_Actual_Bus_Value3.Items4"), resources.GetString("cb_IW_Actual_Bus_Value3.Items5"), resources.GetString("cb_IW_Actual_Bus_Value3.Items6"), resources.GetString("cb_IW_Actual_Bus_Value3.Items7"), resources.GetString("cb_IW_Actual_Bus_Value3.Items8"), resources.GetString("cb_IW_Actual_Bus_Value3.Items9"), resources.GetString("cb_IW_Actual_Bus_Value3.Items10"), resources.GetString("cb_IW_Actual_Bus_Value3.Items11"), resources.GetString("cb_IW_Actual_Bus_Value3.Items12"), resources.GetString("cb_IW_Actual_Bus_Value3.Items13")})
        resources.ApplyResources(Me.cb_IW_Actual_Bus_Value3, "cb_IW_Actual_Bus_Value3")
        Me.cb_IW_Actual_Bus_Value3.Name = "cb_IW_Actual_Bus_Value3"
        Me.cb_IW_Actual_Bus_Value2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb_IW_Actual_Bus_Value2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cb_IW_Actual_Bus_Value2.FormattingEnabled = True
        Me.cb_IW_Actual_Bus_Value2.Items.AddRange(New Object() {resources.GetString("cb_IW_Actual_Bus_Value2.Items"), resources.GetString("cb_IW_Actual_Bus_Value2.Items1"), resources.GetString("cb_IW_Actual_Bus_Value2.Items2"), resources.GetString("cb_IW_Actual_Bus_Value2.Items3"), resources.GetString("cb_IW_Actual_Bus_Value2.Items4"), resources.GetString("cb_IW_Actual_Bus_Value2.Items5"), resources.GetString("cb_IW_Actual_Bus_Value2.Items6"), resources.GetString("cb_IW_Actual_Bus_Value2.Items7"), resources.GetString("cb_IW_Actual_Bus_Value2.Items8"), resources.GetString("cb_IW_Actual_Bus_Value2.Items9"), resources.GetString("cb_IW_Actual_Bus_Value2.Items10"), resources.GetString("cb_IW_Actual_Bus_Value2.Items11"), resources.GetString("cb_IW_Actual_Bus_Value2.Items12"), resources.GetString("cb_IW_Actual_Bus_Value2.Items13")})
        resources.ApplyResources(Me.cb_IW_Actual_Bus_Value2, "cb_IW_Actual_Bus_Value2")
        Me.cb_IW_Actual_Bus_Value2.Name = "cb_IW_Actual_Bus_Value2"
        Me.cb_Actual_Bus_Value3.FormattingEnabled = True
        Me.cb_Actual_Bus_Value3.Items.AddRange(New Object() {resources.GetString("cb_Actual_Bus_Value3.Items"), resources.GetString("cb_Actual_Bus_Value3.Items1"), resources.GetString("cb_Actual_Bus_Value3.Items2"), resources.GetString("cb_Actual_Bus_Value3.Items3"), resources.GetString("cb_Actual_Bus_Value3.Items4"), resources.GetString("cb_Actual_Bus_Value3.Items5"), resources.GetString("cb_Actual_Bus_Value3.Items6"), resources.GetString("cb_Actual_Bus_Value3.Items7"), resources.GetString("cb_Actual_Bus_Value3.Items8"), resources.GetString("cb_Actual_Bus_Value3.Items9"), resources.GetString("cb_Actual_Bus_Value3.Items10"), resources.GetString("cb_Actual_Bus_Value3.Items11"), resources.GetString("cb_Actual_Bus_Value3.Items12"), resources.GetString("cb_Actual_Bus_Value3.Items13")})
        resources.ApplyResources(Me.cb_Actual_Bus_Value3, "cb_Actual_Bus_Value3")
        Me.cb_Actual_Bus_Value3.Name = "cb_Actual_Bus_Value3"
        Me.cb_Actual_Bus_Value2.FormattingEnabled = True
        Me.cb_Actual_Bus_Value2.Items.AddRange(New Object() {resources.GetString("cb_Actual_Bus_Value2.Items"), resources.GetString("cb_Actual_Bus_Value2.Items1"), resources.GetString("cb_Actual_Bus_Value2.Items2"), resources.GetString("cb_Actual_Bus_Value2.Items3"), resources.GetString("cb_Actual_Bus_Value2.Items4"), resources.GetString("cb_Actual_Bus_Value2.Items5"), resources.GetString("cb_Actual_Bus_Value2.Items6"), resources.GetString("cb_Actual_Bus_Value2.Items7"), resources.GetString("cb_Actual_Bus_Value2.Items8"), resources.GetString("cb_Actual_Bus_Value2.Items9"), resources.GetString("cb_Actual_Bus_Value2.Items10"), resources.GetString("cb_Actual_Bus_Value2.Items11"), resources.GetString("cb_Actual_Bus_Value2.Items12"), resources.GetString("cb_Actual_Bus_Value2.Items13")})
        resources.ApplyResources(Me.cb_Actual_Bus_Value2, "cb_Actual_Bus_Value2")
        Me.cb_Actual_Bus_Value2.Name = "cb_Actual_Bus_Value2"
        Me.cb_IW_Actual_Bus_Value1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb_IW_Actual_Bus_Value1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cb_IW_Actual_Bus_Value1.FormattingEnabled = True
        Me.cb_IW_Actual_Bus_Value1.Items.AddRange(New Object() {resources.GetString("cb_IW_Actual_Bus_Value1.Items"), resources.GetString("cb_IW_Actual_Bus_Value1.Items1"), resources.GetString("cb_IW_Actual_Bus_Value1.Items2"), resources.GetString("cb_IW_Actual_Bus_Value1.Items3"), resources.GetString("cb_IW_Actual_Bus_Value1.Items4"), resources.GetString("cb_IW_Actual_Bus_Value1.Items5"), resources.GetString("cb_IW_Actual_Bus_Value1.Items6"), resources.GetString("cb_IW_Actual_Bus_Value1.Items7"), resources.GetString("cb_IW_Actual_Bus_Value1.Items8"), resources.GetString("cb_IW_Actual_Bus_Value1.Items9"), resources.GetString("cb_IW_Actual_Bus_Value1.Items10"), resources.GetString("cb_IW_Actual_Bus_Value1.Items11"), resources.GetString("cb_IW_Actual_Bus_Value1.Items12"), resources.GetString("cb_IW_Actual_Bus_Value1.Items13")})
        resources.ApplyResources(Me.cb_IW_Actual_Bus_Value1, "cb_IW_Actual_Bus_Value1")
        Me.cb_IW_Actual_Bus_Value1.Name = "cb_IW_Actual_Bus_Value1"
        Me.cb_Actual_Bus_Value1.FormattingEnabled = True
        Me.cb_Actual_Bus_Value1.Items.AddRange(New Object() {resources.GetString("cb_Actual_Bus_Value1.Items"), resources.GetString("cb_Actual_Bus_Value1.Items1"), resources.GetString("cb_Actual_Bus_Value1.Items2"), resources.GetString("cb_Actual_Bus_Value1.Items3"), resources.GetString("cb_Actual_Bus_Value1.Items4"), resources.GetString("cb_Actual_Bus_Value1.Items5"), resources.GetString("cb_Actual_Bus_Value1.Items6"), resources.GetString("cb_Actual_Bus_Value1.Items7"), resources.GetString("cb_Actual_Bus_Value1.Items8"), resources.GetString("cb_Actual_Bus_Value1.Items9"), resources.GetString("cb_Actual_Bus_Value1.Items10"), resources.GetString("cb_Actual_Bus_Value1.Items11"), resources.GetString("cb_Actual_Bus_Value1.Items12"), resources.GetString("cb_Actual_Bus_Value1.Items13")})
        resources.ApplyResources(Me.cb_Actual_Bus_Value1, "cb_Actual_Bus_Value1")
        Me.cb_Actual_Bus_Value1.Name = "cb_Actual_Bus_Value1"
        Me.pg_Errors.BackColor = System.Drawing.Color.LightGray
        Me.pg_Errors.Controls.Add(Me.txt_enable_hour_enc)
        Me.pg_Errors.Controls.Add(Me.txt_operating_hour_enc)
        Me.pg_Errors.Controls.Add(Me.Label146)
        Me.pg_Errors.Controls.Add(Me.Label143)
        Me.pg_Errors.Controls.Add(Me.txt_customer_err)
        Me.pg_Errors.Controls.Add(Me.Label144)
        Me.pg_Errors.Controls.Add(Me.txt_timeout_err)
        Me.pg_Errors.Controls.Add(Me.Label145)
        Me.pg_Errors.Controls.Add(Me.txt_system_err)
        Me.pg_Errors.Controls.Add(Me.Label140)
        Me.pg_Errors.Controls.Add(Me.txt_lostpara_err)
        Me.pg_Errors.Controls.Add(Me.Label141)
        Me.pg_Errors.Controls.Add(Me.txt_overtemp_err)
        Me.pg_Errors.Controls.Add(Me.Label142)
        Me.pg_Errors.Controls.Add(Me.txt_line_err)
        Me.pg_Errors.Controls.Add(Me.Label139)
        Me.pg_Errors.Controls.Add(Me.txt_overvoltage_err)
        Me.pg_Errors.Controls.Add(Me.Label138)
        Me.pg_Errors.Controls.Add(Me.txt_overcurrent_err)
        Me.pg_Errors.Controls.Add(Me.Label137)
        Me.pg_Errors.Controls.Add(Me.txt_enable_hour)
        Me.pg_Errors.Controls.Add(Me.Label136)
        Me.pg_Errors.Controls.Add(Me.txt_operating_hour)
        Me.pg_Errors.Controls.Add(Me.Label135)
        Me.pg_Errors.Controls.Add(Me.txt_w_hour_lf5)
        Me.pg_Errors.Controls.Add(Me.txt_w_hour_lf4)
        Me.pg_Errors.Controls.Add(Me.txt_w_hour_lf3)
        Me.pg_Errors.Controls.Add(Me.txt_w_hour_lf2)
        Me.pg_Errors.Controls.Add(Me.txt_w_hour_lf1)
        Me.pg_Errors.Controls.Add(Me.Label133)
        Me.pg_Errors.Controls.Add(Me.Label134)
        Me.pg_Errors.Controls.Add(Me.Label12)
        Me.pg_Errors.Controls.Add(Me.Label11)
        Me.pg_Errors.Controls.Add(Me.Label10)
        Me.pg_Errors.Controls.Add(Me.Label9)
        Me.pg_Errors.Controls.Add(Me.Label8)
        Me.pg_Errors.Controls.Add(Me.Label7)
        Me.pg_Errors.Controls.Add(Me.Label6)
        Me.pg_Errors.Controls.Add(Me.Label5)
        Me.pg_Errors.Controls.Add(Me.Label4)
        Me.pg_Errors.Controls.Add(Me.txt_P_Set_LF_5)
        Me.pg_Errors.Controls.Add(Me.txt_P_Set_LF_4)
        Me.pg_Errors.Controls.Add(Me.txt_P_Set_LF_3)
        Me.pg_Errors.Controls.Add(Me.txt_P_Set_LF_2)
        Me.pg_Errors.Controls.Add(Me.txt_P_Set_LF_1)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_IC_LF_5)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_IC_LF_4)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_IC_LF_3)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_IC_LF_2)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_IC_LF_1)
        Me.pg_Errors.Controls.Add(Me.txt_freq_LF_5)
        Me.pg_Errors.Controls.Add(Me.txt_freq_LF_4)
        Me.pg_Errors.Controls.Add(Me.txt_freq_LF_3)
        Me.pg_Errors.Controls.Add(Me.txt_freq_LF_2)
        Me.pg_Errors.Controls.Add(Me.txt_freq_LF_1)
        Me.pg_Errors.Controls.Add(Me.txt_Current_LF_5)
        Me.pg_Errors.Controls.Add(Me.txt_Current_LF_4)
        Me.pg_Errors.Controls.Add(Me.txt_Current_LF_3)
        Me.pg_Errors.Controls.Add(Me.txt_Current_LF_2)
        Me.pg_Errors.Controls.Add(Me.txt_Current_LF_1)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_LF_5)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_LF_4)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_LF_3)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_LF_2)
        Me.pg_Errors.Controls.Add(Me.txt_Voltage_LF_1)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_Letzte_5)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_Letzte_4)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_Letzte_3)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_Letzte_2)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_Letzte_1)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_Grund_Einschaltsperre)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Warnung_aktuell)
        Me.pg_Errors.Controls.Add(Me.txt_IW_Stoerung_aktuell)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_Letzte_5)
        Me.pg_Errors.Controls.Add(Me.lbl_Errors)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_Letzte_4)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_Letzte_3)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_Letzte_2)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_Letzte_1)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_Grund_Einschaltsperre)
        Me.pg_Errors.Controls.Add(Me.lbl_Warnung_aktuell)
        Me.pg_Errors.Controls.Add(Me.lbl_Stoerung_aktuell)
        resources.ApplyResources(Me.pg_Errors, "pg_Errors")
        Me.pg_Errors.Name = "pg_Errors"
        Me.ToolTip1.SetToolTip(Me.pg_Errors, resources.GetString("pg_Errors.ToolTip"))
        Me.txt_enable_hour_enc.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_enable_hour_enc, "txt_enable_hour_enc")
        Me.txt_enable_hour_enc.Name = "txt_enable_hour_enc"
        Me.txt_enable_hour_enc.ReadOnly = True
        Me.txt_enable_hour_enc.ShortcutsEnabled = False
        Me.txt_enable_hour_enc.TabStop = False
        Me.txt_operating_hour_enc.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_operating_hour_enc, "txt_operating_hour_enc")
        Me.txt_operating_hour_enc.Name = "txt_operating_hour_enc"
        Me.txt_operating_hour_enc.ReadOnly = True
        Me.txt_operating_hour_enc.ShortcutsEnabled = False
        Me.txt_operating_hour_enc.TabStop = False
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.Name = "Label146"
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.Name = "Label143"
        Me.txt_customer_err.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_customer_err, "txt_customer_err")
        Me.txt_customer_err.Name = "txt_customer_err"
        Me.txt_customer_err.ReadOnly = True
        Me.txt_customer_err.ShortcutsEnabled = False
        Me.txt_customer_err.TabStop = False
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.Name = "Label144"
        Me.txt_timeout_err.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_timeout_err, "txt_timeout_err")
        Me.txt_timeout_err.Name = "txt_timeout_err"
        Me.txt_timeout_err.ReadOnly = True
        Me.txt_timeout_err.ShortcutsEnabled = False
        Me.txt_timeout_err.TabStop = False
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.Name = "Label145"
        Me.txt_system_err.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_system_err, "txt_system_err")
        Me.txt_system_err.Name = "txt_system_err"
        Me.txt_system_err.ReadOnly = True
        Me.txt_system_err.ShortcutsEnabled = False
        Me.txt_system_err.TabStop = False
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.Name = "Label140"
        Me.txt_lostpara_err.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_lostpara_err, "txt_lostpara_err")
        Me.txt_lostpara_err.Name = "txt_lostpara_err"
        Me.txt_lostpara_err.ReadOnly = True
        Me.txt_lostpara_err.ShortcutsEnabled = False
        Me.txt_lostpara_err.TabStop = False
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.Name = "Label141"
        Me.txt_overtemp_err.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_overtemp_err, "txt_overtemp_err")
        Me.txt_overtemp_err.Name = "txt_overtemp_err"
        Me.txt_overtemp_err.ReadOnly = True
        Me.txt_overtemp_err.ShortcutsEnabled = False
        Me.txt_overtemp_err.TabStop = False
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.Name = "Label142"
        Me.txt_line_err.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_line_err, "txt_line_err")
        Me.txt_line_err.Name = "txt_line_err"
        Me.txt_line_err.ReadOnly = True
        Me.txt_line_err.ShortcutsEnabled = False
        Me.txt_line_err.TabStop = False
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.Name = "Label139"
        Me.txt_overvoltage_err.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_overvoltage_err, "txt_overvoltage_err")
        Me.txt_overvoltage_err.Name = "txt_overvoltage_err"
        Me.txt_overvoltage_err.ReadOnly = True
        Me.txt_overvoltage_err.ShortcutsEnabled = False
        Me.txt_overvoltage_err.TabStop = False
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.Name = "Label138"
        Me.txt_overcurrent_err.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_overcurrent_err, "txt_overcurrent_err")
        Me.txt_overcurrent_err.Name = "txt_overcurrent_err"
        Me.txt_overcurrent_err.ReadOnly = True
        Me.txt_overcurrent_err.ShortcutsEnabled = False
        Me.txt_overcurrent_err.TabStop = False
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.Name = "Label137"
        Me.txt_enable_hour.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_enable_hour, "txt_enable_hour")
        Me.txt_enable_hour.Name = "txt_enable_hour"
        Me.txt_enable_hour.ReadOnly = True
        Me.txt_enable_hour.ShortcutsEnabled = False
        Me.txt_enable_hour.TabStop = False
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.Name = "Label136"
        Me.txt_operating_hour.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_operating_hour, "txt_operating_hour")
        Me.txt_operating_hour.Name = "txt_operating_hour"
        Me.txt_operating_hour.ReadOnly = True
        Me.txt_operating_hour.ShortcutsEnabled = False
        Me.txt_operating_hour.TabStop = False
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.Name = "Label135"
        Me.txt_w_hour_lf5.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_w_hour_lf5, "txt_w_hour_lf5")
        Me.txt_w_hour_lf5.Name = "txt_w_hour_lf5"
        Me.txt_w_hour_lf5.ReadOnly = True
        Me.txt_w_hour_lf5.ShortcutsEnabled = False
        Me.txt_w_hour_lf5.TabStop = False
        Me.txt_w_hour_lf4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_w_hour_lf4, "txt_w_hour_lf4")
        Me.txt_w_hour_lf4.Name = "txt_w_hour_lf4"
        Me.txt_w_hour_lf4.ReadOnly = True
        Me.txt_w_hour_lf4.ShortcutsEnabled = False
        Me.txt_w_hour_lf4.TabStop = False
        Me.txt_w_hour_lf3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_w_hour_lf3, "txt_w_hour_lf3")
        Me.txt_w_hour_lf3.Name = "txt_w_hour_lf3"
        Me.txt_w_hour_lf3.ReadOnly = True
        Me.txt_w_hour_lf3.ShortcutsEnabled = False
        Me.txt_w_hour_lf3.TabStop = False
        Me.txt_w_hour_lf2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_w_hour_lf2, "txt_w_hour_lf2")
        Me.txt_w_hour_lf2.Name = "txt_w_hour_lf2"
        Me.txt_w_hour_lf2.ReadOnly = True
        Me.txt_w_hour_lf2.ShortcutsEnabled = False
        Me.txt_w_hour_lf2.TabStop = False
        Me.txt_w_hour_lf1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_w_hour_lf1, "txt_w_hour_lf1")
        Me.txt_w_hour_lf1.Name = "txt_w_hour_lf1"
        Me.txt_w_hour_lf1.ReadOnly = True
        Me.txt_w_hour_lf1.ShortcutsEnabled = False
        Me.txt_w_hour_lf1.TabStop = False
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.Name = "Label133"
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.Name = "Label134"
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.txt_P_Set_LF_5.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_P_Set_LF_5, "txt_P_Set_LF_5")
        Me.txt_P_Set_LF_5.Name = "txt_P_Set_LF_5"
        Me.txt_P_Set_LF_5.ReadOnly = True
        Me.txt_P_Set_LF_5.ShortcutsEnabled = False
        Me.txt_P_Set_LF_5.TabStop = False
        Me.txt_P_Set_LF_4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_P_Set_LF_4, "txt_P_Set_LF_4")
        Me.txt_P_Set_LF_4.Name = "txt_P_Set_LF_4"
        Me.txt_P_Set_LF_4.ReadOnly = True
        Me.txt_P_Set_LF_4.ShortcutsEnabled = False
        Me.txt_P_Set_LF_4.TabStop = False
        Me.txt_P_Set_LF_3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_P_Set_LF_3, "txt_P_Set_LF_3")
        Me.txt_P_Set_LF_3.Name = "txt_P_Set_LF_3"
        Me.txt_P_Set_LF_3.ReadOnly = True
        Me.txt_P_Set_LF_3.ShortcutsEnabled = False
        Me.txt_P_Set_LF_3.TabStop = False
        Me.txt_P_Set_LF_2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_P_Set_LF_2, "txt_P_Set_LF_2")
        Me.txt_P_Set_LF_2.Name = "txt_P_Set_LF_2"
        Me.txt_P_Set_LF_2.ReadOnly = True
        Me.txt_P_Set_LF_2.ShortcutsEnabled = False
        Me.txt_P_Set_LF_2.TabStop = False
        Me.txt_P_Set_LF_1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_P_Set_LF_1, "txt_P_Set_LF_1")
        Me.txt_P_Set_LF_1.Name = "txt_P_Set_LF_1"
        Me.txt_P_Set_LF_1.ReadOnly = True
        Me.txt_P_Set_LF_1.ShortcutsEnabled = False
        Me.txt_P_Set_LF_1.TabStop = False
        Me.txt_Voltage_IC_LF_5.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Voltage_IC_LF_5, "txt_Voltage_IC_LF_5")
        Me.txt_Voltage_IC_LF_5.Name = "txt_Voltage_IC_LF_5"
        Me.txt_Voltage_IC_LF_5.ReadOnly = True
        Me.txt_Voltage_IC_LF_5.ShortcutsEnabled = False
        Me.txt_Voltage_IC_LF_5.TabStop = False
        Me.txt_Voltage_IC_LF_4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Voltage_IC_LF_4, "txt_Voltage_IC_LF_4")
        Me.txt_Voltage_IC_LF_4.Name = "txt_Voltage_IC_LF_4"
        Me.txt_Voltage_IC_LF_4.ReadOnly = True
        Me.txt_Voltage_IC_LF_4.ShortcutsEnabled = False
        Me.txt_Voltage_IC_LF_4.TabStop = False
        Me.txt_Voltage_IC_LF_3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Voltage_IC_LF_3, "txt_Voltage_IC_LF_3")
        Me.txt_Voltage_IC_LF_3.Name = "txt_Voltage_IC_LF_3"
        Me.txt_Voltage_IC_LF_3.ReadOnly = True
        Me.txt_Voltage_IC_LF_3.ShortcutsEnabled = False
        Me.txt_Voltage_IC_LF_3.TabStop = False
        Me.txt_Voltage_IC_LF_2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Voltage_IC_LF_2, "txt_Voltage_IC_LF_2")
        Me.txt_Voltage_IC_LF_2.Name = "txt_Voltage_IC_LF_2"
        Me.txt_Voltage_IC_LF_2.ReadOnly = True
        Me.txt_Voltage_IC_LF_2.ShortcutsEnabled = False
        Me.txt_Voltage_IC_LF_2.TabStop = False
        Me.txt_Voltage_IC_LF_1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Voltage_IC_LF_1, "txt_Voltage_IC_LF_1")
        Me.txt_Voltage_IC_LF_1.Name = "txt_Voltage_IC_LF_1"
        Me.txt_Voltage_IC_LF_1.ReadOnly = True
        Me.txt_Voltage_IC_LF_1.ShortcutsEnabled = False
        Me.txt_Voltage_IC_LF_1.TabStop = False
        Me.txt_freq_LF_5.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_freq_LF_5, "txt_freq_LF_5")
        Me.txt_freq_LF_5.Name = "txt_freq_LF_5"
        Me.txt_freq_LF_5.ReadOnly = True
        Me.txt_freq_LF_5.ShortcutsEnabled = False
        Me.txt_freq_LF_5.TabStop = False
        Me.txt_freq_LF_4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_freq_LF_4, "txt_freq_LF_4")
        Me.txt_freq_LF_4.Name = "txt_freq_LF_4"
        Me.txt_freq_LF_4.ReadOnly = True
        Me.txt_freq_LF_4.ShortcutsEnabled = False
        Me.txt_freq_LF_4.TabStop = False
        Me.txt_freq_LF_3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_freq_LF_3, "txt_freq_LF_3")
        Me.txt_freq_LF_3.Name = "txt_freq_LF_3"
        Me.txt_freq_LF_3.ReadOnly = True
        Me.txt_freq_LF_3.ShortcutsEnabled = False
        Me.txt_freq_LF_3.TabStop = False
        Me.txt_freq_LF_2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_freq_LF_2, "txt_freq_LF_2")
        Me.txt_freq_LF_2.Name = "txt_freq_LF_2"
        Me.txt_freq_LF_2.ReadOnly = True
        Me.txt_freq_LF_2.ShortcutsEnabled = False
        Me.txt_freq_LF_2.TabStop = False
        Me.txt_freq_LF_1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_freq_LF_1, "txt_freq_LF_1")
        Me.txt_freq_LF_1.Name = "txt_freq_LF_1"
        Me.txt_freq_LF_1.ReadOnly = True
        Me.txt_freq_LF_1.ShortcutsEnabled = False
        Me.txt_freq_LF_1.TabStop = False
        Me.txt_Current_LF_5.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Current_LF_5, "txt_Current_LF_5")
        Me.txt_Current_LF_5.Name = "txt_Current_LF_5"
        Me.txt_Current_LF_5.ReadOnly = True
        Me.txt_Current_LF_5.ShortcutsEnabled = False
        Me.txt_Current_LF_5.TabStop = False
        Me.txt_Current_LF_4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Current_LF_4, "txt_Current_LF_4")
        Me.txt_Current_LF_4.Name = "txt_Current_LF_4"
        Me.txt_Current_LF_4.ReadOnly = True
        Me.txt_Current_LF_4.ShortcutsEnabled = False
        Me.txt_Current_LF_4.TabStop = False
        Me.txt_Current_LF_3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Current_LF_3, "txt_Current_LF_3")
        Me.txt_Current_LF_3.Name = "txt_Current_LF_3"
        Me.txt_Current_LF_3.ReadOnly = True
        Me.txt_Current_LF_3.ShortcutsEnabled = False
        Me.txt_Current_LF_3.TabStop = False
        Me.txt_Current_LF_2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Current_LF_2, "txt_Current_LF_2")
        Me.txt_Current_LF_2.Name = "txt_Current_LF_2"
        Me.txt_Current_LF_2.ReadOnly = True
        Me.txt_Current_LF_2.ShortcutsEnabled = False
        Me.txt_Current_LF_2.TabStop = False
        Me.txt_Current_LF_1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Current_LF_1, "txt_Current_LF_1")
        Me.txt_Current_LF_1.Name = "txt_Current_LF_1"
        Me.txt_Current_LF_1.ReadOnly = True
        Me.txt_Current_LF_1.ShortcutsEnabled = False
        Me.txt_Current_LF_1.TabStop = False
        Me.txt_Voltage_LF_5.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Voltage_LF_5, "txt_Voltage_LF_5")
        Me.txt_Voltage_LF_5.Name = "txt_Voltage_LF_5"
        Me.txt_Voltage_LF_5.ReadOnly = True
        Me.txt_Voltage_LF_5.ShortcutsEnabled = False
        Me.txt_Voltage_LF_5.TabStop = False
        Me.txt_Voltage_LF_4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Voltage_LF_4, "txt_Voltage_LF_4")
        Me.txt_Voltage_LF_4.Name = "txt_Voltage_LF_4"
        Me.txt_Voltage_LF_4.ReadOnly = True
        Me.txt_Voltage_LF_4.ShortcutsEnabled = False
        Me.txt_Voltage_LF_4.TabStop = False
        Me.txt_Voltage_LF_3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Voltage_LF_3, "txt_Voltage_LF_3")
        Me.txt_Voltage_LF_3.Name = "txt_Voltage_LF_3"
        Me.txt_Voltage_LF_3.ReadOnly = True
        Me.txt_Voltage_LF_3.ShortcutsEnabled = False
        Me.txt_Voltage_LF_3.TabStop = False
        Me.txt_Voltage_LF_2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Voltage_LF_2, "txt_Voltage_LF_2")
        Me.txt_Voltage_LF_2.Name = "txt_Voltage_LF_2"
        Me.txt_Voltage_LF_2.ReadOnly = True
        Me.txt_Voltage_LF_2.ShortcutsEnabled = False
        Me.txt_Voltage_LF_2.TabStop = False
        Me.txt_Voltage_LF_1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_Voltage_LF_1, "txt_Voltage_LF_1")
        Me.txt_Voltage_LF_1.Name = "txt_Voltage_LF_1"
        Me.txt_Voltage_LF_1.ReadOnly = True
        Me.txt_Voltage_LF_1.ShortcutsEnabled = False
        Me.txt_Voltage_LF_1.TabStop = False
        Me.txt_IW_Stoerung_Letzte_5.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Stoerung_Letzte_5, "txt_IW_Stoerung_Letzte_5")
        Me.txt_IW_Stoerung_Letzte_5.Name = "txt_IW_Stoerung_Letzte_5"
        Me.txt_IW_Stoerung_Letzte_5.ReadOnly = True
        Me.txt_IW_Stoerung_Letzte_5.ShortcutsEnabled = False
        Me.txt_IW_Stoerung_Letzte_5.TabStop = False
        Me.txt_IW_Stoerung_Letzte_4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Stoerung_Letzte_4, "txt_IW_Stoerung_Letzte_4")
        Me.txt_IW_Stoerung_Letzte_4.Name = "txt_IW_Stoerung_Letzte_4"
        Me.txt_IW_Stoerung_Letzte_4.ReadOnly = True
        Me.txt_IW_Stoerung_Letzte_4.ShortcutsEnabled = False
        Me.txt_IW_Stoerung_Letzte_4.TabStop = False
        Me.txt_IW_Stoerung_Letzte_3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Stoerung_Letzte_3, "txt_IW_Stoerung_Letzte_3")
        Me.txt_IW_Stoerung_Letzte_3.Name = "txt_IW_Stoerung_Letzte_3"
        Me.txt_IW_Stoerung_Letzte_3.ReadOnly = True
        Me.txt_IW_Stoerung_Letzte_3.ShortcutsEnabled = False
        Me.txt_IW_Stoerung_Letzte_3.TabStop = False
        Me.txt_IW_Stoerung_Letzte_2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Stoerung_Letzte_2, "txt_IW_Stoerung_Letzte_2")
        Me.txt_IW_Stoerung_Letzte_2.Name = "txt_IW_Stoerung_Letzte_2"
        Me.txt_IW_Stoerung_Letzte_2.ReadOnly = True
        Me.txt_IW_Stoerung_Letzte_2.ShortcutsEnabled = False
        Me.txt_IW_Stoerung_Letzte_2.TabStop = False
        Me.txt_IW_Stoerung_Letzte_1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Stoerung_Letzte_1, "txt_IW_Stoerung_Letzte_1")
        Me.txt_IW_Stoerung_Letzte_1.Name = "txt_IW_Stoerung_Letzte_1"
        Me.txt_IW_Stoerung_Letzte_1.ReadOnly = True
        Me.txt_IW_Stoerung_Letzte_1.ShortcutsEnabled = False
        Me.txt_IW_Stoerung_Letzte_1.TabStop = False
        Me.txt_IW_Stoerung_Grund_Einschaltsperre.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Stoerung_Grund_Einschaltsperre, "txt_IW_Stoerung_Grund_Einschaltsperre")
        Me.txt_IW_Stoerung_Grund_Einschaltsperre.Name = "txt_IW_Stoerung_Grund_Einschaltsperre"
        Me.txt_IW_Stoerung_Grund_Einschaltsperre.ReadOnly = True
        Me.txt_IW_Stoerung_Grund_Einschaltsperre.ShortcutsEnabled = False
        Me.txt_IW_Stoerung_Grund_Einschaltsperre.TabStop = False
        Me.txt_IW_Warnung_aktuell.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Warnung_aktuell, "txt_IW_Warnung_aktuell")
        Me.txt_IW_Warnung_aktuell.Name = "txt_IW_Warnung_aktuell"
        Me.txt_IW_Warnung_aktuell.ReadOnly = True
        Me.txt_IW_Warnung_aktuell.ShortcutsEnabled = False
        Me.txt_IW_Warnung_aktuell.TabStop = False
        Me.txt_IW_Stoerung_aktuell.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Stoerung_aktuell, "txt_IW_Stoerung_aktuell")
        Me.txt_IW_Stoerung_aktuell.Name = "txt_IW_Stoerung_aktuell"
        Me.txt_IW_Stoerung_aktuell.ReadOnly = True
        Me.txt_IW_Stoerung_aktuell.ShortcutsEnabled = False
        Me.txt_IW_Stoerung_aktuell.TabStop = False
        resources.ApplyResources(Me.lbl_Stoerung_Letzte_5, "lbl_Stoerung_Letzte_5")
        Me.lbl_Stoerung_Letzte_5.Name = "lbl_Stoerung_Letzte_5"
        resources.ApplyResources(Me.lbl_Errors, "lbl_Errors")
        Me.lbl_Errors.Name = "lbl_Errors"
        resources.ApplyResources(Me.lbl_Stoerung_Letzte_4, "lbl_Stoerung_Letzte_4")
        Me.lbl_Stoerung_Letzte_4.Name = "lbl_Stoerung_Letzte_4"
        resources.ApplyResources(Me.lbl_Stoerung_Letzte_3, "lbl_Stoerung_Letzte_3")
        Me.lbl_Stoerung_Letzte_3.Name = "lbl_Stoerung_Letzte_3"
        resources.ApplyResources(Me.lbl_Stoerung_Letzte_2, "lbl_Stoerung_Letzte_2")
        Me.lbl_Stoerung_Letzte_2.Name = "lbl_Stoerung_Letzte_2"
        resources.ApplyResources(Me.lbl_Stoerung_Letzte_1, "lbl_Stoerung_Letzte_1")
        Me.lbl_Stoerung_Letzte_1.Name = "lbl_Stoerung_Letzte_1"
        resources.ApplyResources(Me.lbl_Stoerung_Grund_Einschaltsperre, "lbl_Stoerung_Grund_Einschaltsperre")
        Me.lbl_Stoerung_Grund_Einschaltsperre.Name = "lbl_Stoerung_Grund_Einschaltsperre"
        resources.ApplyResources(Me.lbl_Warnung_aktuell, "lbl_Warnung_aktuell")
        Me.lbl_Warnung_aktuell.Name = "lbl_Warnung_aktuell"
        resources.ApplyResources(Me.lbl_Stoerung_aktuell, "lbl_Stoerung_aktuell")
        Me.lbl_Stoerung_aktuell.Name = "lbl_Stoerung_aktuell"
        Me.pg_Help.BackColor = System.Drawing.Color.LightGray
        Me.pg_Help.Controls.Add(Me.tb_613_29)
        Me.pg_Help.Controls.Add(Me.tb_613_28)
        Me.pg_Help.Controls.Add(Me.tb_613_27)
        Me.pg_Help.Controls.Add(Me.tb_613_26)
        Me.pg_Help.Controls.Add(Me.tb_613_25)
        Me.pg_Help.Controls.Add(Me.tb_613_24)
        Me.pg_Help.Controls.Add(Me.tb_613_23)
        Me.pg_Help.Controls.Add(Me.tb_613_22)
        Me.pg_Help.Controls.Add(Me.tb_613_21)
        Me.pg_Help.Controls.Add(Me.tb_613_20)
        Me.pg_Help.Controls.Add(Me.Label132)
        Me.pg_Help.Controls.Add(Me.Label61)
        Me.pg_Help.Controls.Add(Me.Label60)
        Me.pg_Help.Controls.Add(Me.Label59)
        Me.pg_Help.Controls.Add(Me.Label58)
        Me.pg_Help.Controls.Add(Me.Label57)
        Me.pg_Help.Controls.Add(Me.Label56)
        Me.pg_Help.Controls.Add(Me.Label55)
        Me.pg_Help.Controls.Add(Me.Label54)
        Me.pg_Help.Controls.Add(Me.Label53)
        Me.pg_Help.Controls.Add(Me.Label52)
        Me.pg_Help.Controls.Add(Me.Label42)
        Me.pg_Help.Controls.Add(Me.Label43)
        Me.pg_Help.Controls.Add(Me.Label44)
        Me.pg_Help.Controls.Add(Me.Label45)
        Me.pg_Help.Controls.Add(Me.Label46)
        Me.pg_Help.Controls.Add(Me.Label47)
        Me.pg_Help.Controls.Add(Me.Label48)
        Me.pg_Help.Controls.Add(Me.Label49)
        Me.pg_Help.Controls.Add(Me.Label50)
        Me.pg_Help.Controls.Add(Me.Label51)
        Me.pg_Help.Controls.Add(Me.TextBox61)
        Me.pg_Help.Controls.Add(Me.TextBox52)
        Me.pg_Help.Controls.Add(Me.TextBox53)
        Me.pg_Help.Controls.Add(Me.TextBox54)
        Me.pg_Help.Controls.Add(Me.TextBox55)
        Me.pg_Help.Controls.Add(Me.TextBox56)
        Me.pg_Help.Controls.Add(Me.TextBox57)
        Me.pg_Help.Controls.Add(Me.TextBox58)
        Me.pg_Help.Controls.Add(Me.TextBox59)
        Me.pg_Help.Controls.Add(Me.TextBox60)
        Me.pg_Help.Controls.Add(Me.TextBox51)
        Me.pg_Help.Controls.Add(Me.TextBox43)
        Me.pg_Help.Controls.Add(Me.TextBox44)
        Me.pg_Help.Controls.Add(Me.TextBox45)
        Me.pg_Help.Controls.Add(Me.TextBox46)
        Me.pg_Help.Controls.Add(Me.TextBox47)
        Me.pg_Help.Controls.Add(Me.TextBox48)
        Me.pg_Help.Controls.Add(Me.TextBox49)
        Me.pg_Help.Controls.Add(Me.TextBox50)
        Me.pg_Help.Controls.Add(Me.TextBox39)
        Me.pg_Help.Controls.Add(Me.TextBox40)
        Me.pg_Help.Controls.Add(Me.TextBox41)
        Me.pg_Help.Controls.Add(Me.TextBox42)
        Me.pg_Help.Controls.Add(Me.TextBox32)
        Me.pg_Help.Controls.Add(Me.TextBox33)
        Me.pg_Help.Controls.Add(Me.TextBox34)
        Me.pg_Help.Controls.Add(Me.TextBox35)
        Me.pg_Help.Controls.Add(Me.TextBox36)
        Me.pg_Help.Controls.Add(Me.TextBox37)
        Me.pg_Help.Controls.Add(Me.TextBox38)
        Me.pg_Help.Controls.Add(Me.TextBox31)
        Me.pg_Help.Controls.Add(Me.TextBox30)
        Me.pg_Help.Controls.Add(Me.TextBox26)
        Me.pg_Help.Controls.Add(Me.TextBox27)
        Me.pg_Help.Controls.Add(Me.TextBox28)
        Me.pg_Help.Controls.Add(Me.TextBox29)
        Me.pg_Help.Controls.Add(Me.TextBox22)
        Me.pg_Help.Controls.Add(Me.TextBox23)
        Me.pg_Help.Controls.Add(Me.TextBox24)
        Me.pg_Help.Controls.Add(Me.TextBox25)
        Me.pg_Help.Controls.Add(Me.tb_Max_Pos)
        Me.pg_Help.Controls.Add(Me.TextBox18)
        Me.pg_Help.Controls.Add(Me.TextBox19)
        Me.pg_Help.Controls.Add(Me.TextBox20)
        Me.pg_Help.Controls.Add(Me.TextBox21)
        Me.pg_Help.Controls.Add(Me.tb_Max_Pos_Offset)
        Me.pg_Help.Controls.Add(Me.tb_Min_Pos_Offset)
        Me.pg_Help.Controls.Add(Me.tb_Min_Pos)
        Me.pg_Help.Controls.Add(Me.TextBox12)
        Me.pg_Help.Controls.Add(Me.TextBox13)
        Me.pg_Help.Controls.Add(Me.TextBox14)
        Me.pg_Help.Controls.Add(Me.TextBox15)
        Me.pg_Help.Controls.Add(Me.TextBox16)
        Me.pg_Help.Controls.Add(Me.TextBox8)
        Me.pg_Help.Controls.Add(Me.txt_Prog_FC_Version)
        Me.pg_Help.Controls.Add(Me.txt_Type_FC_Online)
        Me.pg_Help.Controls.Add(Me.TextBox5)
        Me.pg_Help.Controls.Add(Me.TextBox4)
        Me.pg_Help.Controls.Add(Me.TextBox3)
        Me.pg_Help.Controls.Add(Me.TextBox2)
        Me.pg_Help.Controls.Add(Me.TextBox1)
        Me.pg_Help.Controls.Add(Me.tb_69)
        Me.pg_Help.Controls.Add(Me.tb_68)
        Me.pg_Help.Controls.Add(Me.tb_67)
        Me.pg_Help.Controls.Add(Me.tb_66)
        Me.pg_Help.Controls.Add(Me.tb_65)
        Me.pg_Help.Controls.Add(Me.tb_64)
        Me.pg_Help.Controls.Add(Me.txt_IW_PME_Star_Delta_Wiring)
        Me.pg_Help.Controls.Add(Me.tb_Statuswort)
        Me.pg_Help.Controls.Add(Me.tb_Analogausgang_Drehsinn)
        Me.pg_Help.Controls.Add(Me.tb_Analogausgang_Wertebereich)
        Me.pg_Help.Controls.Add(Me.tb_Schaltpunkt_Relais2_Pin9)
        Me.pg_Help.Controls.Add(Me.tb_Schaltpunkt_Relais1_Pin8)
        Me.pg_Help.Controls.Add(Me.tb_Schaltpunkt_Out2_SC_Pin11)
        Me.pg_Help.Controls.Add(Me.tb_Schaltpunkt_Out1_SC_Pin10)
        Me.pg_Help.Controls.Add(Me.tb_Offset_absolut_max_Pos)
        Me.pg_Help.Controls.Add(Me.tb_Offset_absolut_min_Pos)
        Me.pg_Help.Controls.Add(Me.tb_TordaRio_Version_Option)
        Me.pg_Help.Controls.Add(Me.tb_Reserve_54)
        Me.pg_Help.Controls.Add(Me.tb_Reserve_53)
        Me.pg_Help.Controls.Add(Me.tb_Reserve_52)
        Me.pg_Help.Controls.Add(Me.tb_Software_Version_EPS_Can)
        Me.pg_Help.Controls.Add(Me.tb_Serien_Nr_EPS_Can)
        Me.pg_Help.Controls.Add(Me.tb_Fehlermeldung)
        Me.pg_Help.Controls.Add(Me.tb_max_Pos_ueberschritten)
        Me.pg_Help.Controls.Add(Me.tb_min_Pos_unterschritten)
        Me.pg_Help.Controls.Add(Me.tb_Anzahl_Pos_Ausgefahren_erreicht)
        Me.pg_Help.Controls.Add(Me.tb_Anzahl_Pos_Eingefahren_erreicht)
        Me.pg_Help.Controls.Add(Me.tb_Reserve44)
        Me.pg_Help.Controls.Add(Me.tb_Anzahl_Umdrehungen_10000000)
        Me.pg_Help.Controls.Add(Me.tb_Anzahl_Umdrehungen_1000)
        Me.pg_Help.Controls.Add(Me.tb_Betriebstunden_in_Betrieb)
        Me.pg_Help.Controls.Add(Me.tb_Betriebsstunden_EPS)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_91_100P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_81_90P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_71_80P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_61_70P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_51_60P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_41_50P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_31_40P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_21_30P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_11_20P_Hub)
        Me.pg_Help.Controls.Add(Me.tb_Drehung_1_10P_Hub)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_Ext_Aout2)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_Ext_Aout1)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_Ext_AIN2)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_Ext_AIN1)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_Pot2)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_Pot1)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN4)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Eingaenge)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN1)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN2)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN3)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN5)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN6)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN7)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Eingaenge_DIN8)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT8)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT7)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT6)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT5)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT4)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT3)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT2)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Ausgaenge_DOUT1)
        Me.pg_Help.Controls.Add(Me.txt_IW_Digitale_Ausgaenge)
        Me.pg_Help.Controls.Add(Me.txt_Status_reason_switch_off)
        Me.pg_Help.Controls.Add(Me.txt_Status_actuell_warning)
        Me.pg_Help.Controls.Add(Me.txt_Status_actuell_error)
        Me.pg_Help.Controls.Add(Me.txt_Stat_customer_error)
        Me.pg_Help.Controls.Add(Me.txt_Stat_Time_out)
        Me.pg_Help.Controls.Add(Me.txt_Stat_system_fault)
        Me.pg_Help.Controls.Add(Me.txt_Stat_loose_Parameter)
        Me.pg_Help.Controls.Add(Me.txt_Stat_Overtemp)
        Me.pg_Help.Controls.Add(Me.txt_Stat_Netzfehler)
        Me.pg_Help.Controls.Add(Me.txt_Stat_Overvoltage)
        Me.pg_Help.Controls.Add(Me.txt_Stat_Overcurrent)
        Me.pg_Help.Controls.Add(Me.txt_Type_Power_FC)
        Me.pg_Help.Controls.Add(Me.txt_Type_Version_FC)
        Me.pg_Help.Controls.Add(Me.txt_Status_DIP_switches)
        Me.pg_Help.Controls.Add(Me.txt_Can_Open_status)
        Me.pg_Help.Controls.Add(Me.txt_Voltage_range_FC)
        Me.pg_Help.Controls.Add(Me.txt_Temp_Inside_FC)
        Me.pg_Help.Controls.Add(Me.txt_Temp_coolingplate_FC)
        Me.pg_Help.Controls.Add(Me.txt_Motor_Auslastung)
        Me.pg_Help.Controls.Add(Me.txt_Proz_Breakresistor)
        Me.pg_Help.Controls.Add(Me.txt_Middle_Voltage)
        Me.pg_Help.Controls.Add(Me.txt_Current_Phase_W)
        Me.pg_Help.Controls.Add(Me.txt_Current_Phase_V)
        Me.pg_Help.Controls.Add(Me.txt_Current_Phase_U)
        Me.pg_Help.Controls.Add(Me.txt_Output_Voltage)
        Me.pg_Help.Controls.Add(Me.txt_Input_Voltage)
        Me.pg_Help.Controls.Add(Me.txt_Unit_in_action)
        Me.pg_Help.Controls.Add(Me.txt_Unit_under_Power)
        Me.pg_Help.Controls.Add(Me.txt_Software_Version3)
        Me.pg_Help.Controls.Add(Me.txt_Software_Version1)
        Me.pg_Help.Controls.Add(Me.txt_Software_Version2)
        Me.pg_Help.Controls.Add(Me.Label32)
        Me.pg_Help.Controls.Add(Me.Label31)
        Me.pg_Help.Controls.Add(Me.Label30)
        Me.pg_Help.Controls.Add(Me.Label29)
        Me.pg_Help.Controls.Add(Me.Label28)
        Me.pg_Help.Controls.Add(Me.Label27)
        Me.pg_Help.Controls.Add(Me.Label26)
        Me.pg_Help.Controls.Add(Me.Label24)
        Me.pg_Help.Controls.Add(Me.Label23)
        Me.pg_Help.Controls.Add(Me.Label22)
        Me.pg_Help.Controls.Add(Me.Label21)
        Me.pg_Help.Controls.Add(Me.Label20)
        Me.pg_Help.Controls.Add(Me.Label19)
        Me.pg_Help.Controls.Add(Me.Label18)
        Me.pg_Help.Controls.Add(Me.lbl_Digital_Outputs)
        Me.pg_Help.Controls.Add(Me.lbl_DIN1)
        Me.pg_Help.Controls.Add(Me.lbl_DIN2)
        Me.pg_Help.Controls.Add(Me.lbl_DIN3)
        Me.pg_Help.Controls.Add(Me.lbl_DIN4)
        Me.pg_Help.Controls.Add(Me.lbl_DIN5)
        Me.pg_Help.Controls.Add(Me.lbl_DIN6)
        Me.pg_Help.Controls.Add(Me.lbl_DIN7)
        Me.pg_Help.Controls.Add(Me.lbl_DIN8)
        Me.pg_Help.Controls.Add(Me.lbl_Digital_Inputs)
        Me.pg_Help.Controls.Add(Me.lbl_Help)
        resources.ApplyResources(Me.pg_Help, "pg_Help")
        Me.pg_Help.Name = "pg_Help"
        Me.ToolTip1.SetToolTip(Me.pg_Help, resources.GetString("pg_Help.ToolTip"))
        Me.tb_613_29.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_613_29, "tb_613_29")
        Me.tb_613_29.Name = "tb_613_29"
        Me.tb_613_29.ReadOnly = True
        Me.tb_613_28.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_613_28, "tb_613_28")
        Me.tb_613_28.Name = "tb_613_28"
        Me.tb_613_28.ReadOnly = True
        Me.tb_613_27.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_613_27, "tb_613_27")
        Me.tb_613_27.Name = "tb_613_27"
        Me.tb_613_27.ReadOnly = True
        Me.tb_613_26.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_613_26, "tb_613_26")
        Me.tb_613_26.Name = "tb_613_26"
        Me.tb_613_26.ReadOnly = True
        Me.tb_613_25.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_613_25, "tb_613_25")
        Me.tb_613_25.Name = "tb_613_25"
        Me.tb_613_25.ReadOnly = True
        Me.tb_613_24.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_613_24, "tb_613_24")
        Me.tb_613_24.Name = "tb_613_24"
        Me.tb_613_24.ReadOnly = True
        Me.tb_613_23.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_613_23, "tb_613_23")
        Me.tb_613_23.Name = "tb_613_23"
        Me.tb_613_23.ReadOnly = True
        Me.tb_613_22.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_613_22, "tb_613_22")
        Me.tb_613_22.Name = "tb_613_22"
        Me.tb_613_22.ReadOnly = True
        Me.tb_613_21.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_613_21, "tb_613_21")
        Me.tb_613_21.Name = "tb_613_21"
        Me.tb_613_21.ReadOnly = True
        Me.tb_613_20.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_613_20, "tb_613_20")
        Me.tb_613_20.Name = "tb_613_20"
        Me.tb_613_20.ReadOnly = True
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.Name = "Label132"
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.Name = "Label61"
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.Name = "Label60"
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.Name = "Label59"
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Name = "Label58"
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Name = "Label55"
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.Name = "Label54"
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Name = "Label53"
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Name = "Label48"
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Name = "Label51"
        Me.TextBox61.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox61, "TextBox61")
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox52.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox52, "TextBox52")
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox53.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox53, "TextBox53")
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
    End Sub

End Class
