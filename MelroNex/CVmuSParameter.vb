' Holds the configuration of one VMU-S module: its panel geometry, five alarm-link slots with
' setpoints and delays, and four module-error links. The values move between five places: an
' INI-style profile (SaveData/LoadData), a database row of generic hex-named columns
' (SaveDataToDBInstr/LoadDataFromDBInstr), a byte-level memory map (FillMap/GetMap), another
' instance (CopyTo), and printable label/value rows (GetTableToPrint). Unit handling depends on
' the shared CVmuMMainParameter: UnitaIngFormat 0 means millimetres and square metres, and 1 means
' tenths of an inch and square feet. That parameter must be assigned before any member that reads
' it is used. The trailing CVmuXModule part holds the module type codes and their classifier
' helpers.
Option Strict On
Option Explicit On

Public Class CVmuSParameter
    Inherits CDataWizardBaseLinkAlarm
    Implements IMemoryMap
    ''' <summary>
    ''' Default panel height and width in millimetres. The VmuMMainParameter setter converts these
    ''' to imperial units only while they still hold exactly these values.
    ''' </summary>
    Private Const Default_PVHeightPanel As Short = 1500
    Private Const Default_PVWidthPanel As Short = 1000

    ''' <summary>
    ''' Format for the per-position class name. For position 3 it gives "CVmuModulo03_VmuS". That
    ''' name becomes the profile section used by SaveData and LoadData.
    ''' </summary>
    Const NEW_CLASS_NAME As String = "CVmuModulo{0}_VmuS"

    Private m_PVHeightPanel As Short
    Private m_PVWidthPanel As Short
    Private m_PVTotalPanel As Short
    ''' <summary>
    ''' Total area of all panels, in the square of the panel length unit (mm² or tenths of an inch
    ''' squared). It is an Integer because 1500 × 1000 × 10 panels already gives 15,000,000.
    ''' </summary>
    Private m_PVTotalPanelArea As Integer
    ''' <summary>
    ''' Five slots, indices 0 to 4. Slot 0 carries only a link and a delay, and its setpoints are
    ''' forced to 0 by the database load. Slots 1 to 4 also carry two setpoints each.
    ''' </summary>
    Private m_AlarmLink(4) As Short
    Private m_SetPoint1(4) As Short
    Private m_SetPoint2(4) As Short
    Private m_Delay(4) As Short
    ''' <summary>
    ''' Four module-error links. The database and memory map store each one as a single byte, so
    ''' only the low byte survives those round trips.
    ''' </summary>
    Private m_AlarmLinkModuleError(3) As Short
    ''' <summary>
    ''' Only exposed and copied by CopyTo. It is not written by SaveData or by the database and
    ''' memory-map routines.
    ''' </summary>
    Private m_CopyToAllNextVmuS As Short

    Private m_ModuloPos As Short = 0
    Private m_ModuleType As Short = CVmuXModule.VMU_S0
    ''' <summary>
    ''' Exposed read-only and set only by the positional constructor.
    ''' </summary>
    Private m_FirstVmuS As Boolean = False


    Private m_VmuMMainParameter As CVmuMMainParameter
    ''' <summary>
    ''' Created only by the positional constructor. Add, FillMap and GetMap dereference it, so
    ''' instances built with the other constructors cannot take part in the memory map.
    ''' </summary>
    Private m_MapModule As CMemoryMap

    Sub New()
        MyBase.New("CVmuSParameter")
        InitClass()
    End Sub

    Sub New(ByVal className As String)
        MyBase.New(className)
        InitClass()
    End Sub

    ''' <summary>
    ''' The position must be stored before InitMemoryMap runs, because the map's start address is
    ''' computed from m_ModuloPos.
    ''' </summary>
    Sub New(ByVal modulePos As Short, ByVal moduleType As Short, ByVal firstVmuS As Boolean)
        MyBase.New(String.Format(NEW_CLASS_NAME, modulePos.ToString("00")))
        m_ModuloPos = modulePos
        m_ModuleType = moduleType
        m_FirstVmuS = firstVmuS
        InitClass()
        InitMemoryMap()
    End Sub

    Private Sub InitClass()
        CaricaDefaultValue()
    End Sub

    ''' <summary>
    ''' Shared by the constructors and by LoadDataFromDBInstr when the stored module type does not
    ''' match. The panel count is reset to 10 and the area to 1, which differs from the 0 defaults
    ''' LoadData uses for missing keys.
    ''' </summary>
    Private Sub CaricaDefaultValue()
        m_PVHeightPanel = Default_PVHeightPanel
        m_PVWidthPanel = Default_PVWidthPanel
        m_PVTotalPanel = 10
        m_PVTotalPanelArea = 1
        For i As Integer = 0 To 4
            m_AlarmLink(i) = 0
            m_SetPoint1(i) = 0
            m_SetPoint2(i) = 0
            m_Delay(i) = 0
        Next
        For i As Integer = 0 To 3
            m_AlarmLinkModuleError(i) = 0
        Next
    End Sub

    Public Property PVHeightPanel() As Short
        Get
            Return m_PVHeightPanel
        End Get
        Set(ByVal Value As Short)
            m_PVHeightPanel = Value
        End Set
    End Property
    Public Property PVWidthPanel() As Short
        Get
            Return m_PVWidthPanel
        End Get
        Set(ByVal Value As Short)
            m_PVWidthPanel = Value
        End Set
    End Property
    Public Property PVTotalPanel() As Short
        Get
            Return m_PVTotalPanel
        End Get
        Set(ByVal Value As Short)
            m_PVTotalPanel = Value
        End Set
    End Property
    Public Property PVTotalPanelArea() As Integer
        Get
            Return m_PVTotalPanelArea
        End Get
        Set(ByVal Value As Integer)
            m_PVTotalPanelArea = Value
        End Set
    End Property
    ''' <summary>
    ''' Default indexer, so an instance can be indexed directly to get an alarm link. Indices
    ''' outside 0 to 4 throw IndexOutOfRangeException from the array.
    ''' </summary>
    Default Public Property AlarmLink(ByVal index As Integer) As Short
        Get
            Return m_AlarmLink(index)
        End Get
        Set(ByVal Value As Short)
            m_AlarmLink(index) = Value
        End Set
    End Property
    Public Property SetPoint1(ByVal index As Integer) As Short
        Get
            Return m_SetPoint1(index)
        End Get
        Set(ByVal Value As Short)
            m_SetPoint1(index) = Value
        End Set
    End Property
    Public Property SetPoint2(ByVal index As Integer) As Short
        Get
            Return m_SetPoint2(index)
        End Get
        Set(ByVal Value As Short)
            m_SetPoint2(index) = Value
        End Set
    End Property
    Public Property Delay(ByVal index As Integer) As Short
        Get
            Return m_Delay(index)
        End Get
        Set(ByVal Value As Short)
            m_Delay(index) = Value
        End Set
    End Property
    ''' <summary>
    ''' Valid indices are 0 to 3, one fewer than the other indexed properties.
    ''' </summary>
    Public Property AlarmLinkModuleError(ByVal index As Integer) As Short
        Get
            Return m_AlarmLinkModuleError(index)
        End Get
        Set(ByVal Value As Short)
            m_AlarmLinkModuleError(index) = Value
        End Set
    End Property

    Public Property CopyToAllNextVmuS() As Short
        Get
            Return m_CopyToAllNextVmuS
        End Get
        Set(ByVal value As Short)
            m_CopyToAllNextVmuS = value
        End Set
    End Property

    Public Property ModuloPos() As Short
        Get
            Return m_ModuloPos
        End Get
        Set(ByVal Value As Short)
            m_ModuloPos = Value
        End Set
    End Property
    Public Property ModuleType() As Short
        Get
            Return m_ModuleType
        End Get
        Set(ByVal Value As Short)
            m_ModuleType = Value
        End Set
    End Property

    Public ReadOnly Property FirstVmuS() As Boolean
        Get
            Return m_FirstVmuS
        End Get
    End Property

    ''' <summary>
    ''' The setter dereferences the new value, so assigning Nothing throws. When the format is
    ''' imperial and a dimension still equals its metric default, that dimension is converted once.
    ''' For example, 1500 / 2.54 = 590.55 becomes 591, and 1000 / 2.54 = 393.70 becomes 394. Values
    ''' already changed from the defaults are left as they are.
    ''' </summary>
    Public Property VmuMMainParameter() As CVmuMMainParameter
        Get
            Return m_VmuMMainParameter
        End Get
        Set(ByVal Value As CVmuMMainParameter)
            m_VmuMMainParameter = Value
            If m_VmuMMainParameter.UnitaIngFormat = 1 And m_PVHeightPanel = 1500 Then
                m_PVHeightPanel = CShort(m_PVHeightPanel / 2.54)
            End If
            If m_VmuMMainParameter.UnitaIngFormat = 1 And m_PVWidthPanel = 1000 Then
                m_PVWidthPanel = CShort(m_PVWidthPanel / 2.54)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reads straight through to the main parameter, so it throws until VmuMMainParameter has been
    ''' assigned.
    ''' </summary>
    Public ReadOnly Property PVUnitaIng() As Short
        Get
            Return m_VmuMMainParameter.UnitaIngFormat
        End Get
    End Property

    ''' <summary>
    ''' Plain product of the two sides and the panel count, computed in Double so the Short inputs
    ''' cannot overflow. For example, 1500 × 1000 × 10 = 15,000,000. CInt throws if the product
    ''' exceeds Integer range.
    ''' </summary>
    Public Function CalculateTotalPanelArea(ByVal x As Short, ByVal y As Short, ByVal nPanel As Short) As Integer
        Dim Area As Double = CDbl(y) * CDbl(x) * nPanel
        Return CInt(Area)
    End Function

    ''' <summary>
    ''' Converts the stored area to display units. In metric, mm² / 1,000,000 gives m², so
    ''' 15,000,000 becomes 15.0. In imperial, tenth-inch² / 14400 (100 × 144) gives ft².
    ''' </summary>
    Public Function GetPVTotalPanelArea_m2_Feet2() As Single
        If m_VmuMMainParameter.UnitaIngFormat = 0 Then
            Return CSng(m_PVTotalPanelArea / 1000000.0)
        Else
            Return CSng(m_PVTotalPanelArea / 14400.0)
        End If

    End Function

    ''' <summary>
    ''' Divides PMax by the area of one panel, which is total area / panel count. A panel count of 0
    ''' makes SingleArea infinite or NaN, and then CShort throws. CShort also throws when the result
    ''' exceeds 32767.
    ''' </summary>
    Public Function GetPVPRef(ByVal PMax As Short) As Short
        Dim SingleArea As Double = CDbl(m_PVTotalPanelArea) / CDbl(m_PVTotalPanel)

        ' Metric example: 15,000,000 mm² / 10 panels = 1,500,000 mm² = 1.5 m². With PMax 300 the
        ' result is 300 / 1.5 = 200.
        If m_VmuMMainParameter.UnitaIngFormat = 0 Then
            SingleArea = SingleArea / 1000000.0
            Trace.WriteLine("UI=Metri; PMax=" & PMax & " SingleArea=" & SingleArea)
            Return CShort(PMax / SingleArea)
        End If
        ' The division by 100 turns tenth-inch² into in², and the division by 144 turns in² into
        ' ft². The result is scaled by 10. Example: 591 × 394 × 10 = 2,328,540, and per panel
        ' 232,854 / 14400 = 16.17 ft². With PMax 300 that gives 18.55 × 10, which rounds to 186.
        SingleArea = SingleArea / 100.0
        SingleArea = SingleArea / 144.0
        Trace.WriteLine("UI=Feet; PMax=" & PMax & " SingleArea=" & SingleArea)
        Return CShort(PMax / SingleArea * 10.0)
    End Function

    ''' <summary>
    ''' Fills in the decimal scale, unit label and range used to edit or print a setpoint of the
    ''' given alarm type. For any AlarmType outside 0 to 4, no branch runs and all four ByRef
    ''' arguments keep their incoming values.
    ''' </summary>
    Public Sub GetParameterForSetPoint(ByVal AlarmType As Integer, ByRef Min As Integer, ByRef Max As Integer, ByRef ScaleFixed As Integer, ByRef ui As String)
        Select Case AlarmType
            Case 0
                ScaleFixed = 5
                ui = ""
                Min = 0
                Max = 9999
            Case 1 '% Rendimento
                ScaleFixed = 4
                ui = CTortalorClassGlobal.ResourcesString("tmPerCento")
                Min = 0
                Max = 1000
            Case 2 'kWatt
                ScaleFixed = 3
                ui = "k" & CTortalorClassGlobal.ResourcesString("tmWatt")
                Min = 0
                Max = 9999
            Case 3 ' Amper
                ScaleFixed = 3
                ui = CTortalorClassGlobal.ResourcesString("tmAmpere")
                Min = 0
                ' Type 2 is CVmuXModule.VMU_S0, which gets the lower current ceiling. Every other
                ' module type gets 3000.
                If Me.ModuleType = 2 Then
                    Max = 2000
                Else
                    Max = 3000
                End If
            Case 4 ' Volt
                ScaleFixed = 4
                ui = CTortalorClassGlobal.ResourcesString("tmVolt")
                Min = 0
                Max = 9999
        End Select
    End Sub

    ''' <summary>
    ''' The cast throws InvalidCastException unless the target is a CVmuSParameter. Position, module
    ''' type, first-module flag and the main-parameter reference are not copied, so the target keeps
    ''' its own identity and units.
    ''' </summary>
    Public Overrides Sub CopyTo(ByVal obj As CDataWizardBase)
        MyBase.CopyTo(obj)
        With CType(obj, CVmuSParameter)
            .PVHeightPanel = Me.PVHeightPanel
            .PVWidthPanel = Me.PVWidthPanel
            .PVTotalPanel = Me.PVTotalPanel
            .PVTotalPanelArea = Me.PVTotalPanelArea
            For i As Integer = 0 To 4
                .AlarmLink(i) = Me.AlarmLink(i)
                .SetPoint1(i) = Me.SetPoint1(i)
                .SetPoint2(i) = Me.SetPoint2(i)
                .Delay(i) = Me.Delay(i)
            Next
            For i As Integer = 0 To 3
                .AlarmLinkModuleError(i) = Me.AlarmLinkModuleError(i)
            Next
            .CopyToAllNextVmuS = Me.CopyToAllNextVmuS
        End With
    End Sub

    ''' <summary>
    ''' Counts how many of the five alarm-link slots point at Code. This includes slot 0, which has
    ''' no setpoints. The result is 0 when none match.
    ''' </summary>
    Public Overrides Function GetCountAlarmLinkToCode(ByVal Code As Short) As Short
        Dim tot As Short = 0
        For i As Integer = 0 To 4
            If m_AlarmLink(i) = Code Then tot += 1S
        Next
        Return tot
    End Function

    Public Overrides Function GetCountErrorLinkToCode(ByVal Code As Short) As Short
        Dim tot As Short = 0
        For i As Integer = 0 To 3
            If m_AlarmLinkModuleError(i) = Code Then tot += 1S
        Next
        Return tot
    End Function

#Region "Save&Load"

    ''' <summary>
    ''' Keys are the field name plus a two-digit index, such as "m_AlarmLink03". LoadData must use
    ''' the same names to read them back.
    ''' </summary>
    Public Overrides Sub SaveData(ByVal ProfileFile As MelroNex.Profile)
        MyBase.SaveData(ProfileFile)
        ProfileFile.SetValue(Me.ClassName, "m_PVHeightPanel", Me.m_PVHeightPanel)
        ProfileFile.SetValue(Me.ClassName, "m_PVWidthPanel", Me.m_PVWidthPanel)
        ProfileFile.SetValue(Me.ClassName, "m_PVTotalPanel", Me.m_PVTotalPanel)
        ProfileFile.SetValue(Me.ClassName, "m_PVTotalPanelArea", Me.m_PVTotalPanelArea)
        For i As Integer = 0 To 4
            ProfileFile.SetValue(Me.ClassName, "m_AlarmLink" & i.ToString("00"), Me.m_AlarmLink(i))
            ProfileFile.SetValue(Me.ClassName, "m_SetPoint1" & i.ToString("00"), Me.m_SetPoint1(i))
            ProfileFile.SetValue(Me.ClassName, "m_SetPoint2" & i.ToString("00"), Me.m_SetPoint2(i))
            ProfileFile.SetValue(Me.ClassName, "m_Delay" & i.ToString("00"), Me.m_Delay(i))
        Next
        For i As Integer = 0 To 3
            ProfileFile.SetValue(Me.ClassName, "m_AlarmLinkModuleError" & i.ToString("00"), Me.m_AlarmLinkModuleError(i))
        Next
    End Sub
    ''' <summary>
    ''' A missing key falls back to the given default. Dimensions default to 1500 and 1000, while
    ''' panel count and area default to 0.
    ''' </summary>
    Public Overrides Sub LoadData(ByVal ProfileFile As MelroNex.Profile)
        MyBase.LoadData(ProfileFile)
        Me.m_PVHeightPanel = ProfileFile.GetValue(Me.ClassName, "m_PVHeightPanel", Default_PVHeightPanel)
        Me.m_PVWidthPanel = ProfileFile.GetValue(Me.ClassName, "m_PVWidthPanel", Default_PVWidthPanel)
        Me.m_PVTotalPanel = ProfileFile.GetValue(Me.ClassName, "m_PVTotalPanel", CType(0, Short))
        Me.m_PVTotalPanelArea = ProfileFile.GetValue(Me.ClassName, "m_PVTotalPanelArea", CType(0, Integer))
        For i As Integer = 0 To 4
            Me.m_AlarmLink(i) = ProfileFile.GetValue(Me.ClassName, "m_AlarmLink" & i.ToString("00"), CType(0, Short))
            Me.m_SetPoint1(i) = ProfileFile.GetValue(Me.ClassName, "m_SetPoint1" & i.ToString("00"), CType(0, Short))
            Me.m_SetPoint2(i) = ProfileFile.GetValue(Me.ClassName, "m_SetPoint2" & i.ToString("00"), CType(0, Short))
            Me.m_Delay(i) = ProfileFile.GetValue(Me.ClassName, "m_Delay" & i.ToString("00"), CType(0, Short))
        Next
        For i As Integer = 0 To 3
            Me.m_AlarmLinkModuleError(i) = ProfileFile.GetValue(Me.ClassName, "m_AlarmLinkModuleError" & i.ToString("00"), CType(0, Short))
        Next
    End Sub

    ''' <summary>
    ''' Reads the module's row for this group. Values are applied only if column m_Base00 holds this
    ''' instance's module type. Otherwise defaults are loaded, so a slot reconfigured to another
    ''' module type does not inherit foreign values.
    ''' </summary>
    Public Overrides Sub LoadDataFromDBInstr(ByVal IDGruppo As Integer)
        MyBase.LoadDataFromDBInstr(IDGruppo)
        Dim drM As DataRow = My.DataBase.DBInstrConfig.GenericRowModuleXX(Me.ModuloPos, IDGruppo)
        Dim tModule As Short = CType(drM.Item("m_Base00"), Short)
        If Me.m_ModuleType = tModule Then
            With drM
                Dim tTer As Short
                Dim tRele As Short
                Dim str As String = "m_Base{0:X2}"
                ' Each sensor uses four consecutive hex-named columns starting at 1 + (i - 1) × 4.
                ' Sensor 1 uses m_Base01 to 04, and sensor 4 uses m_Base0D to 10. This layout must
                ' match SaveDataToDBInstr.
                For i As Integer = 1 To 4 ' 0X24 4 * 8 Bytes ( per 4 sensori)
                    Me.AlarmLink(i) = CType(.Item(String.Format(str, 1 + ((i - 1) * 4))), Short)
                    Me.SetPoint1(i) = CType(.Item(String.Format(str, 1 + ((i - 1) * 4) + 1)), Short)
                    Me.SetPoint2(i) = CType(.Item(String.Format(str, 1 + ((i - 1) * 4) + 2)), Short)
                    Me.Delay(i) = CType(.Item(String.Format(str, 1 + ((i - 1) * 4) + 3)), Short)
                Next
                ' Slot 0 has no setpoint columns, so its setpoints are zeroed and only its link
                ' and delay are read.
                Me.AlarmLink(0) = CType(.Item("m_Base11"), Short)
                Me.SetPoint1(0) = 0
                Me.SetPoint2(0) = 0
                Me.Delay(0) = CType(.Item("m_Base12"), Short)

                Me.PVHeightPanel = CType(.Item("m_Base13"), Short)
                Me.PVWidthPanel = CType(.Item("m_Base14"), Short)
                Me.PVTotalPanel = CType(.Item("m_Base15"), Short)

                ' The area is split over two Short columns. m_Base16 holds the low word and
                ' m_Base17 the high word, matching the LoWord/HiWord split on save.
                tRele = CType(.Item("m_Base16"), Short)
                tTer = CType(.Item("m_Base17"), Short)
                Me.PVTotalPanelArea = CTortalorClassGlobal.MakeDWord(tRele, tTer)

                ' Each column packs two error links, the first in the low byte and the second in
                ' the high byte.
                tTer = CType(.Item("m_Base18"), Short)
                Me.AlarmLinkModuleError(0) = CTortalorClassGlobal.LoByte(tTer)
                Me.AlarmLinkModuleError(1) = CTortalorClassGlobal.HiByte(tTer)
                tTer = CType(.Item("m_Base19"), Short)
                Me.AlarmLinkModuleError(2) = CTortalorClassGlobal.LoByte(tTer)
                Me.AlarmLinkModuleError(3) = CTortalorClassGlobal.HiByte(tTer)
            End With
        Else
            CaricaDefaultValue()
        End If
    End Sub

    ''' <summary>
    ''' When create is True, a new row is built and stamped with the group id. Otherwise the
    ''' existing row for this position and group is edited in place. Either way the row is handed
    ''' back through UpdateGenericRowModuleXX.
    ''' </summary>
    Public Overrides Sub SaveDataToDBInstr(ByVal IDGruppo As Integer, ByVal create As Boolean)
        MyBase.SaveDataToDBInstr(IDGruppo, create)
        Dim tRele As Byte
        Dim tTer As Byte
        Dim drM As DataRow
        If create Then
            drM = My.DataBase.DBInstrConfig.NewGenericRowModuleXX(ModuloPos)
            drM.Item("IDGruppo") = IDGruppo
        Else
            drM = My.DataBase.DBInstrConfig.GenericRowModuleXX(Me.ModuloPos, IDGruppo)
        End If

        With drM
            Dim str As String = "m_Base{0:X2}"
            ' The type is written first so that LoadDataFromDBInstr can later accept or reject the
            ' row.
            .Item("m_Base00") = Me.ModuleType
            For i As Integer = 1 To 4 ' 0X24 4 * 8 Bytes ( per 4 sensori)
                .Item(String.Format(str, 1 + ((i - 1) * 4) + 0)) = Me.AlarmLink(i)
                .Item(String.Format(str, 1 + ((i - 1) * 4) + 1)) = Me.SetPoint1(i)
                .Item(String.Format(str, 1 + ((i - 1) * 4) + 2)) = Me.SetPoint2(i)
                .Item(String.Format(str, 1 + ((i - 1) * 4) + 3)) = Me.Delay(i)
            Next
            .Item("m_Base11") = Me.AlarmLink(0)
            .Item("m_Base12") = Me.Delay(0)
            .Item("m_Base13") = Me.PVHeightPanel
            .Item("m_Base14") = Me.PVWidthPanel
            .Item("m_Base15") = Me.PVTotalPanel
            .Item("m_Base16") = CTortalorClassGlobal.LoWord(Me.PVTotalPanelArea)
            .Item("m_Base17") = CTortalorClassGlobal.HiWord(Me.PVTotalPanelArea)

            ' Only the low byte of each error link is kept. The links are combined in pairs into
            ' one Short, mirroring the LoByte/HiByte split on load.
            tRele = CTortalorClassGlobal.LoByte(Me.AlarmLinkModuleError(0))
            tTer = CTortalorClassGlobal.LoByte(Me.AlarmLinkModuleError(1))
            .Item("m_Base18") = CTortalorClassGlobal.MakeShort(tRele, tTer)
            tRele = CTortalorClassGlobal.LoByte(Me.AlarmLinkModuleError(2))
            tTer = CTortalorClassGlobal.LoByte(Me.AlarmLinkModuleError(3))
            .Item("m_Base19") = CTortalorClassGlobal.MakeShort(tRele, tTer)
        End With
        My.DataBase.DBInstrConfig.UpdateGenericRowModuleXX(ModuloPos, drM)
    End Sub
#End Region

#Region "Implementazione IMemoryMap"
    ''' <summary>
    ''' Module slots are spaced 32 apart starting at &amp;H100. Position 1 maps at &amp;H100 and
    ''' position 2 at &amp;H120.
    ''' </summary>
    Private Sub InitMemoryMap()
        m_MapModule = New CMemoryMap(CShort(&H100S + (m_ModuloPos - 1S) * 32S), 26S, MemoryMapReadWrite.ReadWrite)
    End Sub
    ''' <summary>
    ''' Marks the map valid and appends it. The list parameter is dereferenced, and the other two
    ''' arguments are not read.
    ''' </summary>
    Public Sub Add(ByVal ListMemoryMap As System.Collections.Generic.List(Of CMemoryMap), ByVal ibi As CInstrBaseInfo, ByVal ReadWriteMode As MemoryMapReadWrite) Implements IMemoryMap.Add
        m_MapModule.ValidMap = True
        ListMemoryMap.Add(m_MapModule)
    End Sub
    ''' <summary>
    ''' Serialises fields into the map buffer using BitConverter's machine byte order. Sensors are
    ''' written in reverse order, 4 down to 1, each as link, setpoint 1, setpoint 2 and delay. Slot
    ''' 0's link and delay follow. Width is written before height, unlike the database order. GetMap
    ''' reads exactly these offsets, so the two methods must change together.
    ''' </summary>
    Public Sub FillMap() Implements IMemoryMap.FillMap
        Array.Copy(BitConverter.GetBytes(m_ModuleType), 0, m_MapModule.MemoryMap, 0, 2)
        Array.Copy(BitConverter.GetBytes(m_AlarmLink(4)), 0, m_MapModule.MemoryMap, 2, 2)
        Array.Copy(BitConverter.GetBytes(m_SetPoint1(4)), 0, m_MapModule.MemoryMap, 4, 2)
        Array.Copy(BitConverter.GetBytes(m_SetPoint2(4)), 0, m_MapModule.MemoryMap, 6, 2)
        Array.Copy(BitConverter.GetBytes(m_Delay(4)), 0, m_MapModule.MemoryMap, 8, 2)
        Array.Copy(BitConverter.GetBytes(m_AlarmLink(3)), 0, m_MapModule.MemoryMap, 10, 2)
        Array.Copy(BitConverter.GetBytes(m_SetPoint1(3)), 0, m_MapModule.MemoryMap, 12, 2)
        Array.Copy(BitConverter.GetBytes(m_SetPoint2(3)), 0, m_MapModule.MemoryMap, 14, 2)
        Array.Copy(BitConverter.GetBytes(m_Delay(3)), 0, m_MapModule.MemoryMap, 16, 2)
        Array.Copy(BitConverter.GetBytes(m_AlarmLink(2)), 0, m_MapModule.MemoryMap, 18, 2)
        Array.Copy(BitConverter.GetBytes(m_SetPoint1(2)), 0, m_MapModule.MemoryMap, 20, 2)
        Array.Copy(BitConverter.GetBytes(m_SetPoint2(2)), 0, m_MapModule.MemoryMap, 22, 2)
        Array.Copy(BitConverter.GetBytes(m_Delay(2)), 0, m_MapModule.MemoryMap, 24, 2)
        Array.Copy(BitConverter.GetBytes(m_AlarmLink(1)), 0, m_MapModule.MemoryMap, 26, 2)
        Array.Copy(BitConverter.GetBytes(m_SetPoint1(1)), 0, m_MapModule.MemoryMap, 28, 2)
        Array.Copy(BitConverter.GetBytes(m_SetPoint2(1)), 0, m_MapModule.MemoryMap, 30, 2)
        Array.Copy(BitConverter.GetBytes(m_Delay(1)), 0, m_MapModule.MemoryMap, 32, 2)
        Array.Copy(BitConverter.GetBytes(m_AlarmLink(0)), 0, m_MapModule.MemoryMap, 34, 2)
        Array.Copy(BitConverter.GetBytes(m_Delay(0)), 0, m_MapModule.MemoryMap, 36, 2)

        Array.Copy(BitConverter.GetBytes(m_PVWidthPanel), 0, m_MapModule.MemoryMap, 38, 2)
        Array.Copy(BitConverter.GetBytes(m_PVHeightPanel), 0, m_MapModule.MemoryMap, 40, 2)
        Array.Copy(BitConverter.GetBytes(m_PVTotalPanel), 0, m_MapModule.MemoryMap, 42, 2)
        ' The area takes four bytes, at offsets 44 to 47, because it is an Integer.
        Array.Copy(BitConverter.GetBytes(m_PVTotalPanelArea), 0, m_MapModule.MemoryMap, 44, 4)

        ' Each error link takes one byte, so values above 255 lose their high byte.
        m_MapModule.MemoryMap(48) = CTortalorClassGlobal.LoByte(m_AlarmLinkModuleError(0))
        m_MapModule.MemoryMap(49) = CTortalorClassGlobal.LoByte(m_AlarmLinkModuleError(1))
        m_MapModule.MemoryMap(50) = CTortalorClassGlobal.LoByte(m_AlarmLinkModuleError(2))
        m_MapModule.MemoryMap(51) = CTortalorClassGlobal.LoByte(m_AlarmLinkModuleError(3))
    End Sub
    ''' <summary>
    ''' Inverse of FillMap. It also overwrites m_ModuleType from offset 0, so the module type can
    ''' change to whatever the map holds.
    ''' </summary>
    Public Sub GetMap() Implements IMemoryMap.GetMap
        m_ModuleType = BitConverter.ToInt16(m_MapModule.MemoryMap, 0)
        m_AlarmLink(4) = BitConverter.ToInt16(m_MapModule.MemoryMap, 2)
        m_SetPoint1(4) = BitConverter.ToInt16(m_MapModule.MemoryMap, 4)
        m_SetPoint2(4) = BitConverter.ToInt16(m_MapModule.MemoryMap, 6)
        m_Delay(4) = BitConverter.ToInt16(m_MapModule.MemoryMap, 8)
        m_AlarmLink(3) = BitConverter.ToInt16(m_MapModule.MemoryMap, 10)
        m_SetPoint1(3) = BitConverter.ToInt16(m_MapModule.MemoryMap, 12)
        m_SetPoint2(3) = BitConverter.ToInt16(m_MapModule.MemoryMap, 14)
        m_Delay(3) = BitConverter.ToInt16(m_MapModule.MemoryMap, 16)
        m_AlarmLink(2) = BitConverter.ToInt16(m_MapModule.MemoryMap, 18)
        m_SetPoint1(2) = BitConverter.ToInt16(m_MapModule.MemoryMap, 20)
        m_SetPoint2(2) = BitConverter.ToInt16(m_MapModule.MemoryMap, 22)
        m_Delay(2) = BitConverter.ToInt16(m_MapModule.MemoryMap, 24)
        m_AlarmLink(1) = BitConverter.ToInt16(m_MapModule.MemoryMap, 26)
        m_SetPoint1(1) = BitConverter.ToInt16(m_MapModule.MemoryMap, 28)
        m_SetPoint2(1) = BitConverter.ToInt16(m_MapModule.MemoryMap, 30)
        m_Delay(1) = BitConverter.ToInt16(m_MapModule.MemoryMap, 32)
        m_AlarmLink(0) = BitConverter.ToInt16(m_MapModule.MemoryMap, 34)
        m_Delay(0) = BitConverter.ToInt16(m_MapModule.MemoryMap, 36)

        m_PVWidthPanel = BitConverter.ToInt16(m_MapModule.MemoryMap, 38)
        m_PVHeightPanel = BitConverter.ToInt16(m_MapModule.MemoryMap, 40)
        m_PVTotalPanel = BitConverter.ToInt16(m_MapModule.MemoryMap, 42)
        m_PVTotalPanelArea = BitConverter.ToInt32(m_MapModule.MemoryMap, 44)

        ' Single bytes widen to Short, so these always come back as 0 to 255.
        m_AlarmLinkModuleError(0) = m_MapModule.MemoryMap(48)
        m_AlarmLinkModuleError(1) = m_MapModule.MemoryMap(49)
        m_AlarmLinkModuleError(2) = m_MapModule.MemoryMap(50)
        m_AlarmLinkModuleError(3) = m_MapModule.MemoryMap(51)
    End Sub
#End Region

#Region "Stampa"
    ''' <summary>
    ''' Appends label/value rows after the base class rows. The strings alternate between a label
    ''' and its value. Module type VMU_S0 gets its own caption, and every other type uses the S30
    ''' caption. The method reads m_VmuMMainParameter, so that parameter must be set.
    ''' </summary>
    Public Overrides Function GetTableToPrint() As System.Collections.Generic.List(Of String)
        Dim cur As Integer = 0
        Dim ListAllarmLink() As CListControlItem = LinkAlarm.CaricaListAlarmLink()
        Dim ls As List(Of String) = MyBase.GetTableToPrint()
        With ls
            Dim frmtSetPoint As String
            Dim strUI As String
            Dim ui As String
            Dim FactorForUI As Single
            Dim MaxLength As Integer
            Dim MinLength As Integer
            Dim ScaleFixed As Integer
            Dim PVTotalPanelArea As Single
            Dim sModuleType As String = CTortalorClassGlobal.ResourcesString("tmModuleTypeVMU_S30")
            If m_ModuleType = CVmuXModule.VMU_S0 Then
                sModuleType = CTortalorClassGlobal.ResourcesString("tmModuleTypeVMU_S_S20")
            End If

            .Add(sModuleType & " " & String.Format(CTortalorClassGlobal.ResourcesString("tmModuloX"), m_ModuloPos))
            .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol0"))
            .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol1"))

            ' In imperial the stored tenths are scaled by 0.1 and shown with one decimal, so 591
            ' prints as 59.1 inches. The area uses the same divisors as
            ' GetPVTotalPanelArea_m2_Feet2.
            If PVUnitaIng = 0 Then
                FactorForUI = 1
                frmtSetPoint = "###0"
                strUI = CTortalorClassGlobal.ResourcesString("tmUIMillimetri")
                ui = CTortalorClassGlobal.ResourcesString("tmUISuperficieMetri")
                PVTotalPanelArea = CSng(m_PVTotalPanelArea / 1000000.0)
            Else
                FactorForUI = 0.1F
                frmtSetPoint = "##0.0"
                strUI = CTortalorClassGlobal.ResourcesString("tmUIInch")
                ui = CTortalorClassGlobal.ResourcesString("tmUISuperficieFeet")
                PVTotalPanelArea = CSng(m_PVTotalPanelArea / 14400.0)
            End If

            .Add(CTortalorClassGlobal.ResourcesString("FWVmuSParameter.Label8.Text"))
            .Add((m_PVHeightPanel * FactorForUI).ToString(frmtSetPoint) & " " & strUI)
            .Add(CTortalorClassGlobal.ResourcesString("FWVmuSParameter.Label4.Text"))
            .Add((m_PVWidthPanel * FactorForUI).ToString(frmtSetPoint) & " " & strUI)

            .Add(CTortalorClassGlobal.ResourcesString("FWVmuSParameter.Label1.Text"))
            .Add(m_PVTotalPanel.ToString("#0"))

            .Add(CTortalorClassGlobal.ResourcesString(5245))
            .Add(PVTotalPanelArea.ToString("#0.00") & " " & ui)

            ui = ""
            ' Slot 0 is printed only when string control is enabled, and slot 1 only when PV
            ' efficiency is enabled. Slots 2 to 4 are always printed. A slot linked to code 0
            ' shows only its link row.
            For i As Integer = 0 To 4
                If (i = 0 And Me.m_VmuMMainParameter.StringControlFunction <> 0) Or (i = 1 And Me.m_VmuMMainParameter.PVEfficiencyEnable <> 0) Or i > 1 Then
                    .Add(String.Format(CTortalorClassGlobal.ResourcesString(5230), CTortalorClassGlobal.ResourcesString(5221 + i), CTortalorClassGlobal.ResourcesString(5231))) '"PV%s link al sensore
                    .Add(ListAllarmLink(Array.IndexOf(ListAllarmLink, New CListControlItem("", m_AlarmLink(i)))).ItemTextNoID)
                    If m_AlarmLink(i) <> 0S Then
                        ' The slot index doubles as the alarm type for GetParameterForSetPoint: 1
                        ' is percent, 2 is kW, 3 is amperes and 4 is volts. Slot 0 has no
                        ' setpoints, so only its delay is printed.
                        If i > 0 Then
                            Me.GetParameterForSetPoint(i, MinLength, MaxLength, ScaleFixed, ui)
                            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5230), CTortalorClassGlobal.ResourcesString(5221 + i), CTortalorClassGlobal.ResourcesString(5232))) '"PV%s Setpoint 1
                            .Add(MelroNex.CScale.ConvValueToString(m_SetPoint1(i), ScaleFixed, ui))
                            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5230), CTortalorClassGlobal.ResourcesString(5221 + i), CTortalorClassGlobal.ResourcesString(5233))) '"PV%s Setpoint 2
                            .Add(MelroNex.CScale.ConvValueToString(m_SetPoint2(i), ScaleFixed, ui))
                        End If
                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5230), CTortalorClassGlobal.ResourcesString(5221 + i), CTortalorClassGlobal.ResourcesString(5234)))
                        .Add(m_Delay(i).ToString("##0") & " s.")
                    End If
                End If
            Next
            ' The four error links are always listed, each under its own resource label numbered
            ' from 5246.
            For i As Integer = 0 To 3
                .Add(CTortalorClassGlobal.ResourcesString(5246 + i))
                .Add(ListAllarmLink(Array.IndexOf(ListAllarmLink, New CListControlItem("", m_AlarmLinkModuleError(i)))).ItemTextNoID)
            Next
        End With
        Return ls
    End Function
