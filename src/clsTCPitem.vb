''' <summary>
''' Holds one mapping from a TCP register to an RS-485 device register, filled from a
''' TcpConfigItemForm by the constructor. When the form is Nothing, every field keeps its default:
''' zero, Nothing, or an all-zero fdata buffer.
''' </summary>
Public Class clsTCPitem
    Public nome As String
    Public tcp_mb_type As Integer
    Public tcp_reg_addr As Integer
    Public Rs485PortNumber As Integer
    Public rs485_device_id As Integer
    Public rs485_resource_id As Integer
    Public rs485_req_type As Integer
    Public rs485_addr As Integer
    Public rs485_reg_addr As Integer
    Public rs485_data_type As Integer
    Public fdata(15) As Byte


    Public Sub New(ByRef f As Easy_ZE_4DI2AI2DO.TcpConfigItemForm)

        If Not f Is Nothing Then
            nome = f.txtNome.Text
            ' Both request types are fixed at 2 and never read from the form.
            tcp_mb_type = 2
            ' The form shows 1-based registers; stored addresses are 0-based, so register 1
            ' becomes 0.
            tcp_reg_addr = f.numTCPreg.Value - 1
            ' Combo selections are stored as 0-based item positions, so reordering a combo's items
            ' changes the stored codes.
            Rs485PortNumber = f.cmb485num.SelectedIndex
            rs485_device_id = f.cmbTipoDispositivo.SelectedIndex
            rs485_resource_id = f.cmbRisorsaDispositivo.SelectedIndex
            rs485_req_type = 2
            rs485_addr = f.numMBaddr.Value
            rs485_reg_addr = f.numMBreg.Value - 1
            rs485_data_type = f.cmbTipoDato.SelectedIndex
        End If

    End Sub

End Class
