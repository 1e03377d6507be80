Imports Controlli.Utility
Imports System.Threading
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.IO
Imports Easy_ZE_4DI2AI2DO.sysSerialNumber_Manager
Imports System.Drawing.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    Private cult As String             'varibili globali
    Private mode As Integer
    Public inifile As String
    Dim ricautComs() As String
    Dim ricautIndCom As Integer
    'inizializzazione variabili per il file .ini

    Dim fw As Integer

    Dim uploadFirmware As Boolean
    Dim testMode As Boolean 'aggiunto per test in serie su macchina
    Dim firmwareUpdate() As Byte
    Dim firmwareUpdateIndex As Integer
    Dim moduloTipo As Integer

    ' Default configuration
    Dim defaultBaudRateIndex1 As Integer = 3
    Dim lastBaudRateIndex1 As Integer
    Dim defaultBaudRateIndex2 As Integer = 3
    Dim lastBaudRateIndex2 As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label65 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents PictureBox30 As PictureBox
    Friend WithEvents PictureBox31 As PictureBox
    Friend WithEvents PictureBox32 As PictureBox

    Const moduloZE4DI2AI2DO As Integer = 0
    Const moduloZE2AI As Integer = 1
    Const moduloZ4DI2AI2DO As Integer = 2

    Const modoConfigurazione As Integer = 0
    Const modoTest As Integer = 1

    Private Sub visualizzaMsg(ByVal s As String)
        MessageBox.Show(Me, s, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' ex may be Nothing; otherwise its message follows the text on a new line.
    ''' </summary>
    Private Sub visualizzaMsgErrore(ByVal s As String, ByVal ex As Exception)
        If ex IsNot Nothing Then s &= vbCrLf & ex.Message
        MessageBox.Show(Me, s, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Function visualizzaConfermaMsg(ByVal s As String) As Boolean
        Return MessageBox.Show(Me, s, Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes
    End Function

    ''' <summary>
    ''' The pages of a state, in the order Avanti walks them.
    ''' </summary>
    Private Function pagineStato(ByVal s As Integer) As TabPage()
        ' Each state maps to a fixed page array; statoSuzReset is the tail of the statoSuzGen list
        ' without TabPage2 and TabPage3, so both wizard paths end on the same three Dratefen
        ' pages.
        Select Case s
            Case statoInizio : Return {TabPage35}
            Case statoSelModulo : Return {DratefenTabPage4}
            Case statoNonLetto : Return {TabPage30}
            Case statoRicComAut : Return {TabPage31}
            Case statoNuovaModifica : Return {TabPage27}
            Case statoCarica : Return {TabPage28}
            Case statoLetto : Return {TabPage29}
            Case statoSuzGen : Return {TabPage2, TabPage3, TabPage4, DratefenTabPage1, DratefenTabPage2, DratefenTabPage3}
            Case statoSuzReset : Return {TabPage4, DratefenTabPage1, DratefenTabPage2, DratefenTabPage3}
            Case statoSuzFine : Return {TabPage26}
            Case statoTest : Return {TabPage33}
            Case Else : Return {TabPage6}
        End Select
    End Function

    ''' <summary>
    ''' Shows only the pages of the current state and selects the first.
    ''' </summary>
    Private Sub nuovaTab()
        ' Clearing the page collection only detaches the pages; Load keeps every designer page in
        ' tabs, so pages removed here can be added back by later calls.
        Tab.TabPages.Clear()
        Tab.TabPages.AddRange(pagineStato(stato))
        Tab.SelectedIndex = 0
        ' Forward is enabled only in the two multi-page states; every other state is left through
        ' its own buttons.
        btnAvanti.Enabled = stato = statoSuzGen Or stato = statoSuzReset
        ' The back handler has no case for statoInizio, so disabling the button here is what keeps
        ' the first state from being left backwards.
        btnIndietro.Enabled = stato <> statoInizio
        ' The three buttons that exchange data with the module are enabled only while offline is
        ' False.
        Dim online As Boolean = Not offline
        btnLoadStrum.Enabled = online
        btnSendStrum.Enabled = online
        Btn_InviaCfg.Enabled = online
    End Sub

    Private Sub showHelp()
        ' The help text is looked up by a key built from the state number, so if stato were 3 the
        ' key would be "Aiuto3"; every state needs a matching resource string.
        visualizzaMsg(My.Resources.ResourceManager.GetString("Aiuto" & stato))
    End Sub

    ''' <summary>
    ''' The MAC block is sent only when asked for again.
    ''' </summary>
    Private Sub initMac()
        chkMAC.Checked = False
        txtMACpsw.Text = ""
    End Sub

    Private Sub Procedura_guidata_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Captured before nuovaTab first clears the control, so tabs holds every page in designer
        ' order.
        tabs = Tab.TabPages.Cast(Of TabPage).ToArray
        Label_version.Text = "v" & Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString(3)
        txtStato.Text = My.Resources.StNonConnesso
        stato = statoInizio
        nuovaTab()
    End Sub

    Private Sub Procedura_guidata_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' All three timers are stopped before the serial link is closed, and the link is closed
        ' only if it is open.
        TimerRA.Stop()
        TimerTest.Stop()
        TimerDwn.Stop()
        If mCom.Serial_isOpen Then mCom.Serial_Close()
    End Sub

    Private Sub vaiA(ByVal s As Integer)
        stato = s
        nuovaTab()
    End Sub

    Private Sub btnStart_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStartConfigurazione.Click, btnStartTest.Click
        ' One handler serves both start buttons, and the sender picks the mode; the offline path
        ' can then be taken only in configuration mode.
        mode = If(sender Is btnStartTest, modoTest, modoConfigurazione)
        btnOffline.Enabled = mode = modoConfigurazione
        vaiA(statoSelModulo)
    End Sub

    Private Sub btnSel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelZE4DI2AI2DO.Click, btnSelZE2AI.Click, btnSelZ4DI2AI2DO.Click
        ' Any sender other than the ZE2AI and Z4DI2AI2DO buttons selects the ZE4DI2AI2DO module.
        If sender Is btnSelZE2AI Then
            moduloTipo = moduloZE2AI
        ElseIf sender Is btnSelZ4DI2AI2DO Then
            moduloTipo = moduloZ4DI2AI2DO
        Else
            moduloTipo = moduloZE4DI2AI2DO
        End If
        ' Choosing a module always clears offline, so a session opened offline earlier starts
        ' online again.
        offline = False
        vaiA(statoNonLetto)
    End Sub

    Private Sub btnOffline_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOffline.Click
        offline = True
        vaiA(statoNuovaModifica)
    End Sub

    Private Sub btnNuovaCfg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNuovaCfg.Click
        ' The fields are reset to the factory values first, and then the same path as the
        ' change-configuration button is taken, so a new configuration is edited with the same
        ' pages as an existing one.
        configurazionePredefinita()
        btnChangeCfg_Click(sender, e)
    End Sub

    Private Sub btnModCfg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnModCfg.Click
        vaiA(statoCarica)
    End Sub

    Private Sub ButtonTornaMenuCfg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonTornaMenuCfg.Click
        vaiA(statoNuovaModifica)
    End Sub

    Private Sub btnAvanti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAvanti.Click
        ' The pages of the current state are walked one at a time; for example in statoSuzGen,
        ' with six pages, pressing it on index 5 moves to statoSuzFine.
        If Tab.SelectedIndex < Tab.TabCount - 1 Then
            Tab.SelectedIndex += 1
        Else
            vaiA(statoSuzFine)
        End If
    End Sub

    Private Sub btnIndietro_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIndietro.Click
        ' Within a multi-page state, back first steps to the previous page, and the state changes
        ' only from its first page.
        If Tab.SelectedIndex > 0 Then
            Tab.SelectedIndex -= 1
            Return
        End If
        Select Case stato
            Case statoSelModulo : vaiA(statoInizio)
            ' Leaving these states stops the auto-search and test timers, so they do not keep
            ' running while module selection is shown.
            Case statoNonLetto, statoRicComAut, statoTest, statoFirmware
                TimerRA.Stop()
                TimerTest.Stop()
                vaiA(statoSelModulo)
            ' The configuration menu goes back to module selection when offline and to the read
            ' page when connected.
            Case statoNuovaModifica : vaiA(If(offline, statoSelModulo, statoNonLetto))
            Case statoCarica, statoSuzGen, statoSuzReset : vaiA(statoNuovaModifica)
            Case statoLetto : vaiA(statoCarica)
            Case statoSuzFine
                ' From the end page, the change-configuration path is reused and then its last
                ' page is selected, so the user returns to the final page of the wizard and not
                ' the first.
                btnChangeCfg_Click(sender, e)
                Tab.SelectedIndex = Tab.TabCount - 1
        End Select
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HelpToolStripMenuItem1.Click
        showHelp()
    End Sub

    Private Sub ControllaAggiornamentoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ControllaAggiornamentoToolStripMenuItem.Click
        checkVersione()
    End Sub

    ''' <summary>
    ''' The configuration of a new module, as it leaves the factory.
    ''' </summary>
    Private Sub configurazionePredefinita()
        cmbDHCP.SelectedIndex = 0
        ' cmbDHCP is set to index 0 first, so the address fields it governs are enabled while
        ' these values are written.
        numIP1.Value = 192 : numIP2.Value = 168 : numIP3.Value = 1 : numIP4.Value = 100
        numMASK1.Value = 255 : numMASK2.Value = 255 : numMASK3.Value = 255 : numMASK4.Value = 0
        numGAT1.Value = 192 : numGAT2.Value = 168 : numGAT3.Value = 1 : numGAT4.Value = 1
        ' The eight Modbus TCP ports get consecutive values starting at 502, so numTCPport1 is 502
        ' and numTCPport8 is 509; none of them clashes with the web port 80.
        Dim porte() As NumericUpDown = {numTCPport1, numTCPport2, numTCPport3, numTCPport4, numTCPport5, numTCPport6, numTCPport7, numTCPport8}
        For i As Integer = 0 To 7
            porte(i).Value = 502 + i
        Next
        numWebSrvPort.Value = 80
        ' These values are item indexes in the baud list, not baud rates.
        cmb485baud1.SelectedIndex = defaultBaudRateIndex1
        cmb485baud2.SelectedIndex = defaultBaudRateIndex2
        cmb485parity1.SelectedIndex = 0
        cmb485parity2.SelectedIndex = 0
        num485tmo1.Value = 1000
        num485tmo2.Value = 1000
        ' Both inputs are set to type index 0 before their scales, so the Maximum is already 10000
        ' when 10000 is written.
        cmbAna1Tipo.SelectedIndex = 0
        cmbAna2Tipo.SelectedIndex = 0
        ' Every start value is below its end value, so all four pairs show as valid in
        ' numAnaScala_ValueChanged.
        numAna1scalaInizio.Value = 0 : numAna1scalaFine.Value = 10000
        numAna2scalaInizio.Value = 0 : numAna2scalaFine.Value = 10000
        numAna1scalaEngInizio.Value = 0 : numAna1scalaEngFine.Value = 1000
        numAna2scalaEngInizio.Value = 0 : numAna2scalaEngFine.Value = 1000
        cmbDigTipo.SelectedIndex = 0
        cmbOutFail.SelectedIndex = 0
        cmbOut1Fail.SelectedIndex = 0
        cmbOut2Fail.SelectedIndex = 0
    End Sub

    Private Sub cmbDHCP_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDHCP.SelectedIndexChanged
        For Each n As NumericUpDown In {numIP1, numIP2, numIP3, numIP4, numMASK1, numMASK2, numMASK3, numMASK4, numGAT1, numGAT2, numGAT3, numGAT4}
            ' The twelve address fields can be edited only while index 0 is selected.
            n.Enabled = cmbDHCP.SelectedIndex = 0
        Next
    End Sub

    ''' <summary>
    ''' Modbus RTU keeps an 11-bit character: no parity takes 2 stop bits, even or odd parity 1.
    ''' </summary>
    Private Sub cmb485parity_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmb485parity1.SelectedIndexChanged, cmb485parity2.SelectedIndexChanged
        ' Parity index 0 selects stop-bits index 1, and any other parity selects index 0. The
        ' stop-bits handler then writes back a parity matching the one already chosen, so the pair
        ' settles after one round trip.
        Dim stopBits As ComboBox = If(sender Is cmb485parity1, cmb485stopBits1, cmb485stopBits2)
        stopBits.SelectedIndex = If(sender.SelectedIndex = 0, 1, 0)
    End Sub

    Private Sub cmb485stopBits_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmb485stopBits1.SelectedIndexChanged, cmb485stopBits2.SelectedIndexChanged
        Dim parity As ComboBox = If(sender Is cmb485stopBits1, cmb485parity1, cmb485parity2)
        ' Stop-bits index 1 forces parity index 0. With any other stop-bits index, a parity of 0
        ' is moved to index 1, and a parity that is already non-zero is left as it is.
        If sender.SelectedIndex = 1 Then
            parity.SelectedIndex = 0
        ElseIf parity.SelectedIndex = 0 Then
            parity.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Voltage inputs scale in mV up to 10 V, current inputs in uA up to 20 mA.
    ''' </summary>
    Private Sub cmbAnaTipo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAna1Tipo.SelectedIndexChanged, cmbAna2Tipo.SelectedIndexChanged
        ' Only index 1 counts as current; any other index is treated as voltage.
        Dim corrente As Boolean = sender.SelectedIndex = 1
        Dim campi() As Control
        If sender Is cmbAna1Tipo Then
            campi = {lblAna1ScalaInizio, lblAna1ScalaFine, numAna1scalaInizio, numAna1scalaFine}
        Else
            campi = {lblAna2ScalaInizio, lblAna2ScalaFine, numAna2scalaInizio, numAna2scalaFine}
        End If
        campi(0).Text = If(corrente, "uA", "mV")
        campi(1).Text = campi(0).Text
        ' Switching to voltage lowers Maximum from 20000 to 10000, and NumericUpDown then clamps
        ' any larger value down to the new limit.
        CType(campi(2), NumericUpDown).Maximum = If(corrente, 20000, 10000)
        CType(campi(3), NumericUpDown).Maximum = If(corrente, 20000, 10000)
    End Sub

    Private Sub numAnaScala_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numAna1scalaInizio.ValueChanged, numAna1scalaFine.ValueChanged, numAna1scalaEngInizio.ValueChanged, numAna1scalaEngFine.ValueChanged, numAna2scalaInizio.ValueChanged, numAna2scalaFine.ValueChanged, numAna2scalaEngInizio.ValueChanged, numAna2scalaEngFine.ValueChanged
        ' All four pairs are rechecked on any change, not only the pair of the sender. A pair
        ' turns red unless start is strictly below end, so 0 and 0 is red.
        For Each coppia() As NumericUpDown In {({numAna1scalaInizio, numAna1scalaFine}), ({numAna1scalaEngInizio, numAna1scalaEngFine}), ({numAna2scalaInizio, numAna2scalaFine}), ({numAna2scalaEngInizio, numAna2scalaEngFine})}
            Dim c As Color = If(coppia(0).Value < coppia(1).Value, Color.LightSkyBlue, Color.Red)
            coppia(0).BackColor = c
            coppia(1).BackColor = c
        Next
    End Sub

    Private Sub cmbOutFail_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbOutFail.SelectedIndexChanged
        ' Index 0 disables the fail value and both per-output fail choices together.
        numOutFail.Enabled = cmbOutFail.SelectedIndex <> 0
        cmbOut1Fail.Enabled = numOutFail.Enabled
        cmbOut2Fail.Enabled = numOutFail.Enabled
    End Sub

    Private Sub numPorta_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numTCPport1.ValueChanged, numTCPport2.ValueChanged, numTCPport3.ValueChanged, numTCPport4.ValueChanged, numTCPport5.ValueChanged, numTCPport6.ValueChanged, numTCPport7.ValueChanged, numTCPport8.ValueChanged, numWebSrvPort.ValueChanged
        Dim porte() As NumericUpDown = {numTCPport1, numTCPport2, numTCPport3, numTCPport4, numTCPport5, numTCPport6, numTCPport7, numTCPport8, numWebSrvPort}
        For Each p As NumericUpDown In porte
            ' Each port is counted against all nine fields including itself, so a count above 1
            ' means a duplicate; for example numTCPport3 set to 80 turns both it and numWebSrvPort
            ' red.
            p.BackColor = If(porte.Count(Function(q) q.Value = p.Value) > 1, Color.Red, Color.LightSkyBlue)
        Next
    End Sub

End Class
