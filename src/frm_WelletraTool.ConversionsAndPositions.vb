' Turns operator entries into drive parameter values, lays out the position fields, and handles
' the connection page and serial errors. Convert_Input_DW scales a decimal entry to an Integer and
' splits its hex form into four byte-sized hex strings. Convert_Input_DW_613 first subtracts the
' position 1 entry, and Add_Offset adds that entry back onto a value when the eight-position box
' is checked. The two position TextChanged handlers derive two analog setpoint voltages and write
' them through Convert_Input_W and WriteParameterW to parameters 402 and 403. Writes depend on the
' shared state sp_ComConnection.IsOpen and All_values_read.
Option Explicit On

Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the four ByRef strings, most significant first. Groups are not zero-padded, and an
    ''' odd-length hex string leaves a single digit in its top group. Example: "12,5" with Faktor
    ''' 1000 gives 12500, which is "30D4", so the result is "0", "0", "30", "D4".
    ''' </summary>
    Private Sub Convert_Input_DW(ByVal Eingabewert As String, ByVal Faktor As Integer, ByRef Wert_1W As String, ByRef Wert_2W As String, ByRef Wert_3W As String, ByRef Wert_4W As String)

        ' The comma is replaced because Val only accepts "." as decimal point. CInt rounds half to
        ' even and throws OverflowException outside the Integer range. A negative result comes
        ' back from Hex as eight two's-complement digits, for example -1 gives "FFFFFFFF".
        Dim wert As String = Hex(CInt(Val(Replace(Eingabewert, ",", ".")) * Faktor))
        ' Hex of an Integer never exceeds eight digits, so this keeps the whole string and only
        ' guards the eight-digit case.
        wert = Microsoft.VisualBasic.Right(wert, 8)

        Wert_1W = "0"
        Wert_2W = "0"
        Wert_3W = "0"
        Wert_4W = "0"

        ' Hex returns at least "0", so one branch always matches and the preset "0" values only
        ' remain for the unused upper groups.
        If Len(wert) = 8 Then
            Wert_1W = Mid(wert, 1, 2)
            Wert_2W = Mid(wert, 3, 2)
            Wert_3W = Mid(wert, 5, 2)
            Wert_4W = Mid(wert, 7, 2)
        ElseIf Len(wert) = 7 Then
            Wert_1W = Mid(wert, 1, 1)
            Wert_2W = Mid(wert, 2, 2)
            Wert_3W = Mid(wert, 4, 2)
            Wert_4W = Mid(wert, 6, 2)
        ElseIf Len(wert) = 6 Then
            Wert_1W = "0"
            Wert_2W = Mid(wert, 1, 2)
            Wert_3W = Mid(wert, 3, 2)
            Wert_4W = Mid(wert, 5, 2)
        ElseIf Len(wert) = 5 Then
            Wert_1W = "0"
            Wert_2W = Mid(wert, 1, 1)
            Wert_3W = Mid(wert, 2, 2)
            Wert_4W = Mid(wert, 4, 2)
        ElseIf Len(wert) = 4 Then
            Wert_1W = "0"
            Wert_2W = "0"
            Wert_3W = Mid(wert, 1, 2)
            Wert_4W = Mid(wert, 3, 2)
        ElseIf Len(wert) = 3 Then
            Wert_1W = "0"
            Wert_2W = "0"
            Wert_3W = Mid(wert, 1, 1)
            Wert_4W = Mid(wert, 2, 2)
        ElseIf Len(wert) = 2 Then
            Wert_1W = "0"
            Wert_2W = "0"
            Wert_3W = "0"
            Wert_4W = Mid(wert, 1, 2)
        ElseIf Len(wert) = 1 Then
            Wert_1W = "0"
            Wert_2W = "0"
            Wert_3W = "0"
            Wert_4W = Mid(wert, 1, 1)
        End If

    End Sub

    ''' <summary>
    ''' With cb_8_prog_positions checked, adds the position 1 entry to Ausgangswert in thousandths.
    ''' Otherwise it leaves the string untouched, comma included. Example: "10,5" with position 1
    ''' "2" gives 10500 + 2000 = 12500, and 12500 / 1000 = 12.5.
    ''' </summary>
    Private Sub Add_Offset(ByRef Ausgangswert As String)
        ' Assigning the Double to an Integer rounds to the nearest thousandth count before the
        ' addition, so finer digits are lost.
        Dim wert As Integer = Val(Replace(Ausgangswert, ",", ".")) * 1000
        Dim Pos1_Wert As Integer = Val(Replace(txt_IW_PME_Pos1.Text, ",", ".")) * 1000

        If cb_8_prog_positions.Checked = True Then
            ' The Double result is turned back into a string in the current culture, so the
            ' decimal separator may come out as "," or ".". Callers then run it through Replace
            ' before Val.
            Ausgangswert = (wert + Pos1_Wert) / 1000
        End If


    End Sub

    ''' <summary>
    ''' Same byte split as Convert_Input_DW, but the value is taken relative to the position 1
    ''' entry, which is the same field Add_Offset adds. Example: "5" with position 1 "2" and Faktor
    ''' 1000 gives 5000 - 2000 = 3000, which is "BB8", so the result is "0", "0", "B", "B8".
    ''' </summary>
    Private Sub Convert_Input_DW_613(ByVal Eingabewert As String, ByVal Faktor As Integer, ByRef Wert_1W As String, ByRef Wert_2W As String, ByRef Wert_3W As String, ByRef Wert_4W As String)

        Dim wert_soll As Integer = Val(Replace(Eingabewert, ",", ".")) * Faktor 'Übergebenen Wert umrechnen
        Dim Pos1_Wert As Integer = Val(Replace(txt_IW_PME_Pos1.Text, ",", ".")) * Faktor 'Übergebenen Wert umrechnen
        ' An input below position 1 gives a negative difference, which Hex renders as eight
        ' two's-complement digits, for example "FFFFF830" for -2000.
        Dim wert As String = Hex(wert_soll - Pos1_Wert)

        wert = Microsoft.VisualBasic.Right(wert, 8)

        Wert_1W = "0"
        Wert_2W = "0"
        Wert_3W = "0"
        Wert_4W = "0"

        If Len(wert) = 8 Then
            Wert_1W = Mid(wert, 1, 2)
            Wert_2W = Mid(wert, 3, 2)
            Wert_3W = Mid(wert, 5, 2)
            Wert_4W = Mid(wert, 7, 2)
        ElseIf Len(wert) = 7 Then
            Wert_1W = Mid(wert, 1, 1)
            Wert_2W = Mid(wert, 2, 2)
            Wert_3W = Mid(wert, 4, 2)
            Wert_4W = Mid(wert, 6, 2)
        ElseIf Len(wert) = 6 Then
            Wert_1W = "0"
            Wert_2W = Mid(wert, 1, 2)
            Wert_3W = Mid(wert, 3, 2)
            Wert_4W = Mid(wert, 5, 2)
        ElseIf Len(wert) = 5 Then
            Wert_1W = "0"
            Wert_2W = Mid(wert, 1, 1)
            Wert_3W = Mid(wert, 2, 2)
            Wert_4W = Mid(wert, 4, 2)
        ElseIf Len(wert) = 4 Then
            Wert_1W = "0"
            Wert_2W = "0"
            Wert_3W = Mid(wert, 1, 2)
            Wert_4W = Mid(wert, 3, 2)
        ElseIf Len(wert) = 3 Then
            Wert_1W = "0"
            Wert_2W = "0"
            Wert_3W = Mid(wert, 1, 1)
            Wert_4W = Mid(wert, 2, 2)
        ElseIf Len(wert) = 2 Then
            Wert_1W = "0"
            Wert_2W = "0"
            Wert_3W = "0"
            Wert_4W = Mid(wert, 1, 2)
        ElseIf Len(wert) = 1 Then
            Wert_1W = "0"
            Wert_2W = "0"
            Wert_3W = "0"
            Wert_4W = Mid(wert, 1, 1)
        End If

    End Sub


    Private Sub cbt_Werkseinstellung_programmieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_Werkseinstellung_programmieren.Click
        ' Writes parameter 523 with no prior connection or drive-state check, unlike the encoder
        ' reset handler below.
        WriteParameterW(523, 0, 0, 1)
    End Sub


    ''' <summary>
    ''' Bound to the MouseClick of two buttons, so both run the same checks and reset sequence.
    ''' </summary>
    Private Sub cbt_Reset_Encoder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_Reset_Encoder.MouseClick, cbt_Reset_Encoder_Customer.MouseClick

        ' Defaults to allowed. When the port is closed the drive check is skipped and the reset
        ' sequence still runs.
        Reset_encoder_enable = True

        If (sp_ComConnection.IsOpen = True) Then
            ' Refreshes tb_Statuswort from parameter 741 so the check below uses the drive's
            ' current status rather than a stale one.
            ReadParameterDW(741, 0, 1, tb_Statuswort.Text)
            ' Blocks the reset when bit value 4 of the status word is set or jog mode is active,
            ' but only while the current fault field reads "0". Example: status 5 gives 5 And 4 =
            ' 4, so the reset is blocked. Status 3 gives 0, so it is allowed.
            If (((Val(tb_Statuswort.Text) And 4) = 4) Or jog_mode_active = True) And txt_IW_Stoerung_aktuell.Text = "0" Then
                MsgBox("Please remove the enable drive signal !")
                Reset_encoder_enable = False
            End If
        End If


        If Reset_encoder_enable = True Then
            ' The modal message box holds the sequence open between the two calls.
            ' FinishToReset_Encoder runs only after the user dismisses it.
            PrepareToReset_Encoder()
            MsgBox("'Encoder Reset' finished")
            FinishToReset_Encoder()
        End If

    End Sub

