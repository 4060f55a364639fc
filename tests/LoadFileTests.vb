Public Class LoadFileTests

    <Fact>
    Sub LoadFile_WithAGoodFile_FillsTheFieldsAndShowsPage9()
        Dim f As EasyZ8TC.Procedura_guidata = Nothing
        Dim listed As New List(Of String)
        Try
            Dim boxes = LoadFile(f, listed, "InputType1=5", "ModAddr=17", "Offset3=-1.5", "OffsetCJ78=2.25", "RevisionHW=1")
            Assert.Equal({"cfg.z8tcsi"}, listed)
            Assert.Single(boxes) ' the file dialog only, no error box
            Assert.Equal(5, f.ComboBoxTipoIn1.SelectedIndex)
            Assert.Equal(17D, f.NumericUpDownModbusNewAddr.Value)
            Assert.Equal(-1.5D, f.NumericUpDownOffsetCh3.Value)
            Assert.Equal(2.25D, f.NumericUpDownOffsetCjCh78.Value)
            Assert.Equal(1, f.ComboBoxRevisioneHW.SelectedIndex)
            Assert.Same(f.TabPage29, Page(f))
            Assert.True(f.btnIndietro.Enabled)
            Assert.False(f.btnAvanti.Enabled)
        Finally
            f?.Close()
        End Try
    End Sub

    <Fact>
    Sub LoadFile_WithAValueAFieldRefuses_ShowsErrLoadFileAndStays()
        Dim f As EasyZ8TC.Procedura_guidata = Nothing
        Dim listed As New List(Of String)
        Try
            Dim boxes = LoadFile(f, listed, "InputType3=11") ' the list holds indexes 0 to 10
            Assert.Equal({"cfg.z8tcsi"}, listed)
            Assert.Equal(2, boxes.Count)
            Assert.Contains(EasyZ8TC.My.Resources.ErrLoadFile, boxes(1))
            Assert.Same(f.TabPage28, Page(f))
        Finally
            f?.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes cfg.z8tcsi (default.ini with the changed key=value lines) and a decoy other.txt into a
    ''' new folder, starts the form there (wkdir), walks to page 8 and clicks btnLoadFile. The file
    ''' dialog's list is noted in listed, the file's full path is typed in and Open clicked; any other
    ''' box, or the dialog shown again, is closed. Returns the texts of every modal box, the dialog first.
    ''' </summary>
    Private Function LoadFile(ByRef f As EasyZ8TC.Procedura_guidata, listed As List(Of String), ParamArray changes() As String) As List(Of String)
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim cfg As String = Path.Combine(dir, "cfg.z8tcsi")
        Dim kept As String = Environment.CurrentDirectory
        Directory.CreateDirectory(dir)
        Try
            File.WriteAllLines(cfg, File.ReadAllLines(defaultIni).Select(
                Function(l) If(changes.FirstOrDefault(Function(c) c.Split("="c)(0) = l.Split("="c)(0)), l)))
            File.WriteAllText(Path.Combine(dir, "other.txt"), "")
            Environment.CurrentDirectory = dir
            f = OpenForm()
            Environment.CurrentDirectory = kept
            NextPages(f, 8)
            Assert.Same(f.TabPage28, Page(f))
            Dim form As EasyZ8TC.Procedura_guidata = f
            Dim answered As Boolean = False
            Return WithBoxes(
                Sub() form.btnLoadFile.PerformClick(),
                Sub(box)
                    Dim all = Descendants(box).ToList()
                    Dim view = all.OfType(Of ListView)().FirstOrDefault()
                    If view Is Nothing OrElse answered Then box.Close() : Return
                    answered = True
                    listed.AddRange(view.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
                    all.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = cfg
                    CType(box.AcceptButton, Button).PerformClick()
                End Sub)
        Finally
            Environment.CurrentDirectory = kept
            Directory.Delete(dir, True)
        End Try
    End Function

    Private Function Descendants(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(ch) {ch}.Concat(Descendants(ch)))
    End Function

End Class
