' Event handlers for the bus parameter controls of frm_WelletraTool. Each editable combo box or
' numeric box is compared with its cb_IW_ or txt_IW_ counterpart, turning yellow when they differ
' and white when they match. Several change handlers first force a disallowed selection back to a
' permitted index, and for the setpoints and the controlword source the disallowed indices depend
' on Type_of_FC. Cancel copies every counterpart back into the editable controls; Send converts
' each editable value with Convert_Input_W, writes it with WriteParameterW, then reads parameter
' 509 back into cb_IW_Source_Controlword, whose own change handler writes parameter 610 and uses
' parameter 746 to show or hide the IP and subnet boxes.
Option Explicit On 
Option Strict Off

Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every selection change, including those made by Cancel and by this handler itself.
    ''' With Type_of_FC 2, only indices 0, 1, 11, 12, 15 and those above 20 survive; with 5, only 0,
    ''' 1, 2 and those above 20 survive; any other type keeps any index. The handlers for setpoints
    ''' 2 and 3 repeat the same lists, so a change to one list has to be copied to the others.
    ''' </summary>
    Private Sub cb_BusSetPoint_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_BusSetPoint_1.SelectedIndexChanged
        ' Any runtime error jumps straight to Error_Trap, which ends the handler without reporting
        ' anything, so the background colour may be left as it was.
        On Error GoTo Error_Trap

        If Type_of_FC = 2 Then
            If cb_BusSetPoint_1.SelectedIndex = 2 Or cb_BusSetPoint_1.SelectedIndex = 3 Or cb_BusSetPoint_1.SelectedIndex = 4 Or cb_BusSetPoint_1.SelectedIndex = 5 Or cb_BusSetPoint_1.SelectedIndex = 6 Or cb_BusSetPoint_1.SelectedIndex = 7 Or cb_BusSetPoint_1.SelectedIndex = 8 Or cb_BusSetPoint_1.SelectedIndex = 9 Or cb_BusSetPoint_1.SelectedIndex = 10 Or cb_BusSetPoint_1.SelectedIndex = 13 Or cb_BusSetPoint_1.SelectedIndex = 14 Or cb_BusSetPoint_1.SelectedIndex = 16 Or cb_BusSetPoint_1.SelectedIndex = 17 Or cb_BusSetPoint_1.SelectedIndex = 18 Or cb_BusSetPoint_1.SelectedIndex = 19 Or cb_BusSetPoint_1.SelectedIndex = 20 Then
                ' Assigning SelectedIndex here raises SelectedIndexChanged again. The nested call
                ' sees index 0, which neither list blocks, so it only sets the colour and does not
                ' recurse further. For example, picking 5 on type 2 becomes 0.
                cb_BusSetPoint_1.SelectedIndex = 0
            End If
        End If

        If Type_of_FC = 5 Then
            If cb_BusSetPoint_1.SelectedIndex = 3 Or cb_BusSetPoint_1.SelectedIndex = 4 Or cb_BusSetPoint_1.SelectedIndex = 5 Or cb_BusSetPoint_1.SelectedIndex = 6 Or cb_BusSetPoint_1.SelectedIndex = 7 Or cb_BusSetPoint_1.SelectedIndex = 8 Or cb_BusSetPoint_1.SelectedIndex = 9 Or cb_BusSetPoint_1.SelectedIndex = 10 Or cb_BusSetPoint_1.SelectedIndex = 11 Or cb_BusSetPoint_1.SelectedIndex = 12 Or cb_BusSetPoint_1.SelectedIndex = 13 Or cb_BusSetPoint_1.SelectedIndex = 14 Or cb_BusSetPoint_1.SelectedIndex = 15 Or cb_BusSetPoint_1.SelectedIndex = 16 Or cb_BusSetPoint_1.SelectedIndex = 17 Or cb_BusSetPoint_1.SelectedIndex = 18 Or cb_BusSetPoint_1.SelectedIndex = 19 Or cb_BusSetPoint_1.SelectedIndex = 20 Then
                cb_BusSetPoint_1.SelectedIndex = 0
            End If
        End If

        ' The colour is decided after the coercion, so a reset to 0 is what gets compared, not the
        ' rejected choice. Yellow marks a value that differs from cb_IW_Bus_Setpoint1; Send sets
        ' it back to white after writing.
        If Not cb_BusSetPoint_1.SelectedIndex = cb_IW_Bus_Setpoint1.SelectedIndex Then
            cb_BusSetPoint_1.BackColor = Color.Yellow
        Else
            cb_BusSetPoint_1.BackColor = Color.White
        End If

