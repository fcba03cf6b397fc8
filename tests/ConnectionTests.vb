''' <summary>
''' Checks the serial connection life cycle of the main window against a drive process reached over
''' a pseudo-terminal pair. Connecting reads the drive type and limits and starts the refresh timer,
''' the first refresh pass fills the live-value fields, and a disconnect or a silent drive closes
''' the port. Each test creates the DriveLink before the Window so the port already exists when
''' Connect picks it. Using disposes them in reverse order, so the timer and port are stopped before
''' the drive process ends. Message boxes never block: the Window's timer closes them and keeps
''' their texts in Messages.
''' </summary>
Public Class ConnectionTests

    <Fact>
    Public Sub ConnectReadsTypeAndLimitsAndStartsPolling()
        Using link As New DriveLink(), w As New Window()
            ' Set above 50 before connecting, so the check below shows that the connect itself
            ' brings it to 50 for type 5; a start value of 50 would pass unchanged.
            w.Form.nud_PME_Max_Frequenz.Value = 80
            w.Connect(link)
            Assert.True(w.Form.sp_ComConnection.IsOpen)
            Assert.True(w.Form.cb_FC_535E.Checked)
            Assert.Equal(5, w.Field("Type_of_FC"))
            Assert.Equal(50D, w.Form.nud_PME_Max_Frequenz.Value)
            Assert.True(w.Form.tim_RefreshValues.Enabled)
            ' Read goes through the form's ReadParameterDW on the open port, so these values come
            ' from the drive process, not from form fields.
            Assert.Equal(18.0, w.Read(&H1E1, 0))
            Assert.Equal(2.0, w.Read(&H1E1, 4))
            Assert.Empty(w.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub TypeTwoChecksItsBoxAndReadsItsOwnParameters()
        ' Both lines are appended to the default values file the drive process loads; with them
        ' the connection is expected to come up as type 2.
        Using link As New DriveLink("613 25 2" & vbLf & "465 0 250"), w As New Window()
            w.Connect(link)
            w.WaitForFirstPass()
            Assert.True(w.Form.cb_FC_205E.Checked)
            Assert.False(w.Form.cb_FC_535E.Checked)
            Assert.Equal(2, w.Field("Type_of_FC"))
            ' The same address as in the first test now reads 0 at sub 0, while sub 4 still reads
            ' 2.
            Assert.Equal(0.0, w.Read(&H1E1, 0))
            Assert.Equal(2.0, w.Read(&H1E1, 4))
            w.Form.tab_Main.SelectedIndex = 1
            ' Pumping 1.5 s after the page change gives the refresh timer time to read that page's
            ' values.
            w.Pump(1500)
            Assert.Equal("25", w.Form.txt_IW_PME_Frequenz_retracted_position.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RefreshShowsLiveValues()
        Using link As New DriveLink(), w As New Window()
            w.Connect(link)
            w.WaitForFirstPass()
            ' WaitForFirstPass ends once this private flag is no longer 0, so the field checks
            ' below run on a finished pass.
            Assert.Equal(1, w.Field("All_values_read"))
            Assert.Equal("150", w.Form.txt_IW_Position.Text)
            Assert.Equal("150", w.Form.txt_SP_Position.Text)
            Assert.Equal("1.2", w.Form.txt_IW_Motorstrom.Text)
            Assert.Equal("1", w.Form.txt_IW_Digitale_Eingaenge_DIN1.Text)
            Assert.Equal("0", w.Form.txt_IW_Digitale_Eingaenge_DIN2.Text)
            Assert.Equal("1", w.Form.txt_IW_Digitale_Eingaenge_DIN3.Text)
            Assert.Equal("1", w.Form.txt_IW_Digitale_Ausgaenge_DOUT2.Text)
            Assert.Equal("0", w.Form.txt_IW_Error.Text)
            Assert.True(w.Form.tb_Type_of_FC.Text.EndsWith("(Online)"))
            Assert.True(w.Form.PB_Einschaltbereit.Visible)
            ' 150 mm in the usable stroke 5 to 290 mm raises the rod 145 / 285 of 325 pixels.
            Assert.Equal(165, w.Form.pb_CylinderMove.Height)
            ' The top moves up by the same 165 pixels, so the rod's bottom edge stays at the
            ' cylinder's top edge and only its upper end moves.
            Assert.Equal(w.Form.pb_Cylinder.Top - 165, w.Form.pb_CylinderMove.Top)
            Assert.Empty(w.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub DisconnectStopsPollingAndClosesTheLink()
        Using link As New DriveLink(), w As New Window()
            w.Connect(link)
            w.WaitForFirstPass()
            w.Form.cbt_Serial_Disconnect.PerformClick()
            Assert.False(w.Form.sp_ComConnection.IsOpen)
            Assert.False(w.Form.tim_RefreshValues.Enabled)
            Assert.True(w.Form.cbt_Serial_Connect.Enabled)
            Assert.False(w.Form.cbt_CustSett_Send.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub FailedConnectShowsMessageAndTheNextConnectWorks()
        Using link As New DriveLink(), w As New Window()
            ' Connect is pressed with no port picked, so the message quotes an empty port name and
            ' the open fails.
            w.Form.cbt_Serial_Connect.Select()
            w.Form.cbt_Serial_Connect.PerformClick()
            ' Pumping lets the Window's timer close the error box and record its text.
            w.Pump(300)
            Assert.False(w.Form.sp_ComConnection.IsOpen)
            Assert.True(w.Form.cbt_Serial_Connect.Enabled)
            Assert.False(w.Form.cbt_Serial_Disconnect.Enabled)
            Assert.StartsWith("Could not open Serial-Connection on COM-Port ''", Assert.Single(w.Messages))
            ' The same window then connects normally, so the failed attempt leaves nothing in the
            ' way.
            w.Connect(link)
            Assert.True(w.Form.sp_ComConnection.IsOpen)
            Assert.Equal(5, w.Field("Type_of_FC"))
        End Using
    End Sub

    <Fact>
    Public Sub SilentDriveShowsInterrupted()
        Using link As New DriveLink(), w As New Window()
            w.Connect(link)
            w.WaitForFirstPass()
            ' The timer is stopped first, so the only request to the silent port is the Read below
            ' and exactly one message is expected.
            w.Form.tim_RefreshValues.Enabled = False
            ' Killing the drive process leaves the pseudo-terminal pair up, so the port stays open
            ' but nothing answers.
            link.StopDrive()
            w.Read(601, 0)
            Assert.Equal("interrupted", w.Form.lb_no_connection.Text)
            Assert.StartsWith("Connection between PC and TordaRio interrupted", Assert.Single(w.Messages))
        End Using
    End Sub

    <Fact>
    Public Sub ARefreshErrorIsShownAndPollingGoesOn()
        ' With 546/0 at 99 the refresh reports an error box; writing 0 back through
        ' WriteParameterW lets a later pass finish and set All_values_read.
        Using link As New DriveLink("546 0 99"), w As New Window()
            w.Connect(link)
            w.Pump(1500)
            Assert.StartsWith("Es ist ein Fehler aufgetreten", w.Messages.Last())
            w.Call("WriteParameterW", 546, 0, "0")
            w.WaitForFirstPass()
            Assert.Equal(1, w.Field("All_values_read"))
        End Using
    End Sub

    ''' <summary>
    ''' Runs once per send button, the 2-byte W and the 4-byte DW special-parameter send, each with
    ''' its own timeout and failure text.
    ''' </summary>
    <Theory>
    <InlineData("cbt_CustAdvSett_Send_Special_Parameter_W", "Timeout serial communication (WriteW). Check connection V1", "Übertragung ""Schreiben 2 Byte"" nicht ok")>
    <InlineData("cbt_CustAdvSett_Send_Special_Parameter_DW", "Timeout serial communication (WriteDW). Check connection", "Übertragung ""Schreiben 4 Byte"" nicht ok")>
    Public Sub SilentDriveOnAWriteClosesTheLink(ByVal send As String, ByVal timeout As String, ByVal failed As String)
        Using link As New DriveLink(), w As New Window()
            w.Connect(link)
            w.WaitForFirstPass()
            ' Level 2 is needed because at level 0 a protected page is refused and the tab snaps
            ' back.
            w.SetLevel(2)
            w.Form.tab_Main.SelectedTab = w.Form.pg_CustomerAdvancedSettings
            w.Form.tim_RefreshValues.Enabled = False
            link.StopDrive()
            w.Form.nud_PME_Parameter_Wert.Value = 1
            CType(w.Form.Controls.Find(send, True)(0), Button).PerformClick()
            ' The timeout text appears somewhere in Messages and the failure text comes last, so
            ' the timeout is reported before the write is declared failed.
            Assert.Contains(timeout, w.Messages)
            Assert.Equal(failed, w.Messages.Last())
            Assert.False(w.Form.sp_ComConnection.IsOpen)
            Assert.True(w.Form.cbt_Serial_Connect.Enabled)
            Assert.True(w.Form.pb_Disconnected.Visible)
        End Using
    End Sub

End Class
