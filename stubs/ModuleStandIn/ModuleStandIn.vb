' Plain stand-in of the I/O module (a device), for trying and testing the configurator.
' Usage: mono ModuleStandIn.exe <pty path> <firmware output file>
' Modbus RTU slave 1 at 38400 8N2, functions 03, 06 and 16, with the module's registers in
' memory. A frame with a bad CRC gets no answer; an unknown register gets
' exception 02, an unknown function exception 01. On a pty, Mono's SerialPort.Open needs the modemlines.so shim (LD_PRELOAD).

Module ModuleStandIn
    Const SLAVE As Integer = 1
    Const CODICE_MODULO As Integer = 422       ' register 0
    Const VERSIONE_FW As Integer = 123         ' register 1: 1.2.3

    Private reg(2100) As Integer               ' stored registers, by address
    Private cnt(3) As Long, tot(3) As Long     ' counters and totalizers of DI1..DI4
    Private ingressi As Integer                ' DI1..DI4 as bits 0..3
    Private bootLoader As Boolean, firmware As New List(Of Byte), fileFw As String
    Private t0 As DateTime = DateTime.Now
    Private lk As New Object

    Sub Main(ByVal args() As String)
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: mono ModuleStandIn.exe <pty path> <firmware output file>")
            Environment.Exit(2)
        End If
        fileFw = args(1)
        Fabbrica()
        Riavvio()
        Dim tm As New Timer(AddressOf Passo, Nothing, 0, 100)
        Dim sp As New SerialPort(args(0), 38400, Parity.None, 8, StopBits.Two)
        sp.Open()
        sp.DiscardInBuffer()       ' requests left from before this start
        Console.WriteLine("module stand-in on " & args(0) & ", firmware file " & fileFw)
        Dim buf As New List(Of Byte), b(255) As Byte
        Do
            ' A pause of 50 ms inside a frame ends it: the bytes so far are dropped.
            sp.ReadTimeout = If(buf.Count = 0, SerialPort.InfiniteTimeout, 50)
            Dim k As Integer
            Try
                k = sp.Read(b, 0, b.Length)
            Catch ex As TimeoutException
                buf.Clear()
                Continue Do
            End Try
            If k <= 0 Then Thread.Sleep(50) : Continue Do
            For i As Integer = 0 To k - 1
                buf.Add(b(i))
            Next
            Do
                Dim n As Integer = Lunghezza(buf)
                If n < 0 Then buf.Clear()
                If n <= 0 OrElse buf.Count < n Then Exit Do
                Dim f() As Byte = buf.GetRange(0, n).ToArray()
                buf.RemoveRange(0, n)
                Dim r() As Byte = Rispondi(f)
                If r IsNot Nothing Then sp.Write(r, 0, r.Length)
            Loop
        Loop
    End Sub

    ''' <summary>Length of the request at the start of buf: 0 = not known yet, -1 = unknown function.</summary>
    Function Lunghezza(ByVal buf As List(Of Byte)) As Integer
        If buf.Count < 2 Then Return 0
        Select Case buf(1)
            Case 1 To 6 : Return 8
            Case 16 : Return If(buf.Count < 7, 0, 9 + buf(6))
            Case Else : Return -1
        End Select
    End Function

    Sub Fabbrica()
        Dim f() As Integer = {
            10, 1, 0, 0, 10000, 0, 1000,            ' 100 sample time; AIN1 filter, voltage, 0..10000 mV -> 0..1000
            1, 1, 4000, 20000, 0, 1000,             ' 107 AIN2 filter, current, 4000..20000 uA -> 0..1000
            10, 10, 10, 10, 0,                      ' 113 DI1..DI4 filters, type PNP
            0, 10, 0, 0,                            ' 118 output fail off, time, OUT1/OUT2 fail state
            0, 192 * 256 + 168, 1 * 256 + 100,      ' 122 DHCP off, IP 192.168.1.100
            255 * 256 + 255, 255 * 256 + 0,         ' 125 mask 255.255.255.0
            192 * 256 + 168, 1 * 256 + 1,           ' 127 gateway 192.168.1.1
            502, 1000, 1 * 256,                     ' 129 TCP1 port, timeout, address * 256
            960, 0 * 256 + 1, 1000,                 ' 132 RS485-1 9600, parity none (0) * 256 + 2 stop bits (1), timeout
            960, 0 * 256 + 1, 1000,                 ' 135 RS485-2
            1 * 256 + 1, 0}                         ' 138 RS485 addresses 1, 1; 139
        f.CopyTo(reg, 100)
        Dim t() As Integer = {503, 1000, 2 * 256, 504, 1000, 3 * 256, 505, 1000, 4 * 256}
        t.CopyTo(reg, 900)
        reg(950) = 80
        reg(236) = &H244 : reg(237) = &H5200 : reg(238) = &H1     ' MAC 02:44:52:00:00:01
    End Sub

    ''' <summary>A restart: the network settings come into use, the outputs go off.</summary>
    Sub Riavvio()
        If reg(122) <> 0 Then      ' DHCP: an address "given by the server"
            Dim d() As Integer = {192 * 256 + 168, 1 * 256 + 57, 255 * 256 + 255, 255 * 256 + 0, 192 * 256 + 168, 1 * 256 + 1}
            d.CopyTo(reg, 230)
        Else
            Array.Copy(reg, 123, reg, 230, 6)
        End If
        reg(201) = 0
    End Sub

    ''' <summary>Every 100 ms: the inputs change by themselves; rising edges are counted.</summary>
    Sub Passo(ByVal o As Object)
        Dim s As Long = CLng(Math.Floor((DateTime.Now - t0).TotalSeconds))
        Dim periodo() As Integer = {1, 2, 3, 5}
        SyncLock lk
            Dim nuovi As Integer = 0
            For i As Integer = 0 To 3
                If (s \ periodo(i)) Mod 2 = 1 Then nuovi = nuovi Or (1 << i)
            Next
            For i As Integer = 0 To 3
                If (nuovi And (1 << i)) <> 0 AndAlso (ingressi And (1 << i)) = 0 Then
                    cnt(i) = (cnt(i) + 1) And &HFFFFFFFFL
                    tot(i) = (tot(i) + 1) And &HFFFFFFFFL
                End If
            Next
            ingressi = nuovi
        End SyncLock
    End Sub

    ''' <summary>Raw analog value of channel ch (0/1), mV or uA, sweeping the electrical range.</summary>
    Function Grezzo(ByVal ch As Integer) As Integer
        Dim max As Integer = If(reg(102 + 6 * ch) <> 0, 20000, 10000)
        Dim t As Double = (DateTime.Now - t0).TotalSeconds
        Return CInt(max / 2 * (1 + 0.98 * Math.Sin(2 * Math.PI * t / (20 + 10 * ch))))
    End Function

    ''' <summary>Engineering value: linear from the electrical scale to the engineering scale.</summary>
    Function Ingegneria(ByVal ch As Integer) As Single
        Dim b As Integer = reg(103 + 6 * ch), e As Integer = reg(104 + 6 * ch)
        Dim eb As Integer = Segno(reg(105 + 6 * ch)), ee As Integer = Segno(reg(106 + 6 * ch))
        If e = b Then Return eb
        Return CSng(eb + (Grezzo(ch) - b) * CDbl(ee - eb) / (e - b))
    End Function

    Function Segno(ByVal v As Integer) As Integer
        Return If(v > 32767, v - 65536, v)
    End Function

    Function Leggibile(ByVal a As Integer) As Boolean
        If bootLoader Then Return False
        Return a <= 1 OrElse (a >= 100 AndAlso a <= 139) OrElse (a >= 200 AndAlso a <= 238) OrElse
               (a >= 900 AndAlso a <= 908) OrElse a = 950 OrElse (a >= 1000 AndAlso a <= 1006)
    End Function

    Function Scrivibile(ByVal a As Integer) As Boolean
        If bootLoader Then Return a = 1000 OrElse (a >= 2000 AndAlso a <= 2031)
        Return (a >= 100 AndAlso a <= 139) OrElse a = 201 OrElse (a >= 210 AndAlso a <= 217) OrElse
               (a >= 220 AndAlso a <= 227) OrElse (a >= 900 AndAlso a <= 908) OrElse a = 950 OrElse
               (a >= 1000 AndAlso a <= 1006)
    End Function

    Function Leggi(ByVal a As Integer) As Integer
        Select Case a
            Case 0 : Return CODICE_MODULO
            Case 1 : Return VERSIONE_FW
            Case 200 : Return ingressi
            Case 202, 203 : Return Grezzo(a - 202)
            Case 204 To 207
                Dim f() As Byte = BitConverter.GetBytes(Ingegneria((a - 204) \ 2))
                Return If(a Mod 2 = 0, f(3) * 256 + f(2), f(1) * 256 + f(0))
            Case 208
                Dim fl As Integer = 0
                For ch As Integer = 0 To 1
                    Dim g As Integer = Grezzo(ch)
                    If g > reg(104 + 6 * ch) Then fl = fl Or (1 << (2 * ch))
                    If g < reg(103 + 6 * ch) Then fl = fl Or (2 << (2 * ch))
                Next
                Return fl
            Case 210 To 217 : Return Parola(cnt((a - 210) \ 2), a)
            Case 220 To 227 : Return Parola(tot((a - 220) \ 2), a)
            Case Else : Return reg(a)
        End Select
    End Function

    ''' <summary>High word at the even address, low word at the odd one.</summary>
    Function Parola(ByVal v As Long, ByVal a As Integer) As Integer
        Return If(a Mod 2 = 0, CInt(v >> 16), CInt(v And &HFFFF))
    End Function

    Sub Scrivi(ByVal a As Integer, ByVal v As Integer)
        Select Case a
            Case 201 : reg(a) = v And 3
            Case 210 To 217 : cnt((a - 210) \ 2) = Preset(cnt((a - 210) \ 2), a, v)
            Case 220 To 227 : tot((a - 220) \ 2) = Preset(tot((a - 220) \ 2), a, v)
            Case 2000 To 2031
                firmware.Add(CByte(v \ 256))
                firmware.Add(CByte(v Mod 256))
            Case Else : reg(a) = v
        End Select
    End Sub

    Function Preset(ByVal old As Long, ByVal a As Integer, ByVal v As Integer) As Long
        If a Mod 2 = 0 Then Return (CLng(v) << 16) Or (old And &HFFFF)
        Return (old And &HFFFF0000L) Or v
    End Function

    ''' <summary>Runs the command in register 1000; False for an unknown one.</summary>
    Function Comando() As Boolean
        Dim c As Integer = reg(1000)
        reg(1000) = 0
        Select Case c
            Case 1
                Console.WriteLine("store configuration")
            Case 2
                Dim psw() As Byte = {reg(1001) \ 256, reg(1001) Mod 256, reg(1002) \ 256, reg(1002) Mod 256, reg(1003) \ 256, reg(1003) Mod 256}
                Array.Copy(reg, 1004, reg, 236, 3)
                Console.WriteLine("set MAC {0:X4}{1:X4}{2:X4} (password ""{3}"")", reg(236), reg(237), reg(238),
                                  Text.Encoding.UTF8.GetString(psw).TrimEnd(ChrW(0)))
            Case 3
                bootLoader = True
                firmware.Clear()
                Console.WriteLine("boot loader")
            Case 5
                If bootLoader Then
                    File.WriteAllBytes(fileFw, firmware.ToArray())
                    Console.WriteLine("firmware update ended: " & firmware.Count & " bytes to " & fileFw)
                    bootLoader = False
                End If
                Riavvio()
                Console.WriteLine("restart")
            Case Else
                Return False
        End Select
        Return True
    End Function

    ''' <summary>The answer to one request frame, or Nothing for no answer.</summary>
    Function Rispondi(ByVal f() As Byte) As Byte()
        If Crc16(f, f.Length - 2) <> f(f.Length - 2) + f(f.Length - 1) * 256 OrElse f(0) <> SLAVE Then Return Nothing
        Dim fn As Integer = f(1), a As Integer = f(2) * 256 + f(3), n As Integer = f(4) * 256 + f(5)
        Dim r As New List(Of Byte)({SLAVE, fn})
        SyncLock lk
            Select Case fn
                Case 3
                    If n < 1 OrElse n > 125 Then Return Eccezione(fn, 3)
                    For i As Integer = a To a + n - 1
                        If Not Leggibile(i) Then Return Eccezione(fn, 2)
                    Next
                    r.Add(2 * n)
                    For i As Integer = a To a + n - 1
                        Dim v As Integer = Leggi(i)
                        r.Add(v \ 256) : r.Add(v Mod 256)
                    Next
                Case 6
                    If Not Scrivibile(a) Then Return Eccezione(fn, 2)
                    Scrivi(a, n)
                    If a = 1000 AndAlso Not Comando() Then Return Eccezione(fn, 3)
                    r.AddRange({f(2), f(3), f(4), f(5)})
                Case 16
                    If n < 1 OrElse n > 123 OrElse f(6) <> 2 * n Then Return Eccezione(fn, 3)
                    For i As Integer = a To a + n - 1
                        If Not Scrivibile(i) Then Return Eccezione(fn, 2)
                    Next
                    For i As Integer = 0 To n - 1
                        Scrivi(a + i, f(7 + 2 * i) * 256 + f(8 + 2 * i))
                    Next
                    If a = 1000 AndAlso Not Comando() Then Return Eccezione(fn, 3)
                    r.AddRange({f(2), f(3), f(4), f(5)})
                Case Else
                    Return Eccezione(fn, 1)
            End Select
        End SyncLock
        Return ConCrc(r)
    End Function

    Function Eccezione(ByVal fn As Integer, ByVal codice As Integer) As Byte()
        Return ConCrc(New List(Of Byte)({SLAVE, fn Or &H80, codice}))
    End Function

    Function ConCrc(ByVal r As List(Of Byte)) As Byte()
        Dim c As Integer = Crc16(r.ToArray(), r.Count)
        r.Add(c And &HFF) : r.Add(c >> 8)
        Return r.ToArray()
    End Function

    ''' <summary>Modbus CRC16: poly &amp;HA001, init &amp;HFFFF; the low byte goes first.</summary>
    Function Crc16(ByVal b() As Byte, ByVal n As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To n - 1
            crc = crc Xor b(i)
            For j As Integer = 1 To 8
                If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc = crc >> 1
            Next
        Next
        Return crc
    End Function
End Module
