''' <summary>
''' Holds the settings of one output module: two digital outputs, each with an output type, an
''' initial state and on/off hours and minutes, plus three digital-input usage values. The output
''' type, the initial state and the input usage are mirrored into the inherited LinkAlarm table as
''' they are set, so that table and the local arrays stay in step. The same values move through four
''' channels: a profile file (SaveData/LoadData), a database row
''' (SaveDataToDBInstr/LoadDataFromDBInstr), a byte memory map (FillMap/GetMap) and a printable list
''' of lines (GetTableToPrint). Memory-map calls need an instance built with the position-and-type
''' constructor, because only that constructor creates the map.
''' </summary>
Public Class CVmuOParameter
    Inherits CDataWizardBaseLinkAlarm
    Implements IMemoryMap

    ''' <summary>
    ''' Profile section name for a positioned module; the position is padded to two digits, so
    ''' position 3 gives "CVmuModulo03_VmuO".
    ''' </summary>
    Private Const NEW_CLASS_NAME As String = "CVmuModulo{0}_VmuO"

    ''' <summary>
    ''' Each of these Short arrays has two elements (indices 0 and 1), one per digital output.
    ''' </summary>
    Private m_TypeDigOut(1) As Short
    Private m_InitialOutState(1) As Short
    Private m_OnHour(1) As Short
    Private m_OnMinute(1) As Short
    Private m_OffHour(1) As Short
    Private m_OffMinute(1) As Short
    ''' <summary>
    ''' Three elements, one per digital input, unlike the two-element output arrays.
    ''' </summary>
    Private m_DigInUse(2) As Short


    ''' <summary>
    ''' One-based module position. It selects the LinkAlarm slots and the memory-map address, so it
    ''' must be set before any setter that writes to LinkAlarm runs.
    ''' </summary>
    Private m_ModuloPos As Short = 0
    Private m_ModuleType As Short = 4 '4 = VMU_O, 6 = VMU_O_I2, 7 = VMU_O_I3R1

    Private m_VmuMMainParameter As CVmuMMainParameter
    Private m_MapModule As CMemoryMap

    Public Sub New()
        MyBase.New("CVmuOParameter")
        InitClass()
    End Sub
    Public Sub New(ByVal className As String)
        MyBase.New(className)
        InitClass()
    End Sub
    ''' <summary>
    ''' The position is stored before InitClass because the default values pass through setters that
    ''' write LinkAlarm at slots derived from m_ModuloPos. InitMemoryMap also reads the position, so
    ''' it has to run after the assignment.
    ''' </summary>
    Public Sub New(ByVal modulePos As Short, ByVal moduleType As Short)
        MyBase.New(String.Format(NEW_CLASS_NAME, modulePos.ToString("00")))
        m_ModuloPos = modulePos
        m_ModuleType = moduleType
        InitClass()
        InitMemoryMap()
    End Sub
    Private Sub InitClass()
        CaricaDefaultValue()
    End Sub

    ''' <summary>
    ''' Resets both outputs to no type, off, and on/off times of 12:00, and clears the three input
    ''' flags. Because it writes through the properties, LinkAlarm is reset as well. LoadData and
    ''' LoadDataFromDBInstr fall back to the same values.
    ''' </summary>
    Private Sub CaricaDefaultValue()
        Dim index As Integer
        For index = 0 To 1
            ' Me(index) goes through the default property TypeDigOut.
            Me(index) = CInstrCode.TypeDigOut.None
            Me.InitialOutState(index) = CInstrCode.OutState.Off
            Me.OnHour(index) = 12
            Me.OnMinute(index) = 0
            Me.OffHour(index) = 12
            Me.OffMinute(index) = 0
        Next
        For index = 0 To 2
            Me.DigInUse(index) = 0
        Next
    End Sub
    ''' <summary>
    ''' Pushes the cached arrays into LinkAlarm without reading anything back. Output values go to
    ''' slot m_ModuloPos - 1, while input usage goes to slot m_ModuloPos, which matches the indexing
    ''' the property setters use.
    ''' </summary>
    Public Sub SincronizeLinkAlarm()
        Dim i As Integer
        For i = 0 To 1
            MyBase.LinkAlarm.UseModeDigOut(m_ModuloPos - 1, i) = m_TypeDigOut(i)
            MyBase.LinkAlarm.InitialOutState(m_ModuloPos - 1, i) = m_InitialOutState(i)
            MyBase.LinkAlarm.DigInUse(m_ModuloPos, i) = m_DigInUse(i)
        Next
        ' The third input has no output counterpart, so it is written outside the two-iteration
        ' loop.
        MyBase.LinkAlarm.DigInUse(m_ModuloPos, 2) = m_DigInUse(2)
    End Sub
    ''' <summary>
    ''' Default property, so obj(i) means obj.TypeDigOut(i). Valid indices are 0 and 1; any other
    ''' index throws from the array before LinkAlarm is touched.
    ''' </summary>
    Default Public Property TypeDigOut(ByVal index As Integer) As Short
        Get
            Return m_TypeDigOut(index)
        End Get
        Set(ByVal Value As Short)
            m_TypeDigOut(index) = Value
            MyBase.LinkAlarm.UseModeDigOut(m_ModuloPos - 1, index) = Value
        End Set
    End Property
    Public Property InitialOutState(ByVal index As Integer) As Short
        Get
            Return m_InitialOutState(index)
        End Get
        Set(ByVal Value As Short)
            m_InitialOutState(index) = Value
            MyBase.LinkAlarm.InitialOutState(m_ModuloPos - 1, index) = Value
        End Set
    End Property
    ''' <summary>
    ''' The on/off hour and minute properties are stored only locally. Unlike the type and initial
    ''' state, they are not mirrored into LinkAlarm.
    ''' </summary>
    Public Property OnHour(ByVal index As Integer) As Short
        Get
            Return m_OnHour(index)
        End Get
        Set(ByVal Value As Short)
            m_OnHour(index) = Value
        End Set
    End Property
    Public Property OnMinute(ByVal index As Integer) As Short
        Get
            Return m_OnMinute(index)
        End Get
        Set(ByVal Value As Short)
            m_OnMinute(index) = Value
        End Set
    End Property
    Public Property OffHour(ByVal index As Integer) As Short
        Get
            Return m_OffHour(index)
        End Get
        Set(ByVal Value As Short)
            m_OffHour(index) = Value
        End Set
    End Property
    Public Property OffMinute(ByVal index As Integer) As Short
        Get
            Return m_OffMinute(index)
        End Get
        Set(ByVal Value As Short)
            m_OffMinute(index) = Value
        End Set
    End Property
    ''' <summary>
    ''' The getter first reloads the cached value from LinkAlarm, so LinkAlarm is the authority for
    ''' input usage. A value changed there by other code wins over the local array on the next read.
    ''' </summary>
    Public Property DigInUse(ByVal index As Integer) As Short
        Get
            m_DigInUse(index) = Me.LinkAlarm.DigInUse(m_ModuloPos, index)
            Return m_DigInUse(index)
        End Get
        Set(ByVal Value As Short)
            m_DigInUse(index) = Value
            Me.LinkAlarm.DigInUse(m_ModuloPos, index) = Value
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
    ''' <summary>
    ''' Maps the type codes noted on m_ModuleType to localized names. Any other code yields a fixed,
    ''' non-localized error text.
    ''' </summary>
    Public ReadOnly Property ModuleName() As String
        Get
            If (m_ModuleType = 4) Then
                Return CTortalorClassGlobal.ResourcesString("tmModuleTypeVMU_O")
            ElseIf (m_ModuleType = 7) Then
                Return CTortalorClassGlobal.ResourcesString("tmModuleTypeVMU_O_I3R1")
            ElseIf (m_ModuleType = 6) Then
                Return CTortalorClassGlobal.ResourcesString("tmModuleTypeVMU_O_I2")
            Else
                Return "Error code VMU_O"
            End If
        End Get
    End Property
    Public Property VmuMMainParameter() As CVmuMMainParameter
        Get
            Return m_VmuMMainParameter
        End Get
        Set(ByVal Value As CVmuMMainParameter)
            m_VmuMMainParameter = Value
        End Set
    End Property
    ''' <summary>
    ''' Reads straight through m_VmuMMainParameter, so that reference has to be assigned before this
    ''' property is used.
    ''' </summary>
    Public ReadOnly Property UnitaIng() As Short
        Get
            Return m_VmuMMainParameter.UnitaIngFormat
        End Get
    End Property
    ''' <summary>
    ''' The target keeps its own ModuloPos, ModuleType and VmuMMainParameter; only the per-channel
    ''' values are copied. They are written through the target's setters, so they land in the
    ''' target's LinkAlarm slots.
    ''' </summary>
    Public Overrides Sub CopyTo(ByVal obj As CDataWizardBase)
        MyBase.CopyTo(obj)
        ' Implicit narrowing conversion: obj must really be a CVmuOParameter, or the conversion
        ' throws.
        Dim d As CVmuOParameter = obj
        Dim index As Integer
        With d
            For index = 0 To 1
                .TypeDigOut(index) = Me.TypeDigOut(index)
                .InitialOutState(index) = Me.InitialOutState(index)
                .OnHour(index) = Me.OnHour(index)
                .OnMinute(index) = Me.OnMinute(index)
                .OffHour(index) = Me.OffHour(index)
                .OffMinute(index) = Me.OffMinute(index)
            Next
            For index = 0 To 2
                ' Reading Me.DigInUse refreshes this instance's cache from its own LinkAlarm
                ' before the value is copied.
                .DigInUse(index) = Me.DigInUse(index)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Keys are the field name plus a two-digit index, for example "m_OnHour01" or "m_DigInUse02",
    ''' all under this instance's ClassName section.
    ''' </summary>
    Public Overrides Sub SaveData(ByVal ProfileFile As MelroNex.Profile)
        MyBase.SaveData(ProfileFile)
        Dim index As Integer
        For index = 0 To 1
            ProfileFile.SetValue(ClassName, "m_TypeDigOut" & index.ToString("00"), Me.TypeDigOut(index))
            ProfileFile.SetValue(ClassName, "m_InitialOutState" & index.ToString("00"), Me.InitialOutState(index))
            ProfileFile.SetValue(ClassName, "m_OnHour" & index.ToString("00"), Me.OnHour(index))
            ProfileFile.SetValue(ClassName, "m_OnMinute" & index.ToString("00"), Me.OnMinute(index))
            ProfileFile.SetValue(ClassName, "m_OffHour" & index.ToString("00"), Me.OffHour(index))
            ProfileFile.SetValue(ClassName, "m_OffMinute" & index.ToString("00"), Me.OffMinute(index))
        Next

        For index = 0 To 2
            ProfileFile.SetValue(ClassName, "m_DigInUse" & index.ToString("00"), Me.DigInUse(index))
        Next
    End Sub

    ''' <summary>
    ''' Each GetValue default equals the CaricaDefaultValue default, so a missing key loads the same
    ''' value a new instance would have.
    ''' </summary>
    Public Overrides Sub LoadData(ByVal ProfileFile As MelroNex.Profile)
        MyBase.LoadData(ProfileFile)
        Dim index As Integer
        For index = 0 To 1
            Me.TypeDigOut(index) = ProfileFile.GetValue(ClassName, "m_TypeDigOut" & index.ToString("00"), CShort(CInstrCode.TypeDigOut.None))
            Me.InitialOutState(index) = ProfileFile.GetValue(ClassName, "m_InitialOutState" & index.ToString("00"), CShort(CInstrCode.OutState.Off))
            Me.OnHour(index) = ProfileFile.GetValue(ClassName, "m_OnHour" & index.ToString("00"), CShort(12))
            Me.OnMinute(index) = ProfileFile.GetValue(ClassName, "m_OnMinute" & index.ToString("00"), CShort(0))
            Me.OffHour(index) = ProfileFile.GetValue(ClassName, "m_OffHour" & index.ToString("00"), CShort(12))
            Me.OffMinute(index) = ProfileFile.GetValue(ClassName, "m_OffMinute" & index.ToString("00"), CShort(0))
        Next
        For index = 0 To 2
            DigInUse(index) = ProfileFile.GetValue(ClassName, "m_DigInUse" & index.ToString("00"), CShort(0))
        Next
    End Sub
    ''' <summary>
    ''' Reads the row for this module position and group. Columns m_Base01 to m_Base0F hold the
    ''' fifteen channel values in the order SaveDataToDBInstr writes them.
    ''' </summary>
    Public Overrides Sub LoadDataFromDBInstr(ByVal IDGruppo As Integer)
        Dim drInstr As DataRow

        MyBase.LoadDataFromDBInstr(IDGruppo)
        drInstr = My.DataBase.DBInstrConfig.GenericRowModuleXX(ModuloPos, IDGruppo)
        ' m_Base00 stores the module type. A row saved for a different type is ignored and
        ' defaults are loaded instead; for example, a row holding 6 is ignored by an instance
        ' whose type is 4.
        If (Me.m_ModuleType = CShort(drInstr("m_Base00"))) Then
            With drInstr
                Me.TypeDigOut(0) = .Item("m_Base01")
                Me.InitialOutState(0) = .Item("m_Base02")
                Me.OnHour(0) = .Item("m_Base03")
                Me.OnMinute(0) = .Item("m_Base04")
                Me.OffHour(0) = .Item("m_Base05")
                Me.OffMinute(0) = .Item("m_Base06")
                Me.TypeDigOut(1) = .Item("m_Base07")
                Me.InitialOutState(1) = .Item("m_Base08")
                Me.OnHour(1) = .Item("m_Base09")
                Me.OnMinute(1) = .Item("m_Base0A")
                Me.OffHour(1) = .Item("m_Base0B")
                Me.OffMinute(1) = .Item("m_Base0C")
                Me.DigInUse(0) = .Item("m_Base0D")
                Me.DigInUse(1) = .Item("m_Base0E")
                Me.DigInUse(2) = .Item("m_Base0F")
            End With
        Else
            CaricaDefaultValue()
        End If
    End Sub

    ''' <summary>
    ''' With create set, a fresh row is made for the position and tagged with the group ID;
    ''' otherwise the existing row is fetched. Both paths fill the same columns and finish with
    ''' UpdateGenericRowModuleXX.
    ''' </summary>
    Public Overrides Sub SaveDataToDBInstr(ByVal IDGruppo As Integer, ByVal create As Boolean)
        Dim drInstr As DataRow

        MyBase.SaveDataToDBInstr(IDGruppo, create)
        If (create) Then
            drInstr = My.DataBase.DBInstrConfig.NewGenericRowModuleXX(ModuloPos)
            drInstr("IDGruppo") = IDGruppo
        Else
            drInstr = My.DataBase.DBInstrConfig.GenericRowModuleXX(ModuloPos, IDGruppo)
        End If

        With drInstr
            ' The type is saved in m_Base00 so that LoadDataFromDBInstr can reject rows saved for
            ' another module type.
            .Item("m_Base00") = Me.ModuleType
            .Item("m_Base01") = Me.TypeDigOut(0)
            .Item("m_Base02") = Me.InitialOutState(0)
            .Item("m_Base03") = Me.OnHour(0)
            .Item("m_Base04") = Me.OnMinute(0)
            .Item("m_Base05") = Me.OffHour(0)
            .Item("m_Base06") = Me.OffMinute(0)
            .Item("m_Base07") = Me.TypeDigOut(1)
            .Item("m_Base08") = Me.InitialOutState(1)
            .Item("m_Base09") = Me.OnHour(1)
            .Item("m_Base0A") = Me.OnMinute(1)
            .Item("m_Base0B") = Me.OffHour(1)
            .Item("m_Base0C") = Me.OffMinute(1)
            .Item("m_Base0D") = Me.DigInUse(0)
            .Item("m_Base0E") = Me.DigInUse(1)
            .Item("m_Base0F") = Me.DigInUse(2)
        End With
        My.DataBase.DBInstrConfig.UpdateGenericRowModuleXX(ModuloPos, drInstr)
    End Sub

#Region "IMemoryMap"
    Private Sub InitMemoryMap()
        ' Each module position gets a 32-unit block after USCITE_VMU, so position 3 starts at
        ' USCITE_VMU + 64. The length 13 equals the count of two-byte values FillMap writes
        ' (offsets 0 through 24).
        m_MapModule = New CMemoryMap(CInstrCode.AddressMemoryMap.USCITE_VMU + CShort(CShort(m_ModuloPos - 1) * 32), 13, MemoryMapReadWrite.ReadWrite)
    End Sub
    ''' <summary>
    ''' Marks the map valid and adds it to the caller's list. The info and mode arguments are not
    ''' used here.
    ''' </summary>
    Public Sub Add(ByVal ListMemoryMap As List(Of CMemoryMap), ByVal ibi As CInstrBaseInfo, ByVal ReadWriteMode As MemoryMapReadWrite) Implements IMemoryMap.Add
        m_MapModule.ValidMap = True
        ListMemoryMap.Add(m_MapModule)
    End Sub
    Public Sub FillMap() Implements IMemoryMap.FillMap
        ' BitConverter produces bytes in host byte order. GetMap reads them back with the same
        ' converter, so the layout round-trips on the same platform. Input usage is not part of
        ' this layout.
        Array.Copy(BitConverter.GetBytes(Me.m_ModuleType), 0, m_MapModule.MemoryMap, 0, 2)
        '1)  Uscita digitale
        Array.Copy(BitConverter.GetBytes(m_TypeDigOut(0)), 0, m_MapModule.MemoryMap, 2, 2)
        Array.Copy(BitConverter.GetBytes(m_InitialOutState(0)), 0, m_MapModule.MemoryMap, 4, 2)
        Array.Copy(BitConverter.GetBytes(m_OnHour(0)), 0, m_MapModule.MemoryMap, 6, 2)
        Array.Copy(BitConverter.GetBytes(m_OnMinute(0)), 0, m_MapModule.MemoryMap, 8, 2)
        Array.Copy(BitConverter.GetBytes(m_OffHour(0)), 0, m_MapModule.MemoryMap, 10, 2)
        Array.Copy(BitConverter.GetBytes(m_OffMinute(0)), 0, m_MapModule.MemoryMap, 12, 2)

        '2)  Uscita digitale
        Array.Copy(BitConverter.GetBytes(m_TypeDigOut(1)), 0, m_MapModule.MemoryMap, 14, 2)
        Array.Copy(BitConverter.GetBytes(m_InitialOutState(1)), 0, m_MapModule.MemoryMap, 16, 2)
        Array.Copy(BitConverter.GetBytes(m_OnHour(1)), 0, m_MapModule.MemoryMap, 18, 2)
        Array.Copy(BitConverter.GetBytes(m_OnMinute(1)), 0, m_MapModule.MemoryMap, 20, 2)
        Array.Copy(BitConverter.GetBytes(m_OffHour(1)), 0, m_MapModule.MemoryMap, 22, 2)
        Array.Copy(BitConverter.GetBytes(m_OffMinute(1)), 0, m_MapModule.MemoryMap, 24, 2)
    End Sub
    ''' <summary>
    ''' Overwrites m_ModuleType from the map. The type and initial state go through their setters,
    ''' so LinkAlarm is updated too, while the times go straight into the fields. Offsets must match
    ''' FillMap exactly: type at 0, output 1 at 2 to 12, output 2 at 14 to 24.
    ''' </summary>
    Public Sub GetMap() Implements IMemoryMap.GetMap
        Me.m_ModuleType = BitConverter.ToInt16(m_MapModule.MemoryMap, 0)
        Me.TypeDigOut(0) = BitConverter.ToInt16(m_MapModule.MemoryMap, 2)
        Me.InitialOutState(0) = BitConverter.ToInt16(m_MapModule.MemoryMap, 4)
        Me.m_OnHour(0) = BitConverter.ToInt16(m_MapModule.MemoryMap, 6)
        Me.m_OnMinute(0) = BitConverter.ToInt16(m_MapModule.MemoryMap, 8)
        Me.m_OffHour(0) = BitConverter.ToInt16(m_MapModule.MemoryMap, 10)
        Me.m_OffMinute(0) = BitConverter.ToInt16(m_MapModule.MemoryMap, 12)

        Me.TypeDigOut(1) = BitConverter.ToInt16(m_MapModule.MemoryMap, 14)
        Me.InitialOutState(1) = BitConverter.ToInt16(m_MapModule.MemoryMap, 16)
        Me.m_OnHour(1) = BitConverter.ToInt16(m_MapModule.MemoryMap, 18)
        Me.m_OnMinute(1) = BitConverter.ToInt16(m_MapModule.MemoryMap, 20)
        Me.m_OffHour(1) = BitConverter.ToInt16(m_MapModule.MemoryMap, 22)
        Me.m_OffMinute(1) = BitConverter.ToInt16(m_MapModule.MemoryMap, 24)
    End Sub
