' Stand-in replacement of the maker's Controlli library (clsSeriale), written from its callers.

''' <summary>Serial port for clsModbus, on System.IO.Ports.SerialPort.</summary>
Public Class clsSeriale
    Private sp As SerialPort

    Public ReadOnly Property Serial_isOpen As Boolean
        Get
            Return sp IsNot Nothing AndAlso sp.IsOpen
        End Get
    End Property

    ''' <summary>Opens the port; throws when it can't be opened. timeout is in ms.</summary>
    Public Sub Serial_Open(ByVal port As String, ByVal baud As Integer, ByVal parity As Parity, ByVal dataBits As Integer,
                           ByVal stopBits As StopBits, ByVal timeout As Integer, ByVal handshake As Handshake)
        Serial_Close()
        Dim s As New SerialPort(port, baud, parity, dataBits, stopBits)
        s.Handshake = handshake
        s.ReadTimeout = timeout
        s.WriteTimeout = timeout
        s.Open()
        sp = s
    End Sub

    Public Sub Serial_Close()
        If sp Is Nothing Then Return
        Try
            sp.Close()
        Finally
            sp = Nothing
        End Try
    End Sub

    ''' <summary>The port names of the system, sorted.</summary>
    Public Function Get_Serial() As String()
        Dim p() As String = SerialPort.GetPortNames()
        Array.Sort(p, StringComparer.Ordinal)
        Return p
    End Function

    ''' <summary>Drops whatever is waiting in the input.</summary>
    Friend Sub Scarta()
        sp.DiscardInBuffer()
        Do While sp.BytesToRead > 0
            sp.ReadExisting()
        Loop
    End Sub

    Friend Sub Scrivi(ByVal b() As Byte)
        sp.Write(b, 0, b.Length)
    End Sub

    ''' <summary>Reads up to n bytes, stopping at the deadline; returns what came.</summary>
    Friend Function Leggi(ByVal n As Integer, ByVal scadenza As DateTime) As Byte()
        Dim b(n - 1) As Byte, letti As Integer = 0
        Do While letti < n
            Dim resto As Integer = CInt((scadenza - DateTime.Now).TotalMilliseconds)
            If resto <= 0 Then Exit Do
            sp.ReadTimeout = resto
            Try
                Dim k As Integer = sp.Read(b, letti, n - letti)
                If k <= 0 Then Threading.Thread.Sleep(10)
                letti += Math.Max(k, 0)
            Catch ex As TimeoutException
                Exit Do
            End Try
        Loop
        ReDim Preserve b(letti - 1)
        Return b
    End Function
End Class
