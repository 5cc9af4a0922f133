''' <summary>
''' Stores link-alarm settings for 15 module positions with two digital outputs each, plus three
''' 16-bit digital-input masks, and moves them between memory, a profile file and the
''' InstrProgramDataSet tables. CopyTo, SaveData/LoadData and SaveDataToDBInstr/LoadDataFromDBInstr
''' each call the base first and then handle their own fields. CDataWizardBaseLinkAlarm gives every
''' derived wizard one shared CLinkAlarm, which CResetCmd uses when printing. CResetCmd keeps a bit
''' set of reset requests. Through IMemoryMap it adds the matching read and write maps to a caller's
''' list and fills the write buffers from those flags and from values read back.
''' </summary>
Public Class CLinkAlarm
    Inherits CDataWizardBase
    ''' <summary>
    ''' Indexed by module position 0..14 and output 0..1. The default -1 means not configured, and
    ''' only the value 1 makes an output appear in CaricaListAlarmLink.
    ''' </summary>
    Private m_UseModeDigOut(14, 1) As Int16
    ''' <summary>
    ''' Uses the same 15 x 2 layout and defaults to -1. It reaches the database only inside the
    ''' packed TypeDigOut column.
    ''' </summary>
    Private m_InitialOutState(14, 1) As Int16
    ''' <summary>
    ''' Per-output alarm count, 0 by default. In the database the entries for module positions 0..2
    ''' also carry digital-input mask bytes in their high byte.
    ''' </summary>
    Private m_TotalLinkAlarm(14, 1) As Int16
    Private m_TotalLinkError(14, 1) As Int16
    ''' <summary>
    ''' Holds three masks, one per canale 0..2. Bit n marks module position n, so bits 0..14 are the
    ''' ones used.
    ''' </summary>
    Private m_DigInUseMask(2) As Int16

    Public Sub New()
        ' Loads the defaults straight away, so a new object starts with use mode and initial state
        ' at -1 rather than 0.
        MyBase.New("CLinkAlarm")
        InitClass()
    End Sub

    ''' <summary>
    ''' Lets a derived class pass its own name to the base.
    ''' </summary>
    Public Sub New(ByVal className As String)
        MyBase.New(className)
        InitClass()
    End Sub

    Private Sub InitClass()
        CaricaDefaultValue()
    End Sub

    ''' <summary>
    ''' Sets mode and initial state to -1 and both counts to 0 for every output, then clears all
    ''' three input masks.
    ''' </summary>
    Private Sub CaricaDefaultValue()
        For index As Integer = 0 To 14
            For digOut As Integer = 0 To 1
                m_UseModeDigOut(index, digOut) = -1
                m_InitialOutState(index, digOut) = -1
                m_TotalLinkAlarm(index, digOut) = 0
                m_TotalLinkError(index, digOut) = 0
            Next
        Next

        ' Uses Length, so the loop follows the array size of three masks.
        For digInUse As Integer = 0 To m_DigInUseMask.Length - 1
            m_DigInUseMask(digInUse) = 0
        Next
    End Sub

    ''' <summary>
    ''' Resets the same four per-output tables as CaricaDefaultValue but leaves m_DigInUseMask as it
    ''' is.
    ''' </summary>
    Public Sub Azzera()
        For index As Integer = 0 To 14
            For digOut As Integer = 0 To 1
                m_UseModeDigOut(index, digOut) = -1
                m_InitialOutState(index, digOut) = -1
                m_TotalLinkAlarm(index, digOut) = 0
                m_TotalLinkError(index, digOut) = 0
            Next
        Next
    End Sub

    ''' <summary>
    ''' Default property whose getter packs the low byte of UseModeDigOut and the low byte of
    ''' InitialOutState into one Int16 with MakeShort. The setter splits a value back, putting
    ''' LoByte into the use mode and HiByte into the initial state. CopyTo and the database columns
    ''' use this packed form. Indices are not range-checked, so values outside 0..14 or 0..1 fail at
    ''' the array access.
    ''' </summary>
    Default Public Property TypeDigOut(ByVal modulePos As Integer, ByVal canale As Integer) As Int16
        Get
            Dim retVal As Int16 = CTortalorClassGlobal.MakeShort(CTortalorClassGlobal.LoByte(UseModeDigOut(modulePos, canale)), CTortalorClassGlobal.LoByte(InitialOutState(modulePos, canale)))
            Return retVal
        End Get
        Set(ByVal value As Int16)
            UseModeDigOut(modulePos, canale) = CTortalorClassGlobal.LoByte(value)
            InitialOutState(modulePos, canale) = CTortalorClassGlobal.HiByte(value)
        End Set
    End Property


    Public Property UseModeDigOut(ByVal modulePos As Integer, ByVal canale As Integer) As Int16
        Get
            Return m_UseModeDigOut(modulePos, canale)
        End Get
        Set(ByVal value As Int16)
            m_UseModeDigOut(modulePos, canale) = value
        End Set
    End Property

    Public Property InitialOutState(ByVal modulePos As Integer, ByVal canale As Integer) As Int16
        Get
            Return m_InitialOutState(modulePos, canale)
        End Get
        Set(ByVal value As Int16)
            m_InitialOutState(modulePos, canale) = value
        End Set
    End Property

    Public Property TotalLinkAlarm(ByVal modulePos As Integer, ByVal canale As Integer) As Int16
        Get
            Return m_TotalLinkAlarm(modulePos, canale)
        End Get
        Set(ByVal value As Int16)
            m_TotalLinkAlarm(modulePos, canale) = value
        End Set
    End Property

    Public Property TotalLinkError(ByVal modulePos As Integer, ByVal canale As Integer) As Int16
        Get
            Return m_TotalLinkError(modulePos, canale)
        End Get
        Set(ByVal value As Int16)
            m_TotalLinkError(modulePos, canale) = value
        End Set
    End Property

    ''' <summary>
    ''' Reads or writes bit modulePos of the mask for canale. The getter returns 1 or 0; the setter
    ''' sets the bit only for value 1 and clears it for any other value, so 2 also clears it.
    ''' </summary>
    Public Property DigInUse(ByVal modulePos As Integer, ByVal canale As Integer) As Int16
        Get
            If CTortalorClassGlobal.BitTest(m_DigInUseMask(canale), modulePos) = True Then
                Return 1
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As Int16)
            If value = 1 Then
                m_DigInUseMask(canale) = CTortalorClassGlobal.BitSet(m_DigInUseMask(canale), modulePos)
            Else
                m_DigInUseMask(canale) = CTortalorClassGlobal.BitClear(m_DigInUseMask(canale), modulePos)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Exposes the whole 16-bit mask for one canale; CopyTo, the profile code and the database code
    ''' use this form.
    ''' </summary>
    Public Property DigInUseBitMask(ByVal canale As Integer) As Int16
        Get
            Return m_DigInUseMask(canale)
        End Get
        Set(ByVal value As Int16)
            m_DigInUseMask(canale) = value
        End Set
    End Property

    ''' <summary>
    ''' Copies every setting into obj, which must be a CLinkAlarm or the implicit cast fails. Use
    ''' mode and initial state travel together through the packed TypeDigOut.
    ''' </summary>
    Public Overrides Sub CopyTo(ByVal obj As CDataWizardBase)
        MyBase.CopyTo(obj)
        Dim linkAlarm As CLinkAlarm = obj
        With linkAlarm
            For index As Integer = 0 To 14
                For digOut As Integer = 0 To 1
                    .TypeDigOut(index, digOut) = Me.TypeDigOut(index, digOut)
                    .TotalLinkAlarm(index, digOut) = Me.TotalLinkAlarm(index, digOut)
                    .TotalLinkError(index, digOut) = Me.TotalLinkError(index, digOut)
                Next
            Next
            For digIn As Integer = 0 To 2
                .DigInUseBitMask(digIn) = Me.DigInUseBitMask(digIn)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Writes each value under a key built from the field name and two-digit indices. For example,
    ''' index 3 and output 1 give "m_UseModeDigOut0301", and the masks take one index, as in
    ''' "m_DigInUseMask02".
    ''' </summary>
    Public Overrides Sub SaveData(ByVal ProfileFile As MelroNex.Profile)
        MyBase.SaveData(ProfileFile)
        For index As Integer = 0 To 14
            For digOut As Integer = 0 To 1
                ProfileFile.SetValue(ClassName, "m_UseModeDigOut" & index.ToString("00") & digOut.ToString("00"), Me.UseModeDigOut(index, digOut))
                ProfileFile.SetValue(ClassName, "m_InitialOutState" & index.ToString("00") & digOut.ToString("00"), Me.InitialOutState(index, digOut))
                ProfileFile.SetValue(ClassName, "m_TotalLinkAlarm" & index.ToString("00") & digOut.ToString("00"), Me.TotalLinkAlarm(index, digOut))
                ProfileFile.SetValue(ClassName, "m_TotalLinkError" & index.ToString("00") & digOut.ToString("00"), Me.TotalLinkError(index, digOut))
            Next
        Next
        For digIn As Integer = 0 To 2
            ProfileFile.SetValue(ClassName, "m_DigInUseMask" & digIn.ToString("00"), Me.DigInUseBitMask(digIn))
        Next
    End Sub

    ''' <summary>
    ''' Reads the keys SaveData writes. The fallback values passed to GetValue match
    ''' CaricaDefaultValue: -1 for mode and state, 0 for counts and masks.
    ''' </summary>
    Public Overrides Sub LoadData(ByVal ProfileFile As MelroNex.Profile)
        MyBase.LoadData(ProfileFile)
        For index As Integer = 0 To 14
            For digOut As Integer = 0 To 1
                Me.UseModeDigOut(index, digOut) = ProfileFile.GetValue(ClassName, "m_UseModeDigOut" & index.ToString("00") & digOut.ToString("00"), -1S)
                Me.InitialOutState(index, digOut) = ProfileFile.GetValue(ClassName, "m_InitialOutState" & index.ToString("00") & digOut.ToString("00"), -1S)
                Me.TotalLinkAlarm(index, digOut) = ProfileFile.GetValue(ClassName, "m_TotalLinkAlarm" & index.ToString("00") & digOut.ToString("00"), CType(0, Int16))
                Me.TotalLinkError(index, digOut) = ProfileFile.GetValue(ClassName, "m_TotalLinkError" & index.ToString("00") & digOut.ToString("00"), CType(0, Int16))
            Next
        Next
        For digIn As Integer = 0 To 2
            Me.DigInUseBitMask(digIn) = ProfileFile.GetValue(ClassName, "m_DigInUseMask" & digIn.ToString("00"), 0S)
        Next
    End Sub

    'Tipo uscita digitale del da DB specificando IDGruppo
    Public Overrides Sub LoadDataFromDBInstr(ByVal IDGruppo As Integer)
        ' Reads the single row for IDGruppo, and Rows(0) throws if the group has none. Column
        ' names use underscored two-digit indices, for example "m_TypeDigOut_03_01". The
        ' m_TotalLinkAlarm columns go into a temporary array first because, for module positions
        ' 0..2, their high byte holds mask bytes rather than part of the count.
        MyBase.LoadDataFromDBInstr(IDGruppo)
        Dim initialOutStateTemp(14, 1) As Int16


        Dim CLinkAlarm As InstrProgramDataSet.CLinkAlarmRow = CType(My.DataBase.DBInstrConfig.AdapterManager.CLinkAlarmTableAdapter.GetDataByIDGruppo(IDGruppo).Rows(0), InstrProgramDataSet.CLinkAlarmRow)
        Dim fieldNameTypeDigOut As String = "m_TypeDigOut_{0:D2}_{1:D2}"
        Dim fieldNameTotalLinkError As String = "m_TotalLinkError_{0:D2}_{1:D2}"
        Dim fieldNameTotalLinkAlarm As String = "m_TotalLinkAlarm_{0:D2}_{1:D2}"
        With CLinkAlarm
            For index As Integer = 0 To 14
                For digOut As Integer = 0 To 1
                    ' The packed column restores both use mode and initial state through the
                    ' TypeDigOut setter.
                    Me.TypeDigOut(index, digOut) = .Item(String.Format(fieldNameTypeDigOut, index, digOut))
                    Me.TotalLinkError(index, digOut) = .Item(String.Format(fieldNameTotalLinkError, index, digOut))
                    initialOutStateTemp(index, digOut) = .Item(String.Format(fieldNameTotalLinkAlarm, index, digOut))
                Next
            Next
        End With
        ' Rebuilds mask k (k = 0..2) from high bytes, mirroring SaveDataToDBInstr: output 0 of
        ' module k supplies the mask's low byte and output 1 its high byte.
        Me.DigInUseBitMask(0) = CTortalorClassGlobal.MakeShort(CTortalorClassGlobal.HiByte(initialOutStateTemp(0, 0)) _
                                                            , CTortalorClassGlobal.HiByte(initialOutStateTemp(0, 1)))
        ' Keeps only the low byte as the alarm count for these two entries.
        initialOutStateTemp(0, 0) = CTortalorClassGlobal.LoByte(initialOutStateTemp(0, 0))
        initialOutStateTemp(0, 1) = CTortalorClassGlobal.LoByte(initialOutStateTemp(0, 1))
        Me.DigInUseBitMask(1) = CTortalorClassGlobal.MakeShort(CTortalorClassGlobal.HiByte(initialOutStateTemp(1, 0)) _
                                                            , CTortalorClassGlobal.HiByte(initialOutStateTemp(1, 1)))
        initialOutStateTemp(1, 0) = CTortalorClassGlobal.LoByte(initialOutStateTemp(1, 0))
        initialOutStateTemp(1, 1) = CTortalorClassGlobal.LoByte(initialOutStateTemp(1, 1))
        Me.DigInUseBitMask(2) = CTortalorClassGlobal.MakeShort(CTortalorClassGlobal.HiByte(initialOutStateTemp(2, 0)) _
                                                            , CTortalorClassGlobal.HiByte(initialOutStateTemp(2, 1)))
        initialOutStateTemp(2, 0) = CTortalorClassGlobal.LoByte(initialOutStateTemp(2, 0))
        initialOutStateTemp(2, 1) = CTortalorClassGlobal.LoByte(initialOutStateTemp(2, 1))
        ' Rows 3..14 are copied unchanged, while rows 0..2 now hold only their low byte.
        For index As Integer = 0 To 14
            For digOut As Integer = 0 To 1
                Me.TotalLinkAlarm(index, digOut) = initialOutStateTemp(index, digOut)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Packs the three digital-input masks into the high bytes of the m_TotalLinkAlarm columns for
    ''' module positions 0..2, so the row needs no separate mask columns. Those six alarm counts
    ''' therefore keep only their low byte. With create True a new row goes into a cleared table;
    ''' otherwise the group's existing row is loaded and edited. Update then writes the table back.
    ''' </summary>
    Public Overrides Sub SaveDataToDBInstr(ByVal IDGruppo As Integer, ByVal create As Boolean)
        MyBase.SaveDataToDBInstr(IDGruppo, create)
        Dim initialOutStateTemp(14, 1) As Int16
        For index As Integer = 0 To 14
            For digOut As Integer = 0 To 1
                initialOutStateTemp(index, digOut) = Me.TotalLinkAlarm(index, digOut)
            Next
        Next
        ' For mask k, output 0 of module k carries the mask's low byte and output 1 its high byte,
        ' matching how LoadDataFromDBInstr unpacks them.
        initialOutStateTemp(0, 0) = CTortalorClassGlobal.MakeShort(CTortalorClassGlobal.LoByte(initialOutStateTemp(0, 0)), CTortalorClassGlobal.LoByte(DigInUseBitMask(0)))
        initialOutStateTemp(0, 1) = CTortalorClassGlobal.MakeShort(CTortalorClassGlobal.LoByte(initialOutStateTemp(0, 1)), CTortalorClassGlobal.HiByte(DigInUseBitMask(0)))
        initialOutStateTemp(1, 0) = CTortalorClassGlobal.MakeShort(CTortalorClassGlobal.LoByte(initialOutStateTemp(1, 0)), CTortalorClassGlobal.LoByte(DigInUseBitMask(1)))
        initialOutStateTemp(1, 1) = CTortalorClassGlobal.MakeShort(CTortalorClassGlobal.LoByte(initialOutStateTemp(1, 1)), CTortalorClassGlobal.HiByte(DigInUseBitMask(1)))
        initialOutStateTemp(2, 0) = CTortalorClassGlobal.MakeShort(CTortalorClassGlobal.LoByte(initialOutStateTemp(2, 0)), CTortalorClassGlobal.LoByte(DigInUseBitMask(2)))
        initialOutStateTemp(2, 1) = CTortalorClassGlobal.MakeShort(CTortalorClassGlobal.LoByte(initialOutStateTemp(2, 1)), CTortalorClassGlobal.HiByte(DigInUseBitMask(2)))
        Dim CLinkAlarm As InstrProgramDataSet.CLinkAlarmRow
        If create = True Then
            ' The row is created before Clear, which leaves it as the only row in the in-memory
            ' table, so Update sends just this new row.
            CLinkAlarm = My.DataBase.DBInstrConfig.CLinkAlarm.NewCLinkAlarmRow
            My.DataBase.DBInstrConfig.CLinkAlarm.Clear()
            CLinkAlarm.IDGruppo = IDGruppo
            My.DataBase.DBInstrConfig.CLinkAlarm.AddCLinkAlarmRow(CLinkAlarm)
        Else
            ' Refills the table for this group from the database. Rows(0) throws if the group has
            ' no row.
            My.DataBase.DBInstrConfig.AdapterManager.CLinkAlarmTableAdapter.FillByIDGruppo(My.DataBase.DBInstrConfig.CLinkAlarm, IDGruppo)
            CLinkAlarm = CType(My.DataBase.DBInstrConfig.CLinkAlarm.Rows(0), InstrProgramDataSet.CLinkAlarmRow)
        End If
        Dim fieldNameTypeDigOut As String = "m_TypeDigOut_{0:D2}_{1:D2}"
        Dim fieldNameTotalLinkError As String = "m_TotalLinkError_{0:D2}_{1:D2}"
        Dim fieldNameTotalLinkAlarm As String = "m_TotalLinkAlarm_{0:D2}_{1:D2}"
        With CLinkAlarm
            For index As Integer = 0 To 14
                For digOut As Integer = 0 To 1
                    .Item(String.Format(fieldNameTypeDigOut, index, digOut)) = Me.TypeDigOut(index, digOut)
                    .Item(String.Format(fieldNameTotalLinkError, index, digOut)) = Me.TotalLinkError(index, digOut)
                    .Item(String.Format(fieldNameTotalLinkAlarm, index, digOut)) = initialOutStateTemp(index, digOut)
                Next
            Next
        End With
        ' Pushes the added or modified row back through the table adapter.
        My.DataBase.DBInstrConfig.AdapterManager.CLinkAlarmTableAdapter.Update(My.DataBase.DBInstrConfig.CLinkAlarm)
    End Sub

    ''' <summary>
    ''' Includes the virtual-alarm entry.
    ''' </summary>
    Public Function CaricaListAlarmLink() As CListControlItem()
        Return CaricaListAlarmLink(True)
    End Function

    ''' <summary>
    ''' Builds the selectable alarm sources: ID 0 for no alarm, ID 1 for the virtual alarm when
    ''' requested, then ID 2 + index * 2 + digOut for each output whose use mode is 1. For example,
    ''' module index 4 output 1 gives ID 11, formatted with 5 and 2. IDs are fixed by position, so
    ''' leaving out the virtual alarm does not shift the others.
    ''' </summary>
    Public Function CaricaListAlarmLink(ByVal bVirtualAlarm As Boolean) As CListControlItem()
        Dim retVal As New List(Of CListControlItem)
        retVal.Add(New CListControlItem(CTortalorClassGlobal.ResourcesString("tmNoAlarm"), 0))
        If bVirtualAlarm Then
            retVal.Add(New CListControlItem(CTortalorClassGlobal.ResourcesString("tmVirtualAlarm"), 1))
        End If
        For index As Integer = 0 To 14
            For digOut As Integer = 0 To 1
                If Me.UseModeDigOut(index, digOut) = 1 Then
                    retVal.Add(New CListControlItem(String.Format(CTortalorClassGlobal.ResourcesString("tmLinkModuleAlarm"), index + 1, digOut + 1), 2 + index * 2 + digOut))
                End If
            Next
        Next
        Return retVal.ToArray
    End Function

    ''' <summary>
    ''' Inverts the ID scheme of CaricaListAlarmLink without checking use modes. For example, ID 7
    ''' gives modulePos (7 - 2) \ 2 = 2 and digOut 7 - 2 - 4 = 1, formatted as 3 and 2.
    ''' </summary>
    Public Function TextAlarmLink(ByVal ID As Integer) As String
        If ID = 0 Then
            Return CTortalorClassGlobal.ResourcesString("tmNoAlarm")
        ElseIf ID = 1 Then
            Return CTortalorClassGlobal.ResourcesString("tmVirtualAlarm")
        Else
            Dim modulePos As Integer
            Dim digOut As Integer
            ' Integer division drops the output part, and the next line recovers it as the
            ' remainder.
            modulePos = (ID - 2) \ 2
            digOut = ID - 2 - modulePos * 2
            Return String.Format(CTortalorClassGlobal.ResourcesString("tmLinkModuleAlarm"), modulePos + 1, digOut + 1)
        End If
    End Function


End Class

''' <summary>
''' Base for wizards that need the link-alarm settings. Its two count functions return 0 unless a
''' subclass overrides them.
''' </summary>
Public Class CDataWizardBaseLinkAlarm
    Inherits CDataWizardBase
    ''' <summary>
    ''' Shared, so every instance of this class and of all its subclasses reads and writes the same
    ''' CLinkAlarm.
    ''' </summary>
    Private Shared m_LinkAlarm As New CLinkAlarm
    Sub New()
        MyBase.new("CDataWizardBaseLinkAlarm")
    End Sub

    Sub New(ByVal className As String)
        MyBase.new(className)
    End Sub

    Public ReadOnly Property LinkAlarm() As CLinkAlarm
        Get
            Return m_LinkAlarm
        End Get
    End Property

    ''' <summary>
    ''' Default for wizards that link no alarms to a code; subclasses override it to count links for
    ''' Code.
    ''' </summary>
    Public Overridable Function GetCountAlarmLinkToCode(ByVal Code As Int16) As Int16
        Return 0
    End Function

    Public Overridable Function GetCountErrorLinkToCode(ByVal Code As Int16) As Int16
        Return 0
    End Function

End Class

''' <summary>
''' Holds the chosen reset commands as a bit set and hands them to the memory-map layer through
''' IMemoryMap.
''' </summary>
Public Class CResetCmd
    Inherits CDataWizardBaseLinkAlarm
    Implements IMemoryMap

    ''' <summary>
    ''' Each member is a bit position in ListResetCmd, from 0 to 4.
    ''' </summary>
    Enum Reset
        ErrorModuleChanged
        EnergyCounterCA
        EnergyCounterCC
        Misure
        Eventi
    End Enum
    Private m_ListResetCmd As Integer
    ''' <summary>
    ''' Set only by the CInstrInfo constructor. While it is Nothing, Add never queues the
    ''' first-record maps.
    ''' </summary>
    Private m_InstrInfo As CInstrInfo = Nothing

    ''' <summary>
    ''' Three registers starting at &amp;H3000, written with one flag per reset kind in FillMap.
    ''' </summary>
    Private m_Reset3000_3002 As New CMemoryMap(&H3000, 3, MemoryMapReadWrite.Write)
    ''' <summary>
    ''' These two write maps receive, in FillMap, the values read from &amp;H2E1 and &amp;H2E3.
    ''' </summary>
    Private m_MapFirstRecMisure As New CMemoryMap(&H2E0, 1, MemoryMapReadWrite.Write)
    Private m_MapFirstRecEventi As New CMemoryMap(&H2E2, 1, MemoryMapReadWrite.Write)
    Private m_MapLastRecMisure As New CMemoryMap(&H2E1, 1, MemoryMapReadWrite.Read)
    Private m_MapLastRecEventi As New CMemoryMap(&H2E3, 1, MemoryMapReadWrite.Read)

    Public Sub New()
        MyBase.New("CResetCmd")
    End Sub

    Public Sub New(ByVal className As String)
        MyBase.New(className)
    End Sub

    Public Sub New(ByVal instrInfo As CInstrInfo)
        MyBase.New("CResetCmd")
        m_InstrInfo = instrInfo
    End Sub


    ''' <summary>
    ''' Bit set indexed by Reset. For example, 5 (bits 0 and 2) requests ErrorModuleChanged and
    ''' EnergyCounterCC.
    ''' </summary>
    Public Property ListResetCmd() As Integer
        Get
            Return m_ListResetCmd
        End Get
        Set(ByVal value As Integer)
            m_ListResetCmd = value
        End Set
    End Property


    Public Overrides Sub CopyTo(ByVal obj As CDataWizardBase)
        MyBase.CopyTo(obj)
        ' obj must be a CResetCmd for the implicit cast to succeed.
        Dim resetCmd As CResetCmd = obj
        With resetCmd
            .ListResetCmd = Me.ListResetCmd
        End With
    End Sub

    Public Overrides Sub SaveData(ByVal ProfileFile As MelroNex.Profile)
        MyBase.SaveData(ProfileFile)
        ProfileFile.SetValue(ClassName, "m_ListResetCmd", Me.m_ListResetCmd)
    End Sub

    Public Overrides Sub LoadData(ByVal ProfileFile As MelroNex.Profile)
        MyBase.LoadData(ProfileFile)
        ' Passes 0 as the GetValue fallback, meaning no reset bits set.
        Me.m_ListResetCmd = ProfileFile.GetValue(ClassName, "m_ListResetCmd", 0)
    End Sub

    Public Overrides Sub LoadDataFromDBInstr(ByVal IDGruppo As Integer)
        MyBase.LoadDataFromDBInstr(IDGruppo)
        ' Rows(0) throws when the group has no row.
        Dim deviceChecked As InstrProgramDataSet.CResetCmdRow = CType(My.DataBase.DBInstrConfig.AdapterManager.CResetCmdTableAdapter.GetDataByIDGruppo(IDGruppo).Rows(0), InstrProgramDataSet.CResetCmdRow)
        With deviceChecked
            Me.ListResetCmd = .m_ListResetCmd
        End With
    End Sub

    Public Overrides Sub SaveDataToDBInstr(ByVal IDGruppo As Integer, ByVal create As Boolean)
        MyBase.SaveDataToDBInstr(IDGruppo, create)
        Dim deviceChecked As InstrProgramDataSet.CResetCmdRow
        If create = True Then
            ' Follows the same create-or-edit pattern as CLinkAlarm: a new row in a cleared table,
            ' or the group's existing row, then Update.
            deviceChecked = My.DataBase.DBInstrConfig.CResetCmd.NewCResetCmdRow
            My.DataBase.DBInstrConfig.CResetCmd.Clear()
            deviceChecked.IDGruppo = IDGruppo
            My.DataBase.DBInstrConfig.CResetCmd.AddCResetCmdRow(deviceChecked)
        Else
            My.DataBase.DBInstrConfig.AdapterManager.CResetCmdTableAdapter.FillByIDGruppo(My.DataBase.DBInstrConfig.CResetCmd, IDGruppo)
            deviceChecked = CType(My.DataBase.DBInstrConfig.CResetCmd.Rows(0), InstrProgramDataSet.CResetCmdRow)
        End If
        With deviceChecked
            .m_ListResetCmd = Me.ListResetCmd
        End With
        My.DataBase.DBInstrConfig.AdapterManager.CResetCmdTableAdapter.Update(My.DataBase.DBInstrConfig.CResetCmd)
    End Sub

    ''' <summary>
    ''' In Read mode it queues the two last-record maps. In Write mode it always queues the reset
    ''' registers and, when instrument info was given, the first-record map for each of Misure and
    ''' Eventi whose bit is set.
    ''' </summary>
    Public Sub Add(ByVal ListMemoryMap As System.Collections.Generic.List(Of MelroNex.CMemoryMap), ByVal ibi As MelroNex.CInstrBaseInfo, ByVal ReadWriteMode As MelroNex.MemoryMapReadWrite) Implements MelroNex.IMemoryMap.Add
        If ReadWriteMode = MemoryMapReadWrite.Read Then
            ListMemoryMap.Add(m_MapLastRecMisure)
            ListMemoryMap.Add(m_MapLastRecEventi)
        End If
        If ReadWriteMode = MemoryMapReadWrite.Write Then
            ListMemoryMap.Add(m_Reset3000_3002)
            If m_InstrInfo IsNot Nothing Then
                If CTortalorClassGlobal.BitTest(m_ListResetCmd, Reset.Misure) Then
                    ListMemoryMap.Add(m_MapFirstRecMisure)
                End If
                If CTortalorClassGlobal.BitTest(m_ListResetCmd, Reset.Eventi) Then
                    ListMemoryMap.Add(m_MapFirstRecEventi)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the write buffers from ListResetCmd. It clears six elements of the &amp;H3000 map,
    ''' and each of the three flags sets element 0, 2 or 4 to 1, so resets not requested go out as
    ''' 0. Misure and Eventi have no flag here; their bits only decide in Add whether the
    ''' first-record maps are written.
    ''' </summary>
    Public Sub FillMap() Implements MelroNex.IMemoryMap.FillMap
        Array.Clear(m_Reset3000_3002.MemoryMap, 0, 6)
        If CTortalorClassGlobal.BitTest(m_ListResetCmd, Reset.ErrorModuleChanged) Then
            m_Reset3000_3002.MemoryMap(0) = 1
        End If
        If CTortalorClassGlobal.BitTest(m_ListResetCmd, Reset.EnergyCounterCA) Then
            m_Reset3000_3002.MemoryMap(2) = 1
        End If
        If CTortalorClassGlobal.BitTest(m_ListResetCmd, Reset.EnergyCounterCC) Then
            m_Reset3000_3002.MemoryMap(4) = 1
        End If
        ' Copies the values last read at &H2E1 and &H2E3 into the &H2E0 and &H2E2 buffers, so
        ' those reads must happen before FillMap for the copies to be current.
        Array.Copy(m_MapLastRecMisure.MemoryMap, 0, m_MapFirstRecMisure.MemoryMap, 0, 2)
        Array.Copy(m_MapLastRecEventi.MemoryMap, 0, m_MapFirstRecEventi.MemoryMap, 0, 2)
    End Sub

    Public Sub GetMap() Implements MelroNex.IMemoryMap.GetMap
    End Sub

    ''' <summary>
    ''' Appends to the base table a heading and two column titles. It then adds one label per
    ''' ListResetCmd bit 0..4, each followed by resource 5760 when the bit is set or 5761 when it is
    ''' clear.
    ''' </summary>
    Public Overrides Function GetTableToPrint() As System.Collections.Generic.List(Of String)
        Dim index As Integer = 0
        Dim list As CListControlItem() = LinkAlarm.CaricaListAlarmLink()
        Dim retVal As List(Of String) = MyBase.GetTableToPrint

        With retVal
            .Add(CTortalorClassGlobal.ResourcesString(5750))
            .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol0"))
            .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol1"))

            .Add(CTortalorClassGlobal.ResourcesString(1751))
            ' Bit 0 is ErrorModuleChanged; the later pairs follow the Reset order.
            If CTortalorClassGlobal.BitTest(m_ListResetCmd, 0) Then .Add(CTortalorClassGlobal.ResourcesString(5760)) Else .Add(CTortalorClassGlobal.ResourcesString(5761))

            .Add(CTortalorClassGlobal.ResourcesString(1752))
            If CTortalorClassGlobal.BitTest(m_ListResetCmd, 1) Then .Add(CTortalorClassGlobal.ResourcesString(5760)) Else .Add(CTortalorClassGlobal.ResourcesString(5761))

            .Add(CTortalorClassGlobal.ResourcesString(1753))
            If CTortalorClassGlobal.BitTest(m_ListResetCmd, 2) Then .Add(CTortalorClassGlobal.ResourcesString(5760)) Else .Add(CTortalorClassGlobal.ResourcesString(5761))

            .Add(CTortalorClassGlobal.ResourcesString(1754))
            If CTortalorClassGlobal.BitTest(m_ListResetCmd, 3) Then .Add(CTortalorClassGlobal.ResourcesString(5760)) Else .Add(CTortalorClassGlobal.ResourcesString(5761))

            .Add(CTortalorClassGlobal.ResourcesString(1755))
            If CTortalorClassGlobal.BitTest(m_ListResetCmd, 4) Then .Add(CTortalorClassGlobal.ResourcesString(5760)) Else .Add(CTortalorClassGlobal.ResourcesString(5761))
        End With
        Return retVal
    End Function


End Class
