''' <summary>
''' These tests run the module search through Connetti, once with the module running and once with
''' it stopped. They check the page reached, the status text with the port, the firmware value, and
''' the message shown when no module answers.
''' </summary>
Public Class RicercaTests
    <Fact>
    Public Sub LaRicercaTrovaIlModuloEPassaANuovaOModifica()
        Dim porta As String = Modulo("start")
        Dim f As Form = ApriProcedura()
        Try
            Connetti(f)
            Assert.Same(Campo(f, "TabPage27"), Pagina(f))
            Assert.Contains(porta, CType(Campo(f, "txtStato"), TextBox).Text)
            ' The found module reports firmware 123 into the form's fw field.
            Assert.Equal(123, Campo(f, "fw"))
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Public Sub SenzaModuloLaRicercaLoDiceETornaAllaConnessione()
        Modulo("start")
        Modulo("stop-module")
        Dim f As Form = ApriProcedura()
        Try
            Connetti(f)
            Assert.Equal(Testi.GetString("NessunModulo"), Messaggi.Single)
            Assert.Same(Campo(f, "TabPage30"), Pagina(f))
        Finally
            Chiudi(f)
            ' The module is restarted so that later tests find it running.
            Modulo("start")
        End Try
    End Sub
End Class
