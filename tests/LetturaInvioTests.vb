''' <summary>
''' Reads and writes the configuration of the module that link.sh starts. Apri starts the module and
''' keeps its port in porta, runs the automatic search through Connetti, and then overwrites the
''' search result so reads and sends go to porta. It then opens the load page. Each test reads with
''' btnLoadStrum and checks the message text, the page shown and the field values. The tests that
''' stop the module start it again in Finally.
''' </summary>
Public Class LetturaInvioTests
    Private porta As String

    ''' <summary>Index of a combo box or value of a numeric field.</summary>
    Private Function Valore(ByVal f As Form, ByVal nome As String) As Integer
        Dim c As Object = Campo(f, nome)
        ' Because c is an Object, SelectedIndex and Value are late-bound: a ComboBox gives its
        ' index, and any other control gives its Value as an Integer.
        Return If(TypeOf c Is ComboBox, c.SelectedIndex, CInt(c.Value))
    End Function

    ''' <summary>
    ''' Search, then the load page. The search may answer on another developer's stand-in: reads and
    ''' writes go to ours.
    ''' </summary>
    Private Function Apri() As Form
        porta = Modulo("start")
        Dim f As Form = ApriProcedura()
        Connetti(f)
        ' The search may have found another port, so the port list is replaced by porta alone, and
        ' index 0 then points at this test's module.
        Imposta(f, "ricautComs", New String() {porta})
        Imposta(f, "ricautIndCom", 0)
        Premi(f, "btnModCfg")
        Return f
    End Function

    <Fact>
    Public Sub LaLetturaMostraLaConfigurazioneDelModulo()
        Dim f As Form = Apri()
        Try
            Premi(f, "btnLoadStrum")
            Assert.Equal(Testi.GetString("ReadOk"), Messaggi.Single)
            Assert.Same(Campo(f, "TabPage29"), Pagina(f))
            ' These are the values the module holds when it starts. Combo boxes compare by index,
            ' so 3 for cmb485baud1 means its fourth item, not a baud rate.
            Assert.Equal({192, 168, 1, 100, 3, 0, 1, 505, 3, 1, 4000, 20000, 1000}, {"numIP1", "numIP2", "numIP3", "numIP4", "cmb485baud1", "cmb485parity1", "cmb485stopBits1", "numTCPport4", "numTCPaddr3", "cmbAna2Tipo", "numAna2scalaInizio", "numAna2scalaFine", "num485tmo2"}.Select(Function(n) Valore(f, n)))
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Public Sub CambiaInviaERileggeOgniCampo()
        ' Each key is a control name; each value is an index for a combo box or a Value for a
        ' numeric field. They are set, sent and compared after a new read.
        Dim nuovi As New Dictionary(Of String, Integer) From {
            {"cmbDHCP", 1}, {"numIP1", 10}, {"numIP2", 20}, {"numIP3", 30}, {"numIP4", 40}, {"numMASK1", 255}, {"numMASK2", 254}, {"numMASK3", 3}, {"numMASK4", 4},
            {"numGAT1", 11}, {"numGAT2", 12}, {"numGAT3", 13}, {"numGAT4", 14}, {"numTCPport1", 1502}, {"numTCPport2", 1503}, {"numTCPport3", 1504}, {"numTCPport4", 1505},
            {"numTCPaddr1", 21}, {"numTCPaddr2", 22}, {"numTCPaddr3", 23}, {"numTCPaddr4", 24}, {"numTCPtmo1", 2500},
            {"cmb485baud1", 7}, {"cmb485parity1", 1}, {"cmb485stopBits1", 0}, {"num485tmo1", 300}, {"cmb485baud2", 0}, {"cmb485parity2", 2}, {"cmb485stopBits2", 0}, {"num485tmo2", 65535}, {"num485addr1", 200}, {"num485addr2", 3},
            {"numAnaTc", 250}, {"cmbAna1Tipo", 1}, {"numAna1Filter", 5}, {"numAna1scalaInizio", 4000}, {"numAna1scalaFine", 20000}, {"numAna1scalaEngInizio", -500}, {"numAna1scalaEngFine", 2500},
            {"cmbAna2Tipo", 0}, {"numAna2Filter", 7}, {"numAna2scalaInizio", 100}, {"numAna2scalaFine", 9000}, {"numAna2scalaEngInizio", -32768}, {"numAna2scalaEngFine", 32767},
            {"numDig1filter", 20}, {"numDig2filter", 30}, {"numDig3filter", 40}, {"numDig4filter", 50}, {"cmbDigTipo", 1},
            {"cmbOutFail", 1}, {"numOutFail", 600}, {"cmbOut1Fail", 1}, {"cmbOut2Fail", 1}, {"numWebSrvPort", 8080}}
        Dim f As Form = Apri()
        Try
            Premi(f, "btnLoadStrum")
            Premi(f, "btnChangeCfg")
            For Each n In nuovi
                Dim c As Object = Campo(f, n.Key)
                If TypeOf c Is ComboBox Then c.SelectedIndex = n.Value Else c.Value = n.Value
            Next
            CType(Campo(f, "chkMAC"), CheckBox).Checked = True
            For i As Integer = 1 To 6
                ' &H11 * i gives 0x11, 0x22 and so on up to 0x66; read back two bytes per
                ' register, these form 0x1122, 0x3344 and 0x5566.
                CType(Campo(f, "numMAC" & i), NumericUpDown).Value = &H11 * i
            Next
            ' Six Avanti clicks reach the send page, TabPage26.
            For i As Integer = 1 To 6
                Premi(f, "btnAvanti")
            Next
            Assert.Same(Campo(f, "TabPage26"), Pagina(f))
            Messaggi.Clear()
            Premi(f, "Btn_InviaCfg")
            Assert.Equal(Testi.GetString("SendOk"), Messaggi.Single)
            ' Closing and reopening makes the comparison depend on what the module returns, not on
            ' values still held in the old form.
            Chiudi(f)
            f = Apri()
            Premi(f, "btnLoadStrum")
            Assert.Equal(nuovi.Values, nuovi.Keys.Select(Function(n) Valore(f, n)))
            ' The MAC reaches only the module's own registers.
            Dim s As New Controlli.clsSeriale, m As New Controlli.clsModbus
            ' The test opens the port itself and reads the registers directly, without the wizard.
            s.Serial_Open(porta, 38400, Ports.Parity.None, 8, Ports.StopBits.Two, 300, Ports.Handshake.None)
            m.Modbus_setSerial(s)
            Assert.Equal({&H1122, &H3344, &H5566}, m.Read_Holding_Registers(236, 3))
            s.Serial_Close()
        Finally
            Chiudi(f)
            ' The module is stopped and started again, so later tests that expect the starting
            ' values don't see the ones sent here.
            Modulo("stop-module")
            Modulo("start")
        End Try
    End Sub

    <Fact>
    Public Sub UnInvioFallitoLoDiceERestaSullaPagina()
        Dim f As Form = Apri()
        Try
            Premi(f, "btnLoadStrum")
            ' The ReadOk message is cleared, so Single sees only the result of the send.
            Messaggi.Clear()
            ' The module is stopped after the read, so the send fails while the form still holds
            ' the loaded values.
            Modulo("stop-module")
            Dim barra As ProgressBar = Campo(f, "pBar1"), prima As Integer = barra.Value
            Premi(f, "btnSendStrum")
            Assert.Equal(Testi.GetString("SendErr"), Messaggi.Single)
            Assert.Same(Campo(f, "TabPage29"), Pagina(f))
            ' The send page's bar stays still while sending from the loaded page.
            Assert.Equal(prima, barra.Value)
        Finally
            Chiudi(f)
            Modulo("start")
        End Try
    End Sub

    <Fact>
    Public Sub UnaLetturaFallitaLoDiceETornaAllaConnessione()
        Dim f As Form = Apri()
        Try
            ' The module is stopped before reading, so the read itself fails; the wizard must go
            ' back to TabPage30 and show the not-connected status.
            Modulo("stop-module")
            Premi(f, "btnLoadStrum")
            Assert.Equal(Testi.GetString("ReadErr"), Messaggi.Single)
            Assert.Same(Campo(f, "TabPage30"), Pagina(f))
            Assert.Equal(Testi.GetString("StNonConnesso"), CType(Campo(f, "txtStato"), TextBox).Text)
        Finally
            Chiudi(f)
            Modulo("start")
        End Try
    End Sub
End Class