Error_Trap:
    End Sub

    ''' <summary>
    ''' Same rules as setpoint 1, compared against cb_IW_Bus_Setpoint2. Send writes this value to
    ''' parameter 546 with 4 as second argument for type 2, or to 547 with 0 for type 5.
    ''' </summary>
    Private Sub cb_BusSetPoint_2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_BusSetPoint_2.SelectedIndexChanged
        On Error GoTo Error_Trap

        If Type_of_FC = 2 Then
            If cb_BusSetPoint_2.SelectedIndex = 2 Or cb_BusSetPoint_2.SelectedIndex = 3 Or cb_BusSetPoint_2.SelectedIndex = 4 Or cb_BusSetPoint_2.SelectedIndex = 5 Or cb_BusSetPoint_2.SelectedIndex = 6 Or cb_BusSetPoint_2.SelectedIndex = 7 Or cb_BusSetPoint_2.SelectedIndex = 8 Or cb_BusSetPoint_2.SelectedIndex = 9 Or cb_BusSetPoint_2.SelectedIndex = 10 Or cb_BusSetPoint_2.SelectedIndex = 13 Or cb_BusSetPoint_2.SelectedIndex = 14 Or cb_BusSetPoint_2.SelectedIndex = 16 Or cb_BusSetPoint_2.SelectedIndex = 17 Or cb_BusSetPoint_2.SelectedIndex = 18 Or cb_BusSetPoint_2.SelectedIndex = 19 Or cb_BusSetPoint_2.SelectedIndex = 20 Then
                cb_BusSetPoint_2.SelectedIndex = 0
            End If
        End If

        If Type_of_FC = 5 Then
            If cb_BusSetPoint_2.SelectedIndex = 3 Or cb_BusSetPoint_2.SelectedIndex = 4 Or cb_BusSetPoint_2.SelectedIndex = 5 Or cb_BusSetPoint_2.SelectedIndex = 6 Or cb_BusSetPoint_2.SelectedIndex = 7 Or cb_BusSetPoint_2.SelectedIndex = 8 Or cb_BusSetPoint_2.SelectedIndex = 9 Or cb_BusSetPoint_2.SelectedIndex = 10 Or cb_BusSetPoint_2.SelectedIndex = 11 Or cb_BusSetPoint_2.SelectedIndex = 12 Or cb_BusSetPoint_2.SelectedIndex = 13 Or cb_BusSetPoint_2.SelectedIndex = 14 Or cb_BusSetPoint_2.SelectedIndex = 15 Or cb_BusSetPoint_2.SelectedIndex = 16 Or cb_BusSetPoint_2.SelectedIndex = 17 Or cb_BusSetPoint_2.SelectedIndex = 18 Or cb_BusSetPoint_2.SelectedIndex = 19 Or cb_BusSetPoint_2.SelectedIndex = 20 Then
                cb_BusSetPoint_2.SelectedIndex = 0
            End If
        End If

        If Not cb_BusSetPoint_2.SelectedIndex = cb_IW_Bus_Setpoint2.SelectedIndex Then
            cb_BusSetPoint_2.BackColor = Color.Yellow
        Else
            cb_BusSetPoint_2.BackColor = Color.White
        End If

