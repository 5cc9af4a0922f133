''' <summary>
''' Holds the configuration of one master group: plant and group names, fifteen module codes with
''' their status words, plant and communication type, network addressing and the creation and change
''' dates. The same fields are moved four ways: to another instance through CopyTo, to a profile
''' file through SaveData/LoadData, to the instrument database through
''' SaveDataToDBInstr/LoadDataFromDBInstr, and to or from instrument memory through Add, FillMap and
''' GetMap. Add registers the memory blocks in a shared list, FillMap writes the names and the
''' ModBus address into them, and GetMap decodes module codes, statuses and names after a read.
''' </summary>
Public Class CGruppoMaster
    Inherits CDataWizardBaseLinkAlarm
    Implements IMemoryMap

#Region " Const "
    ''' <summary>
    ''' Highest absolute bus address a group may reach; CanAddGruppo compares StartNetworkAdd +
    ''' NextNetworkAdd - 1 against it.
    ''' </summary>
    Const MAX_REAL_NETWORK_ADD As Integer = 247
    ''' <summary>
    ''' Group-count ceilings per communication type, checked in CanAddGruppo as NextNetworkAdd - 1
    ''' &gt;= limit.
    ''' </summary>
    Const MAX_GROUP_RS485 As Integer = 247
    Const MAX_GROUP_GSM As Integer = 10
    Const MAX_GROUP_MODEM_RS485 As Integer = 10
#End Region

#Region "Private Var"
    ' Voci relative al gruppo Master attualmente caricato nella FWGruppoMaster Form
    ' ed a puro uso reportistica. 
    Dim m_NomeImpianto As String = ""
    ''' <summary>
    ''' Group name; GetMap replaces it with a formatted "unknown" text unless the memory block
    ''' carries the signature.
    ''' </summary>
    Dim m_NomeGruppo As String = ""
    ''' <summary>
    ''' Fifteen slots, indexes 0 to 14, each holding an eModuleCode value; CaricaDefaultValue sets
    ''' them all to NO_MODULE.
    ''' </summary>
    Dim m_Modulo(14) As Short
    ''' <summary>
    ''' Per-slot status bits read from memory; RealModule tests the disable bit here, and
    ''' SaveData/LoadData do not persist this array.
    ''' </summary>
    Dim m_ModuloStatus(14) As Short
    Dim m_TipoImpianto As Short = 0
    ''' <summary>
    ''' Base of the absolute addressing; RealNetworkAdd and LastNetworkAdd both add offsets to this
    ''' value.
    ''' </summary>
    Dim m_StartNetworkAdd As Short = 1
    Dim m_TelephoneNumber As String = ""
    ''' <summary>
    ''' Address of this group relative to StartNetworkAdd, where 1 means the start address itself.
    ''' </summary>
    Dim m_NetworkAdd As Short = 1
    ''' <summary>
    ''' Next free relative address; NextNetworkAdd - 1 is the number of groups already used.
    ''' </summary>
    Dim m_NextNetworkAdd As Short = 0
    ''' <summary>
    ''' 0 for RS485 or Ethernet, 1 for GSM, 2 for RS485 modem, as tested in CanAddGruppo and
    ''' GetTableToPrint.
    ''' </summary>
    Dim m_TipoComunicazione As Short = 0

    ''' <summary>
    ''' These initializers are overwritten by CaricaDefaultValue, which the constructors run through
    ''' InitClass.
    ''' </summary>
    Dim m_DataCreazione As String = Now.ToShortDateString
    Dim m_DataVariazione As String = Now.ToShortDateString
    Dim m_DownloadToVMU As Boolean = True
#End Region

#Region " Private Var Memory Map"
    Dim m_MapModuleCode(14) As CMemoryMap
    ''' <summary>
    ''' Block at 0x500 holding the signature text, the plant name and the group name, laid out by
    ''' FillMap.
    ''' </summary>
    Dim m_Map0500_057F As New CMemoryMap(&H500, &H80, MemoryMapReadWrite.ReadWrite)
    ''' <summary>
    ''' Block at 0x62 that receives the two bytes of RealNetworkAdd in FillMap.
    ''' </summary>
    Dim m_MapRS485Address As New CMemoryMap(&H62, &H1, MemoryMapReadWrite.ReadWrite)
