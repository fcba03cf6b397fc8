' Sets up the main form when it loads, and marks each parameter entry box by comparing it with the
' value in a paired text box. The load handler fills the choice lists and picks their starting
' entries, and disables the send and cancel buttons of four settings groups. It then runs the
' option routines, stores references to four tab pages and takes two of them off, and finally runs
' the tab change handler once. Each ValueChanged handler paints its number box yellow when it
' differs from the whole number in its paired text box and white when the two match. The frequency
' and force handlers first pull an entry down to a stored limit, and every method jumps to its own
' end label on any error.
Option Explicit On

Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

#Region "loading"

    Private Sub frm_WelletraTool_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any error below jumps to the label at the end, which ends the method with no message.
        ' Every later setup step is then skipped, including the tab removals.
        On Error GoTo ErrorHandler


        Me.Text = strConstVersion

        ' The parameter A list gets three choices and the PME list only the first two, and both
        ' start on the first.
        Me.cbo_ParA_Motor_Parameteridentifikation.Items.Add("no identification")
        Me.cbo_ParA_Motor_Parameteridentifikation.Items.Add("identification RS")
        Me.cbo_ParA_Motor_Parameteridentifikation.Items.Add("identification motor")

        Me.cbo_PME_Motor_Parameteridentifikation.Items.Add("no identification")
        Me.cbo_PME_Motor_Parameteridentifikation.Items.Add("identification RS")


        ' Setting Text to a string added just above makes that entry the shown choice, so the
        ' spelling must match the added item exactly.
        Me.cbo_ParA_Motor_Parameteridentifikation.Text = "no identification"
        Me.cbo_PME_Motor_Parameteridentifikation.Text = "no identification"

        ' The wiring list starts on its second entry, and the rotation list starts on "3".
        Me.cbo_ParA_M_Motorschaltung.Items.Add("Star Wiring")
        Me.cbo_ParA_M_Motorschaltung.Items.Add("Delta Wiring")
        Me.cbo_ParA_M_Motorschaltung.Text = "Delta Wiring"
        Me.cbo_ParA_Rotation_A_B.Items.Add("3")
        Me.cbo_ParA_Rotation_A_B.Items.Add("11")
        Me.cbo_ParA_Rotation_A_B.Text = "3"

        ' These indexes point into item lists filled elsewhere, so each must stay below its list's
        ' item count. A larger index throws, and the error path ends loading at that step.
        Me.cb_BusSetPoint_1.SelectedIndex = 1
        Me.cb_BusSetPoint_2.SelectedIndex = 21
        Me.cb_BusSetPoint_3.SelectedIndex = 22


        Me.cb_Actual_Bus_Value1.SelectedIndex = 3
        Me.cb_Actual_Bus_Value2.SelectedIndex = 6
        Me.cb_Actual_Bus_Value3.SelectedIndex = 13


        ' Picks the starting functions for two status word bits by index, under the same item
        ' count rule.
        Me.cb_Function_Statusword_Bit10.SelectedIndex = 21
        Me.cb_Function_Statusword_Bit13.SelectedIndex = 7


        Me.lbl_ComPort.Text = "Select COM Port:"

        ' The error picture starts hidden.
        Me.pb_Errors.Visible = False


        ' The send and cancel buttons of the customer, advanced, bus and WELLETRA settings groups
        ' all start disabled.
        Me.cbt_CustSett_Send.Enabled = False
        Me.cbt_CustSett_Cancel.Enabled = False

        Me.cbt_CustAdvSett_Send.Enabled = False
        Me.cbt_CustAdvSett_Cancel.Enabled = False

        Me.cbt_BusPara_Send.Enabled = False
        Me.cbt_BusPara_Cancel.Enabled = False

        Me.cbt_WelletraSett_Send.Enabled = False
        Me.cbt_WelletraSett_Cancel.Enabled = False

        Option_acceleration()
        Option_Speed()
        Option_trust()
        Option_2_additional_digital_outputs()
        Option_analog_output()

        Option_slow_motion()

        ' All four page references are taken by position before any page is removed, because each
        ' Remove shifts the later pages down and a later lookup would return the wrong page.
        ' Counting from the end assumes the bus, error and help pages stand just before the
        ' actuator page, which is last in the designer order.
        Bus_Settings_Tab = Me.tab_Main.TabPages(Me.tab_Main.TabPages.Count - 4)
        Error_Tab = Me.tab_Main.TabPages(Me.tab_Main.TabPages.Count - 3)
        Help_Tab = Me.tab_Main.TabPages(Me.tab_Main.TabPages.Count - 2)

        ' The actuator page is taken by the fixed index 6 rather than counted from the end. Adding
        ' or moving a designer page ahead of it changes which page this picks.
        WELLETRA_Actuator_Settings_Tab = Me.tab_Main.TabPages(6)
        ' Remove only detaches the page, and the field keeps the page with its controls so it can
        ' be inserted again.
        Me.tab_Main.TabPages.Remove(WELLETRA_Actuator_Settings_Tab)

        ' Error_Tab and Help_Tab stay on the control, so only the actuator and bus pages are taken
        ' off here.
        Me.tab_Main.TabPages.Remove(Bus_Settings_Tab)
        ' The page handler also puts the day's values behind the password in place, so it runs once
        ' here for a password typed before the first change of page.
        tab_Main_SelectedIndexChanged(tab_Main, e)

