' Stand-in replacement of the maker's Controlli library (clsModbus), written from its callers.

''' <summary>
''' Modbus RTU master on a clsSeriale: functions 03, 06 and 16. A failed call (timeout, bad CRC,
''' exception reply, closed port) returns an empty array after nRetry tries.
''' </summary>
Public Class clsModbus
    Public nRetry As Integer = 3
    Public Address As Integer = 1
    ''' <summary>Wait for a reply, in ms, for each try.</summary>
    Public Timeout As Integer = 1000
    Private ser As clsSeriale

    Public Sub Modbus_setSerial(ByVal s As clsSeriale)
        ser = s
    End Sub

    ''' <summary>Function 03: the register values (0..65535), or {} on failure.</summary>
    Public Function Read_Holding_Registers(ByVal start As Integer, ByVal count As Integer) As Integer()
        Dim r() As Byte = Transazione({3, start \ 256, start Mod 256, count \ 256, count Mod 256}, 5 + 2 * count)
        If r Is Nothing OrElse r(2) <> 2 * count Then Return {}
        Dim v(count - 1) As Integer
        For i As Integer = 0 To count - 1
            v(i) = r(3 + 2 * i) * 256 + r(4 + 2 * i)
        Next
        Return v
    End Function

    ''' <summary>Function 16: sends the first count values; returns {start, count}, or {} on failure.</summary>
    Public Function Write_Multiple_Register(ByVal start As Integer, ByVal count As Integer, ByVal values() As Integer) As Integer()
        Dim pdu(5 + 2 * count) As Byte
        pdu(0) = 16 : pdu(1) = start \ 256 : pdu(2) = start Mod 256
        pdu(3) = count \ 256 : pdu(4) = count Mod 256 : pdu(5) = 2 * count
        For i As Integer = 0 To count - 1
            Dim v As Integer = values(i) And &HFFFF
            pdu(6 + 2 * i) = v \ 256
            pdu(7 + 2 * i) = v Mod 256
        Next
        Dim r() As Byte = Transazione(pdu, 8)
        If r Is Nothing OrElse r(2) * 256 + r(3) <> start OrElse r(4) * 256 + r(5) <> count Then Return {}
        Return {start, count}
    End Function

    ''' <summary>Function 06: returns {addr, value}, or {} on failure.</summary>
    Public Function Write_Single_Register(ByVal addr As Integer, ByVal value As Integer) As Integer()
        value = value And &HFFFF
        Dim r() As Byte = Transazione({6, addr \ 256, addr Mod 256, value \ 256, value Mod 256}, 8)
        If r Is Nothing OrElse r(2) * 256 + r(3) <> addr OrElse r(4) * 256 + r(5) <> value Then Return {}
        Return {addr, value}
    End Function

    ''' <summary>
    ''' Sends address + pdu + CRC and waits for a reply of lung bytes from the same slave and
    ''' function with a good CRC. Nothing on failure; an exception reply is not tried again.
    ''' </summary>
    Private Function Transazione(ByVal pdu() As Byte, ByVal lung As Integer) As Byte()
        If ser Is Nothing OrElse Not ser.Serial_isOpen Then Return Nothing
        Dim frame(pdu.Length + 2) As Byte
        frame(0) = Address
        pdu.CopyTo(frame, 1)
        Dim c As Integer = CRC16(frame, pdu.Length + 1)
        frame(pdu.Length + 1) = c And &HFF
        frame(pdu.Length + 2) = c >> 8
        For t As Integer = 1 To Math.Max(nRetry, 1)
            Try
                ser.Scarta()
                ser.Scrivi(frame)
                Dim scadenza As DateTime = DateTime.Now.AddMilliseconds(Timeout)
                Dim r() As Byte = ser.Leggi(5, scadenza)
                If r.Length = 5 AndAlso r(0) = Address AndAlso (r(1) And &H7F) = pdu(0) Then
                    If (r(1) And &H80) <> 0 Then
                        If CRCok(r) Then Return Nothing
                    Else
                        Dim resto() As Byte = ser.Leggi(lung - 5, scadenza)
                        Dim tutto(4 + resto.Length) As Byte
                        r.CopyTo(tutto, 0)
                        resto.CopyTo(tutto, 5)
                        If tutto.Length = lung AndAlso CRCok(tutto) Then Return tutto
                    End If
                End If
            Catch ex As Exception
                If Not ser.Serial_isOpen Then Return Nothing
            End Try
        Next
        Return Nothing
    End Function

    Private Shared Function CRCok(ByVal b() As Byte) As Boolean
        Dim c As Integer = CRC16(b, b.Length - 2)
        Return b(b.Length - 2) = (c And &HFF) AndAlso b(b.Length - 1) = (c >> 8)
    End Function

    ''' <summary>Modbus CRC16 (poly &amp;HA001, init &amp;HFFFF); send the low byte first.</summary>
    Friend Shared Function CRC16(ByVal b() As Byte, ByVal n As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To n - 1
            crc = crc Xor b(i)
            For j As Integer = 1 To 8
                If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc = crc >> 1
            Next
        Next
        Return crc
    End Function
End Class