#End Region

    Public Sub New()
        MyBase.new("CGruppoMaster")
        ' Loads defaults before building the module-code blocks, so the object is usable right
        ' after construction.
        InitClass()
    End Sub

    ''' <summary>
    ''' Lets a derived type pass its own name to the base constructor instead of "CGruppoMaster".
    ''' </summary>
    Public Sub New(ByVal className As String)
        MyBase.new(className)
        InitClass()
    End Sub

    Private Sub InitClass()
        CaricaDefaultValue()
        InitMemoryMap()
    End Sub

    ''' <summary>
    ''' Resets every field to its default; it is public, so callers can clear a group already in
    ''' use.
    ''' </summary>
    Public Sub CaricaDefaultValue()
        m_NomeImpianto = CTortalorClassGlobal.ResourcesString("tmImpiantoSenzaNome")
        m_NomeGruppo = CTortalorClassGlobal.ResourcesString("tmGruppoSenzaNome")
        For Idx As Integer = 0 To 14
            m_Modulo(Idx) = eModuleCode.NO_MODULE
            m_ModuloStatus(Idx) = 0
        Next
        m_TipoImpianto = 0
        m_StartNetworkAdd = 1
        m_NetworkAdd = 1
        ' Next address 2 means one group (relative address 1) is already taken.
        m_NextNetworkAdd = 2
        m_TelephoneNumber = ""

        m_DataCreazione = Now.ToShortDateString
        m_DataVariazione = Now.ToShortDateString
        m_DownloadToVMU = True
    End Sub

    Public Property NomeImpianto() As String
        Get
            Return m_NomeImpianto
        End Get
        Set(ByVal Value As String)
            m_NomeImpianto = Value
        End Set
    End Property

    Public Property NomeGruppo() As String
        Get
            Return m_NomeGruppo
        End Get
        Set(ByVal Value As String)
            m_NomeGruppo = Value
        End Set
    End Property

    ''' <summary>
    ''' Default property, so Me(i) in the database methods reads and writes module slot i; indexes
    ''' outside 0-14 raise an array bounds exception.
    ''' </summary>
    Default Public Property Modulo(ByVal index As Integer) As Short
        Get
            Return m_Modulo(index)
        End Get
        Set(ByVal Value As Short)
            m_Modulo(index) = Value
        End Set
    End Property

    Public Property ModuloStatus(ByVal index As Integer) As Short
        Get
            Return m_ModuloStatus(index)
        End Get
        Set(ByVal Value As Short)
            m_ModuloStatus(index) = Value
        End Set
    End Property

    Public Property TipoImpianto() As Short
        Get
            Return m_TipoImpianto
        End Get
        Set(ByVal Value As Short)
            m_TipoImpianto = Value
        End Set
    End Property

    Public Property StartNetworkAdd() As Short
        Get
            Return m_StartNetworkAdd
        End Get
        Set(ByVal Value As Short)
            m_StartNetworkAdd = Value
        End Set
    End Property

    Public Property TelephoneNumber() As String
        Get
            Return (m_TelephoneNumber)
        End Get
        Set(ByVal Value As String)
            m_TelephoneNumber = Value
        End Set
    End Property

    Public Property NetworkAdd() As Short
        Get
            Return (m_NetworkAdd)
        End Get
        Set(ByVal Value As Short)
            m_NetworkAdd = Value
        End Set
    End Property

    Public Property NextNetworkAdd() As Short
        Get
            Return (m_NextNetworkAdd)
        End Get
        Set(ByVal Value As Short)
            m_NextNetworkAdd = Value
        End Set
    End Property

    Public Property TipoComunicazione() As Short
        Get
            Return (m_TipoComunicazione)
        End Get
        Set(ByVal Value As Short)
            m_TipoComunicazione = Value
        End Set
    End Property

    Public Property DataCreazione() As String
        Get
            Return m_DataCreazione
        End Get
        Set(ByVal Value As String)
            m_DataCreazione = Value
        End Set
    End Property

    Public Property DataVariazione() As String
        Get
            Return m_DataVariazione
        End Get
        Set(ByVal Value As String)
            m_DataVariazione = Value
        End Set
    End Property

    Public Property DownloadToVMU() As Boolean
        Get
            Return m_DownloadToVMU
        End Get
        Set(ByVal Value As Boolean)
            m_DownloadToVMU = Value
        End Set
    End Property

    ''' <summary>
    ''' True when the slot holds a module whose status does not have the VMU_GAV_DisableSingle bit
    ''' set; the bit is read through the enum of the matching VMU family (S, P or O). If the code
    ''' fits none of the families, the assert fires and the Boolean default False is returned.
    ''' </summary>
    Public ReadOnly Property RealModule(ByVal modulePos As Short) As Boolean
        Get
            If m_Modulo(modulePos) = eModuleCode.NO_MODULE Then
                Return False
            ElseIf CVmuXModule.IsVMU_S(m_Modulo(modulePos)) = True Then
                Return CTortalorClassGlobal.BitTest(m_ModuloStatus(modulePos), CVMUSBase.FWStatus.VMU_GAV_DisableSingle) = False
            ElseIf CVmuXModule.IsVMU_P(m_Modulo(modulePos)) = True Then
                Return CTortalorClassGlobal.BitTest(m_ModuloStatus(modulePos), CVMUPBase.FWStatus.VMU_GAV_DisableSingle) = False
            ElseIf CVmuXModule.IsVMU_O(m_Modulo(modulePos)) = True Then
                Return CTortalorClassGlobal.BitTest(m_ModuloStatus(modulePos), CVMUOBase.FWStatus.VMU_GAV_DisableSingle) = False
            End If

            System.Diagnostics.Trace.Assert(False, "Tipo di modulo non previsto")
        End Get
    End Property

    Public ReadOnly Property RealNetworkAdd() As Short
        Get
            ' Example: StartNetworkAdd 10 and NetworkAdd 3 give 3 + 10 - 1 = 12.
            Return m_NetworkAdd + m_StartNetworkAdd - 1
        End Get
    End Property

    Public ReadOnly Property LastNetworkAdd() As Short
        Get
            ' Last address in use: NextNetworkAdd - 1 groups starting at StartNetworkAdd, so Start
            ' 10 and Next 4 give 10 + 4 - 2 = 12.
            Return m_StartNetworkAdd + m_NextNetworkAdd - 2
        End Get
    End Property

    ''' <summary>
    ''' Counts the slots whose code is a VMU-S type; empty slots are skipped by the same test.
    ''' </summary>
    Public ReadOnly Property TotalVmuS() As Short
        Get
            Dim totVmuS As Short = 0

            For i As Integer = 0 To 14
                If CVmuXModule.IsVMU_S(m_Modulo(i)) = True Then
                    totVmuS += 1
                End If
            Next i
            Return totVmuS
        End Get
    End Property

    ''' <summary>
    ''' Returns at the first VMU-P slot without scanning the rest.
    ''' </summary>
    Public ReadOnly Property IsPresentVmuP() As Boolean
        Get
            Dim totVmuS As Short = 0

            For i As Integer = 0 To 14
                If CVmuXModule.IsVMU_P(m_Modulo(i)) = True Then
                    Return True
                End If
            Next i
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Indica se attualmente possono essere aggiunti nuovi gruppi
    '''(dopo che l'utente li ha modificati).
    ''' Ho mantenuto questo comportamento perchè strano.
    ''' Un master seriale puo avere 1 gruppo
    ''' Un master Ethernet o VMU puo avere 1 gruppo; il fronte/retro lo conta come
    '''1 gruppo anche se sono 2
    ''' Un master RS422 puo avere 2 gruppi e cosi sucessivamente, il fronte/retro lo
    '''conta come 1 gruppo anche se sono 2
    ''' Un master GSM puo avere 1 gruppo o i2 gruppi
    ''' Un master RS422 in competizione puo avere 2 gruppi
    ''' EODD 805
    ''' </summary>
    Public ReadOnly Property CanAddGruppo() As Boolean
        Get
            ' Ho mantenuto questo comportamento perchè strano.
            ' Un master seriale puo avere 1 gruppo
            ' Un master Ethernet o VMU puo avere 1 gruppo; il fronte/retro lo conta come
            '1 gruppo anche se sono 2
            ' Un master RS422 puo avere 2 gruppi e cosi sucessivamente, il fronte/retro lo
            '                conta come 1 gruppo anche se sono 2
            ' Un master GSM puo avere 1 gruppo o i2 gruppi
            ' Un master RS422 in competizione puo avere 2 gruppi
            ' EODD 805

            If (m_TipoImpianto = 0) Then
                ' Plant type 0 never accepts more groups; types other than 0 and 1 fall through to
                ' True.
                Return False
            ElseIf (m_TipoImpianto = 1) Then
                If (m_TipoComunicazione = 0) Then ' RS485 o Ethernet
                    ' RS485/Ethernet: blocked once 247 groups exist, or when the next absolute
                    ' address would pass 247, e.g. Start 240 and Next 9 give 248.
                    If ((m_NextNetworkAdd - 1 >= MAX_GROUP_RS485)) Then Return False
                    If ((m_NextNetworkAdd + m_StartNetworkAdd - 1 > MAX_REAL_NETWORK_ADD)) Then Return False
                ElseIf (m_TipoComunicazione = 1) Then 'GSM
                    ' GSM only limits the group count: Next 11 gives 10 >= 10 and stops further
                    ' additions.
                    If ((m_NextNetworkAdd - 1 >= MAX_GROUP_GSM)) Then Return False
                ElseIf (m_TipoComunicazione = 2) Then 'Modem 485
                    ' Modem RS485 uses both the 10-group ceiling and the same absolute address
                    ' ceiling as plain RS485.
                    If ((m_NextNetworkAdd - 1 >= MAX_GROUP_MODEM_RS485)) Then Return False
                    If ((m_NextNetworkAdd + m_StartNetworkAdd - 1 > MAX_REAL_NETWORK_ADD)) Then Return False
                End If
            End If
            Return True
        End Get
    End Property

    ''' <summary>
    ''' Copia i dati tortalor classe in input.
    ''' </summary>
    ''' <param name="obj"></param>
    Overrides Sub CopyTo(ByVal obj As CDataWizardBase)
        ' Base fields are copied first; CType then throws InvalidCastException if obj is not a
        ' CGruppoMaster.
        MyBase.CopyTo(obj)

        Dim instr As CGruppoMaster = CType(obj, CGruppoMaster)
        Dim Idx As Integer

        With instr
            ' Voci relative al gruppo Master attualmente caricato nella FWGruppoMaster Form
            ' ed a puro uso reportistica. 
            .NomeImpianto = NomeImpianto
            .NomeGruppo = NomeGruppo
            ' Statuses are copied along with codes so RealModule gives the same answer on the
            ' copy.
            For Idx = 0 To 14
                .Modulo(Idx) = Me.Modulo(Idx)
                .ModuloStatus(Idx) = Me.ModuloStatus(Idx)
            Next

            'Carico da Me nell'oggetto progettato i dati relativi alla configurazione dell'impianto e del gruppo
            .TipoImpianto = TipoImpianto
            .StartNetworkAdd = StartNetworkAdd
            .TelephoneNumber = TelephoneNumber

            .NetworkAdd = NetworkAdd
            .NextNetworkAdd = NextNetworkAdd
            .TipoComunicazione = TipoComunicazione
            .DataCreazione = DataCreazione
            ' The target gets a fresh change date and DownloadToVMU True instead of this object's
            ' values, marking the copy as modified and pending download.
            .DataVariazione = Now.ToShortDateString
            .DownloadToVMU = True
        End With
    End Sub

#Region " Save and Load configuration "
    ''' <summary>
    ''' Writes each field under the ClassName section, then the LinkAlarm settings; LoadData must
    ''' read the same keys.
    ''' </summary>
    Overrides Sub SaveData(ByVal ProfileFile As MelroNex.Profile)
        MyBase.SaveData(ProfileFile)

        ProfileFile.SetValue(ClassName, "m_NomeImpianto", m_NomeImpianto)
        ProfileFile.SetValue(ClassName, "m_NomeGruppo", m_NomeGruppo)
        For Idx As Integer = 0 To 14
            ' Keys are m_Modulo01 to m_Modulo15: Idx 0 becomes "m_Modulo01" through the {0:D2}
            ' format.
            ProfileFile.SetValue(ClassName, String.Format("m_Modulo{0:D2}", Idx + 1), m_Modulo(Idx))
        Next
        ProfileFile.SetValue(ClassName, "m_TipoImpianto", m_TipoImpianto)
        ProfileFile.SetValue(ClassName, "m_StartNetworkAdd", m_StartNetworkAdd)
        ProfileFile.SetValue(ClassName, "m_TelephoneNumber", m_TelephoneNumber)

        ProfileFile.SetValue(ClassName, "m_NetworkAdd", m_NetworkAdd)
        ProfileFile.SetValue(ClassName, "m_NextNetworkAdd", m_NextNetworkAdd)
        ProfileFile.SetValue(ClassName, "m_TipoComunicazione", m_TipoComunicazione)

        ProfileFile.SetValue(ClassName, "m_DataCreazione", m_DataCreazione)
        ProfileFile.SetValue(ClassName, "m_DataVariazione", m_DataVariazione)
        ProfileFile.SetValue(ClassName, "m_DownloadToVMU", m_DownloadToVMU)

        LinkAlarm.SaveData(ProfileFile)
    End Sub

    ''' <summary>
    ''' Mirror of SaveData; each missing key falls back to the given default, and module statuses
    ''' are left unchanged because they are not stored.
    ''' </summary>
    Overrides Sub LoadData(ByVal ProfileFile As MelroNex.Profile)
        MyBase.LoadData(ProfileFile)

        m_NomeImpianto = ProfileFile.GetValue(ClassName, "m_NomeImpianto", "")
        m_NomeGruppo = ProfileFile.GetValue(ClassName, "m_NomeGruppo", "")
        For Idx As Integer = 0 To 14
            ' A missing slot key reads as 0.
            m_Modulo(Idx) = ProfileFile.GetValue(ClassName, String.Format("m_Modulo{0:D2}", Idx + 1), 0S)
        Next
        m_TipoImpianto = ProfileFile.GetValue(ClassName, "m_TipoImpianto", 0S)
        m_StartNetworkAdd = ProfileFile.GetValue(ClassName, "m_StartNetworkAdd", 1S)
        m_TelephoneNumber = ProfileFile.GetValue(ClassName, "m_TelephoneNumber", "")

        m_NetworkAdd = ProfileFile.GetValue(ClassName, "m_NetworkAdd", 1S)
        m_NextNetworkAdd = ProfileFile.GetValue(ClassName, "m_NextNetworkAdd", 1S)
        m_TipoComunicazione = ProfileFile.GetValue(ClassName, "m_TipoComunicazione", 0S)

        m_DataCreazione = ProfileFile.GetValue(ClassName, "m_DataCreazione", Now.ToShortDateString)
        m_DataVariazione = ProfileFile.GetValue(ClassName, "m_DataVariazione", Now.ToShortDateString)
        m_DownloadToVMU = ProfileFile.GetValue(ClassName, "m_DownloadToVMU", False)

        LinkAlarm.LoadData(ProfileFile)
    End Sub

    ''' <summary>
    ''' Reads the first row of the CGruppoMaster and CInfoGruppo queries for IDGruppo; if either
    ''' query returns no row, Rows(0) throws. The plant name and the module statuses are not loaded
    ''' here.
    ''' </summary>
    Overrides Sub LoadDataFromDBInstr(ByVal IDGruppo As Integer)
        MyBase.LoadDataFromDBInstr(IDGruppo)
        Dim cmRow As InstrProgramDataSet.CGruppoMasterRow
        Dim ciRow As InstrProgramDataSet.CInfoGruppoRow

        cmRow = CType(My.DataBase.DBInstrConfig.AdapterManager.CGruppoMasterTableAdapter.GetDataByIDGruppo(IDGruppo).Rows(0), InstrProgramDataSet.CGruppoMasterRow)
        With cmRow
            NomeGruppo = .m_NomeGruppo
            ' Me(n) goes through the default Modulo property, mapping columns m_Modulo01..15 to
            ' slots 0..14.
            Me(0) = .m_Modulo01
            Me(1) = .m_Modulo02
            Me(2) = .m_Modulo03
            Me(3) = .m_Modulo04
            Me(4) = .m_Modulo05
            Me(5) = .m_Modulo06
            Me(6) = .m_Modulo07
            Me(7) = .m_Modulo08
            Me(8) = .m_Modulo09
            Me(9) = .m_Modulo10
            Me(10) = .m_Modulo11
            Me(11) = .m_Modulo12
            Me(12) = .m_Modulo13
            Me(13) = .m_Modulo14
            Me(14) = .m_Modulo15

            TipoImpianto = .m_TipoImpianto
            TipoComunicazione = .m_TipoComunicazione
            StartNetworkAdd = .m_StartNetworkAdd
            NetworkAdd = .m_NetworkAdd
            NextNetworkAdd = .m_NextNetworkAdd
            TelephoneNumber = .m_TelephoneNumber
        End With

        ciRow = CType(My.DataBase.DBInstrConfig.AdapterManager.CInfoGruppoTableAdapter.GetDataByIDGruppo(IDGruppo).Rows(0), InstrProgramDataSet.CInfoGruppoRow)
        With ciRow
            DataCreazione = .m_DataCreazione
            DataVariazione = .m_DataVariazione
            DownloadToVMU = .m_DownloadToVMU
        End With
    End Sub

    ''' <summary>
    ''' With create True a new row keyed by IDGruppo is inserted; otherwise the existing row is
    ''' filled and edited. Update then sends the pending change of each table to the database.
    ''' </summary>
    Overrides Sub SaveDataToDBInstr(ByVal IDGruppo As Integer, ByVal create As Boolean)
        MyBase.SaveDataToDBInstr(IDGruppo, create)

        Dim cmRow As InstrProgramDataSet.CGruppoMasterRow
        Dim ciRow As InstrProgramDataSet.CInfoGruppoRow

        If (create) Then
            cmRow = My.DataBase.DBInstrConfig.CGruppoMaster.NewCGruppoMasterRow()
            ' Clearing the shared table before adding the new row leaves that row as the only
            ' pending change for Update.
            My.DataBase.DBInstrConfig.CGruppoMaster.Clear()
            cmRow.IDGruppo = IDGruppo
            My.DataBase.DBInstrConfig.CGruppoMaster.AddCGruppoMasterRow(cmRow)
        Else
            ' Fill loads the stored row for IDGruppo, and the code edits Rows(0), which must
            ' exist.
            My.DataBase.DBInstrConfig.AdapterManager.CGruppoMasterTableAdapter.FillByIDGruppo(My.DataBase.DBInstrConfig.CGruppoMaster, IDGruppo)
            cmRow = CType(My.DataBase.DBInstrConfig.CGruppoMaster.Rows(0), InstrProgramDataSet.CGruppoMasterRow)
        End If
        With cmRow
            .m_NomeGruppo = NomeGruppo
            .m_Modulo01 = Me(0)
            .m_Modulo02 = Me(1)
            .m_Modulo03 = Me(2)
            .m_Modulo04 = Me(3)
            .m_Modulo05 = Me(4)
            .m_Modulo06 = Me(5)
            .m_Modulo07 = Me(6)
            .m_Modulo08 = Me(7)
            .m_Modulo09 = Me(8)
            .m_Modulo10 = Me(9)
            .m_Modulo11 = Me(10)
            .m_Modulo12 = Me(11)
            .m_Modulo13 = Me(12)
            .m_Modulo14 = Me(13)
            .m_Modulo15 = Me(14)

            .m_TipoImpianto = TipoImpianto
            .m_TipoComunicazione = TipoComunicazione
            .m_StartNetworkAdd = StartNetworkAdd
            .m_NetworkAdd = NetworkAdd
            .m_NextNetworkAdd = NextNetworkAdd
            .m_TelephoneNumber = TelephoneNumber
        End With
        ' Group settings are stored before the info row; both tables go through the same
        ' create-or-edit pattern.
        My.DataBase.DBInstrConfig.AdapterManager.CGruppoMasterTableAdapter.Update(My.DataBase.DBInstrConfig.CGruppoMaster)

        If (create) Then
            ciRow = My.DataBase.DBInstrConfig.CInfoGruppo.NewCInfoGruppoRow()
            My.DataBase.DBInstrConfig.CInfoGruppo.Clear()
            ciRow.IDGruppo = IDGruppo
            My.DataBase.DBInstrConfig.CInfoGruppo.AddCInfoGruppoRow(ciRow)
        Else
            My.DataBase.DBInstrConfig.AdapterManager.CInfoGruppoTableAdapter.FillByIDGruppo(My.DataBase.DBInstrConfig.CInfoGruppo, IDGruppo)
            ciRow = CType(My.DataBase.DBInstrConfig.CInfoGruppo.Rows(0), InstrProgramDataSet.CInfoGruppoRow)
        End If
        With ciRow
            .m_DataCreazione = DataCreazione
            .m_DataVariazione = DataVariazione
            .m_DownloadToVMU = DownloadToVMU
        End With
        My.DataBase.DBInstrConfig.AdapterManager.CInfoGruppoTableAdapter.Update(My.DataBase.DBInstrConfig.CInfoGruppo)
    End Sub