' Normal completion also falls through this label, which does nothing itself.
ErrorHandler:
    End Sub

#End Region

    ''' <summary>
    ''' Marks an unsent edit by comparing the box with its paired text box. For example, 120 against
    ''' the text "120" gives white and 121 gives yellow.
    ''' </summary>
    Private Sub nud_PME_Pos_Eingefahren_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Pos_Eingefahren.ValueChanged
        On Error GoTo ErrorHandler
        ' CInt throws on empty or non-numeric text, which jumps to the label and leaves the colour
        ' as it was. Text such as "12.5" rounds to the nearest even whole number, 12, before the
        ' comparison.
        If Me.nud_PME_Pos_Eingefahren.Value <> CInt(Me.txt_IW_PME_Pos_Eingefahren.Text) Then
            Me.nud_PME_Pos_Eingefahren.BackColor = Color.Yellow
        Else
            Me.nud_PME_Pos_Eingefahren.BackColor = Color.White
        End If
ErrorHandler:
    End Sub

    ''' <summary>
    ''' Same yellow and white marking as above, against its own paired text box and with no limit.
    ''' </summary>
    Private Sub nud_PME_Pos_Ausgefahren_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Pos_Ausgefahren.ValueChanged
        On Error GoTo ErrorHandler
        If Me.nud_PME_Pos_Ausgefahren.Value <> CInt(Me.txt_IW_PME_Pos_Ausgefahren.Text) Then
            Me.nud_PME_Pos_Ausgefahren.BackColor = Color.Yellow
        Else
            Me.nud_PME_Pos_Ausgefahren.BackColor = Color.White

        End If
ErrorHandler:
    End Sub

    ''' <summary>
    ''' Same marking with no limit, against the feedback text box paired with this entry.
    ''' </summary>
    Private Sub nud_PME_Rueckmeldung_Eingefahren_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Rueckmeldung_Eingefahren.ValueChanged
        On Error GoTo ErrorHandler
        If Me.nud_PME_Rueckmeldung_Eingefahren.Value <> CInt(Me.txt_IW_PME_Rueckmeldung_Eingefahren.Text) Then
            Me.nud_PME_Rueckmeldung_Eingefahren.BackColor = Color.Yellow
        Else
            Me.nud_PME_Rueckmeldung_Eingefahren.BackColor = Color.White

        End If
