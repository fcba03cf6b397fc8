Partial Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeBusPage()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_WelletraTool))
        Me.tb_Bus_SW_B13.Name = "tb_Bus_SW_B13"
        Me.tb_Bus_SW_B13.ReadOnly = True
        Me.tb_Bus_SW_B13.ShortcutsEnabled = False
        Me.tb_Bus_SW_B13.TabStop = False
        '
        'tb_Bus_SW_B12
        '
        Me.tb_Bus_SW_B12.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B12, "tb_Bus_SW_B12")
        Me.tb_Bus_SW_B12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B12.Name = "tb_Bus_SW_B12"
        Me.tb_Bus_SW_B12.ReadOnly = True
        Me.tb_Bus_SW_B12.ShortcutsEnabled = False
        Me.tb_Bus_SW_B12.TabStop = False
        '
        'tb_Bus_SW_B11
        '
        Me.tb_Bus_SW_B11.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B11, "tb_Bus_SW_B11")
        Me.tb_Bus_SW_B11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B11.Name = "tb_Bus_SW_B11"
        Me.tb_Bus_SW_B11.ReadOnly = True
        Me.tb_Bus_SW_B11.ShortcutsEnabled = False
        Me.tb_Bus_SW_B11.TabStop = False
        '
        'tb_Bus_SW_B10
        '
        Me.tb_Bus_SW_B10.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B10, "tb_Bus_SW_B10")
        Me.tb_Bus_SW_B10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B10.Name = "tb_Bus_SW_B10"
        Me.tb_Bus_SW_B10.ReadOnly = True
        Me.tb_Bus_SW_B10.ShortcutsEnabled = False
        Me.tb_Bus_SW_B10.TabStop = False
        '
        'tb_Bus_SW_B9
        '
        Me.tb_Bus_SW_B9.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B9, "tb_Bus_SW_B9")
        Me.tb_Bus_SW_B9.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B9.Name = "tb_Bus_SW_B9"
        Me.tb_Bus_SW_B9.ReadOnly = True
        Me.tb_Bus_SW_B9.ShortcutsEnabled = False
        Me.tb_Bus_SW_B9.TabStop = False
        '
        'tb_Bus_SW_B8
        '
        Me.tb_Bus_SW_B8.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B8, "tb_Bus_SW_B8")
        Me.tb_Bus_SW_B8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B8.Name = "tb_Bus_SW_B8"
        Me.tb_Bus_SW_B8.ReadOnly = True
        Me.tb_Bus_SW_B8.ShortcutsEnabled = False
        Me.tb_Bus_SW_B8.TabStop = False
        '
        'tb_Bus_SW_B7
        '
        Me.tb_Bus_SW_B7.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B7, "tb_Bus_SW_B7")
        Me.tb_Bus_SW_B7.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B7.Name = "tb_Bus_SW_B7"
        Me.tb_Bus_SW_B7.ReadOnly = True
        Me.tb_Bus_SW_B7.ShortcutsEnabled = False
        Me.tb_Bus_SW_B7.TabStop = False
        '
        'tb_Bus_SW_B6
        '
        Me.tb_Bus_SW_B6.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B6, "tb_Bus_SW_B6")
        Me.tb_Bus_SW_B6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B6.Name = "tb_Bus_SW_B6"
        Me.tb_Bus_SW_B6.ReadOnly = True
        Me.tb_Bus_SW_B6.ShortcutsEnabled = False
        Me.tb_Bus_SW_B6.TabStop = False
        '
        'tb_Bus_SW_B5
        '
        Me.tb_Bus_SW_B5.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B5, "tb_Bus_SW_B5")
        Me.tb_Bus_SW_B5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B5.Name = "tb_Bus_SW_B5"
        Me.tb_Bus_SW_B5.ReadOnly = True
        Me.tb_Bus_SW_B5.ShortcutsEnabled = False
        Me.tb_Bus_SW_B5.TabStop = False
        '
        'tb_Bus_SW_B4
        '
        Me.tb_Bus_SW_B4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B4, "tb_Bus_SW_B4")
        Me.tb_Bus_SW_B4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B4.Name = "tb_Bus_SW_B4"
        Me.tb_Bus_SW_B4.ReadOnly = True
        Me.tb_Bus_SW_B4.ShortcutsEnabled = False
        Me.tb_Bus_SW_B4.TabStop = False
        '
        'tb_Bus_SW_B3
        '
        Me.tb_Bus_SW_B3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B3, "tb_Bus_SW_B3")
        Me.tb_Bus_SW_B3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B3.Name = "tb_Bus_SW_B3"
        Me.tb_Bus_SW_B3.ReadOnly = True
        Me.tb_Bus_SW_B3.ShortcutsEnabled = False
        Me.tb_Bus_SW_B3.TabStop = False
        '
        'tb_Bus_SW_B2
        '
        Me.tb_Bus_SW_B2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B2, "tb_Bus_SW_B2")
        Me.tb_Bus_SW_B2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B2.Name = "tb_Bus_SW_B2"
        Me.tb_Bus_SW_B2.ReadOnly = True
        Me.tb_Bus_SW_B2.ShortcutsEnabled = False
        Me.tb_Bus_SW_B2.TabStop = False
        '
        'tb_Bus_SW_B1
        '
        Me.tb_Bus_SW_B1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B1, "tb_Bus_SW_B1")
        Me.tb_Bus_SW_B1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B1.Name = "tb_Bus_SW_B1"
        Me.tb_Bus_SW_B1.ReadOnly = True
        Me.tb_Bus_SW_B1.ShortcutsEnabled = False
        Me.tb_Bus_SW_B1.TabStop = False
        '
        'tb_Bus_SW_B0
        '
        Me.tb_Bus_SW_B0.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_SW_B0, "tb_Bus_SW_B0")
        Me.tb_Bus_SW_B0.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_SW_B0.Name = "tb_Bus_SW_B0"
        Me.tb_Bus_SW_B0.ReadOnly = True
        Me.tb_Bus_SW_B0.ShortcutsEnabled = False
        Me.tb_Bus_SW_B0.TabStop = False
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.Name = "Label114"
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.Name = "Label115"
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.Name = "Label116"
        '
        'Label117
        '
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.Name = "Label117"
        '
        'Label118
        '
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.Name = "Label118"
        '
        'Label119
        '
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.Name = "Label119"
        '
        'Label120
        '
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.Name = "Label120"
        '
        'Label121
        '
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.Name = "Label121"
        '
        'Label122
        '
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.Name = "Label122"
        '
        'Label123
        '
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.Name = "Label123"
        '
        'Label124
        '
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.Name = "Label124"
        '
        'Label125
        '
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.Name = "Label125"
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.Name = "Label126"
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.Name = "Label127"
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.Name = "Label128"
        '
        'Label129
        '
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.Name = "Label129"
        '
        'tb_Bus_CW_B15
        '
        Me.tb_Bus_CW_B15.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B15, "tb_Bus_CW_B15")
        Me.tb_Bus_CW_B15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B15.Name = "tb_Bus_CW_B15"
        Me.tb_Bus_CW_B15.ReadOnly = True
        Me.tb_Bus_CW_B15.ShortcutsEnabled = False
        Me.tb_Bus_CW_B15.TabStop = False
        '
        'tb_Bus_CW_B14
        '
        Me.tb_Bus_CW_B14.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B14, "tb_Bus_CW_B14")
        Me.tb_Bus_CW_B14.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B14.Name = "tb_Bus_CW_B14"
        Me.tb_Bus_CW_B14.ReadOnly = True
        Me.tb_Bus_CW_B14.ShortcutsEnabled = False
        Me.tb_Bus_CW_B14.TabStop = False
        '
        'tb_Bus_CW_B13
        '
        Me.tb_Bus_CW_B13.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B13, "tb_Bus_CW_B13")
        Me.tb_Bus_CW_B13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B13.Name = "tb_Bus_CW_B13"
        Me.tb_Bus_CW_B13.ReadOnly = True
        Me.tb_Bus_CW_B13.ShortcutsEnabled = False
        Me.tb_Bus_CW_B13.TabStop = False
        '
        'tb_Bus_CW_B12
        '
        Me.tb_Bus_CW_B12.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B12, "tb_Bus_CW_B12")
        Me.tb_Bus_CW_B12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B12.Name = "tb_Bus_CW_B12"
        Me.tb_Bus_CW_B12.ReadOnly = True
        Me.tb_Bus_CW_B12.ShortcutsEnabled = False
        Me.tb_Bus_CW_B12.TabStop = False
        '
        'tb_Bus_CW_B11
        '
        Me.tb_Bus_CW_B11.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B11, "tb_Bus_CW_B11")
        Me.tb_Bus_CW_B11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B11.Name = "tb_Bus_CW_B11"
        Me.tb_Bus_CW_B11.ReadOnly = True
        Me.tb_Bus_CW_B11.ShortcutsEnabled = False
        Me.tb_Bus_CW_B11.TabStop = False
        '
        'tb_Bus_CW_B10
        '
        Me.tb_Bus_CW_B10.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B10, "tb_Bus_CW_B10")
        Me.tb_Bus_CW_B10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B10.Name = "tb_Bus_CW_B10"
        Me.tb_Bus_CW_B10.ReadOnly = True
        Me.tb_Bus_CW_B10.ShortcutsEnabled = False
        Me.tb_Bus_CW_B10.TabStop = False
        '
        'tb_Bus_CW_B9
        '
        Me.tb_Bus_CW_B9.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B9, "tb_Bus_CW_B9")
        Me.tb_Bus_CW_B9.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B9.Name = "tb_Bus_CW_B9"
        Me.tb_Bus_CW_B9.ReadOnly = True
        Me.tb_Bus_CW_B9.ShortcutsEnabled = False
        Me.tb_Bus_CW_B9.TabStop = False
        '
        'tb_Bus_CW_B8
        '
        Me.tb_Bus_CW_B8.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B8, "tb_Bus_CW_B8")
        Me.tb_Bus_CW_B8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B8.Name = "tb_Bus_CW_B8"
        Me.tb_Bus_CW_B8.ReadOnly = True
        Me.tb_Bus_CW_B8.ShortcutsEnabled = False
        Me.tb_Bus_CW_B8.TabStop = False
        '
        'tb_Bus_CW_B7
        '
        Me.tb_Bus_CW_B7.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B7, "tb_Bus_CW_B7")
        Me.tb_Bus_CW_B7.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B7.Name = "tb_Bus_CW_B7"
        Me.tb_Bus_CW_B7.ReadOnly = True
        Me.tb_Bus_CW_B7.ShortcutsEnabled = False
        Me.tb_Bus_CW_B7.TabStop = False
        '
        'tb_Bus_CW_B6
        '
        Me.tb_Bus_CW_B6.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B6, "tb_Bus_CW_B6")
        Me.tb_Bus_CW_B6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B6.Name = "tb_Bus_CW_B6"
        Me.tb_Bus_CW_B6.ReadOnly = True
        Me.tb_Bus_CW_B6.ShortcutsEnabled = False
        Me.tb_Bus_CW_B6.TabStop = False
        '
        'tb_Bus_CW_B5
        '
        Me.tb_Bus_CW_B5.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B5, "tb_Bus_CW_B5")
        Me.tb_Bus_CW_B5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B5.Name = "tb_Bus_CW_B5"
        Me.tb_Bus_CW_B5.ReadOnly = True
        Me.tb_Bus_CW_B5.ShortcutsEnabled = False
        Me.tb_Bus_CW_B5.TabStop = False
        '
        'tb_Bus_CW_B4
        '
        Me.tb_Bus_CW_B4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B4, "tb_Bus_CW_B4")
        Me.tb_Bus_CW_B4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B4.Name = "tb_Bus_CW_B4"
        Me.tb_Bus_CW_B4.ReadOnly = True
        Me.tb_Bus_CW_B4.ShortcutsEnabled = False
        Me.tb_Bus_CW_B4.TabStop = False
        '
        'tb_Bus_CW_B3
        '
        Me.tb_Bus_CW_B3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B3, "tb_Bus_CW_B3")
        Me.tb_Bus_CW_B3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B3.Name = "tb_Bus_CW_B3"
        Me.tb_Bus_CW_B3.ReadOnly = True
        Me.tb_Bus_CW_B3.ShortcutsEnabled = False
        Me.tb_Bus_CW_B3.TabStop = False
        '
        'tb_Bus_CW_B2
        '
        Me.tb_Bus_CW_B2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B2, "tb_Bus_CW_B2")
        Me.tb_Bus_CW_B2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B2.Name = "tb_Bus_CW_B2"
        Me.tb_Bus_CW_B2.ReadOnly = True
        Me.tb_Bus_CW_B2.ShortcutsEnabled = False
        Me.tb_Bus_CW_B2.TabStop = False
        '
        'tb_Bus_CW_B1
        '
        Me.tb_Bus_CW_B1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B1, "tb_Bus_CW_B1")
        Me.tb_Bus_CW_B1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B1.Name = "tb_Bus_CW_B1"
        Me.tb_Bus_CW_B1.ReadOnly = True
        Me.tb_Bus_CW_B1.ShortcutsEnabled = False
        Me.tb_Bus_CW_B1.TabStop = False
        '
        'tb_Bus_CW_B0
        '
        Me.tb_Bus_CW_B0.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_CW_B0, "tb_Bus_CW_B0")
        Me.tb_Bus_CW_B0.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_CW_B0.Name = "tb_Bus_CW_B0"
        Me.tb_Bus_CW_B0.ReadOnly = True
        Me.tb_Bus_CW_B0.ShortcutsEnabled = False
        Me.tb_Bus_CW_B0.TabStop = False
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.Name = "Label110"
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.Name = "Label111"
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.Name = "Label112"
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.Name = "Label113"
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.Name = "Label106"
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.Name = "Label107"
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.Name = "Label108"
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.Name = "Label109"
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.Name = "Label102"
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.Name = "Label103"
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.Name = "Label104"
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.Name = "Label105"
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.Name = "Label101"
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.Name = "Label100"
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.Name = "Label99"
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.Name = "Label98"
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.Name = "Label94"
        '
        'tb_bus_actual_val3
        '
        Me.tb_bus_actual_val3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_bus_actual_val3, "tb_bus_actual_val3")
        Me.tb_bus_actual_val3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_bus_actual_val3.Name = "tb_bus_actual_val3"
        Me.tb_bus_actual_val3.ReadOnly = True
        Me.tb_bus_actual_val3.ShortcutsEnabled = False
        Me.tb_bus_actual_val3.TabStop = False
        '
        'tb_bus_actual_val2
        '
        Me.tb_bus_actual_val2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_bus_actual_val2, "tb_bus_actual_val2")
        Me.tb_bus_actual_val2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_bus_actual_val2.Name = "tb_bus_actual_val2"
        Me.tb_bus_actual_val2.ReadOnly = True
        Me.tb_bus_actual_val2.ShortcutsEnabled = False
        Me.tb_bus_actual_val2.TabStop = False
        '
        'tb_bus_actual_val1
        '
        Me.tb_bus_actual_val1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_bus_actual_val1, "tb_bus_actual_val1")
        Me.tb_bus_actual_val1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_bus_actual_val1.Name = "tb_bus_actual_val1"
        Me.tb_bus_actual_val1.ReadOnly = True
        Me.tb_bus_actual_val1.ShortcutsEnabled = False
        Me.tb_bus_actual_val1.TabStop = False
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.Name = "Label95"
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.Name = "Label96"
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.Name = "Label97"
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.Name = "Label93"
        '
        'tb_bus_Setpoint3
        '
        Me.tb_bus_Setpoint3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_bus_Setpoint3, "tb_bus_Setpoint3")
        Me.tb_bus_Setpoint3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_bus_Setpoint3.Name = "tb_bus_Setpoint3"
        Me.tb_bus_Setpoint3.ReadOnly = True
        Me.tb_bus_Setpoint3.ShortcutsEnabled = False
        Me.tb_bus_Setpoint3.TabStop = False
        '
        'tb_bus_Setpoint2
        '
        Me.tb_bus_Setpoint2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_bus_Setpoint2, "tb_bus_Setpoint2")
        Me.tb_bus_Setpoint2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_bus_Setpoint2.Name = "tb_bus_Setpoint2"
        Me.tb_bus_Setpoint2.ReadOnly = True
        Me.tb_bus_Setpoint2.ShortcutsEnabled = False
        Me.tb_bus_Setpoint2.TabStop = False
        '
        'tb_bus_Setpoint1
        '
        Me.tb_bus_Setpoint1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_bus_Setpoint1, "tb_bus_Setpoint1")
        Me.tb_bus_Setpoint1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_bus_Setpoint1.Name = "tb_bus_Setpoint1"
        Me.tb_bus_Setpoint1.ReadOnly = True
        Me.tb_bus_Setpoint1.ShortcutsEnabled = False
        Me.tb_bus_Setpoint1.TabStop = False
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.Name = "Label92"
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.Name = "Label91"
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.Name = "Label90"
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.Name = "Label89"
        '
        'cb_IW_Source_Controlword
        '
        Me.cb_IW_Source_Controlword.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb_IW_Source_Controlword.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cb_IW_Source_Controlword.FormattingEnabled = True
        Me.cb_IW_Source_Controlword.Items.AddRange(New Object() {resources.GetString("cb_IW_Source_Controlword.Items"), resources.GetString("cb_IW_Source_Controlword.Items1"), resources.GetString("cb_IW_Source_Controlword.Items2"), resources.GetString("cb_IW_Source_Controlword.Items3"), resources.GetString("cb_IW_Source_Controlword.Items4"), resources.GetString("cb_IW_Source_Controlword.Items5"), resources.GetString("cb_IW_Source_Controlword.Items6"), resources.GetString("cb_IW_Source_Controlword.Items7"), resources.GetString("cb_IW_Source_Controlword.Items8"), resources.GetString("cb_IW_Source_Controlword.Items9"), resources.GetString("cb_IW_Source_Controlword.Items10")})
        resources.ApplyResources(Me.cb_IW_Source_Controlword, "cb_IW_Source_Controlword")
        Me.cb_IW_Source_Controlword.Name = "cb_IW_Source_Controlword"
        '
        'cb_Source_Controlword
        '
        Me.cb_Source_Controlword.FormattingEnabled = True
        Me.cb_Source_Controlword.Items.AddRange(New Object() {resources.GetString("cb_Source_Controlword.Items"), resources.GetString("cb_Source_Controlword.Items1"), resources.GetString("cb_Source_Controlword.Items2"), resources.GetString("cb_Source_Controlword.Items3"), resources.GetString("cb_Source_Controlword.Items4"), resources.GetString("cb_Source_Controlword.Items5"), resources.GetString("cb_Source_Controlword.Items6"), resources.GetString("cb_Source_Controlword.Items7"), resources.GetString("cb_Source_Controlword.Items8"), resources.GetString("cb_Source_Controlword.Items9"), resources.GetString("cb_Source_Controlword.Items10")})
        resources.ApplyResources(Me.cb_Source_Controlword, "cb_Source_Controlword")
        Me.cb_Source_Controlword.Name = "cb_Source_Controlword"
        '
        'cbt_BusPara_Cancel
        '
        resources.ApplyResources(Me.cbt_BusPara_Cancel, "cbt_BusPara_Cancel")
        Me.cbt_BusPara_Cancel.Name = "cbt_BusPara_Cancel"
        Me.ToolTip1.SetToolTip(Me.cbt_BusPara_Cancel, resources.GetString("cbt_BusPara_Cancel.ToolTip"))
        Me.cbt_BusPara_Cancel.UseVisualStyleBackColor = True
        '
        'cbt_BusPara_Send
        '
        resources.ApplyResources(Me.cbt_BusPara_Send, "cbt_BusPara_Send")
        Me.cbt_BusPara_Send.Name = "cbt_BusPara_Send"
        Me.ToolTip1.SetToolTip(Me.cbt_BusPara_Send, resources.GetString("cbt_BusPara_Send.ToolTip"))
        Me.cbt_BusPara_Send.UseVisualStyleBackColor = True
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.Name = "Label86"
        '
        'nud_PME_Parameter_Faktor_BP
        '
        Me.nud_PME_Parameter_Faktor_BP.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.nud_PME_Parameter_Faktor_BP, "nud_PME_Parameter_Faktor_BP")
        Me.nud_PME_Parameter_Faktor_BP.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nud_PME_Parameter_Faktor_BP.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_PME_Parameter_Faktor_BP.Name = "nud_PME_Parameter_Faktor_BP"
        Me.nud_PME_Parameter_Faktor_BP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.Name = "Label87"
        '
        'txt_IW_Parameter_Wert_BP
        '
        Me.txt_IW_Parameter_Wert_BP.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_Parameter_Wert_BP, "txt_IW_Parameter_Wert_BP")
        Me.txt_IW_Parameter_Wert_BP.Name = "txt_IW_Parameter_Wert_BP"
        Me.txt_IW_Parameter_Wert_BP.ReadOnly = True
        Me.txt_IW_Parameter_Wert_BP.ShortcutsEnabled = False
        Me.txt_IW_Parameter_Wert_BP.TabStop = False
        '
        'nud_PME_Parameter_Subadresse_BP
        '
        Me.nud_PME_Parameter_Subadresse_BP.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.nud_PME_Parameter_Subadresse_BP, "nud_PME_Parameter_Subadresse_BP")
        Me.nud_PME_Parameter_Subadresse_BP.Name = "nud_PME_Parameter_Subadresse_BP"
        '
        'nud_PME_Parameter_Adresse_BP
        '
        Me.nud_PME_Parameter_Adresse_BP.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.nud_PME_Parameter_Adresse_BP, "nud_PME_Parameter_Adresse_BP")
        Me.nud_PME_Parameter_Adresse_BP.Maximum = New Decimal(New Integer() {799, 0, 0, 0})
        Me.nud_PME_Parameter_Adresse_BP.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_PME_Parameter_Adresse_BP.Name = "nud_PME_Parameter_Adresse_BP"
        Me.nud_PME_Parameter_Adresse_BP.Value = New Decimal(New Integer() {736, 0, 0, 0})
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.Name = "Label88"
        '
        'tb_Bus_Unit_Status_Digital_Inputs
        '
        Me.tb_Bus_Unit_Status_Digital_Inputs.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_Unit_Status_Digital_Inputs, "tb_Bus_Unit_Status_Digital_Inputs")
        Me.tb_Bus_Unit_Status_Digital_Inputs.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_Unit_Status_Digital_Inputs.Name = "tb_Bus_Unit_Status_Digital_Inputs"
        Me.tb_Bus_Unit_Status_Digital_Inputs.ReadOnly = True
        Me.tb_Bus_Unit_Status_Digital_Inputs.ShortcutsEnabled = False
        Me.tb_Bus_Unit_Status_Digital_Inputs.TabStop = False
        '
        'tb_Bus_Unit_Status
        '
        Me.tb_Bus_Unit_Status.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_Unit_Status, "tb_Bus_Unit_Status")
        Me.tb_Bus_Unit_Status.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_Unit_Status.Name = "tb_Bus_Unit_Status"
        Me.tb_Bus_Unit_Status.ReadOnly = True
        Me.tb_Bus_Unit_Status.ShortcutsEnabled = False
        Me.tb_Bus_Unit_Status.TabStop = False
        '
        'tb_Bus_last_Fault
        '
        Me.tb_Bus_last_Fault.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_last_Fault, "tb_Bus_last_Fault")
        Me.tb_Bus_last_Fault.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_last_Fault.Name = "tb_Bus_last_Fault"
        Me.tb_Bus_last_Fault.ReadOnly = True
        Me.tb_Bus_last_Fault.ShortcutsEnabled = False
        Me.tb_Bus_last_Fault.TabStop = False
        '
        'tb_Bus_Actual_Fault
        '
        Me.tb_Bus_Actual_Fault.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tb_Bus_Actual_Fault, "tb_Bus_Actual_Fault")
        Me.tb_Bus_Actual_Fault.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tb_Bus_Actual_Fault.Name = "tb_Bus_Actual_Fault"
        Me.tb_Bus_Actual_Fault.ReadOnly = True
        Me.tb_Bus_Actual_Fault.ShortcutsEnabled = False
        Me.tb_Bus_Actual_Fault.TabStop = False
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.Name = "Label85"
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.Name = "Label84"
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.Name = "Label83"
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.Name = "Label82"
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.Name = "Label81"
        '
        'txt_IW_ParA_SpeicherMode_BP
        '
        Me.txt_IW_ParA_SpeicherMode_BP.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txt_IW_ParA_SpeicherMode_BP, "txt_IW_ParA_SpeicherMode_BP")
        Me.txt_IW_ParA_SpeicherMode_BP.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.txt_IW_ParA_SpeicherMode_BP.Name = "txt_IW_ParA_SpeicherMode_BP"
        Me.txt_IW_ParA_SpeicherMode_BP.ReadOnly = True
        Me.txt_IW_ParA_SpeicherMode_BP.ShortcutsEnabled = False
        Me.txt_IW_ParA_SpeicherMode_BP.TabStop = False
        '
        'nud_ParA_SpeicherMode_BP
        '
        resources.ApplyResources(Me.nud_ParA_SpeicherMode_BP, "nud_ParA_SpeicherMode_BP")
        Me.nud_ParA_SpeicherMode_BP.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_ParA_SpeicherMode_BP.Name = "nud_ParA_SpeicherMode_BP"
        Me.nud_ParA_SpeicherMode_BP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.Name = "Label80"
        '
        'cb_IW_Function_Statusword_Bit13
        '
        Me.cb_IW_Function_Statusword_Bit13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb_IW_Function_Statusword_Bit13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cb_IW_Function_Statusword_Bit13.FormattingEnabled = True
        Me.cb_IW_Function_Statusword_Bit13.Items.AddRange(New Object() {resources.GetString("cb_IW_Function_Statusword_Bit13.Items"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items1"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items2"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items3"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items4"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items5"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items6"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items7"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items8"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items9"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items10"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items11"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items12"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items13"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items14"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items15"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items16"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items17"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items18"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items19"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items20"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items21"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items22"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items23"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items24"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items25"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items26"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items27"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items28"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items29"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items30"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items31"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items32"), resources.GetString("cb_IW_Function_Statusword_Bit13.Items33")})
        resources.ApplyResources(Me.cb_IW_Function_Statusword_Bit13, "cb_IW_Function_Statusword_Bit13")
        Me.cb_IW_Function_Statusword_Bit13.Name = "cb_IW_Function_Statusword_Bit13"
        '
        'cb_Function_Statusword_Bit13
        '
        Me.cb_Function_Statusword_Bit13.FormattingEnabled = True
        Me.cb_Function_Statusword_Bit13.Items.AddRange(New Object() {resources.GetString("cb_Function_Statusword_Bit13.Items"), resources.GetString("cb_Function_Statusword_Bit13.Items1"), resources.GetString("cb_Function_Statusword_Bit13.Items2"), resources.GetString("cb_Function_Statusword_Bit13.Items3"), resources.GetString("cb_Function_Statusword_Bit13.Items4"), resources.GetString("cb_Function_Statusword_Bit13.Items5"), resources.GetString("cb_Function_Statusword_Bit13.Items6"), resources.GetString("cb_Function_Statusword_Bit13.Items7"), resources.GetString("cb_Function_Statusword_Bit13.Items8"), resources.GetString("cb_Function_Statusword_Bit13.Items9"), resources.GetString("cb_Function_Statusword_Bit13.Items10"), resources.GetString("cb_Function_Statusword_Bit13.Items11"), resources.GetString("cb_Function_Statusword_Bit13.Items12"), resources.GetString("cb_Function_Statusword_Bit13.Items13"), resources.GetString("cb_Function_Statusword_Bit13.Items14"), resources.GetString("cb_Function_Statusword_Bit13.Items15"), resources.GetString("cb_Function_Statusword_Bit13.Items16"), resources.GetString("cb_Function_Statusword_Bit13.Items17"), resources.GetString("cb_Function_Statusword_Bit13.Items18"), resources.GetString("cb_Function_Statusword_Bit13.Items19"), resources.GetString("cb_Function_Statusword_Bit13.Items20"), resources.GetString("cb_Function_Statusword_Bit13.Items21"), resources.GetString("cb_Function_Statusword_Bit13.Items22"), resources.GetString("cb_Function_Statusword_Bit13.Items23"), resources.GetString("cb_Function_Statusword_Bit13.Items24"), resources.GetString("cb_Function_Statusword_Bit13.Items25"), resources.GetString("cb_Function_Statusword_Bit13.Items26"), resources.GetString("cb_Function_Statusword_Bit13.Items27"), resources.GetString("cb_Function_Statusword_Bit13.Items28"), resources.GetString("cb_Function_Statusword_Bit13.Items29"), resources.GetString("cb_Function_Statusword_Bit13.Items30"), resources.GetString("cb_Function_Statusword_Bit13.Items31"), resources.GetString("cb_Function_Statusword_Bit13.Items32"), resources.GetString("cb_Function_Statusword_Bit13.Items33")})
        resources.ApplyResources(Me.cb_Function_Statusword_Bit13, "cb_Function_Statusword_Bit13")
        Me.cb_Function_Statusword_Bit13.Name = "cb_Function_Statusword_Bit13"
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.Name = "Label79"
        '
        'cb_IW_Function_Statusword_Bit10
        '
        Me.cb_IW_Function_Statusword_Bit10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb_IW_Function_Statusword_Bit10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cb_IW_Function_Statusword_Bit10.FormattingEnabled = True
        Me.cb_IW_Function_Statusword_Bit10.Items.AddRange(New Object() {resources.GetString("cb_IW_Function_Statusword_Bit10.Items"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items1"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items2"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items3"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items4"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items5"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items6"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items7"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items8"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items9"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items10"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items11"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items12"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items13"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items14"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items15"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items16"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items17"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items18"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items19"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items20"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items21"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items22"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items23"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items24"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items25"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items26"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items27"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items28"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items29"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items30"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items31"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items32"), resources.GetString("cb_IW_Function_Statusword_Bit10.Items33")})
        resources.ApplyResources(Me.cb_IW_Function_Statusword_Bit10, "cb_IW_Function_Statusword_Bit10")
        Me.cb_IW_Function_Statusword_Bit10.Name = "cb_IW_Function_Statusword_Bit10"
        '
        'cb_Function_Statusword_Bit10
        '
        Me.cb_Function_Statusword_Bit10.FormattingEnabled = True
        Me.cb_Function_Statusword_Bit10.Items.AddRange(New Object() {resources.GetString("cb_Function_Statusword_Bit10.Items"), resources.GetString("cb_Function_Statusword_Bit10.Items1"), resources.GetString("cb_Function_Statusword_Bit10.Items2"), resources.GetString("cb_Function_Statusword_Bit10.Items3"), resources.GetString("cb_Function_Statusword_Bit10.Items4"), resources.GetString("cb_Function_Statusword_Bit10.Items5"), resources.GetString("cb_Function_Statusword_Bit10.Items6"), resources.GetString("cb_Function_Statusword_Bit10.Items7"), resources.GetString("cb_Function_Statusword_Bit10.Items8"), resources.GetString("cb_Function_Statusword_Bit10.Items9"), resources.GetString("cb_Function_Statusword_Bit10.Items10"), resources.GetString("cb_Function_Statusword_Bit10.Items11"), resources.GetString("cb_Function_Statusword_Bit10.Items12"), resources.GetString("cb_Function_Statusword_Bit10.Items13"), resources.GetString("cb_Function_Statusword_Bit10.Items14"), resources.GetString("cb_Function_Statusword_Bit10.Items15"), resources.GetString("cb_Function_Statusword_Bit10.Items16"), resources.GetString("cb_Function_Statusword_Bit10.Items17"), resources.GetString("cb_Function_Statusword_Bit10.Items18"), resources.GetString("cb_Function_Statusword_Bit10.Items19"), resources.GetString("cb_Function_Statusword_Bit10.Items20"), resources.GetString("cb_Function_Statusword_Bit10.Items21"), resources.GetString("cb_Function_Statusword_Bit10.Items22"), resources.GetString("cb_Function_Statusword_Bit10.Items23"), resources.GetString("cb_Function_Statusword_Bit10.Items24"), resources.GetString("cb_Function_Statusword_Bit10.Items25"), resources.GetString("cb_Function_Statusword_Bit10.Items26"), resources.GetString("cb_Function_Statusword_Bit10.Items27"), resources.GetString("cb_Function_Statusword_Bit10.Items28"), resources.GetString("cb_Function_Statusword_Bit10.Items29"), resources.GetString("cb_Function_Statusword_Bit10.Items30"), resources.GetString("cb_Function_Statusword_Bit10.Items31"), resources.GetString("cb_Function_Statusword_Bit10.Items32"), resources.GetString("cb_Function_Statusword_Bit10.Items33")})
        resources.ApplyResources(Me.cb_Function_Statusword_Bit10, "cb_Function_Statusword_Bit10")
        Me.cb_Function_Statusword_Bit10.Name = "cb_Function_Statusword_Bit10"
        '
        'lbl_Bus_BaudRate
        '
        resources.ApplyResources(Me.lbl_Bus_BaudRate, "lbl_Bus_BaudRate")
        Me.lbl_Bus_BaudRate.Name = "lbl_Bus_BaudRate"
        '
        'cb_IW_Bus_BaudRate
        '
        Me.cb_IW_Bus_BaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb_IW_Bus_BaudRate.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cb_IW_Bus_BaudRate.FormattingEnabled = True
        Me.cb_IW_Bus_BaudRate.Items.AddRange(New Object() {resources.GetString("cb_IW_Bus_BaudRate.Items"), resources.GetString("cb_IW_Bus_BaudRate.Items1"), resources.GetString("cb_IW_Bus_BaudRate.Items2"), resources.GetString("cb_IW_Bus_BaudRate.Items3"), resources.GetString("cb_IW_Bus_BaudRate.Items4"), resources.GetString("cb_IW_Bus_BaudRate.Items5"), resources.GetString("cb_IW_Bus_BaudRate.Items6"), resources.GetString("cb_IW_Bus_BaudRate.Items7"), resources.GetString("cb_IW_Bus_BaudRate.Items8"), resources.GetString("cb_IW_Bus_BaudRate.Items9"), resources.GetString("cb_IW_Bus_BaudRate.Items10"), resources.GetString("cb_IW_Bus_BaudRate.Items11"), resources.GetString("cb_IW_Bus_BaudRate.Items12"), resources.GetString("cb_IW_Bus_BaudRate.Items13"), resources.GetString("cb_IW_Bus_BaudRate.Items14"), resources.GetString("cb_IW_Bus_BaudRate.Items15")})
        resources.ApplyResources(Me.cb_IW_Bus_BaudRate, "cb_IW_Bus_BaudRate")
        Me.cb_IW_Bus_BaudRate.Name = "cb_IW_Bus_BaudRate"
        '
        'cb_Bus_BaudRate
        '
        Me.cb_Bus_BaudRate.FormattingEnabled = True
        Me.cb_Bus_BaudRate.Items.AddRange(New Object() {resources.GetString("cb_Bus_BaudRate.Items"), resources.GetString("cb_Bus_BaudRate.Items1"), resources.GetString("cb_Bus_BaudRate.Items2"), resources.GetString("cb_Bus_BaudRate.Items3"), resources.GetString("cb_Bus_BaudRate.Items4"), resources.GetString("cb_Bus_BaudRate.Items5"), resources.GetString("cb_Bus_BaudRate.Items6"), resources.GetString("cb_Bus_BaudRate.Items7"), resources.GetString("cb_Bus_BaudRate.Items8"), resources.GetString("cb_Bus_BaudRate.Items9")})
        resources.ApplyResources(Me.cb_Bus_BaudRate, "cb_Bus_BaudRate")
        Me.cb_Bus_BaudRate.Name = "cb_Bus_BaudRate"
        '
        'lbl_BusAdress
        '
        resources.ApplyResources(Me.lbl_BusAdress, "lbl_BusAdress")
        Me.lbl_BusAdress.Name = "lbl_BusAdress"
        '
        'cb_IW_Bus_Adress
        '
        Me.cb_IW_Bus_Adress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb_IW_Bus_Adress.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cb_IW_Bus_Adress.FormattingEnabled = True
        Me.cb_IW_Bus_Adress.Items.AddRange(New Object() {resources.GetString("cb_IW_Bus_Adress.Items"), resources.GetString("cb_IW_Bus_Adress.Items1"), resources.GetString("cb_IW_Bus_Adress.Items2"), resources.GetString("cb_IW_Bus_Adress.Items3"), resources.GetString("cb_IW_Bus_Adress.Items4"), resources.GetString("cb_IW_Bus_Adress.Items5"), resources.GetString("cb_IW_Bus_Adress.Items6"), resources.GetString("cb_IW_Bus_Adress.Items7"), resources.GetString("cb_IW_Bus_Adress.Items8"), resources.GetString("cb_IW_Bus_Adress.Items9"), resources.GetString("cb_IW_Bus_Adress.Items10"), resources.GetString("cb_IW_Bus_Adress.Items11"), resources.GetString("cb_IW_Bus_Adress.Items12"), resources.GetString("cb_IW_Bus_Adress.Items13"), resources.GetString("cb_IW_Bus_Adress.Items14"), resources.GetString("cb_IW_Bus_Adress.Items15"), resources.GetString("cb_IW_Bus_Adress.Items16"), resources.GetString("cb_IW_Bus_Adress.Items17"), resources.GetString("cb_IW_Bus_Adress.Items18"), resources.GetString("cb_IW_Bus_Adress.Items19"), resources.GetString("cb_IW_Bus_Adress.Items20"), resources.GetString("cb_IW_Bus_Adress.Items21"), resources.GetString("cb_IW_Bus_Adress.Items22"), resources.GetString("cb_IW_Bus_Adress.Items23"), resources.GetString("cb_IW_Bus_Adress.Items24"), resources.GetString("cb_IW_Bus_Adress.Items25"), resources.GetString("cb_IW_Bus_Adress.Items26"), resources.GetString("cb_IW_Bus_Adress.Items27"), resources.GetString("cb_IW_Bus_Adress.Items28"), resources.GetString("cb_IW_Bus_Adress.Items29"), resources.GetString("cb_IW_Bus_Adress.Items30"), resources.GetString("cb_IW_Bus_Adress.Items31"), resources.GetString("cb_IW_Bus_Adress.Items32"), resources.GetString("cb_IW_Bus_Adress.Items33"), resources.GetString("cb_IW_Bus_Adress.Items34"), resources.GetString("cb_IW_Bus_Adress.Items35"), resources.GetString("cb_IW_Bus_Adress.Items36"), resources.GetString("cb_IW_Bus_Adress.Items37"), resources.GetString("cb_IW_Bus_Adress.Items38"), resources.GetString("cb_IW_Bus_Adress.Items39"), resources.GetString("cb_IW_Bus_Adress.Items40"), resources.GetString("cb_IW_Bus_Adress.Items41"), resources.GetString("cb_IW_Bus_Adress.Items42"), resources.GetString("cb_IW_Bus_Adress.Items43"), resources.GetString("cb_IW_Bus_Adress.Items44"), resources.GetString("cb_IW_Bus_Adress.Items45"), resources.GetString("cb_IW_Bus_Adress.Items46"), resources.GetString("cb_IW_Bus_Adress.Items47"), resources.GetString("cb_IW_Bus_Adress.Items48"), resources.GetString("cb_IW_Bus_Adress.Items49"), resources.GetString("cb_IW_Bus_Adress.Items50"), resources.GetString("cb_IW_Bus_Adress.Items51"), resources.GetString("cb_IW_Bus_Adress.Items52"), resources.GetString("cb_IW_Bus_Adress.Items53"), resources.GetString("cb_IW_Bus_Adress.Items54"), resources.GetString("cb_IW_Bus_Adress.Items55"), resources.GetString("cb_IW_Bus_Adress.Items56"), resources.GetString("cb_IW_Bus_Adress.Items57"), resources.GetString("cb_IW_Bus_Adress.Items58"), resources.GetString("cb_IW_Bus_Adress.Items59"), resources.GetString("cb_IW_Bus_Adress.Items60"), resources.GetString("cb_IW_Bus_Adress.Items61"), resources.GetString("cb_IW_Bus_Adress.Items62"), resources.GetString("cb_IW_Bus_Adress.Items63"), resources.GetString("cb_IW_Bus_Adress.Items64"), resources.GetString("cb_IW_Bus_Adress.Items65"), resources.GetString("cb_IW_Bus_Adress.Items66"), resources.GetString("cb_IW_Bus_Adress.Items67"), resources.GetString("cb_IW_Bus_Adress.Items68"), resources.GetString("cb_IW_Bus_Adress.Items69"), resources.GetString("cb_IW_Bus_Adress.Items70"), resources.GetString("cb_IW_Bus_Adress.Items71"), resources.GetString("cb_IW_Bus_Adress.Items72"), resources.GetString("cb_IW_Bus_Adress.Items73"), resources.GetString("cb_IW_Bus_Adress.Items74"), resources.GetString("cb_IW_Bus_Adress.Items75"), resources.GetString("cb_IW_Bus_Adress.Items76"), resources.GetString("cb_IW_Bus_Adress.Items77"), resources.GetString("cb_IW_Bus_Adress.Items78"), resources.GetString("cb_IW_Bus_Adress.Items79"), resources.GetString("cb_IW_Bus_Adress.Items80"), resources.GetString("cb_IW_Bus_Adress.Items81"), resources.GetString("cb_IW_Bus_Adress.Items82"), resources.GetString("cb_IW_Bus_Adress.Items83"), resources.GetString("cb_IW_Bus_Adress.Items84"), resources.GetString("cb_IW_Bus_Adress.Items85"), resources.GetString("cb_IW_Bus_Adress.Items86"), resources.GetString("cb_IW_Bus_Adress.Items87"), resources.GetString("cb_IW_Bus_Adress.Items88"), resources.GetString("cb_IW_Bus_Adress.Items89"), resources.GetString("cb_IW_Bus_Adress.Items90"), resources.GetString("cb_IW_Bus_Adress.Items91"), resources.GetString("cb_IW_Bus_Adress.Items92"), resources.GetString("cb_IW_Bus_Adress.Items93"), resources.GetString("cb_IW_Bus_Adress.Items94"), resources.GetString("cb_IW_Bus_Adress.Items95"), resources.GetString("cb_IW_Bus_Adress.Items96"), resources.GetString("cb_IW_Bus_Adress.Items97"), resources.GetString("cb_IW_Bus_Adress.Items98"), resources.GetString("cb_IW_Bus_Adress.Items99"), resources.GetString("cb_IW_Bus_Adress.Items100"), resources.GetString("cb_IW_Bus_Adress.Items101"), resources.GetString("cb_IW_Bus_Adress.Items102"), resources.GetString("cb_IW_Bus_Adress.Items103"), resources.GetString("cb_IW_Bus_Adress.Items104"), resources.GetString("cb_IW_Bus_Adress.Items105"), resources.GetString("cb_IW_Bus_Adress.Items106"), resources.GetString("cb_IW_Bus_Adress.Items107"), resources.GetString("cb_IW_Bus_Adress.Items108"), resources.GetString("cb_IW_Bus_Adress.Items109"), resources.GetString("cb_IW_Bus_Adress.Items110"), resources.GetString("cb_IW_Bus_Adress.Items111"), resources.GetString("cb_IW_Bus_Adress.Items112"), resources.GetString("cb_IW_Bus_Adress.Items113"), resources.GetString("cb_IW_Bus_Adress.Items114"), resources.GetString("cb_IW_Bus_Adress.Items115"), resources.GetString("cb_IW_Bus_Adress.Items116"), resources.GetString("cb_IW_Bus_Adress.Items117"), resources.GetString("cb_IW_Bus_Adress.Items118"), resources.GetString("cb_IW_Bus_Adress.Items119"), resources.GetString("cb_IW_Bus_Adress.Items120"), resources.GetString("cb_IW_Bus_Adress.Items121"), resources.GetString("cb_IW_Bus_Adress.Items122"), resources.GetString("cb_IW_Bus_Adress.Items123"), resources.GetString("cb_IW_Bus_Adress.Items124"), resources.GetString("cb_IW_Bus_Adress.Items125"), resources.GetString("cb_IW_Bus_Adress.Items126")})
        resources.ApplyResources(Me.cb_IW_Bus_Adress, "cb_IW_Bus_Adress")
        Me.cb_IW_Bus_Adress.Name = "cb_IW_Bus_Adress"
        '
        'cb_BusAdress
        '
        Me.cb_BusAdress.FormattingEnabled = True
        Me.cb_BusAdress.Items.AddRange(New Object() {resources.GetString("cb_BusAdress.Items"), resources.GetString("cb_BusAdress.Items1"), resources.GetString("cb_BusAdress.Items2"), resources.GetString("cb_BusAdress.Items3"), resources.GetString("cb_BusAdress.Items4"), resources.GetString("cb_BusAdress.Items5"), resources.GetString("cb_BusAdress.Items6"), resources.GetString("cb_BusAdress.Items7"), resources.GetString("cb_BusAdress.Items8"), resources.GetString("cb_BusAdress.Items9"), resources.GetString("cb_BusAdress.Items10"), resources.GetString("cb_BusAdress.Items11"), resources.GetString("cb_BusAdress.Items12"), resources.GetString("cb_BusAdress.Items13"), resources.GetString("cb_BusAdress.Items14"), resources.GetString("cb_BusAdress.Items15"), resources.GetString("cb_BusAdress.Items16"), resources.GetString("cb_BusAdress.Items17"), resources.GetString("cb_BusAdress.Items18"), resources.GetString("cb_BusAdress.Items19"), resources.GetString("cb_BusAdress.Items20"), resources.GetString("cb_BusAdress.Items21"), resources.GetString("cb_BusAdress.Items22"), resources.GetString("cb_BusAdress.Items23"), resources.GetString("cb_BusAdress.Items24"), resources.GetString("cb_BusAdress.Items25"), resources.GetString("cb_BusAdress.Items26"), resources.GetString("cb_BusAdress.Items27"), resources.GetString("cb_BusAdress.Items28"), resources.GetString("cb_BusAdress.Items29"), resources.GetString("cb_BusAdress.Items30"), resources.GetString("cb_BusAdress.Items31"), resources.GetString("cb_BusAdress.Items32"), resources.GetString("cb_BusAdress.Items33"), resources.GetString("cb_BusAdress.Items34"), resources.GetString("cb_BusAdress.Items35"), resources.GetString("cb_BusAdress.Items36"), resources.GetString("cb_BusAdress.Items37"), resources.GetString("cb_BusAdress.Items38"), resources.GetString("cb_BusAdress.Items39"), resources.GetString("cb_BusAdress.Items40"), resources.GetString("cb_BusAdress.Items41"), resources.GetString("cb_BusAdress.Items42"), resources.GetString("cb_BusAdress.Items43"), resources.GetString("cb_BusAdress.Items44"), resources.GetString("cb_BusAdress.Items45"), resources.GetString("cb_BusAdress.Items46"), resources.GetString("cb_BusAdress.Items47"), resources.GetString("cb_BusAdress.Items48"), resources.GetString("cb_BusAdress.Items49"), resources.GetString("cb_BusAdress.Items50"), resources.GetString("cb_BusAdress.Items51"), resources.GetString("cb_BusAdress.Items52"), resources.GetString("cb_BusAdress.Items53"), resources.GetString("cb_BusAdress.Items54"), resources.GetString("cb_BusAdress.Items55"), resources.GetString("cb_BusAdress.Items56"), resources.GetString("cb_BusAdress.Items57"), resources.GetString("cb_BusAdress.Items58"), resources.GetString("cb_BusAdress.Items59"), resources.GetString("cb_BusAdress.Items60"), resources.GetString("cb_BusAdress.Items61"), resources.GetString("cb_BusAdress.Items62"), resources.GetString("cb_BusAdress.Items63"), resources.GetString("cb_BusAdress.Items64"), resources.GetString("cb_BusAdress.Items65"), resources.GetString("cb_BusAdress.Items66"), resources.GetString("cb_BusAdress.Items67"), resources.GetString("cb_BusAdress.Items68"), resources.GetString("cb_BusAdress.Items69"), resources.GetString("cb_BusAdress.Items70"), resources.GetString("cb_BusAdress.Items71"), resources.GetString("cb_BusAdress.Items72"), resources.GetString("cb_BusAdress.Items73"), resources.GetString("cb_BusAdress.Items74"), resources.GetString("cb_BusAdress.Items75"), resources.GetString("cb_BusAdress.Items76"), resources.GetString("cb_BusAdress.Items77"), resources.GetString("cb_BusAdress.Items78"), resources.GetString("cb_BusAdress.Items79"), resources.GetString("cb_BusAdress.Items80"), resources.GetString("cb_BusAdress.Items81"), resources.GetString("cb_BusAdress.Items82"), resources.GetString("cb_BusAdress.Items83"), resources.GetString("cb_BusAdress.Items84"), resources.GetString("cb_BusAdress.Items85"), resources.GetString("cb_BusAdress.Items86"), resources.GetString("cb_BusAdress.Items87"), resources.GetString("cb_BusAdress.Items88"), resources.GetString("cb_BusAdress.Items89"), resources.GetString("cb_BusAdress.Items90"), resources.GetString("cb_BusAdress.Items91"), resources.GetString("cb_BusAdress.Items92"), resources.GetString("cb_BusAdress.Items93"), resources.GetString("cb_BusAdress.Items94"), resources.GetString("cb_BusAdress.Items95"), resources.GetString("cb_BusAdress.Items96"), resources.GetString("cb_BusAdress.Items97"), resources.GetString("cb_BusAdress.Items98"), resources.GetString("cb_BusAdress.Items99"), resources.GetString("cb_BusAdress.Items100"), resources.GetString("cb_BusAdress.Items101"), resources.GetString("cb_BusAdress.Items102"), resources.GetString("cb_BusAdress.Items103"), resources.GetString("cb_BusAdress.Items104"), resources.GetString("cb_BusAdress.Items105"), resources.GetString("cb_BusAdress.Items106"), resources.GetString("cb_BusAdress.Items107"), resources.GetString("cb_BusAdress.Items108"), resources.GetString("cb_BusAdress.Items109"), resources.GetString("cb_BusAdress.Items110"), resources.GetString("cb_BusAdress.Items111"), resources.GetString("cb_BusAdress.Items112"), resources.GetString("cb_BusAdress.Items113"), resources.GetString("cb_BusAdress.Items114"), resources.GetString("cb_BusAdress.Items115"), resources.GetString("cb_BusAdress.Items116"), resources.GetString("cb_BusAdress.Items117"), resources.GetString("cb_BusAdress.Items118"), resources.GetString("cb_BusAdress.Items119"), resources.GetString("cb_BusAdress.Items120"), resources.GetString("cb_BusAdress.Items121"), resources.GetString("cb_BusAdress.Items122"), resources.GetString("cb_BusAdress.Items123"), resources.GetString("cb_BusAdress.Items124"), resources.GetString("cb_BusAdress.Items125"), resources.GetString("cb_BusAdress.Items126")})
        resources.ApplyResources(Me.cb_BusAdress, "cb_BusAdress")
        Me.cb_BusAdress.Name = "cb_BusAdress"
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.Name = "Label75"
        '
        'cb_IW_Bus_Setpoint3
        '
        Me.cb_IW_Bus_Setpoint3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb_IW_Bus_Setpoint3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cb_IW_Bus_Setpoint3.FormattingEnabled = True
        Me.cb_IW_Bus_Setpoint3.Items.AddRange(New Object() {resources.GetString("cb_IW_Bus_Setpoint3.Items"), resources.GetString("cb_IW_Bus_Setpoint3.Items1"), resources.GetString("cb_IW_Bus_Setpoint3.Items2"), resources.GetString("cb_IW_Bus_Setpoint3.Items3"), resources.GetString("cb_IW_Bus_Setpoint3.Items4"), resources.GetString("cb_IW_Bus_Setpoint3.Items5"), resources.GetString("cb_IW_Bus_Setpoint3.Items6"), resources.GetString("cb_IW_Bus_Setpoint3.Items7"), resources.GetString("cb_IW_Bus_Setpoint3.Items8"), resources.GetString("cb_IW_Bus_Setpoint3.Items9"), resources.GetString("cb_IW_Bus_Setpoint3.Items10"), resources.GetString("cb_IW_Bus_Setpoint3.Items11"), resources.GetString("cb_IW_Bus_Setpoint3.Items12"), resources.GetString("cb_IW_Bus_Setpoint3.Items13"), resources.GetString("cb_IW_Bus_Setpoint3.Items14"), resources.GetString("cb_IW_Bus_Setpoint3.Items15"), resources.GetString("cb_IW_Bus_Setpoint3.Items16"), resources.GetString("cb_IW_Bus_Setpoint3.Items17"), resources.GetString("cb_IW_Bus_Setpoint3.Items18"), resources.GetString("cb_IW_Bus_Setpoint3.Items19"), resources.GetString("cb_IW_Bus_Setpoint3.Items20"), resources.GetString("cb_IW_Bus_Setpoint3.Items21"), resources.GetString("cb_IW_Bus_Setpoint3.Items22")})
        resources.ApplyResources(Me.cb_IW_Bus_Setpoint3, "cb_IW_Bus_Setpoint3")
        Me.cb_IW_Bus_Setpoint3.Name = "cb_IW_Bus_Setpoint3"
        '
        'cb_BusSetPoint_3
        '
        Me.cb_BusSetPoint_3.FormattingEnabled = True
        Me.cb_BusSetPoint_3.Items.AddRange(New Object() {resources.GetString("cb_BusSetPoint_3.Items"), resources.GetString("cb_BusSetPoint_3.Items1"), resources.GetString("cb_BusSetPoint_3.Items2"), resources.GetString("cb_BusSetPoint_3.Items3"), resources.GetString("cb_BusSetPoint_3.Items4"), resources.GetString("cb_BusSetPoint_3.Items5"), resources.GetString("cb_BusSetPoint_3.Items6"), resources.GetString("cb_BusSetPoint_3.Items7"), resources.GetString("cb_BusSetPoint_3.Items8"), resources.GetString("cb_BusSetPoint_3.Items9"), resources.GetString("cb_BusSetPoint_3.Items10"), resources.GetString("cb_BusSetPoint_3.Items11"), resources.GetString("cb_BusSetPoint_3.Items12"), resources.GetString("cb_BusSetPoint_3.Items13"), resources.GetString("cb_BusSetPoint_3.Items14"), resources.GetString("cb_BusSetPoint_3.Items15"), resources.GetString("cb_BusSetPoint_3.Items16"), resources.GetString("cb_BusSetPoint_3.Items17"), resources.GetString("cb_BusSetPoint_3.Items18"), resources.GetString("cb_BusSetPoint_3.Items19"), resources.GetString("cb_BusSetPoint_3.Items20"), resources.GetString("cb_BusSetPoint_3.Items21"), resources.GetString("cb_BusSetPoint_3.Items22")})
        resources.ApplyResources(Me.cb_BusSetPoint_3, "cb_BusSetPoint_3")
        Me.cb_BusSetPoint_3.Name = "cb_BusSetPoint_3"
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.Name = "Label74"
        '
        'cb_IW_Bus_Setpoint2
        '
        Me.cb_IW_Bus_Setpoint2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb_IW_Bus_Setpoint2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cb_IW_Bus_Setpoint2.FormattingEnabled = True
        Me.cb_IW_Bus_Setpoint2.Items.AddRange(New Object() {resources.GetString("cb_IW_Bus_Setpoint2.Items"), resources.GetString("cb_IW_Bus_Setpoint2.Items1"), resources.GetString("cb_IW_Bus_Setpoint2.Items2"), resources.GetString("cb_IW_Bus_Setpoint2.Items3"), resources.GetString("cb_IW_Bus_Setpoint2.Items4"), resources.GetString("cb_IW_Bus_Setpoint2.Items5"), resources.GetString("cb_IW_Bus_Setpoint2.Items6"), resources.GetString("cb_IW_Bus_Setpoint2.Items7"), resources.GetString("cb_IW_Bus_Setpoint2.Items8"), resources.GetString("cb_IW_Bus_Setpoint2.Items9"), resources.GetString("cb_IW_Bus_Setpoint2.Items10"), resources.GetString("cb_IW_Bus_Setpoint2.Items11"), resources.GetString("cb_IW_Bus_Setpoint2.Items12"), resources.GetString("cb_IW_Bus_Setpoint2.Items13"), resources.GetString("cb_IW_Bus_Setpoint2.Items14"), resources.GetString("cb_IW_Bus_Setpoint2.Items15"), resources.GetString("cb_IW_Bus_Setpoint2.Items16"), resources.GetString("cb_IW_Bus_Setpoint2.Items17"), resources.GetString("cb_IW_Bus_Setpoint2.Items18"), resources.GetString("cb_IW_Bus_Setpoint2.Items19"), resources.GetString("cb_IW_Bus_Setpoint2.Items20"), resources.GetString("cb_IW_Bus_Setpoint2.Items21"), resources.GetString("cb_IW_Bus_Setpoint2.Items22")})
        resources.ApplyResources(Me.cb_IW_Bus_Setpoint2, "cb_IW_Bus_Setpoint2")
        Me.cb_IW_Bus_Setpoint2.Name = "cb_IW_Bus_Setpoint2"
        '
        'cb_BusSetPoint_2
        '
        Me.cb_BusSetPoint_2.FormattingEnabled = True
        Me.cb_BusSetPoint_2.Items.AddRange(New Object() {resources.GetString("cb_BusSetPoint_2.Items"), resources.GetString("cb_BusSetPoint_2.Items1"), resources.GetString("cb_BusSetPoint_2.Items2"), resources.GetString("cb_BusSetPoint_2.Items3"), resources.GetString("cb_BusSetPoint_2.Items4"), resources.GetString("cb_BusSetPoint_2.Items5"), resources.GetString("cb_BusSetPoint_2.Items6"), resources.GetString("cb_BusSetPoint_2.Items7"), resources.GetString("cb_BusSetPoint_2.Items8"), resources.GetString("cb_BusSetPoint_2.Items9"), resources.GetString("cb_BusSetPoint_2.Items10"), resources.GetString("cb_BusSetPoint_2.Items11"), resources.GetString("cb_BusSetPoint_2.Items12"), resources.GetString("cb_BusSetPoint_2.Items13"), resources.GetString("cb_BusSetPoint_2.Items14"), resources.GetString("cb_BusSetPoint_2.Items15"), resources.GetString("cb_BusSetPoint_2.Items16"), resources.GetString("cb_BusSetPoint_2.Items17"), resources.GetString("cb_BusSetPoint_2.Items18"), resources.GetString("cb_BusSetPoint_2.Items19"), resources.GetString("cb_BusSetPoint_2.Items20"), resources.GetString("cb_BusSetPoint_2.Items21"), resources.GetString("cb_BusSetPoint_2.Items22")})
        resources.ApplyResources(Me.cb_BusSetPoint_2, "cb_BusSetPoint_2")
        Me.cb_BusSetPoint_2.Name = "cb_BusSetPoint_2"
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.Name = "Label76"
        '
        'cb_IW_Bus_Setpoint1
        '
        Me.cb_IW_Bus_Setpoint1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb_IW_Bus_Setpoint1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cb_IW_Bus_Setpoint1.FormattingEnabled = True
        Me.cb_IW_Bus_Setpoint1.Items.AddRange(New Object() {resources.GetString("cb_IW_Bus_Setpoint1.Items"), resources.GetString("cb_IW_Bus_Setpoint1.Items1"), resources.GetString("cb_IW_Bus_Setpoint1.Items2"), resources.GetString("cb_IW_Bus_Setpoint1.Items3"), resources.GetString("cb_IW_Bus_Setpoint1.Items4"), resources.GetString("cb_IW_Bus_Setpoint1.Items5"), resources.GetString("cb_IW_Bus_Setpoint1.Items6"), resources.GetString("cb_IW_Bus_Setpoint1.Items7"), resources.GetString("cb_IW_Bus_Setpoint1.Items8"), resources.GetString("cb_IW_Bus_Setpoint1.Items9"), resources.GetString("cb_IW_Bus_Setpoint1.Items10"), resources.GetString("cb_IW_Bus_Setpoint1.Items11"), resources.GetString("cb_IW_Bus_Setpoint1.Items12"), resources.GetString("cb_IW_Bus_Setpoint1.Items13"), resources.GetString("cb_IW_Bus_Setpoint1.Items14"), resources.GetString("cb_IW_Bus_Setpoint1.Items15"), resources.GetString("cb_IW_Bus_Setpoint1.Items16"), resources.GetString("cb_IW_Bus_Setpoint1.Items17"), resources.GetString("cb_IW_Bus_Setpoint1.Items18"), resources.GetString("cb_IW_Bus_Setpoint1.Items19"), resources.GetString("cb_IW_Bus_Setpoint1.Items20"), resources.GetString("cb_IW_Bus_Setpoint1.Items21"), resources.GetString("cb_IW_Bus_Setpoint1.Items22")})
        resources.ApplyResources(Me.cb_IW_Bus_Setpoint1, "cb_IW_Bus_Setpoint1")
        Me.cb_IW_Bus_Setpoint1.Name = "cb_IW_Bus_Setpoint1"
        '
        'cb_BusSetPoint_1
        '
        Me.cb_BusSetPoint_1.FormattingEnabled = True
        Me.cb_BusSetPoint_1.Items.AddRange(New Object() {resources.GetString("cb_BusSetPoint_1.Items"), resources.GetString("cb_BusSetPoint_1.Items1"), resources.GetString("cb_BusSetPoint_1.Items2"), resources.GetString("cb_BusSetPoint_1.Items3"), resources.GetString("cb_BusSetPoint_1.Items4"), resources.GetString("cb_BusSetPoint_1.Items5"), resources.GetString("cb_BusSetPoint_1.Items6"), resources.GetString("cb_BusSetPoint_1.Items7"), resources.GetString("cb_BusSetPoint_1.Items8"), resources.GetString("cb_BusSetPoint_1.Items9"), resources.GetString("cb_BusSetPoint_1.Items10"), resources.GetString("cb_BusSetPoint_1.Items11"), resources.GetString("cb_BusSetPoint_1.Items12"), resources.GetString("cb_BusSetPoint_1.Items13"), resources.GetString("cb_BusSetPoint_1.Items14"), resources.GetString("cb_BusSetPoint_1.Items15"), resources.GetString("cb_BusSetPoint_1.Items16"), resources.GetString("cb_BusSetPoint_1.Items17"), resources.GetString("cb_BusSetPoint_1.Items18"), resources.GetString("cb_BusSetPoint_1.Items19"), resources.GetString("cb_BusSetPoint_1.Items20"), resources.GetString("cb_BusSetPoint_1.Items21"), resources.GetString("cb_BusSetPoint_1.Items22")})
        resources.ApplyResources(Me.cb_BusSetPoint_1, "cb_BusSetPoint_1")
        Me.cb_BusSetPoint_1.Name = "cb_BusSetPoint_1"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Name = "Label73"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.Name = "Label72"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'cb_IW_Actual_Bus_Value3
        '
        Me.cb_IW_Actual_Bus_Value3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb_IW_Actual_Bus_Value3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cb_IW_Actual_Bus_Value3.FormattingEnabled = True
    End Sub

End Class