#Region "Ablaufsteuerung"


    Private Sub txt_IW_PME_Poti_Einstellung2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_IW_PME_Poti_Einstellung2.TextChanged

    End Sub

    Private Sub pg_Connection_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pg_Connection.Enter
        '------------------------------------------------------------------------------------------------------
        '   Serial Connection
        '-------------------------------------------------------------------------------------------------------
        ' Mono raises Enter again when a control of this page is clicked, also after a message box
        ' while the window lacks the focus, which would wipe the chosen port before Connect. Only
        ' the page's own selection (start, tab change), with no control of it active, rebuilds the list.
        If pg_Connection.Contains(ActiveControl) Then Exit Sub
        ' The list is rebuilt from the ports present right now, and myPort keeps that array for
        ' the rest of the form.
        ComboBox_Com_Port.Items.Clear()
        myPort = System.IO.Ports.SerialPort.GetPortNames()
        ComboBox_Com_Port.Items.AddRange(myPort)

        ' Defaults are set first and then overwritten by the open port's real settings, so a live
        ' connection is always what the page shows.
        ComboBox_Com_Port.Text = "COM1"
        ComboBox_BaudRate.Text = "38400"

        If sp_ComConnection.IsOpen Then
            ComboBox_Com_Port.Text = sp_ComConnection.PortName
            ComboBox_BaudRate.Text = sp_ComConnection.BaudRate
        End If

    End Sub

    ''' <summary>
    ''' Shows the extra position rows and moves the retracted and extended controls into the
    ''' right-hand grid. Here they are labelled positions 2 and 4, whereas show_8_positions labels
    ''' them 1 and 2. Only the Pos2, Pos4, Pos6, Pos7 and Pos8 controls are toggled.
    ''' </summary>
    Private Sub cbt_8_position_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        lbl_PME_Pos2.Visible = True
        lbl_PME_Pos4.Visible = True
        lbl_PME_Pos6.Visible = True
        lbl_PME_Pos7.Visible = True
        lbl_PME_Pos8.Visible = True

        txt_IW_PME_Pos8.Visible = True
        txt_IW_PME_Pos2.Visible = True
        txt_IW_PME_Pos4.Visible = True
        txt_IW_PME_Pos6.Visible = True
        txt_IW_PME_Pos7.Visible = True
        txt_IW_PME_Pos8.Visible = True

        nud_PME_Pos2.Visible = True
        nud_PME_Pos4.Visible = True
        nud_PME_Pos6.Visible = True
        nud_PME_Pos7.Visible = True
        nud_PME_Pos8.Visible = True

        ' These coordinates match show_8_positions, so a layout change must be made in both
        ' methods.
        lbl_PME_Pos_Eingefahren.Location = New System.Drawing.Point(393, 121)
        lbl_PME_Pos_Eingefahren.Text = "position 2 [mm]:"

        txt_IW_PME_Pos_Eingefahren.Location = New System.Drawing.Point(500, 119)
        nud_PME_Pos_Eingefahren.Location = New System.Drawing.Point(571, 119)

        lbl_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(393, 177)
        lbl_PME_Pos_Ausgefahren.Text = "position 4 [mm]:"

        txt_IW_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(500, 175)
        nud_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(571, 175)

    End Sub

    ''' <summary>
    ''' Public counterpart of the eight-position layout, with the retracted and extended fields
    ''' acting as positions 1 and 2 of the grid.
    ''' </summary>
    Public Sub show_8_positions()
        lbl_PME_Pos2.Visible = True
        lbl_PME_Pos4.Visible = True
        lbl_PME_Pos6.Visible = True
        lbl_PME_Pos7.Visible = True
        lbl_PME_Pos8.Visible = True

        txt_IW_PME_Pos2.Visible = True
        txt_IW_PME_Pos4.Visible = True
        txt_IW_PME_Pos6.Visible = True
        txt_IW_PME_Pos7.Visible = True
        txt_IW_PME_Pos8.Visible = True

        nud_PME_Pos2.Visible = True
        nud_PME_Pos4.Visible = True
        nud_PME_Pos6.Visible = True
        nud_PME_Pos7.Visible = True
        nud_PME_Pos8.Visible = True

        lbl_PME_Pos_Eingefahren.Location = New System.Drawing.Point(393, 121)
        lbl_PME_Pos_Eingefahren.Text = "position 1 [mm]:"

        txt_IW_PME_Pos_Eingefahren.Location = New System.Drawing.Point(500, 119)
        nud_PME_Pos_Eingefahren.Location = New System.Drawing.Point(571, 119)

        lbl_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(393, 177)
        lbl_PME_Pos_Ausgefahren.Text = "position 2 [mm]:"

        txt_IW_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(500, 175)
        nud_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(571, 175)

    End Sub

    ''' <summary>
    ''' Hides the extra rows and returns the retracted and extended controls to the left-hand
    ''' two-position layout.
    ''' </summary>
    Private Sub cbt_no_8_position_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        lbl_PME_Pos2.Visible = False

        lbl_PME_Pos4.Visible = False
        lbl_PME_Pos6.Visible = False
        lbl_PME_Pos7.Visible = False
        lbl_PME_Pos8.Visible = False

        txt_IW_PME_Pos2.Visible = False
        txt_IW_PME_Pos4.Visible = False
        txt_IW_PME_Pos6.Visible = False
        txt_IW_PME_Pos7.Visible = False
        txt_IW_PME_Pos8.Visible = False

        nud_PME_Pos2.Visible = False
        nud_PME_Pos4.Visible = False
        nud_PME_Pos6.Visible = False
        nud_PME_Pos7.Visible = False
        nud_PME_Pos8.Visible = False

        lbl_PME_Pos_Eingefahren.Location = New System.Drawing.Point(11, 65)
        lbl_PME_Pos_Eingefahren.Text = "retracted position [mm]:"

        txt_IW_PME_Pos_Eingefahren.Location = New System.Drawing.Point(207, 62)
        nud_PME_Pos_Eingefahren.Location = New System.Drawing.Point(280, 63)

        lbl_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(11, 93)
        lbl_PME_Pos_Ausgefahren.Text = "extended position [mm]:"

        txt_IW_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(207, 90)
        nud_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(280, 91)

    End Sub

    ''' <summary>
    ''' Public counterpart of cbt_no_8_position_Click. The coordinates and labels are identical, so
    ''' edits must be mirrored in both.
    ''' </summary>
    Public Sub no_8_positions()

        lbl_PME_Pos2.Visible = False

        lbl_PME_Pos4.Visible = False
        lbl_PME_Pos6.Visible = False
        lbl_PME_Pos7.Visible = False
        lbl_PME_Pos8.Visible = False

        txt_IW_PME_Pos2.Visible = False
        txt_IW_PME_Pos4.Visible = False
        txt_IW_PME_Pos6.Visible = False
        txt_IW_PME_Pos7.Visible = False
        txt_IW_PME_Pos8.Visible = False

        nud_PME_Pos2.Visible = False
        nud_PME_Pos4.Visible = False
        nud_PME_Pos6.Visible = False
        nud_PME_Pos7.Visible = False
        nud_PME_Pos8.Visible = False

        lbl_PME_Pos_Eingefahren.Location = New System.Drawing.Point(11, 65)
        lbl_PME_Pos_Eingefahren.Text = "retracted position [mm]:"

        txt_IW_PME_Pos_Eingefahren.Location = New System.Drawing.Point(207, 62)
        nud_PME_Pos_Eingefahren.Location = New System.Drawing.Point(280, 63)

        lbl_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(11, 93)
        lbl_PME_Pos_Ausgefahren.Text = "extended position [mm]:"

        txt_IW_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(207, 90)
        nud_PME_Pos_Ausgefahren.Location = New System.Drawing.Point(280, 91)

    End Sub

    ''' <summary>
    ''' Each tab change reapplies the range limits read from the drive to every position spinner, so
    ''' user entries stay within them.
    ''' </summary>
    Private Sub tab_Main_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tab_Main.Selected

        ' The All_values_read guard keeps the spinner ranges unchanged until the drive values have
        ' been read into the text fields.
        If sp_ComConnection.IsOpen = True And All_values_read > 0.5 Then

            ' The String is converted implicitly to Decimal, so non-numeric text throws
            ' InvalidCastException. If a new Minimum exceeds a spinner's Value or Maximum,
            ' NumericUpDown raises those to match.
            nud_PME_Pos_Eingefahren.Minimum = txt_CS_IW_ParA_min_Pos.Text
            nud_PME_Pos_Ausgefahren.Minimum = txt_CS_IW_ParA_min_Pos.Text

            nud_PME_Pos1.Minimum = txt_CS_IW_ParA_min_Pos.Text
            nud_PME_Pos2.Minimum = txt_CS_IW_ParA_min_Pos.Text
            nud_PME_Pos4.Minimum = txt_CS_IW_ParA_min_Pos.Text
            nud_PME_Pos6.Minimum = txt_CS_IW_ParA_min_Pos.Text
            nud_PME_Pos7.Minimum = txt_CS_IW_ParA_min_Pos.Text
            nud_PME_Pos8.Minimum = txt_CS_IW_ParA_min_Pos.Text

            ' Setting Maximum after Minimum matters: if the max text is below the min text,
            ' NumericUpDown lowers Minimum to the new Maximum.
            nud_PME_Pos_Eingefahren.Maximum = txt_CS_IW_ParA_max_Pos.Text
            nud_PME_Pos_Ausgefahren.Maximum = txt_CS_IW_ParA_max_Pos.Text

            nud_PME_Pos1.Maximum = txt_CS_IW_ParA_max_Pos.Text
            nud_PME_Pos2.Maximum = txt_CS_IW_ParA_max_Pos.Text
            nud_PME_Pos4.Maximum = txt_CS_IW_ParA_max_Pos.Text
            nud_PME_Pos6.Maximum = txt_CS_IW_ParA_max_Pos.Text
            nud_PME_Pos7.Maximum = txt_CS_IW_ParA_max_Pos.Text
            nud_PME_Pos8.Maximum = txt_CS_IW_ParA_max_Pos.Text
        End If

    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so partial entries such as "1" are evaluated and may trigger writes
    ''' or the range message. The body is duplicated in the retracted-position handler, and changes
    ''' must be mirrored there.
    ''' </summary>
    Private Sub txt_IW_PME_Pos_Ausgefahren_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_IW_PME_Pos_Ausgefahren.TextChanged
        Dim msw As String = ""
        Dim lsw As String = ""

        'Berechnung des Setpoints K bei aktueller Ein- und Ausfahrposition
        Dim delta_max_min As Double = Val(txt_IW_ParA_max_Pos.Text) - Val(txt_IW_ParA_min_Pos.Text)
        Dim delta_stellung As Double = Val(txt_IW_PME_Pos_Ausgefahren.Text) - Val(txt_IW_PME_Pos_Eingefahren.Text)
        Dim Setpoint_max_min As Double
        Dim Spannung_Pos1 As Double
        Dim Spannung_Pos2 As Double


        ' The two steps reduce to a line that gives 0 V at the retracted position and 10 V at the
        ' extended one, extended to the absolute min and max. Example: min 0, max 100, retracted
        ' 20, extended 80 gives Setpoint_max_min 6.667, then Spannung_Pos1 -3.333 and
        ' Spannung_Pos2 13.333.
        If (((delta_max_min <> 0) And (delta_stellung <> 0))) Then
            Setpoint_max_min = (10 / (delta_stellung / delta_max_min)) - 10
        Else
            Setpoint_max_min = 0
        End If

        ' When the position span equals the absolute span the divisor is zero, and both voltages
        ' fall back to 0 even if the positions are shifted.
        If (delta_max_min - delta_stellung) <> 0 Then
            Spannung_Pos1 = ((((Val(txt_IW_PME_Pos_Eingefahren.Text) - Val(txt_IW_ParA_min_Pos.Text)) / (delta_max_min - delta_stellung)) * Setpoint_max_min) * -1)
            Spannung_Pos2 = (10 - (((Val(txt_IW_PME_Pos_Ausgefahren.Text) - Val(txt_IW_ParA_max_Pos.Text)) / (delta_max_min - delta_stellung)) * Setpoint_max_min))
        Else
            Spannung_Pos1 = 0
            Spannung_Pos2 = 0
        End If

        If cb_analog_setpoint.Checked = True Then
            ' Voltages beyond ±50 are rejected with a message and nothing is written. When the
            ' port is closed this test is false, and the else branch writes nothing either.
            If ((sp_ComConnection.IsOpen = True) And (Spannung_Pos1 > +50 Or Spannung_Pos1 < -50 Or Spannung_Pos2 > +50 Or Spannung_Pos2 < -50) And cb_analog_setpoint.Checked = True) Then
                Spannung_Pos1 = 0
                Spannung_Pos2 = 0
                MsgBox("The choosen values are to fare away from the absolute min. and max. position. Please choose other values.")
            Else

                If sp_ComConnection.IsOpen = True And All_values_read > 0 Then
                    Convert_Input_W(Str(Spannung_Pos1), 100, msw, lsw)
                    ' A negative value in the gear ratio field swaps the targets, so the min-end
                    ' voltage goes to 403 and the max-end voltage to 402.
                    If (Val(txt_IW_ParA_G_Uebersetzung.Text) >= 0) Then
                        WriteParameterW(402, 0, msw, lsw)
                    Else
                        WriteParameterW(403, 0, msw, lsw)
                    End If

                    Convert_Input_W(Str(Spannung_Pos2), 100, msw, lsw)
                    If (Val(txt_IW_ParA_G_Uebersetzung.Text) >= 0) Then
                        WriteParameterW(403, 0, msw, lsw)
                    Else
                        WriteParameterW(402, 0, msw, lsw)
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same calculation and writes as the extended-position handler, so a change to either position
    ''' field recomputes both voltages from the current text of both fields.
    ''' </summary>
    Private Sub txt_IW_PME_Pos_Eingefahren_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_IW_PME_Pos_Eingefahren.TextChanged

        Dim msw As String = ""
        Dim lsw As String = ""

        'Berechnung des Setpoints K bei aktueller Ein- und Ausfahrposition
        Dim delta_max_min As Double = Val(txt_IW_ParA_max_Pos.Text) - Val(txt_IW_ParA_min_Pos.Text)
        Dim delta_stellung As Double = Val(txt_IW_PME_Pos_Ausgefahren.Text) - Val(txt_IW_PME_Pos_Eingefahren.Text)
        Dim Setpoint_max_min As Double
        Dim Spannung_Pos1 As Double
        Dim Spannung_Pos2 As Double

        If (((delta_max_min <> 0) And (delta_stellung <> 0))) Then
            Setpoint_max_min = (10 / (delta_stellung / delta_max_min)) - 10
        Else
            Setpoint_max_min = 0
        End If

        If (delta_max_min - delta_stellung) <> 0 Then
            Spannung_Pos1 = ((((Val(txt_IW_PME_Pos_Eingefahren.Text) - Val(txt_IW_ParA_min_Pos.Text)) / (delta_max_min - delta_stellung)) * Setpoint_max_min) * -1)
            Spannung_Pos2 = (10 - (((Val(txt_IW_PME_Pos_Ausgefahren.Text) - Val(txt_IW_ParA_max_Pos.Text)) / (delta_max_min - delta_stellung)) * Setpoint_max_min))
        Else
            Spannung_Pos1 = 0
            Spannung_Pos2 = 0
        End If

        If cb_analog_setpoint.Checked = True Then

            If ((sp_ComConnection.IsOpen = True) And (Spannung_Pos1 > +50 Or Spannung_Pos1 < -50 Or Spannung_Pos2 > +50 Or Spannung_Pos2 < -50) And cb_analog_setpoint.Checked = True) Then
                Spannung_Pos1 = 0
                Spannung_Pos2 = 0
                MsgBox("The choosen values are to fare away from the absolute min. and max. position. Please choose other values.")
            Else


                If sp_ComConnection.IsOpen = True And All_values_read > 0 Then
                    Convert_Input_W(Str(Spannung_Pos1), 100, msw, lsw)
                    If (Val(txt_IW_ParA_G_Uebersetzung.Text) >= 0) Then
                        WriteParameterW(402, 0, msw, lsw)
                    Else
                        WriteParameterW(403, 0, msw, lsw)
                    End If

                    Convert_Input_W(Str(Spannung_Pos2), 100, msw, lsw)
                    If (Val(txt_IW_ParA_G_Uebersetzung.Text) >= 0) Then
                        WriteParameterW(403, 0, msw, lsw)
                    Else
                        WriteParameterW(402, 0, msw, lsw)
                    End If
                End If
            End If

        End If

    End Sub

#End Region

    ''' <summary>
    ''' SerialPort raises this event on a worker thread, so the message box is not tied to the form
    ''' and appears once per reported error.
    ''' </summary>
    Private Sub sp_ComConnection_ErrorReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles sp_ComConnection.ErrorReceived

        MsgBox("Error serial connection. Check Serial Port")

    End Sub

End Class