ErrorHandler:
    End Sub

    Private Sub nud_PME_Rueckmeldung_Ausgefahren_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Rueckmeldung_Ausgefahren.ValueChanged
        On Error GoTo ErrorHandler
        If Me.nud_PME_Rueckmeldung_Ausgefahren.Value <> CInt(Me.txt_IW_PME_Rueckmeldung_Ausgefahren.Text) Then
            Me.nud_PME_Rueckmeldung_Ausgefahren.BackColor = Color.Yellow
        Else
            Me.nud_PME_Rueckmeldung_Ausgefahren.BackColor = Color.White

        End If
ErrorHandler:
    End Sub

    ''' <summary>
    ''' The paired text box name is spelled with an extra underscore, Vor_Pos, unlike the number
    ''' box.
    ''' </summary>
    Private Sub nud_PME_Rueckmeldung_VorPosEingefahren_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Rueckmeldung_VorPosEingefahren.ValueChanged
        On Error GoTo ErrorHandler
        If Me.nud_PME_Rueckmeldung_VorPosEingefahren.Value <> CInt(Me.txt_IW_PME_Rueckmeldung_Vor_PosEingefahren.Text) Then
            Me.nud_PME_Rueckmeldung_VorPosEingefahren.BackColor = Color.Yellow
        Else
            Me.nud_PME_Rueckmeldung_VorPosEingefahren.BackColor = Color.White

        End If
ErrorHandler:
    End Sub

    Private Sub nud_PME_Rueckmeldung_VorPosAusgefahren_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Rueckmeldung_VorPosAusgefahren.ValueChanged
        On Error GoTo ErrorHandler
        If Me.nud_PME_Rueckmeldung_VorPosAusgefahren.Value <> CInt(Me.txt_IW_PME_Rueckmeldung_Vor_PosAusgefahren.Text) Then
            Me.nud_PME_Rueckmeldung_VorPosAusgefahren.BackColor = Color.Yellow
        Else
            Me.nud_PME_Rueckmeldung_VorPosAusgefahren.BackColor = Color.White

        End If
ErrorHandler:
    End Sub

    Private Sub nud_PME_Max_Frequenz_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Max_Frequenz.ValueChanged
        On Error GoTo ErrorHandler
        ' The cap applies only while WELLETRA_MAX_Frequency is positive; at zero or below, entries
        ' are not limited.
        If (Me.WELLETRA_MAX_Frequency > 0) Then
            ' Setting Value here raises ValueChanged again inside this call. The nested run finds
            ' the value at the limit, sets nothing and colours the box, and then this run colours
            ' it once more. With a limit of 50 and an entry of 60, the box ends at 50 and is
            ' compared with its text as 50.
            If CDbl(Me.nud_PME_Max_Frequenz.Value) > Me.WELLETRA_MAX_Frequency Then
                ' If the limit lies below the control's Minimum, NumericUpDown throws here and the
                ' error path skips the colouring.
                Me.nud_PME_Max_Frequenz.Value = CDec(Me.WELLETRA_MAX_Frequency)
            End If
        End If

        ' The comparison uses the value after capping, so an entry cut down to the limit turns
        ' white when the text holds that limit.
        If Me.nud_PME_Max_Frequenz.Value <> CInt(Me.txt_IW_PME_max_Frequenz.Text) Then
            Me.nud_PME_Max_Frequenz.BackColor = Color.Yellow
        Else
            Me.nud_PME_Max_Frequenz.BackColor = Color.White

        End If
ErrorHandler:
    End Sub

    ''' <summary>
    ''' Same cap as the maximum frequency box, against the same WELLETRA_MAX_Frequency, then
    ''' coloured against its own text box.
    ''' </summary>
    Private Sub nud_PME_Frequenz_retracted_position_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Frequenz_retracted_position.ValueChanged
        On Error GoTo ErrorHandler
        If (Me.WELLETRA_MAX_Frequency > 0) Then
            If CDbl(Me.nud_PME_Frequenz_retracted_position.Value) > Me.WELLETRA_MAX_Frequency Then
                Me.nud_PME_Frequenz_retracted_position.Value = CDec(Me.WELLETRA_MAX_Frequency)
            End If
        End If
        If Me.nud_PME_Frequenz_retracted_position.Value <> CInt(Me.txt_IW_PME_Frequenz_retracted_position.Text) Then
            Me.nud_PME_Frequenz_retracted_position.BackColor = Color.Yellow
        Else
            Me.nud_PME_Frequenz_retracted_position.BackColor = Color.White

        End If
