' Stand-in for the INOUT32 parallel-port library, without hardware access:
' Out stores the byte written to an address, Inp gives back what was last
' stored there (0 before). One table per process, as the ports are the machine's.
Public Class INOUT32
    Private Shared ReadOnly ports As New System.Collections.Generic.Dictionary(Of Integer, Byte)

    Public Sub Out(ByVal address As Integer, ByVal value As Integer)
        SyncLock ports
            ports(address) = CByte(value And 255)
        End SyncLock
    End Sub

    Public Function Inp(ByVal address As Integer) As Integer
        SyncLock ports
            Dim value As Byte = 0
            ports.TryGetValue(address, value)
            Return value
        End SyncLock
    End Function
End Class
