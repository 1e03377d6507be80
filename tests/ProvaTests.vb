''' <summary>
''' These tests run test mode against the module that Modulo("start") brings up and check the live
''' values the form shows. They also press the output and preset buttons and check that a module
''' that stops answering ends the test. AvviaProva is the shared entry point: it follows the path to
''' the module page, limits the automatic search to one port and returns once the IP box has filled.
''' </summary>
Public Class ProvaTests
    ''' <summary>Test mode through module page and search on the given port; waits for the first read of the live block.</summary>
    Private Function AvviaProva(ByVal porta As String) As Form
        Dim f As Form = ApriProcedura()
        Premi(f, "btnStartTest")
        Premi(f, "btnSelZE4DI2AI2DO")
        ' The search tries only this stand-in's port: other developers' stand-ins answer on theirs.
        CType(Campo(f, "btnRicercaAut"), Button).PerformClick()
        Imposta(f, "ricautComs", {porta})
        ' Asserting on Attendi makes the helper fail within 15 instead of returning a form that
        ' never read the module.
        Assert.True(Attendi(Function() Testo(f, "txtTestIP") <> "", 15))
        Return f
    End Function

    Private Function Testo(ByVal f As Form, ByVal nome As String) As String
        Return CType(Campo(f, nome), TextBox).Text
    End Function

    <Fact>
    Public Sub LaProvaMostraIValoriDelModulo()
        ' The module is stopped before it is started, so the values below, such as Out1 at 0, come
        ' from a fresh start.
        Modulo("stop-module")
        Dim f As Form = AvviaProva(Modulo("start"))
        Try
            Assert.Same(Campo(f, "TabPage33"), Pagina(f))
            Assert.Equal("192.168.1.100", Testo(f, "txtTestIP"))
            Assert.Equal("255.255.255.0", Testo(f, "txtTestMask"))
            Assert.Equal("02:44:52:00:00:01", Testo(f, "txtTestMAC"))
            Assert.Equal("0", Testo(f, "txtTestOut1"))
            ' Counters, totals and analog values change over time, so they are checked only as
            ' digit strings.
            For Each n As String In {"txtTestCnt4", "txtTestTot1", "txtTestAna2"}
                Assert.Matches("^\d+$", Testo(f, n))
            Next
            ' A full progress bar shows that the read of the live block finished.
            Assert.Equal(100, CType(Campo(f, "pBarTest"), ProgressBar).Value)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Public Sub IPulsantiCommutanoUnaUscitaEPreimpostanoContatoreETotalizzatore()
        Dim f As Form = AvviaProva(Modulo("start"))
        Try
            ' Both outputs are read before pressing, so the test can show that only Out1 toggled.
            Dim out1 As String = Testo(f, "txtTestOut1"), out2 As String = Testo(f, "txtTestOut2")
            CType(Campo(f, "numTestCnt3"), NumericUpDown).Value = 123456
            ' 4000000000 is larger than Int32 allows, hence the UI literal here and the Long range
            ' below.
            CType(Campo(f, "numTestTot2"), NumericUpDown).Value = 4000000000UI
            Premi(f, "btnTestOut1")
            Premi(f, "btnTestCnt3")
            Premi(f, "btnTestTot2")
            Assert.True(Attendi(Function() Testo(f, "txtTestOut1") <> out1, 5))
            Assert.Equal(out2, Testo(f, "txtTestOut2"))
            ' The range lets the counter advance by up to 10 between the preset and the read, for
            ' example 123456 preset and 123460 read.
            Assert.InRange(CLng(Testo(f, "txtTestCnt3")), 123456, 123466)
            Assert.InRange(CLng(Testo(f, "txtTestTot2")), 4000000000L, 4000000010L)
            Assert.Empty(Messaggi)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Public Sub SeIlModuloNonRispondeLaProvaSiFerma()
        Dim f As Form = AvviaProva(Modulo("start"))
        Try
            ' Stopping the module while the timer is polling triggers the failure path checked
            ' below.
            Modulo("stop-module")
            Assert.True(Attendi(Function() Messaggi.Count > 0, 15))
            Assert.Equal(Testi.GetString("TestErr"), Messaggi.Single)
            Assert.False(CType(Campo(f, "TimerTest"), Timer).Enabled)
            Assert.Equal(Testi.GetString("StNonConnesso"), Testo(f, "txtStato"))
            Assert.Same(Campo(f, "TabPage30"), Pagina(f))
        Finally
            Chiudi(f)
            ' The module is restarted so that later tests find it running.
            Modulo("start")
        End Try
    End Sub
End Class