#End Region

#Region "Memory Map"
    ''' <summary>
    ''' Each of the 15 module slots gets a read-only block 8 addresses apart starting at 0x308; slot
    ''' 14 starts at 0x308 + 112 = 0x378.
    ''' </summary>
    Private Sub InitMemoryMap()
        For Idx As Short = 0 To 14
            m_MapModuleCode(Idx) = New CMemoryMap(&H308S + Idx * 8, 2, MemoryMapReadWrite.Read)
        Next
    End Sub

    ''' <summary>
    ''' Appends this group's blocks to the shared list and marks each valid; the per-slot module
    ''' blocks are added only in Read mode, while the names block and the RS485 address block are
    ''' added in every mode.
    ''' </summary>
    Public Sub Add(ByVal ListMemoryMap As List(Of CMemoryMap), ByVal ibi As CInstrBaseInfo, ByVal ReadWriteMode As MemoryMapReadWrite) Implements IMemoryMap.Add
        If ReadWriteMode = MemoryMapReadWrite.Read Then
            For Idx As Short = 0 To 14
                m_MapModuleCode(Idx).ValidMap = True
                ListMemoryMap.Add(m_MapModuleCode(Idx))
            Next
        End If
        m_Map0500_057F.ValidMap = True
        ListMemoryMap.Add(m_Map0500_057F)
        m_MapRS485Address.ValidMap = True
        ListMemoryMap.Add(m_MapRS485Address)
    End Sub

    ''' <summary>
    ''' Fills the blocks registered by Add before a write; the layout must match what GetMap
    ''' decodes.
    ''' </summary>
    Public Sub FillMap() Implements IMemoryMap.FillMap
        ' Scrivo "Eos-Array" code at address 0x500
        Array.Copy(CTortalorClassGlobal.StringToByteArray("Eos-Array"), 0, m_Map0500_057F.MemoryMap, 0, 9)
        ' Zero after the nine signature bytes terminates the string at offset 9.
        m_Map0500_057F.MemoryMap(9) = CByte(0)
        ' Scrivo Nome Impianto at address 0x50A, 51 caratteri
        Array.Copy(CTortalorClassGlobal.StringToByteArray(m_NomeImpianto), 0, m_Map0500_057F.MemoryMap, 10, Math.Min(m_NomeImpianto.Length, 50))
        m_Map0500_057F.MemoryMap(10 + Math.Min(m_NomeImpianto.Length, 50)) = 0
        ' Scrivo Nome Gruppo at address 0x53D, 51 caratteri
        Array.Copy(CTortalorClassGlobal.StringToByteArray(m_NomeGruppo), 0, m_Map0500_057F.MemoryMap, 61, Math.Min(m_NomeGruppo.Length, 50))
        m_Map0500_057F.MemoryMap(61 + Math.Min(m_NomeGruppo.Length, 50)) = 0

        ' Scrivo indirizzo seriale ModBus at address 0x62
        Array.Copy(BitConverter.GetBytes(CShort(RealNetworkAdd)), 0, m_MapRS485Address.MemoryMap, 0, 2)
    End Sub

    ''' <summary>
    ''' Decodes blocks filled by a read: codes from bytes 0-1 and statuses from bytes 2-3 of each
    ''' slot block, then names from the 0x500 block.
    ''' </summary>
    Public Sub GetMap() Implements IMemoryMap.GetMap
        Dim NomeImpianto As String

        For Idx As Integer = 0 To 14
            m_Modulo(Idx) = BitConverter.ToInt16(m_MapModuleCode(Idx).MemoryMap, 0)

            System.Diagnostics.Trace.Assert(((m_Modulo(Idx) = eModuleCode.NO_MODULE) Or _
                                            (m_Modulo(Idx) = eModuleCode.VMU_S0) Or _
                                            (m_Modulo(Idx) = eModuleCode.VMU_S30) Or _
                                            (m_Modulo(Idx) = eModuleCode.VMU_O_I2_R2) Or _
                                            (m_Modulo(Idx) = eModuleCode.VMU_O_I2) Or _
                                            (m_Modulo(Idx) = eModuleCode.VMU_P) Or _
                                            (m_Modulo(Idx) = eModuleCode.VMU_O_AT) Or _
                                            (m_Modulo(Idx) = eModuleCode.VMU_P2)), _
                                            "Codifica modulo non prevista")

            ' Status is taken from the same slot block as the code, two bytes further in.
            m_ModuloStatus(Idx) = BitConverter.ToInt16(m_MapModuleCode(Idx).MemoryMap, 2)
        Next

        ' Default value
        m_NomeImpianto = CTortalorClassGlobal.ResourcesString("tmImpiantoUnknown")
        ' Fallback names are set first and kept when the block has no signature; the group
        ' fallback text includes the current relative address.
        m_NomeGruppo = String.Format(CTortalorClassGlobal.ResourcesString("tmGruppoUnknown"), m_NetworkAdd.ToString)

        NomeImpianto = CTortalorClassGlobal.ByteArraySZToString(m_Map0500_057F.MemoryMap, 0)

        ' Names are trusted only when the signature written by FillMap is found at offset 0.
        If NomeImpianto = "Eos-Array" Then
            m_NomeImpianto = CTortalorClassGlobal.ByteArraySZToString(m_Map0500_057F.MemoryMap, 10)
            m_NomeGruppo = CTortalorClassGlobal.ByteArraySZToString(m_Map0500_057F.MemoryMap, 61)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Appends label/value string pairs after the base rows: a header, the group name, a fixed
    ''' VMU-M entry for position 0, either the address or the telephone number, and one row per
    ''' module slot.
    ''' </summary>
    Public Overrides Function GetTableToPrint() As List(Of String)
        ' Devo aggiungere alla fine
        Dim ListString As List(Of String) = MyBase.GetTableToPrint

        With ListString
            .Add(CTortalorClassGlobal.ResourcesString(5010))
            .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol0"))
            .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol1"))

            'Inserisco nome gruppo
            .Add(CTortalorClassGlobal.ResourcesString("FWGruppoMaster.Label2.Text"))
            .Add(m_NomeGruppo)

            'So già che nel gruppo principale posso avere un VMU-M di default
            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5018), (String.Format(CTortalorClassGlobal.ResourcesString("tmModuloX"), 0))))
            .Add("VMU-M")

            ' Type 0 prints the absolute address RealNetworkAdd; any other type prints the
            ' telephone number.
            If m_TipoComunicazione = 0 Then
                'Indirizzo VMU
                .Add(CTortalorClassGlobal.ResourcesString("FWGruppoMaster.frmNetworkAdd.Text"))
                .Add(RealNetworkAdd.ToString("##0"))
            Else
                ' Numero Telefono Connesso
                .Add(CTortalorClassGlobal.ResourcesString(1029))
                .Add(m_TelephoneNumber)
            End If

            Dim listT As CListControlItem() = CTortalorClassGlobal.ResourcesToControlItem("tmModuleVMUX", 0, 7)
            Dim pos As Integer

            For Idx As Integer = 0 To 14
                ' Ristampa modulo ID
                .Add(String.Format(CTortalorClassGlobal.ResourcesString(5018), (String.Format(CTortalorClassGlobal.ResourcesString("tmModuloX"), Idx + 1))))
                ' Finds the resource item whose code equals the slot's module code, and its
                ' translated text is printed.
                pos = Array.IndexOf(listT, New CListControlItem("", Modulo(Idx)))
                System.Diagnostics.Trace.Assert(pos <> -1, "Modulo non previsto")
                ' Aggiungo stringa tradotta del modulo
                .Add(listT(pos).ItemTextNoID)
            Next
        End With
        Return ListString
    End Function

End Class
