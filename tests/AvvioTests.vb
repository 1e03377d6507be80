''' <summary>
''' Runs the program's entry point as Sub Main does, after deleting the program's INI. A 200 ms
''' timer answers the language form by choosing its first entry and pressing OK, then records the
''' wizard's title and closes it. The test then checks that "it" was saved under GENERAL/LANGUAGE
''' and that the title is the Italian resource text, not the invariant one.
''' </summary>
Public Class AvvioTests
    <Fact>
    Public Sub OkNellaSceltaLinguaSalvaLaLinguaEApreLaProceduraInItaliano()
        Dim ini As String = IniProgramma()
        Dim titolo As String = Nothing
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If TypeOf f Is frmSelezioneLinguaggio AndAlso f.Visible Then
                                       CType(Campo(f, "cmbL"), ComboBox).SelectedIndex = 0
                                       CType(Campo(f, "btnOK"), Button).PerformClick()
                                   ElseIf TypeOf f Is Procedura_guidata AndAlso f.Visible AndAlso titolo Is Nothing Then
                                       titolo = f.Text
                                       ' The timer is stopped before Chiudi because Chiudi pumps
                                       ' messages through Attendi, and a further tick would run
                                       ' this handler again inside itself.
                                       t.Stop()
                                       Chiudi(f)
                                   End If
                               Next
                           End Sub
        t.Start()
        GetType(Procedura_guidata).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Assert.Equal("it", IniFile.INI_LEGGI(ini, "GENERAL", "LANGUAGE", ""))
        Dim attesa As String = New ComponentResourceManager(GetType(Procedura_guidata)).GetString("$this.Text", New CultureInfo("it"))
        Assert.Equal(attesa, titolo)
        Assert.NotEqual(New ComponentResourceManager(GetType(Procedura_guidata)).GetString("$this.Text", CultureInfo.InvariantCulture), titolo)
    End Sub
End Class
