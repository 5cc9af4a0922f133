''' <summary>
''' Bits of the module status word (second word of each module slot at &amp;H308 + 8 * slot). The
''' module families share one layout: bit 0 set means the module is disabled on its own.
''' </summary>
Public Class CVMUSBase
    Public Enum FWStatus
        VMU_GAV_DisableSingle = 0
    End Enum
End Class

Public Class CVMUPBase
    Public Enum FWStatus
        VMU_GAV_DisableSingle = 0
    End Enum
End Class

Public Class CVMUOBase
    Public Enum FWStatus
        VMU_GAV_DisableSingle = 0
    End Enum
End Class
