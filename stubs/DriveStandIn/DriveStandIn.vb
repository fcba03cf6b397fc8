' Stand-in for the actuator's drive, which is not attached to these machines. It opens its end of
' the serial link and answers the program's telegrams from a table of raw parameter values.
'
' Usage: DriveStandIn.exe <link> <values file>
' The values file holds "address subaddress raw value" a line (commas may separate them, # starts
' a comment). A parameter not in the table reads 0.
Imports System.IO

Module DriveStandIn

    Private ReadOnly Values As New Dictionary(Of Integer, Integer)

    Private Function Key(ByVal address As Integer, ByVal subaddress As Integer) As Integer
        Return address * 65536 + subaddress
    End Function

    Sub Main(ByVal args As String())
        For Each line As String In File.ReadAllLines(args(1))
            Dim f As String() = line.Split("#"c)(0).Split(New Char() {","c, " "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If f.Length = 3 Then Values(Key(CInt(f(0)), CInt(f(1)))) = CInt(f(2))
        Next

        Using link As New FileStream(args(0), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Dim telegram As New List(Of Byte)
            Dim b As Integer = link.ReadByte()
            While b >= 0
                telegram.Add(CByte(b))
                ' A telegram starts with STX (2); its second byte counts the bytes after itself.
                If telegram(0) <> 2 OrElse (telegram.Count = 2 AndAlso telegram(1) <> 12 AndAlso telegram(1) <> 14) Then
                    telegram.RemoveAt(0)
                ElseIf telegram.Count > 2 AndAlso telegram.Count = telegram(1) + 2 Then
                    If Checksum(telegram, telegram.Count - 1) = telegram(telegram.Count - 1) Then
                        Dim reply As Byte() = Answer(telegram.ToArray())
                        link.Write(reply, 0, reply.Length)
                        link.Flush()
                        telegram.Clear()
                    Else
                        telegram.RemoveAt(0)
                    End If
                End If
                b = link.ReadByte()
            End While
        End Using
    End Sub

    Private Function Checksum(ByVal bytes As IList(Of Byte), ByVal count As Integer) As Byte
        Dim sum As Byte = 0
        For i As Integer = 0 To count - 1
            sum = sum Xor bytes(i)
        Next
        Return sum
    End Function

    Private Function Signed16(ByVal high As Byte, ByVal low As Byte) As Integer
        Dim word As Integer = high * 256 + low
        If word > 32767 Then word -= 65536
        Return word
    End Function

    ''' <summary>
    ''' Byte 3 holds the address's high bits and the kind: &amp;H10 read, &amp;H30 four-byte write,
    ''' &amp;H20 two-byte write. Every telegram ends with the control word and setpoint 1, kept as
    ''' 740/0 and 740/1. The reply echoes the telegram with the value in bytes 7 to 10.
    ''' </summary>
    Private Function Answer(ByVal t As Byte()) As Byte()
        Dim n As Integer = t.Length
        Dim k As Integer = Key((t(3) And &HF) * 256 + t(4), t(5) * 256 + t(6))
        Values(Key(740, 0)) = t(n - 5) * 256 + t(n - 4)
        Values(Key(740, 1)) = Signed16(t(n - 3), t(n - 2))

        Select Case t(3) And &H30
            Case &H30
                Values(k) = (CInt(t(7)) << 24) Or (CInt(t(8)) << 16) Or (CInt(t(9)) << 8) Or t(10)
            Case &H20
                Values(k) = Signed16(t(7), t(8))
        End Select

        Dim value As Integer = 0
        Values.TryGetValue(k, value)
        Dim reply As Byte() = CType(t.Clone(), Byte())
        reply(7) = CByte((value >> 24) And &HFF)
        reply(8) = CByte((value >> 16) And &HFF)
        reply(9) = CByte((value >> 8) And &HFF)
        reply(10) = CByte(value And &HFF)
        reply(n - 1) = Checksum(reply, n - 1)
        Return reply
    End Function

End Module
