''' <summary>
''' Drives the wizard form through its start and its page moves with no module attached. Each test
''' opens the form the way Sub Main does and reads which page TabControl1 holds. It also checks the
''' state of the Back and Next buttons, then closes the form in Finally. The bad-default theory
''' rewrites the shared default.ini and restores it afterwards, which relies on the tests not
''' running in parallel.
''' </summary>
Public Class StartAndPagesTests

    <Fact>
    Sub Start_ShowsPage0WithTheDefaultConfiguration()
        Dim f As EasyZ8TC.Procedura_guidata = Nothing
        ' The form is created inside WithBoxes, so any box raised by its Load is caught and
        ' recorded.
        Dim boxes = WithBoxes(Sub() f = OpenForm())
        Try
            Assert.Empty(boxes)
            Assert.Same(f.TabPage35, Page(f))
            Assert.False(f.btnIndietro.Enabled)
            Assert.True(f.btnAvanti.Enabled)
            ' default.ini: ModBaud=4, InputType1=2, Compensation8=1, ChannelSpeed3=1, ModAddr=1
            Assert.Equal(4, f.ComboBoxNewBaud.SelectedIndex)
            Assert.Equal(2, f.ComboBoxTipoIn1.SelectedIndex)
            Assert.Equal(1, f.ComboBoxCJ8.SelectedIndex)
            Assert.Equal(1, f.ComboBoxVelocitaCanale3.SelectedIndex)
            Assert.Equal(1D, f.NumericUpDownModbusNewAddr.Value)
            ' The port list holds as many entries as the system reports port names.
            Assert.Equal(IO.Ports.SerialPort.GetPortNames().Length, f.cmbModbusCom.Items.Count)
        Finally
            f.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("InputType3=2", "InputType3=11")>
    <InlineData("ModAddr=1", "ModAddr=one")>
    Sub Start_WithABadDefaultValue_ShowsErrLoadFileDefAndStillOpens(good As String, bad As String)
        Dim kept As String = File.ReadAllText(defaultIni)
        Dim f As EasyZ8TC.Procedura_guidata = Nothing
        File.WriteAllText(defaultIni, kept.Replace(good, bad))
        Try
            Dim boxes = WithBoxes(Sub() f = OpenForm())
            Assert.Single(boxes)
            Assert.Contains(EasyZ8TC.My.Resources.ErrLoadFileDef, boxes(0))
            Assert.True(f.Visible)
            Assert.Same(f.TabPage35, Page(f))
        Finally
            File.WriteAllText(defaultIni, kept)
            f?.Close()
        End Try
    End Sub

    <Fact>
    Sub NextAndBack_WalkThePagesInOrder()
        Dim f = OpenForm()
        Try
            NextPages(f, 1)
            Assert.Same(f.TabPage30, Page(f))
            Assert.True(f.btnIndietro.Enabled)
            ' One plus 24 Next clicks reach the last page, TabPage37, and the control then holds
            ' just that one page.
            NextPages(f, 24)
            Assert.Same(f.TabPage37, Page(f))
            Assert.Equal(1, f.TabControl1.TabPages.Count)
            Assert.False(f.btnAvanti.Enabled)
            f.btnIndietro.PerformClick()
            Assert.Same(f.TabPage36, Page(f))
            Assert.True(f.btnAvanti.Enabled)
            ' From TabPage36, 24 Back clicks return to TabPage35, so the walk spans 26 pages.
            For i As Integer = 1 To 24
                f.btnIndietro.PerformClick()
            Next
            Assert.Same(f.TabPage35, Page(f))
            Assert.False(f.btnIndietro.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub TestCfg_OnPage7_ShowsTheTestPageWithTimer4Running()
        Dim f = OpenForm()
        Try
            NextPages(f, 7)
            Assert.Same(f.TabPage27, Page(f))
            f.btnTestCfg.PerformClick()
            Assert.Same(f.TabPage33, Page(f))
            Assert.True(f.Timer4.Enabled)
            Assert.False(f.btnAvanti.Enabled)
            Assert.True(f.btnIndietro.Enabled)
        Finally
            ' btnTestCfg started Timer4, so it is stopped before the form closes.
            f.Timer4.Stop()
            f.Close()
        End Try
    End Sub

End Class
