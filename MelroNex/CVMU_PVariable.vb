''' <summary>
''' Holds the readings of one VMU-P module, found at slot ModulePos within a byte array of
''' consecutive module blocks, together with the display texts built from them. While ModulePos is
''' -1, ProcessDataVariable and AzzeraVariableMemory return without touching anything.
''' ProcessDataVariable finds the block at N_BYTE_PER_MODULO times the slot, scales four words and
''' remaps the status word into error and alarm masks. It then raises change events for the totals
''' and rebuilds the texts. Assigning ModulePos rebuilds Caption, the only caption that is stored
''' rather than read from resources on each access.
''' </summary>
Public Class CVMU_PVariable
    Public Event AlarmChanged(ByVal OldTotalAlarm As Integer, ByVal NewTotalAlarm As Integer)
    Public Event ErrorChanged(ByVal OldTotalError As Integer, ByVal NewTotalError As Integer)
    ''' <summary>
    ''' A value of -1 marks a module with no slot; the constructor sets it again before the reset.
    ''' </summary>
    Dim m_ModulePos As Short = -1

    ''' <summary>
    ''' UpdateTextVariable uses the second resource key of each unit pair when this is 0 and the
    ''' first key for any other value.
    ''' </summary>
    Private m_UnitaIngFormat As Short
    'ModulePV
    Private m_TempModulePV As Single
    'Air
    Private m_TempAir As Single
    Private m_SolarIrradiation As Single
    Private m_WindSpeed As Single

    'Errores/Alarmas
    Private m_ErrorBit As Integer
    ''' <summary>
    ''' Bits 0-3 flag alarms for module temperature, air temperature, irradiation and wind speed, in
    ''' that order.
    ''' </summary>
    Private m_AlarmBit As Integer
    Private m_TotalError As Integer
    Private m_TotalAlarm As Integer

    'Texto a mostrar
    Private m_TextTempModulePV As String
    Private m_TextTempAir As String
    Private m_TextSolarIrradiation As String
    Private m_TextWindSpeed As String
    ''' <summary>
    ''' Only SetCaptionVMU_P writes this, so Caption stays Nothing until ModulePos is assigned.
    ''' </summary>
    Private m_Caption As String

    Public Sub New()
        m_ModulePos = -1
        'Azzero i valori del modulo
        Me.AzzeraValoriModulo()
    End Sub

    Public Sub AzzeraValoriModulo()
        ' With m_ErrorBit cleared here, the error-position-6 guard in UpdateTextVariable lets the
        ' texts be rebuilt at the end of the reset.
        m_ErrorBit = 0
        m_AlarmBit = 0
        m_TotalError = 0
        m_TotalAlarm = 0
        m_TempModulePV = ViewVariableConst.VALUE_NOT_PRESENT
        m_TempAir = ViewVariableConst.VALUE_NOT_PRESENT
        m_SolarIrradiation = ViewVariableConst.VALUE_NOT_PRESENT
        m_WindSpeed = ViewVariableConst.VALUE_NOT_PRESENT
        'Carico le variabili di testo
        Me.UpdateTextVariable()
    End Sub

    'Sub che processa i dati del modulo VMU P alla sua pos. nell'array.
    Public Sub ProcessDataVariable(ByVal ab() As Byte)

        ' A module with no slot skips parsing entirely, so its readings, totals and texts stay
        ' unchanged.
        If m_ModulePos = -1 Then Exit Sub

        ' The block offset b is N_BYTE_PER_MODULO times the slot, so for slot 2 the status word is
        ' at 2*N_BYTE_PER_MODULO+2. The byte at b must identify a VMU-P module, and Trace.Assert
        ' reports it when it does not.
        Trace.WriteLine("CVMU_PVariable::ProcessDataVariable()")

        'Byte Pos del modulo dalla pos.
        Dim b As Integer = ViewVariableConst.N_BYTE_PER_MODULO * m_ModulePos

        'Controllo se il modulo è un VMU_P
        Trace.Assert(CVmuXModule.IsVMU_P(ab(b)), String.Format("Il modulo nella pos. {0} non è un VMU-P!!", m_ModulePos))

        Dim Errori As Integer
        Dim Alarme As Integer
        ' The previous totals are saved before being zeroed, for the comparison that decides
        ' whether to raise the events.
        Dim OldTotalError As Integer = Me.m_TotalError
        Me.m_TotalError = 0
        Dim OldTotalAlarm As Integer = Me.m_TotalAlarm
        Me.m_TotalAlarm = 0
        Me.m_ErrorBit = 0
        Me.m_AlarmBit = 0

        ' Block layout: b+2..b+3 status word, then four words at b+4, b+6, b+8 and b+10.
        Errori = MakeShort(ab(b + 2), ab(b + 3))

        m_TempModulePV = CodificaValore(ab(b + 4), ab(b + 5), 0.1F)
        m_TempAir = CodificaValore(ab(b + 6), ab(b + 7), 0.1F)
        ' Irradiation uses factor 1, so raw 850 stays 850, while the other three words are scaled
        ' by 0.1 (raw 153 gives 15.3).
        m_SolarIrradiation = CodificaValore(ab(b + 8), ab(b + 9), 1F)
        m_WindSpeed = CodificaValore(ab(b + 10), ab(b + 11), 0.1F)

        'Nuova codifica errori
        m_ErrorBit = BitCopy(m_ErrorBit, 0, BitTest(Errori, 0))
        ' Status bit 0 goes to error position 0, bit 5 to position 1, bits 1-4 to positions 2-5
        ' and bit 10 to position 6.
        m_ErrorBit = BitCopy(m_ErrorBit, 1, BitTest(Errori, 5))

        m_ErrorBit = BitCopy(m_ErrorBit, 2, BitTest(Errori, 1))
        m_ErrorBit = BitCopy(m_ErrorBit, 3, BitTest(Errori, 2))
        m_ErrorBit = BitCopy(m_ErrorBit, 4, BitTest(Errori, 3))
        m_ErrorBit = BitCopy(m_ErrorBit, 5, BitTest(Errori, 4))
        ' Error position 6 is also the guard checked at the start of UpdateTextVariable.
        m_ErrorBit = BitCopy(m_ErrorBit, 6, BitTest(Errori, 10))

        'VMUP_ALARM1
        'VMUP_ALARM2
        'VMUP_ALARM3
        'VMUP_ALARM4
        m_AlarmBit = BitCopy(m_AlarmBit, 0, BitTest(Errori, 6))
        ' Status bits 6-9 become alarm bits 0-3.
        m_AlarmBit = BitCopy(m_AlarmBit, 1, BitTest(Errori, 7))
        m_AlarmBit = BitCopy(m_AlarmBit, 2, BitTest(Errori, 8))
        m_AlarmBit = BitCopy(m_AlarmBit, 3, BitTest(Errori, 9))

        'Parte aggiunta calcolo alarm totali e complessivi
        For j As Integer = 0 To 15
            ' Example: a status word with bits 5 and 6 set gives error position 1 and alarm
            ' position 0, so TotalError and TotalAlarm both become 1.
            If BitTest(m_ErrorBit, j) Then Me.m_TotalError += 1
            If BitTest(m_AlarmBit, j) Then Me.m_TotalAlarm += 1
        Next

        'Devo informare dei cambiamenti dei valori Errori/Alarmi?
        If (Me.m_TotalError <> OldTotalError) Then _
            RaiseEvent ErrorChanged(OldTotalError, Me.m_TotalError)
        ' Both events fire before the texts are rebuilt, so handlers still read the previous
        ' texts.
        If (Me.m_TotalAlarm <> OldTotalAlarm) Then _
            RaiseEvent AlarmChanged(OldTotalAlarm, Me.m_TotalAlarm)

        'Carico le variabili di testo
        Me.UpdateTextVariable()

    End Sub

    'Codica il valori letto ad oggetto CVMU
    Private Function CodificaValore(ByVal bb As Byte, ByVal bh As Byte, ByVal Moltiplicatore As Single) As Single
        ' Marker words come back unscaled so that CodificaTestoValore can match them; any other
        ' word is multiplied by the factor.
        Trace.WriteLine(String.Format("CVMU_PVariable::CodificaValore({0},{1},{2})", bb, bh, Moltiplicatore))
        Dim i As Integer = MakeShort(bb, bh)
        If i = ViewVariableConst.VALUE_NOT_PRESENT Or i = ViewVariableConst.VALUE_OVER_RANGE Or i = ViewVariableConst.VALUE_UNDER_RANGE Then
            Return i
        Else
            Return i * Moltiplicatore
        End If
    End Function

    'Azzera le variabili sull area di memoria dei valori del modulo
    Public Sub AzzeraVariableMemory(ByVal ab() As Byte)

        ' Does nothing for a module with no slot; otherwise the array must reach at least index
        ' b+15.
        If m_ModulePos = -1 Then Exit Sub

        'Byte Pos del modulo dalla pos.
        Dim b As Integer = ViewVariableConst.N_BYTE_PER_MODULO * m_ModulePos

        'Formatto l'informazione che deve essere settata. VMU_P
        ab(b) = VMModules.iModSmall.iMod_VMU_P
        ' Byte b gets the VMU-P code, which is the byte the assertion in ProcessDataVariable
        ' checks, and bytes b+1..b+3 are cleared so no error or alarm bit is set.
        ab(b + 1) = 0
        ab(b + 2) = 0
        ab(b + 3) = 0
        'Azzero le variabili
        Dim i As Integer
        ' Six words at b+4..b+15 get the not-present marker; ProcessDataVariable reads only the
        ' first four of them.
        For i = 4 To 15 Step 2
            ab(b + i) = LoByte(ViewVariableConst.VALUE_NOT_PRESENT)
            ab(b + i + 1) = HiByte(ViewVariableConst.VALUE_NOT_PRESENT)
        Next

    End Sub

    'Aggiorna le variabili testo
    Private Sub UpdateTextVariable()
        ' While error position 6 (status bit 10) is set, the texts are not rebuilt and keep the
        ' values from the last update.
        If BitTest(m_ErrorBit, 6) Then
            Exit Sub
        End If

        Trace.WriteLine("CVMU_PVariable::UpdateTextVariable()")

        'temperature
        Dim s As String
        ' Each quantity picks its own unit label from a resource pair before its text is built.
        s = ResourcesString("tmUITemperaturaFahrenheit")
        If m_UnitaIngFormat = 0 Then s = ResourcesString("tmUITemperaturaCentigradi")

        m_TextTempModulePV = CodificaTestoValore(m_TempModulePV, BitTest(m_AlarmBit, 0), "##0.0 ", s)
        m_TextTempAir = CodificaTestoValore(m_TempAir, BitTest(m_AlarmBit, 1), "##0.0 ", s)
        s = ResourcesString("tmWFeet2")
        If m_UnitaIngFormat = 0 Then s = ResourcesString("tmWMetri2")
        ' Irradiation is formatted with no decimals, e.g. 850 becomes "850 " followed by the unit
        ' label.
        m_TextSolarIrradiation = CodificaTestoValore(m_SolarIrradiation, BitTest(m_AlarmBit, 2), "###0 ", s)
        s = ResourcesString("tmFeetSecondo")
        If m_UnitaIngFormat = 0 Then s = ResourcesString("tmMetriSecondo")
        m_TextWindSpeed = CodificaTestoValore(m_WindSpeed, BitTest(m_AlarmBit, 3), "##0.0 ", s)

    End Sub

    ''' <summary>
    ''' Marker values are tested first, so they never get the alarm prefix or a unit.
    ''' </summary>
    Private Function CodificaTestoValore(ByVal Valore As Single, ByVal AlarmStatus As Boolean, ByVal StringFormat As String, ByVal ui As String) As String
        Trace.WriteLine(String.Format("CVMU_PVariable::CodificaTestoValore({0},{1},{2},{3})", Valore, AlarmStatus, StringFormat, ui))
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

    ''' <summary>
    ''' With no slot, the caption is formatted with resource 1812; otherwise with the slot number,
    ''' e.g. slot 3 gives "3".
    ''' </summary>
    Private Sub SetCaptionVMU_P()
        If m_ModulePos = -1 Then
            m_Caption = String.Format(ResourcesString(1811), ResourcesString(1812))
        Else
            m_Caption = String.Format(ResourcesString(1811), m_ModulePos.ToString("#0"))
        End If
    End Sub

