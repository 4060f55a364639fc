''' <summary>
''' Checks INI_LEGGI against a temporary file. Section and key names match without regard to case,
''' and the ; line is skipped. A key with nothing after = gives an empty result. A key only in
''' another section, or a missing file, gives the default.
''' </summary>
Public Class IniTests

    <Fact>
    Sub IniLeggi_ReadsTheKeyOfItsOwnSectionElseTheDefault()
        Dim file As String = Path.GetTempFileName()
        Try
            IO.File.WriteAllLines(file, {"[OTHER]", "ModAddr=7", "[config]", "; ModAddr=8", " modaddr = 9 ", "Empty=", "[LAST]", "Only=1"})
            Assert.Equal("9", EasyZ8TC.clsINI.INI_LEGGI(file, "CONFIG", "ModAddr", "d"))
            Assert.Equal("", EasyZ8TC.clsINI.INI_LEGGI(file, "CONFIG", "Empty", "d"))
            Assert.Equal("d", EasyZ8TC.clsINI.INI_LEGGI(file, "CONFIG", "Only", "d"))
            Assert.Equal("d", EasyZ8TC.clsINI.INI_LEGGI(file & ".missing", "CONFIG", "ModAddr", "d"))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

End Class
