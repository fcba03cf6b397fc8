Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A serial link to the drive stand-in for one test: a socat pair of pseudo terminals, the
''' program's end linked under /dev so that SerialPort.GetPortNames lists it, and the stand-in on
''' the other end with a values file from stubs/ or one the test writes.
''' </summary>
Public NotInheritable Class DriveLink
    Implements IDisposable

    Public Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
    Private Shared count As Integer
    Public ReadOnly PortName As String
    Private ReadOnly deviceEnd As String
    Private ReadOnly socat As Process
    Private drive As Process

    Public Sub New(Optional ByVal extraValues As String = "")
        count += 1
        PortName = "/dev/ttyUSB_TordaRioTest" & Process.GetCurrentProcess().Id & "_" & count
        deviceEnd = Path.Combine(Path.GetTempPath(), Path.GetFileName(PortName) & "_drive")
        socat = Process.Start("socat", "pty,raw,echo=0,link=" & PortName & " pty,raw,echo=0,link=" & deviceEnd)
        Dim values As String = Path.GetTempFileName()
        File.WriteAllText(values, File.ReadAllText(Path.Combine(Root, "stubs", "drive-values.txt")) & vbLf & extraValues)
        While Not (File.Exists(PortName) And File.Exists(deviceEnd))
            Threading.Thread.Sleep(20)
        End While
        drive = Process.Start("mono", """" & Path.Combine(Root, "stubs", "DriveStandIn", "bin", "Debug", "net48", "DriveStandIn.exe") & """ " & deviceEnd & " " & values)
        Threading.Thread.Sleep(500)
    End Sub

    ''' <summary>The stand-in stops answering, as a drive whose power is cut.</summary>
    Public Sub StopDrive()
        drive.Kill()
        drive.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not drive.HasExited Then StopDrive()
        socat.Kill()
        socat.WaitForExit()
        File.Delete(PortName)
        File.Delete(deviceEnd)
    End Sub
End Class

''' <summary>
''' The main window for one test, with a timer that closes the message boxes the program shows
''' and keeps their texts, and answers its file dialogs. Private members are reached by name.
''' </summary>
Public NotInheritable Class Window
    Implements IDisposable

    Public ReadOnly Form As New TordaRio.frm_WelletraTool()
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The file a file dialog is answered with; while Nothing, it is closed like a message.</summary>
    Public FileToChoose As String
    Private WithEvents closer As New Timer With {.Interval = 50}

    Public Sub New()
        Form.Show()
        Pump(100)
        closer.Start()
    End Sub

    Private Sub closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Dim accept As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Save" Or b.Text = "Open")
            If f IsNot Form AndAlso f.Modal AndAlso accept IsNot Nothing AndAlso FileToChoose IsNot Nothing Then
                Dim label As Label = f.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
                f.Controls.OfType(Of ComboBox)().First(Function(c) Math.Abs(c.Top - label.Top) < 10).Text = FileToChoose
                accept.PerformClick()
            ElseIf f IsNot Form AndAlso f.Modal Then
                Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Lets the window handle its messages, timer ticks included, for a while.</summary>
    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While Now < until
    End Sub

    ''' <summary>Sets the access level as the test's own step (no password is used) and lets the password box's handler see it.</summary>
    Public Sub SetLevel(ByVal level As Integer)
        Field("password_level") = level
        Form.tb_password.Text = "x"
    End Sub

    ''' <summary>Picks the port and presses Connect. Select moves the focus as a mouse press does, so the page's Enter comes as in use.</summary>
    Public Sub Connect(ByVal link As DriveLink)
        Form.tab_Main.SelectedTab = Form.pg_Connection
        Form.ComboBox_Com_Port.Select()
        Form.ComboBox_Com_Port.SelectedItem = link.PortName
        Form.cbt_Serial_Connect.Select()
        Form.cbt_Serial_Connect.PerformClick()
    End Sub

    ''' <summary>Pumps until the refresh timer has finished its first pass.</summary>
    Public Sub WaitForFirstPass()
        Dim until As Date = Now.AddSeconds(30)
        While Field("All_values_read") = 0 And Now < until
            Pump(50)
        End While
    End Sub

    Public Property Field(ByVal name As String) As Object
        Get
            Return GetType(TordaRio.frm_WelletraTool).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Form)
        End Get
        Set(ByVal value As Object)
            GetType(TordaRio.frm_WelletraTool).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(Form, value)
        End Set
    End Property

    Public Function [Call](ByVal name As String, ParamArray args As Object()) As Object
        Dim method As MethodInfo = GetType(TordaRio.frm_WelletraTool).GetMethods(BindingFlags.NonPublic Or BindingFlags.Instance).First(Function(m) m.Name = name And m.GetParameters().Length = args.Length)
        method.Invoke(Form, args)
        Return args
    End Function

    ''' <summary>A parameter of the drive, read through the program's own ReadParameterDW.</summary>
    Public Function Read(ByVal address As Integer, ByVal subaddress As Integer, Optional ByVal divisor As Integer = 1) As Double
        Return [Call]("ReadParameterDW", address, subaddress, divisor, 0.0)(3)
    End Function

    ''' <summary>Raises a mouse event on a control, as a press, release or click of the left button.</summary>
    Public Sub Mouse(ByVal control As Control, ByVal handler As String)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Stop()
        Form.tim_RefreshValues.Enabled = False
        If Form.sp_ComConnection.IsOpen Then Form.sp_ComConnection.Close()
        Form.Dispose()
    End Sub
End Class