Error_Trap:
    End Sub

    ''' <summary>
    ''' Same rules as setpoint 1, compared against cb_IW_Bus_Setpoint3. Send writes this value to
    ''' 546 with 8 for type 2, or to 548 with 0 for type 5.
    ''' </summary>
    Private Sub cb_BusSetPoint_3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_BusSetPoint_3.SelectedIndexChanged
        On Error GoTo Error_Trap

        If Type_of_FC = 2 Then
            If cb_BusSetPoint_3.SelectedIndex = 2 Or cb_BusSetPoint_3.SelectedIndex = 3 Or cb_BusSetPoint_3.SelectedIndex = 4 Or cb_BusSetPoint_3.SelectedIndex = 5 Or cb_BusSetPoint_3.SelectedIndex = 6 Or cb_BusSetPoint_3.SelectedIndex = 7 Or cb_BusSetPoint_3.SelectedIndex = 8 Or cb_BusSetPoint_3.SelectedIndex = 9 Or cb_BusSetPoint_3.SelectedIndex = 10 Or cb_BusSetPoint_3.SelectedIndex = 13 Or cb_BusSetPoint_3.SelectedIndex = 14 Or cb_BusSetPoint_3.SelectedIndex = 16 Or cb_BusSetPoint_3.SelectedIndex = 17 Or cb_BusSetPoint_3.SelectedIndex = 18 Or cb_BusSetPoint_3.SelectedIndex = 19 Or cb_BusSetPoint_3.SelectedIndex = 20 Then
                cb_BusSetPoint_3.SelectedIndex = 0
            End If
        End If

        If Type_of_FC = 5 Then
            If cb_BusSetPoint_3.SelectedIndex = 3 Or cb_BusSetPoint_3.SelectedIndex = 4 Or cb_BusSetPoint_3.SelectedIndex = 5 Or cb_BusSetPoint_3.SelectedIndex = 6 Or cb_BusSetPoint_3.SelectedIndex = 7 Or cb_BusSetPoint_3.SelectedIndex = 8 Or cb_BusSetPoint_3.SelectedIndex = 9 Or cb_BusSetPoint_3.SelectedIndex = 10 Or cb_BusSetPoint_3.SelectedIndex = 11 Or cb_BusSetPoint_3.SelectedIndex = 12 Or cb_BusSetPoint_3.SelectedIndex = 13 Or cb_BusSetPoint_3.SelectedIndex = 14 Or cb_BusSetPoint_3.SelectedIndex = 15 Or cb_BusSetPoint_3.SelectedIndex = 16 Or cb_BusSetPoint_3.SelectedIndex = 17 Or cb_BusSetPoint_3.SelectedIndex = 18 Or cb_BusSetPoint_3.SelectedIndex = 19 Or cb_BusSetPoint_3.SelectedIndex = 20 Then
                cb_BusSetPoint_3.SelectedIndex = 0
            End If
        End If

        If Not cb_BusSetPoint_3.SelectedIndex = cb_IW_Bus_Setpoint3.SelectedIndex Then
            cb_BusSetPoint_3.BackColor = Color.Yellow
        Else
            cb_BusSetPoint_3.BackColor = Color.White
        End If

