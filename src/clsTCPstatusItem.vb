''' <summary>
''' Pairs a TCP register address and data type with a status flag and a text value.
''' </summary>
Public Class clsTCPstatusItem
    Public nome As String
    Public tcp_reg_addr As Integer
    Public rs485_data_type As Integer
    Public tcpStat As Boolean
    Public tcpVal As String
End Class
