<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user does: clicks, waits with the message loop running, and
''' closes the message boxes the program shows, keeping their texts.
''' </summary>
Module Aiuto
    Public Messaggi As New List(Of String)
    ''' <summary>The answer given to the next Yes/No questions.</summary>
    Public Risposta As DialogResult = DialogResult.Yes
    Private WithEvents chiusore As Timer
    ''' <summary>The program's own strings (My.Resources), in the current UI culture.</summary>
    Public ReadOnly Testi As New Resources.ResourceManager("Easy_ZE_4DI2AI2DO.Resources", GetType(Procedura_guidata).Assembly)

    Private Sub chiusore_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles chiusore.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.GetType.Name = "MessageBoxForm" Then
                Messaggi.Add(CStr(Campo(f, "msgbox_text")))
                Dim bottoni As Integer = f.Controls.OfType(Of Button).Count
                f.DialogResult = If(bottoni > 1, Risposta, DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>A private field of the program's object, by name (WithEvents fields carry a "_").</summary>
    Public Function Campo(ByVal o As Object, ByVal nome As String) As Object
        Return campoInfo(o, nome).GetValue(o)
    End Function

    Private Function campoInfo(ByVal o As Object, ByVal nome As String) As FieldInfo
        Dim t As Type = o.GetType
        Do
            For Each n As String In {nome, "_" & nome}
                Dim f As FieldInfo = t.GetField(n, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.DeclaredOnly)
                If f IsNot Nothing Then Return f
            Next
            t = t.BaseType
        Loop
    End Function

    Public Sub Imposta(ByVal o As Object, ByVal nome As String, ByVal valore As Object)
        campoInfo(o, nome).SetValue(o, valore)
    End Sub

    Public Function Chiama(ByVal o As Object, ByVal nome As String, ParamArray argomenti() As Object) As Object
        Return o.GetType.GetMethod(nome, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(o, argomenti)
    End Function

    ''' <summary>Runs the message loop until the condition holds or the time is over.</summary>
    Public Function Attendi(ByVal condizione As Func(Of Boolean), Optional ByVal secondi As Integer = 20) As Boolean
        Dim fine As Date = Now.AddSeconds(secondi)
        If chiusore Is Nothing Then chiusore = New Timer With {.Interval = 100}
        chiusore.Start()
        Do Until condizione()
            If Now > fine Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>Clicks a control of the form by its name.</summary>
    Public Sub Premi(ByVal f As Form, ByVal nome As String)
        If chiusore Is Nothing Then chiusore = New Timer With {.Interval = 100}
        chiusore.Start()
        CType(Campo(f, nome), Button).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks a button that opens a file dialog and answers Mono's dialog with a file (Nothing:
    ''' Cancel), again at each tick until it closes.
    ''' </summary>
    Public Sub PremiFile(ByVal f As Form, ByVal bottone As String, ByVal file As String)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If d.GetType.Name <> "DialogForm" OrElse Not d.Visible Then Continue For
                                   Dim dialogo As Object = Campo(d, "owner")
                                   If file Is Nothing Then
                                       CType(Campo(dialogo, "cancelButton"), Button).PerformClick()
                                   Else
                                       CType(Campo(dialogo, "fileNameComboBox"), ComboBox).Text = file
                                       CType(Campo(dialogo, "openSaveButton"), Button).PerformClick()
                                   End If
                               Next
                           End Sub
        t.Start()
        Premi(f, bottone)
        t.Dispose()
    End Sub

    ''' <summary>The wizard's page on show.</summary>
    Public Function Pagina(ByVal f As Form) As TabPage
        Return CType(Campo(f, "Tab"), TabControl).SelectedTab
    End Function

    ''' <summary>The INI file of the program in the user's personal folder, emptied.</summary>
    Public Function IniProgramma() As String
        Dim cartella As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Dratefen", "Easy_ZE")
        Directory.CreateDirectory(cartella)
        Dim ini As String = Path.Combine(cartella, "Easy_ZE.ini")
        File.Delete(ini)
        Return ini
    End Function

    ''' <summary>The wizard as Sub Main opens it, in the given language, on its start page.</summary>
    Public Function ApriProcedura(Optional ByVal lingua As String = "en") As Form
        IniFile.INI_SCRIVI(IniProgramma(), "GENERAL", "LANGUAGE", lingua)
        Dim f As New Procedura_guidata
        f.Show()
        Application.DoEvents()
        Messaggi.Clear()
        Return f
    End Function

    ''' <summary>Closes the wizard, answering Yes to its question.</summary>
    Public Sub Chiudi(ByVal f As Form)
        Risposta = DialogResult.Yes
        If chiusore Is Nothing Then chiusore = New Timer With {.Interval = 100}
        chiusore.Start()
        f.Close()
        Attendi(Function() f.IsDisposed Or Not f.Visible, 10)
        Messaggi.Clear()
    End Sub
End Module

''' <summary>
''' The module stand-in of stubs/, started and stopped through stubs/link.sh.
''' </summary>
Module StandIn
    Private ReadOnly script As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(New Uri(GetType(StandIn).Assembly.CodeBase).LocalPath), "..", "..", "..", "..", "stubs", "link.sh"))

    ''' <summary>Runs link.sh with a command (start, stop, stop-module) and returns what it prints.</summary>
    Public Function Modulo(ByVal comando As String, Optional ByVal argomento As String = "") As String
        Dim p As Process = Process.Start(New ProcessStartInfo("bash", """" & script & """ " & comando & " " & argomento) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim uscita As String = p.StandardOutput.ReadToEnd.Trim
        p.WaitForExit()
        Return uscita
    End Function

    ''' <summary>Start page, configuration or test, first module, automatic search; waits for its end.</summary>
    Public Sub Connetti(ByVal f As Form, Optional ByVal inizio As String = "btnStartConfigurazione")
        Premi(f, inizio)
        Premi(f, "btnSelZE4DI2AI2DO")
        Premi(f, "btnRicercaAut")
        Attendi(Function() CInt(Campo(f, "stato")) <> 7, 60)
    End Sub
End Module
