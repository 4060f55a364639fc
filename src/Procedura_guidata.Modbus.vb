' Transfers the instrument configuration between this wizard form and a device over Modbus RTU,
' using the mCom serial wrapper and the mRtu protocol object that the two transfer methods share.
' sendModbus opens the port from the connection combos, then writes holding registers 51–71, two
' float blocks at 137 and 153, and register 76 in a fixed order, stopping at the first empty
' reply. receiveModbus reads the same register layout and decodes each bit field back into combo
' indices and numeric values; btnLoadStrum_Click uses its result to pick the next wizard state.
' Floats span two registers with the high word first; setFloat packs them and getFloat unpacks
' them. Both transfers close any open port before opening it, and close it again on success or
' through their error helpers on failure.
Imports System.IO.Ports
Imports Controlli.ModbusRTU

Partial Public Class Procedura_guidata
    Inherits Form

    ''' <summary>
    ''' Returns True only when every checked write got a non-empty reply. With sh False, both the
    ''' success and the error messages are suppressed and only the return value reports the outcome.
    ''' Only pBar1.Value is changed, so the caller decides which progress bar tracks the transfer.
    ''' </summary>
    Public Function sendModbus(ByRef pBar1 As ProgressBar, Optional ByVal sh As Boolean = True) As Boolean
        Dim mBaud As String
        Dim mParity As Parity

        Try
            ' Closes any earlier session so that Serial_Open below uses the settings currently
            ' chosen in the combos.
            If mCom.Serial_isOpen() = True Then
                mCom.Serial_Close()
            End If

            'parametri comuni
            mBaud = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            ' Keeps the text before the first space of the selected baud item, for example "9600
            ' bps" becomes "9600". If the item has no space, IndexOf returns -1 and Substring
            ' throws, which the Catch below turns into a failed send.
            mBaud = mBaud.Substring(0, mBaud.IndexOf(" "))

            ' Parity combo index 0 maps to None, 1 to Even, and any other index to Odd.
            If cmbModbusParity.SelectedIndex = 0 Then
                mParity = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 1 Then
                mParity = Parity.Even
            Else
                mParity = Parity.Odd
            End If
            ' The port always uses 8 data bits, one stop bit and no handshake; only the port name,
            ' baud and parity come from the form.
            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), mBaud, mParity, 8, StopBits.One, 300, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            ' Writes get 3 retries and a 1000 timeout, while receiveModbus uses 600 for its reads.
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 1000

            ' Both arrays start empty (upper bound -1); each ReDim reply(0) below gives a single
            ' element holding the value of one register.
            Dim reply(-1) As Integer
            Dim replyF(-1) As Byte

            'scrittura

            'indirizzo nuovo baud 65467 analogo lettura
            ReDim reply(0)
            ' Register 51 packs the new slave address in the high byte and the new parity index in
            ' the low byte. For example, address 5 with parity index 2 gives 5*256+2 = 1282. Index
            ' 0 leaves the low byte at 0.
            reply(0) = (NumericUpDownModbusNewAddr.Value * 256)
            If ComboBoxNewParity.SelectedIndex > 0 Then
                reply(0) = reply(0) + ComboBoxNewParity.SelectedIndex
            End If
            ' An empty reply counts as a failed write. The sequence stops here, so the registers
            ' written earlier stay changed on the device.
            replyF = mRtu.Write_Single_Register(51, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 8

            'nuovo baud 65468
            ReDim reply(0)
            ' Register 52 carries the new baud combo index in its high byte, for example index 3
            ' gives 768; receiveModbus reads it back from the high byte of the same register.
            reply(0) = ComboBoxNewBaud.SelectedIndex * 256
            replyF = mRtu.Write_Single_Register(52, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 16

            'tipo1 65469
            ReDim reply(0)
            ' Channel register layout: bits 6–9 hold the input type index minus 1, bits 0–2 hold
            ' the speed index plus 1, bit 4 the CJ flag and bit 10 the filter flag. With type
            ' index 0 the speed field stays 0, which receiveModbus reads back as type 0. Example:
            ' type 3, speed 1, CJ on, filter on gives (2<<6)=128, then 128 Or 2 = 130, Or 16 =
            ' 146, Or 1024 = 1170.
            reply(0) = 0
            If ComboBoxTipoIn1.SelectedIndex > 0 Then
                reply(0) = (ComboBoxTipoIn1.SelectedIndex - 1) << 6
                reply(0) = reply(0) Or (ComboBoxVelocitaCanale1.SelectedIndex + 1)
            End If
            If ComboBoxCJ1.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 16
            End If
            If ComboBoxFiltro1.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 1024
            End If
            replyF = mRtu.Write_Single_Register(53, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 16

            'tipo2 65470
            ReDim reply(0)
            ' Same bit layout as channel 1, written to register 54.
            reply(0) = 0
            If ComboBoxTipoIn2.SelectedIndex > 0 Then
                reply(0) = (ComboBoxTipoIn2.SelectedIndex - 1) << 6
                reply(0) = reply(0) Or (ComboBoxVelocitaCanale2.SelectedIndex + 1)
            End If
            If ComboBoxCJ2.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 16
            End If
            If ComboBoxFiltro2.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 1024
            End If
            replyF = mRtu.Write_Single_Register(54, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 20

            'tipo3 65471
            ReDim reply(0)
            ' Same layout, channel 3, register 55.
            reply(0) = 0
            If ComboBoxTipoIn3.SelectedIndex > 0 Then
                reply(0) = (ComboBoxTipoIn3.SelectedIndex - 1) << 6
                reply(0) = reply(0) Or (ComboBoxVelocitaCanale3.SelectedIndex + 1)
            End If
            If ComboBoxCJ3.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 16
            End If
            If ComboBoxFiltro3.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 1024
            End If
            replyF = mRtu.Write_Single_Register(55, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 20

            'tipo4 65472
            ReDim reply(0)
            ' Same layout, channel 4, register 56.
            reply(0) = 0
            If ComboBoxTipoIn4.SelectedIndex > 0 Then
                reply(0) = (ComboBoxTipoIn4.SelectedIndex - 1) << 6
                reply(0) = reply(0) Or (ComboBoxVelocitaCanale4.SelectedIndex + 1)
            End If
            If ComboBoxCJ4.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 16
            End If
            If ComboBoxFiltro4.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 1024
            End If
            replyF = mRtu.Write_Single_Register(56, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 25

            'tipo5 65473
            ReDim reply(0)
            ' Same layout, channel 5, register 57.
            reply(0) = 0
            If ComboBoxTipoIn5.SelectedIndex > 0 Then
                reply(0) = (ComboBoxTipoIn5.SelectedIndex - 1) << 6
                reply(0) = reply(0) Or (ComboBoxVelocitaCanale5.SelectedIndex + 1)
            End If
            If ComboBoxCJ5.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 16
            End If
            If ComboBoxFiltro5.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 1024
            End If
            replyF = mRtu.Write_Single_Register(57, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 28

            'tipo6 65474
            ReDim reply(0)
            ' Same layout, channel 6, register 58.
            reply(0) = 0
            If ComboBoxTipoIn6.SelectedIndex > 0 Then
                reply(0) = (ComboBoxTipoIn6.SelectedIndex - 1) << 6
                reply(0) = reply(0) Or (ComboBoxVelocitaCanale6.SelectedIndex + 1)
            End If
            If ComboBoxCJ6.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 16
            End If
            If ComboBoxFiltro6.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 1024
            End If
            replyF = mRtu.Write_Single_Register(58, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 30

            'tipo7 65475
            ReDim reply(0)
            ' Same layout, channel 7, register 59.
            reply(0) = 0
            If ComboBoxTipoIn7.SelectedIndex > 0 Then
                reply(0) = (ComboBoxTipoIn7.SelectedIndex - 1) << 6
                reply(0) = reply(0) Or (ComboBoxVelocitaCanale7.SelectedIndex + 1)
            End If
            If ComboBoxCJ7.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 16
            End If
            If ComboBoxFiltro7.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 1024
            End If
            replyF = mRtu.Write_Single_Register(59, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 35

            'tipo8 65476
            ReDim reply(0)
            ' Same layout, channel 8, register 60.
            reply(0) = 0
            If ComboBoxTipoIn8.SelectedIndex > 0 Then
                reply(0) = (ComboBoxTipoIn8.SelectedIndex - 1) << 6
                reply(0) = reply(0) Or (ComboBoxVelocitaCanale8.SelectedIndex + 1)
            End If
            If ComboBoxCJ8.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 16
            End If
            If ComboBoxFiltro8.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 1024
            End If
            replyF = mRtu.Write_Single_Register(60, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 40


            'guasti 65477
            ReDim reply(0)
            ' Register 61: bit 15 comes from the floating-point combo, and the Guasto combos fill
            ' bits 7 down to 0, with Guasto1 on bit 7 and Guasto8 on bit 0. Example: float set
            ' plus Guasto1 and Guasto8 gives 32768 + 128 + 1 = 32897. Bits 8–14 are always sent as
            ' 0.
            reply(0) = 0
            If ComboBoxTipoFloatingPoint.SelectedIndex = 1 Then
                reply(0) = reply(0) Or (1 << 15)
            End If
            If ComboBoxGuasto1.SelectedIndex = 1 Then
                reply(0) = reply(0) Or (1 << 7)
            End If
            If ComboBoxGuasto2.SelectedIndex = 1 Then
                reply(0) = reply(0) Or (1 << 6)
            End If
            If ComboBoxGuasto3.SelectedIndex = 1 Then
                reply(0) = reply(0) Or (1 << 5)
            End If
            If ComboBoxGuasto4.SelectedIndex = 1 Then
                reply(0) = reply(0) Or (1 << 4)
            End If
            If ComboBoxGuasto5.SelectedIndex = 1 Then
                reply(0) = reply(0) Or (1 << 3)
            End If
            If ComboBoxGuasto6.SelectedIndex = 1 Then
                reply(0) = reply(0) Or (1 << 2)
            End If
            If ComboBoxGuasto7.SelectedIndex = 1 Then
                reply(0) = reply(0) Or (1 << 1)
            End If
            If ComboBoxGuasto8.SelectedIndex = 1 Then
                reply(0) = reply(0) Or 1
            End If
            replyF = mRtu.Write_Single_Register(61, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 56

            'soglie di sicurezza 62-69
            ReDim reply(0)
            ' Thresholds go to registers 62–69, one write per channel, while receiveModbus reads
            ' them as a single block of 8. The Decimal from the NumericUpDown is converted
            ' implicitly to Integer.
            reply(0) = NumericUpDownValSicurezza1.Value
            replyF = mRtu.Write_Single_Register(62, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 64

            ReDim reply(0)
            reply(0) = NumericUpDownValSicurezza2.Value
            replyF = mRtu.Write_Single_Register(63, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 72

            ReDim reply(0)
            reply(0) = NumericUpDownValSicurezza3.Value
            replyF = mRtu.Write_Single_Register(64, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 80

            ReDim reply(0)
            reply(0) = NumericUpDownValSicurezza4.Value
            replyF = mRtu.Write_Single_Register(65, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 88

            ReDim reply(0)
            reply(0) = NumericUpDownValSicurezza5.Value
            replyF = mRtu.Write_Single_Register(66, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 64

            ReDim reply(0)
            reply(0) = NumericUpDownValSicurezza6.Value
            replyF = mRtu.Write_Single_Register(67, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 72

            ReDim reply(0)
            reply(0) = NumericUpDownValSicurezza7.Value
            replyF = mRtu.Write_Single_Register(68, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 80

            ReDim reply(0)
            reply(0) = NumericUpDownValSicurezza8.Value
            replyF = mRtu.Write_Single_Register(69, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 88

            'parametri comuni 65480
            ReDim reply(0)
            ' Register 71 takes the combo index as is; register 70 is not written.
            reply(0) = ComboBoxTipoMorsetti.SelectedIndex
            replyF = mRtu.Write_Single_Register(71, reply(0))
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            pBar1.Value = 94
            'offset parametri temperatura

            Dim reply_rw(16) As Integer

            ' reply_rw has 17 elements (upper bound 16). Each channel offset fills two of them,
            ' high word first, and the 16 registers from 137 (137–152) are requested. The Decimal
            ' values are converted to Single before packing.
            setFloat(reply_rw, 0, NumericUpDownOffsetCh1.Value)
            setFloat(reply_rw, 2, NumericUpDownOffsetCh2.Value)
            setFloat(reply_rw, 4, NumericUpDownOffsetCh3.Value)
            setFloat(reply_rw, 6, NumericUpDownOffsetCh4.Value)
            setFloat(reply_rw, 8, NumericUpDownOffsetCh5.Value)
            setFloat(reply_rw, 10, NumericUpDownOffsetCh6.Value)
            setFloat(reply_rw, 12, NumericUpDownOffsetCh7.Value)
            setFloat(reply_rw, 14, NumericUpDownOffsetCh8.Value)
            replyF = mRtu.Write_Multiple_Register(137, 16, reply_rw)
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If
            ' Only elements 0–7 are overwritten here; the request asks for 8 registers from 153,
            ' so the channel values left in elements 8–15 are not part of this count.
            setFloat(reply_rw, 0, NumericUpDownOffsetCjCh12.Value)
            setFloat(reply_rw, 2, NumericUpDownOffsetCjCh34.Value)
            setFloat(reply_rw, 4, NumericUpDownOffsetCjCh56.Value)
            setFloat(reply_rw, 6, NumericUpDownOffsetCjCh78.Value)
            replyF = mRtu.Write_Multiple_Register(153, 8, reply_rw)
            If replyF.Length = 0 Then
                sendModbusError(Nothing, sh)
                sendModbus = False
                Exit Function
            End If

            ' Writes the fixed value 49568 to register 76 after the offset blocks. The reply is
            ' not compared, so this write does not affect the returned result.
            replyF = mRtu.Write_Single_Register(76, 49568) 'parametri comuni 65483

            pBar1.Value = 100
            ' Closes the port on the success path; every failure path closes it through
            ' sendModbusError instead.
            mCom.Serial_Close()
            If sh Then
                visualizzaMsg(My.Resources.SendOk)
            End If
            sendModbus = True

        Catch ex As Exception
            ' Catches exceptions from combo indexing, value conversions and serial I/O. Registers
            ' already written before the exception stay changed on the device.
            sendModbusError(ex, sh)
            sendModbus = False
        End Try

    End Function

    Private Sub Btn_InviaCfg_Click(sender As Object, e As EventArgs) Handles Btn_InviaCfg.Click
        ' Uses the default sh = True, so the user sees the outcome as a message, and the Boolean
        ' result is not used.
        sendModbus(pBar1)
    End Sub

    ''' <summary>
    ''' Sends the configuration to a clone, which then takes the address set in numAddrSendMult.
    ''' </summary>
    Private Sub btn_sendClone_Click(sender As Object, e As EventArgs) Handles btn_sendClone.Click
        ' Only the new-address value sent to register 51 changes; the device is still reached at
        ' numModbusAddr. The form keeps the copied value after the send.
        NumericUpDownModbusNewAddr.Value = numAddrSendMult.Value
        sendModbus(pBarMult)
    End Sub

    ''' <summary>
    ''' Rebuilds the little-endian byte order that BitConverter expects on a little-endian host: the
    ''' low word reply(ind+1) fills bytes 0–1 and the high word reply(ind) fills bytes 2–3. Example:
    ''' reply(ind) = 16256 (&amp;H3F80) and reply(ind+1) = 0 give bytes 0,0,&amp;H80,&amp;H3F, which
    ''' is 1.0. An empty array yields 0, but a non-empty array shorter than ind+2 throws.
    ''' </summary>
    Private Function getFloat(ByRef reply() As Integer, ByVal ind As Integer) As Single
        Dim reply_b(3) As Byte

        If reply.Length <> 0 Then
            reply_b(1) = reply(ind + 1) \ 256
            reply_b(0) = reply(ind + 1) Mod 256
            reply_b(3) = reply(ind + 0) \ 256
            reply_b(2) = reply(ind + 0) Mod 256
            getFloat = System.BitConverter.ToSingle(reply_b, 0)
        Else
            getFloat = 0
        End If
    End Function

    ''' <summary>
    ''' Inverse of getFloat: bytes 3 and 2 from GetBytes form the high word at ind, and bytes 1 and
    ''' 0 form the low word at ind+1. So 1.0 is stored as 16256 and 0. The array must have room for
    ''' index ind+1.
    ''' </summary>
    Private Sub setFloat(ByRef reply() As Integer, ByVal ind As Integer, ByVal s As Single)
        Dim reply_b() As Byte
        reply_b = System.BitConverter.GetBytes(s)
        reply(ind + 1) = reply_b(1) * 256 + reply_b(0)
        reply(ind + 0) = reply_b(3) * 256 + reply_b(2)
    End Sub

    ''' <summary>
    ''' Releases the port whether or not sh is set, so a silent failure does not leave it open. ex
    ''' is Nothing when the failure was an empty reply rather than an exception.
    ''' </summary>
    Private Sub sendModbusError(ByRef ex As Exception, ByVal sh As Boolean)
        If mCom.Serial_isOpen() = True Then
            mCom.Serial_Close()
        End If
        If sh Then
            visualizzaMsgErrore(My.Resources.SendErr, ex)
        End If
    End Sub

    ''' <summary>
    ''' Both load buttons stay disabled while receiveModbus runs synchronously in this handler,
    ''' which keeps a second load from starting. They are re-enabled and pBar2 is hidden after
    ''' either outcome.
    ''' </summary>
    Private Sub btnLoadStrum_Click(sender As Object, e As EventArgs) Handles btnLoadStrum.Click
        btnLoadFile.Enabled = False
        btnLoadStrum.Enabled = False
        pBar2.Value = 0
        pBar2.Visible = True

        ' On success the wizard moves to stato 9 and cmbMBon is reset to its first item. On
        ' failure it returns to stato 1 with the not-connected status text. In both branches
        ' Indietro is enabled and Avanti disabled.
        If receiveModbus() Then
            stato = 9
            nuovaTab()
            cmbMBon.SelectedIndex = 0
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        Else
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If

        btnLoadFile.Enabled = True
        btnLoadStrum.Enabled = True
        pBar2.Value = 0
        pBar2.Visible = False
    End Sub

    Private Function getUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer) As UInt64
        ' Combines two registers with the high word first. The Long literal makes the multiply run
        ' in Long, so reply(ind) = 1 and reply(ind+1) = 2 give 65538 without Integer overflow.
        getUnsignedLong = reply(ind) * &H10000L + reply(ind + 1)
    End Function

    ''' <summary>
    ''' Returns True only if every read returned data and every value fitted its control. Controls
    ''' are updated as each read arrives, so a failure partway leaves the earlier controls already
    ''' changed. Unlike sendModbus, messages are always shown.
    ''' </summary>
    Private Function receiveModbus() As Boolean
        Dim mBaud As String
        Dim mParity As Parity

        Try
            If mCom.Serial_isOpen() = True Then
                mCom.Serial_Close()
            End If

            'parametri comuni
            mBaud = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            mBaud = mBaud.Substring(0, mBaud.IndexOf(" "))

            If cmbModbusParity.SelectedIndex = 0 Then
                mParity = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 1 Then
                mParity = Parity.Even
            Else
                mParity = Parity.Odd
            End If
            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), mBaud, mParity, 8, StopBits.One, 300, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            ' This value is replaced by 600 before the first read, so 600 is the timeout used for
            ' all reads here.
            mRtu.Timeout = 300

            Dim reply(-1) As Integer

            pBar2.Value = 10
            mRtu.Timeout = 600

            'leggo indirizzo nuovo baud 65467
            ReDim reply(2)
            ' The ReDim array is replaced by the returned one. Registers 51 and 52 are read in one
            ' request, so reply(1) is register 52.
            reply = mRtu.Read_Holding_Registers(51, 2)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            ' The address comes from the high byte of register 51 and the parity from its low two
            ' bits, enough for indices 0–2. For example 1282 gives address 5 and parity 2. The
            ' masked value divides evenly by 256, so the Double from "/" has no fraction.
            NumericUpDownModbusNewAddr.Value = (reply(0) And &HFF00) / &H100
            ComboBoxNewParity.SelectedIndex = (reply(0) And &H3)
            ' The baud index comes from the high byte of register 52, mirroring the write in
            ' sendModbus.
            ComboBoxNewBaud.SelectedIndex = (reply(1) And &HFF00) / &H100
            pBar2.Value = 30

            'leggo tipo1 65469
            ReDim reply(1)
            reply = mRtu.Read_Holding_Registers(53, 1)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            ' Decodes the channel layout that sendModbus writes: bit 4 is CJ, bits 6–9 plus 1 give
            ' the type, bits 0–2 minus 1 give the speed, and any of bits 10–12 turns the filter
            ' on. Example: 1170 gives CJ 1, type 3, speed 1 and filter 1.
            If (reply(0) And 16) <> 0 Then
                ComboBoxCJ1.SelectedIndex = 1
            Else
                ComboBoxCJ1.SelectedIndex = 0
            End If
            ' The type is set before the speed test so that a zero speed field can override it
            ' with 0 (channel off), with the speed combo defaulting to index 1.
            ComboBoxTipoIn1.SelectedIndex = ((reply(0) And &H3C0) >> 6) + 1
            If (reply(0) And 7) = 0 Then
                ComboBoxVelocitaCanale1.SelectedIndex = 1
                ComboBoxTipoIn1.SelectedIndex = 0
            Else
                ComboBoxVelocitaCanale1.SelectedIndex = (reply(0) And 7) - 1
            End If
            If ((reply(0) >> 10) And 7) <> 0 Then
                ComboBoxFiltro1.SelectedIndex = 1
            Else
                ComboBoxFiltro1.SelectedIndex = 0
            End If
            pBar2.Value = 40

            'leggo tipo2 65470
            ReDim reply(1)
            ' Same decoding for channel 2 from register 54.
            reply = mRtu.Read_Holding_Registers(54, 1)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            If (reply(0) And 16) <> 0 Then
                ComboBoxCJ2.SelectedIndex = 1
            Else
                ComboBoxCJ2.SelectedIndex = 0
            End If
            ComboBoxTipoIn2.SelectedIndex = ((reply(0) And &H3C0) >> 6) + 1
            If (reply(0) And 7) = 0 Then
                ComboBoxVelocitaCanale2.SelectedIndex = 1
                ComboBoxTipoIn2.SelectedIndex = 0
            Else
                ComboBoxVelocitaCanale2.SelectedIndex = (reply(0) And 7) - 1
            End If
            If ((reply(0) >> 10) And 7) <> 0 Then
                ComboBoxFiltro2.SelectedIndex = 1
            Else
                ComboBoxFiltro2.SelectedIndex = 0
            End If
            pBar2.Value = 50

            'leggo tipo3 65471
            ReDim reply(1)
            ' Same decoding for channel 3, register 55.
            reply = mRtu.Read_Holding_Registers(55, 1)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            If (reply(0) And 16) <> 0 Then
                ComboBoxCJ3.SelectedIndex = 1
            Else
                ComboBoxCJ3.SelectedIndex = 0
            End If
            ComboBoxTipoIn3.SelectedIndex = ((reply(0) And &H3C0) >> 6) + 1
            If (reply(0) And 7) = 0 Then
                ComboBoxVelocitaCanale3.SelectedIndex = 1
                ComboBoxTipoIn3.SelectedIndex = 0
            Else
                ComboBoxVelocitaCanale3.SelectedIndex = (reply(0) And 7) - 1
            End If
            If ((reply(0) >> 10) And 7) <> 0 Then
                ComboBoxFiltro3.SelectedIndex = 1
            Else
                ComboBoxFiltro3.SelectedIndex = 0
            End If
            pBar2.Value = 60

            'leggo tipo4 65472
            ReDim reply(1)
            ' Same decoding for channel 4, register 56.
            reply = mRtu.Read_Holding_Registers(56, 1)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            If (reply(0) And 16) <> 0 Then
                ComboBoxCJ4.SelectedIndex = 1
            Else
                ComboBoxCJ4.SelectedIndex = 0
            End If
            ComboBoxTipoIn4.SelectedIndex = ((reply(0) And &H3C0) >> 6) + 1
            If (reply(0) And 7) = 0 Then
                ComboBoxVelocitaCanale4.SelectedIndex = 1
                ComboBoxTipoIn4.SelectedIndex = 0
            Else
                ComboBoxVelocitaCanale4.SelectedIndex = (reply(0) And 7) - 1
            End If
            If ((reply(0) >> 10) And 7) <> 0 Then
                ComboBoxFiltro4.SelectedIndex = 1
            Else
                ComboBoxFiltro4.SelectedIndex = 0
            End If
            pBar2.Value = 65

            'leggo tipo5 65473
            ReDim reply(1)
            ' Same decoding for channel 5, register 57.
            reply = mRtu.Read_Holding_Registers(57, 1)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            If (reply(0) And 16) <> 0 Then
                ComboBoxCJ5.SelectedIndex = 1
            Else
                ComboBoxCJ5.SelectedIndex = 0
            End If
            ComboBoxTipoIn5.SelectedIndex = ((reply(0) And &H3C0) >> 6) + 1
            If (reply(0) And 7) = 0 Then
                ComboBoxVelocitaCanale5.SelectedIndex = 1
                ComboBoxTipoIn5.SelectedIndex = 0
            Else
                ComboBoxVelocitaCanale5.SelectedIndex = (reply(0) And 7) - 1
            End If
            If ((reply(0) >> 10) And 7) <> 0 Then
                ComboBoxFiltro5.SelectedIndex = 1
            Else
                ComboBoxFiltro5.SelectedIndex = 0
            End If
            pBar2.Value = 70

            'leggo tipo6 65474
            ReDim reply(1)
            ' Same decoding for channel 6, register 58.
            reply = mRtu.Read_Holding_Registers(58, 1)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            If (reply(0) And 16) <> 0 Then
                ComboBoxCJ6.SelectedIndex = 1
            Else
                ComboBoxCJ6.SelectedIndex = 0
            End If
            ComboBoxTipoIn6.SelectedIndex = ((reply(0) And &H3C0) >> 6) + 1
            If (reply(0) And 7) = 0 Then
                ComboBoxVelocitaCanale6.SelectedIndex = 1
                ComboBoxTipoIn6.SelectedIndex = 0
            Else
                ComboBoxVelocitaCanale6.SelectedIndex = (reply(0) And 7) - 1
            End If
            If ((reply(0) >> 10) And 7) <> 0 Then
                ComboBoxFiltro6.SelectedIndex = 1
            Else
                ComboBoxFiltro6.SelectedIndex = 0
            End If
            pBar2.Value = 70

            'leggo tipo7 65475
            ReDim reply(1)
            ' Same decoding for channel 7, register 59.
            reply = mRtu.Read_Holding_Registers(59, 1)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            If (reply(0) And 16) <> 0 Then
                ComboBoxCJ7.SelectedIndex = 1
            Else
                ComboBoxCJ7.SelectedIndex = 0
            End If
            ComboBoxTipoIn7.SelectedIndex = ((reply(0) And &H3C0) >> 6) + 1
            If (reply(0) And 7) = 0 Then
                ComboBoxVelocitaCanale7.SelectedIndex = 1
                ComboBoxTipoIn7.SelectedIndex = 0
            Else
                ComboBoxVelocitaCanale7.SelectedIndex = (reply(0) And 7) - 1
            End If
            If ((reply(0) >> 10) And 7) <> 0 Then
                ComboBoxFiltro7.SelectedIndex = 1
            Else
                ComboBoxFiltro7.SelectedIndex = 0
            End If
            pBar2.Value = 75

            'leggo tipo8 65476
            ReDim reply(1)
            ' Same decoding for channel 8, register 60.
            reply = mRtu.Read_Holding_Registers(60, 1)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            If (reply(0) And 16) <> 0 Then
                ComboBoxCJ8.SelectedIndex = 1
            Else
                ComboBoxCJ8.SelectedIndex = 0
            End If
            ComboBoxTipoIn8.SelectedIndex = ((reply(0) And &H3C0) >> 6) + 1
            If (reply(0) And 7) = 0 Then
                ComboBoxVelocitaCanale8.SelectedIndex = 1
                ComboBoxTipoIn8.SelectedIndex = 0
            Else
                ComboBoxVelocitaCanale8.SelectedIndex = (reply(0) And 7) - 1
            End If
            If ((reply(0) >> 10) And 7) <> 0 Then
                ComboBoxFiltro8.SelectedIndex = 1
            Else
                ComboBoxFiltro8.SelectedIndex = 0
            End If
            pBar2.Value = 90

            'guasti 65477
            ReDim reply(1)
            ' Reverses the register 61 packing: bit 15 sets the floating-point combo, and bits 7
            ' down to 0 set Guasto1 through Guasto8, each to index 1 when the bit is set and 0
            ' otherwise.
            reply = mRtu.Read_Holding_Registers(61, 1)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            If (reply(0) And (1 << 15)) <> 0 Then
                ComboBoxTipoFloatingPoint.SelectedIndex = 1
            Else
                ComboBoxTipoFloatingPoint.SelectedIndex = 0
            End If
            If (reply(0) And (1 << 7)) <> 0 Then
                ComboBoxGuasto1.SelectedIndex = 1
            Else
                ComboBoxGuasto1.SelectedIndex = 0
            End If
            If (reply(0) And (1 << 6)) <> 0 Then
                ComboBoxGuasto2.SelectedIndex = 1
            Else
                ComboBoxGuasto2.SelectedIndex = 0
            End If
            If (reply(0) And (1 << 5)) <> 0 Then
                ComboBoxGuasto3.SelectedIndex = 1
            Else
                ComboBoxGuasto3.SelectedIndex = 0
            End If
            If (reply(0) And (1 << 4)) <> 0 Then
                ComboBoxGuasto4.SelectedIndex = 1
            Else
                ComboBoxGuasto4.SelectedIndex = 0
            End If
            If (reply(0) And (1 << 3)) <> 0 Then
                ComboBoxGuasto5.SelectedIndex = 1
            Else
                ComboBoxGuasto5.SelectedIndex = 0
            End If
            If (reply(0) And (1 << 2)) <> 0 Then
                ComboBoxGuasto6.SelectedIndex = 1
            Else
                ComboBoxGuasto6.SelectedIndex = 0
            End If
            If (reply(0) And (1 << 1)) <> 0 Then
                ComboBoxGuasto7.SelectedIndex = 1
            Else
                ComboBoxGuasto7.SelectedIndex = 0
            End If
            If (reply(0) And 1) <> 0 Then
                ComboBoxGuasto8.SelectedIndex = 1
            Else
                ComboBoxGuasto8.SelectedIndex = 0
            End If
            pBar2.Value = 90

            'soglie di sicurezza 65478-65485
            ReDim reply(8)
            ' Reads thresholds 62–69 in one request. A value outside a NumericUpDown's
            ' Minimum–Maximum range makes the Value setter throw ArgumentOutOfRangeException,
            ' which the Catch below reports.
            reply = mRtu.Read_Holding_Registers(62, 8)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            NumericUpDownValSicurezza1.Value = reply(0)
            NumericUpDownValSicurezza2.Value = reply(1)
            NumericUpDownValSicurezza3.Value = reply(2)
            NumericUpDownValSicurezza4.Value = reply(3)
            NumericUpDownValSicurezza5.Value = reply(4)
            NumericUpDownValSicurezza6.Value = reply(5)
            NumericUpDownValSicurezza7.Value = reply(6)
            NumericUpDownValSicurezza8.Value = reply(7)
            pBar2.Value = 95

            'parametri comuni 65480
            ReDim reply(1)
            reply = mRtu.Read_Holding_Registers(71, 1)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            ' The raw register value becomes the combo index; a value beyond the item count throws
            ' and ends the read through the Catch.
            ComboBoxTipoMorsetti.SelectedIndex = reply(0)

            'offset reading parameters
            ReDim reply(16)
            ' Sixteen registers from 137 hold eight channel offsets, two registers each and high
            ' word first, decoded by getFloat.
            reply = mRtu.Read_Holding_Registers(137, 16)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            NumericUpDownOffsetCh1.Value = getFloat(reply, 0)
            NumericUpDownOffsetCh2.Value = getFloat(reply, 2)
            NumericUpDownOffsetCh3.Value = getFloat(reply, 4)
            NumericUpDownOffsetCh4.Value = getFloat(reply, 6)
            NumericUpDownOffsetCh5.Value = getFloat(reply, 8)
            NumericUpDownOffsetCh6.Value = getFloat(reply, 10)
            NumericUpDownOffsetCh7.Value = getFloat(reply, 12)
            NumericUpDownOffsetCh8.Value = getFloat(reply, 14)

            ' Eight registers from 153 hold the four cold-junction offsets, one per channel pair,
            ' decoded the same way.
            reply = mRtu.Read_Holding_Registers(153, 8)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                receiveModbus = False
                Exit Function
            End If
            NumericUpDownOffsetCjCh12.Value = getFloat(reply, 0)
            NumericUpDownOffsetCjCh34.Value = getFloat(reply, 2)
            NumericUpDownOffsetCjCh56.Value = getFloat(reply, 4)
            NumericUpDownOffsetCjCh78.Value = getFloat(reply, 6)

            pBar2.Value = 100
            mCom.Serial_Close()
            ' The success message is shown only after every control has been filled and the port
            ' closed.
            visualizzaMsg(My.Resources.ReadOk)
            receiveModbus = True

        Catch ex As Exception
            rcvModbusError(ex)
            receiveModbus = False
        End Try
    End Function

    ''' <summary>
    ''' Always closes the port if it is open and shows the read error, passing ex, which is Nothing
    ''' for empty replies; unlike sendModbusError it has no switch to stay silent.
    ''' </summary>
    Private Sub rcvModbusError(ByVal ex As Exception)
        If mCom.Serial_isOpen() = True Then
            mCom.Serial_Close()
        End If
        visualizzaMsgErrore(My.Resources.ReadErr, ex)
    End Sub

End Class