#Region "Property"

    ''' <summary>
    ''' Changing this leaves the existing texts as they are until the next reset or parse.
    ''' </summary>
    Public Property UnitaIngFormat() As Short
        Get
            Return Me.m_UnitaIngFormat
        End Get
        Set(ByVal Value As Short)
            Me.m_UnitaIngFormat = Value
        End Set
    End Property

    ReadOnly Property TempModulePV() As Single
        Get
            Return Me.m_TempModulePV
        End Get
    End Property

    ReadOnly Property TempAir() As Single
        Get
            Return Me.m_TempAir
        End Get
    End Property

    ReadOnly Property SolarIrradiation() As Single
        Get
            Return Me.m_SolarIrradiation
        End Get
    End Property

    ReadOnly Property WindSpeed() As Single
        Get
            Return Me.m_WindSpeed
        End Get
    End Property

    ''' <summary>
    ''' Only this remapped error mask is exposed; the alarm mask has no public accessor.
    ''' </summary>
    Public ReadOnly Property ErrorBit() As Integer
        Get
            Return Me.m_ErrorBit
        End Get
    End Property

    Public ReadOnly Property TextTempModulePV() As String
        Get
            Return Me.m_TextTempModulePV
        End Get
    End Property

    Public ReadOnly Property TextTempAir() As String
        Get
            Return Me.m_TextTempAir
        End Get
    End Property

    Public ReadOnly Property TextSolarIrradiation() As String
        Get
            Return Me.m_TextSolarIrradiation
        End Get
    End Property

    Public ReadOnly Property TextWindSpeed() As String
        Get
            Return Me.m_TextWindSpeed
        End Get
    End Property

    Public ReadOnly Property Caption() As String
        Get
            Return Me.m_Caption
        End Get
    End Property

    ReadOnly Property CaptionErrorStatus() As String
        Get
            Return ResourcesString(1808)
        End Get
    End Property

    ReadOnly Property CaptionTempModulePV() As String
        Get
            Return ResourcesString(1813)
        End Get
    End Property

    ReadOnly Property CaptionTempAir() As String
        Get
            Return ResourcesString(1814)
        End Get
    End Property

    ReadOnly Property CaptionSolarIrradiation() As String
        Get
            Return ResourcesString(1815)
        End Get
    End Property

    ReadOnly Property CaptionWindSpeed() As String
        Get
            Return ResourcesString(1816)
        End Get
    End Property

    ''' <summary>
    ''' Setting the slot rebuilds Caption, but it does not reset or reparse the module's readings.
    ''' </summary>
    Public Property ModulePos() As Short
        Get
            Return Me.m_ModulePos
        End Get
        Set(ByVal Value As Short)
            Me.m_ModulePos = Value
            Me.SetCaptionVMU_P()
        End Set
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
