' Connects the form to a drive over a serial port and exchanges fixed-length binary parameter
' frames with it. The connect handler opens the port, reads the device type and its limits with
' ReadParameterDW, and sends setup values with WriteParameterW. Each read or write frame carries a
' control byte, the parameter address, value bytes, ControlWord and SetPoint1, and ends in an XOR
' checksum. The request is resent until the reply echoes the header and its checksum matches, or
' until a timeout based on seconds of the clock. Write timeouts go through com_port_close to the
' disconnect handler, which closes the port and disables the controls.
Option Explicit On

Partial Public Class frm_WelletraTool
  Inherits System.Windows.Forms.Form

  'Required by the Windows Form Designer

  Private All_values_read As Integer = 0
  Private tab_Com_Config_activ As Boolean = False         ' Flag zeigt an ob der Karteireiter ausgewählt ist
  Private tab_Customer_Settings_activ As Boolean = False ' Flag zeigt an ob der Karteireiter ausgewählt ist
  Private tab_Customer_Settings_was_read As Boolean = False
  Private tab_Customer_Advance_Config_activ As Boolean = False         ' Flag zeigt an ob der Karteireiter ausgewählt ist
  Private tab_Customer_Advance_Config_was_read As Boolean = False
  Private tab_Errors_activ As Boolean = False         ' Flag zeigt an ob der Karteireiter ausgewählt ist
  Private tab_Errors_was_read As Boolean = False
  Private tab_Help_activ As Boolean = False         ' Flag zeigt an ob der Karteireiter ausgewählt ist
  Private tab_Help_was_read As Boolean = False
  ''' <summary>
  ''' Used only by the write routines: while False, every write to addresses 150 to 186 gets control
  ''' byte 20, whatever the bus checkbox shows.
  ''' </summary>
  Private tab_BusSettings_activ As Boolean = False         ' Flag zeigt an ob der Karteireiter ausgewählt ist
  Private tab_BusSettings_was_read As Boolean = False
  Private tab_Welletra_Settings_activ As Boolean = False         ' Flag zeigt an ob der Karteireiter ausgewählt ist
  Private tab_Welletra_Settings_was_read As Boolean = False
  ''' <summary>
  ''' It is compared with a count of changes in the clock's seconds value, not with milliseconds.
  ''' </summary>
  Private Serial_Time_Out_Time As Integer = 7
  Private option_value As Integer = 0
  Private option_value_1 As Integer = 0
  Private option_value_vfc As Integer = 0
  Private option_value_vfc_1 As Integer = 0
  Private password_level As Integer = 0
  Private password_reset_value As Integer = 600
  Private password_reset_counter As Integer = 0
  Private jog_mode_active As Boolean = False
  Private jog_mode_looked As Boolean = False
  ''' <summary>
  ''' When True, ReadParameterDW sends nothing and leaves its result unchanged, and both write
  ''' routines skip their send loop; the connect handler sets it back to False.
  ''' </summary>
  Private data_transfer_disabeled As Boolean = False
  ''' <summary>
  ''' Filled on connect with divisor 10000; the torque below uses divisor 1000.
  ''' </summary>
  Private WELLETRA_MAX_Frequency As Double = 0
  Private WELLETRA_MAX_Torque As Double = 0
  Private Reset_encoder_enable As Boolean = False
  Private read_param_160_161 As Boolean = False
  Private Load_File_Twice As Integer = 0
  ''' <summary>
  ''' Read by ReadParameterDW when it picks the control byte; only the values 5 and 2 change that
  ''' choice.
  ''' </summary>
  Private Type_of_FC As Integer = 0
  ''' <summary>
  ''' Its HighByte and LowByte fill two fixed positions in every frame sent, so each parameter
  ''' request also passes on the current control word.
  ''' </summary>
  Private Property ControlWord As STW = New STW(True)
  Private NormalInterval As Integer = 500
  Private FastInterval As Integer = 200
  ''' <summary>
  ''' Reset to 0 on each successful connect.
  ''' </summary>
  Private EM_No_Bus_Module_Show_only_one_time As Integer = 0

  ''' <summary>
  ''' InitializeComponent creates the designer controls, so it must run before any handler here
  ''' touches them.
  ''' </summary>
  Public Sub New()
    InitializeComponent()
  End Sub

  'Override dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    ' The Finally makes sure the base form is disposed even if disposing the component list
    ' throws.
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  Private Sub cbt_Serial_Connect_Click(sender As System.Object, e As System.EventArgs) Handles cbt_Serial_Connect.Click

    Dim Type_of_FC_local As Double = 0
    Try
      ' Port name and baud rate come straight from the combo boxes; a non-numeric baud text makes
      ' CType throw, and the Catch below handles it.
      sp_ComConnection.PortName = ComboBox_Com_Port.Text
      sp_ComConnection.BaudRate = CType(ComboBox_BaudRate.Text, Integer) ' abfragen und als Baudrate einfügen

      ' Frames are sent with even parity, 8 data bits and 1 stop bit.
      sp_ComConnection.Parity = IO.Ports.Parity.Even
      sp_ComConnection.DataBits = 8
      sp_ComConnection.StopBits = IO.Ports.StopBits.One

      sp_ComConnection.Open()
      ' Clearing both buffers right after opening means the first reply is not mixed with bytes
      ' left from earlier traffic.
      sp_ComConnection.DiscardInBuffer()  ' clear RX-Buffer
      sp_ComConnection.DiscardOutBuffer() ' clear TX-Buffer

      cbt_Serial_Connect.Enabled = False
      cbt_Serial_Disconnect.Enabled = True
      EM_No_Bus_Module_Show_only_one_time = 0


      ' Open throws on failure, so this is normally True at this point.
      If sp_ComConnection.IsOpen = True Then
        StopToJog()
        ' The result goes into a local variable. A value of 2 or 5 selects a checkbox and sends
        ' setup writes, and any other value leaves both unchanged. The Type_of_FC field used by
        ' ReadParameterDW is not set here.
        ReadParameterDW(613, 25, 1, Type_of_FC_local) ' Read Type_of_FC
        If Type_of_FC_local = 2 Then ' FC202 Then
          cb_FC_205E.Checked = True
          ' With Option Strict off, the Integer 2 becomes the string "2" and calls the
          ' three-argument WriteParameterW overload.
          WriteParameterW(&H1E1, 4, 2) ' CMD_FC_205E(0) = &H1E1 ' Auswahl Ansteuerung FC 205er & 525er Standard 
        End If
        If Type_of_FC_local = 5 Then ' FC302 Then
          cb_FC_535E.Checked = True
          WriteParameterW(&H1E1, 0, &H12) ' CMD_FC_535E(0) = &H1E1 ' Auswahl Ansteuerung FC 535er Systembus
          WriteParameterW(&H1E1, 4, 2) ' CMD_FC_205E(0) = &H1E1 ' Auswahl Ansteuerung FC 205er & 525er Standard 
        End If
        ' The divisors scale the raw 32-bit reply; for example a raw 500000 with divisor 10000
        ' gives 50.
        ReadParameterDW(613, 23, 10000, WELLETRA_MAX_Frequency)
        ReadParameterDW(613, 24, 1000, WELLETRA_MAX_Torque)
        ' Clamps only when a positive maximum was read; for example a maximum of 50 with the
        ' control at 60 sets the control to 50.
        If WELLETRA_MAX_Frequency > 0 Then
          If nud_PME_Max_Frequenz.Value > WELLETRA_MAX_Frequency Then
            nud_PME_Max_Frequenz.Value = CDec(WELLETRA_MAX_Frequency)
          End If
        End If
      End If

      ' Setting this back to False lets reads and writes send again after a connect.
      data_transfer_disabeled = False
      pb_Connected.Visible = True
      pb_Disconnected.Visible = False
      ' The refresh timer starts only after the connect reads above have finished.
      tim_RefreshValues.Enabled = True

    Catch ex As Exception
      ' Reached both when the port will not open and when any read or write above throws, for
      ' example on bad hex text, so both cases leave the port closed and the form disconnected.
      MsgBox("Could not open Serial-Connection on COM-Port '" & ComboBox_Com_Port.Text & "'." & ControlChars.NewLine & "Please check the COM-Port.")
      sp_ComConnection.Close()
      cbt_Serial_Connect.Enabled = True
      cbt_Serial_Disconnect.Enabled = False
      pb_Connected.Visible = False
      pb_Disconnected.Visible = True
      cbt_Werkseinstellung_programmieren.Enabled = False
      cbt_Reset_Encoder.Enabled = False
      pb_Data_Transfer_left_hand.Visible = False
      pb_Data_Transfer_right_hand.Visible = False

    End Try

    ' The read error counter is cleared after every connect attempt, whether it succeeded or
    ' failed.
    LeseFehler = 0

  End Sub

  Private Sub cbt_Serial_Disconnect_Click(sender As System.Object, e As System.EventArgs) Handles cbt_Serial_Disconnect.Click
    ' Any error jumps to L0 with no message, so controls after the failing line keep their
    ' previous state.
    On Error GoTo L0
    ' When the port is already closed, nothing is changed, including the button states.
    If sp_ComConnection.IsOpen = True Then

      tim_RefreshValues.Enabled = False
      StopToJog()
      sp_ComConnection.Close()
      cbt_Serial_Connect.Enabled = True
      cbt_Serial_Disconnect.Enabled = False
      pb_Connected.Visible = False
      pb_Disconnected.Visible = True
      cbt_CustSett_Send.Enabled = False
      cbt_CustSett_Cancel.Enabled = False
      cbt_CustAdvSett_Send.Enabled = False
      cbt_CustAdvSett_Send_Special_Parameter_DW.Enabled = False
      cbt_CustAdvSett_Send_Special_Parameter_W.Enabled = False

      cbt_CustAdvSett_Cancel.Enabled = False
      cbt_WelletraSett_Send.Enabled = False
      cbt_WelletraSett_Cancel.Enabled = False
      cbt_Werkseinstellung_programmieren.Enabled = False
      cbt_Reset_Encoder.Enabled = False
      bt_jog.Enabled = False
      btnJogLeft.Enabled = False
      btnJogLeft_slow.Enabled = False
      btnJogRight.Enabled = False
      btnJogRight_slow.Enabled = False
      tb_Jog_Position.Enabled = False
      Nud_Jog_Position.Enabled = False

      tb_speed_slow.Enabled = False
      tb_speed_fast.Enabled = False
      pb_Data_Transfer_left_hand.Visible = False
      pb_Data_Transfer_right_hand.Visible = False
      ' Cleared so the next connection starts counting read values from zero.
      All_values_read = 0
    End If
L0:
  End Sub   ' end of cbt_Serial_Disconnect_Click

#Region "Datentransfer seriell über Comport"

#Region "Funktion Parameter lesen longinteger (4 Byte)"

  ''' <summary>
  ''' Builds a 16-byte read request, sends it, and busy-waits for a 16-byte reply. The request is
  ''' repeated until the reply echoes the header and passes the checksum. The 32-bit value from
  ''' reply bytes 7 to 10 is divided by Divisor and returned through Parameterwert. Timeout and
  ''' error state go to shared fields and labels.
  ''' </summary>
  Private Sub ReadParameterDW(ByVal Adresse As Integer, ByVal Subadresse As Integer, ByVal Divisor As Integer, ByRef Parameterwert As Double)

    Dim QBCC_lesen(100) As Byte ' Empfangsbuffer für 4 Byte Read
    Dim Received_Byte As Integer
    Dim SUM As Integer
    Dim Time1 As Integer
    Dim Time2 As Integer
    Dim Seconds_Now As Integer
    Dim CC_Byte As Byte
    Dim QBCS_Byte1 As Byte
    Dim QBCS_Byte2 As Byte
    Dim QBCS_Byte3 As Byte
    Dim QBCS_Byte4 As Byte
    Dim QBCS_Byte5 As Byte
    Dim QBCS_Byte6 As Byte
    Dim QBCS_Byte7 As Byte
    Dim QBCS_Byte8 As Byte
    Dim QBCS_Byte9 As Byte
    Dim QBCS_Byte10 As Byte
    Dim QBCS_Byte11 As Byte
    Dim QBCS_Byte12 As Byte
    Dim QBCS_Byte13 As Byte
    Dim QBCS_Byte14 As Byte
    Dim QBCS_Byte15 As Byte
    Dim QBCS_Byte16 As Byte


    If sp_ComConnection.IsOpen = True Then
      CC_Byte = 0
      ' Control byte rule for reads: addresses 150 to 186 use 30 or 128 under bus control and 20
      ' otherwise; every other address uses 0.
      If Adresse >= 150 And Adresse <= 186 Then
        If cb_Bus_Controlled.Checked = True Then
          ' 1536 to &H6FF is the range 1536 to 1791.
          If Type_of_FC = 5 And Val(tb_Systembus_Status.Text) >= 1536 And Val(tb_Systembus_Status.Text) <= &H6FF Then
            CC_Byte = 30
          End If
          If Type_of_FC = 2 And cb_Bus_Controlled.Checked = True And (cb_PROFIBUS.Checked = True Or cb_PROFINET.Checked = True) Then
            CC_Byte = 30
          End If
          ' Checked last, so a status between 5376 and &H15FF (5631) gives 128 whatever the device
          ' type.
          If Val(tb_Systembus_Status.Text) >= 5376 And Val(tb_Systembus_Status.Text) <= &H15FF Then
            CC_Byte = 128
          End If
        Else ' Terminal Control 
          CC_Byte = 20
        End If
      Else
        CC_Byte = 0
      End If

      ' erzeuge Sendebyte Folge:
      sp_ComConnection.DiscardOutBuffer() ' clear TX-Buffer
      ' Stale bytes are discarded so the byte-by-byte reply read below starts at the reply's first
      ' byte.
      sp_ComConnection.DiscardInBuffer()

      QBCS_Byte1 = &H2
      ' &HE is 14, the frame length of 16 minus 2.
      QBCS_Byte2 = &HE ' LE = ff bytes
      QBCS_Byte3 = CC_Byte ' CC
      ' Worked example: Adresse 613 gives Int(613/256) = 2, and 2 Or &H10 = &H12; the next byte is
      ' 613 - 512 = 101.
      QBCS_Byte4 = CByte(Int(Adresse / 256) Or &H10) '  adds 10 HEX (16 Dezimal) zum Auslesen von Parametern YZ read_0 = 16
      QBCS_Byte5 = CByte(Adresse - (256 * Int(Adresse / 256)))
      QBCS_Byte6 = CByte(Int(Subadresse / 256))
      QBCS_Byte7 = CByte(Subadresse - (256 * Int(Subadresse / 256)))
      QBCS_Byte8 = 0
      QBCS_Byte9 = 0
      QBCS_Byte10 = 0
      QBCS_Byte11 = 0
      QBCS_Byte12 = ControlWord.HighByte
      QBCS_Byte13 = ControlWord.LowByte
      QBCS_Byte14 = SetPoint1.HighByte
      QBCS_Byte15 = SetPoint1.LowByte
      ' XOR of bytes 1 to 15; a reply is checked the same way, with its last byte compared against
      ' the XOR of all bytes before it.
      QBCS_Byte16 = QBCS_Byte1 Xor QBCS_Byte2 Xor QBCS_Byte3 Xor QBCS_Byte4 Xor QBCS_Byte5 Xor QBCS_Byte6 Xor QBCS_Byte7 Xor QBCS_Byte8 Xor
                   QBCS_Byte9 Xor QBCS_Byte10 Xor QBCS_Byte11 Xor QBCS_Byte12 Xor QBCS_Byte13 Xor QBCS_Byte14 Xor QBCS_Byte15

      If data_transfer_disabeled = False Then

        ' Comparing the Boolean result with 0 means the loop repeats while the reply does not
        ' match. Bytes 0, 1, 2, 4, 5 and 6 and the checksum are compared; byte 3 is not. The
        ' buffer starts zeroed and byte 0 must be 2, so at least one request is always sent. The
        ' loop also ends when the port closes.
        While ((QBCC_lesen(0) = QBCS_Byte1) And (QBCC_lesen(1) = QBCS_Byte2) And (QBCC_lesen(2) = QBCS_Byte3) And
           (QBCC_lesen(4) = QBCS_Byte5) And (QBCC_lesen(5) = QBCS_Byte6) And (QBCC_lesen(6) = QBCS_Byte7) And
           (QBCC_lesen(15) = SUM)) = 0 And ((sp_ComConnection.IsOpen) = True)

          Dim SerialWriteBuffer(15) As Byte ' Sendebuffer für 4 Byte Read

          SerialWriteBuffer(0) = QBCS_Byte1
          SerialWriteBuffer(1) = QBCS_Byte2
          SerialWriteBuffer(2) = QBCS_Byte3
          SerialWriteBuffer(3) = QBCS_Byte4
          SerialWriteBuffer(4) = QBCS_Byte5
          SerialWriteBuffer(5) = QBCS_Byte6
          SerialWriteBuffer(6) = QBCS_Byte7
          SerialWriteBuffer(7) = QBCS_Byte8
          SerialWriteBuffer(8) = QBCS_Byte9
          SerialWriteBuffer(9) = QBCS_Byte10
          SerialWriteBuffer(10) = QBCS_Byte11
          SerialWriteBuffer(11) = QBCS_Byte12
          SerialWriteBuffer(12) = QBCS_Byte13
          SerialWriteBuffer(13) = QBCS_Byte14
          SerialWriteBuffer(14) = QBCS_Byte15
          SerialWriteBuffer(15) = QBCS_Byte16
          sp_ComConnection.Write(SerialWriteBuffer, 0, 16)

          ' Busy-waits on the UI thread. Time2 counts changes of the clock's seconds, and Time1
          ' starts at 0, so the first pass usually counts one change. Time2 is never reset between
          ' retries, so about seven second changes cover the whole call.
          While sp_ComConnection.BytesToRead < 16 And Time2 < Serial_Time_Out_Time
            Seconds_Now = Microsoft.VisualBasic.DateAndTime.Second(TimeOfDay)
            If Seconds_Now <> Time1 Then
              Time2 = Time2 + 1
            End If
            Time1 = Seconds_Now
          End While
          ' The jump skips the mismatch count below, so a timeout only sets error_time_out and is
          ' not added to LeseFehler.
          If (Time2 >= Serial_Time_Out_Time) Or sp_ComConnection.IsOpen <> True Then
            error_time_out = 1
            GoTo Fehler_aufgetreten

          End If
          error_time_out = 0
          ' A reply clears the acknowledge flag, so the next timeout shows its message box again.
          error_time_out_ack = False

          ' read data
          Dim Byte_Counter As Integer
          SUM = 0
          Byte_Counter = 0
          While sp_ComConnection.BytesToRead <> 0
            Received_Byte = sp_ComConnection.ReadByte
            QBCC_lesen(Byte_Counter) = CByte(Received_Byte)

            ' The check runs after ReadByte, so the last byte read is left out of SUM; this
            ' assumes the whole reply is already buffered when reading starts.
            If sp_ComConnection.BytesToRead <> 0 Then
              SUM = SUM Xor QBCC_lesen(Byte_Counter)
            End If
            Byte_Counter += 1
          End While

          ' Big-endian: byte 7 is the most significant byte, and each byte is divided first, which
          ' equals dividing the whole value; for example bytes 00 00 13 88 with Divisor 1000 give
          ' 5000/1000 = 5.
          Parameterwert = QBCC_lesen(7) / Divisor * 256 * 256 * 256 + (QBCC_lesen(8) / Divisor * 256 * 256 + QBCC_lesen(9) / Divisor * 256 + QBCC_lesen(10) / Divisor)

          ' Results above 50000 are read as two's-complement negatives; for example FF FF FF FF
          ' with Divisor 1 gives 4294967295, which becomes -(4294967296 - 4294967295) = -1.
          If Parameterwert > 50000 Then
            Parameterwert = -(4294967296.0 / Divisor - Parameterwert)
          End If

        End While

      End If

      ' Also counts when sending was skipped because data_transfer_disabeled is set, since the
      ' reply buffer is then still zeroed.
      If Not ((QBCC_lesen(0) = QBCS_Byte1) And (QBCC_lesen(1) = QBCS_Byte2) And (QBCC_lesen(2) = QBCS_Byte3) And (QBCC_lesen(4) = QBCS_Byte5) And (QBCC_lesen(5) = QBCS_Byte6) And (QBCC_lesen(6) = QBCS_Byte7) And (QBCC_lesen(15) = SUM)) Then
        LeseFehler = LeseFehler + 1
      End If

    End If
Fehler_aufgetreten:
    ' error_time_out is a shared field, so when the port was closed and nothing was sent, the
    ' labels show the state left by the previous call.
    If error_time_out = 1 Then
      lb_no_connection.Text = "interrupted"
      lb_no_connection.Visible = True
      pb_time_out.Visible = True
      If Not error_time_out_ack Then

        MsgBox("Connection between PC and TordaRio interrupted (time out)" & ControlChars.NewLine & "Cable connection interrupted? Power off at the TordaRio?")
        error_time_out_ack = True
      End If
      Refresh()
    Else
      lb_no_connection.Text = "Connection ok"
      lb_no_connection.Visible = False
      pb_time_out.Visible = False
    End If
    ' Incremented on every call, including when the port is closed.
    counter = counter + 1
    Lb_counter.Text = CStr(counter)
  End Sub
#End Region

#Region "Funktion Parameter schreiben longinteger (4 Byte)"
  ''' <summary>
  ''' Sends a 16-byte write frame whose four value bytes come from hex strings, and retries until
  ''' the reply echoes the header and its checksum matches. A timeout shows a message and closes the
  ''' link through com_port_close.
  ''' </summary>
  Private Sub WriteParameterDW(ByVal Adresse As Integer, ByVal Subadresse As Integer, ByVal SW_1W As String, ByVal SW_2W As String, ByVal SW_3W As String, ByVal SW_4W As String)

    Dim QBCC_schreiben(100) As Byte ' Empfangsbuffer für 4 Byte Write
    Dim Received_Byte As Integer
    Dim Time1 As Integer
    Dim Time2 As Integer
    Dim Seconds_Now As Integer
    Dim SUM As Integer
    Dim CC_Byte As Byte
    Dim QBCS_Byte1 As Byte
    Dim QBCS_Byte2 As Byte
    Dim QBCS_Byte3 As Byte
    Dim QBCS_Byte4 As Byte
    Dim QBCS_Byte5 As Byte
    Dim QBCS_Byte6 As Byte
    Dim QBCS_Byte7 As Byte
    Dim QBCS_Byte8 As Byte
    Dim QBCS_Byte9 As Byte
    Dim QBCS_Byte10 As Byte
    Dim QBCS_Byte11 As Byte
    Dim QBCS_Byte12 As Byte
    Dim QBCS_Byte13 As Byte
    Dim QBCS_Byte14 As Byte
    Dim QBCS_Byte15 As Byte
    Dim QBCS_Byte16 As Byte

    If sp_ComConnection.IsOpen = True Then
      ' Refreshes the status text box first, so the control-byte choice below sees the current
      ' value; a property passed ByRef gets the result copied back into Text.
      ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)

      If Adresse >= 150 And Adresse <= 186 Then
        If tab_BusSettings_activ = True Then
          If cb_Bus_Controlled.Checked = True Then
            CC_Byte = 30
            If Val(tb_Systembus_Status.Text) >= 5376 And Val(tb_Systembus_Status.Text) <= &H15FF Then
              CC_Byte = 128
            End If
          Else ' Terminal Control 
            CC_Byte = 20
          End If
        Else
          CC_Byte = 20

        End If

      Else
        CC_Byte = 0

      End If

      sp_ComConnection.DiscardOutBuffer() ' clear TX-Buffer
      sp_ComConnection.DiscardInBuffer()  ' clear RX-Buffer

      QBCS_Byte1 = &H2
      QBCS_Byte2 = &HE ' LE = ff bytes
      QBCS_Byte3 = CC_Byte ' CC
      ' Worked example: Adresse 613 gives 2 Or &H10 Or &H20 = &H32.
      QBCS_Byte4 = CByte(Int(Adresse / 256) Or &H10 Or &H20) '  adds 10 HEX (16 Dezimal) to read_0 = 16
      QBCS_Byte5 = CByte(Adresse - (256 * Int(Adresse / 256)))
      QBCS_Byte6 = CByte(Int(Subadresse / 256))
      QBCS_Byte7 = CByte(Subadresse - (256 * Int(Subadresse / 256)))
      ' Each string must be hex text for 0 to 255, or CByte throws; there is no handler here, so
      ' the exception reaches the caller.
      QBCS_Byte8 = CByte("&h" & SW_1W)
      QBCS_Byte9 = CByte("&h" & SW_2W)
      QBCS_Byte10 = CByte("&h" & SW_3W)
      QBCS_Byte11 = CByte("&h" & SW_4W)
      QBCS_Byte12 = ControlWord.HighByte
      QBCS_Byte13 = ControlWord.LowByte
      QBCS_Byte14 = SetPoint1.HighByte
      QBCS_Byte15 = SetPoint1.LowByte
      QBCS_Byte16 = QBCS_Byte1 Xor QBCS_Byte2 Xor QBCS_Byte3 Xor QBCS_Byte4 Xor QBCS_Byte5 Xor QBCS_Byte6 Xor QBCS_Byte7 Xor QBCS_Byte8 Xor
                  QBCS_Byte9 Xor QBCS_Byte10 Xor QBCS_Byte11 Xor QBCS_Byte12 Xor QBCS_Byte13 Xor QBCS_Byte14 Xor QBCS_Byte15

      ' Same matching rule as the read loop. It also stops when the port closes, which is how a
      ' timeout ends it.
      While ((QBCC_schreiben(0) = QBCS_Byte1) And (QBCC_schreiben(1) = QBCS_Byte2) And (QBCC_schreiben(2) = QBCS_Byte3) And
             (QBCC_schreiben(4) = QBCS_Byte5) And (QBCC_schreiben(5) = QBCS_Byte6) And (QBCC_schreiben(6) = QBCS_Byte7) And
             (QBCC_schreiben(15) = SUM)) = 0 And sp_ComConnection.IsOpen And data_transfer_disabeled = False

        Dim SerialWriteBuffer(15) As Byte
        SerialWriteBuffer(0) = QBCS_Byte1
        SerialWriteBuffer(1) = QBCS_Byte2
        SerialWriteBuffer(2) = QBCS_Byte3
        SerialWriteBuffer(3) = QBCS_Byte4
        SerialWriteBuffer(4) = QBCS_Byte5
        SerialWriteBuffer(5) = QBCS_Byte6
        SerialWriteBuffer(6) = QBCS_Byte7
        SerialWriteBuffer(7) = QBCS_Byte8
        SerialWriteBuffer(8) = QBCS_Byte9
        SerialWriteBuffer(9) = QBCS_Byte10
        SerialWriteBuffer(10) = QBCS_Byte11
        SerialWriteBuffer(11) = QBCS_Byte12
        SerialWriteBuffer(12) = QBCS_Byte13
        SerialWriteBuffer(13) = QBCS_Byte14
        SerialWriteBuffer(14) = QBCS_Byte15
        SerialWriteBuffer(15) = QBCS_Byte16

        If data_transfer_disabeled = False Then
          sp_ComConnection.Write(SerialWriteBuffer, 0, 16)

          While (sp_ComConnection.IsOpen And sp_ComConnection.BytesToRead < 16) And Time2 < Serial_Time_Out_Time
            Seconds_Now = Microsoft.VisualBasic.DateAndTime.Second(TimeOfDay)
            If Seconds_Now <> Time1 Then
              Time2 = Time2 + 1
            End If
            Time1 = Seconds_Now
          End While
          ' com_port_close runs the disconnect handler, which closes the port and ends the outer
          ' loop; the mismatch check below then normally shows a second message.
          If Time2 >= Serial_Time_Out_Time Then
            MsgBox("Timeout serial communication (WriteDW). Check connection")
            com_port_close()
          Else

            Dim Byte_Counter As Integer
            SUM = 0
            Byte_Counter = 0
            ' As in the read routine, SUM leaves out the final byte received, which is the reply's
            ' checksum byte.
            While sp_ComConnection.BytesToRead <> 0
              Received_Byte = sp_ComConnection.ReadByte
              QBCC_schreiben(Byte_Counter) = CByte(Received_Byte)

              If sp_ComConnection.BytesToRead <> 0 Then
                SUM = SUM Xor QBCC_schreiben(Byte_Counter)
              End If
              Byte_Counter += 1
            End While
          End If
        End If
      End While

      If Not ((QBCC_schreiben(0) = QBCS_Byte1) And (QBCC_schreiben(1) = QBCS_Byte2) And (QBCC_schreiben(2) = QBCS_Byte3) And (QBCC_schreiben(4) = QBCS_Byte5) And (QBCC_schreiben(5) = QBCS_Byte6) And (QBCC_schreiben(6) = QBCS_Byte7) And (QBCC_schreiben(15) = SUM)) Then
        MsgBox("Übertragung ""Schreiben 4 Byte"" nicht ok")
      End If

    End If

  End Sub


