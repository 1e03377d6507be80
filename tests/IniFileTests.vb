''' <summary>
''' Checks IniFile.INI_LEGGI and INI_SCRIVI on a temp file. It covers lookups limited to a section,
''' with spaces trimmed and a default for missing keys, and key lists per section. It also covers
''' writes in place, where new keys go to the end of their section and new sections to the end of
''' the file, and creating a missing file on write. xUnit makes a new instance for each test, so
''' each test gets its own file.
''' </summary>
Public Class IniFileTests
    Private ReadOnly f As String = Path.GetTempFileName()

    <Fact>
    Public Sub LeggeUnaChiaveDellaSuaSezione()
        File.WriteAllLines(f, {"[A]", " Port = COM3 ", "[B]", "Port=X"})
        Assert.Equal("COM3", IniFile.INI_LEGGI(f, "A", "Port", "d"))
        Assert.Equal("X", IniFile.INI_LEGGI(f, "B", "Port", "d"))
        Assert.Equal("d", IniFile.INI_LEGGI(f, "A", "Baud", "d"))
    End Sub

    <Fact>
    Public Sub ElencaLeChiaviDiUnaSezione()
        File.WriteAllLines(f, {"[A]", "x=1", "[B]", "y=2", "z=3", "[C]", "w=4"})
        Assert.Equal({"y", "z"}, IniFile.INI_LEGGI(f, "B"))
        Assert.Empty(IniFile.INI_LEGGI(f, "D"))
    End Sub

    <Fact>
    Public Sub ScriveInUnaSezioneEsistenteEInUnaMancante()
        File.WriteAllLines(f, {"[A]", "x=1", "[B]", "y=2"})
        IniFile.INI_SCRIVI(f, "A", "x", "5")
        IniFile.INI_SCRIVI(f, "A", "n", "6")
        IniFile.INI_SCRIVI(f, "B", "m", "7")
        IniFile.INI_SCRIVI(f, "C", "k", "8")
        Assert.Equal({"[A]", "x=5", "n=6", "[B]", "y=2", "m=7", "[C]", "k=8"}, File.ReadAllLines(f))
    End Sub

    <Fact>
    Public Sub UnFileMancanteDaIlPredefinitoEVieneCreatoScrivendo()
        File.Delete(f)
        Assert.Equal("d", IniFile.INI_LEGGI(f, "A", "x", "d"))
        IniFile.INI_SCRIVI(f, "A", "x", "1")
        Assert.Equal("1", IniFile.INI_LEGGI(f, "A", "x", "d"))
    End Sub
End Class
