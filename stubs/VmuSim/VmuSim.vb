' Stand-in for one or more VMU instruments (one per Modbus address) on a Modbus RTU serial line, for trials.
' Listens on TCP 127.0.0.1:<port>; the bytes are the serial stream (socat joins the port to a pseudo-terminal).
' Answers functions 3, 4, 6, 16, 20 from a register memory file and two record files (0 = measures,
' 1 = events) named on the command line; writes change the memory (kept in memory only).
' Usage: mono VmuSim.exe <port> <address>=<memfile>[,<measuresfile>,<eventsfile>] ...
' Memory file: '#' starts a comment; each line "<startAddrHex>: <word> <word> ..." (4-digit hex words at
' consecutive addresses); unset addresses read 0. Record file: one record per non-blank line of 4-digit hex
' words; record N is the N-th such line counting from 0.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Module VmuSim

    Class Instrument
        Public Memory(65535) As UShort
        Public Files(1) As List(Of UShort())
    End Class

    ' Silence that ends a frame whose length the function code does not tell (microseconds).
    Const GapMicroseconds As Integer = 50000

    Dim m_Instruments As New Dictionary(Of Byte, Instrument)

    Function Main(args() As String) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: mono VmuSim.exe <port> <address>=<memfile>[,<measuresfile>,<eventsfile>] ...")
            Return 2
        End If
        For Each arg In args.Skip(1)
            Dim parts = arg.Split("="c)
            Dim files = parts(1).Split(","c)
            Dim instr As New Instrument
            For Each entry In DataLines(files(0))
                Dim colon = entry.IndexOf(":"c)
                Dim addr = Convert.ToInt32(entry.Substring(0, colon).Trim(), 16)
                For Each w In HexWords(entry.Substring(colon + 1))
                    instr.Memory(addr) = w
                    addr += 1
                Next
            Next
            For f = 0 To 1
                If files.Length > f + 1 Then instr.Files(f) = DataLines(files(f + 1)).Select(AddressOf HexWords).ToList()
            Next
            m_Instruments(CByte(parts(0))) = instr
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("VmuSim on 127.0.0.1:{0}, addresses {1}", args(0), String.Join(",", m_Instruments.Keys))
        Do
            Using client = listener.AcceptTcpClient()
                Console.WriteLine("line connected")
                Try
                    Serve(client.Client)
                    Console.WriteLine("line closed")
                Catch ex As SocketException
                    Console.WriteLine("line closed: " & ex.Message)
                End Try
            End Using
        Loop
    End Function

    Function DataLines(path As String) As List(Of String)
        Return File.ReadAllLines(path).Select(Function(l) If(l.IndexOf("#"c) >= 0, l.Substring(0, l.IndexOf("#"c)), l).Trim()).
            Where(Function(l) l.Length > 0).ToList()
    End Function

    Function HexWords(text As String) As UShort()
        Return text.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries).Select(Function(w) Convert.ToUInt16(w, 16)).ToArray()
    End Function

    ''' Reads the byte stream, cuts it into frames by function code and length, and answers each.
    Sub Serve(sock As Socket)
        Dim buf As New List(Of Byte)
        Dim chunk(1023) As Byte
        Do
            If buf.Count > 0 AndAlso Not sock.Poll(GapMicroseconds, SelectMode.SelectRead) Then
                ' Silence after bytes of unknown length: they are one frame.
                Handle(sock, buf.ToArray())
                buf.Clear()
                Continue Do
            End If
            Dim n = sock.Receive(chunk)
            If n = 0 Then Return
            buf.AddRange(chunk.Take(n))
            Do
                Dim len = FrameLength(buf)
                If len < 0 OrElse buf.Count < len Then Exit Do
                Handle(sock, buf.Take(len).ToArray())
                buf.RemoveRange(0, len)
            Loop
        Loop
    End Sub

    ''' Length of the frame at the head of the buffer with its CRC, or -1 while it cannot be told.
    Function FrameLength(buf As List(Of Byte)) As Integer
        If buf.Count < 2 Then Return -1
        Select Case buf(1)
            Case 3, 4, 6 : Return 8
            Case 16 : Return If(buf.Count >= 7, 9 + buf(6), -1)
            Case 20 : Return If(buf.Count >= 3, 5 + buf(2), -1)
            Case Else : Return -1
        End Select
    End Function

    Function Word(f() As Byte, i As Integer) As Integer
        Return f(i) * 256 + f(i + 1)
    End Function

    Sub Handle(sock As Socket, f() As Byte)
        Dim log = String.Join(" ", f.Select(Function(b) b.ToString("X2")))
        If f.Length < 4 OrElse Crc(f, f.Length - 2) <> f(f.Length - 2) + f(f.Length - 1) * 256 Then
            Console.WriteLine("bad CRC or frame [{0}]: no answer", log)
            Return
        End If
        Dim fc = f(1)
        Select Case fc
            Case 3, 4, 6, 16 : log = String.Format("addr {0} fc {1} start 0x{2:X4} count {3}", f(0), fc, Word(f, 2), If(fc = 6, 1, Word(f, 4)))
            Case 20 : log = If(f.Length >= 12, String.Format("addr {0} fc 20 file {1} rec {2} count {3}", f(0), Word(f, 4), Word(f, 6), Word(f, 8)), "addr " & f(0) & " fc 20 [" & log & "]")
            Case Else : log = String.Format("addr {0} fc {1} [{2}]", f(0), fc, log)
        End Select
        Dim instr As Instrument = Nothing
        If Not m_Instruments.TryGetValue(f(0), instr) Then
            Console.WriteLine(log & ": address not held, no answer")
            Return
        End If
        Dim reply As New List(Of Byte) From {f(0), fc}
        Dim exc = Answer(instr, f, reply)
        If exc <> 0 Then
            reply = New List(Of Byte) From {f(0), CByte(fc Or &H80), exc}
            log &= ": exception " & exc
        End If
        Console.WriteLine(log)
        Dim crcValue = Crc(reply.ToArray(), reply.Count)
        reply.Add(CByte(crcValue And &HFF))
        reply.Add(CByte(crcValue >> 8))
        sock.Send(reply.ToArray())
    End Sub

    ''' Appends the reply's PDU after address and function code; returns the Modbus exception code, or 0.
    Function Answer(instr As Instrument, f() As Byte, reply As List(Of Byte)) As Byte
        Select Case f(1)
            Case 3, 4
                Dim start = Word(f, 2), count = Word(f, 4)
                If count < 1 OrElse count > 125 Then Return 3
                If start + count > 65536 Then Return 2
                reply.Add(CByte(count * 2))
                For a = start To start + count - 1
                    reply.Add(CByte(instr.Memory(a) >> 8))
                    reply.Add(CByte(instr.Memory(a) And &HFF))
                Next
            Case 6
                instr.Memory(Word(f, 2)) = CUShort(Word(f, 4))
                reply.AddRange(f.Skip(2).Take(4))
            Case 16
                Dim start = Word(f, 2), count = Word(f, 4)
                If count < 1 OrElse count > 123 OrElse f(6) <> count * 2 Then Return 3
                If start + count > 65536 Then Return 2
                For i = 0 To count - 1
                    instr.Memory(start + i) = CUShort(Word(f, 7 + 2 * i))
                Next
                reply.AddRange(f.Skip(2).Take(4))
            Case 20
                ' One sub-request (reference type 6, file, record, length), as the program sends.
                If f(2) <> 7 Then Return 3
                Dim fileNum = Word(f, 4), recNum = Word(f, 6), count = Word(f, 8)
                If 2 + 2 * count > &HF5 Then Return 3
                If f(3) <> 6 OrElse fileNum > 1 OrElse instr.Files(fileNum) Is Nothing Then Return 2
                If recNum >= instr.Files(fileNum).Count OrElse count > instr.Files(fileNum)(recNum).Length Then Return 2
                reply.Add(CByte(2 + 2 * count))
                reply.Add(CByte(1 + 2 * count))
                reply.Add(6)
                For Each w In instr.Files(fileNum)(recNum).Take(count)
                    reply.Add(CByte(w >> 8))
                    reply.Add(CByte(w And &HFF))
                Next
            Case Else
                Return 1
        End Select
        Return 0
    End Function

    ''' Modbus CRC-16 (polynomial A001, start FFFF); sent low byte first.
    Function Crc(b() As Byte, n As Integer) As Integer
        Dim c = &HFFFF
        For i = 0 To n - 1
            c = c Xor b(i)
            For k = 0 To 7
                c = If((c And 1) = 1, (c >> 1) Xor &HA001, c >> 1)
            Next
        Next
        Return c
    End Function

End Module
