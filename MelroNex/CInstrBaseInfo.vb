''' <summary>
''' Model and firmware of an instrument: read from the device (SetHWInstrBaseInfo) or given as the
''' bounds a memory map is valid for (CMemoryMap). Model 0 matches any model.
''' </summary>
Public Class CInstrBaseInfo

    ''' <summary>
    ''' Model codes as the instrument reports them at register &amp;H0B. IS_VMUM_FW10 names the same
    ''' VMU-M for maps that only exist from a given firmware on.
    ''' </summary>
    Public Enum VMUM_Type As Short
        VMUMXXXXXXX = 0
        VMUm = 1
        IS_VMUM_FW10 = VMUm
    End Enum

    Private m_InstrModel As Short = VMUM_Type.VMUMXXXXXXX
    Private m_FWVersion As Short = 0

    Public Sub New()
    End Sub

    Public Sub New(ByVal vmumType As VMUM_Type, ByVal firmwareVersion As Short)
        m_InstrModel = vmumType
        m_FWVersion = firmwareVersion
    End Sub

    Public ReadOnly Property InstrModel() As Short
        Get
            Return m_InstrModel
        End Get
    End Property

    ''' <summary>
    ''' High byte = firmware letter ('A' = &amp;H41), low byte = revision: &amp;H410C is A12.
    ''' </summary>
    Public ReadOnly Property FWVersion() As Short
        Get
            Return m_FWVersion
        End Get
    End Property

    ''' <summary>
    ''' Takes the model code (register &amp;H0B) and the firmware (register &amp;H400). The main module
    ''' code (register &amp;H300) is not kept: nothing asks for it.
    ''' </summary>
    Protected Sub SetHWInstrBaseInfo(ByVal instrCode As Short, ByVal moduleCode As Short, ByVal firmwareVersion As Short)
        m_InstrModel = instrCode
        m_FWVersion = firmwareVersion
    End Sub

End Class