ErrorHandler:
    End Sub

    ''' <summary>
    ''' Same cap and colouring again, with the extended position text box as the reference.
    ''' </summary>
    Private Sub nud_PME_Frequenz_extended_position_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Frequenz_extended_position.ValueChanged
        On Error GoTo ErrorHandler
        If (Me.WELLETRA_MAX_Frequency > 0) Then
            If CDbl(Me.nud_PME_Frequenz_extended_position.Value) > Me.WELLETRA_MAX_Frequency Then
                Me.nud_PME_Frequenz_extended_position.Value = CDec(Me.WELLETRA_MAX_Frequency)
            End If
        End If
        If Me.nud_PME_Frequenz_extended_position.Value <> CInt(Me.txt_IW_PME_Frequenz_extended_position.Text) Then
            Me.nud_PME_Frequenz_extended_position.BackColor = Color.Yellow
        Else
            Me.nud_PME_Frequenz_extended_position.BackColor = Color.White

        End If
ErrorHandler:
    End Sub

    ''' <summary>
    ''' Force is capped by WELLETRA_MAX_Torque, and a limit of zero or less leaves the entry
    ''' uncapped.
    ''' </summary>
    Private Sub nud_PME_Max_Force_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Max_Force.ValueChanged
        On Error GoTo ErrorHandler
        If (Me.WELLETRA_MAX_Torque > 0) Then
            ' The decimal entry is widened to Double to compare with the limit, and the limit is
            ' turned back into Decimal with CDec to set it.
            If CDbl(Me.nud_PME_Max_Force.Value) > Me.WELLETRA_MAX_Torque Then
                Me.nud_PME_Max_Force.Value = CDec(Me.WELLETRA_MAX_Torque)
            End If
        End If
        ' Force is compared as a whole number, so a text of "7.5" rounds to 8 before the
        ' comparison.
        If Me.nud_PME_Max_Force.Value <> CInt(Me.txt_IW_PME_max_Force.Text) Then
            Me.nud_PME_Max_Force.BackColor = Color.Yellow
        Else
            Me.nud_PME_Max_Force.BackColor = Color.White
        End If
ErrorHandler:
    End Sub

    ''' <summary>
    ''' No cap applies here, only the whole-number comparison with the paired text box.
    ''' </summary>
    Private Sub nud_PME_Beschleunigung_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Beschleunigung.ValueChanged
        On Error GoTo ErrorHandler
        If Me.nud_PME_Beschleunigung.Value <> CInt(Me.txt_IW_PME_Beschleunigung.Text) Then
            Me.nud_PME_Beschleunigung.BackColor = Color.Yellow
        Else
            Me.nud_PME_Beschleunigung.BackColor = Color.White

        End If
