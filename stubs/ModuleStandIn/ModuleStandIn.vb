' ModuleStandIn: stand-in for the 8-channel thermocouple input module, for trying EasyZ8TC without
' the hardware. A Modbus RTU slave: `mono ModuleStandIn.exe <port> [address]` (address 1 when none
' is given). It keeps the holding registers in memory, loaded from registers.txt beside the exe,
' answers function codes 3, 6 and 16 (exception 2 for a register outside its table, exception 1
' for another function), stays silent for another address or a bad CRC, and prints one line per
' request. Frames are cut by the request length of their function code, and a pause of 50 ms
' drops a partial frame.
Module ModuleStandIn
    Dim regs As New Dictionary(Of Integer, Integer)
    Dim port As SerialPort

    Sub Main(args As String())
        Dim addr = If(args.Length > 1, CInt(args(1)), 1)
        For Each l In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "registers.txt"))
            Dim kv = l.Split("#"c)(0).Split("="c)
            If kv.Length = 2 Then regs(CInt(kv(0))) = CInt(kv(1))
        Next
        Dim s As New clsSeriale
        s.Serial_Open(args(0), "19200", Parity.None, 8, StopBits.One, 100, Handshake.None)
        port = s.Port
        Say("module stand-in: slave " & addr & " on " & args(0) & ", " & regs.Count & " registers")
        Dim b(299) As Byte, n = 0
        Dim quiet = Stopwatch.StartNew()
        Do
            If port.BytesToRead > 0 Then
                n += port.Read(b, n, Math.Min(port.BytesToRead, b.Length - n))
                quiet.Restart()
            ElseIf n > 0 AndAlso quiet.ElapsedMilliseconds > 50 Then
                Say("dropped " & n & " bytes (incomplete frame)")
                n = 0
            Else
                Threading.Thread.Sleep(2)
            End If
            Dim len = If(n >= 7 AndAlso b(1) = 16, 9 + b(6), 8)
            If n >= len Then
                Dim f(len - 1) As Byte
                Array.Copy(b, f, len)
                Array.Copy(b, len, b, 0, n - len)
                n -= len
                Handle(f, addr)
            End If
        Loop
    End Sub

    Sub Handle(f As Byte(), addr As Integer)
        Dim fc = f(1), a = f(2) * 256 + f(3), q = f(4) * 256 + f(5)
        If Not clsModbus.CrcOk(f, f.Length) Then Say("bad CRC, ignored") : Return
        If f(0) <> addr Then Say("slave " & f(0) & " fc" & fc & ": not this address, ignored") : Return
        Dim r As New List(Of Byte)(New Byte() {f(0), fc})
        Select Case fc
            Case 3
                If Not Known(a, q, f) Then Return
                Dim vs As New List(Of String)
                r.Add(2 * q)
                For i = a To a + q - 1
                    r.Add(regs(i) >> 8) : r.Add(regs(i) And 255) : vs.Add(regs(i))
                Next
                Say("fc3 read " & a & " x" & q & " -> " & String.Join(" ", vs))
            Case 6
                If Not Known(a, 1, f) Then Return
                regs(a) = q
                r.AddRange(New Byte() {f(2), f(3), f(4), f(5)})
                Say("fc6 write " & a & " = " & q)
            Case 16
                If Not Known(a, q, f) Then Return
                Dim vs As New List(Of String)
                For i = 0 To q - 1
                    regs(a + i) = f(7 + 2 * i) * 256 + f(8 + 2 * i) : vs.Add(regs(a + i))
                Next
                r.AddRange(New Byte() {f(2), f(3), f(4), f(5)})
                Say("fc16 write " & a & " x" & q & " = " & String.Join(" ", vs))
            Case Else
                Say("fc" & fc & ": exception 1 (function not supported)")
                Reply(New List(Of Byte)(New Byte() {f(0), fc Or &H80, 1}))
                Return
        End Select
        Reply(r)
    End Sub

    ' True when registers a..a+q-1 are all in the table; otherwise sends exception 2.
    Function Known(a As Integer, q As Integer, f As Byte()) As Boolean
        For i = a To a + q - 1
            If Not regs.ContainsKey(i) Then
                Say("fc" & f(1) & " " & a & " x" & q & ": exception 2 (register " & i & " not in table)")
                Reply(New List(Of Byte)(New Byte() {f(0), f(1) Or &H80, 2}))
                Return False
            End If
        Next
        Return True
    End Function

    Sub Reply(r As List(Of Byte))
        Dim c = clsModbus.Crc(r.ToArray(), r.Count)
        r.Add(c And 255) : r.Add(c >> 8)
        port.Write(r.ToArray(), 0, r.Count)
    End Sub

    Sub Say(s As String)
        Console.WriteLine(s)
        Console.Out.Flush()
    End Sub
End Module
