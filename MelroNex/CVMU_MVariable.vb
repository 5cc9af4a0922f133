''' <summary>
''' Holds the readings of one VMU-M module and the display texts built from them.
''' ProcessDataVariable reads a block starting at index 0 of the array and scales its words through
''' CodificaValore. It then remaps the status word into private error and alarm masks and counts
''' their set bits. It raises ErrorChanged or AlarmChanged when a count differs from the previous
''' one, then rebuilds the texts through UpdateTextVariable. AzzeraValoriModulo sets every reading
''' back to its not-present marker, and AzzeraVariableMemory writes the same markers into a raw
''' block so a later parse decodes it as empty. The Text properties reflect the last reset or parse,
''' not later changes to UnitaIngFormat.
''' </summary>
Public Class CVMU_MVariable
    Public Event AlarmChanged(ByVal OldTotalAlarm As Integer, ByVal NewTotalAlarm As Integer)
    Public Event ErrorChanged(ByVal OldTotalError As Integer, ByVal NewTotalError As Integer)


    ''' <summary>
    ''' Display unit selector: UpdateTextVariable uses the centigrade temperature label when this is
    ''' 0 and the Fahrenheit label for any other value.
    ''' </summary>
    Private m_UnitaIngFormat As Short
    Private m_BOSEfficiency As Single
    Private m_ACEnergyValue As Integer
    Private m_TempCh1 As Single
    Private m_TempCh2 As Single
    ''' <summary>
    ''' Raw word from bytes 10-11, kept unscaled; UpdateTextVariable compares it with
    ''' VALUE_NOT_PRESENT to decide whether TextDigInput shows a number.
    ''' </summary>
    Private m_StatusDigInput As Integer

    'Errores/Alarmas
    Private m_ErrorBit As Integer
    ''' <summary>
    ''' Bits 0-2 flag alarms for TempCh1, TempCh2 and BOSEfficiency in that order, and they pick the
    ''' VARIABLE_ALARM prefix for the matching text.
    ''' </summary>
    Private m_AlarmBit As Integer
    ''' <summary>
    ''' Counts of set bits in the two masks, kept between parses so ProcessDataVariable can tell
    ''' whether they changed.
    ''' </summary>
    Private m_TotalError As Integer
    Private m_TotalAlarm As Integer

    'Texto a mostrar
    Private m_TextBOSEfficiency As String
    ''' <summary>
    ''' Each text is a prefix constant (VARIABLE_DEFAULT, VARIABLE_ALARM or VARIABLE_NORMAL)
    ''' followed by a formatted value or by a no-value or range text.
    ''' </summary>
    Private m_TextACEnergyValue As String
    Private m_TextTempCh1 As String
    Private m_TextTempCh2 As String
    Private m_TextDigInput As String

    Public Sub New()
        'Azzero i valori del modulo
        Call Me.AzzeraValoriModulo()
    End Sub

    'azzera i valori di questa istanza delle variabili
    Public Sub AzzeraValoriModulo()
        ' Totals are zeroed here without raising ErrorChanged or AlarmChanged, so listeners are
        ' not told that the counts dropped.
        m_ErrorBit = 0
        m_AlarmBit = 0
        m_TotalError = 0
        m_TotalAlarm = 0
        m_BOSEfficiency = ViewVariableConst.VALUE_NOT_PRESENT
        ' Energy is checked against its own marker, ENERGY_VALUE_NOT_PRESENT, here, in
        ' UpdateTextVariable and in AzzeraVariableMemory.
        m_ACEnergyValue = ViewVariableConst.ENERGY_VALUE_NOT_PRESENT
        m_TempCh1 = ViewVariableConst.VALUE_NOT_PRESENT
        m_TempCh2 = ViewVariableConst.VALUE_NOT_PRESENT
        m_StatusDigInput = ViewVariableConst.VALUE_NOT_PRESENT
        'Carico le variabili di testo
        Me.UpdateTextVariable()
    End Sub

    ''' <summary>
    ''' Expects ab to hold the block at index 0: 2-3 status word, 4-5 TempCh1, 6-7 TempCh2, 8-9
    ''' BOSEfficiency, 10-11 digital input status, 12-15 energy as a 32-bit integer. An array
    ''' shorter than 16 bytes throws partway through, after the totals have been zeroed.
    ''' </summary>
    Public Sub ProcessDataVariable(ByVal ab() As Byte)

        Trace.WriteLine("CVMU_MVariable::ProcessDataVariable()")

        Dim i As Integer = 0
        Dim Errori As Integer
        Dim Alarme As Integer
        ' The old totals are saved before the counters are zeroed, so the comparison at the end
        ' can pass both the previous and the new count to the events.
        Dim OldTotalError As Integer = Me.m_TotalError
        Me.m_TotalError = 0
        Dim OldTotalAlarm As Integer = Me.m_TotalAlarm
        Me.m_TotalAlarm = 0
        Me.m_ErrorBit = 0
        Me.m_AlarmBit = 0

        'Elaboro i valori ricevuti ReadVariables
        Errori = MakeShort(ab(2), ab(3))

        ' Example: raw word 253 with factor 0.1 gives 25.3; the three marker words come back
        ' unscaled.
        m_TempCh1 = CodificaValore(ab(4), ab(5), 0.1F)
        m_TempCh2 = CodificaValore(ab(6), ab(7), 0.1F)

        m_StatusDigInput = MakeShort(ab(10), ab(11))
        m_BOSEfficiency = CodificaValore(ab(8), ab(9), 0.1F)
        ' BitConverter reads the four bytes in the machine's byte order; the raw count is stored
        ' and is scaled by 0.1 only when it is turned into text.
        m_ACEnergyValue = System.BitConverter.ToInt32(ab, 12)

        'VMUM_CH1
        'VMUM_CH2
        'VMUM_INV1TEMP
        'VMUM_INV2TEMP
        m_ErrorBit = BitCopy(m_ErrorBit, 0, BitTest(Errori, 2))
        m_ErrorBit = BitCopy(m_ErrorBit, 0, BitTest(Errori, 2))
        ' Status bits 2-6 land on error positions 0-4, bits 0-1 on positions 5-6 and bit 12 on
        ' position 7, so m_ErrorBit's layout differs from the device word.
        m_ErrorBit = BitCopy(m_ErrorBit, 1, BitTest(Errori, 3))
        m_ErrorBit = BitCopy(m_ErrorBit, 2, BitTest(Errori, 4))
        m_ErrorBit = BitCopy(m_ErrorBit, 3, BitTest(Errori, 5))
        m_ErrorBit = BitCopy(m_ErrorBit, 4, BitTest(Errori, 6))

        'VMUM_GRIDFREQ
        'VMUM_AC_VOLTAGE
        m_ErrorBit = BitCopy(m_ErrorBit, 5, BitTest(Errori, 0))
        m_ErrorBit = BitCopy(m_ErrorBit, 6, BitTest(Errori, 1))

        'VMUM_FAN
        m_ErrorBit = BitCopy(m_ErrorBit, 7, BitTest(Errori, 12))

        'VMUM_ALARM1
        'VMUM_ALARM2
        'VMUM_ALARM3
        m_AlarmBit = BitCopy(m_AlarmBit, 0, BitTest(Errori, 7))
        ' Status bits 7-9 become alarm bits 0-2; the remaining status bits are not copied into
        ' either mask.
        m_AlarmBit = BitCopy(m_AlarmBit, 1, BitTest(Errori, 8))
        m_AlarmBit = BitCopy(m_AlarmBit, 2, BitTest(Errori, 9))

        'Parte aggiunta calcolo alarm totali e complessivi
        For j As Integer = 0 To 15
            ' Counts the set bits in positions 0-15. Example: a status word with bits 0 and 12 set
            ' maps to error positions 5 and 7, giving TotalError 2.
            If BitTest(m_ErrorBit, j) Then Me.m_TotalError += 1
            If BitTest(m_AlarmBit, j) Then Me.m_TotalAlarm += 1
        Next

        'Devo informare dei cambiamenti dei valori Errori/Alarmi?
        If (Me.m_TotalError <> OldTotalError) Then _
            RaiseEvent ErrorChanged(OldTotalError, Me.m_TotalError)
        ' Both events fire before UpdateTextVariable, so a handler that reads the Text properties
        ' still sees the previous texts.
        If (Me.m_TotalAlarm <> OldTotalAlarm) Then _
            RaiseEvent AlarmChanged(OldTotalAlarm, Me.m_TotalAlarm)

        'Carico le variabili di testo
        Me.UpdateTextVariable()

    End Sub

    'Codica il valori letto ad oggetto CVMU
    Private Function CodificaValore(ByVal bb As Byte, ByVal bh As Byte, ByVal Moltiplicatore As Single) As Single
        ' The three marker values come back unchanged so that CodificaTestoValore can still match
        ' them after conversion to Single; every other word is multiplied by the factor.
        Trace.WriteLine(String.Format("CVMU_MVariable::CodificaValore({0},{1},{2}", bb, bh, Moltiplicatore))
        Dim i As Integer = MakeShort(bb, bh)
        If i = ViewVariableConst.VALUE_NOT_PRESENT Or i = ViewVariableConst.VALUE_OVER_RANGE Or i = ViewVariableConst.VALUE_UNDER_RANGE Then
            Return i
        Else
            Return i * Moltiplicatore
        End If
    End Function

    'Azzera le variabili sull area di memoria dei valori del modulo
    Public Sub AzzeraVariableMemory(ByVal ab() As Byte)
        'Formatto l'informazione che deve essere settata.
        ab(0) = LoByte(VMModules.iModVMUM)
        ab(1) = 0
        ab(2) = 0
        ab(3) = 0
        'Azzero le variabili
        Dim i As Integer
        ' Four words at 4-11 get the not-present marker split into low and high byte, then bytes
        ' 12-15 get the energy marker, matching how ProcessDataVariable reads them back.
        For i = 4 To 11 Step 2
            ab(i) = LoByte(ViewVariableConst.VALUE_NOT_PRESENT)
            ab(i + 1) = HiByte(ViewVariableConst.VALUE_NOT_PRESENT)
        Next
        ' valori di DWORD
        System.Array.Copy(System.BitConverter.GetBytes(ViewVariableConst.ENERGY_VALUE_NOT_PRESENT), 0, ab, 12, 4)

    End Sub

    'Aggiorna le variabili testo
    Private Sub UpdateTextVariable()

        ' Rebuilds every text from the current fields; only AzzeraValoriModulo and
        ' ProcessDataVariable call it, and the UnitaIngFormat setter does not.
        Trace.WriteLine("CVMU_MVariable::UpdateTextVariable()")

        'temperature
        Dim s As String
        s = ResourcesString("tmUITemperaturaFahrenheit")
        If m_UnitaIngFormat = 0 Then s = ResourcesString("tmUITemperaturaCentigradi")

        ' Alarm bits 0 and 1 choose the alarm prefix, and the trailing space in the format
        ' separates number and unit, e.g. 25.3 becomes "25.3 " followed by the label.
        m_TextTempCh1 = CodificaTestoValore(m_TempCh1, BitTest(m_AlarmBit, 0), "##0.0 ", s)
        m_TextTempCh2 = CodificaTestoValore(m_TempCh2, BitTest(m_AlarmBit, 1), "##0.0 ", s)

        'efficenza
        m_TextBOSEfficiency = CodificaTestoValore(m_BOSEfficiency, BitTest(m_AlarmBit, 2), "##0.0", "%")

        ' Starts from the no-value text and replaces it only when a status word other than the
        ' marker was read; the status number is passed to the tmInStatus resource.
        m_TextDigInput = ViewVariableConst.VARIABLE_DEFAULT & ViewVariableConst.TEXT_NO_VALUE

        If Me.m_StatusDigInput <> ViewVariableConst.VALUE_NOT_PRESENT Then
            m_TextDigInput = ViewVariableConst.VARIABLE_DEFAULT & ResourcesString("tmInStatus", Me.m_StatusDigInput)
        End If

        If (m_ACEnergyValue = ViewVariableConst.ENERGY_VALUE_NOT_PRESENT) Then
            Me.m_TextACEnergyValue = ViewVariableConst.VARIABLE_NORMAL + ViewVariableConst.TEXT_NO_VALUE
        Else
            ' Example: raw energy 12345 is shown as 1234.5.
            Me.m_TextACEnergyValue = ViewVariableConst.VARIABLE_NORMAL + (Me.m_ACEnergyValue * 0.1).ToString("####0.0")
        End If

    End Sub

    ''' <summary>
    ''' Marker checks come first, so a marker value is never formatted as a number and never gets
    ''' the alarm prefix; only real readings reach the alarm test.
    ''' </summary>
    Private Function CodificaTestoValore(ByVal Valore As Single, ByVal AlarmStatus As Boolean, ByVal StringFormat As String, ByVal ui As String) As String
        Trace.WriteLine(String.Format("CVMU_MVariable::CodificaTestoValore({0},{1},{2},{3})", Valore, AlarmStatus, StringFormat, ui))
        If Valore = ViewVariableConst.VALUE_NOT_PRESENT Then
            Return ViewVariableConst.VARIABLE_DEFAULT & ViewVariableConst.TEXT_NO_VALUE
        ElseIf Valore = ViewVariableConst.VALUE_OVER_RANGE Then
            Return ViewVariableConst.VARIABLE_DEFAULT & ViewVariableConst.TEXT_OVER_RANGE
        ElseIf Valore = ViewVariableConst.VALUE_UNDER_RANGE Then
            Return ViewVariableConst.VARIABLE_DEFAULT & ViewVariableConst.TEXT_UNDER_RANGE
        ElseIf AlarmStatus Then
            Return ViewVariableConst.VARIABLE_ALARM & Valore.ToString(StringFormat) & ui
        Else
            Return ViewVariableConst.VARIABLE_DEFAULT & Valore.ToString(StringFormat) & ui
        End If
    End Function

#Region "Property"


    ''' <summary>
    ''' Setting this does not refresh the texts; the new unit shows up at the next
    ''' AzzeraValoriModulo or ProcessDataVariable call.
    ''' </summary>
    Public Property UnitaIngFormat() As Short
        Get
            Return Me.m_UnitaIngFormat
        End Get
        Set(ByVal Value As Short)
            Me.m_UnitaIngFormat = Value
        End Set
    End Property


    ReadOnly Property BOSEfficiency() As Single
        Get
            Return Me.m_BOSEfficiency
        End Get
    End Property

    ReadOnly Property ACEnergyValue() As Integer
        Get
            Return Me.m_ACEnergyValue
        End Get
    End Property

    ReadOnly Property TempCh1() As Single
        Get
            Return Me.m_TempCh1
        End Get
    End Property

    ReadOnly Property TempCh2() As Single
        Get
            Return Me.m_TempCh2
        End Get
    End Property

    ''' <summary>
    ''' Exposes the remapped mask rather than the raw status word; the alarm mask has no public
    ''' accessor.
    ''' </summary>
    Public ReadOnly Property ErrorBit() As Integer
        Get
            Return Me.m_ErrorBit
        End Get
    End Property

    Public ReadOnly Property TextBOSEfficiency() As String
        Get
            Return Me.m_TextBOSEfficiency
        End Get
    End Property


    Public ReadOnly Property TextACEnergyValue() As String
        Get
            Return Me.m_TextACEnergyValue
        End Get
    End Property

    Public ReadOnly Property TextTempCh1() As String
        Get
            Return Me.m_TextTempCh1
        End Get
    End Property

    Public ReadOnly Property TextTempCh2() As String
        Get
            Return Me.m_TextTempCh2
        End Get
    End Property

    Public ReadOnly Property TextDigInput() As String
        Get
            Return Me.m_TextDigInput
        End Get
    End Property

    ''' <summary>
    ''' Captions are read from resources on every access instead of being stored.
    ''' </summary>
    ReadOnly Property Caption() As String
        Get
            Return ResourcesString(1807)
        End Get
    End Property

    ReadOnly Property CaptionErrorStatus() As String
        Get
            Return ResourcesString(1808)
        End Get
    End Property

    ReadOnly Property CaptionTempCh1() As String
        Get
            Return ResourcesString(1809)
        End Get
    End Property

    ReadOnly Property CaptionTempCh2() As String
        Get
            Return ResourcesString(1810)
        End Get
    End Property

    ReadOnly Property CaptionDigInput() As String
        Get
            Return ResourcesString(1834)
        End Get
    End Property

    Public ReadOnly Property TotalError() As Integer
        Get
            Return Me.m_TotalError
        End Get
    End Property

    Public ReadOnly Property TotalAlarm() As Integer
        Get
            Return Me.m_TotalAlarm
        End Get
    End Property

#End Region

End Class
