' STAND-IN: the program's licence-key manager is not part of the source; its key rule can't be
' known. This stand-in gives the machine's serial and accepts no activation key at all, so the
' trial and activation checks stay in force.
Public Class SecurityManager

    ''' <summary>The physical address of this machine's first network adapter that has one, as a number.</summary>
    Public Function GetSerial() As Long
        Dim serial As Long = 0
        For Each part As Byte In System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces().Select(Function(n) n.GetPhysicalAddress().GetAddressBytes()).First(Function(bytes) bytes.Length > 0)
            serial = serial * 256 + part
        Next
        Return serial
    End Function

    ''' <summary>No key is known to be valid, so every key is refused.</summary>
    Public Function CheckKey(ByVal key As Long) As Boolean
        Return False
    End Function

End Class