#End Region

#Region "Stampa"
    ''' <summary>
    ''' Appends to the base lines a title line, two column headers, then label/value pairs. Type 4
    ''' prints both outputs, and type 7 prints output 1 plus the three inputs. Any other type,
    ''' including 6, adds nothing beyond the base lines.
    ''' </summary>
    Public Overrides Function GetTableToPrint() As List(Of String)
        Dim lst As List(Of String) = MyBase.GetTableToPrint
        Dim index As Integer
        Dim dt As DateTime
        With lst
            If Me.m_ModuleType = 4 Then
                'Uscita digitale
                .Add(CTortalorClassGlobal.ResourcesString("tmModuleTypeVMU_O") & " " & String.Format(CTortalorClassGlobal.ResourcesString("tmModuloX"), m_ModuloPos))
                .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol0"))
                .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol1"))
                For index = 0 To 1
                    .Add(String.Format(CTortalorClassGlobal.ResourcesString(5251), (index + 1).ToString("0"), CTortalorClassGlobal.ResourcesString("FWVmuOParameter.frmTypeDigOut.Text"))) 'Tipo di uscita
                    .Add(CTortalorClassGlobal.ResourcesString("optTypeDigOut", CInt(Me.m_TypeDigOut(index))))
                    ' Only the fields that apply to the output type are printed: the initial state
                    ' for On_Off, and the on/off times for Timer.
                    If (Me.m_TypeDigOut(index) = CInstrCode.TypeDigOut.On_Off) Then
                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5251), (index + 1).ToString("0"), CTortalorClassGlobal.ResourcesString("FWVmuOParameter.frmInitialOutState.Text"))) 'Stato iniziale
                        .Add(CTortalorClassGlobal.ResourcesString("optInitialOutState", CInt(Me.m_InitialOutState(index))))
                    ElseIf (Me.m_TypeDigOut(index) = CInstrCode.TypeDigOut.Timer) Then
                        Dim formatTime As String = "HH:mm"
                        ' Needs m_VmuMMainParameter to be set. For an on time of 13:05, the
                        ' default pattern prints "13:05" and the AmPm pattern prints "01:05 PM";
                        ' the invariant culture keeps the AM/PM designators fixed.
                        If (m_VmuMMainParameter.UnitaIngFormat = CInstrCode.UnitaIngFormat.AmPm) Then formatTime = "hh:mm tt"
                        ' The date part is a fixed placeholder so that only the time is formatted.
                        ' DateTime throws ArgumentOutOfRangeException for an hour outside 0 to 23
                        ' or a minute outside 0 to 59.
                        dt = New DateTime(1900, 1, 1, m_OnHour(index), m_OnMinute(index), 0)
                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5251), (index + 1).ToString("0"), CTortalorClassGlobal.ResourcesString("FWVmuOParameter.frmOnTime.Text"))) 'Ora di accensione
                        .Add(dt.ToString(formatTime, System.Globalization.CultureInfo.InvariantCulture))
                        dt = New DateTime(1900, 1, 1, m_OffHour(index), m_OffMinute(index), 0)
                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5251), (index + 1).ToString("0"), CTortalorClassGlobal.ResourcesString("FWVmuOParameter.frmOffTime.Text"))) 'Ora di spegnimento
                        .Add(dt.ToString(formatTime, System.Globalization.CultureInfo.InvariantCulture))
                    End If
                Next
            ElseIf Me.m_ModuleType = 7 Then
                'VMU_O_I3R1 ha solo un canale Out e 3 input per abilitazioni
                .Add(CTortalorClassGlobal.ResourcesString("tmModuleTypeVMU_O_I3R1") & " " & String.Format(CTortalorClassGlobal.ResourcesString("tmModuloX"), m_ModuloPos))
                .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol0"))
                .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol1"))
                index = 0 'Solo la prima uscita
                .Add(String.Format(CTortalorClassGlobal.ResourcesString(5251), (index + 1).ToString("0"), CTortalorClassGlobal.ResourcesString("FWVmuOParameter.frmTypeDigOut.Text"))) 'Tipo di uscita
                .Add(CTortalorClassGlobal.ResourcesString("optTypeDigOut", CInt(Me.m_TypeDigOut(index))))
                If (Me.m_TypeDigOut(index) = CInstrCode.TypeDigOut.On_Off) Then
                    .Add(String.Format(CTortalorClassGlobal.ResourcesString(5251), (index + 1).ToString("0"), CTortalorClassGlobal.ResourcesString("FWVmuOParameter.frmInitialOutState.Text"))) 'Stato iniziale
                    .Add(CTortalorClassGlobal.ResourcesString("optInitialOutState", CInt(Me.m_InitialOutState(index))))
                ElseIf (Me.m_TypeDigOut(index) = CInstrCode.TypeDigOut.Timer) Then
                    Dim formatTime As String = "HH:mm"
                    If (m_VmuMMainParameter.UnitaIngFormat = CInstrCode.UnitaIngFormat.AmPm) Then formatTime = "hh:mm tt"
                    dt = New DateTime(1900, 1, 1, m_OnHour(index), m_OnMinute(index), 0)
                    .Add(String.Format(CTortalorClassGlobal.ResourcesString(5251), (index + 1).ToString("0"), CTortalorClassGlobal.ResourcesString("FWVmuOParameter.frmOnTime.Text"))) 'Ora di accensione
                    .Add(dt.ToString(formatTime, System.Globalization.CultureInfo.InvariantCulture))
                    dt = New DateTime(1900, 1, 1, m_OffHour(index), m_OffMinute(index), 0)
                    .Add(String.Format(CTortalorClassGlobal.ResourcesString(5251), (index + 1).ToString("0"), CTortalorClassGlobal.ResourcesString("FWVmuOParameter.frmOffTime.Text"))) 'Ora di spegnimento
                    .Add(dt.ToString(formatTime, System.Globalization.CultureInfo.InvariantCulture))
                End If
                ' Reads the m_DigInUse cache directly, not the DigInUse property, so the printed
                ' values are not refreshed from LinkAlarm first.
                For index = 0 To 2
                    .Add(String.Format(CTortalorClassGlobal.ResourcesString(5252), (index + 1).ToString("0"), CTortalorClassGlobal.ResourcesString("FWVmuOParameter.frmUsoDigIn.Text"))) 'Uso degli ingressi digitali
                    .Add(CTortalorClassGlobal.ResourcesString("optUsoDigIn", CInt(Me.m_DigInUse(index))))
                Next
            End If
        End With
        Return lst
    End Function

#End Region
End Class
