''' <summary>
''' Gestione dati VMU P/P2
''' </summary>
Public Class CVmuPParameter
    Inherits CDataWizardBaseLinkAlarm
    Implements IMemoryMap

#Region "Dati Memorizzati in Locale"
    ''' <summary>
    ''' Probe selection. 0 hides the temperature-type row in GetTableToPrint, 1 prints alarm channel
    ''' 0, 2 prints channel 1, and 3 prints both. The database column holds 3 minus this value,
    ''' while the memory map holds it unchanged.
    ''' </summary>
    Private m_ProbeConnect As Short
    Private m_ProbeTempType As Short
    ''' <summary>
    ''' Printed in tenths of Hz, so 505 prints as "50.5". GetPVPRef also uses it as a divisor.
    ''' </summary>
    Private m_SignalWindSpeed As Short
    ''' <summary>
    ''' Declared Integer, unlike its neighbours. SaveData and LoadData keep the full value, but
    ''' FillMap writes only two bytes of it and GetMap reads them back as a 16-bit value.
    ''' </summary>
    Private m_ScaleWindSpeed As Integer
    ''' <summary>
    ''' The printed unit depends on ModuleType: tenths of mV for type 3, hundredths of mA for type
    ''' 8.
    ''' </summary>
    Private m_MinElectricScale As Short
    Private m_MaxElectricScale As Short
    ''' <summary>
    ''' Printed through CScale.ConvValueToString with the decimals and unit that
    ''' GetParameterForSetPoint returns for measure type 2.
    ''' </summary>
    Private m_MinMeasureScale As Short
    Private m_MaxMeasureScale As Short
    ''' <summary>
    ''' Four alarm channels, indexes 0 to 3. Channel i sits at memory-map byte 20+8*i and at
    ''' database columns m_Base(10+4*i) to m_Base(13+4*i) in hex. The same layout holds for the
    ''' SetPoint1, SetPoint2 and Delay arrays.
    ''' </summary>
    Private m_AlarmLink(3) As Short
    Private m_SetPoint1(3) As Short
    Private m_SetPoint2(3) As Short
    Private m_Delay(3) As Short
    ''' <summary>
    ''' Two entries. Each is kept as a single byte both in database column m_Base1A (low byte, high
    ''' byte) and in memory-map bytes 52 and 53.
    ''' </summary>
    Private m_AlarmLinkModuleError(1) As Short
#End Region

#Region "Costruttore"
    ''' <summary>
    ''' This constructor and the next one leave the three memory maps Nothing. Add, FillMap and
    ''' GetMap need an instance made by the (modulePos, moduleType) constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New("CVmuPParameter")
        'Creo un oggetto vuoto
        InitClass()
    End Sub

    Public Sub New(ByVal className As String)
        MyBase.New(className)
        'Creo un oggetto vuoto
        InitClass()
    End Sub

    ''' <summary>
    ''' Field initializers run before this body, so the assignments here replace the 0 and 3
    ''' defaults. ModuloPos must be set before InitMemoryMap, because every map address is derived
    ''' from it.
    ''' </summary>
    Public Sub New(ByVal modulePos As Short, ByVal moduleType As Short)
        MyBase.New("CVmuPParameter")
        m_ModuloPos = modulePos
        m_ModuleType = moduleType
        InitClass()
        InitMemoryMap()
    End Sub

    Private Sub InitClass()
        CaricaDefaultValue()
    End Sub

#End Region

#Region "Caricamento e gestione valori di default"
    ''' <summary>
    ''' The values here are the same fallbacks LoadData passes to GetValue. A missing profile key
    ''' therefore yields the same state as a fresh object. LoadDataFromDBInstr also calls this when
    ''' the stored module type differs.
    ''' </summary>
    Private Sub CaricaDefaultValue()
        m_ProbeConnect = 3
        m_ProbeTempType = 0
        m_SignalWindSpeed = 0
        m_ScaleWindSpeed = 1
        m_MinElectricScale = 0
        m_MaxElectricScale = 0
        m_MinMeasureScale = 0
        m_MaxMeasureScale = 0
        For i As Int32 = 0 To 3
            m_AlarmLink(i) = 0
            m_SetPoint1(i) = 0
            m_SetPoint2(i) = 0
            m_Delay(i) = 0
        Next
        For i As Int32 = 0 To 1
            m_AlarmLinkModuleError(i) = 0
        Next
    End Sub
#End Region

#Region " Properties dei singoli parametri"
    Public Property ProbeConnect() As Short
        Get
            Return m_ProbeConnect
        End Get
        Set(ByVal value As Short)
            m_ProbeConnect = value
        End Set
    End Property

    Public Property ProbeTempType() As Short
        Get
            Return m_ProbeTempType
        End Get
        Set(ByVal value As Short)
            m_ProbeTempType = value
        End Set
    End Property

    Public Property SignalWindSpeed() As Short
        Get
            Return m_SignalWindSpeed
        End Get
        Set(ByVal value As Short)
            m_SignalWindSpeed = value
        End Set
    End Property

    Public Property ScaleWindSpeed() As Int32
        Get
            Return m_ScaleWindSpeed
        End Get
        Set(ByVal value As Int32)
            m_ScaleWindSpeed = value
        End Set
    End Property

    Public Property MinElectricScale() As Short
        Get
            Return m_MinElectricScale
        End Get
        Set(ByVal value As Short)
            m_MinElectricScale = value
        End Set
    End Property

    Public Property MaxElectricScale() As Short
        Get
            Return m_MaxElectricScale
        End Get
        Set(ByVal value As Short)
            m_MaxElectricScale = value
        End Set
    End Property

    Public Property MinMeasureScale() As Short
        Get
            Return m_MinMeasureScale
        End Get
        Set(ByVal value As Short)
            m_MinMeasureScale = value
        End Set
    End Property

    Public Property MaxMeasureScale() As Short
        Get
            Return m_MaxMeasureScale
        End Get
        Set(ByVal value As Short)
            m_MaxMeasureScale = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Default property, so Me(i) in the database methods reads or writes
    ''' m_AlarmLink(i). An index outside 0 to 3 throws IndexOutOfRangeException, as it does for the
    ''' other indexed properties.
    ''' </summary>
    Default Public Property AlarmLink(ByVal index As Int32) As Short
        Get
            Return m_AlarmLink(index)
        End Get
        Set(ByVal value As Short)
            m_AlarmLink(index) = value
        End Set
    End Property

    Public Property SetPoint1(ByVal index As Int32) As Short
        Get
            Return m_SetPoint1(index)
        End Get
        Set(ByVal value As Short)
            m_SetPoint1(index) = value
        End Set
    End Property

    Public Property SetPoint2(ByVal index As Int32) As Short
        Get
            Return m_SetPoint2(index)
        End Get
        Set(ByVal value As Short)
            m_SetPoint2(index) = value
        End Set
    End Property

    Public Property Delay(ByVal index As Int32) As Short
        Get
            Return m_Delay(index)
        End Get
        Set(ByVal value As Short)
            m_Delay(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Valid indexes are 0 and 1 only.
    ''' </summary>
    Public Property AlarmLinkModuleError(ByVal index As Int32) As Short
        Get
            Return m_AlarmLinkModuleError(index)
        End Get
        Set(ByVal value As Short)
            m_AlarmLinkModuleError(index) = value
        End Set
    End Property

#End Region

#Region "Properties legati al Modulo"
    Private m_ModuloPos As Short = 0
    Public Property ModuloPos() As Short
        Get
            Return m_ModuloPos
        End Get
        Set(ByVal value As Short)
            m_ModuloPos = value
        End Set
    End Property

    ''' <summary>
    ''' A value of 3 selects the VMU_P name and the millivolt rows when printing. A value of 8
    ''' selects the milliampere rows. ModuleName treats any value other than 3 as VMU_P2.
    ''' </summary>
    Private m_ModuleType As Short = 3
    Public Property ModuleType() As Short
        Get
            Return m_ModuleType
        End Get
        Set(ByVal value As Short)
            m_ModuleType = value
        End Set
    End Property

    Private m_GruppoMaster As CGruppoMaster = Nothing
    Public Property GruppoMaster() As CGruppoMaster
        Get
            Return m_GruppoMaster
        End Get
        Set(ByVal value As CGruppoMaster)
            m_GruppoMaster = value
        End Set
    End Property

    ''' <summary>
    ''' Must be assigned before PVUnitaIng, GetScaleWindSpeed_m2_Feet2, GetPVPRef,
    ''' SaveDataToDBInstr, FillMap or GetTableToPrint is used, because each dereferences it.
    ''' </summary>
    Private m_VmuMMainParameter As CVmuMMainParameter
    Public Property VmuMMainParameter() As CVmuMMainParameter
        Get
            Return m_VmuMMainParameter
        End Get
        Set(ByVal value As CVmuMMainParameter)
            m_VmuMMainParameter = value
        End Set
    End Property

    ''' <summary>
    ''' A value of 0 selects metric units throughout this class, and 1 selects Fahrenheit and feet
    ''' in the print and set-point code. GetScaleWindSpeed_m2_Feet2 and GetPVPRef treat any non-zero
    ''' value as feet.
    ''' </summary>
    Public ReadOnly Property PVUnitaIng() As Short
        Get
            Return m_VmuMMainParameter.UnitaIngFormat
        End Get
    End Property

    Public ReadOnly Property ModuleName() As String
        Get
            If m_ModuleType = 3 Then
                Return CTortalorClassGlobal.ResourcesString("tmModuleTypeVMU_P")
            End If
            Return CTortalorClassGlobal.ResourcesString("tmModuleTypeVMU_P2")
        End Get
    End Property

    ''' <summary>
    ''' The product is built in Double, so Short operands cannot overflow during multiplication. The
    ''' return converts the result to Int32 with rounding. Example: x=10, y=20, nPanel=3 gives 600.
    ''' </summary>
    Public Function CalculateTotalPanelArea(ByVal x As Short, ByVal y As Short, ByVal nPanel As Short) As Int32
        Dim totalArea As Double
        totalArea = CDbl(y) * CDbl(x) * nPanel
        Return totalArea
    End Function
    ''' <summary>
    ''' Metric example: ScaleWindSpeed 250000 gives 2.5. The feet branch divides by 14400 instead,
    ''' so 250000 gives about 17.36.
    ''' </summary>
    Public Function GetScaleWindSpeed_m2_Feet2() As Single
        If m_VmuMMainParameter.UnitaIngFormat = 0 Then
            Return m_ScaleWindSpeed / 100000.0# 'In metri quadrati e 1 decimale
        Else
            Return m_ScaleWindSpeed / 14400.0# 'In Feet quadrati e 1 decimale
        End If
    End Function

    ''' <summary>
    ''' singleArea is ScaleWindSpeed/SignalWindSpeed, rescaled per unit system. Metric example:
    ''' 2000000/1000 = 2000, then /1e6 = 0.002, so PMax 10 returns 5000. Feet example: 14000/10 =
    ''' 1400, then /100/14 = 1, so PMax 5 returns 5*10 = 50. Only the feet branch multiplies by 10.
    ''' </summary>
    Public Function GetPVPRef(ByVal PMax As Short) As Short
        Dim singleArea As Double
        ' The / operator yields a Double. A SignalWindSpeed of 0 makes singleArea infinite, so a
        ' non-zero PMax gives 0. A zero singleArea makes the quotient infinite, and the conversion
        ' to Short then throws OverflowException.
        singleArea = m_ScaleWindSpeed / (m_SignalWindSpeed)
        If m_VmuMMainParameter.UnitaIngFormat = 0 Then
            singleArea /= 1000000.0#
            Trace.WriteLine("UI=Metri; PMax=" & CStr(PMax) & " SingleArea=" & CStr(singleArea))
            ' The Double quotient is narrowed to Short on return, so a result beyond the Short
            ' range throws OverflowException.
            Return PMax / singleArea
        End If
        singleArea /= 100.0#
        singleArea /= 14.0#
        Trace.WriteLine("UI=Feet; PMax=" & CStr(PMax) & " SingleArea=" & CStr(singleArea))
        Return CShort(PMax / singleArea * 10.0#)
    End Function

    ''' <summary>
    ''' Fills the range, the decimal count passed to CScale.ConvValueToString, and the unit text for
    ''' a measure type. Types 0 and 1 are temperature, 2 uses the tmWMetri2/tmWFeet2 unit, and 3 is
    ''' speed. Any other MeasureType leaves all four ByRef arguments unchanged. GetTableToPrint
    ''' passes the channel index as MeasureType, so channel i uses case i.
    ''' </summary>
    Public Sub GetParameterForSetPoint(ByVal MeasureType As Integer, ByRef Min As Integer, ByRef Max As Integer, ByRef ScaleFixed As Integer, ByRef ui As String)
        Select Case MeasureType
            Case 0, 1
                ScaleFixed = 4
                Min = -600
                Max = 4000
                ui = CTortalorClassGlobal.ResourcesString("tmUITemperaturaCentigradi")
                If PVUnitaIng = 1 Then
                    ui = CTortalorClassGlobal.ResourcesString("tmUITemperaturaFahrenheit")
                End If
            Case 2
                ScaleFixed = 5
                Min = 0
                Max = 9999
                ui = CTortalorClassGlobal.ResourcesString("tmWMetri2")
                If PVUnitaIng = 1 Then
                    ui = CTortalorClassGlobal.ResourcesString("tmWFeet2")
                End If
            Case 3
                ScaleFixed = 4
                Min = 0
                Max = 2999
                ui = CTortalorClassGlobal.ResourcesString("tmMetriSecondo")
                If PVUnitaIng = 1 Then
                    ui = CTortalorClassGlobal.ResourcesString("tmFeetSecondo")
                End If
        End Select
    End Sub
#End Region

#Region " Metodi generici dei parametri "
    ''' <summary>
    ''' DirectCast throws InvalidCastException unless obj is a CVmuPParameter. Module position,
    ''' type, linked objects and memory maps are not copied, so the target keeps its own.
    ''' </summary>
    Public Overrides Sub CopyTo(ByVal obj As CDataWizardBase)
        MyBase.CopyTo(obj)
        Dim par As CVmuPParameter = DirectCast(obj, CVmuPParameter)
        With par
            .ProbeConnect = ProbeConnect
            .ProbeTempType = ProbeTempType
            .SignalWindSpeed = SignalWindSpeed
            .ScaleWindSpeed = ScaleWindSpeed
            .MinElectricScale = MinElectricScale
            .MaxElectricScale = MaxElectricScale
            .MinMeasureScale = MinMeasureScale
            .MaxMeasureScale = MaxMeasureScale
            For i As Int32 = 0 To 3
                .AlarmLink(i) = AlarmLink(i)
                .SetPoint1(i) = SetPoint1(i)
                .SetPoint2(i) = SetPoint2(i)
                .Delay(i) = Delay(i)
            Next
            For i As Int32 = 0 To 1
                .AlarmLinkModuleError(i) = AlarmLinkModuleError(i)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Returns how many of the four channels point at Code, from 0 to 4.
    ''' </summary>
    Public Overrides Function GetCountAlarmLinkToCode(ByVal Code As Short) As Short
        Dim Count As Short = 0
        For i As Int32 = 0 To 3
            If m_AlarmLink(i) = Code Then
                Count += 1
            End If
        Next
        Return Count
    End Function

    ''' <summary>
    ''' Returns 0, 1 or 2, counting the two module-error links that equal Code.
    ''' </summary>
    Public Overrides Function GetCountErrorLinkToCode(ByVal Code As Short) As Short
        Dim Count As Short = 0
        If m_AlarmLinkModuleError(0) = Code Then
            Count += 1
        End If
        If m_AlarmLinkModuleError(1) = Code Then
            Count += 1
        End If
        Return Count
    End Function

    Public Overrides Sub SaveData(ByVal ProfileFile As Profile)
        MyBase.SaveData(ProfileFile)
        ProfileFile.SetValue(ClassName, "m_ProbeConnect", m_ProbeConnect)
        ProfileFile.SetValue(ClassName, "m_ProbeTempType", m_ProbeTempType)
        ProfileFile.SetValue(ClassName, "m_SignalWindSpeed", m_SignalWindSpeed)
        ProfileFile.SetValue(ClassName, "m_ScaleWindSpeed", m_ScaleWindSpeed)
        ProfileFile.SetValue(ClassName, "m_MinElectricScale", m_MinElectricScale)
        ProfileFile.SetValue(ClassName, "m_MaxElectricScale", m_MaxElectricScale)
        ProfileFile.SetValue(ClassName, "m_MinMeasureScale", m_MinMeasureScale)
        ProfileFile.SetValue(ClassName, "m_MaxMeasureScale", m_MaxMeasureScale)
        For i As Int32 = 0 To 3
            ' The "00" format produces keys such as m_AlarmLink00 to m_AlarmLink03. LoadData must
            ' build the same names.
            ProfileFile.SetValue(ClassName, "m_AlarmLink" & i.ToString("00"), m_AlarmLink(i))
            ProfileFile.SetValue(ClassName, "m_SetPoint1" & i.ToString("00"), m_SetPoint1(i))
            ProfileFile.SetValue(ClassName, "m_SetPoint2" & i.ToString("00"), m_SetPoint2(i))
            ProfileFile.SetValue(ClassName, "m_Delay" & i.ToString("00"), m_Delay(i))
        Next
        For i As Int32 = 0 To 1
            ProfileFile.SetValue(ClassName, "m_AlarmLinkModuleError" & i.ToString("00"), m_AlarmLinkModuleError(i))
        Next
    End Sub

    Public Overrides Sub LoadData(ByVal ProfileFile As Profile)
        MyBase.LoadData(ProfileFile)
        m_ProbeConnect = ProfileFile.GetValue(ClassName, "m_ProbeConnect", 3S)
        m_ProbeTempType = ProfileFile.GetValue(ClassName, "m_ProbeTempType", 0S)
        m_SignalWindSpeed = ProfileFile.GetValue(ClassName, "m_SignalWindSpeed", 0S)
        ' The default 1S matches CaricaDefaultValue. It is widened into the Integer field.
        m_ScaleWindSpeed = ProfileFile.GetValue(ClassName, "m_ScaleWindSpeed", 1S)
        m_MinElectricScale = ProfileFile.GetValue(ClassName, "m_MinElectricScale", 0S)
        m_MaxElectricScale = ProfileFile.GetValue(ClassName, "m_MaxElectricScale", 0S)
        m_MinMeasureScale = ProfileFile.GetValue(ClassName, "m_MinMeasureScale", 0S)
        m_MaxMeasureScale = ProfileFile.GetValue(ClassName, "m_MaxMeasureScale", 0S)
        For i As Int32 = 0 To 3
            m_AlarmLink(i) = ProfileFile.GetValue(ClassName, "m_AlarmLink" & i.ToString("00"), 0S)
            m_SetPoint1(i) = ProfileFile.GetValue(ClassName, "m_SetPoint1" & i.ToString("00"), 0S)
            m_SetPoint2(i) = ProfileFile.GetValue(ClassName, "m_SetPoint2" & i.ToString("00"), 0S)
            m_Delay(i) = ProfileFile.GetValue(ClassName, "m_Delay" & i.ToString("00"), 0S)
        Next
        For i As Int32 = 0 To 1
            m_AlarmLinkModuleError(i) = ProfileFile.GetValue(ClassName, "m_AlarmLinkModuleError" & i.ToString("00"), 0S)
        Next
    End Sub
#End Region

#Region " Load e Save dei parametri sul database "
    ''' <summary>
    ''' Reads the module row for ModuloPos and IDGruppo. Values are taken from the row only when its
    ''' m_Base00 equals the current ModuleType. Columns m_Base01 and m_Base03, written from
    ''' PVUnitaIng, are not read back.
    ''' </summary>
    Public Overrides Sub LoadDataFromDBInstr(ByVal IDGruppo As Integer)
        MyBase.LoadDataFromDBInstr(IDGruppo)

        Dim R As DataRow = My.DataBase.DBInstrConfig.GenericRowModuleXX(ModuloPos, IDGruppo)
        Dim ModuType As Short = R("m_Base00")
        Dim offset As Int32
        If m_ModuleType = ModuType Then
            With R
                ProbeTempType = .Item("m_Base02")
                MinElectricScale = .Item("m_Base04")
                MaxElectricScale = .Item("m_Base05")
                MinMeasureScale = .Item("m_Base06")
                MaxMeasureScale = .Item("m_Base07")
                SignalWindSpeed = .Item("m_Base08")
                ScaleWindSpeed = .Item("m_Base09")
                Const outString = "m_Base{0:X2}"
                ' The X2 format turns the decimal offset into two hex digits. Channel 0 uses
                ' m_Base0A to m_Base0D, channel 1 uses m_Base0E to m_Base11, and channel 3 ends at
                ' m_Base19. That leaves m_Base1A and m_Base1B for the fields after the loop.
                For i As Int32 = 0 To 3
                    offset = 10 + (i * 4)
                    Me(i) = CType(.Item(String.Format(outString, offset)), Short)
                    SetPoint1(i) = CType(.Item(String.Format(outString, offset + 1)), Short)
                    SetPoint2(i) = CType(.Item(String.Format(outString, offset + 2)), Short)
                    Delay(i) = CType(.Item(String.Format(outString, offset + 3)), Short)
                Next
                ' Low byte goes to module-error link 0 and high byte to link 1.
                Dim tmpV As Short = .Item("m_Base1A")
                AlarmLinkModuleError(0) = CTortalorClassGlobal.LoByte(tmpV)
                AlarmLinkModuleError(1) = CTortalorClassGlobal.HiByte(tmpV)
                ' The stored value is inverted, so a stored 0 loads as 3 and a stored 1 loads as
                ' 2.
                ProbeConnect = 3 - CType(.Item("m_Base1B"), Short)
            End With
        Else
            ' A row written for a different module type is ignored, and the whole parameter set
            ' returns to its defaults.
            CaricaDefaultValue()
        End If
    End Sub

    ''' <summary>
    ''' With create set, a new row is built for ModuloPos and tagged with IDGruppo; otherwise the
    ''' existing row is edited. Either way, UpdateGenericRowModuleXX writes it back at the end. The
    ''' column layout mirrors LoadDataFromDBInstr.
    ''' </summary>
    Public Overrides Sub SaveDataToDBInstr(ByVal IDGruppo As Integer, ByVal create As Boolean)
        MyBase.SaveDataToDBInstr(IDGruppo, create)
        Dim R As DataRow
        If create Then
            R = My.DataBase.DBInstrConfig.NewGenericRowModuleXX(ModuloPos)
            R("IDGruppo") = IDGruppo
        Else
            R = My.DataBase.DBInstrConfig.GenericRowModuleXX(ModuloPos, IDGruppo)
        End If

        Dim offset As Int32
        With R
            .Item("m_Base00") = ModuleType
            ' The unit system is written twice, at m_Base01 and m_Base03, matching memory-map
            ' bytes 2 and 6.
            .Item("m_Base01") = PVUnitaIng
            .Item("m_Base02") = ProbeTempType
            .Item("m_Base03") = PVUnitaIng
            .Item("m_Base04") = MinElectricScale
            .Item("m_Base05") = MaxElectricScale
            .Item("m_Base06") = MinMeasureScale
            .Item("m_Base07") = MaxMeasureScale
            .Item("m_Base08") = SignalWindSpeed
            .Item("m_Base09") = ScaleWindSpeed
            Const outString = "m_Base{0:X2}"
            For i As Int32 = 0 To 3
                offset = 10 + (i * 4)
                .Item(String.Format(outString, offset)) = Me(i)
                .Item(String.Format(outString, offset + 1)) = SetPoint1(i)
                .Item(String.Format(outString, offset + 2)) = SetPoint2(i)
                .Item(String.Format(outString, offset + 3)) = Delay(i)
            Next
            ' Passes the low byte of entry 0 first and of entry 1 second. LoadDataFromDBInstr
            ' reads entry 0 with LoByte and entry 1 with HiByte, so values above 255 are cut to
            ' their low byte.
            .Item("m_Base1A") = CTortalorClassGlobal.MakeShort(CTortalorClassGlobal.LoByte(AlarmLinkModuleError(0)), CTortalorClassGlobal.LoByte(m_AlarmLinkModuleError(1)))
            ' Stored as 3 minus the value, the inverse of the load step. ProbeConnect 3 is stored
            ' as 0.
            .Item("m_Base1B") = 3 - ProbeConnect
        End With

        My.DataBase.DBInstrConfig.UpdateGenericRowModuleXX(ModuloPos, R)
    End Sub

#End Region

#Region " Load e Save dei parametri su buffer di memoria "

#Region " Proprietà e variabili private"
    ''' <summary>
    ''' Covers the 27 two-byte values (54 bytes) that FillMap and GetMap place at fixed byte
    ''' offsets.
    ''' </summary>
    Private m_MapModule As CMemoryMap
    ''' <summary>
    ''' The two probe maps cover the same single word right after the module block. They differ only
    ''' in the last constructor argument. Add includes each one only if VerifyCompatibility accepts
    ''' the instrument.
    ''' </summary>
    Private m_MapNumProbe_FWA10 As CMemoryMap
    Private m_MapNumProbe_FWB5 As CMemoryMap

#End Region

#Region " Inizializzazione tortalor gestione mappa "
    ''' <summary>
    ''' Each module gets a block starting at &amp;H100 plus &amp;H20 per position after the first.
    ''' ModuloPos 1 starts at &amp;H100 and ModuloPos 2 at &amp;H120. A ModuloPos of 0 gives
    ''' &amp;HE0.
    ''' </summary>
    Private Sub InitMemoryMap()
        'Dello Modulo
        m_MapModule = New CMemoryMap(CShort(&H100 + CShort(CShort(ModuloPos - 1) * &H20)), _
                CShort(27), _
                MemoryMapReadWrite.ReadWrite)

        m_MapNumProbe_FWA10 = New CMemoryMap(CShort(CShort(&H100 + CShort(CShort(ModuloPos - 1) * &H20)) + 27), _
            CShort(1), _
            MemoryMapReadWrite.ReadWrite, _
            CShort(&H3E01), _
            CShort(&H410A)) 'Modificata bug 6450 Ver 9.05 24/11/2009

        m_MapNumProbe_FWB5 = New CMemoryMap(CShort(CShort(&H100 + CShort(CShort(ModuloPos - 1) * &H20)) + 27), _
            CShort(1), _
            MemoryMapReadWrite.ReadWrite, _
            CShort(&H3E01), _
            CShort(&H4205)) 'Modificata bug 6450 Ver 9.05 24/11/2009

    End Sub
#End Region

    ''' <summary>
    ''' The module map is always appended. Each probe map is appended and flagged ValidMap only when
    ''' it passes VerifyCompatibility, so zero, one or both probe maps can be present. FillMap and
    ''' GetMap rely on that flag. Nothing here resets ValidMap to False.
    ''' </summary>
    Public Sub Add(ByVal ListMemoryMap As List(Of CMemoryMap), _
        ByVal ibi As CInstrBaseInfo, _
        ByVal ReadWriteMode As MemoryMapReadWrite) _
        Implements IMemoryMap.Add
        ListMemoryMap.Add(m_MapModule)
        If (Me.m_MapNumProbe_FWA10.VerifyCompatibility(ibi)) Then
            Me.m_MapNumProbe_FWA10.ValidMap = True
            ListMemoryMap.Add(m_MapNumProbe_FWA10)
        End If
        If (Me.m_MapNumProbe_FWB5.VerifyCompatibility(ibi)) Then
            Me.m_MapNumProbe_FWB5.ValidMap = True
            ListMemoryMap.Add(m_MapNumProbe_FWB5)
        End If
    End Sub

    ''' <summary>
    ''' Serializes the fields into the map buffers in the layout GetMap expects, using
    ''' BitConverter's machine byte order. Add must have run first for the probe word to be written.
    ''' </summary>
    Public Sub FillMap() Implements IMemoryMap.FillMap
        Array.Copy(BitConverter.GetBytes(Me.m_ModuleType), 0, _
            Me.m_MapModule.MemoryMap, 0, 2)
        ' Offsets 2 and 6 both carry the unit system from VmuMMainParameter. GetMap skips them,
        ' since that value belongs to the other object.
        Array.Copy(BitConverter.GetBytes(Me.PVUnitaIng), 0, _
            Me.m_MapModule.MemoryMap, 2, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_ProbeTempType), 0, _
            Me.m_MapModule.MemoryMap, 4, 2)
        Array.Copy(BitConverter.GetBytes(Me.PVUnitaIng), 0, _
            Me.m_MapModule.MemoryMap, 6, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_MinElectricScale), 0, _
            Me.m_MapModule.MemoryMap, 8, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_MaxElectricScale), 0, _
            Me.m_MapModule.MemoryMap, 10, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_MinMeasureScale), 0, _
            Me.m_MapModule.MemoryMap, 12, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_MaxMeasureScale), 0, _
            Me.m_MapModule.MemoryMap, 14, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_SignalWindSpeed), 0, _
            Me.m_MapModule.MemoryMap, 16, 2)
        ' GetBytes of the Integer yields four bytes, and only the first two are copied. On a
        ' little-endian machine 70000 (&H11170) becomes &H1170, which GetMap reads back as 4464.
        Array.Copy(BitConverter.GetBytes(Me.m_ScaleWindSpeed), 0, _
            Me.m_MapModule.MemoryMap, 18, 2)

        ' Channel i starts at byte 20+8*i, holding AlarmLink, then SetPoint1, SetPoint2 and Delay
        ' at +2, +4 and +6. Channel 3 ends at byte 51.
        Array.Copy(BitConverter.GetBytes(Me.m_AlarmLink(0)), 0, _
            Me.m_MapModule.MemoryMap, 20, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_SetPoint1(0)), 0, _
            Me.m_MapModule.MemoryMap, 22, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_SetPoint2(0)), 0, _
            Me.m_MapModule.MemoryMap, 24, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_Delay(0)), 0, _
            Me.m_MapModule.MemoryMap, 26, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_AlarmLink(1)), 0, _
            Me.m_MapModule.MemoryMap, 28, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_SetPoint1(1)), 0, _
            Me.m_MapModule.MemoryMap, 30, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_SetPoint2(1)), 0, _
            Me.m_MapModule.MemoryMap, 32, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_Delay(1)), 0, _
            Me.m_MapModule.MemoryMap, 34, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_AlarmLink(2)), 0, _
            Me.m_MapModule.MemoryMap, 36, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_SetPoint1(2)), 0, _
            Me.m_MapModule.MemoryMap, 38, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_SetPoint2(2)), 0, _
            Me.m_MapModule.MemoryMap, 40, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_Delay(2)), 0, _
            Me.m_MapModule.MemoryMap, 42, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_AlarmLink(3)), 0, _
            Me.m_MapModule.MemoryMap, 44, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_SetPoint1(3)), 0, _
            Me.m_MapModule.MemoryMap, 46, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_SetPoint2(3)), 0, _
            Me.m_MapModule.MemoryMap, 48, 2)
        Array.Copy(BitConverter.GetBytes(Me.m_Delay(3)), 0, _
            Me.m_MapModule.MemoryMap, 50, 2)
        ' Only the low byte of each module-error link fits into its single byte.
        Me.m_MapModule.MemoryMap(52) = CTortalorClassGlobal.LoByte(Me.m_AlarmLinkModuleError(0))
        Me.m_MapModule.MemoryMap(53) = CTortalorClassGlobal.LoByte(Me.m_AlarmLinkModuleError(1))

        ' ProbeConnect goes to each valid probe map as is, without the 3-minus inversion used for
        ' the database.
        If (Me.m_MapNumProbe_FWA10.ValidMap = True) Then
            Array.Copy(BitConverter.GetBytes(Me.m_ProbeConnect), 0, _
                Me.m_MapNumProbe_FWA10.MemoryMap, 0, 2)
        End If
        If (Me.m_MapNumProbe_FWB5.ValidMap = True) Then
            Array.Copy(BitConverter.GetBytes(Me.m_ProbeConnect), 0, _
                Me.m_MapNumProbe_FWB5.MemoryMap, 0, 2)
        End If

    End Sub

    ''' <summary>
    ''' Reverses FillMap from the same offsets. It also overwrites m_ModuleType with the value read
    ''' from the device buffer.
    ''' </summary>
    Public Sub GetMap() Implements IMemoryMap.GetMap
        m_ModuleType = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 0)
        Me.m_ProbeTempType = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 4)
        Me.m_MinElectricScale = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 8)
        Me.m_MaxElectricScale = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 10)
        Me.m_MinMeasureScale = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 12)
        Me.m_MaxMeasureScale = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 14)
        Me.m_SignalWindSpeed = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 16)
        Me.m_ScaleWindSpeed = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 18)
        Me.m_AlarmLink(0) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 20)
        Me.m_SetPoint1(0) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 22)
        Me.m_SetPoint2(0) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 24)
        Me.m_Delay(0) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 26)
        Me.m_AlarmLink(1) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 28)
        Me.m_SetPoint1(1) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 30)
        Me.m_SetPoint2(1) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 32)
        Me.m_Delay(1) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 34)
        Me.m_AlarmLink(2) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 36)
        Me.m_SetPoint1(2) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 38)
        Me.m_SetPoint2(2) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 40)
        Me.m_Delay(2) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 42)
        Me.m_AlarmLink(3) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 44)
        Me.m_SetPoint1(3) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 46)
        Me.m_SetPoint2(3) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 48)
        Me.m_Delay(3) = BitConverter.ToInt16(Me.m_MapModule.MemoryMap, 50)
        ' Read as unsigned bytes, so these entries come back in the range 0 to 255.
        Me.m_AlarmLinkModuleError(0) = Me.m_MapModule.MemoryMap(52)
        Me.m_AlarmLinkModuleError(1) = Me.m_MapModule.MemoryMap(53)

        ' Falls back to 3 when neither probe map was accepted by Add. If both were accepted, the
        ' second read wins.
        m_ProbeConnect = 3
        If (Me.m_MapNumProbe_FWA10.ValidMap = True) Then
            Me.m_ProbeConnect = BitConverter.ToInt16( _
                Me.m_MapNumProbe_FWA10.MemoryMap, 0)
        End If
        If (Me.m_MapNumProbe_FWB5.ValidMap = True) Then
            Me.m_ProbeConnect = BitConverter.ToInt16( _
                Me.m_MapNumProbe_FWB5.MemoryMap, 0)
        End If

    End Sub
