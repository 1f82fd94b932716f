' Stand-in for the AltPcgi licence library, which cannot be had here. It always refuses: no licence is
' read, the structure is left as it was, and the result is not zero.
Public Module AltPcgiLibrary

    Public Function GetInterfaceData(ByRef pis As FRMConnect.PCG_INTERFACE_STRUCT) As Integer
        Return 1
    End Function

End Module