#End Region

#Region "Funktion Parameter schreiben integer (2 Byte)"
  ''' <summary>
  ''' The 2-byte version of the write: 14-byte frames, two value bytes given as hex strings, and the
  ''' same control-byte choice, retry, checksum and timeout handling as WriteParameterDW.
  ''' </summary>
  Private Sub WriteParameterW(ByVal Adresse As Integer, ByVal Subadresse As Integer, ByVal msw As String, ByVal lsw As String)

    Dim QBCC_schreiben(100) As Byte ' Empfangsbuffer für 2 Byte Write
    Dim Received_Byte As Integer
    Dim Time1 As Integer
    Dim Time2 As Integer
    Dim Seconds_Now As Integer
    Dim SUM As Integer
    Dim CC_Byte As Byte
    Dim QBCS_Byte1 As Byte
    Dim QBCS_Byte2 As Byte
    Dim QBCS_Byte3 As Byte
    Dim QBCS_Byte4 As Byte
    Dim QBCS_Byte5 As Byte
    Dim QBCS_Byte6 As Byte
    Dim QBCS_Byte7 As Byte
    Dim QBCS_Byte8 As Byte
    Dim QBCS_Byte9 As Byte
    Dim QBCS_Byte10 As Byte
    Dim QBCS_Byte11 As Byte
    Dim QBCS_Byte12 As Byte
    Dim QBCS_Byte13 As Byte
    Dim QBCS_Byte14 As Byte

    If sp_ComConnection.IsOpen = True Then
      ReadParameterDW(746, 0, 1, tb_Systembus_Status.Text)

      If Adresse >= 150 And Adresse <= 186 Then
        If tab_BusSettings_activ = True Then
          If cb_Bus_Controlled.Checked = True Then
            CC_Byte = 30

            ' 5631 is &H15FF, so this is the same range as in the other two routines.
            If Val(tb_Systembus_Status.Text) >= 5376 And Val(tb_Systembus_Status.Text) <= 5631 Then
              CC_Byte = 128
            End If
          Else ' Terminal Control 
            CC_Byte = 20
          End If
        Else
          CC_Byte = 20

        End If

      Else
        CC_Byte = 0

      End If

      sp_ComConnection.DiscardOutBuffer() ' clear TX-Buffer
      sp_ComConnection.DiscardInBuffer()  ' clear RX-Buffer

      QBCS_Byte1 = &H2
      ' &HC is 12, the frame length of 14 minus 2.
      QBCS_Byte2 = &HC ' LE = Anzahl Parameterbytes=2
      QBCS_Byte3 = CC_Byte ' CC
      ' Worked example with &H1E1 (481): Int(481/256) = 1, and 1 Or &H20 = &H21; the next byte is
      ' 481 - 256 = 225, which is &HE1.
      QBCS_Byte4 = CByte(Int(Adresse / 256) Or &H20)
      QBCS_Byte5 = CByte(Adresse - (256 * Int(Adresse / 256)))
      QBCS_Byte6 = CByte(Int(Subadresse / 256))
      QBCS_Byte7 = CByte(Subadresse - (256 * Int(Subadresse / 256)))
      QBCS_Byte8 = CByte("&h" & msw)
      QBCS_Byte9 = CByte("&h" & lsw)
      QBCS_Byte10 = ControlWord.HighByte
      QBCS_Byte11 = ControlWord.LowByte
      QBCS_Byte12 = SetPoint1.HighByte
      QBCS_Byte13 = SetPoint1.LowByte
      QBCS_Byte14 = QBCS_Byte1 Xor QBCS_Byte2 Xor QBCS_Byte3 Xor QBCS_Byte4 Xor QBCS_Byte5 Xor QBCS_Byte6 Xor QBCS_Byte7 Xor QBCS_Byte8 Xor
                  QBCS_Byte9 Xor QBCS_Byte10 Xor QBCS_Byte11 Xor QBCS_Byte12 Xor QBCS_Byte13

      ' The checksum sits at index 13 in the shorter frame.
      While ((QBCC_schreiben(0) = QBCS_Byte1) And (QBCC_schreiben(1) = QBCS_Byte2) And (QBCC_schreiben(2) = QBCS_Byte3) And
             (QBCC_schreiben(4) = QBCS_Byte5) And (QBCC_schreiben(5) = QBCS_Byte6) And (QBCC_schreiben(6) = QBCS_Byte7) And
             (QBCC_schreiben(13) = SUM)) = 0 And sp_ComConnection.IsOpen And data_transfer_disabeled = False
        Dim SerialWriteBuffer(13) As Byte ' Sendebuffer für 2 Byte Write
        SerialWriteBuffer(0) = QBCS_Byte1
        SerialWriteBuffer(1) = QBCS_Byte2
        SerialWriteBuffer(2) = QBCS_Byte3
        SerialWriteBuffer(3) = QBCS_Byte4
        SerialWriteBuffer(4) = QBCS_Byte5
        SerialWriteBuffer(5) = QBCS_Byte6
        SerialWriteBuffer(6) = QBCS_Byte7
        SerialWriteBuffer(7) = QBCS_Byte8
        SerialWriteBuffer(8) = QBCS_Byte9
        SerialWriteBuffer(9) = QBCS_Byte10
        SerialWriteBuffer(10) = QBCS_Byte11
        SerialWriteBuffer(11) = QBCS_Byte12
        SerialWriteBuffer(12) = QBCS_Byte13
        SerialWriteBuffer(13) = QBCS_Byte14
        If data_transfer_disabeled = False Then
          sp_ComConnection.Write(SerialWriteBuffer, 0, 14)

          ' Waits for the 14-byte reply; Time2 builds up across retries, just as in the other
          ' routines.
          While (sp_ComConnection.IsOpen And sp_ComConnection.BytesToRead < 14) And Time2 < Serial_Time_Out_Time
            Seconds_Now = Microsoft.VisualBasic.DateAndTime.Second(TimeOfDay)
            If Seconds_Now <> Time1 Then
              Time2 = Time2 + 1
            End If
            Time1 = Seconds_Now
          End While
          If Time2 >= Serial_Time_Out_Time Then
            MsgBox("Timeout serial communication (WriteW). Check connection V1")
            ' Closing the port here ends the outer loop, and the mismatch check below then usually
            ' reports as well.
            com_port_close()

          Else

            Dim Byte_Counter As Integer
            SUM = 0
            Byte_Counter = 0
            While sp_ComConnection.BytesToRead <> 0
              Received_Byte = sp_ComConnection.ReadByte
              QBCC_schreiben(Byte_Counter) = CByte(Received_Byte)

              If sp_ComConnection.BytesToRead <> 0 Then
                SUM = SUM Xor QBCC_schreiben(Byte_Counter)
              End If
              Byte_Counter += 1
            End While
          End If
        End If
      End While

      If Not ((QBCC_schreiben(0) = QBCS_Byte1) And (QBCC_schreiben(1) = QBCS_Byte2) And (QBCC_schreiben(2) = QBCS_Byte3) And (QBCC_schreiben(4) = QBCS_Byte5) And (QBCC_schreiben(5) = QBCS_Byte6) And (QBCC_schreiben(6) = QBCS_Byte7) And (QBCC_schreiben(13) = SUM)) Then
        MsgBox("Übertragung ""Schreiben 2 Byte"" nicht ok")
      End If

    End If

  End Sub

  ''' <summary>
  ''' Sends a whole number as the two value bytes, split as Convert_Input_W does.
  ''' </summary>
  Private Sub WriteParameterW(ByVal Adresse As Integer, ByVal Subadresse As Integer, ByVal Wert As String)
    Dim msw As String = ""
    Dim lsw As String = ""
    ' msw and lsw start empty and are passed for Convert_Input_W to fill before the hex-string
    ' overload sends them.
    Convert_Input_W(Wert, 1, msw, lsw)
    ' From here the value follows the same frame, retry and checksum path as a direct hex write.
    WriteParameterW(Adresse, Subadresse, msw, lsw)
  End Sub

#End Region

#End Region

  ''' <summary>
  ''' After a write timeout: closes the link and leaves the window disconnected.
  ''' </summary>
  Private Sub com_port_close()
    ' Passes Nothing for sender and e; the handler does not use them, and it only acts while the
    ' port is open.
    cbt_Serial_Disconnect_Click(Nothing, Nothing)
  End Sub

End Class