Error_Trap:
    End Sub

    ''' <summary>
    ''' Indices 0 to 2 are not accepted, whatever Type_of_FC is. Any lower index, including -1 when
    ''' nothing is selected, is raised to 3; for example, choosing 1 gives 3, and the re-raised
    ''' event then finds 3 and leaves it alone.
    ''' </summary>
    Private Sub cb_BusAdress_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_BusAdress.SelectedIndexChanged
        On Error GoTo Error_Trap

        If cb_BusAdress.SelectedIndex < 3 Then
            cb_BusAdress.SelectedIndex = 3
        End If

        If Not cb_BusAdress.SelectedIndex = cb_IW_Bus_Adress.SelectedIndex Then
            cb_BusAdress.BackColor = Color.Yellow
        Else
            cb_BusAdress.BackColor = Color.White
        End If

Error_Trap:
    End Sub

    ''' <summary>
    ''' Baud rate has no restricted values and is only compared with cb_IW_Bus_BaudRate. Send does
    ''' not write this value or the bus address; Cancel resets both.
    ''' </summary>
    Private Sub cb_Bus_BaudRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Bus_BaudRate.SelectedIndexChanged
        On Error GoTo Error_Trap

        If Not cb_Bus_BaudRate.SelectedIndex = cb_IW_Bus_BaudRate.SelectedIndex Then
            cb_Bus_BaudRate.BackColor = Color.Yellow
        Else
            cb_Bus_BaudRate.BackColor = Color.White
        End If

Error_Trap:
    End Sub

    ''' <summary>
    ''' Blocked indices are 14 to 17, 19, 20 and 22 to 29, so 0 to 13, 18, 21 and 30 upward remain,
    ''' independent of Type_of_FC. A blocked choice such as 20 drops back to 0.
    ''' </summary>
    Private Sub cb_Function_Statusword_Bit10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Function_Statusword_Bit10.SelectedIndexChanged
        On Error GoTo Error_Trap

        If cb_Function_Statusword_Bit10.SelectedIndex = 14 Or cb_Function_Statusword_Bit10.SelectedIndex = 15 Or cb_Function_Statusword_Bit10.SelectedIndex = 16 Or cb_Function_Statusword_Bit10.SelectedIndex = 17 Or cb_Function_Statusword_Bit10.SelectedIndex = 19 Or cb_Function_Statusword_Bit10.SelectedIndex = 20 Or cb_Function_Statusword_Bit10.SelectedIndex = 22 Or cb_Function_Statusword_Bit10.SelectedIndex = 23 Or cb_Function_Statusword_Bit10.SelectedIndex = 24 Or cb_Function_Statusword_Bit10.SelectedIndex = 25 Or cb_Function_Statusword_Bit10.SelectedIndex = 26 Or cb_Function_Statusword_Bit10.SelectedIndex = 27 Or cb_Function_Statusword_Bit10.SelectedIndex = 28 Or cb_Function_Statusword_Bit10.SelectedIndex = 29 Then
            cb_Function_Statusword_Bit10.SelectedIndex = 0
        End If

        If Not cb_Function_Statusword_Bit10.SelectedIndex = cb_IW_Function_Statusword_Bit10.SelectedIndex Then
            cb_Function_Statusword_Bit10.BackColor = Color.Yellow
        Else
            cb_Function_Statusword_Bit10.BackColor = Color.White
        End If

Error_Trap:
    End Sub

    ''' <summary>
    ''' Bit 13 uses exactly the same blocked list as bit 10, so a change to one list has to be made
    ''' in both.
    ''' </summary>
    Private Sub cb_Function_Statusword_Bit13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Function_Statusword_Bit13.SelectedIndexChanged
        On Error GoTo Error_Trap

        If cb_Function_Statusword_Bit13.SelectedIndex = 14 Or cb_Function_Statusword_Bit13.SelectedIndex = 15 Or cb_Function_Statusword_Bit13.SelectedIndex = 16 Or cb_Function_Statusword_Bit13.SelectedIndex = 17 Or cb_Function_Statusword_Bit13.SelectedIndex = 19 Or cb_Function_Statusword_Bit13.SelectedIndex = 20 Or cb_Function_Statusword_Bit13.SelectedIndex = 22 Or cb_Function_Statusword_Bit13.SelectedIndex = 23 Or cb_Function_Statusword_Bit13.SelectedIndex = 24 Or cb_Function_Statusword_Bit13.SelectedIndex = 25 Or cb_Function_Statusword_Bit13.SelectedIndex = 26 Or cb_Function_Statusword_Bit13.SelectedIndex = 27 Or cb_Function_Statusword_Bit13.SelectedIndex = 28 Or cb_Function_Statusword_Bit13.SelectedIndex = 29 Then
            cb_Function_Statusword_Bit13.SelectedIndex = 0
        End If

        If Not cb_Function_Statusword_Bit13.SelectedIndex = cb_IW_Function_Statusword_Bit13.SelectedIndex Then
            cb_Function_Statusword_Bit13.BackColor = Color.Yellow
        Else
            cb_Function_Statusword_Bit13.BackColor = Color.White
        End If

Error_Trap:
    End Sub

    ''' <summary>
    ''' Type 2 turns 0, 2 and 4 into 1; type 5 turns 0 and 2 into 1 but keeps 4; other types keep
    ''' any index. Send later writes this editable index to 509 and reads 509 back into
    ''' cb_IW_Source_Controlword.
    ''' </summary>
    Private Sub cb_Source_Controlword_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Source_Controlword.SelectedIndexChanged
        On Error GoTo Error_Trap

        If Type_of_FC = 2 Then
            If cb_Source_Controlword.SelectedIndex = 0 Or cb_Source_Controlword.SelectedIndex = 2 Or cb_Source_Controlword.SelectedIndex = 4 Then
                cb_Source_Controlword.SelectedIndex = 1
            End If
        End If

        If Type_of_FC = 5 Then
            If cb_Source_Controlword.SelectedIndex = 0 Or cb_Source_Controlword.SelectedIndex = 2 Then
                cb_Source_Controlword.SelectedIndex = 1
            End If
        End If

        If Not cb_Source_Controlword.SelectedIndex = cb_IW_Source_Controlword.SelectedIndex Then
            cb_Source_Controlword.BackColor = Color.Yellow
        Else
            cb_Source_Controlword.BackColor = Color.White
        End If

