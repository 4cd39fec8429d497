''' <summary>
''' Stand-in for the measuring modules on the serial line (no module is here): answers Modbus RTU
''' for the slave addresses of a data file, on the device end of a pty pair. Every address keeps
''' a table of 16-bit registers. Function 3 and 4 read it, 6 and 16 write it. A 16 write from
''' &amp;H50 (address, baud code, parity/stop code) moves the table to the address written once it
''' is answered; the codes stay stored, as the line settings are not followed. Function 5 switches
''' relay k (frame bytes 2-3; on at &amp;HFF00, off at 0), 15 the relays from k (one data bit each,
''' the first byte's lowest bit first); relay k's status is bit k of registers 0:1 (register 1
''' holds bits 0-15, register 0 bits 16-31). These and any other function (the modules' own
''' commands, &amp;H5A, &amp;HCE, &amp;HAE ...) are answered with their first six bytes and their
''' CRC. A bad CRC or an address not served gets no answer. A frame ends after a short silence on
''' the line. Every request and reply is printed in hex.
''' </summary>
Public Class ModbusDevice
    Public ReadOnly Registers As New Dictionary(Of Integer, Integer())
    ''' <summary>Every request received, in hex, in order.</summary>
    Public ReadOnly Requests As New List(Of String)
    Private stream As FileStream

    ''' <summary>
    ''' Reads a data file: "module N" starts the table of address N; "R: v v ..." sets the registers
    ''' from R on, each v a number (negative ones stored as 16-bit two's complement) or a quoted
    ''' text of two ASCII characters per register. "#" starts a comment.
    ''' </summary>
    Public Sub Load(ByVal path As String)
        Dim table() As Integer = Nothing
        For Each line As String In File.ReadAllLines(path)
            Dim text As String = line.Split("#"c)(0).Trim()
            If text = "" Then Continue For
            If text.StartsWith("module ") Then
                table = New Integer(65535) {}
                Registers(CInt(text.Substring(7))) = table
                Continue For
            End If
            Dim parts() As String = text.Split(":"c)
            Dim reg As Integer = CInt(parts(0))
            For Each value As String In parts(1).Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                If value.StartsWith("""") Then
                    Dim chars As String = value.Trim(""""c)
                    For i As Integer = 0 To chars.Length - 1 Step 2
                        table(reg) = AscW(chars(i)) * 256 + AscW(chars(i + 1))
                        reg += 1
                    Next
                Else
                    table(reg) = CInt(value) And &HFFFF
                    reg += 1
                End If
            Next
        Next
    End Sub

    ''' <summary>The reply to one request frame, or Nothing where a module stays silent.</summary>
    Public Function Answer(ByVal frame() As Byte) As Byte()
        If frame.Length < 4 Then Return Nothing
        Dim n As Integer = frame.Length
        If CRC(frame, n - 2) <> frame(n - 2) + frame(n - 1) * 256 Then Return Nothing
        If Not Registers.ContainsKey(frame(0)) Then Return Nothing
        Dim table() As Integer = Registers(frame(0))
        Dim reg As Integer = frame(2) * 256 + frame(3)
        Dim count As Integer = frame(4) * 256 + frame(5)
        Dim reply As New List(Of Byte)
        Select Case frame(1)
            Case 3, 4
                reply.AddRange(New Byte() {frame(0), frame(1), CByte((count * 2) And &HFF)})
                For i As Integer = 0 To count - 1
                    reply.Add(CByte(table((reg + i) And &HFFFF) \ 256))
                    reply.Add(CByte(table((reg + i) And &HFFFF) Mod 256))
                Next
            Case 6
                table(reg) = count
                reply.AddRange(frame.Take(6))
            Case 16
                For i As Integer = 0 To count - 1
                    table((reg + i) And &HFFFF) = frame(7 + 2 * i) * 256 + frame(8 + 2 * i)
                Next
                reply.AddRange(frame.Take(6))
                If reg = &H50 Then
                    Registers.Remove(frame(0))
                    Registers(table(&H50)) = table
                End If
            Case 5
                Relay(table, reg, count = &HFF00)
                reply.AddRange(frame.Take(6))
            Case 15
                For i As Integer = 0 To count - 1
                    Relay(table, reg + i, (frame(7 + i \ 8) >> (i Mod 8)) Mod 2 = 1)
                Next
                reply.AddRange(frame.Take(6))
            Case Else
                reply.AddRange(frame.Take(6))
        End Select
        Dim c As Integer = CRC(reply.ToArray(), reply.Count)
        reply.Add(CByte(c Mod 256))
        reply.Add(CByte(c \ 256))
        Return reply.ToArray()
    End Function

    ''' <summary>Switches relay k's status bit: bit k of registers 0:1.</summary>
    Private Shared Sub Relay(ByVal table() As Integer, ByVal k As Integer, ByVal switchOn As Boolean)
        Dim bit As Integer = 1 << (k Mod 16)
        If switchOn Then
            table(1 - k \ 16) = table(1 - k \ 16) Or bit
        Else
            table(1 - k \ 16) = table(1 - k \ 16) And Not bit
        End If
    End Sub

    ''' <summary>Serves the pty end at path until the process ends; call it on its own thread.</summary>
    Public Sub Serve(ByVal path As String)
        stream = New FileStream(path, FileMode.Open, FileAccess.ReadWrite)
        Dim chunks As New System.Collections.Concurrent.BlockingCollection(Of Byte())
        Dim reader As New Thread(Sub()
                                     Dim buf(4095) As Byte
                                     Do
                                         Dim got As Integer = stream.Read(buf, 0, buf.Length)
                                         If got <= 0 Then Exit Do
                                         chunks.Add(buf.Take(got).ToArray())
                                     Loop
                                 End Sub)
        reader.IsBackground = True
        reader.Start()
        Do
            Dim frame As New List(Of Byte)(chunks.Take())
            Dim more() As Byte = Nothing
            Do While chunks.TryTake(more, 20)
                frame.AddRange(more)
            Loop
            Dim request As String = Hex(frame)
            SyncLock Requests
                Requests.Add(request)
            End SyncLock
            Console.WriteLine("RX " & request)
            Dim reply() As Byte = Answer(frame.ToArray())
            If reply IsNot Nothing Then
                Console.WriteLine("TX " & Hex(reply))
                stream.Write(reply, 0, reply.Length)
                stream.Flush()
            End If
        Loop
    End Sub

    Public Shared Function Hex(ByVal bytes As IEnumerable(Of Byte)) As String
        Return String.Join(" ", bytes.Select(Function(b) b.ToString("X2")))
    End Function

    ''' <summary>Modbus CRC-16 over the first count bytes.</summary>
    Private Shared Function CRC(ByVal buf() As Byte, ByVal count As Integer) As Integer
        Dim value As Integer = &HFFFF
        For i As Integer = 0 To count - 1
            value = value Xor buf(i)
            For j As Integer = 1 To 8
                value = If((value And 1) = 1, (value >> 1) Xor &HA001, value >> 1)
            Next
        Next
        Return value
    End Function
End Class
