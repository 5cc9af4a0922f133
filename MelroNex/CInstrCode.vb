''' <summary>
''' Codes and register addresses of the instrument that the parameter classes share.
''' </summary>
Public Class CInstrCode

    ''' <summary>
    ''' Kind of a VMU-O digital output, in the order of the optTypeDigOut radios.
    ''' </summary>
    Public Enum TypeDigOut As Short
        None = 0
        On_Off = 1
        Timer = 2
    End Enum

    Public Enum OutState As Short
        Off = 0
    End Enum

    ''' <summary>
    ''' Value of the VMU-M unit format word (&amp;H53) that selects °F and the 12-hour clock.
    ''' </summary>
    Public Enum UnitaIngFormat As Short
        AmPm = 1
    End Enum

    ''' <summary>
    ''' First register of the module blocks (32 registers per module position, from position 1).
    ''' </summary>
    Public Enum AddressMemoryMap As Short
        USCITE_VMU = &H100
    End Enum

End Class

''' <summary>
''' Type byte at the head of each 16-byte slot of the variable block: the module code
''' (CVmuXModule.VMU_M_BASE, VMU_P).
''' </summary>
Public Class VMModules
    Public Const iModVMUM As Integer = 1

    Public Enum iModSmall As Byte
        iMod_VMU_P = 3
    End Enum
End Class