ErrorHandler:
    End Sub

    ''' <summary>
    ''' Same plain marking as the box above, with no limit.
    ''' </summary>
    Private Sub nud_PME_Verzoegerung_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Verzoegerung.ValueChanged
        On Error GoTo ErrorHandler
        If Me.nud_PME_Verzoegerung.Value <> CInt(Me.txt_IW_PME_Verzoegerung.Text) Then
            Me.nud_PME_Verzoegerung.BackColor = Color.Yellow
        Else
            Me.nud_PME_Verzoegerung.BackColor = Color.White
        End If
ErrorHandler:
    End Sub

    ''' <summary>
    ''' A fractional entry such as 1.5 never equals the whole number from CInt, so it always shows
    ''' yellow.
    ''' </summary>
    Private Sub nud_PME_Pfaktor_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Pfaktor.ValueChanged
        On Error GoTo ErrorHandler
        If Me.nud_PME_Pfaktor.Value <> CInt(Me.txt_IW_PME_Pfaktor.Text) Then
            Me.nud_PME_Pfaktor.BackColor = Color.Yellow
        Else
            Me.nud_PME_Pfaktor.BackColor = Color.White
        End If
ErrorHandler:
    End Sub

    ''' <summary>
    ''' Same plain marking, against the position window text box.
    ''' </summary>
    Private Sub nud_PME_PositionWindow_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_PositionWindow.ValueChanged
        On Error GoTo ErrorHandler
        If Me.nud_PME_PositionWindow.Value <> CInt(Me.txt_IW_PME_PositionWindow.Text) Then
            Me.nud_PME_PositionWindow.BackColor = Color.Yellow
        Else
            Me.nud_PME_PositionWindow.BackColor = Color.White
        End If
ErrorHandler:
    End Sub

    ''' <summary>
    ''' The position handlers from here on repeat the same yellow and white marking, each against
    ''' its own paired text box, with no limit applied.
    ''' </summary>
    Private Sub nud_PME_Pos1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Pos1.ValueChanged

        On Error GoTo ErrorHandler
        If Me.nud_PME_Pos1.Value <> CInt(Me.txt_IW_PME_Pos1.Text) Then
            Me.nud_PME_Pos1.BackColor = Color.Yellow
        Else
            Me.nud_PME_Pos1.BackColor = Color.White

        End If
ErrorHandler:
    End Sub

    Private Sub nud_PME_Pos2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Pos2.ValueChanged

        On Error GoTo ErrorHandler
        If Me.nud_PME_Pos2.Value <> CInt(Me.txt_IW_PME_Pos2.Text) Then
            Me.nud_PME_Pos2.BackColor = Color.Yellow
        Else
            Me.nud_PME_Pos2.BackColor = Color.White

        End If
ErrorHandler:
    End Sub

    ''' <summary>
    ''' Same marking for position 4, and unreadable paired text leaves the colour unchanged.
    ''' </summary>
    Private Sub nud_PME_Pos4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Pos4.ValueChanged


        On Error GoTo ErrorHandler
        If Me.nud_PME_Pos4.Value <> CInt(Me.txt_IW_PME_Pos4.Text) Then

            Me.nud_PME_Pos4.BackColor = Color.Yellow
        Else
            Me.nud_PME_Pos4.BackColor = Color.White
        End If
ErrorHandler:
    End Sub

    Private Sub nud_PME_Pos6_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Pos6.ValueChanged

        On Error GoTo ErrorHandler
        If Me.nud_PME_Pos6.Value <> CInt(Me.txt_IW_PME_Pos6.Text) Then
            Me.nud_PME_Pos6.BackColor = Color.Yellow
        Else
            Me.nud_PME_Pos6.BackColor = Color.White
        End If
ErrorHandler:
    End Sub

    Private Sub nud_PME_Pos7_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Pos7.ValueChanged

        On Error GoTo ErrorHandler
        If Me.nud_PME_Pos7.Value <> CInt(Me.txt_IW_PME_Pos7.Text) Then
            Me.nud_PME_Pos7.BackColor = Color.Yellow
        Else
            Me.nud_PME_Pos7.BackColor = Color.White

        End If
ErrorHandler:
    End Sub

    ''' <summary>
    ''' The last position handler, built like the others, where the colour changes only when the
    ''' paired text converts to a whole number.
    ''' </summary>
    Private Sub nud_PME_Pos8_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_PME_Pos8.ValueChanged

        On Error GoTo ErrorHandler
        If Me.nud_PME_Pos8.Value <> CInt(Me.txt_IW_PME_Pos8.Text) Then
            Me.nud_PME_Pos8.BackColor = Color.Yellow
        Else
            Me.nud_PME_Pos8.BackColor = Color.White

        End If
ErrorHandler:
    End Sub


End Class
