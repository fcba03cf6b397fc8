''' <summary>
''' Shows a critical message box with the current error number, its description, and the module,
''' routine and comment passed in. It then writes the same fields as one tab-separated line to
''' VBA_Error.log in the startup folder. When the log does not yet exist, it is created first and
''' given a header row. The error is written under the time it was logged.
''' </summary>
Module ErrorHandler
    '-------------------------------------------------------------------------------
    ' fctErrorHandler
    '   - Behandelt alle Fehler, die bei der Laufzeit des Programms auftreten
    '-------------------------------------------------------------------------------
    Public Sub fctErrorHandler(ByVal ErrorObject As String, ByVal ErrorRoutine As String, Optional ByVal ErrorComment As String = "-")
        Dim objFSO As New Scripting.FileSystemObject
        Dim objTextStream As Scripting.TextStream
        ' Taken before the box: a timer tick while it is open can clear Err.
        Dim intErrNumber As Integer = Err.Number
        Dim strErrDescription As String = Err.Description

        ' Meldung anzeigen
        MsgBox("Es ist ein Fehler aufgetreten, bitte starten Sie die Anwendung erneut!" &
               vbCrLf & vbCrLf &
               "( " & intErrNumber & " )" & vbTab & strErrDescription &
               vbCrLf & vbCrLf &
               "Modul: " & ErrorObject &
               vbCrLf &
               "Function: " & ErrorRoutine &
               vbCrLf &
               "Comment: " & ErrorComment, vbCritical, "Error")

        ' Logfile anlegen, falls dieses noch nicht existiert
        If Dir(Application.StartupPath & "\VBA_Error.log") = "" Then
            objTextStream = objFSO.CreateTextFile(Application.StartupPath & "\VBA_Error.log")
            ' The header columns follow the order of the entry line written below. Each new log
            ' gets the header exactly once.
            objTextStream.WriteLine("Date & Time" & vbTab & "Error-Number" & vbTab & _
                                    "Error-Description" & vbTab & "Error-Object" & vbTab & _
                                    "Error-Routine" & vbTab & "Error-Comment")
        Else
            ' Dir has just found the file, so the create flag can be False. Appending keeps
            ' earlier entries.
            objTextStream = objFSO.OpenTextFile(Application.StartupPath & "\VBA_Error.log", Scripting.IOMode.ForAppending, False, Scripting.Tristate.TristateFalse)
        End If

        ' Fehlermeldung ins Logfile schreiben
        objTextStream.WriteLine(Format(Now, "yyyy-MM-dd, HH:mm:ss") & vbTab & intErrNumber & vbTab & _
                                strErrDescription & vbTab & ErrorObject & vbTab & _
                                ErrorRoutine & vbTab & ErrorComment)
        ' Closing releases the log, so the next error can open it again.
        objTextStream.Close()

        ' Objecte zerstören
        objFSO = Nothing
    End Sub
End Module
