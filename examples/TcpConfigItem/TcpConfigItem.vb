' Opens TcpConfigItemForm twice: a new item next to an existing one, then the existing item.
Module TcpConfigItem

    ''' <summary>
    ''' Builds one module resource entry from a device name, a resource name, a register address and
    ''' a data type index.
    ''' </summary>
    Function Modulo(ByVal dev As String, ByVal res As String, ByVal reg As Integer, ByVal dt As Integer) As clsModuloDratefen
        Modulo = New clsModuloDratefen
        Modulo.rs485_device_id_name = dev
        Modulo.rs485_resource_id_name = res
        Modulo.rs485_reg_addr = reg
        Modulo.rs485_data_type = dt
    End Function

    ''' <summary>
    ''' Returns Nothing when the dialog is not closed with OK. Otherwise it builds a clsTCPitem from
    ''' the form's fields and prints them to the console.
    ''' </summary>
    Function Mostra(ByVal f As TcpConfigItemForm) As clsTCPitem
        If f.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return Nothing
        Dim c As New clsTCPitem(f)
        Console.WriteLine("nome={0} tcp_mb_type={1} tcp_reg_addr={2} Rs485PortNumber={3} rs485_device_id={4} rs485_resource_id={5} rs485_req_type={6} rs485_addr={7} rs485_reg_addr={8} rs485_data_type={9}",
                          c.nome, c.tcp_mb_type, c.tcp_reg_addr, c.Rs485PortNumber, c.rs485_device_id, c.rs485_resource_id, c.rs485_req_type, c.rs485_addr, c.rs485_reg_addr, c.rs485_data_type)
        Return c
    End Function

    <STAThread()> Sub Main()
        Dim mods As New ArrayList From {Modulo("Z-4AI", "AI1", 11, 0), Modulo("Z-4AI", "AI2", 12, 1), Modulo("Z-COUNT", "Counter 1", 21, 2)}
        Dim modsName() As String = {"Generic device", "Z-4AI", "Z-COUNT"}
        ' ris lines up with modsName by index: "Generic device" has no resource list, and "Z-4AI"
        ' has AI1 and AI2.
        Dim ris As New ArrayList From {Nothing, New ArrayList From {"AI1", "AI2"}, New ArrayList From {"Counter 1"}}
        Dim tipoDato() As String = {"16-bit unsigned", "16-bit signed", "32-bit unsigned", "32-bit signed", "Float", "32-bit unsigned swapped", "32-bit signed swapped", "Float swapped"}

        ' Existing item: TCP registers 0-1 (shown 1-2) read a 32-bit value from register 100 of slave 5.
        Dim cfg(9) As clsTCPitem
        cfg(0) = New clsTCPitem(Nothing)
        cfg(0).nome = "Level"
        cfg(0).rs485_addr = 5
        cfg(0).rs485_reg_addr = 99
        cfg(0).rs485_data_type = 2
        ' cfgdim counts the used slots of cfg, so a new item goes into cfg(cfgdim).
        Dim cfgdim As Integer = 1

        Dim pos As New Point(0, 0), size As New Point(1280, 900)
        Dim c As clsTCPitem = Mostra(New TcpConfigItemForm(cfg, cfgdim, mods, modsName, ris, "New TCP item", tipoDato, pos, size))
        ' A cancelled dialog leaves cfg and cfgdim unchanged.
        If c IsNot Nothing Then cfg(cfgdim) = c : cfgdim += 1

        Dim f As New TcpConfigItemForm(cfg, cfgdim, mods, modsName, ris, "Edit TCP item", tipoDato, pos, size)
        ' initRisorsa loads cfg(0) into the form before it is shown. The edited result is printed
        ' but not stored back.
        f.initRisorsa(cfg(0))
        Mostra(f)
    End Sub

End Module
