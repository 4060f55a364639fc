' Controlli.clsModbus: stand-in for the maker's Modbus RTU master class; real RTU framing (CRC-16,
' slave address, function code checks, retries) over a clsSeriale, with the calls EasyZ8TC makes:
' function codes 3, 6 and 16. Register numbers go into the frame as they are.
Public Class clsModbus
    Public nRetry As Integer = 3
    Public Address As Integer = 1
    Public Timeout As Integer = 1000 ' ms to wait for each reply
    Private ser As clsSeriale

    Public Sub Modbus_setSerial(s As clsSeriale)
        ser = s
    End Sub

    ' Function 3. Returns the registers (0..65535), or an empty array when no valid reply came.
    Public Function Read_Holding_Registers(start As Integer, count As Integer) As Integer()
        Dim r = Transact(New Byte() {3, start >> 8, start And 255, count >> 8, count And 255}, 5 + 2 * count)
        If r.Length = 0 OrElse r(2) <> 2 * count Then Return New Integer() {}
        Dim v(count - 1) As Integer
        For i = 0 To count - 1
            v(i) = r(3 + 2 * i) * 256 + r(4 + 2 * i)
        Next
        Return v
    End Function

    ' Function 6. Returns the reply frame, or an empty array.
    Public Function Write_Single_Register(reg As Integer, value As Integer) As Byte()
        Return Transact(New Byte() {6, reg >> 8, reg And 255, value >> 8, value And 255}, 8)
    End Function

    ' Function 16 with values(0..count-1). Returns the reply frame, or an empty array.
    Public Function Write_Multiple_Register(start As Integer, count As Integer, values As Integer()) As Byte()
        Dim pdu(5 + 2 * count) As Byte
        pdu(0) = 16 : pdu(1) = start >> 8 : pdu(2) = start And 255
        pdu(3) = count >> 8 : pdu(4) = count And 255 : pdu(5) = 2 * count
        For i = 0 To count - 1
            pdu(6 + 2 * i) = (values(i) >> 8) And 255
            pdu(7 + 2 * i) = values(i) And 255
        Next
        Return Transact(pdu, 8)
    End Function

    ' CRC-16/Modbus of b(0..n-1): polynomial A001, start FFFF; sent low byte first.
    Public Shared Function Crc(b As Byte(), n As Integer) As Integer
        Dim c = &HFFFF
        For i = 0 To n - 1
            c = c Xor b(i)
            For k = 1 To 8
                c = If((c And 1) <> 0, (c >> 1) Xor &HA001, c >> 1)
            Next
        Next
        Return c
    End Function

    Public Shared Function CrcOk(b As Byte(), n As Integer) As Boolean
        Return n >= 4 AndAlso Crc(b, n - 2) = b(n - 2) + 256 * b(n - 1)
    End Function

    ' Sends address + pdu + CRC and waits for a reply of n bytes from the same address with the same
    ' function code and a good CRC, up to nRetry tries of Timeout ms each. An exception reply
    ' (function Or 80h) ends the tries at once. Returns the reply frame or an empty array.
    Private Function Transact(pdu As Byte(), n As Integer) As Byte()
        Dim req(pdu.Length + 2) As Byte
        req(0) = Address
        pdu.CopyTo(req, 1)
        Dim c = Crc(req, pdu.Length + 1)
        req(pdu.Length + 1) = c And 255
        req(pdu.Length + 2) = c >> 8
        Dim p = ser.Port
        For t = 1 To Math.Max(nRetry, 1)
            p.DiscardInBuffer()
            p.Write(req, 0, req.Length)
            Dim buf(n - 1) As Byte, got = 0
            Dim sw = Stopwatch.StartNew()
            Do While got < n AndAlso sw.ElapsedMilliseconds < Timeout
                If p.BytesToRead > 0 Then
                    got += p.Read(buf, got, Math.Min(n - got, p.BytesToRead))
                    If got = 5 AndAlso buf(0) = Address AndAlso buf(1) = (pdu(0) Or &H80) AndAlso CrcOk(buf, 5) Then Return New Byte() {}
                Else
                    Threading.Thread.Sleep(2)
                End If
            Loop
            If got = n AndAlso buf(0) = Address AndAlso buf(1) = pdu(0) AndAlso CrcOk(buf, n) Then Return buf
        Next
        Return New Byte() {}
    End Function
End Class
