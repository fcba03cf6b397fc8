Partial Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeHelpPage()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_WelletraTool))
        Me.TextBox54.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox54, "TextBox54")
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox55.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox55, "TextBox55")
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox56.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox56, "TextBox56")
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox57.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox57, "TextBox57")
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox58.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox58, "TextBox58")
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox59.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox59, "TextBox59")
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox60.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox60, "TextBox60")
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox51.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox51, "TextBox51")
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox43.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox43, "TextBox43")
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox44.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox44, "TextBox44")
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox45.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox45, "TextBox45")
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox46.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox46, "TextBox46")
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox47.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox47, "TextBox47")
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox48.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox48, "TextBox48")
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox49.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox49, "TextBox49")
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox50.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox50, "TextBox50")
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox39.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox39, "TextBox39")
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox40.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox40, "TextBox40")
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox41.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox41, "TextBox41")
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox42.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox42, "TextBox42")
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox32.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox32, "TextBox32")
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox33.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox33, "TextBox33")
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox34.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox34, "TextBox34")
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox35.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox35, "TextBox35")
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox36.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox36, "TextBox36")
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox37.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox37, "TextBox37")
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox38.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox38, "TextBox38")
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox31.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox31, "TextBox31")
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox30.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox30, "TextBox30")
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox26.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox27.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox27, "TextBox27")
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox28.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox28, "TextBox28")
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox29.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox22.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox22, "TextBox22")
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox23.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox24.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox25.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.tb_Max_Pos.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Max_Pos, "tb_Max_Pos")
        Me.tb_Max_Pos.Name = "tb_Max_Pos"
        Me.tb_Max_Pos.ReadOnly = True
        Me.TextBox18.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox19.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox19, "TextBox19")
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox20.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox21.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox21, "TextBox21")
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.tb_Max_Pos_Offset.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Max_Pos_Offset, "tb_Max_Pos_Offset")
        Me.tb_Max_Pos_Offset.Name = "tb_Max_Pos_Offset"
        Me.tb_Max_Pos_Offset.ReadOnly = True
        Me.tb_Min_Pos_Offset.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Min_Pos_Offset, "tb_Min_Pos_Offset")
        Me.tb_Min_Pos_Offset.Name = "tb_Min_Pos_Offset"
        Me.tb_Min_Pos_Offset.ReadOnly = True
        Me.tb_Min_Pos.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Min_Pos, "tb_Min_Pos")
        Me.tb_Min_Pos.Name = "tb_Min_Pos"
        Me.tb_Min_Pos.ReadOnly = True
        Me.TextBox12.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox13.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox14.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox15.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox16.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox8.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.txt_Prog_FC_Version.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Prog_FC_Version, "txt_Prog_FC_Version")
        Me.txt_Prog_FC_Version.Name = "txt_Prog_FC_Version"
        Me.txt_Prog_FC_Version.ReadOnly = True
        Me.txt_Type_FC_Online.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Type_FC_Online, "txt_Type_FC_Online")
        Me.txt_Type_FC_Online.Name = "txt_Type_FC_Online"
        Me.txt_Type_FC_Online.ReadOnly = True
        Me.TextBox5.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox4.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.tb_69.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.tb_69, "tb_69")
        Me.tb_69.Name = "tb_69"
        Me.tb_69.ReadOnly = True
        Me.tb_68.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.tb_68, "tb_68")
        Me.tb_68.Name = "tb_68"
        Me.tb_68.ReadOnly = True
        Me.tb_67.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.tb_67, "tb_67")
        Me.tb_67.Name = "tb_67"
        Me.tb_67.ReadOnly = True
        Me.tb_66.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.tb_66, "tb_66")
        Me.tb_66.Name = "tb_66"
        Me.tb_66.ReadOnly = True
        Me.tb_65.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.tb_65, "tb_65")
        Me.tb_65.Name = "tb_65"
        Me.tb_65.ReadOnly = True
        Me.tb_64.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.tb_64, "tb_64")
        Me.tb_64.Name = "tb_64"
        Me.tb_64.ReadOnly = True
        Me.txt_IW_PME_Star_Delta_Wiring.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_PME_Star_Delta_Wiring, "txt_IW_PME_Star_Delta_Wiring")
        Me.txt_IW_PME_Star_Delta_Wiring.Name = "txt_IW_PME_Star_Delta_Wiring"
        Me.txt_IW_PME_Star_Delta_Wiring.ReadOnly = True
        Me.txt_IW_PME_Star_Delta_Wiring.ShortcutsEnabled = False
        Me.txt_IW_PME_Star_Delta_Wiring.TabStop = False
        Me.tb_Statuswort.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Statuswort, "tb_Statuswort")
        Me.tb_Statuswort.Name = "tb_Statuswort"
        Me.tb_Statuswort.ReadOnly = True
        Me.tb_Analogausgang_Drehsinn.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Analogausgang_Drehsinn, "tb_Analogausgang_Drehsinn")
        Me.tb_Analogausgang_Drehsinn.Name = "tb_Analogausgang_Drehsinn"
        Me.tb_Analogausgang_Drehsinn.ReadOnly = True
        Me.tb_Analogausgang_Wertebereich.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Analogausgang_Wertebereich, "tb_Analogausgang_Wertebereich")
        Me.tb_Analogausgang_Wertebereich.Name = "tb_Analogausgang_Wertebereich"
        Me.tb_Analogausgang_Wertebereich.ReadOnly = True
        Me.tb_Schaltpunkt_Relais2_Pin9.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Schaltpunkt_Relais2_Pin9, "tb_Schaltpunkt_Relais2_Pin9")
        Me.tb_Schaltpunkt_Relais2_Pin9.Name = "tb_Schaltpunkt_Relais2_Pin9"
        Me.tb_Schaltpunkt_Relais2_Pin9.ReadOnly = True
        Me.tb_Schaltpunkt_Relais1_Pin8.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Schaltpunkt_Relais1_Pin8, "tb_Schaltpunkt_Relais1_Pin8")
        Me.tb_Schaltpunkt_Relais1_Pin8.Name = "tb_Schaltpunkt_Relais1_Pin8"
        Me.tb_Schaltpunkt_Relais1_Pin8.ReadOnly = True
        Me.tb_Schaltpunkt_Out2_SC_Pin11.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Schaltpunkt_Out2_SC_Pin11, "tb_Schaltpunkt_Out2_SC_Pin11")
        Me.tb_Schaltpunkt_Out2_SC_Pin11.Name = "tb_Schaltpunkt_Out2_SC_Pin11"
        Me.tb_Schaltpunkt_Out2_SC_Pin11.ReadOnly = True
        Me.tb_Schaltpunkt_Out1_SC_Pin10.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Schaltpunkt_Out1_SC_Pin10, "tb_Schaltpunkt_Out1_SC_Pin10")
        Me.tb_Schaltpunkt_Out1_SC_Pin10.Name = "tb_Schaltpunkt_Out1_SC_Pin10"
        Me.tb_Schaltpunkt_Out1_SC_Pin10.ReadOnly = True
        Me.tb_Offset_absolut_max_Pos.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Offset_absolut_max_Pos, "tb_Offset_absolut_max_Pos")
        Me.tb_Offset_absolut_max_Pos.Name = "tb_Offset_absolut_max_Pos"
        Me.tb_Offset_absolut_max_Pos.ReadOnly = True
        Me.tb_Offset_absolut_min_Pos.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Offset_absolut_min_Pos, "tb_Offset_absolut_min_Pos")
        Me.tb_Offset_absolut_min_Pos.Name = "tb_Offset_absolut_min_Pos"
        Me.tb_Offset_absolut_min_Pos.ReadOnly = True
        Me.tb_TordaRio_Version_Option.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_TordaRio_Version_Option, "tb_TordaRio_Version_Option")
        Me.tb_TordaRio_Version_Option.Name = "tb_TordaRio_Version_Option"
        Me.tb_TordaRio_Version_Option.ReadOnly = True
        Me.tb_Reserve_54.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Reserve_54, "tb_Reserve_54")
        Me.tb_Reserve_54.Name = "tb_Reserve_54"
        Me.tb_Reserve_54.ReadOnly = True
        Me.tb_Reserve_53.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Reserve_53, "tb_Reserve_53")
        Me.tb_Reserve_53.Name = "tb_Reserve_53"
        Me.tb_Reserve_53.ReadOnly = True
        Me.tb_Reserve_52.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Reserve_52, "tb_Reserve_52")
        Me.tb_Reserve_52.Name = "tb_Reserve_52"
        Me.tb_Reserve_52.ReadOnly = True
        Me.tb_Software_Version_EPS_Can.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Software_Version_EPS_Can, "tb_Software_Version_EPS_Can")
        Me.tb_Software_Version_EPS_Can.Name = "tb_Software_Version_EPS_Can"
        Me.tb_Software_Version_EPS_Can.ReadOnly = True
        Me.tb_Serien_Nr_EPS_Can.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Serien_Nr_EPS_Can, "tb_Serien_Nr_EPS_Can")
        Me.tb_Serien_Nr_EPS_Can.Name = "tb_Serien_Nr_EPS_Can"
        Me.tb_Serien_Nr_EPS_Can.ReadOnly = True
        Me.tb_Fehlermeldung.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Fehlermeldung, "tb_Fehlermeldung")
        Me.tb_Fehlermeldung.Name = "tb_Fehlermeldung"
        Me.tb_Fehlermeldung.ReadOnly = True
        Me.tb_max_Pos_ueberschritten.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_max_Pos_ueberschritten, "tb_max_Pos_ueberschritten")
        Me.tb_max_Pos_ueberschritten.Name = "tb_max_Pos_ueberschritten"
        Me.tb_max_Pos_ueberschritten.ReadOnly = True
        Me.tb_min_Pos_unterschritten.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_min_Pos_unterschritten, "tb_min_Pos_unterschritten")
        Me.tb_min_Pos_unterschritten.Name = "tb_min_Pos_unterschritten"
        Me.tb_min_Pos_unterschritten.ReadOnly = True
        Me.tb_Anzahl_Pos_Ausgefahren_erreicht.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Anzahl_Pos_Ausgefahren_erreicht, "tb_Anzahl_Pos_Ausgefahren_erreicht")
        Me.tb_Anzahl_Pos_Ausgefahren_erreicht.Name = "tb_Anzahl_Pos_Ausgefahren_erreicht"
        Me.tb_Anzahl_Pos_Ausgefahren_erreicht.ReadOnly = True
        Me.tb_Anzahl_Pos_Eingefahren_erreicht.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Anzahl_Pos_Eingefahren_erreicht, "tb_Anzahl_Pos_Eingefahren_erreicht")
        Me.tb_Anzahl_Pos_Eingefahren_erreicht.Name = "tb_Anzahl_Pos_Eingefahren_erreicht"
        Me.tb_Anzahl_Pos_Eingefahren_erreicht.ReadOnly = True
        Me.tb_Reserve44.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Reserve44, "tb_Reserve44")
        Me.tb_Reserve44.Name = "tb_Reserve44"
        Me.tb_Reserve44.ReadOnly = True
        Me.tb_Anzahl_Umdrehungen_10000000.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Anzahl_Umdrehungen_10000000, "tb_Anzahl_Umdrehungen_10000000")
        Me.tb_Anzahl_Umdrehungen_10000000.Name = "tb_Anzahl_Umdrehungen_10000000"
        Me.tb_Anzahl_Umdrehungen_10000000.ReadOnly = True
        Me.tb_Anzahl_Umdrehungen_1000.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Anzahl_Umdrehungen_1000, "tb_Anzahl_Umdrehungen_1000")
        Me.tb_Anzahl_Umdrehungen_1000.Name = "tb_Anzahl_Umdrehungen_1000"
        Me.tb_Anzahl_Umdrehungen_1000.ReadOnly = True
        Me.tb_Betriebstunden_in_Betrieb.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Betriebstunden_in_Betrieb, "tb_Betriebstunden_in_Betrieb")
        Me.tb_Betriebstunden_in_Betrieb.Name = "tb_Betriebstunden_in_Betrieb"
        Me.tb_Betriebstunden_in_Betrieb.ReadOnly = True
        Me.tb_Betriebsstunden_EPS.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Betriebsstunden_EPS, "tb_Betriebsstunden_EPS")
        Me.tb_Betriebsstunden_EPS.Name = "tb_Betriebsstunden_EPS"
        Me.tb_Betriebsstunden_EPS.ReadOnly = True
        Me.tb_Drehung_91_100P_Hub.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Drehung_91_100P_Hub, "tb_Drehung_91_100P_Hub")
        Me.tb_Drehung_91_100P_Hub.Name = "tb_Drehung_91_100P_Hub"
        Me.tb_Drehung_91_100P_Hub.ReadOnly = True
        Me.tb_Drehung_81_90P_Hub.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Drehung_81_90P_Hub, "tb_Drehung_81_90P_Hub")
        Me.tb_Drehung_81_90P_Hub.Name = "tb_Drehung_81_90P_Hub"
        Me.tb_Drehung_81_90P_Hub.ReadOnly = True
        Me.tb_Drehung_71_80P_Hub.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Drehung_71_80P_Hub, "tb_Drehung_71_80P_Hub")
        Me.tb_Drehung_71_80P_Hub.Name = "tb_Drehung_71_80P_Hub"
        Me.tb_Drehung_71_80P_Hub.ReadOnly = True
        Me.tb_Drehung_61_70P_Hub.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Drehung_61_70P_Hub, "tb_Drehung_61_70P_Hub")
        Me.tb_Drehung_61_70P_Hub.Name = "tb_Drehung_61_70P_Hub"
        Me.tb_Drehung_61_70P_Hub.ReadOnly = True
        Me.tb_Drehung_51_60P_Hub.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Drehung_51_60P_Hub, "tb_Drehung_51_60P_Hub")
        Me.tb_Drehung_51_60P_Hub.Name = "tb_Drehung_51_60P_Hub"
        Me.tb_Drehung_51_60P_Hub.ReadOnly = True
        Me.tb_Drehung_41_50P_Hub.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Drehung_41_50P_Hub, "tb_Drehung_41_50P_Hub")
        Me.tb_Drehung_41_50P_Hub.Name = "tb_Drehung_41_50P_Hub"
        Me.tb_Drehung_41_50P_Hub.ReadOnly = True
        Me.tb_Drehung_31_40P_Hub.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Drehung_31_40P_Hub, "tb_Drehung_31_40P_Hub")
        Me.tb_Drehung_31_40P_Hub.Name = "tb_Drehung_31_40P_Hub"
        Me.tb_Drehung_31_40P_Hub.ReadOnly = True
        Me.tb_Drehung_21_30P_Hub.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Drehung_21_30P_Hub, "tb_Drehung_21_30P_Hub")
        Me.tb_Drehung_21_30P_Hub.Name = "tb_Drehung_21_30P_Hub"
        Me.tb_Drehung_21_30P_Hub.ReadOnly = True
        Me.tb_Drehung_11_20P_Hub.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Drehung_11_20P_Hub, "tb_Drehung_11_20P_Hub")
        Me.tb_Drehung_11_20P_Hub.Name = "tb_Drehung_11_20P_Hub"
        Me.tb_Drehung_11_20P_Hub.ReadOnly = True
        Me.tb_Drehung_1_10P_Hub.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.tb_Drehung_1_10P_Hub, "tb_Drehung_1_10P_Hub")
        Me.tb_Drehung_1_10P_Hub.Name = "tb_Drehung_1_10P_Hub"
        Me.tb_Drehung_1_10P_Hub.ReadOnly = True
        Me.txt_Voltage_Ext_Aout2.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Voltage_Ext_Aout2, "txt_Voltage_Ext_Aout2")
        Me.txt_Voltage_Ext_Aout2.Name = "txt_Voltage_Ext_Aout2"
        Me.txt_Voltage_Ext_Aout2.ReadOnly = True
        Me.txt_Voltage_Ext_Aout1.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Voltage_Ext_Aout1, "txt_Voltage_Ext_Aout1")
        Me.txt_Voltage_Ext_Aout1.Name = "txt_Voltage_Ext_Aout1"
        Me.txt_Voltage_Ext_Aout1.ReadOnly = True
        Me.txt_Voltage_Ext_AIN2.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Voltage_Ext_AIN2, "txt_Voltage_Ext_AIN2")
        Me.txt_Voltage_Ext_AIN2.Name = "txt_Voltage_Ext_AIN2"
        Me.txt_Voltage_Ext_AIN2.ReadOnly = True
        Me.txt_Voltage_Ext_AIN1.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Voltage_Ext_AIN1, "txt_Voltage_Ext_AIN1")
        Me.txt_Voltage_Ext_AIN1.Name = "txt_Voltage_Ext_AIN1"
        Me.txt_Voltage_Ext_AIN1.ReadOnly = True
        Me.txt_Voltage_Pot2.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Voltage_Pot2, "txt_Voltage_Pot2")
        Me.txt_Voltage_Pot2.Name = "txt_Voltage_Pot2"
        Me.txt_Voltage_Pot2.ReadOnly = True
        Me.txt_Voltage_Pot1.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Voltage_Pot1, "txt_Voltage_Pot1")
        Me.txt_Voltage_Pot1.Name = "txt_Voltage_Pot1"
        Me.txt_Voltage_Pot1.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Eingaenge_DIN4, "txt_IW_Digitale_Eingaenge_DIN4")
        Me.txt_IW_Digitale_Eingaenge_DIN4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Eingaenge_DIN4.Name = "txt_IW_Digitale_Eingaenge_DIN4"
        Me.txt_IW_Digitale_Eingaenge_DIN4.ReadOnly = True
        Me.txt_IW_Digitale_Eingaenge.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Digitale_Eingaenge, "txt_IW_Digitale_Eingaenge")
        Me.txt_IW_Digitale_Eingaenge.Name = "txt_IW_Digitale_Eingaenge"
        Me.txt_IW_Digitale_Eingaenge.ReadOnly = True
        Me.txt_IW_Digitale_Eingaenge.ShortcutsEnabled = False
        Me.txt_IW_Digitale_Eingaenge.TabStop = False
        resources.ApplyResources(Me.txt_IW_Digitale_Eingaenge_DIN1, "txt_IW_Digitale_Eingaenge_DIN1")
        Me.txt_IW_Digitale_Eingaenge_DIN1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Eingaenge_DIN1.Name = "txt_IW_Digitale_Eingaenge_DIN1"
        Me.txt_IW_Digitale_Eingaenge_DIN1.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Eingaenge_DIN2, "txt_IW_Digitale_Eingaenge_DIN2")
        Me.txt_IW_Digitale_Eingaenge_DIN2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Eingaenge_DIN2.Name = "txt_IW_Digitale_Eingaenge_DIN2"
        Me.txt_IW_Digitale_Eingaenge_DIN2.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Eingaenge_DIN3, "txt_IW_Digitale_Eingaenge_DIN3")
        Me.txt_IW_Digitale_Eingaenge_DIN3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Eingaenge_DIN3.Name = "txt_IW_Digitale_Eingaenge_DIN3"
        Me.txt_IW_Digitale_Eingaenge_DIN3.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Eingaenge_DIN5, "txt_IW_Digitale_Eingaenge_DIN5")
        Me.txt_IW_Digitale_Eingaenge_DIN5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Eingaenge_DIN5.Name = "txt_IW_Digitale_Eingaenge_DIN5"
        Me.txt_IW_Digitale_Eingaenge_DIN5.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Eingaenge_DIN6, "txt_IW_Digitale_Eingaenge_DIN6")
        Me.txt_IW_Digitale_Eingaenge_DIN6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Eingaenge_DIN6.Name = "txt_IW_Digitale_Eingaenge_DIN6"
        Me.txt_IW_Digitale_Eingaenge_DIN6.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Eingaenge_DIN7, "txt_IW_Digitale_Eingaenge_DIN7")
        Me.txt_IW_Digitale_Eingaenge_DIN7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Eingaenge_DIN7.Name = "txt_IW_Digitale_Eingaenge_DIN7"
        Me.txt_IW_Digitale_Eingaenge_DIN7.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Eingaenge_DIN8, "txt_IW_Digitale_Eingaenge_DIN8")
        Me.txt_IW_Digitale_Eingaenge_DIN8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Eingaenge_DIN8.Name = "txt_IW_Digitale_Eingaenge_DIN8"
        Me.txt_IW_Digitale_Eingaenge_DIN8.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Ausgaenge_DOUT8, "txt_IW_Digitale_Ausgaenge_DOUT8")
        Me.txt_IW_Digitale_Ausgaenge_DOUT8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Ausgaenge_DOUT8.Name = "txt_IW_Digitale_Ausgaenge_DOUT8"
        Me.txt_IW_Digitale_Ausgaenge_DOUT8.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Ausgaenge_DOUT7, "txt_IW_Digitale_Ausgaenge_DOUT7")
        Me.txt_IW_Digitale_Ausgaenge_DOUT7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Ausgaenge_DOUT7.Name = "txt_IW_Digitale_Ausgaenge_DOUT7"
        Me.txt_IW_Digitale_Ausgaenge_DOUT7.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Ausgaenge_DOUT6, "txt_IW_Digitale_Ausgaenge_DOUT6")
        Me.txt_IW_Digitale_Ausgaenge_DOUT6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Ausgaenge_DOUT6.Name = "txt_IW_Digitale_Ausgaenge_DOUT6"
        Me.txt_IW_Digitale_Ausgaenge_DOUT6.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Ausgaenge_DOUT5, "txt_IW_Digitale_Ausgaenge_DOUT5")
        Me.txt_IW_Digitale_Ausgaenge_DOUT5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Ausgaenge_DOUT5.Name = "txt_IW_Digitale_Ausgaenge_DOUT5"
        Me.txt_IW_Digitale_Ausgaenge_DOUT5.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Ausgaenge_DOUT4, "txt_IW_Digitale_Ausgaenge_DOUT4")
        Me.txt_IW_Digitale_Ausgaenge_DOUT4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Ausgaenge_DOUT4.Name = "txt_IW_Digitale_Ausgaenge_DOUT4"
        Me.txt_IW_Digitale_Ausgaenge_DOUT4.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Ausgaenge_DOUT3, "txt_IW_Digitale_Ausgaenge_DOUT3")
        Me.txt_IW_Digitale_Ausgaenge_DOUT3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Ausgaenge_DOUT3.Name = "txt_IW_Digitale_Ausgaenge_DOUT3"
        Me.txt_IW_Digitale_Ausgaenge_DOUT3.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Ausgaenge_DOUT2, "txt_IW_Digitale_Ausgaenge_DOUT2")
        Me.txt_IW_Digitale_Ausgaenge_DOUT2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Ausgaenge_DOUT2.Name = "txt_IW_Digitale_Ausgaenge_DOUT2"
        Me.txt_IW_Digitale_Ausgaenge_DOUT2.ReadOnly = True
        resources.ApplyResources(Me.txt_IW_Digitale_Ausgaenge_DOUT1, "txt_IW_Digitale_Ausgaenge_DOUT1")
        Me.txt_IW_Digitale_Ausgaenge_DOUT1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_IW_Digitale_Ausgaenge_DOUT1.Name = "txt_IW_Digitale_Ausgaenge_DOUT1"
        Me.txt_IW_Digitale_Ausgaenge_DOUT1.ReadOnly = True
        Me.txt_IW_Digitale_Ausgaenge.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Digitale_Ausgaenge, "txt_IW_Digitale_Ausgaenge")
        Me.txt_IW_Digitale_Ausgaenge.Name = "txt_IW_Digitale_Ausgaenge"
        Me.txt_IW_Digitale_Ausgaenge.ReadOnly = True
        Me.txt_IW_Digitale_Ausgaenge.ShortcutsEnabled = False
        Me.txt_IW_Digitale_Ausgaenge.TabStop = False
        Me.txt_Status_reason_switch_off.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Status_reason_switch_off, "txt_Status_reason_switch_off")
        Me.txt_Status_reason_switch_off.Name = "txt_Status_reason_switch_off"
        Me.txt_Status_reason_switch_off.ReadOnly = True
        Me.txt_Status_actuell_warning.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Status_actuell_warning, "txt_Status_actuell_warning")
        Me.txt_Status_actuell_warning.Name = "txt_Status_actuell_warning"
        Me.txt_Status_actuell_warning.ReadOnly = True
        Me.txt_Status_actuell_error.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Status_actuell_error, "txt_Status_actuell_error")
        Me.txt_Status_actuell_error.Name = "txt_Status_actuell_error"
        Me.txt_Status_actuell_error.ReadOnly = True
        Me.txt_Stat_customer_error.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Stat_customer_error, "txt_Stat_customer_error")
        Me.txt_Stat_customer_error.Name = "txt_Stat_customer_error"
        Me.txt_Stat_customer_error.ReadOnly = True
        Me.txt_Stat_Time_out.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Stat_Time_out, "txt_Stat_Time_out")
        Me.txt_Stat_Time_out.Name = "txt_Stat_Time_out"
        Me.txt_Stat_Time_out.ReadOnly = True
        Me.txt_Stat_system_fault.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Stat_system_fault, "txt_Stat_system_fault")
        Me.txt_Stat_system_fault.Name = "txt_Stat_system_fault"
        Me.txt_Stat_system_fault.ReadOnly = True
        Me.txt_Stat_loose_Parameter.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Stat_loose_Parameter, "txt_Stat_loose_Parameter")
        Me.txt_Stat_loose_Parameter.Name = "txt_Stat_loose_Parameter"
        Me.txt_Stat_loose_Parameter.ReadOnly = True
        Me.txt_Stat_Overtemp.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Stat_Overtemp, "txt_Stat_Overtemp")
        Me.txt_Stat_Overtemp.Name = "txt_Stat_Overtemp"
        Me.txt_Stat_Overtemp.ReadOnly = True
        Me.txt_Stat_Netzfehler.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Stat_Netzfehler, "txt_Stat_Netzfehler")
        Me.txt_Stat_Netzfehler.Name = "txt_Stat_Netzfehler"
        Me.txt_Stat_Netzfehler.ReadOnly = True
        Me.txt_Stat_Overvoltage.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Stat_Overvoltage, "txt_Stat_Overvoltage")
        Me.txt_Stat_Overvoltage.Name = "txt_Stat_Overvoltage"
        Me.txt_Stat_Overvoltage.ReadOnly = True
        Me.txt_Stat_Overcurrent.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Stat_Overcurrent, "txt_Stat_Overcurrent")
        Me.txt_Stat_Overcurrent.Name = "txt_Stat_Overcurrent"
        Me.txt_Stat_Overcurrent.ReadOnly = True
        Me.txt_Type_Power_FC.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Type_Power_FC, "txt_Type_Power_FC")
        Me.txt_Type_Power_FC.Name = "txt_Type_Power_FC"
        Me.txt_Type_Power_FC.ReadOnly = True
        Me.txt_Type_Version_FC.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Type_Version_FC, "txt_Type_Version_FC")
        Me.txt_Type_Version_FC.Name = "txt_Type_Version_FC"
        Me.txt_Type_Version_FC.ReadOnly = True
        Me.txt_Status_DIP_switches.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Status_DIP_switches, "txt_Status_DIP_switches")
        Me.txt_Status_DIP_switches.Name = "txt_Status_DIP_switches"
        Me.txt_Status_DIP_switches.ReadOnly = True
        Me.txt_Can_Open_status.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Can_Open_status, "txt_Can_Open_status")
        Me.txt_Can_Open_status.Name = "txt_Can_Open_status"
        Me.txt_Can_Open_status.ReadOnly = True
        Me.txt_Voltage_range_FC.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Voltage_range_FC, "txt_Voltage_range_FC")
        Me.txt_Voltage_range_FC.Name = "txt_Voltage_range_FC"
        Me.txt_Voltage_range_FC.ReadOnly = True
        Me.txt_Temp_Inside_FC.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Temp_Inside_FC, "txt_Temp_Inside_FC")
        Me.txt_Temp_Inside_FC.Name = "txt_Temp_Inside_FC"
        Me.txt_Temp_Inside_FC.ReadOnly = True
        Me.txt_Temp_coolingplate_FC.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Temp_coolingplate_FC, "txt_Temp_coolingplate_FC")
        Me.txt_Temp_coolingplate_FC.Name = "txt_Temp_coolingplate_FC"
        Me.txt_Temp_coolingplate_FC.ReadOnly = True
        Me.txt_Motor_Auslastung.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Motor_Auslastung, "txt_Motor_Auslastung")
        Me.txt_Motor_Auslastung.Name = "txt_Motor_Auslastung"
        Me.txt_Motor_Auslastung.ReadOnly = True
        Me.txt_Proz_Breakresistor.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Proz_Breakresistor, "txt_Proz_Breakresistor")
        Me.txt_Proz_Breakresistor.Name = "txt_Proz_Breakresistor"
        Me.txt_Proz_Breakresistor.ReadOnly = True
        Me.txt_Middle_Voltage.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Middle_Voltage, "txt_Middle_Voltage")
        Me.txt_Middle_Voltage.Name = "txt_Middle_Voltage"
        Me.txt_Middle_Voltage.ReadOnly = True
        Me.txt_Current_Phase_W.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Current_Phase_W, "txt_Current_Phase_W")
        Me.txt_Current_Phase_W.Name = "txt_Current_Phase_W"
        Me.txt_Current_Phase_W.ReadOnly = True
        Me.txt_Current_Phase_V.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Current_Phase_V, "txt_Current_Phase_V")
        Me.txt_Current_Phase_V.Name = "txt_Current_Phase_V"
        Me.txt_Current_Phase_V.ReadOnly = True
        Me.txt_Current_Phase_U.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Current_Phase_U, "txt_Current_Phase_U")
        Me.txt_Current_Phase_U.Name = "txt_Current_Phase_U"
        Me.txt_Current_Phase_U.ReadOnly = True
        Me.txt_Output_Voltage.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Output_Voltage, "txt_Output_Voltage")
        Me.txt_Output_Voltage.Name = "txt_Output_Voltage"
        Me.txt_Output_Voltage.ReadOnly = True
        Me.txt_Input_Voltage.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Input_Voltage, "txt_Input_Voltage")
        Me.txt_Input_Voltage.Name = "txt_Input_Voltage"
        Me.txt_Input_Voltage.ReadOnly = True
        Me.txt_Unit_in_action.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Unit_in_action, "txt_Unit_in_action")
        Me.txt_Unit_in_action.Name = "txt_Unit_in_action"
        Me.txt_Unit_in_action.ReadOnly = True
        Me.txt_Unit_under_Power.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Unit_under_Power, "txt_Unit_under_Power")
        Me.txt_Unit_under_Power.Name = "txt_Unit_under_Power"
        Me.txt_Unit_under_Power.ReadOnly = True
        Me.txt_Software_Version3.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Software_Version3, "txt_Software_Version3")
        Me.txt_Software_Version3.Name = "txt_Software_Version3"
        Me.txt_Software_Version3.ReadOnly = True
        Me.txt_Software_Version1.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Software_Version1, "txt_Software_Version1")
        Me.txt_Software_Version1.Name = "txt_Software_Version1"
        Me.txt_Software_Version1.ReadOnly = True
        Me.txt_Software_Version2.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.txt_Software_Version2, "txt_Software_Version2")
        Me.txt_Software_Version2.Name = "txt_Software_Version2"
        Me.txt_Software_Version2.ReadOnly = True
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        resources.ApplyResources(Me.lbl_Digital_Outputs, "lbl_Digital_Outputs")
        Me.lbl_Digital_Outputs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Digital_Outputs.Name = "lbl_Digital_Outputs"
        resources.ApplyResources(Me.lbl_DIN1, "lbl_DIN1")
        Me.lbl_DIN1.Name = "lbl_DIN1"
        resources.ApplyResources(Me.lbl_DIN2, "lbl_DIN2")
        Me.lbl_DIN2.Name = "lbl_DIN2"
        resources.ApplyResources(Me.lbl_DIN3, "lbl_DIN3")
        Me.lbl_DIN3.Name = "lbl_DIN3"
        resources.ApplyResources(Me.lbl_DIN4, "lbl_DIN4")
        Me.lbl_DIN4.CausesValidation = False
        Me.lbl_DIN4.Name = "lbl_DIN4"
        resources.ApplyResources(Me.lbl_DIN5, "lbl_DIN5")
        Me.lbl_DIN5.Name = "lbl_DIN5"
        resources.ApplyResources(Me.lbl_DIN6, "lbl_DIN6")
        Me.lbl_DIN6.Name = "lbl_DIN6"
        resources.ApplyResources(Me.lbl_DIN7, "lbl_DIN7")
        Me.lbl_DIN7.Name = "lbl_DIN7"
        resources.ApplyResources(Me.lbl_DIN8, "lbl_DIN8")
        Me.lbl_DIN8.CausesValidation = False
        Me.lbl_DIN8.Name = "lbl_DIN8"
        resources.ApplyResources(Me.lbl_Digital_Inputs, "lbl_Digital_Inputs")
        Me.lbl_Digital_Inputs.Name = "lbl_Digital_Inputs"
        resources.ApplyResources(Me.lbl_Help, "lbl_Help")
        Me.lbl_Help.Name = "lbl_Help"
        Me.pg_CylinderSettings.BackColor = System.Drawing.Color.LightGray
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_reset_passwort)
        Me.pg_CylinderSettings.Controls.Add(Me.tb_r_p)
        Me.pg_CylinderSettings.Controls.Add(Me.Label69)
        Me.pg_CylinderSettings.Controls.Add(Me.Label68)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_G_Ubersetzung_Motor_Geber2)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_G_Ubersetzung_Motor_Geber1)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_special_password)
        Me.pg_CylinderSettings.Controls.Add(Me.tb_s_p)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Bremsenwiderstand_Chopper)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Bremsenwiderstand_Leistung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Bremsenwiderstand_Wert)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Geber_Motor_Untersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Geber_Motor_Uebersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_max_Pos_Offset)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_min_Pos_Offset)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Rotation_A_B)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_G_Untersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_G_Uebersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_SpeicherMode)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Motor_Parameteridentifikation)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Stator_Widerstand)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Motorschaltung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_cos_phi)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Nennleistung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Nennspannung)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Nennstrom)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Nenndrehzahl)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_M_Nennfrequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_Drehmoment)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_max_Frequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_min_Frequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_max_Pos)
        Me.pg_CylinderSettings.Controls.Add(Me.txt_IW_ParA_min_Pos)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_Bremsenwiderstand_Chopper)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_Bremsenwiderstand_Leistung)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_Bremsen_Widerstand_Leistung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_Bremsenwiderstand_Wert)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_Bremsen_Widerstand_Wert)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_Geber_Motor_Untersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_Geber_Motor_Uebersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_off_abs_max_pos)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_max_Pos_Offeset)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_off_abs_min_pos)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_min_Pos_offset)
        Me.pg_CylinderSettings.Controls.Add(Me.cbo_ParA_Rotation_A_B)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_Rotation_A_B)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_G_Untersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_G_Uebersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_G_Untersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_G_Uebersetzung)
        Me.pg_CylinderSettings.Controls.Add(Me.gb_AdditionalFunctions)
        Me.pg_CylinderSettings.Controls.Add(Me.cbt_WelletraSett_Cancel)
        Me.pg_CylinderSettings.Controls.Add(Me.cbt_WelletraSett_Send)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_CylinderSettings)
        Me.pg_CylinderSettings.Controls.Add(Me.cbo_ParA_Motor_Parameteridentifikation)
        Me.pg_CylinderSettings.Controls.Add(Me.cbo_ParA_M_Motorschaltung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_SpeicherMode)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_Stator_Widerstand)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_cos_phi)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_Nennleistung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_Nennspannung)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_Nennstrom)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_Nenndrehzahl)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_M_Nennfrequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_Drehmoment)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_max_Frequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_min_Frequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_max_Pos)
        Me.pg_CylinderSettings.Controls.Add(Me.nud_ParA_min_Pos)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_SpeicherMode)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_Motor_Parameteridentifikation)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Nennspannung)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Stator_Widerstand)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Motorschaltung)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_cos_phi)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Nennleistung)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Nennstrom)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Nenndrehzahl)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_M_Nennfrequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_Drehmoment)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_max_Frequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_min_Frequenz)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_max_Pos)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_min_Pos)
        Me.pg_CylinderSettings.Controls.Add(Me.ShapeContainer1)
        Me.pg_CylinderSettings.Controls.Add(Me.lbl_ParA_Bremsen_Widerstand_Chopper)
        resources.ApplyResources(Me.pg_CylinderSettings, "pg_CylinderSettings")
        Me.pg_CylinderSettings.Name = "pg_CylinderSettings"
        Me.ToolTip1.SetToolTip(Me.pg_CylinderSettings, resources.GetString("pg_CylinderSettings.ToolTip"))
        resources.ApplyResources(Me.lbl_reset_passwort, "lbl_reset_passwort")
        Me.lbl_reset_passwort.Name = "lbl_reset_passwort"
        Me.tb_r_p.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_r_p, "tb_r_p")
        Me.tb_r_p.Name = "tb_r_p"
        Me.tb_r_p.ReadOnly = True
        Me.tb_r_p.ShortcutsEnabled = False
        Me.tb_r_p.TabStop = False
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.Name = "Label69"
        Me.ToolTip1.SetToolTip(Me.Label69, resources.GetString("Label69.ToolTip"))
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.Name = "Label68"
        Me.ToolTip1.SetToolTip(Me.Label68, resources.GetString("Label68.ToolTip"))
        resources.ApplyResources(Me.lbl_ParA_G_Ubersetzung_Motor_Geber2, "lbl_ParA_G_Ubersetzung_Motor_Geber2")
        Me.lbl_ParA_G_Ubersetzung_Motor_Geber2.Name = "lbl_ParA_G_Ubersetzung_Motor_Geber2"
        resources.ApplyResources(Me.lbl_ParA_G_Ubersetzung_Motor_Geber1, "lbl_ParA_G_Ubersetzung_Motor_Geber1")
        Me.lbl_ParA_G_Ubersetzung_Motor_Geber1.Name = "lbl_ParA_G_Ubersetzung_Motor_Geber1"
        resources.ApplyResources(Me.lbl_special_password, "lbl_special_password")
        Me.lbl_special_password.Name = "lbl_special_password"
        Me.tb_s_p.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_s_p, "tb_s_p")
        Me.tb_s_p.Name = "tb_s_p"
        Me.tb_s_p.ReadOnly = True
        Me.tb_s_p.ShortcutsEnabled = False
        Me.tb_s_p.TabStop = False
        Me.txt_IW_ParA_Bremsenwiderstand_Chopper.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_Bremsenwiderstand_Chopper, "txt_IW_ParA_Bremsenwiderstand_Chopper")
        Me.txt_IW_ParA_Bremsenwiderstand_Chopper.Name = "txt_IW_ParA_Bremsenwiderstand_Chopper"
        Me.txt_IW_ParA_Bremsenwiderstand_Chopper.ReadOnly = True
        Me.txt_IW_ParA_Bremsenwiderstand_Chopper.ShortcutsEnabled = False
        Me.txt_IW_ParA_Bremsenwiderstand_Chopper.TabStop = False
        Me.txt_IW_ParA_Bremsenwiderstand_Leistung.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_Bremsenwiderstand_Leistung, "txt_IW_ParA_Bremsenwiderstand_Leistung")
        Me.txt_IW_ParA_Bremsenwiderstand_Leistung.Name = "txt_IW_ParA_Bremsenwiderstand_Leistung"
        Me.txt_IW_ParA_Bremsenwiderstand_Leistung.ReadOnly = True
    End Sub

End Class
