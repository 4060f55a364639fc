''' <summary>
''' Read, send and clone through the form's handlers, against the module stand-in that stubs/line.sh
''' starts on /dev/ttyUSB91 (slave address 1) for each test; the program's end is /dev/ttyUSB90.
''' The test host runs with LD_PRELOAD=stubs/ptyfix.so (test.sh), so Mono opens the ptys.
''' </summary>
Public Class ModuleTests
    Implements IDisposable

    Private Const Port As String = "/dev/ttyUSB90"
    Private Shared ReadOnly LineSh As String = FindLineSh()

    ''' <summary>
    ''' xUnit builds a new instance for each test, so line.sh start runs before every test and
    ''' Dispose stops it after that test.
    ''' </summary>
    Public Sub New()
        Line("start")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Line("stop")
    End Sub

    Private Shared Function FindLineSh() As String
        Dim d As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' Walks up from the test binaries' folder to the first ancestor that holds stubs/line.sh.
        ' If no ancestor has it, d becomes Nothing and the lookup throws.
        Do Until File.Exists(Path.Combine(d.FullName, "stubs", "line.sh"))
            d = d.Parent
        Loop
        Return Path.Combine(d.FullName, "stubs", "line.sh")
    End Function

    Private Shared Sub Line(verb As String)
        Dim psi As New ProcessStartInfo("bash", $"""{LineSh}"" {verb}") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(psi)
            ' Standard output is read to its end before WaitForExit, so the script cannot stall on
            ' a full pipe. A nonzero exit code fails the test at once.
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub

    ''' <summary>Opens the form with the stand-in's port and address 1 selected, on page n.</summary>
    Private Shared Function OpenOnPage(n As Integer) As EasyZ8TC.Procedura_guidata
        Dim f = OpenForm()
        f.cmbModbusCom.SelectedItem = Port
        ' Stops the test here, before any traffic, when the form did not list the port.
        Assert.Equal(Port, f.cmbModbusCom.SelectedItem)
        f.numModbusAddr.Value = 1
        NextPages(f, n)
        Return f
    End Function

    ''' <summary>The stand-in's registers, read with the Controlli master.</summary>
    Private Shared Function Registers(start As Integer, count As Integer) As Integer()
        Dim s As New Controlli.clsSeriale
        s.Serial_Open(Port, "19200", IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
        ' Three tries of 600 ms each. When the slave never answers, an empty array comes back, and
        ' the caller's comparison then fails.
        Dim m As New Controlli.clsModbus With {.Address = 1, .nRetry = 3, .Timeout = 600}
        m.Modbus_setSerial(s)
        Try
            Return m.Read_Holding_Registers(start, count)
        Finally
            ' Closed in Finally, so the line is released even when the read throws.
            s.Serial_Close()
        End Try
    End Function

    ''' <summary>The parity the form last opened its port with.</summary>
    Private Shared Function PortParity(f As EasyZ8TC.Procedura_guidata) As IO.Ports.Parity
        ' Reads the form's private mCom by reflection. Its Port carries the settings of the last
        ' Serial_Open, so this shows the parity the handler actually used.
        Dim mCom = GetType(EasyZ8TC.Procedura_guidata).GetField("mCom", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Return CType(mCom.GetValue(f), Controlli.clsSeriale).Port.Parity
    End Function

    ''' <summary>Every combo index and number of the form, by field name.</summary>
    Private Shared Function Fields(f As EasyZ8TC.Procedura_guidata) As Dictionary(Of String, Object)
        Dim d As New Dictionary(Of String, Object)
        ' Covers every private instance field, so any combo or number on the form joins the
        ' comparison. NumericUpDown values are kept as Decimal.
        For Each fi In GetType(EasyZ8TC.Procedura_guidata).GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Dim v = fi.GetValue(f)
            If TypeOf v Is ComboBox Then d(fi.Name) = CType(v, ComboBox).SelectedIndex
            If TypeOf v Is NumericUpDown Then d(fi.Name) = CType(v, NumericUpDown).Value
        Next
        Return d
    End Function

    <Fact>
    Sub LoadStrum_ReadsTheModuleIntoTheFieldsAndShowsPage9()
        Dim f = OpenOnPage(8)
        Try
            ' Assert.Single below also fails when an extra error box appears.
            Dim boxes = WithBoxes(Sub() f.btnLoadStrum.PerformClick())
            Assert.Contains(EasyZ8TC.My.Resources.ReadOk, Assert.Single(boxes))
            Assert.Same(f.TabPage29, Page(f))
            ' registers.txt: 54=1171, 57=597, 58=1025, 61=32900, 66=32767, 71=1, 149/150 = 12.34, 159/160 = -3.21
            Assert.Equal({3, 1, 2, 1}, {f.ComboBoxTipoIn2.SelectedIndex, f.ComboBoxCJ2.SelectedIndex, f.ComboBoxVelocitaCanale2.SelectedIndex, f.ComboBoxFiltro2.SelectedIndex})
            Assert.Equal({10, 1, 4, 0}, {f.ComboBoxTipoIn5.SelectedIndex, f.ComboBoxCJ5.SelectedIndex, f.ComboBoxVelocitaCanale5.SelectedIndex, f.ComboBoxFiltro5.SelectedIndex})
            Assert.Equal({1, 0, 0, 1}, {f.ComboBoxTipoIn6.SelectedIndex, f.ComboBoxCJ6.SelectedIndex, f.ComboBoxVelocitaCanale6.SelectedIndex, f.ComboBoxFiltro6.SelectedIndex})
            Assert.Equal({0, 1}, {f.ComboBoxTipoIn8.SelectedIndex, f.ComboBoxVelocitaCanale8.SelectedIndex})
            Assert.Equal({1, 1, 0, 1}, {f.ComboBoxTipoFloatingPoint.SelectedIndex, f.ComboBoxGuasto1.SelectedIndex, f.ComboBoxGuasto2.SelectedIndex, f.ComboBoxGuasto6.SelectedIndex})
            ' Register 66 feeds channel 5's value, just as register 64 feeds channel 3's in the
            ' send test, which puts channel n at 61 + n.
            Assert.Equal(32767D, f.NumericUpDownValSicurezza5.Value)
            Assert.Equal(1, f.ComboBoxTipoMorsetti.SelectedIndex)
            Assert.Equal(12.34D, f.NumericUpDownOffsetCh7.Value)
            Assert.Equal(-3.21D, f.NumericUpDownOffsetCjCh78.Value)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub LoadStrum_WithNoModuleAnswering_ShowsPage1NotConnected()
        Dim f = OpenOnPage(8)
        Try
            ' ModuleStandIn stays silent for any address but 1, so slave 2 gets no reply and the
            ' read ends in ReadErr.
            f.numModbusAddr.Value = 2
            Dim boxes = WithBoxes(Sub() f.btnLoadStrum.PerformClick())
            Assert.Contains(EasyZ8TC.My.Resources.ReadErr, Assert.Single(boxes))
            Assert.Same(f.TabPage30, Page(f))
            Assert.Equal(EasyZ8TC.My.Resources.StNonConnesso, f.txtStato.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub InviaCfg_WritesTheLayoutsAndAReadGivesTheFieldsBack()
        Dim f = OpenOnPage(6)
        Dim g As EasyZ8TC.Procedura_guidata = Nothing
        Try
            ' Index 1 sets Even parity on the form's own port, which is checked below. The new
            ' parity, baud and address are sent to the module instead.
            f.cmbModbusParity.SelectedIndex = 1
            f.NumericUpDownModbusNewAddr.Value = 5
            f.ComboBoxNewParity.SelectedIndex = 2
            f.ComboBoxNewBaud.SelectedIndex = 6
            f.ComboBoxTipoIn1.SelectedIndex = 3
            f.ComboBoxVelocitaCanale1.SelectedIndex = 1
            f.ComboBoxCJ1.SelectedIndex = 1
            f.ComboBoxFiltro1.SelectedIndex = 1
            f.ComboBoxTipoFloatingPoint.SelectedIndex = 1
            f.ComboBoxGuasto1.SelectedIndex = 1
            f.ComboBoxGuasto8.SelectedIndex = 1
            f.NumericUpDownValSicurezza3.Value = 1234
            f.ComboBoxTipoMorsetti.SelectedIndex = 1
            f.NumericUpDownOffsetCh1.Value = -0.5D
            f.NumericUpDownOffsetCh8.Value = 70000
            f.NumericUpDownOffsetCjCh12.Value = 0.75D
            Dim boxes = WithBoxes(Sub() f.Btn_InviaCfg.PerformClick())
            Assert.Contains(EasyZ8TC.My.Resources.SendOk, Assert.Single(boxes))
            Assert.Equal(IO.Ports.Parity.Even, PortParity(f))

            ' Register 51 holds the new address 5 in its high byte and the ComboBoxNewParity index
            ' 2 in its low byte. Register 52 holds the baud index 6 in its high byte, and register
            ' 53 holds channel 1's layout.
            Assert.Equal({5 * 256 + 2, 6 * 256, 1170}, Registers(51, 3))
            ' 32768 is bit 15, set by floating-point index 1. 128 and 1 are the fault flags of
            ' channels 1 and 8, with channel n on bit 8 - n. The read test's 32900 = 32768 + 128 +
            ' 4 fits channels 1 and 6 the same way.
            Assert.Equal(32768 + 128 + 1, Registers(61, 1)(0))
            Assert.Equal(1234, Registers(64, 1)(0))
            Assert.Equal(1, Registers(71, 1)(0))
            Assert.Equal(49568, Registers(76, 1)(0))
            ' Twelve floats of two registers each, high word first: the channel offsets 1 to 8
            ' start at register 137, and the Cj pair offsets start at 153. For example, -0.5 is
            ' BF000000, so its words are 48896 and 0. Skip(14) lands on register 151, which is
            ' channel 8.
            Dim offsets = Registers(137, 24)
            Assert.Equal({48896, 0}, offsets.Take(2))
            Assert.Equal({18312, 47104}, offsets.Skip(14).Take(2)) ' 70000 is 4788B800 in hex
            ' Register 153 holds OffsetCjCh12. 0.75 is 3F400000, giving 16192 and 0. The Cj pair
            ' 78 then sits at 159, as in the read test.
            Assert.Equal({16192, 0}, offsets.Skip(16).Take(2))

            g = OpenOnPage(8)
            ' Fields compares cmbModbusParity too, so g needs the same index as f for the two
            ' dictionaries to match.
            g.cmbModbusParity.SelectedIndex = 1
            WithBoxes(Sub() g.btnLoadStrum.PerformClick())
            ' Every combo index and number read back must equal what f sent, including the new
            ' address, parity and baud.
            Assert.Equal(Fields(f), Fields(g))
        Finally
            f.Close()
            g?.Close()
        End Try
    End Sub

    <Fact>
    Sub SendClone_WritesNumAddrSendMultAsTheNewAddress()
        ' Seventeen Next clicks reach TabPage10, the page holding btn_sendClone.
        Dim f = OpenOnPage(17)
        Try
            Assert.Same(f.TabPage10, Page(f))
            f.numAddrSendMult.Value = 9
            f.cmbModbusParity.SelectedIndex = 2
            Dim boxes = WithBoxes(Sub() f.btn_sendClone.PerformClick())
            Assert.Contains(EasyZ8TC.My.Resources.SendOk, Assert.Single(boxes))
            ' The high byte of register 51 is the address written. Here it is 9, taken from
            ' numAddrSendMult and not from NumericUpDownModbusNewAddr.
            Assert.Equal(9, Registers(51, 1)(0) >> 8)
            ' Index 2 opens the form's port with Odd parity, just as index 1 gave Even in the send
            ' test.
            Assert.Equal(IO.Ports.Parity.Odd, PortParity(f))
            Assert.Equal(100, f.pBarMult.Value)
        Finally
            f.Close()
        End Try
    End Sub

End Class