Error_Trap:
    End Sub

    ''' <summary>
    ''' Compares the Decimal Value with the Text of txt_IW_ParA_SpeicherMode_BP. Under Option Strict
    ''' Off the text is converted to a number for the comparison, so 5 against "5" counts as equal.
    ''' Text that does not convert raises an error, which skips the colour change.
    ''' </summary>
    Private Sub nud_ParA_SpeicherMode_BP_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ParA_SpeicherMode_BP.ValueChanged
        On Error GoTo Error_Trap

        If Not nud_ParA_SpeicherMode_BP.Value = txt_IW_ParA_SpeicherMode_BP.Text Then
            nud_ParA_SpeicherMode_BP.BackColor = Color.Yellow
        Else
            nud_ParA_SpeicherMode_BP.BackColor = Color.White
        End If

Error_Trap:
    End Sub

    ''' <summary>
    ''' Copies each counterpart into its editable control and clears the highlight. Each
    ''' SelectedIndex assignment fires that control's change handler first, which may coerce the
    ''' value and paint it yellow; the White after the colon then overrides that, so every control
    ''' restored here ends up white even when its restored index was coerced.
    ''' </summary>
    Private Sub cbt_BusPara_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_BusPara_Cancel.Click
        On Error GoTo Error_Trap

        'Cancel
        cb_BusAdress.SelectedIndex = cb_IW_Bus_Adress.SelectedIndex : cb_BusAdress.BackColor = Color.White

        cb_Bus_BaudRate.SelectedIndex = cb_IW_Bus_BaudRate.SelectedIndex : cb_Bus_BaudRate.BackColor = Color.White

        cb_Actual_Bus_Value1.SelectedIndex = cb_IW_Actual_Bus_Value1.SelectedIndex : cb_Actual_Bus_Value1.BackColor = Color.White
        cb_Actual_Bus_Value2.SelectedIndex = cb_IW_Actual_Bus_Value2.SelectedIndex : cb_Actual_Bus_Value2.BackColor = Color.White
        cb_Actual_Bus_Value3.SelectedIndex = cb_IW_Actual_Bus_Value3.SelectedIndex : cb_Actual_Bus_Value3.BackColor = Color.White

        cb_BusSetPoint_1.SelectedIndex = cb_IW_Bus_Setpoint1.SelectedIndex : cb_BusSetPoint_1.BackColor = Color.White
        cb_BusSetPoint_2.SelectedIndex = cb_IW_Bus_Setpoint2.SelectedIndex : cb_BusSetPoint_2.BackColor = Color.White
        cb_BusSetPoint_3.SelectedIndex = cb_IW_Bus_Setpoint3.SelectedIndex : cb_BusSetPoint_3.BackColor = Color.White

        cb_Function_Statusword_Bit10.SelectedIndex = cb_IW_Function_Statusword_Bit10.SelectedIndex : cb_Function_Statusword_Bit10.BackColor = Color.White

        cb_Function_Statusword_Bit13.SelectedIndex = cb_IW_Function_Statusword_Bit13.SelectedIndex : cb_Function_Statusword_Bit13.BackColor = Color.White

        cb_Source_Controlword.SelectedIndex = cb_IW_Source_Controlword.SelectedIndex : cb_Source_Controlword.BackColor = Color.White

        ' The numeric box receives the counterpart's Text, converted to Decimal on assignment. An
        ' empty or non-numeric text, or a number outside the box's Minimum to Maximum range,
        ' raises an error; control then jumps to Error_Trap, and the restores above this line have
        ' already taken effect.
        nud_ParA_SpeicherMode_BP.Value = txt_IW_ParA_SpeicherMode_BP.Text : nud_ParA_SpeicherMode_BP.BackColor = Color.White


' Normal fall-through also reaches Error_Trap, but Err.Number is 0 then, so only a real error is
' reported, with the form name and this handler's name.
Error_Trap:
        If Err.Number <> 0 Then fctErrorHandler(Me.Name, "cbt_BusPara_Cancel_Click")
    End Sub

    ''' <summary>
    ''' Writes the editable values in a fixed order: setpoints, actual bus values, status word bit
    ''' functions, controlword source, then parameters 600 and 560. Each line converts one selection
    ''' with Convert_Input_W using msw and lsw, passes the same pair to WriteParameterW, and whitens
    ''' that control. An error at any step jumps to Error_Trap, so the later writes are skipped and
    ''' their controls stay yellow.
    ''' </summary>
    Private Sub cbt_BusPara_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbt_BusPara_Send.Click
        On Error GoTo Error_Trap

        ' Both strings start empty and are reused for every value sent below.
        Dim msw As String
        Dim lsw As String
        msw = ""
        lsw = ""


        ' Setpoints and actual values are written only for Type_of_FC 2 or 5. For any other type
        ' they are skipped entirely, while the status word, controlword source, 600 and 560 writes
        ' further down still run.
        If Type_of_FC = 2 Or Type_of_FC = 5 Then
            Convert_Input_W(cb_BusSetPoint_1.SelectedIndex, 1, msw, lsw) : WriteParameterW(546, 0, msw, lsw) : cb_BusSetPoint_1.BackColor = Color.White
            ' This writes the same msw and lsw as the line above to parameter 613, so it belongs
            ' directly after that conversion. The same holds for the mirrors at 27, 28 and 52.
            WriteParameterW(613, 26, msw, lsw)
        End If

        ' Type 2 keeps all three setpoints in parameter 546, told apart by the second argument 0,
        ' 4 and 8; type 5 uses parameters 546, 547 and 548, each with 0.
        If Type_of_FC = 2 Then
            Convert_Input_W(cb_BusSetPoint_2.SelectedIndex, 1, msw, lsw) : WriteParameterW(546, 4, msw, lsw) : cb_BusSetPoint_2.BackColor = Color.White
            WriteParameterW(613, 27, msw, lsw)
        End If

        If Type_of_FC = 5 Then
            Convert_Input_W(cb_BusSetPoint_2.SelectedIndex, 1, msw, lsw) : WriteParameterW(547, 0, msw, lsw) : cb_BusSetPoint_2.BackColor = Color.White
            WriteParameterW(613, 27, msw, lsw)
        End If

        If Type_of_FC = 2 Then
            Convert_Input_W(cb_BusSetPoint_3.SelectedIndex, 1, msw, lsw) : WriteParameterW(546, 8, msw, lsw) : cb_BusSetPoint_3.BackColor = Color.White
            WriteParameterW(613, 28, msw, lsw)
        End If

        If Type_of_FC = 5 Then
            Convert_Input_W(cb_BusSetPoint_3.SelectedIndex, 1, msw, lsw) : WriteParameterW(548, 0, msw, lsw) : cb_BusSetPoint_3.BackColor = Color.White
            WriteParameterW(613, 28, msw, lsw)
        End If


        ' Actual bus values follow the same pattern: type 2 uses 543 with 0, 4 and 8, and type 5
        ' uses 543, 544 and 545, each with 0.
        If Type_of_FC = 2 Or Type_of_FC = 5 Then
            Convert_Input_W(cb_Actual_Bus_Value1.SelectedIndex, 1, msw, lsw) : WriteParameterW(543, 0, msw, lsw) : cb_Actual_Bus_Value1.BackColor = Color.White
        End If

        If Type_of_FC = 2 Then
            Convert_Input_W(cb_Actual_Bus_Value2.SelectedIndex, 1, msw, lsw) : WriteParameterW(543, 4, msw, lsw) : cb_Actual_Bus_Value2.BackColor = Color.White
        End If

        If Type_of_FC = 5 Then
            Convert_Input_W(cb_Actual_Bus_Value2.SelectedIndex, 1, msw, lsw) : WriteParameterW(544, 0, msw, lsw) : cb_Actual_Bus_Value2.BackColor = Color.White
        End If

        If Type_of_FC = 2 Then
            Convert_Input_W(cb_Actual_Bus_Value3.SelectedIndex, 1, msw, lsw) : WriteParameterW(543, 8, msw, lsw) : cb_Actual_Bus_Value3.BackColor = Color.White
        End If

        If Type_of_FC = 5 Then
            Convert_Input_W(cb_Actual_Bus_Value3.SelectedIndex, 1, msw, lsw) : WriteParameterW(545, 0, msw, lsw) : cb_Actual_Bus_Value3.BackColor = Color.White
        End If


        ' The status word bit 10 and bit 13 functions go to parameter 481 with second arguments 8
        ' and 9, for every Type_of_FC.
        Convert_Input_W(cb_Function_Statusword_Bit10.SelectedIndex, 1, msw, lsw) : WriteParameterW(481, 8, msw, lsw) : cb_Function_Statusword_Bit10.BackColor = Color.White
        Convert_Input_W(cb_Function_Statusword_Bit13.SelectedIndex, 1, msw, lsw) : WriteParameterW(481, 9, msw, lsw) : cb_Function_Statusword_Bit13.BackColor = Color.White

        ' The controlword source goes to 509 and is mirrored to 613 with 52, using the msw and lsw
        ' from this conversion.
        Convert_Input_W(cb_Source_Controlword.SelectedIndex, 1, msw, lsw) : WriteParameterW(509, 0, msw, lsw) : cb_Source_Controlword.BackColor = Color.White
        WriteParameterW(613, 52, msw, lsw)

        ' After this read, the yellow comparison for the source uses the read-back value. If the
        ' read changes the index, the cb_IW_Source_Controlword change handler below runs before
        ' parameter 600 is written.
        ReadParameterDW(509, 0, 1, cb_IW_Source_Controlword.SelectedIndex)
        ' The setpoint test reads the setpoints this send has just written. Parameter 600 gets 2
        ' when the device source index is 3 or above and any of them is 1, otherwise 1; e.g.
        ' source 4 with setpoint 2 at index 1 gives 2.
        If cb_IW_Source_Controlword.SelectedIndex >= 3 And (cb_BusSetPoint_1.SelectedIndex = 1 Or cb_BusSetPoint_2.SelectedIndex = 1 Or cb_BusSetPoint_3.SelectedIndex = 1) Then
            WriteParameterW(600, 0, 2)
        Else
            WriteParameterW(600, 0, 1)
        End If


        ' The numeric box is sent through its Text rather than its Value and written to parameter
        ' 560.
        Convert_Input_W(nud_ParA_SpeicherMode_BP.Text, 1, msw, lsw) : WriteParameterW(560, 0, msw, lsw) : nud_ParA_SpeicherMode_BP.BackColor = Color.White


