Partial Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    '        Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeStatusAndConnection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_WelletraTool))
        Me.pg_CustomerSettings.SuspendLayout()
        CType(Me.nud_PME_Frequenz_extended_position, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Frequenz_retracted_position, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Max_Force, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Pos2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Pos1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Pos8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Pos7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Pos6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Pos4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Rueckmeldung_VorPosAusgefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Rueckmeldung_VorPosEingefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Verzoegerung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Beschleunigung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Max_Frequenz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Rueckmeldung_Ausgefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Rueckmeldung_Eingefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Pos_Ausgefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Pos_Eingefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pg_CustomerAdvancedSettings.SuspendLayout()
        CType(Me.nud_PME_Rotation_Aout_Force, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_HystereseDigitalOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Parameter_Wert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Parameter_Faktor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Parameter_Subadresse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Parameter_Adresse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Bremsenlueftzeit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Bremseneinfallzeit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_PositionWindow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Pfaktor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Rotation_Aout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Range_Aout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pg_BusParameter.SuspendLayout()
        CType(Me.nud_PME_Parameter_Faktor_BP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Parameter_Subadresse_BP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_PME_Parameter_Adresse_BP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_SpeicherMode_BP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pg_Errors.SuspendLayout()
        Me.pg_Help.SuspendLayout()
        Me.pg_CylinderSettings.SuspendLayout()
        CType(Me.nud_ParA_Bremsenwiderstand_Chopper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_Bremsenwiderstand_Leistung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_Bremsenwiderstand_Wert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_Geber_Motor_Untersetzung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_Geber_Motor_Uebersetzung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_off_abs_max_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_off_abs_min_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_G_Untersetzung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_G_Uebersetzung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_AdditionalFunctions.SuspendLayout()
        CType(Me.Nud_Reset_Encoder_Value, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_SpeicherMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_M_Stator_Widerstand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_M_cos_phi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_M_Nennleistung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_M_Nennspannung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_M_Nennstrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_M_Nenndrehzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_M_Nennfrequenz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_Drehmoment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_max_Frequenz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_min_Frequenz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_max_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ParA_min_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nud_Jog_Position, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Errors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_CurrentState
        '
        resources.ApplyResources(Me.lbl_CurrentState, "lbl_CurrentState")
        Me.lbl_CurrentState.Name = "lbl_CurrentState"
        '
        'pn_ActiveState
        '
        Me.pn_ActiveState.BackColor = System.Drawing.Color.LightGray
        Me.pn_ActiveState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pn_ActiveState.Controls.Add(Me.pb_Cylinder)
        Me.pn_ActiveState.Controls.Add(Me.pb_time_out)
        Me.pn_ActiveState.Controls.Add(Me.Lb_counter)
        Me.pn_ActiveState.Controls.Add(Me.lb_no_connection)
        Me.pn_ActiveState.Controls.Add(Me.PB_Einschaltsperre)
        Me.pn_ActiveState.Controls.Add(Me.PB_Einschaltbereit)
        Me.pn_ActiveState.Controls.Add(Me.PB_FU_laeuft)
        Me.pn_ActiveState.Controls.Add(Me.txt_IW_Reason_not_to_start)
        Me.pn_ActiveState.Controls.Add(Me.lbl_reason_not_to_start)
        Me.pn_ActiveState.Controls.Add(Me.Label15)
        Me.pn_ActiveState.Controls.Add(Me.Label130)
        Me.pn_ActiveState.Controls.Add(Me.txt_IW_Warning)
        Me.pn_ActiveState.Controls.Add(Me.txt_IW_Error)
        Me.pn_ActiveState.Controls.Add(Me.lbl_PW_Error)
        Me.pn_ActiveState.Controls.Add(Me.Label71)
        Me.pn_ActiveState.Controls.Add(Me.txt_IW_Geschwindigkeit)
        Me.pn_ActiveState.Controls.Add(Me.Label17)
        Me.pn_ActiveState.Controls.Add(Me.pb_Scaling)
        Me.pn_ActiveState.Controls.Add(Me.txt_SP_Position)
        Me.pn_ActiveState.Controls.Add(Me.lbl_SP_PW_Position)
        Me.pn_ActiveState.Controls.Add(Me.pb_Data_Transfer_right_hand)
        Me.pn_ActiveState.Controls.Add(Me.pb_Data_Transfer_left_hand)
        Me.pn_ActiveState.Controls.Add(Me.lbl_Data_Transfer_State)
        Me.pn_ActiveState.Controls.Add(Me.txt_IW_Motorstrom_DM)
        Me.pn_ActiveState.Controls.Add(Me.txt_IW_Motorstrom)
        Me.pn_ActiveState.Controls.Add(Me.txt_IW_Drehzahl)
        Me.pn_ActiveState.Controls.Add(Me.txt_IW_Position)
        Me.pn_ActiveState.Controls.Add(Me.lbl_ActiveState)
        Me.pn_ActiveState.Controls.Add(Me.pb_CylinderMove)
        Me.pn_ActiveState.Controls.Add(Me.pb_Disconnected)
        Me.pn_ActiveState.Controls.Add(Me.pb_Connected)
        Me.pn_ActiveState.Controls.Add(Me.lbl_PW_Motorstrom_DM)
        Me.pn_ActiveState.Controls.Add(Me.lbl_PW_Motorstrom)
        Me.pn_ActiveState.Controls.Add(Me.lbl_PW_Drehzahl)
        Me.pn_ActiveState.Controls.Add(Me.lbl_PW_Position)
        Me.pn_ActiveState.Controls.Add(Me.lbl_CurrentState)
        Me.pn_ActiveState.Controls.Add(Me.Label13)
        Me.pn_ActiveState.Controls.Add(Me.Label14)
        Me.pn_ActiveState.Controls.Add(Me.lbl_PW_Geschwindikeit)
        Me.pn_ActiveState.Controls.Add(Me.txt_IW_Bus_Out_5)
        resources.ApplyResources(Me.pn_ActiveState, "pn_ActiveState")
        Me.pn_ActiveState.Name = "pn_ActiveState"
        '
        'pb_Cylinder
        '
        Me.pb_Cylinder.Image = My.Resources.Resources.Zylinder_Aussen3
        Me.pb_Cylinder.InitialImage = My.Resources.Resources.Zylinder_Aussen3
        resources.ApplyResources(Me.pb_Cylinder, "pb_Cylinder")
        Me.pb_Cylinder.Name = "pb_Cylinder"
        Me.pb_Cylinder.TabStop = False
        '
        'pb_time_out
        '
        Me.pb_time_out.Image = My.Resources.Resources.gelb
        resources.ApplyResources(Me.pb_time_out, "pb_time_out")
        Me.pb_time_out.Name = "pb_time_out"
        Me.pb_time_out.TabStop = False
        '
        'Lb_counter
        '
        resources.ApplyResources(Me.Lb_counter, "Lb_counter")
        Me.Lb_counter.Name = "Lb_counter"
        '
        'lb_no_connection
        '
        resources.ApplyResources(Me.lb_no_connection, "lb_no_connection")
        Me.lb_no_connection.Name = "lb_no_connection"
        '
        'PB_Einschaltsperre
        '
        Me.PB_Einschaltsperre.Image = My.Resources.Resources.rot
        resources.ApplyResources(Me.PB_Einschaltsperre, "PB_Einschaltsperre")
        Me.PB_Einschaltsperre.Name = "PB_Einschaltsperre"
        Me.PB_Einschaltsperre.TabStop = False
        '
        'PB_Einschaltbereit
        '
        resources.ApplyResources(Me.PB_Einschaltbereit, "PB_Einschaltbereit")
        Me.PB_Einschaltbereit.Name = "PB_Einschaltbereit"
        Me.PB_Einschaltbereit.TabStop = False
        '
        'PB_FU_laeuft
        '
        resources.ApplyResources(Me.PB_FU_laeuft, "PB_FU_laeuft")
        Me.PB_FU_laeuft.Name = "PB_FU_laeuft"
        Me.PB_FU_laeuft.TabStop = False
        '
        'txt_IW_Reason_not_to_start
        '
        Me.txt_IW_Reason_not_to_start.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Reason_not_to_start, "txt_IW_Reason_not_to_start")
        Me.txt_IW_Reason_not_to_start.Name = "txt_IW_Reason_not_to_start"
        Me.txt_IW_Reason_not_to_start.ReadOnly = True
        Me.txt_IW_Reason_not_to_start.ShortcutsEnabled = False
        Me.txt_IW_Reason_not_to_start.TabStop = False
        '
        'lbl_reason_not_to_start
        '
        resources.ApplyResources(Me.lbl_reason_not_to_start, "lbl_reason_not_to_start")
        Me.lbl_reason_not_to_start.Name = "lbl_reason_not_to_start"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label130
        '
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.Name = "Label130"
        '
        'txt_IW_Warning
        '
        Me.txt_IW_Warning.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Warning, "txt_IW_Warning")
        Me.txt_IW_Warning.Name = "txt_IW_Warning"
        Me.txt_IW_Warning.ReadOnly = True
        Me.txt_IW_Warning.ShortcutsEnabled = False
        Me.txt_IW_Warning.TabStop = False
        '
        'txt_IW_Error
        '
        Me.txt_IW_Error.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Error, "txt_IW_Error")
        Me.txt_IW_Error.Name = "txt_IW_Error"
        Me.txt_IW_Error.ReadOnly = True
        Me.txt_IW_Error.ShortcutsEnabled = False
        Me.txt_IW_Error.TabStop = False
        '
        'lbl_PW_Error
        '
        resources.ApplyResources(Me.lbl_PW_Error, "lbl_PW_Error")
        Me.lbl_PW_Error.Name = "lbl_PW_Error"
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.Name = "Label71"
        '
        'txt_IW_Geschwindigkeit
        '
        Me.txt_IW_Geschwindigkeit.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Geschwindigkeit, "txt_IW_Geschwindigkeit")
        Me.txt_IW_Geschwindigkeit.Name = "txt_IW_Geschwindigkeit"
        Me.txt_IW_Geschwindigkeit.ReadOnly = True
        Me.txt_IW_Geschwindigkeit.ShortcutsEnabled = False
        Me.txt_IW_Geschwindigkeit.TabStop = False
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'pb_Scaling
        '
        resources.ApplyResources(Me.pb_Scaling, "pb_Scaling")
        Me.pb_Scaling.Name = "pb_Scaling"
        Me.pb_Scaling.TabStop = False
        '
        'txt_SP_Position
        '
        Me.txt_SP_Position.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_SP_Position, "txt_SP_Position")
        Me.txt_SP_Position.Name = "txt_SP_Position"
        Me.txt_SP_Position.ReadOnly = True
        Me.txt_SP_Position.ShortcutsEnabled = False
        Me.txt_SP_Position.TabStop = False
        '
        'lbl_SP_PW_Position
        '
        resources.ApplyResources(Me.lbl_SP_PW_Position, "lbl_SP_PW_Position")
        Me.lbl_SP_PW_Position.Name = "lbl_SP_PW_Position"
        '
        'pb_Data_Transfer_right_hand
        '
        resources.ApplyResources(Me.pb_Data_Transfer_right_hand, "pb_Data_Transfer_right_hand")
        Me.pb_Data_Transfer_right_hand.Name = "pb_Data_Transfer_right_hand"
        Me.pb_Data_Transfer_right_hand.TabStop = False
        '
        'pb_Data_Transfer_left_hand
        '
        resources.ApplyResources(Me.pb_Data_Transfer_left_hand, "pb_Data_Transfer_left_hand")
        Me.pb_Data_Transfer_left_hand.Name = "pb_Data_Transfer_left_hand"
        Me.pb_Data_Transfer_left_hand.TabStop = False
        '
        'lbl_Data_Transfer_State
        '
        resources.ApplyResources(Me.lbl_Data_Transfer_State, "lbl_Data_Transfer_State")
        Me.lbl_Data_Transfer_State.Name = "lbl_Data_Transfer_State"
        '
        'txt_IW_Motorstrom_DM
        '
        Me.txt_IW_Motorstrom_DM.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Motorstrom_DM, "txt_IW_Motorstrom_DM")
        Me.txt_IW_Motorstrom_DM.Name = "txt_IW_Motorstrom_DM"
        Me.txt_IW_Motorstrom_DM.ReadOnly = True
        Me.txt_IW_Motorstrom_DM.ShortcutsEnabled = False
        Me.txt_IW_Motorstrom_DM.TabStop = False
        '
        'txt_IW_Motorstrom
        '
        Me.txt_IW_Motorstrom.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Motorstrom, "txt_IW_Motorstrom")
        Me.txt_IW_Motorstrom.Name = "txt_IW_Motorstrom"
        Me.txt_IW_Motorstrom.ReadOnly = True
        Me.txt_IW_Motorstrom.ShortcutsEnabled = False
        Me.txt_IW_Motorstrom.TabStop = False
        '
        'txt_IW_Drehzahl
        '
        Me.txt_IW_Drehzahl.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Drehzahl, "txt_IW_Drehzahl")
        Me.txt_IW_Drehzahl.Name = "txt_IW_Drehzahl"
        Me.txt_IW_Drehzahl.ReadOnly = True
        Me.txt_IW_Drehzahl.ShortcutsEnabled = False
        Me.txt_IW_Drehzahl.TabStop = False
        '
        'txt_IW_Position
        '
        Me.txt_IW_Position.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Position, "txt_IW_Position")
        Me.txt_IW_Position.Name = "txt_IW_Position"
        Me.txt_IW_Position.ReadOnly = True
        Me.txt_IW_Position.ShortcutsEnabled = False
        Me.txt_IW_Position.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txt_IW_Position, resources.GetString("txt_IW_Position.ToolTip"))
        '
        'lbl_ActiveState
        '
        resources.ApplyResources(Me.lbl_ActiveState, "lbl_ActiveState")
        Me.lbl_ActiveState.Name = "lbl_ActiveState"
        '
        'pb_CylinderMove
        '
        resources.ApplyResources(Me.pb_CylinderMove, "pb_CylinderMove")
        Me.pb_CylinderMove.Name = "pb_CylinderMove"
        Me.pb_CylinderMove.TabStop = False
        '
        'pb_Disconnected
        '
        resources.ApplyResources(Me.pb_Disconnected, "pb_Disconnected")
        Me.pb_Disconnected.Name = "pb_Disconnected"
        Me.pb_Disconnected.TabStop = False
        '
        'pb_Connected
        '
        resources.ApplyResources(Me.pb_Connected, "pb_Connected")
        Me.pb_Connected.Name = "pb_Connected"
        Me.pb_Connected.TabStop = False
        '
        'lbl_PW_Motorstrom_DM
        '
        resources.ApplyResources(Me.lbl_PW_Motorstrom_DM, "lbl_PW_Motorstrom_DM")
        Me.lbl_PW_Motorstrom_DM.Name = "lbl_PW_Motorstrom_DM"
        '
        'lbl_PW_Motorstrom
        '
        resources.ApplyResources(Me.lbl_PW_Motorstrom, "lbl_PW_Motorstrom")
        Me.lbl_PW_Motorstrom.Name = "lbl_PW_Motorstrom"
        '
        'lbl_PW_Drehzahl
        '
        resources.ApplyResources(Me.lbl_PW_Drehzahl, "lbl_PW_Drehzahl")
        Me.lbl_PW_Drehzahl.Name = "lbl_PW_Drehzahl"
        '
        'lbl_PW_Position
        '
        resources.ApplyResources(Me.lbl_PW_Position, "lbl_PW_Position")
        Me.lbl_PW_Position.Name = "lbl_PW_Position"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'lbl_PW_Geschwindikeit
        '
        resources.ApplyResources(Me.lbl_PW_Geschwindikeit, "lbl_PW_Geschwindikeit")
        Me.lbl_PW_Geschwindikeit.Name = "lbl_PW_Geschwindikeit"
        '
        'txt_IW_Bus_Out_5
        '
        Me.txt_IW_Bus_Out_5.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Bus_Out_5, "txt_IW_Bus_Out_5")
        Me.txt_IW_Bus_Out_5.Name = "txt_IW_Bus_Out_5"
        Me.txt_IW_Bus_Out_5.ReadOnly = True
        Me.txt_IW_Bus_Out_5.ShortcutsEnabled = False
        Me.txt_IW_Bus_Out_5.TabStop = False
        '
        'tb_IW_Type_FC_P744
        '
        Me.tb_IW_Type_FC_P744.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_IW_Type_FC_P744, "tb_IW_Type_FC_P744")
        Me.tb_IW_Type_FC_P744.Name = "tb_IW_Type_FC_P744"
        Me.tb_IW_Type_FC_P744.ReadOnly = True
        Me.tb_IW_Type_FC_P744.ShortcutsEnabled = False
        Me.tb_IW_Type_FC_P744.TabStop = False
        '
        'tb_IW_Type_FC_P999
        '
        Me.tb_IW_Type_FC_P999.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_IW_Type_FC_P999, "tb_IW_Type_FC_P999")
        Me.tb_IW_Type_FC_P999.Name = "tb_IW_Type_FC_P999"
        Me.tb_IW_Type_FC_P999.ReadOnly = True
        Me.tb_IW_Type_FC_P999.ShortcutsEnabled = False
        Me.tb_IW_Type_FC_P999.TabStop = False
        '
        'tim_RefreshValues
        '
        Me.tim_RefreshValues.Interval = 500
        '
        'sp_ComConnection
        '
        Me.sp_ComConnection.BaudRate = 38400
        Me.sp_ComConnection.PortName = "com"
        Me.sp_ComConnection.ReadTimeout = 1000
        Me.sp_ComConnection.WriteTimeout = 1000
        '
        'tb_speed_fast
        '
        Me.tb_speed_fast.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_speed_fast, "tb_speed_fast")
        Me.tb_speed_fast.Name = "tb_speed_fast"
        Me.tb_speed_fast.ShortcutsEnabled = False
        Me.tb_speed_fast.TabStop = False
        Me.ToolTip1.SetToolTip(Me.tb_speed_fast, resources.GetString("tb_speed_fast.ToolTip"))
        '
        'tb_speed_slow
        '
        Me.tb_speed_slow.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_speed_slow, "tb_speed_slow")
        Me.tb_speed_slow.Name = "tb_speed_slow"
        Me.tb_speed_slow.ShortcutsEnabled = False
        Me.tb_speed_slow.TabStop = False
        Me.ToolTip1.SetToolTip(Me.tb_speed_slow, resources.GetString("tb_speed_slow.ToolTip"))
        '
        'sbSpeed
        '
        Me.sbSpeed.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.sbSpeed, "sbSpeed")
        Me.sbSpeed.Maximum = 16384
        Me.sbSpeed.Name = "sbSpeed"
        Me.ToolTip1.SetToolTip(Me.sbSpeed, resources.GetString("sbSpeed.ToolTip"))
        '
        'tab_Main
        '
        Me.tab_Main.Controls.Add(Me.pg_Connection)
        Me.tab_Main.Controls.Add(Me.pg_CustomerSettings)
        Me.tab_Main.Controls.Add(Me.pg_CustomerAdvancedSettings)
        Me.tab_Main.Controls.Add(Me.pg_BusParameter)
        Me.tab_Main.Controls.Add(Me.pg_Errors)
        Me.tab_Main.Controls.Add(Me.pg_Help)
        Me.tab_Main.Controls.Add(Me.pg_CylinderSettings)
        resources.ApplyResources(Me.tab_Main, "tab_Main")
        Me.tab_Main.Name = "tab_Main"
        Me.tab_Main.SelectedIndex = 0
        Me.ToolTip1.SetToolTip(Me.tab_Main, resources.GetString("tab_Main.ToolTip"))
        '
        'pg_Connection
        '
        Me.pg_Connection.BackColor = System.Drawing.Color.LightGray
        Me.pg_Connection.Controls.Add(Me.Label131)
        Me.pg_Connection.Controls.Add(Me.lbl_new_encoder_value)
        Me.pg_Connection.Controls.Add(Me.lbl_Encoder_Set_2)
        Me.pg_Connection.Controls.Add(Me.lbl_Encoder_Set)
        Me.pg_Connection.Controls.Add(Me.NUD_Reset_Encoder_Value_Customer)
        Me.pg_Connection.Controls.Add(Me.cbt_Reset_Encoder_Customer)
        Me.pg_Connection.Controls.Add(Me.lbl_ComPort)
        Me.pg_Connection.Controls.Add(Me.lbl_dataset)
        Me.pg_Connection.Controls.Add(Me.Load_File)
        Me.pg_Connection.Controls.Add(Me.Save)
        Me.pg_Connection.Controls.Add(Me.lb_password)
        Me.pg_Connection.Controls.Add(Me.tb_password)
        Me.pg_Connection.Controls.Add(Me.tb_company_name)
        Me.pg_Connection.Controls.Add(Me.lb_company_Name)
        Me.pg_Connection.Controls.Add(Me.ComboBox_BaudRate)
        Me.pg_Connection.Controls.Add(Me.ComboBox_Com_Port)
        Me.pg_Connection.Controls.Add(Me.lbl_ComConnection)
        Me.pg_Connection.Controls.Add(Me.lbl_BaudRate)
        Me.pg_Connection.Controls.Add(Me.cbt_Serial_Disconnect)
        Me.pg_Connection.Controls.Add(Me.cbt_Serial_Connect)
        Me.pg_Connection.Controls.Add(Me.ShapeContainer2)
        resources.ApplyResources(Me.pg_Connection, "pg_Connection")
        Me.pg_Connection.Name = "pg_Connection"
        '
        'Label131
        '
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.Name = "Label131"
        '
        'lbl_new_encoder_value
        '
        resources.ApplyResources(Me.lbl_new_encoder_value, "lbl_new_encoder_value")
        Me.lbl_new_encoder_value.BackColor = System.Drawing.Color.Yellow
        Me.lbl_new_encoder_value.Name = "lbl_new_encoder_value"
        Me.ToolTip1.SetToolTip(Me.lbl_new_encoder_value, resources.GetString("lbl_new_encoder_value.ToolTip"))
        '
        'lbl_Encoder_Set_2
        '
        resources.ApplyResources(Me.lbl_Encoder_Set_2, "lbl_Encoder_Set_2")
        Me.lbl_Encoder_Set_2.BackColor = System.Drawing.Color.Yellow
        Me.lbl_Encoder_Set_2.Name = "lbl_Encoder_Set_2"
        Me.ToolTip1.SetToolTip(Me.lbl_Encoder_Set_2, resources.GetString("lbl_Encoder_Set_2.ToolTip"))
        '
        'lbl_Encoder_Set
        '
        resources.ApplyResources(Me.lbl_Encoder_Set, "lbl_Encoder_Set")
        Me.lbl_Encoder_Set.BackColor = System.Drawing.Color.Yellow
        Me.lbl_Encoder_Set.Name = "lbl_Encoder_Set"
        Me.ToolTip1.SetToolTip(Me.lbl_Encoder_Set, resources.GetString("lbl_Encoder_Set.ToolTip"))
        '
        'NUD_Reset_Encoder_Value_Customer
        '
        Me.NUD_Reset_Encoder_Value_Customer.DecimalPlaces = 3
        resources.ApplyResources(Me.NUD_Reset_Encoder_Value_Customer, "NUD_Reset_Encoder_Value_Customer")
        Me.NUD_Reset_Encoder_Value_Customer.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NUD_Reset_Encoder_Value_Customer.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.NUD_Reset_Encoder_Value_Customer.Name = "NUD_Reset_Encoder_Value_Customer"
        Me.ToolTip1.SetToolTip(Me.NUD_Reset_Encoder_Value_Customer, resources.GetString("NUD_Reset_Encoder_Value_Customer.ToolTip"))
        '
        'cbt_Reset_Encoder_Customer
        '
        Me.cbt_Reset_Encoder_Customer.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.cbt_Reset_Encoder_Customer, "cbt_Reset_Encoder_Customer")
        Me.cbt_Reset_Encoder_Customer.Name = "cbt_Reset_Encoder_Customer"
        Me.ToolTip1.SetToolTip(Me.cbt_Reset_Encoder_Customer, resources.GetString("cbt_Reset_Encoder_Customer.ToolTip"))
        Me.cbt_Reset_Encoder_Customer.UseVisualStyleBackColor = False
        '
        'lbl_ComPort
        '
        resources.ApplyResources(Me.lbl_ComPort, "lbl_ComPort")
        Me.lbl_ComPort.Name = "lbl_ComPort"
        Me.ToolTip1.SetToolTip(Me.lbl_ComPort, resources.GetString("lbl_ComPort.ToolTip"))
        '
        'lbl_dataset
        '
        resources.ApplyResources(Me.lbl_dataset, "lbl_dataset")
        Me.lbl_dataset.Name = "lbl_dataset"
        '
        'Load_File
        '
        resources.ApplyResources(Me.Load_File, "Load_File")
        Me.Load_File.Name = "Load_File"
        Me.ToolTip1.SetToolTip(Me.Load_File, resources.GetString("Load_File.ToolTip"))
        Me.Load_File.UseVisualStyleBackColor = True
        '
        'Save
        '
        resources.ApplyResources(Me.Save, "Save")
        Me.Save.Name = "Save"
        Me.ToolTip1.SetToolTip(Me.Save, resources.GetString("Save.ToolTip"))
        Me.Save.UseVisualStyleBackColor = True
        '
        'lb_password
        '
        resources.ApplyResources(Me.lb_password, "lb_password")
        Me.lb_password.Name = "lb_password"
        '
        'tb_password
        '
        resources.ApplyResources(Me.tb_password, "tb_password")
        Me.tb_password.Name = "tb_password"
        Me.ToolTip1.SetToolTip(Me.tb_password, resources.GetString("tb_password.ToolTip"))
        '
        'tb_company_name
        '
        resources.ApplyResources(Me.tb_company_name, "tb_company_name")
        Me.tb_company_name.Name = "tb_company_name"
        Me.ToolTip1.SetToolTip(Me.tb_company_name, resources.GetString("tb_company_name.ToolTip"))
        '
        'lb_company_Name
        '
        resources.ApplyResources(Me.lb_company_Name, "lb_company_Name")
        Me.lb_company_Name.Name = "lb_company_Name"
        '
        'ComboBox_BaudRate
        '
        Me.ComboBox_BaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_BaudRate.FormattingEnabled = True
        Me.ComboBox_BaudRate.Items.AddRange(New Object() {resources.GetString("ComboBox_BaudRate.Items"), resources.GetString("ComboBox_BaudRate.Items1"), resources.GetString("ComboBox_BaudRate.Items2")})
        resources.ApplyResources(Me.ComboBox_BaudRate, "ComboBox_BaudRate")
        Me.ComboBox_BaudRate.Name = "ComboBox_BaudRate"
        Me.ToolTip1.SetToolTip(Me.ComboBox_BaudRate, resources.GetString("ComboBox_BaudRate.ToolTip"))
        '
        'ComboBox_Com_Port
        '
        Me.ComboBox_Com_Port.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Com_Port.Items.AddRange(New Object() {resources.GetString("ComboBox_Com_Port.Items")})
        resources.ApplyResources(Me.ComboBox_Com_Port, "ComboBox_Com_Port")
        Me.ComboBox_Com_Port.Name = "ComboBox_Com_Port"
        Me.ComboBox_Com_Port.Sorted = True
        Me.ToolTip1.SetToolTip(Me.ComboBox_Com_Port, resources.GetString("ComboBox_Com_Port.ToolTip"))
        '
        'lbl_ComConnection
        '
        resources.ApplyResources(Me.lbl_ComConnection, "lbl_ComConnection")
        Me.lbl_ComConnection.Name = "lbl_ComConnection"
        '
        'lbl_BaudRate
        '
        resources.ApplyResources(Me.lbl_BaudRate, "lbl_BaudRate")
        Me.lbl_BaudRate.Name = "lbl_BaudRate"
        '
        'cbt_Serial_Disconnect
        '
        resources.ApplyResources(Me.cbt_Serial_Disconnect, "cbt_Serial_Disconnect")
        Me.cbt_Serial_Disconnect.Name = "cbt_Serial_Disconnect"
        Me.ToolTip1.SetToolTip(Me.cbt_Serial_Disconnect, resources.GetString("cbt_Serial_Disconnect.ToolTip"))
        Me.cbt_Serial_Disconnect.UseVisualStyleBackColor = True
        '
        'cbt_Serial_Connect
        '
        resources.ApplyResources(Me.cbt_Serial_Connect, "cbt_Serial_Connect")
        Me.cbt_Serial_Connect.Name = "cbt_Serial_Connect"
        Me.ToolTip1.SetToolTip(Me.cbt_Serial_Connect, resources.GetString("cbt_Serial_Connect.ToolTip"))
        Me.cbt_Serial_Connect.UseVisualStyleBackColor = True
        '
        'ShapeContainer2
        '
        resources.ApplyResources(Me.ShapeContainer2, "ShapeContainer2")
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RS_Set_Encoder_Coustomer, Me.RectangleShape4, Me.RectangleShape3})
        Me.ShapeContainer2.TabStop = False
        '
        'RS_Set_Encoder_Coustomer
        '
        Me.RS_Set_Encoder_Coustomer.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.RS_Set_Encoder_Coustomer, "RS_Set_Encoder_Coustomer")
        Me.RS_Set_Encoder_Coustomer.Name = "RS_Set_Encoder_Coustomer"
        '
        'RectangleShape4
        '
        resources.ApplyResources(Me.RectangleShape4, "RectangleShape4")
        Me.RectangleShape4.Name = "RectangleShape4"
        '
        'RectangleShape3
        '
        resources.ApplyResources(Me.RectangleShape3, "RectangleShape3")
        Me.RectangleShape3.Name = "RectangleShape3"
        '
        'pg_CustomerSettings
        '
        Me.pg_CustomerSettings.BackColor = System.Drawing.Color.LightGray
        Me.pg_CustomerSettings.Controls.Add(Me.Lbl_IW_PME_Real_Frequency_Less_than_Programmed)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Frequenz_extended_position)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Frequenz_extended_position)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_frequecy_extended_position)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Frequenz_retracted_position)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Frequenz_retracted_position)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_frequecy_retracted_position)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_max_Force)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Max_Force)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_max_Force)
        Me.pg_CustomerSettings.Controls.Add(Me.Label63)
        Me.pg_CustomerSettings.Controls.Add(Me.Label62)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_pol_number)
        Me.pg_CustomerSettings.Controls.Add(Me.cbo_ParA_Motor_Polzahl)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_max_Speed)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos2)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos1)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos8)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_CS_IW_ParA_max_Pos)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_CS_IW_ParA_min_Pos)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos7)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos6)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos4)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Poti_Einstellung2)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Verzoegerung)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Beschleunigung)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Poti_Einstellung)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_max_Frequenz)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Rueckmeldung_Ausgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Rueckmeldung_Eingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos_Ausgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.txt_IW_PME_Pos_Eingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_max_Geschwindigkeit)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos2)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos2)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos1)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos1)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos8)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos8)
        Me.pg_CustomerSettings.Controls.Add(Me.lb_Version_Name)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_CS_comment_min_Pos)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_CS_comment_max_Pos)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_CS_ParA_max_Pos)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_CS_ParA_min_Pos)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos7)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos7)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos6)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos6)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos4)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos4)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Rueckmeldung_VorPosAusgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Rueckmeldung_VorPosEingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Rueckmeldung_VorPosEingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Rueckmeldung_VorPosAusgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Poti_Einstellung2)
        Me.pg_CustomerSettings.Controls.Add(Me.cbt_CustSett_Cancel)
        Me.pg_CustomerSettings.Controls.Add(Me.cbt_CustSett_Send)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Verzoegerung)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Beschleunigung)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Max_Frequenz)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Rueckmeldung_Ausgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Rueckmeldung_Eingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos_Ausgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.nud_PME_Pos_Eingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_CustomerSettings)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Poti_Einstellung)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Verzoegerung)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Beschleunigung)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_max_frequenz)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Rueckmeldung_Ausgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Rueckmeldung_Eingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos_Ausgefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.lbl_PME_Pos_Eingefahren)
        Me.pg_CustomerSettings.Controls.Add(Me.Label35)
        Me.pg_CustomerSettings.Controls.Add(Me.Label36)
        Me.pg_CustomerSettings.Controls.Add(Me.Label37)
        Me.pg_CustomerSettings.Controls.Add(Me.Label38)
        resources.ApplyResources(Me.pg_CustomerSettings, "pg_CustomerSettings")
        Me.pg_CustomerSettings.Name = "pg_CustomerSettings"
        Me.ToolTip1.SetToolTip(Me.pg_CustomerSettings, resources.GetString("pg_CustomerSettings.ToolTip"))
        '
        'Lbl_IW_PME_Real_Frequency_Less_than_Programmed
        '
        resources.ApplyResources(Me.Lbl_IW_PME_Real_Frequency_Less_than_Programmed, "Lbl_IW_PME_Real_Frequency_Less_than_Programmed")
        Me.Lbl_IW_PME_Real_Frequency_Less_than_Programmed.BackColor = System.Drawing.Color.Orange
        Me.Lbl_IW_PME_Real_Frequency_Less_than_Programmed.Name = "Lbl_IW_PME_Real_Frequency_Less_than_Programmed"
        '
        'txt_IW_PME_Frequenz_extended_position
        '
        Me.txt_IW_PME_Frequenz_extended_position.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Frequenz_extended_position, "txt_IW_PME_Frequenz_extended_position")
        Me.txt_IW_PME_Frequenz_extended_position.Name = "txt_IW_PME_Frequenz_extended_position"
        Me.txt_IW_PME_Frequenz_extended_position.ReadOnly = True
        Me.txt_IW_PME_Frequenz_extended_position.ShortcutsEnabled = False
        Me.txt_IW_PME_Frequenz_extended_position.TabStop = False
        '
        'nud_PME_Frequenz_extended_position
        '
        Me.nud_PME_Frequenz_extended_position.BackColor = System.Drawing.Color.White
        Me.nud_PME_Frequenz_extended_position.DecimalPlaces = 1
        Me.nud_PME_Frequenz_extended_position.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.nud_PME_Frequenz_extended_position, "nud_PME_Frequenz_extended_position")
        Me.nud_PME_Frequenz_extended_position.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.nud_PME_Frequenz_extended_position.Name = "nud_PME_Frequenz_extended_position"
        '
        'lbl_frequecy_extended_position
        '
        resources.ApplyResources(Me.lbl_frequecy_extended_position, "lbl_frequecy_extended_position")
        Me.lbl_frequecy_extended_position.BackColor = System.Drawing.Color.Transparent
        Me.lbl_frequecy_extended_position.Name = "lbl_frequecy_extended_position"
        '
        'txt_IW_PME_Frequenz_retracted_position
        '
        Me.txt_IW_PME_Frequenz_retracted_position.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Frequenz_retracted_position, "txt_IW_PME_Frequenz_retracted_position")
        Me.txt_IW_PME_Frequenz_retracted_position.Name = "txt_IW_PME_Frequenz_retracted_position"
        Me.txt_IW_PME_Frequenz_retracted_position.ReadOnly = True
        Me.txt_IW_PME_Frequenz_retracted_position.ShortcutsEnabled = False
        Me.txt_IW_PME_Frequenz_retracted_position.TabStop = False
        '
        'nud_PME_Frequenz_retracted_position
        '
        Me.nud_PME_Frequenz_retracted_position.BackColor = System.Drawing.Color.White
        Me.nud_PME_Frequenz_retracted_position.DecimalPlaces = 1
        Me.nud_PME_Frequenz_retracted_position.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.nud_PME_Frequenz_retracted_position, "nud_PME_Frequenz_retracted_position")
        Me.nud_PME_Frequenz_retracted_position.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.nud_PME_Frequenz_retracted_position.Name = "nud_PME_Frequenz_retracted_position"
        '
        'lbl_frequecy_retracted_position
        '
        resources.ApplyResources(Me.lbl_frequecy_retracted_position, "lbl_frequecy_retracted_position")
        Me.lbl_frequecy_retracted_position.BackColor = System.Drawing.Color.Transparent
        Me.lbl_frequecy_retracted_position.Name = "lbl_frequecy_retracted_position"
        '
        'lbl_PME_max_Force
        '
        resources.ApplyResources(Me.lbl_PME_max_Force, "lbl_PME_max_Force")
        Me.lbl_PME_max_Force.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PME_max_Force.Name = "lbl_PME_max_Force"
        '
        'nud_PME_Max_Force
        '
        Me.nud_PME_Max_Force.BackColor = System.Drawing.Color.White
        Me.nud_PME_Max_Force.DecimalPlaces = 1
        resources.ApplyResources(Me.nud_PME_Max_Force, "nud_PME_Max_Force")
        Me.nud_PME_Max_Force.Maximum = New Decimal(New Integer() {401, 0, 0, 0})
        Me.nud_PME_Max_Force.Minimum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.nud_PME_Max_Force.Name = "nud_PME_Max_Force"
        Me.nud_PME_Max_Force.Value = New Decimal(New Integer() {399, 0, 0, 0})
        '
        'txt_IW_PME_max_Force
        '
        Me.txt_IW_PME_max_Force.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_max_Force, "txt_IW_PME_max_Force")
        Me.txt_IW_PME_max_Force.Name = "txt_IW_PME_max_Force"
        Me.txt_IW_PME_max_Force.ReadOnly = True
        Me.txt_IW_PME_max_Force.ShortcutsEnabled = False
        Me.txt_IW_PME_max_Force.TabStop = False
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Name = "Label63"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.Name = "Label62"
        '
        'lbl_pol_number
        '
        resources.ApplyResources(Me.lbl_pol_number, "lbl_pol_number")
        Me.lbl_pol_number.Name = "lbl_pol_number"
        '
        'cbo_ParA_Motor_Polzahl
        '
        Me.cbo_ParA_Motor_Polzahl.FormattingEnabled = True
        Me.cbo_ParA_Motor_Polzahl.Items.AddRange(New Object() {resources.GetString("cbo_ParA_Motor_Polzahl.Items"), resources.GetString("cbo_ParA_Motor_Polzahl.Items1"), resources.GetString("cbo_ParA_Motor_Polzahl.Items2"), resources.GetString("cbo_ParA_Motor_Polzahl.Items3")})
        resources.ApplyResources(Me.cbo_ParA_Motor_Polzahl, "cbo_ParA_Motor_Polzahl")
        Me.cbo_ParA_Motor_Polzahl.Name = "cbo_ParA_Motor_Polzahl"
        '
        'txt_IW_PME_max_Speed
        '
        Me.txt_IW_PME_max_Speed.BackColor = System.Drawing.Color.White
        Me.txt_IW_PME_max_Speed.HideSelection = False
        resources.ApplyResources(Me.txt_IW_PME_max_Speed, "txt_IW_PME_max_Speed")
        Me.txt_IW_PME_max_Speed.Name = "txt_IW_PME_max_Speed"
        Me.txt_IW_PME_max_Speed.ReadOnly = True
        Me.txt_IW_PME_max_Speed.ShortcutsEnabled = False
        Me.txt_IW_PME_max_Speed.TabStop = False
        '
        'txt_IW_PME_Pos2
        '
        Me.txt_IW_PME_Pos2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Pos2, "txt_IW_PME_Pos2")
        Me.txt_IW_PME_Pos2.Name = "txt_IW_PME_Pos2"
        Me.txt_IW_PME_Pos2.ReadOnly = True
        Me.txt_IW_PME_Pos2.ShortcutsEnabled = False
        Me.txt_IW_PME_Pos2.TabStop = False
        '
        'txt_IW_PME_Pos1
        '
        Me.txt_IW_PME_Pos1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Pos1, "txt_IW_PME_Pos1")
        Me.txt_IW_PME_Pos1.Name = "txt_IW_PME_Pos1"
        Me.txt_IW_PME_Pos1.ReadOnly = True
        Me.txt_IW_PME_Pos1.ShortcutsEnabled = False
        Me.txt_IW_PME_Pos1.TabStop = False
        '
        'txt_IW_PME_Pos8
        '
        Me.txt_IW_PME_Pos8.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Pos8, "txt_IW_PME_Pos8")
        Me.txt_IW_PME_Pos8.Name = "txt_IW_PME_Pos8"
        Me.txt_IW_PME_Pos8.ReadOnly = True
        Me.txt_IW_PME_Pos8.ShortcutsEnabled = False
        Me.txt_IW_PME_Pos8.TabStop = False
        '
        'txt_CS_IW_ParA_max_Pos
        '
        Me.txt_CS_IW_ParA_max_Pos.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_CS_IW_ParA_max_Pos, "txt_CS_IW_ParA_max_Pos")
        Me.txt_CS_IW_ParA_max_Pos.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_CS_IW_ParA_max_Pos.Name = "txt_CS_IW_ParA_max_Pos"
        Me.txt_CS_IW_ParA_max_Pos.ReadOnly = True
        Me.txt_CS_IW_ParA_max_Pos.ShortcutsEnabled = False
        Me.txt_CS_IW_ParA_max_Pos.TabStop = False
        '
        'txt_CS_IW_ParA_min_Pos
        '
        Me.txt_CS_IW_ParA_min_Pos.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_CS_IW_ParA_min_Pos, "txt_CS_IW_ParA_min_Pos")
        Me.txt_CS_IW_ParA_min_Pos.Name = "txt_CS_IW_ParA_min_Pos"
        Me.txt_CS_IW_ParA_min_Pos.ReadOnly = True
        Me.txt_CS_IW_ParA_min_Pos.ShortcutsEnabled = False
        Me.txt_CS_IW_ParA_min_Pos.TabStop = False
        '
        'txt_IW_PME_Pos7
        '
        Me.txt_IW_PME_Pos7.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Pos7, "txt_IW_PME_Pos7")
        Me.txt_IW_PME_Pos7.Name = "txt_IW_PME_Pos7"
        Me.txt_IW_PME_Pos7.ReadOnly = True
        Me.txt_IW_PME_Pos7.ShortcutsEnabled = False
        Me.txt_IW_PME_Pos7.TabStop = False
        '
        'txt_IW_PME_Pos6
        '
        Me.txt_IW_PME_Pos6.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Pos6, "txt_IW_PME_Pos6")
        Me.txt_IW_PME_Pos6.Name = "txt_IW_PME_Pos6"
        Me.txt_IW_PME_Pos6.ReadOnly = True
        Me.txt_IW_PME_Pos6.ShortcutsEnabled = False
        Me.txt_IW_PME_Pos6.TabStop = False
        '
        'txt_IW_PME_Pos4
        '
        Me.txt_IW_PME_Pos4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Pos4, "txt_IW_PME_Pos4")
        Me.txt_IW_PME_Pos4.Name = "txt_IW_PME_Pos4"
        Me.txt_IW_PME_Pos4.ReadOnly = True
        Me.txt_IW_PME_Pos4.ShortcutsEnabled = False
        Me.txt_IW_PME_Pos4.TabStop = False
        '
        'txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren
        '
        Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren, "txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren")
        Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Name = "txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren"
        Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.ReadOnly = True
        Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.ShortcutsEnabled = False
        Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.TabStop = False
        '
        'txt_IW_PME_Rueckmeldung_Vor_PosEingefahren
        '
        Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren, "txt_IW_PME_Rueckmeldung_Vor_PosEingefahren")
        Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Name = "txt_IW_PME_Rueckmeldung_Vor_PosEingefahren"
        Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.ReadOnly = True
        Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.ShortcutsEnabled = False
        Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.TabStop = False
        '
        'txt_IW_PME_Poti_Einstellung2
        '
        Me.txt_IW_PME_Poti_Einstellung2.BackColor = System.Drawing.Color.White
        Me.txt_IW_PME_Poti_Einstellung2.HideSelection = False
        resources.ApplyResources(Me.txt_IW_PME_Poti_Einstellung2, "txt_IW_PME_Poti_Einstellung2")
        Me.txt_IW_PME_Poti_Einstellung2.Name = "txt_IW_PME_Poti_Einstellung2"
        Me.txt_IW_PME_Poti_Einstellung2.ReadOnly = True
        Me.txt_IW_PME_Poti_Einstellung2.ShortcutsEnabled = False
        Me.txt_IW_PME_Poti_Einstellung2.TabStop = False
        '
        'txt_IW_PME_Verzoegerung
        '
        Me.txt_IW_PME_Verzoegerung.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Verzoegerung, "txt_IW_PME_Verzoegerung")
        Me.txt_IW_PME_Verzoegerung.Name = "txt_IW_PME_Verzoegerung"
        Me.txt_IW_PME_Verzoegerung.ReadOnly = True
        Me.txt_IW_PME_Verzoegerung.ShortcutsEnabled = False
        Me.txt_IW_PME_Verzoegerung.TabStop = False
        '
        'txt_IW_PME_Beschleunigung
        '
        Me.txt_IW_PME_Beschleunigung.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Beschleunigung, "txt_IW_PME_Beschleunigung")
        Me.txt_IW_PME_Beschleunigung.Name = "txt_IW_PME_Beschleunigung"
        Me.txt_IW_PME_Beschleunigung.ReadOnly = True
        Me.txt_IW_PME_Beschleunigung.ShortcutsEnabled = False
        Me.txt_IW_PME_Beschleunigung.TabStop = False
        '
        'txt_IW_PME_Poti_Einstellung
        '
        Me.txt_IW_PME_Poti_Einstellung.BackColor = System.Drawing.Color.White
        Me.txt_IW_PME_Poti_Einstellung.HideSelection = False
        resources.ApplyResources(Me.txt_IW_PME_Poti_Einstellung, "txt_IW_PME_Poti_Einstellung")
        Me.txt_IW_PME_Poti_Einstellung.Name = "txt_IW_PME_Poti_Einstellung"
        Me.txt_IW_PME_Poti_Einstellung.ReadOnly = True
        Me.txt_IW_PME_Poti_Einstellung.ShortcutsEnabled = False
        Me.txt_IW_PME_Poti_Einstellung.TabStop = False
        '
        'txt_IW_PME_max_Frequenz
        '
        Me.txt_IW_PME_max_Frequenz.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_max_Frequenz, "txt_IW_PME_max_Frequenz")
        Me.txt_IW_PME_max_Frequenz.Name = "txt_IW_PME_max_Frequenz"
        Me.txt_IW_PME_max_Frequenz.ReadOnly = True
        Me.txt_IW_PME_max_Frequenz.ShortcutsEnabled = False
        Me.txt_IW_PME_max_Frequenz.TabStop = False
        '
        'txt_IW_PME_Rueckmeldung_Ausgefahren
        '
        Me.txt_IW_PME_Rueckmeldung_Ausgefahren.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Rueckmeldung_Ausgefahren, "txt_IW_PME_Rueckmeldung_Ausgefahren")
        Me.txt_IW_PME_Rueckmeldung_Ausgefahren.Name = "txt_IW_PME_Rueckmeldung_Ausgefahren"
        Me.txt_IW_PME_Rueckmeldung_Ausgefahren.ReadOnly = True
        Me.txt_IW_PME_Rueckmeldung_Ausgefahren.ShortcutsEnabled = False
        Me.txt_IW_PME_Rueckmeldung_Ausgefahren.TabStop = False
        '
        'txt_IW_PME_Rueckmeldung_Eingefahren
        '
        Me.txt_IW_PME_Rueckmeldung_Eingefahren.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Rueckmeldung_Eingefahren, "txt_IW_PME_Rueckmeldung_Eingefahren")
        Me.txt_IW_PME_Rueckmeldung_Eingefahren.Name = "txt_IW_PME_Rueckmeldung_Eingefahren"
        Me.txt_IW_PME_Rueckmeldung_Eingefahren.ReadOnly = True
        Me.txt_IW_PME_Rueckmeldung_Eingefahren.ShortcutsEnabled = False
        Me.txt_IW_PME_Rueckmeldung_Eingefahren.TabStop = False
        '
        'txt_IW_PME_Pos_Ausgefahren
        '
        Me.txt_IW_PME_Pos_Ausgefahren.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Pos_Ausgefahren, "txt_IW_PME_Pos_Ausgefahren")
        Me.txt_IW_PME_Pos_Ausgefahren.Name = "txt_IW_PME_Pos_Ausgefahren"
        Me.txt_IW_PME_Pos_Ausgefahren.ReadOnly = True
        Me.txt_IW_PME_Pos_Ausgefahren.ShortcutsEnabled = False
        Me.txt_IW_PME_Pos_Ausgefahren.TabStop = False
        '
        'txt_IW_PME_Pos_Eingefahren
        '
        Me.txt_IW_PME_Pos_Eingefahren.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Pos_Eingefahren, "txt_IW_PME_Pos_Eingefahren")
        Me.txt_IW_PME_Pos_Eingefahren.Name = "txt_IW_PME_Pos_Eingefahren"
        Me.txt_IW_PME_Pos_Eingefahren.ReadOnly = True
        Me.txt_IW_PME_Pos_Eingefahren.ShortcutsEnabled = False
        Me.txt_IW_PME_Pos_Eingefahren.TabStop = False
        '
        'lbl_PME_max_Geschwindigkeit
        '
        Me.lbl_PME_max_Geschwindigkeit.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lbl_PME_max_Geschwindigkeit, "lbl_PME_max_Geschwindigkeit")
        Me.lbl_PME_max_Geschwindigkeit.Name = "lbl_PME_max_Geschwindigkeit"
        '
        'nud_PME_Pos2
        '
        Me.nud_PME_Pos2.BackColor = System.Drawing.Color.White
        Me.nud_PME_Pos2.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_PME_Pos2, "nud_PME_Pos2")
        Me.nud_PME_Pos2.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_PME_Pos2.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_PME_Pos2.Name = "nud_PME_Pos2"
        Me.nud_PME_Pos2.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'lbl_PME_Pos2
        '
        resources.ApplyResources(Me.lbl_PME_Pos2, "lbl_PME_Pos2")
        Me.lbl_PME_Pos2.Name = "lbl_PME_Pos2"
        '
        'nud_PME_Pos1
        '
        Me.nud_PME_Pos1.BackColor = System.Drawing.Color.White
        Me.nud_PME_Pos1.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_PME_Pos1, "nud_PME_Pos1")
        Me.nud_PME_Pos1.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_PME_Pos1.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_PME_Pos1.Name = "nud_PME_Pos1"
        '
        'lbl_PME_Pos1
        '
        resources.ApplyResources(Me.lbl_PME_Pos1, "lbl_PME_Pos1")
        Me.lbl_PME_Pos1.Name = "lbl_PME_Pos1"
        '
        'nud_PME_Pos8
        '
        Me.nud_PME_Pos8.BackColor = System.Drawing.Color.White
        Me.nud_PME_Pos8.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_PME_Pos8, "nud_PME_Pos8")
        Me.nud_PME_Pos8.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_PME_Pos8.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_PME_Pos8.Name = "nud_PME_Pos8"
        Me.nud_PME_Pos8.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'lbl_PME_Pos8
        '
        resources.ApplyResources(Me.lbl_PME_Pos8, "lbl_PME_Pos8")
        Me.lbl_PME_Pos8.Name = "lbl_PME_Pos8"
        '
        'lb_Version_Name
        '
        resources.ApplyResources(Me.lb_Version_Name, "lb_Version_Name")
        Me.lb_Version_Name.Name = "lb_Version_Name"
        '
        'lbl_CS_comment_min_Pos
        '
        resources.ApplyResources(Me.lbl_CS_comment_min_Pos, "lbl_CS_comment_min_Pos")
        Me.lbl_CS_comment_min_Pos.Name = "lbl_CS_comment_min_Pos"
        '
        'lbl_CS_comment_max_Pos
        '
        resources.ApplyResources(Me.lbl_CS_comment_max_Pos, "lbl_CS_comment_max_Pos")
        Me.lbl_CS_comment_max_Pos.Name = "lbl_CS_comment_max_Pos"
        '
        'lbl_CS_ParA_max_Pos
        '
        resources.ApplyResources(Me.lbl_CS_ParA_max_Pos, "lbl_CS_ParA_max_Pos")
        Me.lbl_CS_ParA_max_Pos.Name = "lbl_CS_ParA_max_Pos"
        '
        'lbl_CS_ParA_min_Pos
        '
        resources.ApplyResources(Me.lbl_CS_ParA_min_Pos, "lbl_CS_ParA_min_Pos")
        Me.lbl_CS_ParA_min_Pos.Name = "lbl_CS_ParA_min_Pos"
        '
        'nud_PME_Pos7
        '
        Me.nud_PME_Pos7.BackColor = System.Drawing.Color.White
        Me.nud_PME_Pos7.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_PME_Pos7, "nud_PME_Pos7")
        Me.nud_PME_Pos7.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_PME_Pos7.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_PME_Pos7.Name = "nud_PME_Pos7"
        Me.nud_PME_Pos7.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'lbl_PME_Pos7
        '
        resources.ApplyResources(Me.lbl_PME_Pos7, "lbl_PME_Pos7")
        Me.lbl_PME_Pos7.Name = "lbl_PME_Pos7"
        '
        'nud_PME_Pos6
        '
        Me.nud_PME_Pos6.BackColor = System.Drawing.Color.White
        Me.nud_PME_Pos6.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_PME_Pos6, "nud_PME_Pos6")
        Me.nud_PME_Pos6.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_PME_Pos6.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_PME_Pos6.Name = "nud_PME_Pos6"
        Me.nud_PME_Pos6.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'lbl_PME_Pos6
        '
        resources.ApplyResources(Me.lbl_PME_Pos6, "lbl_PME_Pos6")
        Me.lbl_PME_Pos6.Name = "lbl_PME_Pos6"
        '
        'nud_PME_Pos4
        '
        Me.nud_PME_Pos4.BackColor = System.Drawing.Color.White
        Me.nud_PME_Pos4.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_PME_Pos4, "nud_PME_Pos4")
        Me.nud_PME_Pos4.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_PME_Pos4.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_PME_Pos4.Name = "nud_PME_Pos4"
        Me.nud_PME_Pos4.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lbl_PME_Pos4
        '
        resources.ApplyResources(Me.lbl_PME_Pos4, "lbl_PME_Pos4")
        Me.lbl_PME_Pos4.Name = "lbl_PME_Pos4"
        '
        'nud_PME_Rueckmeldung_VorPosAusgefahren
        '
        Me.nud_PME_Rueckmeldung_VorPosAusgefahren.BackColor = System.Drawing.Color.White
        Me.nud_PME_Rueckmeldung_VorPosAusgefahren.DecimalPlaces = 3
        resources.ApplyResources(Me.nud_PME_Rueckmeldung_VorPosAusgefahren, "nud_PME_Rueckmeldung_VorPosAusgefahren")
        Me.nud_PME_Rueckmeldung_VorPosAusgefahren.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nud_PME_Rueckmeldung_VorPosAusgefahren.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.nud_PME_Rueckmeldung_VorPosAusgefahren.Name = "nud_PME_Rueckmeldung_VorPosAusgefahren"
        Me.nud_PME_Rueckmeldung_VorPosAusgefahren.Value = New Decimal(New Integer() {85, 0, 0, 0})
        '
        'nud_PME_Rueckmeldung_VorPosEingefahren
        '
        Me.nud_PME_Rueckmeldung_VorPosEingefahren.BackColor = System.Drawing.Color.White
    End Sub
End Class
