' Describes one block of device memory as a start address and a count of 16-bit words, backed by a
' byte buffer that callers fill and read through MemoryMap. Every constructor funnels into
' InitClass, which stores the read/write mode and a model plus firmware range that
' VerifyCompatibility checks instruments against. ValidMap is only a flag that callers set.
' DumpMemory traces the buffer word by word.
Imports MelroNex.CTortalorClassGlobal

Public Class CMemoryMap
    Private Const MAX_VERSION_FIRMWARE As Byte = 99
    Private m_Address As Short
    Private m_NumWord As Short
    Private m_MemoryMap As Byte()
    Private m_MemoryMapReadWrite As MemoryMapReadWrite
    Private m_CompatibilityFrom As CInstrBaseInfo
    Private m_CompatibilityTo As CInstrBaseInfo
    Private m_ValidMap As Boolean = False


    Public Sub New(ByVal address As Short, ByVal numWord As Short, ByVal ReadWriteMode As MemoryMapReadWrite)
        ' Passes zero for both firmware bounds.
        InitClass(address, numWord, ReadWriteMode, CInstrBaseInfo.VMUM_Type.VMUMXXXXXXX, 0, 0)
    End Sub

    Public Sub New(ByVal address As Short, ByVal numWord As Short, ByVal ReadWriteMode As MemoryMapReadWrite, _
                   ByVal VmuMType As CInstrBaseInfo.VMUM_Type, ByVal firmwareVersionFrom As Short)
        ' The upper bound is built by MakeShort from MAX_VERSION_FIRMWARE and the high byte of
        ' firmwareVersionFrom.
        InitClass(address, numWord, ReadWriteMode, VmuMType, firmwareVersionFrom, MakeShort(MAX_VERSION_FIRMWARE, HiByte(firmwareVersionFrom)))
    End Sub

    Public Sub New(ByVal address As Short, ByVal numWord As Short, ByVal ReadWriteMode As MemoryMapReadWrite, _
                   ByVal VmuMType As CInstrBaseInfo.VMUM_Type, ByVal firmwareVersionFrom As Short, _
                   ByVal firmwareVersionTo As Short)
        InitClass(address, numWord, ReadWriteMode, VmuMType, firmwareVersionFrom, firmwareVersionTo)
    End Sub


    Private Sub InitClass(ByVal address As Short, ByVal numWord As Short, ByVal ReadWriteMode As MemoryMapReadWrite, _
                   ByVal VmuMType As CInstrBaseInfo.VMUM_Type, ByVal firmwareVersionFrom As Short, _
                   ByVal firmwareVersionTo As Short)

        m_Address = address
        m_NumWord = numWord
        m_MemoryMapReadWrite = ReadWriteMode
        m_CompatibilityFrom = New CInstrBaseInfo(VmuMType, firmwareVersionFrom)
        m_CompatibilityTo = New CInstrBaseInfo(VmuMType, firmwareVersionTo)

        ' The upper bound is numWord * 2 - 1, so the buffer holds two bytes per word, e.g. numWord
        ' 4 gives indices 0 to 7.
        ReDim m_MemoryMap(m_NumWord * 2 - 1)

    End Sub

    Public Function TestReadWriteMode(ByVal ReadWriteMode As MemoryMapReadWrite) As Boolean
        ' Subset test on the mode bits: true only when every bit of the stored mode is also set in
        ' ReadWriteMode, so a stored mode with extra bits fails against a narrower one.
        Return (m_MemoryMapReadWrite Or ReadWriteMode) = ReadWriteMode
    End Function

    Public ReadOnly Property MemoryMap() As Byte()
        Get
            Return m_MemoryMap
        End Get

    End Property

    Public ReadOnly Property Address() As Short
        Get
            Return m_Address
        End Get

    End Property

    Public ReadOnly Property NumWord() As Short
        Get
            Return m_NumWord
        End Get

    End Property

    Public ReadOnly Property MemoryMapReadWrite() As MemoryMapReadWrite
        Get
            Return m_MemoryMapReadWrite
        End Get
    End Property

    Public Property ValidMap() As Boolean
        Get
            Return m_ValidMap
        End Get
        Set(ByVal value As Boolean)
            m_ValidMap = value
        End Set
    End Property
    Public Sub DumpMemory()
        Dim indx As Integer
        Dim wordRead As Short

        For indx = 0 To m_NumWord - 1
            ' Each word is read from the two bytes at indx * 2, in the machine's byte order as
            ' BitConverter uses it.
            wordRead = BitConverter.ToInt16(m_MemoryMap, indx * 2)
            ' Addresses advance by one per word, not per byte.
            Trace.WriteLine(String.Format("Add={0:X} Value(Hex)={1:X} Value(Dec)={2:D}", m_Address + indx, wordRead, wordRead))
        Next
    End Sub

    Public Function VerifyCompatibility(ByVal ibi As CInstrBaseInfo) As Boolean

        If ibi Is Nothing Then Return True
        ' A model of 0 on either side skips the check and counts as compatible.
        If ibi.InstrModel = 0 Or m_CompatibilityFrom.InstrModel = 0 Then Return True
        If ibi.InstrModel = m_CompatibilityFrom.InstrModel Then
            ' Both firmware bounds are inclusive and apply only when the models match.
            If ibi.FWVersion >= m_CompatibilityFrom.FWVersion And _
               ibi.FWVersion <= m_CompatibilityTo.FWVersion Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If


    End Function

End Class
