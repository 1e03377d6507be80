''' <summary>
''' Plain public fields holding a device's RS-485 settings, each with a name string and matching
''' integer codes.
''' </summary>
Public Class clsModuloDratefen
    Public rs485_device_id_name As String
    Public rs485_resource_id_name As String
    Public rs485_device_id As Integer
    Public rs485_resource_id As Integer
    Public rs485_req_type As Integer
    Public rs485_addr As Integer
    Public rs485_reg_addr As Integer
    Public rs485_data_type As Integer

End Class
