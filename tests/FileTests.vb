Imports System.IO

Public Class FileTests

    <Fact>
    Public Sub SavedFileLoadsBackAndSendsWhatDiffers()
        Using link As New DriveLink(), w As New Window()
            w.Connect(link)
            w.WaitForFirstPass()
            w.Form.tab_Main.SelectedTab = w.Form.pg_CustomerSettings
            ' The page must have read the drive before Cancel copies the read-back values into the
            ' editable fields.
            w.Pump(1500)
            w.Form.cbt_CustSett_Cancel.PerformClick()
            w.Form.nud_PME_Beschleunigung.Value = 3D
            w.Form.tab_Main.SelectedTab = w.Form.pg_Connection
            ' A fresh temp path per run; the Window's timer types it into the save dialog and
            ' presses Save.
            w.FileToChoose = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
            w.Form.Save.PerformClick()
            Assert.Contains("nud_PME_Beschleunigung=3", File.ReadAllLines(w.FileToChoose))

            ' Changed before loading, so the check below proves the file set it back to 3;
            ' Load_File's open dialog is answered with the same FileToChoose.
            w.Form.nud_PME_Beschleunigung.Value = 1D
            w.Form.Load_File.PerformClick()
            w.Form.tab_Main.SelectedTab = w.Form.pg_CustomerSettings
            Assert.Equal(3D, w.Form.nud_PME_Beschleunigung.Value)
            ' Yellow marks a field whose value differs from the value read from the drive.
            Assert.Equal(Color.Yellow, w.Form.nud_PME_Beschleunigung.BackColor)
            w.Form.cbt_CustSett_Send.PerformClick()
            ' The 3 in the field is written as 300 to 102/0.
            Assert.Equal(300.0, w.Read(102, 0))
            Assert.Empty(w.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ErrorHandlerShowsTheErrorAndLogsIt()
        Dim log As String = Path.Combine(Application.StartupPath, "VBA_Error.log")
        ' Deleted first, so the line count below covers only this test's two calls.
        File.Delete(log)
        Using w As New Window()
            For i As Integer = 1 To 2
                Try
                    Err.Raise(1000 + i, Description:="test error " & i)
                Catch
                    ' Called inside Catch, so Err still holds the error just raised (1001, then
                    ' 1002).
                    TordaRio.ErrorHandler.fctErrorHandler("FileTests", "ErrorHandlerShowsTheErrorAndLogsIt")
                End Try
            Next
            Assert.Contains("test error 1", w.Messages(0))
            Dim lines As String() = File.ReadAllLines(log)
            ' One header line plus one line for each of the two calls gives 3.
            Assert.Equal(3, lines.Length)
            Assert.StartsWith("Date & Time" & vbTab & "Error-Number", lines(0))
            ' Fields are tab-separated: number, description, module, procedure, then "-".
            Assert.EndsWith(vbTab & "1002" & vbTab & "test error 2" & vbTab & "FileTests" & vbTab & "ErrorHandlerShowsTheErrorAndLogsIt" & vbTab & "-", lines(2))
        End Using
    End Sub

    <Fact>
    Public Sub IpSetWritesTheAddressAndMaskBack()
        Using link As New DriveLink("746 0 5400" & vbLf & "160 0 1" & vbLf & "161 0 255"), w As New Window()
            w.SetLevel(8)
            w.Connect(link)
            w.WaitForFirstPass()
            w.Form.cb_Bus_Controlled.Checked = True
            w.Form.tab_Main.SelectedTab = w.Form.pg_BusParameter
            w.Pump(1500)
            w.Form.cb_Advanced_Bus_Info.Checked = True
            Assert.True(w.Form.cbt_IP_Set.Visible)
            ' 160/0 and 161/0 from the extra values show in the first address and first mask
            ' field.
            Assert.Equal("1", w.Form.tb_ip_set_1.Text)
            Assert.Equal("255", w.Form.tb_Sub_Net_Set_1.Text)
            w.Form.tb_ip_set_1.Text = "5"
            w.Form.tb_ip_set_4.Text = "8"
            w.Form.tb_Sub_Net_Set_4.Text = "128"
            w.Form.cbt_IP_Set.PerformClick()
            ' Field N goes to sub N-1: tb_ip_set_1 to 160/0 as 5, tb_ip_set_4 to 160/3 as 8, and
            ' tb_Sub_Net_Set_4 to 161/3 as 128, while the untouched 161/0 keeps 255.
            Assert.Equal(5.0, w.Read(160, 0))
            Assert.Equal(8.0, w.Read(160, 3))
            Assert.Equal(255.0, w.Read(161, 0))
            Assert.Equal(128.0, w.Read(161, 3))
            Assert.Empty(w.Messages)
        End Using
    End Sub

End Class
