''' <summary>
''' Tests the firmware update against the module that link.sh starts. Modulo("start") prints the
''' port name, and ScegliPorta selects it in frmRicercaMan through a timer that AlDialogo arms
''' before the click. PaginaFirmware opens a fresh wizard and walks it to the firmware page. The
''' tests then choose a random file, send it, and read the outcome from Messaggi and the wizard's
''' private fields. Most tests restart the module in Finally, so the next test finds it running.
''' </summary>
Public Class FirmwareTests
    ' A mount namespace of this thread alone, where a tmpfs on /dev hides every serial port.
    Private Declare Function unshare Lib "libc" (ByVal flags As Integer) As Integer
    Private Declare Function mount Lib "libc" (ByVal origine As String, ByVal cartella As String, ByVal tipo As String, ByVal flags As Long, ByVal dati As IntPtr) As Integer
    Private Declare Function umount2 Lib "libc" (ByVal cartella As String, ByVal flags As Integer) As Integer

    ''' <summary>Runs azione on the dialog of the given type as soon as it shows.</summary>
    Private Sub AlDialogo(ByVal tipo As String, ByVal azione As Action(Of Form))
        ' The timer stops itself before running azione, so a dialog that stays visible for a few
        ' ticks is acted on only once.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim d As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType.Name = tipo AndAlso x.Visible)
                               If d Is Nothing Then Return
                               t.Stop()
                               azione(d)
                           End Sub
        t.Start()
    End Sub

    ''' <summary>On the connection page: Firmware update, the port chosen in frmRicercaMan, OK or Cancel.</summary>
    Private Function ScegliPorta(ByVal f As Form, ByVal porta As String, Optional ByVal bottone As String = "btnOK") As Form
        ' The timer is started before Premi, so it is already ticking when the click brings up the
        ' dialog.
        AlDialogo("frmRicercaMan", Sub(d)
                                       CType(Campo(d, "cmbCom"), ComboBox).SelectedItem = porta
                                       CType(Campo(d, bottone), Button).PerformClick()
                                   End Sub)
        Premi(f, "btnUpdateFirmware")
        Return f
    End Function

    Private Function PaginaFirmware(ByVal porta As String, Optional ByVal bottone As String = "btnOK") As Form
        Dim f As Form = ApriProcedura()
        Premi(f, "btnStartConfigurazione")
        Premi(f, "btnSelZE4DI2AI2DO")
        Return ScegliPorta(f, porta, bottone)
    End Function

    Private Function FileCasuale(ByVal lunghezza As Integer) As String
        ' The array's upper bound is lunghezza - 1, which gives exactly lunghezza bytes; for
        ' example, 3001 gives indices 0 to 3000.
        Dim dati(lunghezza - 1) As Byte
        Call New Random().NextBytes(dati)
        Dim nome As String = Path.GetTempFileName
        File.WriteAllBytes(nome, dati)
        Return nome
    End Function

    <Fact>
    Public Sub LAggiornamentoScriveIlFileNelModulo()
        Dim immagine As String = Path.GetTempFileName, nome As String = FileCasuale(3001)
        Modulo("stop")
        ' When started with immagine as its argument, the module prints a port, and that port goes
        ' straight into the port choice.
        Dim f As Form = PaginaFirmware(Modulo("start", immagine))
        Try
            Assert.Same(Campo(f, "TabPage6"), Pagina(f))
            ' The code and version read from the module must show in these boxes before any update
            ' is sent.
            Assert.Equal("422", CType(Campo(f, "txtFwCode"), TextBox).Text)
            Assert.Equal("123", CType(Campo(f, "txtFWVersion"), TextBox).Text)
            PremiFile(f, "btnSelectFWUpdate", nome)
            Premi(f, "btnSendUpdateFw")
            Assert.True(Attendi(Function() Messaggi.Count > 0, 60))
            Assert.Equal(Testi.GetString("FwOk"), Messaggi.Single)
            Dim dati() As Byte = File.ReadAllBytes(nome), scritti() As Byte = File.ReadAllBytes(immagine)
            ' The image must begin with the file's bytes, and everything after them must be zero;
            ' for 3001 bytes, that means every byte from index 3001 on.
            Assert.Equal(dati, scritti.Take(dati.Length))
            Assert.All(scritti.Skip(dati.Length), Sub(b) Assert.Equal(0, b))
        Finally
            Chiudi(f)
            ' The module is restarted without the image, so the following tests find it started as
            ' they expect.
            Modulo("stop")
            Modulo("start")
        End Try
    End Sub

    <Fact>
    Public Sub StopFermaLAggiornamento()
        Dim porta As String = Modulo("start")
        Dim f As Form = PaginaFirmware(porta)
        Try
            PremiFile(f, "btnSelectFWUpdate", FileCasuale(20000))
            Premi(f, "btnSendUpdateFw")
            Dim barra As ProgressBar = Campo(f, "barUpdate")
            ' Stop is pressed only after the bar has moved, so the update is already under way.
            Assert.True(Attendi(Function() barra.Value > 0))
            Premi(f, "stopUpdate")
            ' The value is taken right after the click. One second of pumped messages must then
            ' leave the bar unchanged and below Maximum, with FwFermato as the only message.
            Dim fermata As Integer = barra.Value
            Attendi(Function() False, 1)
            Assert.Equal(Testi.GetString("FwFermato"), Messaggi.Single)
            Assert.Equal(fermata, barra.Value)
            Assert.True(fermata < barra.Maximum)
            Assert.False(Campo(f, "uploadFirmware"))
            ' Left in its boot loader, the module does not answer registers 0-1.
            Premi(f, "btnIndietro")
            Premi(f, "btnSelZE4DI2AI2DO")
            ScegliPorta(f, porta)
            Assert.Equal("", CType(Campo(f, "txtFwCode"), TextBox).Text)
        Finally
            Chiudi(f)
            Modulo("stop")
            Modulo("start")
        End Try
    End Sub

    <Fact>
    Public Sub UnBloccoFallitoFermaELoDice()
        Dim f As Form = PaginaFirmware(Modulo("start"))
        Try
            PremiFile(f, "btnSelectFWUpdate", FileCasuale(20000))
            Premi(f, "btnSendUpdateFw")
            Assert.True(Attendi(Function() CType(Campo(f, "barUpdate"), ProgressBar).Value > 0))
            ' The module is halted in the middle of the transfer, so the update must end with
            ' FwErr and uploadFirmware False.
            Modulo("stop-module")
            Assert.True(Attendi(Function() Messaggi.Count > 0))
            Assert.Equal(Testi.GetString("FwErr"), Messaggi.Single)
            Assert.False(Campo(f, "uploadFirmware"))
        Finally
            Chiudi(f)
            Modulo("start")
        End Try
    End Sub

    <Fact>
    Public Sub SenzaPorteSerialiIlDialogoSiApreVuoto()
        ' Each system call must return 0, so a failure ends the test before /dev is touched.
        Assert.Equal(0, unshare(&H20000)) ' CLONE_NEWNS
        Assert.Equal(0, mount("none", "/", "", &H44000, IntPtr.Zero)) ' MS_REC Or MS_PRIVATE
        Assert.Equal(0, mount("none", "/dev", "tmpfs", 0, IntPtr.Zero))
        Dim f As Form
        Try
            ' With porta Nothing, no item is selected in the empty port list before OK is pressed.
            f = PaginaFirmware(Nothing)
        Finally
            ' The unmount is in Finally, so /dev comes back even if reaching the page throws.
            umount2("/dev", 2) ' MNT_DETACH
        End Try
        Try
            Assert.Same(Campo(f, "TabPage6"), Pagina(f))
            Assert.Equal("", CType(Campo(f, "txtFwCode"), TextBox).Text)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Public Sub SenzaFileLoDice()
        Dim porta As String = Modulo("start")
        ' Cancel in the port dialog leaves the wizard on the connection page, TabPage30; the later
        ' ScegliPorta chooses the port for real.
        Dim f As Form = PaginaFirmware(porta, "btnCancel")
        Try
            Assert.Same(Campo(f, "TabPage30"), Pagina(f))
            ScegliPorta(f, porta)
            PremiFile(f, "btnSelectFWUpdate", Nothing)
            Premi(f, "btnSendUpdateFw")
            ' With the file dialog cancelled there is no file, so the message is already there
            ' when Premi returns, with no wait.
            Assert.Equal(Testi.GetString("FwNessunFile"), Messaggi.Single)
            Assert.False(Campo(f, "uploadFirmware"))
        Finally
            Chiudi(f)
        End Try
    End Sub
End Class
