' Holds the decoded readings and display text for one module slot of a register byte buffer.
' ProcessDataVariable reads the slot at offset N_BYTE_PER_MODULO times the position and decodes
' either analog string readings or digital channel states. It then rebuilds the error and alarm
' bitmasks, recounts their set bits, and raises ErrorChanged and AlarmChanged when a count
' changes. Last, it refreshes the column texts through UpdateTextVariable, which TextCol exposes
' with a normal or alarm prefix. AzzeraVariableMemory writes placeholder bytes into the same slot,
' and StringControlFunction must be set before processing for string-control text to appear.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Diagnostics

Public Class CRowVariable

    '
    ' Generated when value of 'totalalarm' is changed
    '
    Public Event AlarmChanged(ByVal OldTotalAlarm As Integer, ByVal NewTotalAlarm As Integer)

    '
    'Generated when value of 'TotalError' is Changed
    '
    Public Event ErrorChanged(ByVal OldTotalError As Integer, ByVal NewTotalError As Integer)

    '
    ' Variables connected to the module.
    '
    Dim m_ModulePos As Short                ' Module position
    ''' <summary>
    ''' Compared with CVmuXModule.VMU_X_UNKNOWN and with the plain numbers 2, 4, 5, 6 and 7; a value
    ''' of -1 in m_ModulePos marks a row with no slot in the buffer.
    ''' </summary>
    Dim m_ModuleType As Integer             ' Uesd module type

    'Modulo 12XI
    'controllo massimo 12 canali XI
    Dim m_EnergiaDC As Integer             ' Energia in DC della str e' in modulo ENERGY 12I
    Dim m_ControlloStringa As Short        ' Controllo Stringa 0=No Alarm, 1<????? 
    Dim m_EfficienzaStringa As Single      ' Efficienza della stringa dal momento dell'equalizzazione
    Dim m_Potenza As Single
    Dim m_Current As Single
    Dim m_Voltage As Single

    '
    ' Flag Digital Status
    '

    Dim m_StatusIn1 As Integer              ' VMU_I_1:
    Dim m_StatusIn2 As Integer              ' VMU_I_2: Status On/Off relee
    Dim m_StatusIn3 As Integer              ' VMU_I_3:
    Dim m_StatusOut1 As Integer             ' VMU_I_4:
    Dim m_StatusOut2 As Integer             ' VMU_I_5: Output
    '
    ' Bit Status
    '
    Dim m_ErrorBit As Integer               ' Bit Error Status
    ''' <summary>
    ''' Each bit of m_ErrorBit and m_AlarmBit is one condition, and m_TotalError and m_TotalAlarm
    ''' are their set-bit counts, rebuilt on every ProcessDataVariable call.
    ''' </summary>
    Dim m_AlarmBit As Integer               ' Bit Alarm Status
    Dim m_TotalError As Integer             ' Number of Errors in the unit
    Dim m_TotalAlarm As Integer             ' Number of Alarms in the unit

    ' Formattazione del testo da visualizzare A=linea senza setting
    Dim m_TextCol(7) As String                  ' Array into a String containig Colow Value Info Scope 
    ''' <summary>
    ''' Digital-module paths in ProcessDataVariable (type 7) and in UpdateTextVariable call into
    ''' this object, so rows for those modules need a LinkAlarm passed to the constructor.
    ''' </summary>
    Dim m_pLinkAlarm As CLinkAlarm
    '
    ' Per Modulo Controllo Stringa in XI., defines evaluation shifted function 
    '
    Dim m_StringControlFunction As Integer

    ''' <summary>
    ''' Position -1 makes ProcessDataVariable and AzzeraVariableMemory return at once, and every
    ''' m_TextCol entry stays Nothing.
    ''' </summary>
    Public Sub New()
        m_pLinkAlarm = Nothing
        m_ModulePos = -1
        AzzeraValoriModulo()
    End Sub

    ''' <summary>
    ''' Numeric fields keep their language defaults (zero) here, because this constructor does not
    ''' call AzzeraValoriModulo; they get real values only on the first ProcessDataVariable.
    ''' </summary>
    Public Sub New(ByVal ModuleType As Short, ByVal ModulePos As Short, Optional ByVal LinkAlarm As CLinkAlarm = Nothing)
        m_pLinkAlarm = Nothing

        m_ModulePos = ModulePos
        m_ModuleType = ModuleType

        ' The row keeps its own CLinkAlarm instance, filled by CopyTo, instead of holding the
        ' caller's object.
        If Not LinkAlarm Is Nothing Then

            ' È una variabile della classe CVausRegisterFile 
            m_pLinkAlarm = New CLinkAlarm
            LinkAlarm.CopyTo(m_pLinkAlarm)

        End If
        '
        ' If Module Absent or Deleted Clear Variables
        '
        If (ModuleType <> CVmuXModule.VMU_X_UNKNOWN) And (m_ModulePos = -1) Then

            ' clear all column text
            m_TextCol(0) = ""
            ' Columns 1 to 4 share resource 1826, columns 5 and 6 the no-value text, and column 7
            ' resource 1821, all behind a fixed black-colour prefix.
            m_TextCol(1) = "#;FC=Black;#" & CTortalorClassGlobal.ResourcesString(1826)
            m_TextCol(2) = "#;FC=Black;#" & CTortalorClassGlobal.ResourcesString(1826)
            m_TextCol(3) = "#;FC=Black;#" & CTortalorClassGlobal.ResourcesString(1826)
            m_TextCol(4) = "#;FC=Black;#" & CTortalorClassGlobal.ResourcesString(1826)
            m_TextCol(5) = "#;FC=Black;#" & ViewVariableConst.TEXT_NO_VALUE
            m_TextCol(6) = "#;FC=Black;#" & ViewVariableConst.TEXT_NO_VALUE
            m_TextCol(7) = "#;FC=Black;#" & CTortalorClassGlobal.ResourcesString(1821)

        Else

            ' set invalid values
            m_TextCol(1) = ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_NO_VALUE
            m_TextCol(2) = ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_NO_VALUE
            m_TextCol(3) = ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_NO_VALUE
            m_TextCol(4) = ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_NO_VALUE
            m_TextCol(5) = ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_NO_VALUE
            m_TextCol(6) = ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_NO_VALUE
            ' Column 7 is left empty here, and UpdateTextVariable never writes it, so it stays
            ' empty for valid modules.
            m_TextCol(7) = ""

            ' The heading is chosen on the low word of the type. For example, type 7 at position 3
            ' formats resource 1825 with "3". Unknown or unlisted types leave column 0 as Nothing.
            Select Case CTortalorClassGlobal.LoWord(m_ModuleType)

                Case CVmuXModule.VMU_X_UNKNOWN
                    Exit Sub
                Case 4
                    m_TextCol(0) = String.Format(CTortalorClassGlobal.ResourcesString(1822), ModulePos.ToString("#0"))
                Case 7
                    m_TextCol(0) = String.Format(CTortalorClassGlobal.ResourcesString(1825), ModulePos.ToString("#0"))
                Case 6
                    m_TextCol(0) = String.Format(CTortalorClassGlobal.ResourcesString(1833), ModulePos.ToString("#0"))
                Case 2
                    m_TextCol(0) = String.Format(CTortalorClassGlobal.ResourcesString(1823), ModulePos.ToString("#0"))
                Case 5
                    m_TextCol(0) = String.Format(CTortalorClassGlobal.ResourcesString(1824), ModulePos.ToString("#0"))

            End Select

        End If


    End Sub

    '
    ' AzzeraValoriModulo()
    '

    Public Sub AzzeraValoriModulo()

        ' Puts every reading back to its not-present sentinel so that UpdateTextVariable shows the
        ' no-value text. This also zeroes StringControlFunction, so string-control text stays off
        ' until the property is set again, and it raises no events even when the counts drop to
        ' zero.
        m_EnergiaDC = CInt(ViewVariableConst.ENERGY_VALUE_NOT_PRESENT)
        m_ControlloStringa = ViewVariableConst.VALUE_NOT_PRESENT
        m_EfficienzaStringa = ViewVariableConst.VALUE_NOT_PRESENT
        m_Potenza = ViewVariableConst.VALUE_NOT_PRESENT
        m_Current = ViewVariableConst.VALUE_NOT_PRESENT
        m_Voltage = ViewVariableConst.VALUE_NOT_PRESENT

        '
        ' Clear output Variables
        '
        m_StatusIn1 = ViewVariableConst.VALUE_NOT_PRESENT
        m_StatusIn2 = ViewVariableConst.VALUE_NOT_PRESENT
        m_StatusIn3 = ViewVariableConst.VALUE_NOT_PRESENT
        m_StatusOut1 = ViewVariableConst.VALUE_NOT_PRESENT
        m_StatusOut2 = ViewVariableConst.VALUE_NOT_PRESENT

        '
        ' Clear Bit Status
        '
        m_ErrorBit = 0
        m_AlarmBit = 0
        m_TotalError = 0
        m_TotalAlarm = 0
        m_StringControlFunction = 0

    End Sub

    '
    ' ProcessDataVariable(b() as byte)
    '

    Public Sub ProcessDataVariable(ByVal ab() As Byte)
        Dim wx As Integer
        Dim TotalErrorStart As Integer
        Dim TotalAlarmStart As Integer

        ' A row without a slot has no bytes to read, and returning here also leaves the texts
        ' untouched.
        If m_ModulePos = (-1) Then

            Exit Sub

        End If

        Trace.WriteLine(String.Concat("CRowVariable::ProcessDataVariable() ModulePos=", CStr(m_ModulePos)))

        ' Slot layout: type byte at +0, status word at +2..+3, four 16-bit values at +4..+11, and
        ' for string modules a 32-bit energy at +12..+15. The array must reach those offsets.
        Dim ix2 As Integer = ViewVariableConst.N_BYTE_PER_MODULO * m_ModulePos

        ' A mismatch is reported to the Trace listeners, but processing still goes on with the
        ' stored type.
        Trace.Assert((m_ModuleType = ab(ix2)), String.Format("Il modulo nella pos. {0} non corrisponde a quello atteso!!", m_ModulePos))

        If (m_ModuleType = CVmuXModule.VMU_X_UNKNOWN) Or (m_ModulePos = -1) Then

            Exit Sub

        Else
            '
            ' Valid Module Position
            '
            TotalErrorStart = m_TotalError
            m_TotalError = 0
            TotalAlarmStart = m_TotalAlarm
            m_TotalAlarm = 0
            m_ErrorBit = 0
            m_AlarmBit = 0

            wx = CTortalorClassGlobal.MakeShort(ab(ix2 + 2), ab(ix2 + 3))


            ' wx holds the status word from bytes +2..+3. It is later reused as the loop counter,
            ' once the bits have been copied.
            If CVmuXModule.IsVMU_S(m_ModuleType) Then
                '
                ' module for connection from a single string both (64..65) or both (96..99)
                '
                m_Voltage = CodificaValore(ab(ix2 + 4), ab(ix2 + 5), 0.1F)
                m_Current = CodificaValore(ab(ix2 + 6), ab(ix2 + 7), 0.01F)
                m_Potenza = CodificaValore(ab(ix2 + 8), ab(ix2 + 9), 0.01F)
                m_EfficienzaStringa = CodificaValore(ab(ix2 + 10), ab(ix2 + 11), 0.1F)

                ' --------------------------------------------------------------
                ' 0 = No Warning, 1 = Warning No Alarm 2 = Alarm 1 and No Alarm 2
                ' --------------------------------------------------------------
                m_ControlloStringa = 0
                ' Bit 15 wins over bit 8: when it is set the state is undetermined and stored as
                ' the sentinel. AzzeraVariableMemory writes &H80 into byte +3, which, with its
                ' low-byte-first LoByte/HiByte order, is this bit.
                If CTortalorClassGlobal.BitTest(wx, 15) Then

                    'Impossibile stabilire se compare Alarm1 o  Alarm2 Falso Valore
                    m_ControlloStringa = ViewVariableConst.VALUE_NOT_PRESENT

                ElseIf CTortalorClassGlobal.BitTest(wx, 8) Then

                    m_ControlloStringa = 1

                End If

                ' BitConverter reads the four bytes in the machine's byte order. The value is raw;
                ' UpdateTextVariable shows it times 0.1.
                m_EnergiaDC = BitConverter.ToInt32(ab, ix2 + 12)

                '
                ' ErrorBit - AlarmBit was seem as case they differenciate Alarm Measured Twice If 
                ' Warning e' visualizzato con alario superiore e inferiore, verra' anche contato due volte??  
                ' For this reason the status has check only if they want ti count also double status.
                '

                '
                ' FLAG COMULATI LE DUE VARIABILI CHE RIMANGONO LO STESSO ERROR BIT  MASA ALARM BIT= A AUTO BIT DI ERRORE
                '
                m_ErrorBit = CTortalorClassGlobal.BitCopy(m_ErrorBit, 0, CTortalorClassGlobal.BitTest(wx, 0))
                m_ErrorBit = CTortalorClassGlobal.BitCopy(m_ErrorBit, 1, CTortalorClassGlobal.BitTest(wx, 3))
                m_ErrorBit = CTortalorClassGlobal.BitCopy(m_ErrorBit, 2, CTortalorClassGlobal.BitTest(wx, 1))
                m_ErrorBit = CTortalorClassGlobal.BitCopy(m_ErrorBit, 3, CTortalorClassGlobal.BitTest(wx, 2))
                m_ErrorBit = CTortalorClassGlobal.BitCopy(m_ErrorBit, 4, CTortalorClassGlobal.BitTest(wx, 9))

                '
                'Verifica sottostringa fuori asse  o Efficienza non corretta '.
                '
                m_AlarmBit = CTortalorClassGlobal.BitCopy(m_AlarmBit, 0, CTortalorClassGlobal.BitTest(wx, 4))
                m_AlarmBit = CTortalorClassGlobal.BitCopy(m_AlarmBit, 1, CTortalorClassGlobal.BitTest(wx, 5))
                m_AlarmBit = CTortalorClassGlobal.BitCopy(m_AlarmBit, 2, CTortalorClassGlobal.BitTest(wx, 6))
                m_AlarmBit = CTortalorClassGlobal.BitCopy(m_AlarmBit, 3, CTortalorClassGlobal.BitTest(wx, 7))
                m_AlarmBit = CTortalorClassGlobal.BitCopy(m_AlarmBit, 4, CTortalorClassGlobal.BitTest(wx, 8))

            Else

                ' Both input states sit in the same bytes for every non-string type. For types
                ' other than 4 and 7 only these two are refreshed: StatusIn3 keeps its earlier
                ' value, and both outputs read as not present.
                m_StatusIn1 = CTortalorClassGlobal.MakeShort(ab(ix2 + 4), ab(ix2 + 5))
                m_StatusIn2 = CTortalorClassGlobal.MakeShort(ab(ix2 + 6), ab(ix2 + 7))
                m_StatusOut1 = ViewVariableConst.VALUE_NOT_PRESENT
                m_StatusOut2 = ViewVariableConst.VALUE_NOT_PRESENT

                If m_ModuleType = 4 Then

                    m_StatusIn3 = ViewVariableConst.VALUE_NOT_PRESENT
                    m_StatusOut1 = CTortalorClassGlobal.MakeShort(ab(ix2 + 8), ab(ix2 + 9))
                    m_StatusOut2 = CTortalorClassGlobal.MakeShort(ab(ix2 + 10), ab(ix2 + 11))

                ElseIf m_ModuleType = 7 Then

                    m_StatusIn3 = CTortalorClassGlobal.MakeShort(ab(ix2 + 8), ab(ix2 + 9))
                    m_StatusOut1 = CTortalorClassGlobal.MakeShort(ab(ix2 + 10), ab(ix2 + 11))
                    m_StatusOut2 = ViewVariableConst.VALUE_NOT_PRESENT

                    ' An input raises its alarm bit only when the link configuration marks it in
                    ' use (DigInUse = 1) and its state is 1. Inputs are looked up by position,
                    ' whereas output settings further on use position minus one.
                    m_AlarmBit = CTortalorClassGlobal.BitCopy(m_AlarmBit, 0, (m_pLinkAlarm.DigInUse(m_ModulePos, 0) = 1) And (m_StatusIn1 = 1))
                    m_AlarmBit = CTortalorClassGlobal.BitCopy(m_AlarmBit, 1, (m_pLinkAlarm.DigInUse(m_ModulePos, 1) = 1) And (m_StatusIn2 = 1))
                    m_AlarmBit = CTortalorClassGlobal.BitCopy(m_AlarmBit, 2, (m_pLinkAlarm.DigInUse(m_ModulePos, 2) = 1) And (m_StatusIn3 = 1))

                End If

                ' Status bits 0, 1 and 2 map to error bits 0, 1 and 4, so status bit 2 also blocks
                ' the text refresh.
                m_ErrorBit = CTortalorClassGlobal.BitCopy(m_ErrorBit, 0, CTortalorClassGlobal.BitTest(wx, 0))
                m_ErrorBit = CTortalorClassGlobal.BitCopy(m_ErrorBit, 1, CTortalorClassGlobal.BitTest(wx, 1))
                m_ErrorBit = CTortalorClassGlobal.BitCopy(m_ErrorBit, 4, CTortalorClassGlobal.BitTest(wx, 2))

            End If
            '
            ' Conteggio status, in modo di verificare cambiamenti tra i due conteggi permette di fare 
            ' la inizializzazione diveris senza occupare la CPU
            '
            ' Execute a Loop 
            For wx = 0 To 15 Step 1
                ' Counts set bits 0 to 15 of each mask. For example, an error mask of binary 10011
                ' gives TotalError 3.
                If CTortalorClassGlobal.BitTest(m_ErrorBit, wx) Then
                    m_TotalError += 1
                End If
                If CTortalorClassGlobal.BitTest(m_AlarmBit, wx) Then
                    m_TotalAlarm += 1
                End If
            Next

            ' Handlers run synchronously before UpdateTextVariable, so a handler that reads
            ' TextCol still sees the previous text. ErrorChanged always fires before AlarmChanged.
            If m_TotalError <> TotalErrorStart Then

                RaiseEvent ErrorChanged(TotalErrorStart, m_TotalError)

            End If

            If m_TotalAlarm <> TotalAlarmStart Then

                RaiseEvent AlarmChanged(TotalAlarmStart, m_TotalAlarm)

            End If


        End If

        ' Reached only for a known module type with a valid position, because the unknown-type
        ' case returned above.
        Call UpdateTextVariable()

    End Sub

    '
    ' CodificaValore(ByVal bb As Byte, ByVal bh As Byte, ByVal Moltiplicatore As Single) as Single
    '
    Private Function CodificaValore(ByVal bb As Byte, ByVal bh As Byte, ByVal Moltiplicatore As Single) As Single
        Dim wx As Integer

        Trace.WriteLine(String.Format("CRowVariable::CodificaValore({0},{1},{2})", bb, bh, Moltiplicatore))

        ' The three sentinels come back as the raw integer, so CodificaTestoValore can match them
        ' by exact equality. Any other raw is multiplied by Moltiplicatore.
        wx = CTortalorClassGlobal.MakeShort(bb, bh)

        If wx = ViewVariableConst.VALUE_NOT_PRESENT Or wx = ViewVariableConst.VALUE_OVER_RANGE Or wx = ViewVariableConst.VALUE_UNDER_RANGE Then

            Return wx

        Else

            Return CSng(wx * Moltiplicatore)

        End If

    End Function

    '
    ' AzzeraVariableMemory( ByVal ab() As Byte)
    '
    Public Sub AzzeraVariableMemory(ByVal ab() As Byte)
        Dim wx As Integer
        Dim dblDCEnergy() As Byte

        ' This touches only the caller's buffer and not this row's fields; the placeholders take
        ' effect on the next ProcessDataVariable over that buffer.
        If m_ModuleType = CVmuXModule.VMU_X_UNKNOWN Or m_ModulePos = (-1) Then Exit Sub

        Dim i As Integer = ViewVariableConst.N_BYTE_PER_MODULO * m_ModulePos

        ab(i) = CByte(m_ModuleType)
        ab(i + 1) = 0

        ' module for connection from a single string both (64..65) or both (96..99)
        If CVmuXModule.IsVMU_S(m_ModuleType) Then
            '
            ' Quando il modulo è di tipo come un modulo XI
            '
            ab(i + 2) = 0
            ' With bit 15 set in the status word, ProcessDataVariable stores the string control as
            ' not present and clears every error and alarm bit.
            ab(i + 3) = &H80

            ' The four value pairs at +4..+11 get the not-present sentinel split low byte first.
            ' This matches how CodificaValore and the digital branch read each pair.
            For wx = 4 To 11 Step 2
                ab(i + wx) = CTortalorClassGlobal.LoByte(ViewVariableConst.VALUE_NOT_PRESENT)
                ab(i + wx + 1) = CTortalorClassGlobal.HiByte(ViewVariableConst.VALUE_NOT_PRESENT)
            Next

            ' Copy the Dc Energy 
            dblDCEnergy = BitConverter.GetBytes(ViewVariableConst.ENERGY_VALUE_NOT_PRESENT)
            ' Only the first four bytes from GetBytes are copied, into the +12..+15 energy field
            ' that ProcessDataVariable reads with ToInt32.
            Array.Copy(dblDCEnergy, 0, ab, i + 12, 4)

        Else

            'modulo non otto
            ab(i + 2) = 0
            ' A zero status word leaves every error and alarm bit clear on the next decode.
            ab(i + 3) = 0

            For wx = 4 To 11 Step 2
                ab(i + wx) = CTortalorClassGlobal.LoByte(ViewVariableConst.VALUE_NOT_PRESENT)
                ab(i + wx + 1) = CTortalorClassGlobal.HiByte(ViewVariableConst.VALUE_NOT_PRESENT)
            Next

        End If


    End Sub

    '
    ' UpdateTextVariable()
    '
    Private Sub UpdateTextVariable()

        ' Here put the result on the proper string

        If CTortalorClassGlobal.BitTest(m_ErrorBit, 4) Then
            ' While error bit 4 is set, every column keeps its last text, and ProcessDataVariable
            ' still updates the counts and events.
            Exit Sub
        End If

        Trace.WriteLine("CRowVariable::UpdateTextVariable()")

        ' module for connection from a single string both (64..65) or both (96..99)
        If CVmuXModule.IsVMU_S(m_ModuleType) Then

            ' Columns run right to left: 6 voltage, 5 current, 4 power, 3 efficiency, 2 string
            ' control, 1 energy. Each reading takes its colour from the matching alarm bit.
            m_TextCol(6) = CodificaTestoValore(m_Voltage, CTortalorClassGlobal.BitTest(m_AlarmBit, 0), "###0.0")
            m_TextCol(5) = CodificaTestoValore(m_Current, CTortalorClassGlobal.BitTest(m_AlarmBit, 1), "#0.00")
            m_TextCol(4) = CodificaTestoValore(m_Potenza, CTortalorClassGlobal.BitTest(m_AlarmBit, 2), "#0.00")
            m_TextCol(3) = CodificaTestoValore(m_EfficienzaStringa, CTortalorClassGlobal.BitTest(m_AlarmBit, 3), "##0.0")

            ' String Control
            m_TextCol(2) = ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_NO_VALUE
            'Se programata stanziale
            If (m_StringControlFunction <> 0) And (m_ControlloStringa <> CShort(ViewVariableConst.VALUE_NOT_PRESENT)) Then

                If m_ControlloStringa > 0 Then

                    m_TextCol(2) = String.Concat(CStr(ViewVariableConst.VARIABLE_ALARM), CTortalorClassGlobal.ResourcesString("tmStringControlStatusAlarm"))

                Else

                    m_TextCol(2) = String.Concat(ViewVariableConst.VARIABLE_NORMAL, CTortalorClassGlobal.ResourcesString("tmStringControlStatusOK"))

                End If

            End If

            m_TextCol(1) = ViewVariableConst.VARIABLE_NORMAL

            If m_EnergiaDC = ViewVariableConst.ENERGY_VALUE_NOT_PRESENT Then
                m_TextCol(1) = m_TextCol(1) & ViewVariableConst.TEXT_NO_VALUE
            Else
                ' The energy is shown in tenths. For example, a raw 12345 appears as "1234.5".
                m_TextCol(1) = m_TextCol(1) & (m_EnergiaDC * 0.1).ToString("####0.0")
            End If

        Else

            ' Digital columns: 1 and 2 are inputs 1 and 2. Type 4 fills 3 and 4 with outputs 1 and
            ' 2, and type 7 fills 3 with input 3 and 4 with output 1. For other types columns 3
            ' and 4 keep their text.
            m_TextCol(1) = GetTextInStatus(1, m_StatusIn1, m_pLinkAlarm.DigInUse(m_ModulePos, 0))
            m_TextCol(2) = GetTextInStatus(2, m_StatusIn2, m_pLinkAlarm.DigInUse(m_ModulePos, 1))

            If m_ModuleType = 4 Then

                m_TextCol(3) = GetTextOutStatus(String.Format(CTortalorClassGlobal.ResourcesString(1828), "1"), m_StatusOut1, m_pLinkAlarm.UseModeDigOut(CShort(m_ModulePos - 1), 0), m_pLinkAlarm.InitialOutState(CShort(m_ModulePos - 1), 0), m_pLinkAlarm.TotalLinkAlarm(CShort(m_ModulePos - 1), 0), m_pLinkAlarm.TotalLinkError(CShort(m_ModulePos - 1), 0))
                m_TextCol(4) = GetTextOutStatus(String.Format(CTortalorClassGlobal.ResourcesString(1828), "2"), m_StatusOut2, m_pLinkAlarm.UseModeDigOut(CShort(m_ModulePos - 1), 1), m_pLinkAlarm.InitialOutState(CShort(m_ModulePos - 1), 1), m_pLinkAlarm.TotalLinkAlarm(CShort(m_ModulePos - 1), 1), m_pLinkAlarm.TotalLinkError(CShort(m_ModulePos - 1), 1))


            ElseIf m_ModuleType = 7 Then

                m_TextCol(3) = GetTextInStatus(3, m_StatusIn3, m_pLinkAlarm.DigInUse(m_ModulePos, 2))
                m_TextCol(4) = GetTextOutStatus(String.Format(CTortalorClassGlobal.ResourcesString(1828), "1"), m_StatusOut1, m_pLinkAlarm.UseModeDigOut(CShort(m_ModulePos - 1), 0), m_pLinkAlarm.InitialOutState(CShort(m_ModulePos - 1), 0), m_pLinkAlarm.TotalLinkAlarm(CShort(m_ModulePos - 1), 0), m_pLinkAlarm.TotalLinkError(CShort(m_ModulePos - 1), 0))

            End If

            m_TextCol(5) = ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_NO_VALUE
            m_TextCol(6) = ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_NO_VALUE

        End If

    End Sub

    '
    '
    Private Function CodificaTestoValore(ByVal Valore As Single, ByVal AlarmStatus As Boolean, ByVal StringFormat As String) As String
        Dim Prefisso As String

        Trace.WriteLine(String.Format("CRowVariable::CodificaTestoValore({0},{1},{2})", Valore, AlarmStatus, StringFormat))

        ' The sentinels are matched by exact Single equality, which holds because CodificaValore
        ' passes them unscaled. Range texts always carry the normal prefix, even when the alarm
        ' bit is set.
        If Valore = CSng(ViewVariableConst.VALUE_NOT_PRESENT) Then
            Return ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_NO_VALUE
        ElseIf Valore = CSng(ViewVariableConst.VALUE_OVER_RANGE) Then
            Return ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_OVER_RANGE
        ElseIf Valore = CSng(ViewVariableConst.VALUE_UNDER_RANGE) Then
            Return ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_UNDER_RANGE
        Else
            If AlarmStatus Then

                Prefisso = ViewVariableConst.VARIABLE_ALARM

            Else

                Prefisso = ViewVariableConst.VARIABLE_NORMAL

            End If

            ' For example, 230.5 with no alarm and format "###0.0" gives the normal prefix
            ' followed by "230.5".
            Return Prefisso & Valore.ToString(StringFormat)

        End If


    End Function

    Private Function GetTextOutStatus(ByVal Label As String, ByVal StatusOut As Integer, ByVal UseDigOut As Integer, ByVal InitialOutState As Integer, ByVal TotalLinkAlarm As Integer, ByVal TotalLinkError As Integer) As String
        Dim mode As String

        Trace.WriteLine("CRowVariable::GetTextOutStatus(...)")

        If StatusOut = CInt(ViewVariableConst.VALUE_NOT_PRESENT) Then
            Return ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_NO_VALUE

        ElseIf UseDigOut <> 1 Then

            ' An output not in use returns the label and state text with no colour prefix and no
            ' link marker.
            Return Label & String.Format(CTortalorClassGlobal.ResourcesString("tmOutStatus", StatusOut), String.Empty)
        Else


            If (TotalLinkAlarm = 0) And (TotalLinkError = 0) Then

                mode = String.Empty

            Else

                ' The marker shows "#" for linked alarms and "+" for linked errors. For example,
                ' both gives "( # + )" and alarms alone give "( # )".
                mode = "( "
                If TotalLinkAlarm > 0 Then
                    mode = mode & "# "
                End If
                If TotalLinkError > 0 Then
                    mode = mode & "+ "
                End If
                mode = mode & ")"

            End If


            If InitialOutState = 1 Then
                ' Flips bit 0 so that the shown state is relative to the configured initial state.
                ' For example, a raw 0 with initial state 1 becomes 1 and is shown with the alarm
                ' prefix. The changed value also picks the tmOutStatus text.
                StatusOut = StatusOut Xor 1
            End If


            If StatusOut = 1 Then
                Return ViewVariableConst.VARIABLE_ALARM & Label & String.Format(CTortalorClassGlobal.ResourcesString("tmOutStatus", StatusOut), mode)
            Else
                Return ViewVariableConst.VARIABLE_NORMAL & Label & String.Format(CTortalorClassGlobal.ResourcesString("tmOutStatus", StatusOut), mode)

            End If

        End If

    End Function

    Private Function GetTextInStatus(ByVal Channel As Integer, ByVal StatusIn As Integer, ByVal DigInUse As Integer) As String
        Dim text As String
        Dim label As String

        Trace.WriteLine("CRowVariable::GetTextInStatus(...)")

        ' The label from resource 1827 is for inputs not in use. Inputs in use switch to resource
        ' 1832 and add the " ( L )" marker.
        label = String.Format(CTortalorClassGlobal.ResourcesString(1827), Channel.ToString("0"))

        If StatusIn = CInt(ViewVariableConst.VALUE_NOT_PRESENT) Then
            Return ViewVariableConst.VARIABLE_NORMAL & ViewVariableConst.TEXT_NO_VALUE
        Else
            If DigInUse = 0 Then

                text = ViewVariableConst.VARIABLE_NORMAL & label & String.Format(CTortalorClassGlobal.ResourcesString("tmInStatus", StatusIn))

            Else

                Dim modeL As String
                modeL = " ( L )"
                label = String.Format(CTortalorClassGlobal.ResourcesString(1832), Channel.ToString("0"))

                ' State 0 pairs with the tmInStatus001 text and a normal prefix. Any other state
                ' pairs with tmInStatus000 and the alarm prefix.
                If StatusIn = 0 Then

                    Return ViewVariableConst.VARIABLE_NORMAL & label & CTortalorClassGlobal.ResourcesString("tmInStatus001") & modeL

                Else
                    Return ViewVariableConst.VARIABLE_ALARM & label & CTortalorClassGlobal.ResourcesString("tmInStatus000") & modeL

                End If

            End If


        End If

        Return text

    End Function

    Public ReadOnly Property ModuleType() As Integer

        Get

            Return m_ModuleType

        End Get

    End Property

    Public ReadOnly Property ModulePos() As Short

        Get

            Return m_ModulePos

        End Get

    End Property

    ''' <summary>
    ''' Valid columns are 0 to 7. Column 0 can be Nothing when the constructor chose no heading, and
    ''' any index outside 0 to 7 throws.
    ''' </summary>
    Default Public ReadOnly Property TextCol(ByVal col As Integer) As String

        Get

            Return m_TextCol(col)

        End Get

    End Property

    Public ReadOnly Property EnergiaDC() As Integer

        Get

            Return m_EnergiaDC

        End Get

    End Property

    Public ReadOnly Property ControlloStringa() As Integer

        Get

            Return m_ControlloStringa

        End Get

    End Property

    Public ReadOnly Property EfficienzaStringa() As Single

        Get

            Return m_EfficienzaStringa

        End Get

    End Property

    Public ReadOnly Property Potenza() As Single

        Get

            Return m_Potenza

        End Get

    End Property

    Public ReadOnly Property Current() As Single

        Get

            Return m_Current

        End Get

    End Property

    Public ReadOnly Property Voltage() As Single

        Get

            Return m_Voltage

        End Get

    End Property

    Public ReadOnly Property StatusIn1() As Integer

        Get

            Return m_StatusIn1

        End Get

    End Property

    Public ReadOnly Property StatusIn2() As Integer

        Get

            Return m_StatusIn2

        End Get

    End Property

    Public ReadOnly Property StatusIn3() As Integer

        Get

            Return m_StatusIn3

        End Get

    End Property

    Public ReadOnly Property StatusOut1() As Integer

        Get

            Return m_StatusOut1

        End Get

    End Property

    Public ReadOnly Property StatusOut2() As Integer

        Get

            Return m_StatusOut2

        End Get

    End Property

    Public ReadOnly Property ErrorBit() As Integer

        Get

            Return m_ErrorBit

        End Get

    End Property

    Public ReadOnly Property TotalError() As Integer

        Get

            Return m_TotalError

        End Get

    End Property


    Public ReadOnly Property TotalAlarm() As Integer

        Get

            Return m_TotalAlarm

        End Get

    End Property

    ''' <summary>
    ''' A nonzero value enables the string-control text in column 2. AzzeraValoriModulo sets it back
    ''' to zero.
    ''' </summary>
    Public WriteOnly Property StringControlFunction() As Short

        Set(ByVal value As Short)

            m_StringControlFunction = value

        End Set

    End Property

End Class
