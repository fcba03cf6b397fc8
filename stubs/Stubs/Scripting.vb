' Stand-in for the Scripting runtime (FileSystemObject), which has no COM to load it from here.
' It holds only what fctErrorHandler calls, and really writes the text file.
Imports System.IO
Imports System.Text

Namespace Scripting

    Public Enum IOMode
        ForAppending = 8
    End Enum

    Public Enum Tristate
        TristateFalse = 0
    End Enum

    Public Class FileSystemObject
        Public Function CreateTextFile(ByVal FileName As String) As TextStream
            Return New TextStream(New StreamWriter(FileName, False, Encoding.ASCII))
        End Function

        Public Function OpenTextFile(ByVal FileName As String, ByVal mode As IOMode, ByVal create As Boolean, ByVal format As Tristate) As TextStream
            If Not create AndAlso Not File.Exists(FileName) Then Throw New FileNotFoundException("File not found", FileName)
            Return New TextStream(New StreamWriter(FileName, mode = IOMode.ForAppending, Encoding.ASCII))
        End Function
    End Class

    Public Class TextStream
        Private ReadOnly _writer As StreamWriter

        Friend Sub New(ByVal writer As StreamWriter)
            _writer = writer
        End Sub

        Public Sub WriteLine(ByVal Text As String)
            _writer.Write(Text & vbCrLf)
        End Sub

        Public Sub Close()
            _writer.Close()
        End Sub
    End Class

End Namespace
