' Controlli.clsSeriale: stand-in for the maker's serial port class; a thin wrapper over
' System.IO.Ports.SerialPort with the calls EasyZ8TC makes (open, close, is open).
Public Class clsSeriale
    Public Port As SerialPort

    ' Throws when the port cannot be opened. Input left in the line (a pty keeps it across close and
    ' reopen) is discarded.
    Public Sub Serial_Open(portName As String, baud As String, parity As Parity, dataBits As Integer,
                           stopBits As StopBits, timeoutMs As Integer, handshake As Handshake)
        Serial_Close()
        Port = New SerialPort(portName, CInt(baud), parity, dataBits, stopBits)
        Port.Handshake = handshake
        Port.ReadTimeout = timeoutMs
        Port.WriteTimeout = timeoutMs
        Port.Open()
        Port.DiscardInBuffer()
    End Sub

    Public Sub Serial_Close()
        If Serial_isOpen() Then Port.Close()
    End Sub

    Public Function Serial_isOpen() As Boolean
        Return Port IsNot Nothing AndAlso Port.IsOpen
    End Function
End Class
