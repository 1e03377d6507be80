''' <summary>
''' These tests exercise TcpConfigItemForm, which Dialogo builds next to one existing item. They
''' check how the TCP register skips registers already used and how choosing a module locks the
''' Modbus fields. They also check that a clsTCPitem built from the form holds 0-based values.
''' </summary>
Public Class TcpConfigItemTests
    ''' <summary>The dialog beside an existing item on TCP registers 1-2 (0-based 0-1, 32 bit).</summary>
    Private Function Dialogo(ByRef esistente As clsTCPitem) As TcpConfigItemForm
        ' A module entry with register 21 and data type 2; selecting it later must copy these into
        ' the dialog.
        Dim m As New clsModuloDratefen With {.rs485_device_id_name = "Z-COUNT", .rs485_resource_id_name = "Counter 1", .rs485_reg_addr = 21, .rs485_data_type = 2}
        esistente = New clsTCPitem(Nothing) With {.nome = "Level", .rs485_addr = 5, .rs485_reg_addr = 99, .rs485_data_type = 2}
        ' Slot 1 is empty beside the existing item in slot 0.
        Dim cfg() As clsTCPitem = {esistente, Nothing}
        Dim ris As New ArrayList From {Nothing, New ArrayList From {"Counter 1"}}
        Dim tipi() As String = {"u16", "s16", "u32", "s32", "f", "u32s", "s32s", "fs"}
        Dim f As New TcpConfigItemForm(cfg, 1, New ArrayList From {m}, {"Generic", "Z-COUNT"}, ris, "TCP", tipi, New Point(0, 0), New Point(800, 600))
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub UnRegistroTCPUsatoPassaAlPrimoLibero()
        Dim esistente As clsTCPitem = Nothing
        Dim f As TcpConfigItemForm = Dialogo(esistente)
        Dim reg As NumericUpDown = Campo(f, "numTCPreg")
        ' Registers 1-2 are held by the existing 32-bit item, so the first free register is 3.
        Assert.Equal(3, reg.Value)
        reg.Value = 5
        ' Moving to 2 would overlap registers 1-2, so the value is pushed back to 3.
        reg.Value = 2
        Assert.Equal(3, reg.Value)
        ' The displayed address is 40000 plus the 1-based register: 3 gives 40003.
        Assert.Equal("40003", CType(Campo(f, "lblTCPaddrDratefen"), Label).Text)
        ' Once the existing item is loaded as the one being edited, its own registers no longer
        ' count as used, so 1 is accepted.
        f.initRisorsa(esistente)
        reg.Value = 5
        reg.Value = 1
        Assert.Equal(1, reg.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub UnModuloBloccaRegistroETipoEIlRisultatoEInBaseZero()
        Dim esistente As clsTCPitem = Nothing
        Dim f As TcpConfigItemForm = Dialogo(esistente)
        ' Index 1 is Z-COUNT, whose module fixes the register at 21 and locks the register and
        ' type controls.
        CType(Campo(f, "cmbTipoDispositivo"), ComboBox).SelectedIndex = 1
        Dim mbReg As NumericUpDown = Campo(f, "numMBreg")
        Assert.Equal(21, mbReg.Value)
        Assert.False(mbReg.Enabled)
        Assert.False(CType(Campo(f, "cmbTipoDato"), ComboBox).Enabled)
        Assert.Equal("40021", CType(Campo(f, "lblAddrDratefen"), Label).Text)
        Dim c As New clsTCPitem(f)
        ' Values are stored 0-based: TCP register 3 becomes 2 and register 21 becomes 20; the data
        ' type stays 2 and the device id is 1, the Z-COUNT index.
        Assert.Equal({2, 20, 2, 1}, {c.tcp_reg_addr, c.rs485_reg_addr, c.rs485_data_type, c.rs485_device_id})
        ' Returning to Generic unlocks the register.
        CType(Campo(f, "cmbTipoDispositivo"), ComboBox).SelectedIndex = 0
        Assert.True(mbReg.Enabled)
        f.Close()
    End Sub
End Class