#End Region

End Class

Partial Public Class CVmuXModule
    Public Const NO_MODULE As Short = 0
    Public Const VMU_S0 As Short = 2
    Public Const VMU_S30 As Short = 5
    Public Const VMU_P As Short = 3
    Public Const VMU_P2 As Short = 8
    Public Const VMU_O_AT As Short = 7
    Public Const VMU_O_I2 As Short = 6
    Public Const VMU_O_I2_R2 As Short = 4
    Public Const VMU_M_BASE As Short = 1
    ''' <summary>
    ''' The Short and Integer overloads of each check compare against the same constants, so callers
    ''' need not convert the code first.
    ''' </summary>
    Public Shared Function IsVMU_S(ByVal code As Short) As Boolean
        Return code = VMU_S30 Or code = VMU_S0
    End Function

    Public Shared Function IsVMU_S(ByVal code As Integer) As Boolean
        Return code = VMU_S30 Or code = VMU_S0
    End Function

    Public Shared Function IsVMU_P(ByVal code As Short) As Boolean
        Return code = VMU_P Or code = VMU_P2
    End Function

    Public Shared Function IsVMU_P(ByVal code As Integer) As Boolean
        Return code = VMU_P Or code = VMU_P2
    End Function

    Public Shared Function IsVMU_O(ByVal code As Short) As Boolean
        Return code = VMU_O_I2_R2 Or code = VMU_O_I2 Or code = VMU_O_AT
    End Function

    Public Shared Function IsVMU_O(ByVal code As Integer) As Boolean
        Return code = VMU_O_I2_R2 Or code = VMU_O_I2 Or code = VMU_O_AT
    End Function
    Public Shared Function IsNoModule(ByVal code As Short) As Boolean
        Return code = NO_MODULE
    End Function

    Public Shared Function IsNoModule(ByVal code As Integer) As Boolean
        Return code = NO_MODULE
    End Function
End Class
