''' <summary>
''' Dialog for editing one entry that maps a TCP register to a device value. The value is either
''' typed by hand (first device entry) or taken from the module that matches the chosen device and
''' resource. The constructor fills the combo boxes from the caller's lists, then setRisorsa decides
''' which fields are editable and what they show; initRisorsa can then load an existing clsTCPitem.
''' Changing the device reloads its resource list and reruns setRisorsa, while the initing flag
''' keeps these handlers quiet as lists are filled. Each TCP register change is checked against the
''' registers the cfg entries occupy, and a taken one is replaced by the address after the last
''' entry.
''' </summary>
Public Class TcpConfigItemForm

    ''' <summary>
    ''' Shallow copy of the caller's module list, searched by device and resource name.
    ''' </summary>
    Private moduli As ArrayList
    ''' <summary>
    ''' Parallel to the device combo: entry i holds the resource names for device i, and entry 0 is
    ''' never read.
    ''' </summary>
    Private risorse As ArrayList
    Private moduliName() As String
    ''' <summary>
    ''' While True, the device and resource SelectedIndexChanged handlers do nothing; it starts True
    ''' so filling the combos in the constructor triggers no reload.
    ''' </summary>
    Private initing As Boolean = True

    ''' <summary>
    ''' The caller's array itself, not a copy; only the first cfgdim entries are scanned.
    ''' </summary>
    Private cfg() As clsTCPitem = Nothing
    Private cfgdim As Integer

    ''' <summary>
    ''' When active, indirizzoTCPescluso (1-based, as shown in numTCPreg) is the edited item's own
    ''' register, which must not count as taken.
    ''' </summary>
    Private indirizzoTCPesclusoAttivo As Boolean
    Private indirizzoTCPescluso As Integer
    ''' <summary>
    ''' Set while numTCPreg is changed from its own handler, so the nested ValueChanged call does
    ''' nothing.
    ''' </summary>
    Private tcpregDisable As Boolean

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Public Sub New(ByRef rcfg() As clsTCPitem, ByVal rcfgdim As Integer, _
                   ByRef mods As ArrayList, ByRef modsName() As String, _
                   ByRef ris As ArrayList, ByVal m As String, _
                   ByRef tipoDato() As String, ByVal pos As Point, ByVal size As Point)
        MyBase.New()

        'La chiamata è richiesta da Progettazione Windows Form.
        InitializeComponent()

        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual

        ' Centres the dialog on the rectangle given by pos and size.
        Dim x As Integer = pos.X + (size.X - Me.Width) / 2
        Dim y As Integer = pos.Y + (size.Y - Me.Height) / 2

        Me.Location = New System.Drawing.Point(x, y)

        Me.lblTitle.Text = m
        Me.Text = m

        cfg = rcfg
        cfgdim = rcfgdim

        moduli = mods.Clone
        risorse = ris

        moduliName = modsName.Clone
        cmbTipoDato.Items.Clear()
        cmbTipoDato.Items.AddRange(tipoDato)

        cmbTipoDispositivo.Items.Clear()
        cmbTipoDispositivo.Items.AddRange(moduliName)
        cmbTipoDispositivo.SelectedIndex = 0

        ' Set while initing is still True, so the resource handler does not run setRisorsa before
        ' the form is ready.
        cmbRisorsaDispositivo.SelectedIndex = 0
        cmb485num.SelectedIndex = 0
        initing = False

        indirizzoTCPesclusoAttivo = False
        tcpregDisable = False
        ' Runs once with the first device entry selected, so the form opens in manual mode.
        setRisorsa()
    End Sub

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' Hiding rather than closing keeps the form and its control values for the caller to read.
        Me.Hide()
    End Sub

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub TcpConfigItemForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Function esisteDispositivo(ByRef s As String) As Boolean
        Dim i As Integer

        For i = 0 To cmbTipoDispositivo.Items.Count - 1
            ' Exact string match against each listed device name.
            If CStr(cmbTipoDispositivo.Items(i)) = s Then Return True
        Next
        Return False
    End Function

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Function ricercaModulo(ByRef t As String, ByRef r As String) As clsModuloDratefen
        Dim i As Integer
        Dim curM As clsModuloDratefen
        For i = 0 To Me.moduli.Count - 1
            curM = CType(moduli(i), clsModuloDratefen)
            ' The first module whose device and resource names both match is returned.
            If curM.rs485_device_id_name = t And _
               curM.rs485_resource_id_name = r Then
                Return curM
            End If
        Next
        Return Nothing
    End Function

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Public Sub setRisorsa()


        Dim curM As clsModuloDratefen = Nothing
        Dim t As String
        Dim r As String

        Dim idx As Integer

        idx = cmbTipoDispositivo.SelectedIndex
        t = cmbTipoDispositivo.SelectedItem

        ' Index 0 is the manual entry, where register and data type stay editable; other indexes
        ' take both from the matching module and lock them.
        If idx = 0 Then
            cmbRisorsaDispositivo.Visible = False
            ' Request type is fixed at index 2 and disabled, so the shown Modbus address uses the
            ' 40000 offset.
            cmbMBreqTipo.SelectedIndex = 2
            numMBreg.Value = 1
            cmbTipoDato.SelectedIndex = 0

            cmbMBreqTipo.Visible = True
            cmbMBreqTipo.Enabled = False
            lblTipoRichiestaMB.Visible = True
            numMBaddr.Visible = True
            numMBaddr.Enabled = True
            lblMBaddr.Visible = True
            numMBreg.Visible = True
            numMBreg.Enabled = True
            lblAddrDratefen.Visible = True
            lblMBreg.Visible = True
            cmbTipoDato.Visible = True
            cmbTipoDato.Enabled = True
        Else
            r = cmbRisorsaDispositivo.SelectedItem
            ' The register address and data type below are read from this module, so a match for
            ' the selected pair is expected.
            curM = ricercaModulo(t, r)

            cmbRisorsaDispositivo.Visible = True

            cmbMBreqTipo.SelectedIndex = 2
            numMBreg.Value = curM.rs485_reg_addr
            cmbTipoDato.SelectedIndex = curM.rs485_data_type

            cmbMBreqTipo.Visible = True
            cmbMBreqTipo.Enabled = False
            lblTipoRichiestaMB.Visible = True
            numMBaddr.Visible = True
            lblAddrDratefen.Visible = True
            numMBaddr.Enabled = True
            lblMBaddr.Visible = True
            numMBreg.Visible = True
            numMBreg.Enabled = False
            lblMBreg.Visible = True
            cmbTipoDato.Visible = True
            cmbTipoDato.Enabled = False
        End If
        ' The handlers are called directly to refresh both address labels, since setting an
        ' unchanged value raises no ValueChanged.
        numMBreg_ValueChanged(Nothing, Nothing)
        numTCPreg_ValueChanged(Nothing, Nothing)
    End Sub

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub cmbMBreqTipo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMBreqTipo.SelectedIndexChanged
    End Sub

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Public Sub initRisorsa(ByRef c As clsTCPitem)
        indirizzoTCPesclusoAttivo = True
        ' Plus one because numTCPreg shows a 1-based register while tcp_reg_addr is 0-based.
        indirizzoTCPescluso = c.tcp_reg_addr + 1

        ' With initing False, this fires the device handler, which reloads resources and runs
        ' setRisorsa.
        cmbTipoDispositivo.SelectedIndex = c.rs485_device_id
        If c.rs485_device_id = 0 Then
            cmbMBreqTipo.SelectedIndex = 2
            numMBreg.Value = c.rs485_reg_addr + 1
        Else
            ' Reloading with initing True selects resource 0 silently; the next line then selects
            ' the stored resource and lets its handler run setRisorsa once with the right module.
            initing = True
            reloadRisorse()
            initing = False
            cmbRisorsaDispositivo.SelectedIndex = c.rs485_resource_id
        End If
        cmbTipoDato.SelectedIndex = c.rs485_data_type
        cmb485num.SelectedIndex = c.Rs485PortNumber
        numMBaddr.Value = c.rs485_addr
        txtNome.Text = c.nome
        ' Set last, after the excluded address is active, so the item's own register is not moved
        ' by the collision check.
        numTCPreg.Value = c.tcp_reg_addr + 1
    End Sub

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub cmbTipoDispositivo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoDispositivo.SelectedIndexChanged
        If Not initing Then
            reloadRisorse()
            setRisorsa()
        End If
    End Sub

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub cmbRisorsaDispositivo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRisorsaDispositivo.SelectedIndexChanged
        If Not initing Then
            setRisorsa()
        End If
    End Sub

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub reloadRisorse()
        Dim idx As Integer
        Dim ris As ArrayList
        Dim i As Integer

        idx = cmbTipoDispositivo.SelectedIndex
        ' Manual entry (0) or no selection (-1) has no resource list, and the old items are left
        ' in place.
        If idx <= 0 Then
            Exit Sub
        End If

        Me.cmbRisorsaDispositivo.Items.Clear()
        ris = CType(risorse(idx), ArrayList)
        For i = 0 To ris.Count - 1
            Me.cmbRisorsaDispositivo.Items.Add(ris(i))
        Next

        ' Fires the resource handler unless initing is set.
        Me.cmbRisorsaDispositivo.SelectedIndex = 0
    End Sub

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub numMBreg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMBreg.ValueChanged
        Dim off As Integer

        ' Example: index 2 with register 5 shows 40005; index 0 gives a 10000 offset and index 1
        ' gives 20000.
        If cmbMBreqTipo.SelectedIndex = 2 Then
            off = 40000
        ElseIf cmbMBreqTipo.SelectedIndex = 3 Then
            off = 30000
        Else
            off = 10000 * (cmbMBreqTipo.SelectedIndex + 1)
        End If

        lblAddrDratefen.Text = String.Format("{0}", off + numMBreg.Value)
    End Sub

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub numTCPreg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTCPreg.ValueChanged
        If Not tcpregDisable Then
            If Not (indirizzoTCPesclusoAttivo And (indirizzoTCPescluso = numTCPreg.Value)) Then
                ' regUsed works on 0-based registers, so the 1-based value is reduced by one.
                If regUsed(numTCPreg.Value - 1) Then
                    tcpregDisable = True
                    ' Setting Value re-enters this handler; tcpregDisable makes that nested call
                    ' return at once, and the label below then shows the new value.
                    numTCPreg.Value = findNextAddrFree()
                    tcpregDisable = False
                End If
            End If
            lblTCPaddrDratefen.Text = String.Format("{0}", 40000 + numTCPreg.Value)
        End If
    End Sub

    Private Function regUsed(ByVal reg As Integer) As Boolean
        Dim i As Integer
        Dim c As clsTCPitem

        For i = 0 To cfgdim - 1
            c = cfg(i)
            ' Each entry occupies half as many registers as nregFromDataType returns, starting at
            ' tcp_reg_addr: an entry at 10 with data type 2 covers 10 and 11, so register 11 is
            ' taken.
            If reg >= c.tcp_reg_addr And reg < (c.tcp_reg_addr + nregFromDataType(c.rs485_data_type) \ 2) Then Return True
        Next

        Return False
    End Function

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Function nregFromDataType(ByVal dt As Integer) As Integer
        ' Data types 0 and 1 give 2 and any other gives 4; callers halve it, giving one or two TCP
        ' registers.
        If dt = 0 Or dt = 1 Then Return 2 Else Return 4
    End Function

    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Function findNextAddrFree() As Integer
        If cfgdim > 0 Then
            Dim c As clsTCPitem

            c = cfg(cfgdim - 1)
            ' Only the last cfg entry is looked at, and the 1-based value just past its span is
            ' returned: tcp_reg_addr 10 with data type 3 gives 10 + 1 + 2 = 13.
            Return c.tcp_reg_addr + 1 + nregFromDataType(c.rs485_data_type) \ 2
        Else
            ' With no entries, the first register, 1, is returned.
            Return 1
        End If
    End Function

End Class
