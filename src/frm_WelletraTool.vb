' Partial declaration of a Windows Forms window that drives a bus-connected actuator. Because each
' control is declared WithEvents, handler methods in other parts of the class can attach to it
' with Handles clauses. The controls cover bus addressing, control-word selection, three setpoint
' and three actual-value boxes, per-bit control-word and status-word boxes, error counters, hour
' meters and option check boxes. The private fields below the controls keep position limits,
' tab-page references, time-out state, a worker thread and Windows device-change constants for the
' rest of the class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This part of frm_WelletraTool declares the form's controls and private state.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents nud_PME_Parameter_Subadresse_BP As NumericUpDown
    Friend WithEvents nud_PME_Parameter_Adresse_BP As NumericUpDown
    Friend WithEvents Label88 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents cbt_BusPara_Cancel As Button
    Friend WithEvents cbt_BusPara_Send As Button
    Friend WithEvents Label89 As Label
    Friend WithEvents cb_IW_Source_Controlword As ComboBox
    Friend WithEvents cb_Source_Controlword As ComboBox
    Friend WithEvents cb_Bus_Controlled As CheckBox
    Friend WithEvents tb_bus_Setpoint3 As TextBox
    Friend WithEvents tb_bus_Setpoint2 As TextBox
    Friend WithEvents tb_bus_Setpoint1 As TextBox
    Friend WithEvents Label92 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents tb_bus_actual_val3 As TextBox
    Friend WithEvents tb_bus_actual_val2 As TextBox
    Friend WithEvents tb_bus_actual_val1 As TextBox
    Friend WithEvents Label95 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents Label97 As Label
    ''' <summary>
    ''' Sixteen boxes, one for each bit of a 16-bit control word, declared from bit 15 down to bit
    ''' 0.
    ''' </summary>
    Friend WithEvents tb_Bus_CW_B15 As TextBox
    Friend WithEvents tb_Bus_CW_B14 As TextBox
    Friend WithEvents tb_Bus_CW_B13 As TextBox
    Friend WithEvents tb_Bus_CW_B12 As TextBox
    Friend WithEvents tb_Bus_CW_B11 As TextBox
    Friend WithEvents tb_Bus_CW_B10 As TextBox
    Friend WithEvents tb_Bus_CW_B9 As TextBox
    Friend WithEvents tb_Bus_CW_B8 As TextBox
    Friend WithEvents tb_Bus_CW_B7 As TextBox
    Friend WithEvents tb_Bus_CW_B6 As TextBox
    Friend WithEvents tb_Bus_CW_B5 As TextBox
    Friend WithEvents tb_Bus_CW_B4 As TextBox
    Friend WithEvents tb_Bus_CW_B3 As TextBox
    Friend WithEvents tb_Bus_CW_B2 As TextBox
    Friend WithEvents tb_Bus_CW_B1 As TextBox
    Friend WithEvents tb_Bus_CW_B0 As TextBox
    Friend WithEvents Label110 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label113 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents Label108 As Label
    Friend WithEvents Label109 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents Label100 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents Label98 As Label
    ''' <summary>
    ''' Status-word bit boxes declared in this part cover bits 15 down to 4, twelve in total.
    ''' </summary>
    Friend WithEvents tb_Bus_SW_B15 As TextBox
    Friend WithEvents tb_Bus_SW_B14 As TextBox
    Friend WithEvents tb_Bus_SW_B13 As TextBox
    Friend WithEvents tb_Bus_SW_B12 As TextBox
    Friend WithEvents tb_Bus_SW_B11 As TextBox
    Friend WithEvents tb_Bus_SW_B10 As TextBox
    Friend WithEvents tb_Bus_SW_B9 As TextBox
    Friend WithEvents tb_Bus_SW_B8 As TextBox
    Friend WithEvents tb_Bus_SW_B7 As TextBox
    Friend WithEvents tb_Bus_SW_B6 As TextBox
    Friend WithEvents tb_Bus_SW_B5 As TextBox
    Friend WithEvents tb_Bus_SW_B4 As TextBox
    Friend WithEvents Label136 As Label
    Friend WithEvents txt_operating_hour As TextBox
    Friend WithEvents Label135 As Label
    ''' <summary>
    ''' Each error text box below is declared next to the Label that captions it.
    ''' </summary>
    Friend WithEvents txt_overcurrent_err As TextBox
    Friend WithEvents Label137 As Label
    Friend WithEvents txt_system_err As TextBox
    Friend WithEvents Label140 As Label
    Friend WithEvents txt_lostpara_err As TextBox
    Friend WithEvents Label141 As Label
    Friend WithEvents txt_overtemp_err As TextBox
    Friend WithEvents Label142 As Label
    Friend WithEvents txt_line_err As TextBox
    Friend WithEvents Label139 As Label
    Friend WithEvents txt_overvoltage_err As TextBox
    Friend WithEvents Label138 As Label
    Friend WithEvents txt_customer_err As TextBox
    Friend WithEvents Label144 As Label
    Friend WithEvents txt_timeout_err As TextBox
    Friend WithEvents Label145 As Label
    Friend WithEvents txt_enable_hour_enc As TextBox
    Friend WithEvents txt_operating_hour_enc As TextBox
    Friend WithEvents Label146 As Label
    Friend WithEvents Label143 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TrackBar1 As TrackBar
    Friend WithEvents pb_Cylinder As PictureBox
    Friend WithEvents cb_option_Digital_Output_Brake_CAS As CheckBox
    Friend WithEvents cb_unit_without_actuator As CheckBox
    Friend WithEvents cb_option_Digital_Output_Brake As CheckBox
    Friend WithEvents lb_Brake As Label

    ''' <summary>
    ''' Declared as the untyped System.Array, so its elements come back as Object and must be cast
    ''' before use.
    ''' </summary>
    Private myPort As Array
    ''' <summary>
    ''' Each Save_ value is declared next to an Out_Of_Pos_ value, one pair for the minimum position
    ''' and one for the maximum.
    ''' </summary>
    Private Save_txt_IW_Para_min_pos As Integer
    Private Out_Of_Pos_Low As Integer
    Private Save_txt_IW_Para_max_pos As Integer
    Private Out_Of_Pos_High As Integer
    ''' <summary>
    ''' The minimum and maximum working values each keep an Integer and a String form side by side.
    ''' </summary>
    Private temp_min_pos As Integer
    Private temp_min_pos_string As String
    Private temp_max_pos As Integer
    Private temp_max_pos_string As String
    ''' <summary>
    ''' TabPage references held outside any tab control. They stay Nothing until assigned.
    ''' </summary>
    Private Bus_Settings_Tab As TabPage
    Private Error_Tab As TabPage
    Private Help_Tab As TabPage
    Private WELLETRA_Actuator_Settings_Tab As TabPage
    ''' <summary>
    ''' Numeric time-out state paired with a Boolean acknowledge flag. Integer fields start at 0 and
    ''' the flag starts False.
    ''' </summary>
    Private error_time_out As Integer
    Private error_time_out_ack As Boolean
    Private counter As Integer
    ''' <summary>
    ''' Code that runs on this thread must not touch the form's controls directly. Windows Forms
    ''' requires such calls to be marshalled through Invoke or BeginInvoke.
    ''' </summary>
    Private Thread_Reset_Encoder As System.Threading.Thread
    ''' <summary>
    ''' The leading and trailing spaces are part of the constant and appear wherever the text is
    ''' shown.
    ''' </summary>
    Private Const strConstVersion As String = "      TordaRio®  - Tool   ---   Version: 3.12 "
    ''' <summary>
    ''' These values match the Windows device-change notification. WM_DEVICECHANGE is the message
    ''' ID. DBT_DEVICEARRIVAL and DBT_DEVICEREMOVECOMPLETE are its WParam events, and
    ''' DBT_DEVTYP_VOLUME marks a volume in the broadcast header's device-type field.
    ''' </summary>
    Private Const WM_DEVICECHANGE As Integer = &H219
    Private Const DBT_DEVICEARRIVAL As Integer = &H8000
    Private Const DBT_DEVICEREMOVECOMPLETE As Integer = &H8004
    Private Const DBT_DEVTYP_VOLUME As Integer = &H2

    ''' <summary>
    ''' Public, so any code holding a reference to the form can read or change it.
    ''' </summary>
    Public LeseFehler As Integer ' muss global sein
    ''' <summary>
    ''' A class-level Dim is Private by default, so this is visible only inside the form class.
    ''' </summary>
    Dim SetPoint1 As SW


End Class
