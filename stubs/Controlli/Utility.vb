' Stand-in replacement of the maker's Controlli library (Utility), written from its callers.

Public Module Utility
    ''' <summary>A signed value to one 16-bit register: -1 gives 65535.</summary>
    Public Function Int32_To_UnsignedShort(ByVal v As Integer) As Integer
        Return v And &HFFFF
    End Function

    ''' <summary>One 16-bit register to a signed value: 65535 gives -1.</summary>
    Public Function getint(ByVal v As Integer) As Integer
        v = v And &HFFFF
        If v > 32767 Then Return v - 65536
        Return v
    End Function
End Module
