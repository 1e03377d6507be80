''' <summary>
''' Saving and loading the configuration file offline, answering Mono's file dialogs from a timer.
''' </summary>
Public Class FileCfgTests
    ''' <summary>The wizard offline; the load page when carica, otherwise the settings with the defaults.</summary>
    Private Function ApriOffline(ByVal carica As Boolean) As Form
        Dim f As Form = ApriProcedura()
        For Each b As String In {"btnStartConfigurazione", "btnSelZE4DI2AI2DO", "btnOffline", If(carica, "btnModCfg", "btnNuovaCfg")}
            Premi(f, b)
        Next
        Return f
    End Function

    Private Function Valori(ByVal f As Form) As Dictionary(Of String, Integer)
        ' campiCfg maps each configuration key to its control, and valoreCfg turns a control into
        ' a number, so two wizards can be compared key by key.
        Return CType(Chiama(f, "campiCfg"), Dictionary(Of String, Control)).ToDictionary(Function(c) c.Key, Function(c) CInt(Chiama(f, "valoreCfg", c.Value)))
    End Function

    Private Function FileCfg(ByVal ParamArray righe() As String) As String
        ' The GUID in the name keeps each test's file apart from the others in the shared temp
        ' folder.
        Dim nome As String = Path.Combine(Path.GetTempPath, "cfg" & Guid.NewGuid.ToString("N") & ".ini")
        File.WriteAllLines(nome, righe)
        Return nome
    End Function

    <Fact>
    Public Sub SalvatoEPoiCaricatoRiportaOgniCampo()
        ' The file starts with an old CONFIGURATION key and an extra ALTRO section; after the
        ' save, CONFIGURATION must hold just the program's keys, and ALTRO must still be there.
        Dim file As String = FileCfg("[CONFIGURATION]", "IP ADDR 1=7", "[ALTRO]", "X=1")
        Dim f As Form = ApriOffline(False)
        Dim attesi As Dictionary(Of String, Integer)
        Try
            Dim i As Integer = 0
            For Each c As Control In CType(Chiama(f, "campiCfg"), Dictionary(Of String, Control)).Values
                i += 1
                ' Each combo gets its last item and each numeric field gets Minimum plus its
                ' position; for example, a numeric third control with Minimum 0 gets 3.
                If TypeOf c Is ComboBox Then CType(c, ComboBox).SelectedIndex = CType(c, ComboBox).Items.Count - 1 Else CType(c, NumericUpDown).Value = CType(c, NumericUpDown).Minimum + i
            Next
            attesi = Valori(f)
            ' Six Avanti clicks lead from the settings to TabPage26, where the save button is, as
            ' asserted next.
            For i = 1 To 6
                Premi(f, "btnAvanti")
            Next
            Assert.Same(Campo(f, "TabPage26"), Pagina(f))
            PremiFile(f, "btnSaveCfgFile", file)
        Finally
            Chiudi(f)
        End Try
        ' CONFIGURATION is expected to hold one key for each private field whose name starts with
        ' Key, except KeyTCP1mode.
        Dim chiavi = GetType(Procedura_guidata).GetFields(BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(c) c.Name.StartsWith("Key") And c.Name <> "KeyTCP1mode")
        Assert.Equal(chiavi.Count, IniFile.INI_LEGGI(file, "CONFIGURATION").Length)
        Assert.Equal("1", IniFile.INI_LEGGI(file, "ALTRO", "X", ""))
        ' A second wizard starts on the load page, so its values can match attesi only if loading
        ' reads them back from the file.
        f = ApriOffline(True)
        Try
            PremiFile(f, "btnLoadFile", file)
            Assert.Same(Campo(f, "TabPage29"), Pagina(f))
            Assert.Equal(attesi, Valori(f))
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Public Sub UnFileParzialeCambiaSoloLeSueChiavi()
        Dim f As Form = ApriOffline(True)
        Try
            Dim attesi As Dictionary(Of String, Integer) = Valori(f)
            attesi("IP ADDR 1") = 10
            attesi("RS485-1 BAUD") = 5
            ' The file holds only these two keys, so every other field must keep the value the
            ' load page already showed.
            PremiFile(f, "btnLoadFile", FileCfg("[CONFIGURATION]", "IP ADDR 1=10", "RS485-1 BAUD=5"))
            Assert.Equal(attesi, Valori(f))
            Assert.Same(Campo(f, "TabPage29"), Pagina(f))
            Assert.Empty(Messaggi)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Public Sub UnValoreFuoriCampoEDettoENonCarica()
        Dim f As Form = ApriOffline(True)
        Try
            ' The value 2 for DHCP makes the program refuse the file; the message names the key
            ' through the FileCfgErr format, and the wizard stays on TabPage28.
            PremiFile(f, "btnLoadFile", FileCfg("[CONFIGURATION]", "DHCP=2"))
            Attendi(Function() Messaggi.Count > 0, 5)
            Assert.StartsWith(String.Format(Testi.GetString("FileCfgErr"), "DHCP"), Messaggi.Single)
            Assert.Same(Campo(f, "TabPage28"), Pagina(f))
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Public Sub AnnullatoNonCambiaPagina()
        Dim f As Form = ApriOffline(True)
        Try
            ' Passing Nothing makes PremiFile press Cancel in the dialog, so nothing is loaded.
            PremiFile(f, "btnLoadFile", Nothing)
            Assert.Same(Campo(f, "TabPage28"), Pagina(f))
        Finally
            Chiudi(f)
        End Try
    End Sub
End Class
