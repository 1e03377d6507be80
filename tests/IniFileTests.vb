Public Class IniFileTests
    <Fact>
    Public Sub LeggeUnaChiave()
        Dim f As String = Path.GetTempFileName()
        File.WriteAllLines(f, {"[A]", " Port = COM3 ", "[B]", "Port=X"})
        Assert.Equal("COM3", IniFile.INI_LEGGI(f, "A", "Port", "d"))
        Assert.Equal("X", IniFile.INI_LEGGI(f, "B", "Port", "d"))
    End Sub
End Class