' Same reporting rule as in Cancel, passing this handler's name.
Error_Trap:
        If Err.Number <> 0 Then fctErrorHandler(Me.Name, "cbt_BusPara_Send_Click")
    End Sub

    ''' <summary>
    ''' Runs whenever the read-back controlword source index changes, including from Send when its
    ''' read changes the index. It has no error trap of its own, so an error here reaches whatever
    ''' code changed the index.
    ''' </summary>
    Private Sub cb_IW_Source_Controlword_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb_IW_Source_Controlword.SelectedIndexChanged
        If cb_IW_Source_Controlword.SelectedIndex >= 3 Then
            ' Index 3 or above writes 3 to parameter 610; indices -1, 0 and 2 write nothing to
            ' 610.
            WriteParameterW(610, 0, 0, 3)
        End If

        ' For index 1, the value depends on the checkboxes. Any of cb_2_prog_positions,
        ' cb_8_prog_positions or cb_trust_controlled writes 0, and cb_analog_setpoint writes 6.
        ' When both groups are checked, 0 is written first and then 6; with none checked, nothing
        ' is written.
        If cb_IW_Source_Controlword.SelectedIndex = 1 Then
            If cb_2_prog_positions.Checked = True Or cb_8_prog_positions.Checked = True Or cb_trust_controlled.Checked = True Then
                WriteParameterW(610, 0, 0, 0)
            End If
            If cb_analog_setpoint.Checked = True Then
                WriteParameterW(610, 0, 0, 6)
            End If
        End If

        ' Parameter 746 is read into tb_Systembus_Status on every call, and Val turns its text
        ' into a number. Text with no leading digits gives 0, which falls outside the range below.
        ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)
        ' For values from 5376 to 5631 inclusive, the 18 IP and subnet controls follow
        ' cb_Advanced_Bus_Info; for example, 5400 with the box checked shows them. 5632, or any
        ' value outside the range, hides them all regardless of the box.
        If Val(tb_Systembus_Status.Text) >= 5376 And Val(tb_Systembus_Status.Text) <= 5631 Then
            Lb_IP_Adress_ACT.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_IP_4.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_4.Visible = cb_Advanced_Bus_Info.Checked
            Lb_IP_Adress_Set.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_ip_set_4.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_1.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_2.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_3.Visible = cb_Advanced_Bus_Info.Checked
            tb_Sub_Net_Set_4.Visible = cb_Advanced_Bus_Info.Checked
        Else
            ' This branch lists the same 18 controls as the branch above, so a control added to
            ' one branch has to be added to the other.
            Lb_IP_Adress_ACT.Visible = False
            tb_IP_1.Visible = False
            tb_IP_2.Visible = False
            tb_IP_3.Visible = False
            tb_IP_4.Visible = False
            tb_Sub_Net_1.Visible = False
            tb_Sub_Net_2.Visible = False
            tb_Sub_Net_3.Visible = False
            tb_Sub_Net_4.Visible = False
            Lb_IP_Adress_Set.Visible = False
            tb_ip_set_1.Visible = False
            tb_ip_set_2.Visible = False
            tb_ip_set_3.Visible = False
            tb_ip_set_4.Visible = False
            tb_Sub_Net_Set_1.Visible = False
            tb_Sub_Net_Set_2.Visible = False
            tb_Sub_Net_Set_3.Visible = False
            tb_Sub_Net_Set_4.Visible = False
        End If

    End Sub

End Class
