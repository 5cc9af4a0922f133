''' <summary>
''' Holds the settings of a temperature input: whether the input function is on, how probes are
''' connected, the probe type, and, for each of two channels, an alarm link, two setpoints and a
''' delay. The same values travel four ways: a profile file (SaveData/LoadData), a database row that
''' packs some values into high and low bytes (SaveDataToDBInstr/LoadDataFromDBInstr), instrument
''' memory-map registers (Add, then FillMap before writing or GetMap after reading), and a printable
''' text table. Add must run before FillMap and GetMap, because only Add marks the firmware-matching
''' register-&amp;H51 maps valid. A linked CVmuMMainParameter supplies the module-error alarm link
''' and the temperature unit, so it must be set before those members, CopyTo or GetTableToPrint are
''' used.
''' </summary>
Public Class CVmuMTempParameter
    Inherits CDataWizardBaseLinkAlarm
    Implements IMemoryMap

    '****************************************
    'Sezione Dati
    '****************************************
    Private m_FunctInputChannel As Short
    ''' <summary>
    ''' In the printed table, 1 shows both channels, 2 only the first, 3 only the second, and 4
    ''' neither. GetMap sets 4 when the newer-firmware register reads zero. The default is 1.
    ''' </summary>
    Private m_ProbeConnect As Short

    Private m_ProbeTempType As Short

    'Parametri canala
    Private m_AlarmLink(1) As Short
    ''' <summary>
    ''' These are two-element arrays indexed 0 and 1, one slot per channel. An index outside 0..1
    ''' passed to the indexed properties throws IndexOutOfRangeException.
    ''' </summary>
    Private m_SetPoint1(1) As Short
    Private m_SetPoint2(1) As Short
    Private m_Delay(1) As Short

    ''' <summary>
    ''' This is not copied by CopyTo. It must be set before AlarmLinkModuleError, PVUnitaIng or
    ''' GetTableToPrint is used.
    ''' </summary>
    Private m_VmuMMainParameter As CVmuMMainParameter

    ''' <summary>
    ''' The four &amp;H51 maps are alternatives for the same one-register address and differ only in
    ''' their compatibility arguments. Add keeps the ones VerifyCompatibility accepts. The first two
    ''' carry FunctInputChannel, while the two _xx maps carry ProbeConnect, with 0 meaning the input
    ''' is off.
    ''' </summary>
    Private m_Map0051_FWA9 As New CMemoryMap(&H51, 1, MemoryMapReadWrite.ReadWrite, CInstrBaseInfo.VMUM_Type.IS_VMUM_FW10, &H4104, &H4109)
    Private m_Map0051_FWB4 As New CMemoryMap(&H51, 1, MemoryMapReadWrite.ReadWrite, CInstrBaseInfo.VMUM_Type.IS_VMUM_FW10, &H4200, &H4204)
    Private m_Map0051_FWA10_xx As New CMemoryMap(&H51, 1, MemoryMapReadWrite.ReadWrite, CInstrBaseInfo.VMUM_Type.IS_VMUM_FW10, &H410A)
    Private m_Map0051_FWB5_xx As New CMemoryMap(&H51, 1, MemoryMapReadWrite.ReadWrite, CInstrBaseInfo.VMUM_Type.IS_VMUM_FW10, &H4205)

    Private m_Map0054 As New CMemoryMap(&H54, 1, MemoryMapReadWrite.ReadWrite)
    ''' <summary>
    ''' Eight registers from &amp;H6D give 16 bytes. Channel 1 alarm link, setpoint 1, setpoint 2
    ''' and delay sit at byte offsets 0, 2, 4 and 6, and channel 2 at 8, 10, 12 and 14.
    ''' </summary>
    Private m_Map006D_0074 As New CMemoryMap(&H6D, 8, MemoryMapReadWrite.ReadWrite)

    Public Sub New()
        MyBase.New("CVmuMTempParameter")
        InitClass()
    End Sub

    Public Sub New(ByVal className As String)
        MyBase.New(className)
        InitClass()
    End Sub

    Private Sub InitClass()
        CaricaDefaultValue()
    End Sub

    Private Sub CaricaDefaultValue()
        m_FunctInputChannel = 0
        ' These defaults match the fallbacks LoadData uses for missing keys.
        m_ProbeConnect = 1
        m_ProbeTempType = 0
        For i As Integer = 0 To 1
            m_AlarmLink(i) = 0
            m_SetPoint1(i) = 0
            m_SetPoint2(i) = 0
            m_Delay(i) = 0
        Next
    End Sub

    Public Property FunctInputChannel As Short
        Get
            Return m_FunctInputChannel
        End Get
        Set(ByVal value As Short)
            m_FunctInputChannel = value
        End Set
    End Property

    Public Property ProbeConnect As Short
        Get
            Return m_ProbeConnect
        End Get
        Set(ByVal value As Short)
            m_ProbeConnect = value
        End Set
    End Property

    Public Property ProbeTempType As Short
        Get
            Return m_ProbeTempType
        End Get
        Set(ByVal value As Short)
            m_ProbeTempType = value
        End Set
    End Property

    'Link alarm canala
    Default Public Property AlarmLink(ByVal index As Integer) As Short
        Get
            ' As the Default property, obj(i) on an instance reads or writes this channel's alarm
            ' link.
            Return m_AlarmLink(index)
        End Get
        Set(ByVal value As Short)
            m_AlarmLink(index) = value
        End Set
    End Property

    Public Property SetPoint1(ByVal index As Integer) As Short
        Get
            Return m_SetPoint1(index)
        End Get
        Set(ByVal value As Short)
            m_SetPoint1(index) = value
        End Set
    End Property

    Public Property SetPoint2(ByVal index As Integer) As Short
        Get
            Return m_SetPoint2(index)
        End Get
        Set(ByVal value As Short)
            m_SetPoint2(index) = value
        End Set
    End Property

    Public Property Delay(ByVal index As Integer) As Short
        Get
            Return m_Delay(index)
        End Get
        Set(ByVal value As Short)
            m_Delay(index) = value
        End Set
    End Property

    'AlarmLink del modulo
    Public Property AlarmLinkModuleError() As Short
        Get
            ' This checks explicitly so the exception names the property, unlike PVUnitaIng.
            If m_VmuMMainParameter Is Nothing Then Throw New NullReferenceException("Nella proprietà AlarmLinkModuleError il membro m_VmuMMainParameter è nothing")
            Return m_VmuMMainParameter.AlarmLinkProbeError
        End Get
        Set(ByVal value As Short)
            If m_VmuMMainParameter Is Nothing Then Throw New NullReferenceException("Nella proprietà AlarmLinkModuleError il membro m_VmuMMainParameter è nothing")
            m_VmuMMainParameter.AlarmLinkProbeError = value
        End Set
    End Property

    '*************************************
    'Sezione contatost
    '*************************************
    Public Property VmuMMainParameter As CVmuMMainParameter
        Get
            Return m_VmuMMainParameter
        End Get
        Set(ByVal value As CVmuMMainParameter)
            m_VmuMMainParameter = value
        End Set
    End Property

    Public ReadOnly Property PVUnitaIng() As Short
        Get
            ' There is no Nothing check here, so an unset main parameter surfaces as a runtime
            ' NullReferenceException.
            Return m_VmuMMainParameter.UnitaIngFormat
        End Get
    End Property

    'Serve per la copia della classe
    Public Overrides Sub CopyTo(ByVal obj As CDataWizardBase)
        MyBase.CopyTo(obj)
        ' The base state is copied first. CType throws InvalidCastException if obj is not a
        ' CVmuMTempParameter.
        Dim VmuMTempParameter As CVmuMTempParameter = CType(obj, CVmuMTempParameter)
        With VmuMTempParameter
            .FunctInputChannel = FunctInputChannel
            .ProbeConnect = ProbeConnect
            .ProbeTempType = ProbeTempType
            For n As Integer = 0 To 1
                .AlarmLink(n) = AlarmLink(n)
                .SetPoint1(n) = SetPoint1(n)
                .SetPoint2(n) = SetPoint2(n)
                .Delay(n) = Delay(n)
            Next
            ' This goes through both objects' main parameters, so the target must already have one
            ' set. When both share the same main parameter, the assignment changes nothing.
            .AlarmLinkModuleError = AlarmLinkModuleError
        End With
    End Sub

    Public Overrides Function GetCountAlarmLinkToCode(ByVal Code As Short) As Short
        Dim n As Short
        n = 0
        ' The result is 0, 1 or 2. The module-error alarm link held by the main parameter is not
        ' counted.
        If m_AlarmLink(0) = Code Then n += 1
        If m_AlarmLink(1) = Code Then n += 1
        Return n
    End Function

    Public Overrides Sub SaveData(ByVal ProfileFile As Profile)
        MyBase.SaveData(ProfileFile)
        'Sezione 1 -------------------
        ProfileFile.SetValue(ClassName, "m_FunctInputChannel", m_FunctInputChannel)
        ProfileFile.SetValue(ClassName, "m_ProbeConnect", m_ProbeConnect)
        ProfileFile.SetValue(ClassName, "m_ProbeTempType", m_ProbeTempType)
        For i As Integer = 0 To 1
            ' Keys get a two-digit suffix, so channel 0 is stored as m_AlarmLinkTemp00 and channel
            ' 1 as m_AlarmLinkTemp01. LoadData must build the same names.
            ProfileFile.SetValue(ClassName, "m_AlarmLinkTemp" & i.ToString("00"), m_AlarmLink(i))
            ProfileFile.SetValue(ClassName, "m_SetPoint1Temp" & i.ToString("00"), m_SetPoint1(i))
            ProfileFile.SetValue(ClassName, "m_SetPoint2Temp" & i.ToString("00"), m_SetPoint2(i))
            ProfileFile.SetValue(ClassName, "m_DelayTemp" & i.ToString("00"), m_Delay(i))
        Next

    End Sub

    Public Overrides Sub LoadData(ByVal ProfileFile As Profile)
        MyBase.LoadData(ProfileFile)
        'Sezione 1 -------------------
        m_FunctInputChannel = ProfileFile.GetValue(ClassName, "m_FunctInputChannel", CShort(0))
        m_ProbeConnect = ProfileFile.GetValue(ClassName, "m_ProbeConnect", CShort(1))
        m_ProbeTempType = ProfileFile.GetValue(ClassName, "m_ProbeTempType", CShort(0))
        For i As Integer = 0 To 1
            m_AlarmLink(i) = ProfileFile.GetValue(ClassName, "m_AlarmLinkTemp" & i.ToString("00"), CShort(0))
            m_SetPoint1(i) = ProfileFile.GetValue(ClassName, "m_SetPoint1Temp" & i.ToString("00"), CShort(0))
            m_SetPoint2(i) = ProfileFile.GetValue(ClassName, "m_SetPoint2Temp" & i.ToString("00"), CShort(0))
            m_Delay(i) = ProfileFile.GetValue(ClassName, "m_DelayTemp" & i.ToString("00"), CShort(0))
        Next
    End Sub

    Public Overrides Sub LoadDataFromDBInstr(ByVal IDGruppo As Integer)
        MyBase.LoadDataFromDBInstr(IDGruppo)

        ' Rows(0) needs at least one row for IDGruppo; otherwise DataRowCollection throws
        ' IndexOutOfRangeException.
        Dim row As InstrProgramDataSet.CVmuMTempParameterRow = My.DataBase.DBInstrConfig.AdapterManager.CVmuMTempParameterTableAdapter.GetDataByIDGruppo(IDGruppo).Rows(0)

        'Sezione 1 -------------------
        With row
            Dim val As Short
            val = .m_ProbeTempType
            ' The m_ProbeTempType column packs two values: the high byte plus one is ProbeConnect
            ' and the low byte is ProbeTempType. For example, stored &H0201 gives ProbeConnect 3
            ' and ProbeTempType 1.
            ProbeConnect = CTortalorClassGlobal.HiByte(val) + 1
            ProbeTempType = CTortalorClassGlobal.LoByte(val)
            val = .m_Ch1AlarmLink
            ' The high byte of the channel 1 alarm column is an inverted flag, where 0 means the
            ' input function is on (1) and anything else means off (0). The low byte is the
            ' channel 1 alarm link.
            FunctInputChannel = IIf(CTortalorClassGlobal.HiByte(val) = 0, 1, 0)
            AlarmLink(0) = CTortalorClassGlobal.LoByte(val)
            SetPoint1(0) = .m_Ch1SetPoint1
            SetPoint2(0) = .m_Ch1SetPoint2
            Delay(0) = .m_Ch1Delay

            ' Channel 2 columns hold plain values with no byte packing.
            AlarmLink(1) = .m_Ch2AlarmLink
            SetPoint1(1) = .m_Ch2SetPoint1
            SetPoint2(1) = .m_Ch2SetPoint2
            Delay(1) = .m_Ch2Delay
        End With
    End Sub

    Public Overrides Sub SaveDataToDBInstr(ByVal IDGruppo As Integer, ByVal create As Boolean)
        MyBase.SaveDataToDBInstr(IDGruppo, create)

        Dim row As InstrProgramDataSet.CVmuMTempParameterRow
        If create Then
            ' On create, the in-memory table is cleared before the new row is added, so Update at
            ' the end sends only this row.
            row = My.DataBase.DBInstrConfig.CVmuMTempParameter.NewCVmuMTempParameterRow
            My.DataBase.DBInstrConfig.CVmuMTempParameter.Clear()
            row.IDGruppo = IDGruppo
            My.DataBase.DBInstrConfig.CVmuMTempParameter.AddCVmuMTempParameterRow(row)
        Else
            ' Otherwise the table is filled for IDGruppo and the first row is edited, so a row
            ' must already exist.
            My.DataBase.DBInstrConfig.AdapterManager.CVmuMTempParameterTableAdapter.FillByIDGruppo(My.DataBase.DBInstrConfig.CVmuMTempParameter, IDGruppo)
            row = My.DataBase.DBInstrConfig.CVmuMTempParameter.Rows(0)
        End If
        'Sezione 1 -------------------
        With row
            Dim val As Short
            ' This mirrors LoadDataFromDBInstr, storing ProbeConnect minus one beside
            ' ProbeTempType with each cut to its low byte. For example, ProbeConnect 3 and type 1
            ' store as high 2, low 1, which loads back as 3 and 1.
            val = CTortalorClassGlobal.MakeShort(CTortalorClassGlobal.LoByte(ProbeTempType), CTortalorClassGlobal.LoByte(ProbeConnect) - 1)
            .m_ProbeTempType = val
            ' The flag is inverted to match the load side: FunctInputChannel 0 is stored as 1.
            ' Only the low byte of AlarmLink(0) survives the packing.
            val = If(FunctInputChannel = 0, 1, 0)
            val = CTortalorClassGlobal.MakeShort(CTortalorClassGlobal.LoByte(AlarmLink(0)), CTortalorClassGlobal.LoByte(val))
            .m_Ch1AlarmLink = val
            .m_Ch1SetPoint1 = SetPoint1(0)
            .m_Ch1SetPoint2 = SetPoint2(0)
            .m_Ch1Delay = Delay(0)

            .m_Ch2AlarmLink = AlarmLink(1)
            .m_Ch2SetPoint1 = SetPoint1(1)
            .m_Ch2SetPoint2 = SetPoint2(1)
            .m_Ch2Delay = Delay(1)
        End With

        ' The adapter writes the added or modified row back to the database.
        My.DataBase.DBInstrConfig.AdapterManager.CVmuMTempParameterTableAdapter.Update(My.DataBase.DBInstrConfig.CVmuMTempParameter)
    End Sub

    '*************************************
    'Sezione Interfaccia IMemoryMapVMU
    '*************************************

    'Aggiunge i riferimenti degli elementi di memorty map scelti dalla classe
    Public Sub Add(ByVal ListMemoryMap As List(Of CMemoryMap), ByVal ibi As CInstrBaseInfo, ByVal ReadWriteMode As MemoryMapReadWrite) Implements IMemoryMap.Add

        ' ValidMap is set only here, and FillMap and GetMap consult it for the &H51 variants. If
        ' several variants are accepted, each is added, and in GetMap the later block overrides
        ' the earlier ones.
        If m_Map0051_FWA9.VerifyCompatibility(ibi) Then
            m_Map0051_FWA9.ValidMap = True
            ListMemoryMap.Add(m_Map0051_FWA9)
        End If

        If m_Map0051_FWB4.VerifyCompatibility(ibi) Then
            m_Map0051_FWB4.ValidMap = True
            ListMemoryMap.Add(m_Map0051_FWB4)
        End If

        If m_Map0051_FWA10_xx.VerifyCompatibility(ibi) Then
            m_Map0051_FWA10_xx.ValidMap = True
            ListMemoryMap.Add(m_Map0051_FWA10_xx)
        End If

        If m_Map0051_FWB5_xx.VerifyCompatibility(ibi) Then
            m_Map0051_FWB5_xx.ValidMap = True
            ListMemoryMap.Add(m_Map0051_FWB5_xx)
        End If

        ' These two maps are added for every instrument without setting ValidMap, and FillMap and
        ' GetMap use them unconditionally.
        ListMemoryMap.Add(m_Map0054)
        ListMemoryMap.Add(m_Map006D_0074)
    End Sub

    'Riempie tutte le memory map con le variabili attuali
    Public Sub FillMap() Implements IMemoryMap.FillMap
        ' BitConverter.GetBytes on a Short yields its two bytes in machine byte order, which fill
        ' the single register.
        If m_Map0051_FWA9.ValidMap Then Array.Copy(BitConverter.GetBytes(m_FunctInputChannel), 0, m_Map0051_FWA9.MemoryMap, 0, 2)
        If m_Map0051_FWB4.ValidMap Then Array.Copy(BitConverter.GetBytes(m_FunctInputChannel), 0, m_Map0051_FWB4.MemoryMap, 0, 2)

        If m_Map0051_FWA10_xx.ValidMap Then
            ' The newer-firmware register holds ProbeConnect, with 0 standing for the input being
            ' off. For example, FunctInputChannel 0 writes 0, while FunctInputChannel 1 with
            ' ProbeConnect 2 writes 2.
            If m_FunctInputChannel = 0 Then
                m_Map0051_FWA10_xx.MemoryMap(0) = 0
                m_Map0051_FWA10_xx.MemoryMap(1) = 0
            Else
                Array.Copy(BitConverter.GetBytes(m_ProbeConnect), 0, m_Map0051_FWA10_xx.MemoryMap, 0, 2)
            End If
        End If

        If m_Map0051_FWB5_xx.ValidMap Then
            If m_FunctInputChannel = 0 Then
                m_Map0051_FWB5_xx.MemoryMap(0) = 0
                m_Map0051_FWB5_xx.MemoryMap(1) = 0
            Else
                Array.Copy(BitConverter.GetBytes(m_ProbeConnect), 0, m_Map0051_FWB5_xx.MemoryMap, 0, 2)
            End If
        End If

        Array.Copy(BitConverter.GetBytes(m_ProbeTempType), 0, m_Map0054.MemoryMap, 0, 2)

        ' Each Short goes to its own two-byte slot; the offsets must match those read back in
        ' GetMap.
        Array.Copy(BitConverter.GetBytes(m_AlarmLink(0)), 0, m_Map006D_0074.MemoryMap, 0, 2)
        Array.Copy(BitConverter.GetBytes(m_SetPoint1(0)), 0, m_Map006D_0074.MemoryMap, 2, 2)
        Array.Copy(BitConverter.GetBytes(m_SetPoint2(0)), 0, m_Map006D_0074.MemoryMap, 4, 2)
        Array.Copy(BitConverter.GetBytes(m_Delay(0)), 0, m_Map006D_0074.MemoryMap, 6, 2)

        Array.Copy(BitConverter.GetBytes(m_AlarmLink(1)), 0, m_Map006D_0074.MemoryMap, 8, 2)
        Array.Copy(BitConverter.GetBytes(m_SetPoint1(1)), 0, m_Map006D_0074.MemoryMap, 10, 2)
        Array.Copy(BitConverter.GetBytes(m_SetPoint2(1)), 0, m_Map006D_0074.MemoryMap, 12, 2)
        Array.Copy(BitConverter.GetBytes(m_Delay(1)), 0, m_Map006D_0074.MemoryMap, 14, 2)

    End Sub

    'Legge tutte le memory map nelle variabili della classe
    Public Sub GetMap() Implements IMemoryMap.GetMap
        ' Older-firmware registers hold FunctInputChannel directly, and ProbeConnect is fixed at 1
        ' because the register does not carry it.
        If m_Map0051_FWA9.ValidMap Then
            m_FunctInputChannel = BitConverter.ToInt16(m_Map0051_FWA9.MemoryMap, 0)
            m_ProbeConnect = 1
        End If
        If m_Map0051_FWB4.ValidMap Then
            m_FunctInputChannel = BitConverter.ToInt16(m_Map0051_FWB4.MemoryMap, 0)
            m_ProbeConnect = 1
        End If

        ' For newer firmware, the input is assumed on unless the register is zero, which becomes
        ' FunctInputChannel 0 with ProbeConnect 4. So writing FunctInputChannel 0 with
        ' ProbeConnect 1 reads back as 0 and 4.
        If m_Map0051_FWA10_xx.ValidMap Then
            m_FunctInputChannel = 1
            m_ProbeConnect = BitConverter.ToInt16(m_Map0051_FWA10_xx.MemoryMap, 0)
            If m_ProbeConnect = 0 Then
                m_FunctInputChannel = 0
                m_ProbeConnect = 4
            End If
        End If

        If m_Map0051_FWB5_xx.ValidMap Then
            m_FunctInputChannel = 1
            m_ProbeConnect = BitConverter.ToInt16(m_Map0051_FWB5_xx.MemoryMap, 0)
            If m_ProbeConnect = 0 Then
                m_FunctInputChannel = 0
                m_ProbeConnect = 4
            End If
        End If

        ' The probe type and channel registers are read whatever the firmware variant.
        m_ProbeTempType = BitConverter.ToInt16(m_Map0054.MemoryMap, 0)

        m_AlarmLink(0) = BitConverter.ToInt16(m_Map006D_0074.MemoryMap, 0)
        m_SetPoint1(0) = BitConverter.ToInt16(m_Map006D_0074.MemoryMap, 2)
        m_SetPoint2(0) = BitConverter.ToInt16(m_Map006D_0074.MemoryMap, 4)
        m_Delay(0) = BitConverter.ToInt16(m_Map006D_0074.MemoryMap, 6)

        m_AlarmLink(1) = BitConverter.ToInt16(m_Map006D_0074.MemoryMap, 8)
        m_SetPoint1(1) = BitConverter.ToInt16(m_Map006D_0074.MemoryMap, 10)
        m_SetPoint2(1) = BitConverter.ToInt16(m_Map006D_0074.MemoryMap, 12)
        m_Delay(1) = BitConverter.ToInt16(m_Map006D_0074.MemoryMap, 14)
    End Sub

    Public Overrides Function GetTableToPrint() As System.Collections.Generic.List(Of String)
        Dim n As Integer = 0
        ' This is the alarm-link list that every alarm value below is looked up in by id.
        Dim listAlarmLink() As CListControlItem = LinkAlarm.CaricaListAlarmLink()

        Dim ss As List(Of String) = MyBase.GetTableToPrint()
        With ss
            ' These are the module heading and the two column headings of the table, followed by
            ' alternating label and value lines.
            .Add(CTortalorClassGlobal.ResourcesString("tmModuleTypeVMU_M") + " " + String.Format(CTortalorClassGlobal.ResourcesString("tmModuloX"), 0))
            .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol0"))
            .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol1"))

            Dim unitaIng As String = CTortalorClassGlobal.ResourcesString("tmUITemperaturaCentigradi")
            ' UnitaIngFormat 1 selects the Fahrenheit unit text; any other value keeps the Celsius
            ' text.
            If m_VmuMMainParameter.UnitaIngFormat = 1 Then
                unitaIng = CTortalorClassGlobal.ResourcesString("tmUITemperaturaFahrenheit")
            End If

            .Add(CTortalorClassGlobal.ResourcesString("FWVmuMTempParameter.frmFunctInputChannel.Text"))
            .Add(CTortalorClassGlobal.ResourcesToControlItem("optFunctInputChannel", m_FunctInputChannel).ItemTextNoID)

            ' Probe details are printed only when the input function is on.
            If m_FunctInputChannel = 1 Then
                Dim listProbeConnect() As CListControlItem = CTortalorClassGlobal.ResourcesToControlItem("optProbeConnect", 0, 3)
                .Add(CTortalorClassGlobal.ResourcesString("FWVmuMTempParameter.frmProbeConnect.Text"))
                ' Array.IndexOf compares each list item with a new item carrying the value as its
                ' id, using the item's Equals.
                .Add(listProbeConnect(Array.IndexOf(listProbeConnect, New CListControlItem("", m_ProbeConnect))).ItemTextNoID)

                ' ProbeConnect 4 stops here, so the type, channels and module-error alarm are all
                ' left out.
                If m_ProbeConnect <> 4 Then
                    Dim listTempType() As CListControlItem = CTortalorClassGlobal.ResourcesToControlItem("optProbeTempType", 0, 3)
                    .Add(CTortalorClassGlobal.ResourcesString("FWVmuMTempParameter.frmProbeType.Text"))
                    .Add(listTempType(Array.IndexOf(listTempType, New CListControlItem("", m_ProbeTempType))).ItemTextNoID)

                    ' ProbeConnect 1 or 2 prints channel 1.
                    If m_ProbeConnect = 1 Or m_ProbeConnect = 2 Then
                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5200), CTortalorClassGlobal.ResourcesString("FWVmuMTempParameter.Label13.Text")))
                        n = Array.IndexOf(listAlarmLink, New CListControlItem("", m_AlarmLink(0)))
                        ' Trace.Assert reports a value missing from the list but does not stop
                        ' execution.
                        Trace.Assert(n <> -1, "Allame m_AlarmLink(0) non trovato nella lista")
                        .Add(listAlarmLink(n).ItemTextNoID)
                        ' Setpoints and delay are printed only when the channel has a nonzero
                        ' alarm link.
                        If m_AlarmLink(0) <> 0 Then
                            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5200), CTortalorClassGlobal.ResourcesString("FWVmuMTempParameter.Label12.Text")))
                            ' Setpoints are stored in tenths, so 235 prints as "23.5" and -50 as
                            ' "-5.0". The delay prints as whole seconds.
                            .Add(((m_SetPoint1(0)) * 0.1).ToString("##0.0") & " " & unitaIng)
                            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5200), CTortalorClassGlobal.ResourcesString("FWVmuMTempParameter.Label11.Text")))
                            .Add(((m_SetPoint2(0)) * 0.1).ToString("##0.0") & " " & unitaIng)
                            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5200), CTortalorClassGlobal.ResourcesString("FWVmuMTempParameter.Label10.Text")))
                            .Add((m_Delay(0)).ToString("##0") & " s.")
                        End If
                    End If

                    ' ProbeConnect 1 or 3 prints channel 2, with the same layout as channel 1.
                    If m_ProbeConnect = 1 Or m_ProbeConnect = 3 Then
                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5200), CTortalorClassGlobal.ResourcesString("FWVmuMTempParameter.Label13.Text")))
                        n = Array.IndexOf(listAlarmLink, New CListControlItem("", m_AlarmLink(1)))
                        Trace.Assert(n <> -1, "Allame m_AlarmLink(1) non trovato nella lista")
                        .Add(listAlarmLink(n).ItemTextNoID)
                        If m_AlarmLink(1) <> 0 Then
                            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5200), CTortalorClassGlobal.ResourcesString("FWVmuMTempParameter.Label12.Text")))
                            .Add(((m_SetPoint1(1)) * 0.1).ToString("##0.0") & " " & unitaIng)
                            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5200), CTortalorClassGlobal.ResourcesString("FWVmuMTempParameter.Label11.Text")))
                            .Add(((m_SetPoint2(1)) * 0.1).ToString("##0.0") & " " & unitaIng)
                            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5200), CTortalorClassGlobal.ResourcesString("FWVmuMTempParameter.Label10.Text")))
                            .Add((m_Delay(1)).ToString("##0") & " s.")
                        End If
                    End If

                    ' The module-error alarm comes from the main parameter and is printed once,
                    ' after the channels.
                    .Add(CTortalorClassGlobal.ResourcesString(5061))
                    n = Array.IndexOf(listAlarmLink, New CListControlItem("", AlarmLinkModuleError))
                    Trace.Assert(n <> -1, "Allame  Me.AlarmLinkModuleError non trovato nella lista")
                    .Add(listAlarmLink(n).ItemTextNoID)
                End If
            End If

        End With

        Return ss
    End Function
End Class
