''' <summary>
''' These tests drive the procedure form by pressing named buttons, then check which tab page is
''' current, how many pages the tab control holds, and the enabled state, limits and colours that
''' the settings events set. Each test opens its own form and closes it in Finally, so a failed
''' assertion does not leave a form open for the next test. The navigation tests follow the start,
''' module, connection and settings pages in order. The events test edits settings controls directly
''' and checks how the other controls react.
''' </summary>
Public Class NavigazioneTests
    ''' <summary>
    ''' Counts the pages the "Tab" control holds at that moment, not every page designed; the tests
    ''' show it depends on the flow, for example 1 on the start page and 4 for the Z module's
    ''' settings.
    ''' </summary>
    Private Function Pagine(ByVal f As Form) As Integer
        Return CType(Campo(f, "Tab"), TabControl).TabCount
    End Function

    <Fact>
    Public Sub OfflineNuovaConfigurazioneAvantiEIndietroSullePagine()
        Dim f As Form = ApriProcedura()
        Try
            Assert.Equal("TabPage35", Pagina(f).Name)
            ' The start page is shown alone, so the tab control holds only that one page.
            Assert.Equal(1, Pagine(f))
            Premi(f, "btnStartConfigurazione")
            Assert.Equal("DratefenTabPage4", Pagina(f).Name)
            Premi(f, "btnSelZE4DI2AI2DO")
            Assert.Equal("TabPage30", Pagina(f).Name)
            Premi(f, "btnOffline")
            Assert.Equal("TabPage27", Pagina(f).Name)
            ' When working offline, loading from the instrument stays disabled, so only a new or
            ' modified configuration can follow.
            Assert.False(CType(Campo(f, "btnLoadStrum"), Button).Enabled)
            Premi(f, "btnNuovaCfg")
            Dim viste As New List(Of String)
            ' Names are recorded before each press, so the list holds the six pages passed
            ' through; the seventh page reached, TabPage26, is checked after the loop.
            For i As Integer = 1 To 6
                viste.Add(Pagina(f).Name)
                Premi(f, "btnAvanti")
            Next
            Assert.Equal({"TabPage2", "TabPage3", "TabPage4", "DratefenTabPage1", "DratefenTabPage2", "DratefenTabPage3"}, viste)
            Assert.Equal("TabPage26", Pagina(f).Name)
            ' Indietro steps back exactly one page from TabPage26.
            Premi(f, "btnIndietro")
            Assert.Equal("DratefenTabPage3", Pagina(f).Name)
            ' Home returns to the start page even from deep inside the settings.
            Premi(f, "ButtonHome")
            Assert.Equal("TabPage35", Pagina(f).Name)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Public Sub IlModuloZHaQuattroPagineDiImpostazioni()
        Dim f As Form = ApriProcedura()
        Try
            Premi(f, "btnStartConfigurazione")
            Premi(f, "btnSelZ4DI2AI2DO")
            Premi(f, "btnOffline")
            Premi(f, "btnNuovaCfg")
            ' For the Z module, a new configuration opens directly on TabPage4 with four pages,
            ' not the six-page sequence the ZE module walks through.
            Assert.Equal("TabPage4", Pagina(f).Name)
            Assert.Equal(4, Pagine(f))
            Premi(f, "btnIndietro")
            ' Going back and choosing modify instead lands on TabPage28.
            Premi(f, "btnModCfg")
            Assert.Equal("TabPage28", Pagina(f).Name)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Public Sub LaModalitaTestNonPermetteOffline()
        Dim f As Form = ApriProcedura()
        Try
            Premi(f, "btnStartTest")
            Premi(f, "btnSelZE2AI")
            Assert.Equal(1, Campo(f, "moduloTipo"))
            ' In test mode the offline button stays disabled, so the flow can only continue
            ' through a connection.
            Assert.False(CType(Campo(f, "btnOffline"), Button).Enabled)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Public Sub EsciChiedeConfermaEAiutoMostraIlTestoDellaPagina()
        ' Opening with the "it" culture lets the help text be compared against the Italian
        ' resource string.
        Dim f As Form = ApriProcedura("it")
        Try
            Premi(f, "btnHelp")
            ' Messaggi collects the message texts the form shows; the test waits for the first one
            ' before comparing it.
            Attendi(Function() Messaggi.Count > 0, 5)
            Assert.Equal(Testi.GetString("Aiuto0", New Globalization.CultureInfo("it")), Messaggi.Single)
            ' Risposta is set before the exit click, so the confirmation is answered No and the
            ' form must stay visible.
            Risposta = DialogResult.No
            CType(Campo(f, "ExitToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            Attendi(Function() Messaggi.Count > 1, 5)
            Assert.True(f.Visible)
            ' The update-check menu item must sit under the second information menu item.
            Assert.Same(Campo(f, "InformazioniToolStripMenuItem1"), CType(Campo(f, "ControllaAggiornamentoToolStripMenuItem"), ToolStripMenuItem).OwnerItem)
        Finally
            Chiudi(f)
        End Try
        ' Checked after Finally, this shows that Chiudi disposes the form.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub GliEventiDelleImpostazioni()
        Dim f As Form = ApriProcedura()
        Try
            Premi(f, "btnStartConfigurazione")
            Premi(f, "btnSelZE4DI2AI2DO")
            Premi(f, "btnOffline")
            Premi(f, "btnNuovaCfg")
            ' Choosing DHCP index 1 disables the gateway field numGAT4.
            CType(Campo(f, "cmbDHCP"), ComboBox).SelectedIndex = 1
            Assert.False(CType(Campo(f, "numGAT4"), NumericUpDown).Enabled)
            Dim parita As ComboBox = Campo(f, "cmb485parity2"), stopBit As ComboBox = Campo(f, "cmb485stopBits2")
            ' Parity and stop bits exclude each other: choosing parity index 2 resets stop bits to
            ' 0, and choosing stop bits 1 resets parity to 0.
            parita.SelectedIndex = 2
            Assert.Equal(0, stopBit.SelectedIndex)
            stopBit.SelectedIndex = 1
            Assert.Equal(0, parita.SelectedIndex)
            ' Analog type index 1 switches the full-scale unit label to uA and caps the full scale
            ' at 20000.
            CType(Campo(f, "cmbAna2Tipo"), ComboBox).SelectedIndex = 1
            Assert.Equal("uA", CType(Campo(f, "lblAna2ScalaFine"), Label).Text)
            Assert.Equal(20000, CType(Campo(f, "numAna2scalaFine"), NumericUpDown).Maximum)
            Dim inizio As NumericUpDown = Campo(f, "numAna1scalaEngInizio"), fine As NumericUpDown = Campo(f, "numAna1scalaEngFine")
            ' An equal start and end for the engineering scale marks the end red; moving the start
            ' to -5 clears the mark.
            inizio.Value = fine.Value
            Assert.Equal(Color.Red, fine.BackColor)
            inizio.Value = -5
            Assert.NotEqual(Color.Red, fine.BackColor)
            ' Switching cmbOutFail to 1 and back to 0 must leave the second output's fail choice
            ' disabled.
            CType(Campo(f, "cmbOutFail"), ComboBox).SelectedIndex = 1
            CType(Campo(f, "cmbOutFail"), ComboBox).SelectedIndex = 0
            Assert.False(CType(Campo(f, "cmbOut2Fail"), ComboBox).Enabled)
            Dim web As NumericUpDown = Campo(f, "numWebSrvPort"), tcp7 As NumericUpDown = Campo(f, "numTCPport7")
            ' A web port equal to TCP port 7 marks only the clashing port red; TCP port 1 stays
            ' unmarked.
            web.Value = tcp7.Value
            Assert.Equal(Color.Red, tcp7.BackColor)
            Assert.NotEqual(Color.Red, CType(Campo(f, "numTCPport1"), NumericUpDown).BackColor)
        Finally
            Chiudi(f)
        End Try
    End Sub
End Class