#End Region

#Region "ConvScale"
    ''' <summary>
    ''' After the base rows and three header rows, it appends alternating label and value strings.
    ''' Rows for channel 0 appear only when ProbeConnect is 1 or 3, and rows for channel 1 only when
    ''' it is 2 or 3. Set-point and delay rows appear only for channels whose alarm link is
    ''' non-zero.
    ''' </summary>
    Public Overrides Function GetTableToPrint() As System.Collections.Generic.List(Of String)
        Dim index As Integer = 0
        ' Used to turn alarm-link codes into display text. Array.IndexOf relies on
        ' CListControlItem's Equals matching an item built with empty text and the same code.
        Dim alarmLinkList As CListControlItem() = LinkAlarm.CaricaListAlarmLink()

        Dim view As System.Collections.Generic.List(Of String)
        view = MyBase.GetTableToPrint

        Dim i As Int32
        Dim fixedDecimal As Integer
        Dim min As Integer
        Dim max As Integer
        Dim ms As String
        Dim ui As String

        With view
            .Add(ModuleName & " " & _
                 String.Format(CTortalorClassGlobal.ResourcesString("tmModuloX"), Me.m_ModuloPos))
            .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol0"))
            .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol1"))

            .Add(CTortalorClassGlobal.ResourcesString(5272))
            .Add(CTortalorClassGlobal.ResourcesToControlItem("optProbeConnectVmuP", m_ProbeConnect).ItemTextNoID)
            ' The temperature-type row is omitted when no probe is selected (ProbeConnect 0).
            If m_ProbeConnect <> 0 Then
                .Add(CTortalorClassGlobal.ResourcesString(5271))
                .Add(CTortalorClassGlobal.ResourcesToControlItem("optProbeTempTypeVmuP", m_ProbeTempType).ItemTextNoID)
            End If
            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5280), _
                                           CTortalorClassGlobal.ResourcesString("FWVmuPParameter.Label8.Text")))
            ' For example, 505 prints as "50.5" followed by the Hz text.
            .Add((m_SignalWindSpeed * 0.1).ToString("##0.0") & " " & CTortalorClassGlobal.ResourcesString("tmHz"))
            ui = CTortalorClassGlobal.ResourcesString("tmMetriSecondo") '"m/sec"
            If (Me.PVUnitaIng = 1) Then
                ui = CTortalorClassGlobal.ResourcesString("tmFeetSecondo") '"ft/sec"
            End If
            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5280), _
                                           CTortalorClassGlobal.ResourcesString("FWVmuPParameter.Label7.Text")))
            ' Uses the speed unit picked just above. ui is replaced again below before the
            ' measure-scale rows.
            .Add((m_ScaleWindSpeed * 0.1).ToString("##0.0") & " " & ui)

            ' Module types other than 3 and 8 print no electric-scale rows. Type 3 example: 1000
            ' prints "100.0" mV. Type 8 example: 2000 prints "20.00" mA.
            If m_ModuleType = 3 Then
                .Add(String.Format(CTortalorClassGlobal.ResourcesString(5285), CTortalorClassGlobal.ResourcesString(5287)))
                .Add((m_MinElectricScale * 0.1).ToString("##0.0") & " " & CTortalorClassGlobal.ResourcesString("tmMilliVolt"))
                .Add(String.Format(CTortalorClassGlobal.ResourcesString(5285), CTortalorClassGlobal.ResourcesString(5288)))
                .Add((m_MaxElectricScale * 0.1).ToString("##0.0") & " " & CTortalorClassGlobal.ResourcesString("tmMilliVolt"))
            ElseIf m_ModuleType = 8 Then
                .Add(String.Format(CTortalorClassGlobal.ResourcesString(5285), CTortalorClassGlobal.ResourcesString(5287)))
                .Add((m_MinElectricScale * 0.01).ToString("#0.00") & " " & CTortalorClassGlobal.ResourcesString("tmMilliAmpere"))
                .Add(String.Format(CTortalorClassGlobal.ResourcesString(5285), CTortalorClassGlobal.ResourcesString(5288)))
                .Add((m_MaxElectricScale * 0.01).ToString("#0.00") & " " & CTortalorClassGlobal.ResourcesString("tmMilliAmpere"))
            End If
            ms = ""
            ' Measure type 2 supplies the decimals and unit for the min/max measure-scale rows;
            ' the range outputs are not used here.
            Me.GetParameterForSetPoint(2, min, max, fixedDecimal, ui)
            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5285), CTortalorClassGlobal.ResourcesString(5290)))
            .Add(CScale.ConvValueToString(m_MinMeasureScale, fixedDecimal, ui))
            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5285), CTortalorClassGlobal.ResourcesString(5291)))
            .Add(CScale.ConvValueToString(m_MaxMeasureScale, fixedDecimal, ui))
            For i = 0 To 3
                ' Uses non-short-circuit And/Or, so the whole condition is evaluated. Channels 2
                ' and 3 are always printed.
                If (i = 0 And ((m_ProbeConnect = 1) Or (m_ProbeConnect = 3))) Or _
                    (i = 1 And ((m_ProbeConnect = 2) Or (m_ProbeConnect = 3))) Or _
                    i > 1 Then
                    .Add(String.Format(CTortalorClassGlobal.ResourcesString(5230), _
                        CTortalorClassGlobal.ResourcesString(5295 + i), _
                        CTortalorClassGlobal.ResourcesString(5231)))
                    ' IndexOf returns -1 when the code is missing from the list. The assert then
                    ' reports it, and indexing with -1 throws.
                    index = System.Array.IndexOf(alarmLinkList, New CListControlItem("", m_AlarmLink(i)))
                    Trace.Assert(index <> -1, "Allame m_AlarmLink(ParamIndex) non trovato nella lista")
                    .Add(alarmLinkList(index).ItemTextNoID)
                    ' A zero link hides the set points and delay. For a non-zero link,
                    ' GetParameterForSetPoint(i, ...) picks the format for this channel.
                    If (m_AlarmLink(i) <> 0) Then
                        GetParameterForSetPoint(i, min, max, fixedDecimal, ui)
                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5230), _
                            CTortalorClassGlobal.ResourcesString(5295 + i), _
                            CTortalorClassGlobal.ResourcesString(5232)))
                        .Add(CScale.ConvValueToString(m_SetPoint1(i), fixedDecimal, ui))
                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5230), _
                            CTortalorClassGlobal.ResourcesString(5295 + i), _
                            CTortalorClassGlobal.ResourcesString(5233)))
                        .Add(CScale.ConvValueToString(m_SetPoint2(i), fixedDecimal, ui))
                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5230), _
                            CTortalorClassGlobal.ResourcesString(5295 + i), _
                            CTortalorClassGlobal.ResourcesString(5234)))
                        ' For example, 30 prints as "30 s.".
                        .Add(m_Delay(i).ToString("##0") & " s.")
                    End If
                End If
            Next

            ' The two module-error link rows are always printed, looked up the same way as the
            ' channel links.
            .Add(CTortalorClassGlobal.ResourcesString(5300))
            index = System.Array.IndexOf(alarmLinkList, New CListControlItem("", m_AlarmLinkModuleError(0)))
            Trace.Assert(index <> -1, "Allame m_AlarmLinkModuleError(0) non trovato nella lista")
            .Add(alarmLinkList(index).ItemTextNoID)

            .Add(CTortalorClassGlobal.ResourcesString(5301))
            index = System.Array.IndexOf(alarmLinkList, New CListControlItem("", m_AlarmLinkModuleError(1)))
            Trace.Assert(index <> -1, "Allame m_AlarmLinkModuleError(1) non trovato nella lista")
            .Add(alarmLinkList(index).ItemTextNoID)
        End With
        Return view
    End Function

#End Region
End Class
