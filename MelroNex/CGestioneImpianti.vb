' Builds and drives a configuration wizard for one plant group: the constructor reads the module
' code of each of the 15 slots of a CGruppoMaster and creates a data object and a wizard form for
' each, stored in two dictionaries under the same ClassName key. The same data objects also go
' into a 17-slot memory map array. The wizard calls PreStartWizard once, then the PreShow and
' Button handlers as the user moves between tabs. Those handlers pick out objects by substrings of
' their keys ("VmuS", "VmuP", "VmuO", "NoModule"). The DB load, save, copy and print routines all
' loop over the same data dictionary, so every registered object is loaded, saved or printed
' together.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports Microsoft.Win32

Friend Class CGestioneImpianti


    ''' <summary>
    ''' Wizard forms keyed by the ClassName of their data object; the matching entry in
    ''' m_CollCDataWizard uses the same key, so both dictionaries must be filled in step.
    ''' </summary>
    Private m_CollFWizard As New Dictionary(Of String, FWizardBase)
    ''' <summary>
    ''' Data objects keyed by ClassName. Every routine that walks the keys with IndexOf relies on
    ''' these names, and Dictionary.Add throws on a duplicate key, so each slot's object needs a
    ''' distinct ClassName.
    ''' </summary>
    Private m_CollCDataWizard As New Dictionary(Of String, CDataWizardBase)
    Private m_Keys As String() = Nothing
    ''' <summary>
    ''' Declared with upper bound 16, so it holds 17 entries: 0 is the main parameter, 1 to 15 are
    ''' the modules of master slots 0 to 14 (index + 1), and 16 is the temp parameter.
    ''' </summary>
    Private m_ArrayIMemoryMap(16) As IMemoryMap
    Private m_DatiGruppoMaster As CGruppoMaster
    Private m_DatiVmuMMainParameter As CVmuMMainParameter
    Private m_DatiFuse As CCalcolaFuse
    Private m_DatiResetCmd As CResetCmd

    ''' <summary>
    ''' A slot whose module code matches none of the cases below gets no data object, and its memory
    ''' map entry stays Nothing.
    ''' </summary>
    Public Sub New(ByVal DatiGruppoMaster As CGruppoMaster)
        Dim I As Integer = 0
        Dim VmuSEnable As Boolean
        Dim VmuOEnable As Boolean = False
        Dim VmuPEnable As Boolean = False
        Dim Vmu2Enable As Boolean = False
        Dim index As Short

        Dim DatiVmuOParameter As CVmuOParameter

        Dim DatiVmuSParameter As CVmuSParameter
        Dim DatiVmuPParameter As CVmuPParameter
        Dim DatiVmuNoModuleParameter As CVmuNoModuleParameter

        Dim DatiVmuMTempParameter As CVmuMTempParameter
        Dim FWOParameter As FWVmuOParameter

        m_DatiGruppoMaster = DatiGruppoMaster

        ' Only the first VMU-S/S30 module built in the second loop receives True; the flag is
        ' cleared right after, so later ones get False.
        VmuSEnable = True

        ' VMU-O R2 and AT modules are registered before the main parameter, so their keys come
        ' first in the dictionaries.
        For index = 0 To 14
            If m_DatiGruppoMaster(index) = eModuleCode.VMU_O_I2_R2 Or m_DatiGruppoMaster(index) = eModuleCode.VMU_O_AT Then
                VmuOEnable = True
                System.Diagnostics.Trace.WriteLine("Aggiungo modulo VMU-O.")
                FWOParameter = New FWVmuOParameter
                DatiVmuOParameter = New CVmuOParameter(CShort(index + 1), m_DatiGruppoMaster(index))
                ' Any VMU-O variant not listed in this condition is handled by the VMU_O_I2 case
                ' of the second loop.
                m_CollFWizard.Add(DatiVmuOParameter.ClassName, FWOParameter)
                m_CollCDataWizard.Add(DatiVmuOParameter.ClassName, DatiVmuOParameter)
                m_ArrayIMemoryMap(index + 1) = DatiVmuOParameter
            End If
        Next

        ' The main parameter object is shared: the temp, VMU-S, VMU-P and VMU_O_I2 objects built
        ' below get a reference to this same instance.
        m_DatiVmuMMainParameter = New CVmuMMainParameter(m_DatiGruppoMaster)
        m_CollFWizard.Add(m_DatiVmuMMainParameter.ClassName, New FWVmuMMainParameter)
        m_CollCDataWizard.Add(m_DatiVmuMMainParameter.ClassName, m_DatiVmuMMainParameter)
        m_ArrayIMemoryMap(0) = m_DatiVmuMMainParameter

        DatiVmuMTempParameter = New CVmuMTempParameter
        DatiVmuMTempParameter.VmuMMainParameter = m_DatiVmuMMainParameter
        m_CollFWizard.Add(DatiVmuMTempParameter.ClassName, New FWVmuMTempParameter)
        m_CollCDataWizard.Add(DatiVmuMTempParameter.ClassName, DatiVmuMTempParameter)
        m_ArrayIMemoryMap(16) = DatiVmuMTempParameter


        'Aggiungo VmuS
        For index = 0 To 14
            Select Case m_DatiGruppoMaster(index)
                Case eModuleCode.NO_MODULE
                    System.Diagnostics.Trace.WriteLine("Aggiungo modulo NO MODULE.")
                    DatiVmuNoModuleParameter = New CVmuNoModuleParameter(CShort(index + 1), eModuleCode.NO_MODULE)
                    ' An empty slot gets a plain FWizardBase form; PreShowNextTabs and
                    ' PreShowBackTabs always skip its tab.
                    m_CollFWizard.Add(DatiVmuNoModuleParameter.ClassName, New FWizardBase)
                    m_CollCDataWizard.Add(DatiVmuNoModuleParameter.ClassName, DatiVmuNoModuleParameter)
                    m_ArrayIMemoryMap(index + 1) = DatiVmuNoModuleParameter
                Case eModuleCode.VMU_S0, eModuleCode.VMU_S30
                    System.Diagnostics.Trace.WriteLine("Aggiungo modulo VMU-S o VMU-S30.")
                    ' Vmu2Enable becomes True if any slot holds VMU_S0, and it is passed to
                    ' CCalcolaFuse after the loop.
                    If m_DatiGruppoMaster(index) = eModuleCode.VMU_S0 Then
                        Vmu2Enable = True
                    End If
                    I += 1
                    DatiVmuSParameter = New CVmuSParameter(CShort(index + 1), m_DatiGruppoMaster(index), VmuSEnable)
                    DatiVmuSParameter.VmuMMainParameter = m_DatiVmuMMainParameter
                    VmuSEnable = False
                    m_CollFWizard.Add(DatiVmuSParameter.ClassName, New FWVmuSParameter)
                    m_CollCDataWizard.Add(DatiVmuSParameter.ClassName, DatiVmuSParameter)
                    m_ArrayIMemoryMap(index + 1) = DatiVmuSParameter
                Case eModuleCode.VMU_P, eModuleCode.VMU_P2
                    System.Diagnostics.Trace.WriteLine("Aggiungo modulo VMU-P.")
                    VmuPEnable = True
                    DatiVmuPParameter = New CVmuPParameter(CShort(index + 1), CType(m_DatiGruppoMaster(index), eModuleCode))
                    DatiVmuPParameter.GruppoMaster = DatiGruppoMaster
                    DatiVmuPParameter.VmuMMainParameter = m_DatiVmuMMainParameter
                    m_CollFWizard.Add(DatiVmuPParameter.ClassName, New FWVmuPParameter)
                    m_CollCDataWizard.Add(DatiVmuPParameter.ClassName, DatiVmuPParameter)
                    m_ArrayIMemoryMap(index + 1) = DatiVmuPParameter
                Case eModuleCode.VMU_O_I2
                    System.Diagnostics.Trace.WriteLine("Aggiungo modulo VMU-O(I2).")
                    DatiVmuOParameter = New CVmuOParameter(CShort(index + 1), CType(m_DatiGruppoMaster(index), eModuleCode))
                    DatiVmuOParameter.VmuMMainParameter = m_DatiVmuMMainParameter
                    ' VMU_O_I2 gets only a plain FWizardBase form; the PreShow handlers skip any
                    ' "_VmuO" tab whose ModuleType is VMU_O_I2.
                    m_CollFWizard.Add(DatiVmuOParameter.ClassName, New FWizardBase)
                    m_CollCDataWizard.Add(DatiVmuOParameter.ClassName, DatiVmuOParameter)
                    m_ArrayIMemoryMap(index + 1) = DatiVmuOParameter
            End Select
        Next

        ' Fuse, reset and final-message objects are added after all the modules, so their keys
        ' come last.
        m_DatiFuse = New CCalcolaFuse(Vmu2Enable)
        m_CollFWizard.Add(m_DatiFuse.ClassName, New FWFuse)
        m_CollCDataWizard.Add(m_DatiFuse.ClassName, m_DatiFuse)

        m_DatiResetCmd = New CResetCmd
        m_CollFWizard.Add(m_DatiResetCmd.ClassName, New FWResetCmd)
        m_CollCDataWizard.Add(m_DatiResetCmd.ClassName, m_DatiResetCmd)

        Dim DatiFinalSetupMessage As CDataWizardBaseLinkAlarm = New CDataWizardBaseLinkAlarm("CFinalSetupMessage")

        m_CollFWizard.Add(DatiFinalSetupMessage.ClassName, New FWFinalSetupMessage(EnumVarie.eAction.NewEditGruppo))
        m_CollCDataWizard.Add(DatiFinalSetupMessage.ClassName, DatiFinalSetupMessage)
    End Sub


    Public ReadOnly Property GruppoMaster() As CGruppoMaster
        Get
            Return m_DatiGruppoMaster
        End Get
    End Property

    Public ReadOnly Property VmuMMainParameter() As CVmuMMainParameter
        Get
            Return m_DatiVmuMMainParameter
        End Get
    End Property
    Public ReadOnly Property NomeGruppo() As String
        Get
            Return m_DatiGruppoMaster.NomeGruppo
        End Get
    End Property

    Public ReadOnly Property ListResetCmd() As Integer
        Get
            Return m_DatiResetCmd.ListResetCmd
        End Get
    End Property


    ''' <summary>
    ''' Returns the internal array itself, so entries a caller changes are changed here too.
    ''' </summary>
    Public ReadOnly Property ArrayIMemoryMap() As IMemoryMap()
        Get
            Return m_ArrayIMemoryMap
        End Get
    End Property


    ''' <summary>
    ''' Both dictionary properties return the live collections, not copies.
    ''' </summary>
    Public ReadOnly Property CollFWizard() As Dictionary(Of String, FWizardBase)
        Get
            Return m_CollFWizard
        End Get
    End Property

    Public ReadOnly Property CollCDataWizard() As Dictionary(Of String, CDataWizardBase)
        Get
            Return m_CollCDataWizard
        End Get
    End Property


    ''' <summary>
    ''' Overwrites an existing group: the destination keeps its own network address and name, but
    ''' takes all wizard data from the source. Data objects are saved with create False, so the
    ''' destination rows must already exist.
    ''' </summary>
    Public Sub CopyGruppoFromTo(ByVal SourceIDGruppo As Integer, ByVal DestIDGruppo As Integer)
        System.Diagnostics.Trace.Assert((m_DatiGruppoMaster.TipoComunicazione = eCommunicationType.Seriale), "Non vengono gestiti tipi di comunicazione diversi da quella seriale")

        Dim DatiGruppoMaster As CGruppoMaster = New CGruppoMaster
        ' The destination header is read only to take its NetworkAdd and NomeGruppo; everything
        ' else in m_DatiGruppoMaster stays as it was.
        DatiGruppoMaster.LoadDataFromDBInstr(DestIDGruppo)
        m_DatiGruppoMaster.NetworkAdd = DatiGruppoMaster.NetworkAdd
        m_DatiGruppoMaster.NomeGruppo = DatiGruppoMaster.NomeGruppo
        m_DatiGruppoMaster.DataVariazione = Now.ToShortDateString
        m_DatiGruppoMaster.DownloadToVMU = True
        ' Load must come before the DCACEfficiencyEnable reset, or the value loaded from the
        ' source would overwrite it.
        LoadDataFromDBInstr(SourceIDGruppo)

        'Se ho copiato la programmazione da un'altro gruppo la varibile DCACEfficiencyEnable va sempre settata a zero
        m_DatiVmuMMainParameter.DCACEfficiencyEnable = 0

        m_DatiGruppoMaster.SaveDataToDBInstr(DestIDGruppo, False)
        SaveDataToDBInstr(DestIDGruppo, False)
    End Sub

    ''' <summary>
    ''' Creates a new group from a source. It takes the next free network address and increments the
    ''' counter, e.g. NextNetworkAdd 7 gives NetworkAdd 7 and leaves the counter at 8. Data objects
    ''' are then saved with create True.
    ''' </summary>
    Public Sub CopyGruppo(ByVal SourceIDGruppo As Integer, ByVal DestIDGruppo As Integer)
        System.Diagnostics.Trace.Assert((m_DatiGruppoMaster.TipoComunicazione = eCommunicationType.Seriale), "Non vengono gestite comunicazioni diverse da quella seriale")
        m_DatiGruppoMaster.NetworkAdd = m_DatiGruppoMaster.NextNetworkAdd
        m_DatiGruppoMaster.NextNetworkAdd = CShort(m_DatiGruppoMaster.NextNetworkAdd + 1)
        ' The name is built from a resource format string filled with RealNetworkAdd, read after
        ' NetworkAdd has been reassigned.
        m_DatiGruppoMaster.NomeGruppo = String.Format(CTortalorClassGlobal.ResourcesString("tmCopyGruppo"), m_DatiGruppoMaster.RealNetworkAdd)
        m_DatiGruppoMaster.DataVariazione = Now.ToShortDateString
        m_DatiGruppoMaster.DownloadToVMU = True
        LoadDataFromDBInstr(SourceIDGruppo)

        'Se ho copiato la programmazione da un'altro gruppo la varibile DCACEfficiencyEnable va sempre settata a zero
        m_DatiVmuMMainParameter.DCACEfficiencyEnable = 0

        m_DatiGruppoMaster.SaveDataToDBInstr(DestIDGruppo, False)
        SaveDataToDBInstr(DestIDGruppo, True)
    End Sub

    ''' <summary>
    ''' Loads only the main parameter from another group; module and other objects keep their
    ''' current values.
    ''' </summary>
    Public Sub CaricaVmuMMainParameter(ByVal IDGruppo As Integer)
        m_DatiVmuMMainParameter.LoadDataFromDBInstr(IDGruppo)
        'Se ho caricato la programmazione da alstro gruppo la varibile DCACEfficiencyEnable va sempre settata a zero
        m_DatiVmuMMainParameter.DCACEfficiencyEnable = 0
    End Sub
    ''' <summary>
    ''' Reads the destination group's main parameter into a separate object and merges the common
    ''' parameters from this group's main parameter into it. It then writes that object back,
    ''' leaving the destination's other main settings as loaded.
    ''' </summary>
    Public Sub AggiornaVmuMMainParameter(ByVal IDGruppoDest As Integer)
        Dim DatiVmuMMainParameter As CVmuMMainParameter
        ' Built with Nothing as group master, because this object is only loaded, merged and
        ' saved.
        DatiVmuMMainParameter = New CVmuMMainParameter(Nothing)
        DatiVmuMMainParameter.LoadDataFromDBInstr(IDGruppoDest)
        DatiVmuMMainParameter.AggiornaParametriComuni(m_DatiVmuMMainParameter)
        DatiVmuMMainParameter.SaveDataToDBInstr(IDGruppoDest, False)
    End Sub


    ''' <summary>
    ''' Walks a snapshot of the keys, so each registered data object loads its own part of the
    ''' program with the same ID.
    ''' </summary>
    Public Sub LoadDataFromDBInstr(ByVal IDProgramma As Integer)
        Dim Key As String()
        Key = m_CollCDataWizard.Keys.ToArray
        For index As Integer = 0 To Key.GetUpperBound(0)
            m_CollCDataWizard.Item(Key(index)).LoadDataFromDBInstr(IDProgramma)
        Next
    End Sub

    ''' <summary>
    ''' The create flag is passed unchanged to every data object, so all of them insert or all of
    ''' them update.
    ''' </summary>
    Public Sub SaveDataToDBInstr(ByVal IDProgramma As Integer, ByVal create As Boolean)
        Dim Key As String()

        Key = m_CollCDataWizard.Keys.ToArray
        For index As Integer = 0 To Key.GetUpperBound(0)
            m_CollCDataWizard.Item(Key(index)).SaveDataToDBInstr(IDProgramma, create)
        Next
    End Sub

    Public Sub AggiornaLinkAlarm()
        AggiornaLinkAlarm(m_CollCDataWizard)
    End Sub


    ''' <summary>
    ''' Rewires the VMU-S, VMU-P and VMU-O objects in the event's collection to the main parameter
    ''' instance found in that same collection. Later calculations then read one shared copy. The
    ''' keys "CVmuMMainParameter", "CVmuMTempParameter" and "CCalcolaFuse" must exist, or Item
    ''' throws.
    ''' </summary>
    Public Sub PreStartWizard(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)
        System.Diagnostics.Trace.WriteLine("PreStartWizard")
        Dim DatiVmuMMainParameter As CVmuMMainParameter
        Dim DatiVmuMTempParameter As CVmuMTempParameter
        Dim VmuSParameter As CVmuSParameter
        Dim VmuPParameter As CVmuPParameter
        Dim VmuOParameter As CVmuOParameter
        Dim Kvp As KeyValuePair(Of String, CDataWizardBase)
        Dim CalcolaFuse As CCalcolaFuse

        DatiVmuMMainParameter = CType(e.CollCDataWizard.Item("CVmuMMainParameter"), CVmuMMainParameter)

        ' "NO_RESET_LINK_ALARM" is a sentinel set by PrintGruppo; without it the link alarm
        ' settings just loaded from DB would be cleared before printing.
        If e.ClassName <> "NO_RESET_LINK_ALARM" Then
            DatiVmuMMainParameter.LinkAlarm.Azzera()
        End If

        DatiVmuMTempParameter = CType(e.CollCDataWizard.Item("CVmuMTempParameter"), CVmuMTempParameter)
        DatiVmuMTempParameter.VmuMMainParameter = DatiVmuMMainParameter

        CalcolaFuse = CType(e.CollCDataWizard.Item("CCalcolaFuse"), CCalcolaFuse)
        ' The fuse calculator takes the unit format from the main parameter each time the wizard
        ' starts.
        CalcolaFuse.UnitaIngFormat = DatiVmuMMainParameter.UnitaIngFormat


        For Each Kvp In e.CollCDataWizard
            ' Key matching is by substring, so "CVmuMMainParameter" and "CVmuMTempParameter" fall
            ' through all three branches.
            If Kvp.Key.IndexOf("VmuS") <> -1 Then
                VmuSParameter = CType(Kvp.Value, CVmuSParameter)
                VmuSParameter.VmuMMainParameter = DatiVmuMMainParameter
            ElseIf Kvp.Key.IndexOf("VmuP") <> -1 Then
                VmuPParameter = CType(Kvp.Value, CVmuPParameter)
                VmuPParameter.VmuMMainParameter = DatiVmuMMainParameter
            ElseIf Kvp.Key.IndexOf("VmuO") <> -1 Then
                VmuOParameter = CType(Kvp.Value, CVmuOParameter)
                VmuOParameter.VmuMMainParameter = DatiVmuMMainParameter
            End If
        Next
    End Sub

    ''' <summary>
    ''' Decides whether the tab about to open should be skipped. Any name containing "NoModule" is
    ''' normalized first, so every empty-slot tab takes the same case.
    ''' </summary>
    Public Sub PreShowNextTabs(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)
        Dim CalcolaFuse As CCalcolaFuse
        Dim ClassName As String

        System.Diagnostics.Trace.WriteLine("PreShowNextTabs ClassName=" + e.ClassName)

        ClassName = e.ClassName

        If ClassName.IndexOf("NoModule") <> -1 Then
            ClassName = "CVmuNoModuleParameter"
        End If
        Select Case ClassName
            Case "CVmuNoModuleParameter"
                e.SkipTab = True
            Case "CCalcolaFuse"
                CalcolaFuse = CType(e.CollCDataWizard.Item(ClassName), CCalcolaFuse)
                e.SkipTab = Not CalcolaFuse.ViewCalcolaFuse
            ' This branch only ever sets SkipTab to True; for other communication types it leaves
            ' the flag as the caller set it.
            Case "CVmuMSMSModem"
                If m_DatiGruppoMaster.TipoComunicazione = eCommunicationType.Seriale Then
                    e.SkipTab = True
                End If

            Case Else
                ' Only VMU-O tabs for the I2 type are hidden; other VMU-O types stay visible.
                If ClassName.IndexOf("_VmuO") <> -1 Then
                    Dim DatiVmuO As CVmuOParameter = CType(e.CollCDataWizard.Item(ClassName), CVmuOParameter)
                    e.SkipTab = DatiVmuO.ModuleType = eModuleCode.VMU_O_I2
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Same rules as PreShowNextTabs, so a tab hidden when moving forward is also hidden when
    ''' moving back.
    ''' </summary>
    Public Sub PreShowBackTabs(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)
        Dim CalcolaFuse As CCalcolaFuse
        Dim ClassName As String

        System.Diagnostics.Trace.WriteLine("PreShowBackTabs ClassName=" + e.ClassName)


        ClassName = e.ClassName
        If ClassName.IndexOf("NoModule") <> -1 Then
            ClassName = "CVmuNoModuleParameter"
        End If
        Select Case ClassName
            Case "CVmuNoModuleParameter"
                e.SkipTab = True
            Case "CCalcolaFuse"
                CalcolaFuse = CType(e.CollCDataWizard.Item(ClassName), CCalcolaFuse)
                e.SkipTab = Not CalcolaFuse.ViewCalcolaFuse
            Case "CVmuMSMSModem"
                If m_DatiGruppoMaster.TipoComunicazione = eCommunicationType.Seriale Then
                    e.SkipTab = True
                End If
            Case Else
                If ClassName.IndexOf("_VmuO") <> -1 Then
                    Dim DatiVmuO As CVmuOParameter = CType(e.CollCDataWizard.Item(ClassName), CVmuOParameter)
                    e.SkipTab = DatiVmuO.ModuleType = eModuleCode.VMU_O_I2
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Runs when leaving a VMU-S tab and pushes values to the VMU-S objects that follow it. The
    ''' loops start at the current key's own position in Keys.ToArray and run to the end, so earlier
    ''' modules are not touched. The current module is also in the range, so it is written with its
    ''' own values.
    ''' </summary>
    Public Sub ButtonNextClick(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)
        System.Diagnostics.Trace.WriteLine("ButtonNextClick ClassName=" + e.ClassName)
        Dim Key As String
        Dim DatiVmuSParameter As CVmuSParameter
        Dim VmuSKeys As String()
        Dim DatiTmpVmuSParameter As CVmuSParameter
        Dim I As Integer
        Dim J As Integer


        Key = e.ClassName
        If Key.IndexOf("VmuS") <> -1 Then
            DatiVmuSParameter = CType(e.CollCDataWizard(e.ClassName), CVmuSParameter)

            VmuSKeys = e.CollCDataWizard.Keys.ToArray
            ' For the first VMU-S, panel height and width are always copied forward, even if the
            ' copy-all checkbox is not set.
            If DatiVmuSParameter.FirstVmuS Then
                'Mi prependo i valori inseriti nel primo modulo VmuS a tutti i moduli Vmu successivi
                I = Array.IndexOf(VmuSKeys, Key)
                For J = I To VmuSKeys.GetUpperBound(0)
                    If VmuSKeys(J).IndexOf("VmuS") <> -1 Then
                        DatiTmpVmuSParameter = CType(e.CollCDataWizard(VmuSKeys(J)), CVmuSParameter)
                        DatiTmpVmuSParameter.PVHeightPanel = DatiVmuSParameter.PVHeightPanel
                        DatiTmpVmuSParameter.PVWidthPanel = DatiVmuSParameter.PVWidthPanel
                    End If
                Next
            End If
            ' With the checkbox set, CopyTo also copies to every following VMU-S and repeats the
            ' panel size copy above.
            If DatiVmuSParameter.CopyToAllNextVmuS = CVmuSParameter.CheckBoxCopyToAllNextVmuSEnum.Checked Then
                System.Diagnostics.Trace.WriteLine("Attivata opzione copia dati nei successivi VmuS")
                I = Array.IndexOf(VmuSKeys, Key)
                For J = I To VmuSKeys.GetUpperBound(0)
                    If VmuSKeys(J).IndexOf("VmuS") <> -1 Then
                        DatiTmpVmuSParameter = CType(e.CollCDataWizard(VmuSKeys(J)), CVmuSParameter)
                        DatiVmuSParameter.CopyTo(DatiTmpVmuSParameter)
                    End If
                Next
            End If
        End If


    End Sub


    Public Sub ButtonBackClick(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)

    End Sub

    ''' <summary>
    ''' Runs the Next logic on the current tab first, so values copied between VMU-S modules are in
    ''' place before the PV and link alarm totals are recalculated.
    ''' </summary>
    Public Sub ButtonOkClick(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)
        System.Diagnostics.Trace.WriteLine("ButtonOkClick ClassName=" + e.ClassName)
        ButtonNextClick(sender, e)
        'Forse non e' giusto chiamare questa istruzione perche' è il gestore della pressione di ok sul form
        'Ma questa funzione e' usata in FinalSetupMessage per lanciare il ricalcolo dopo link e alarm senza
        'Passare dall'istruzione precedente perche' in quel caso perde tutti i valori inseriti in link alarm
        CalcolaPVPRef_PVTotalArea(e.CollCDataWizard)
        AggiornaLinkAlarm(e.CollCDataWizard)
    End Sub


    ''' <summary>
    ''' These regional settings are written straight to the main parameter held by this instance.
    ''' </summary>
    Public Sub SetImpostazioniInternazionali(ByVal ClockFormat As Short, ByVal UnitaIngFormat As Short)
        m_DatiVmuMMainParameter.ClockFormat = ClockFormat
        m_DatiVmuMMainParameter.UnitaIngFormat = UnitaIngFormat
    End Sub

    Public Sub SetSolareLegale(ByVal MonthSolLeg As Short, ByVal SundaySolLeg As Short, ByVal HourSolLeg As Short, ByVal MonthLegSol As Short, ByVal SundayLegSol As Short, ByVal HourLegSol As Short)
        m_DatiVmuMMainParameter.SetSolarLegalParam(MonthSolLeg, SundaySolLeg, HourSolLeg, MonthLegSol, SundayLegSol, HourLegSol)
    End Sub


    ''' <summary>
    ''' Does nothing unless PV efficiency is enabled and the calculation type is not manual. PVPRef
    ''' comes from the first VMU-S key met in key order, using the main parameter's PVMaximumPower.
    ''' PVTotalArea is the sum of every VMU-S panel area, e.g. 12.4 + 13.3 = 25.7, stored as 26.
    ''' </summary>
    Private Sub CalcolaPVPRef_PVTotalArea(ByVal CollCDataWizard As Dictionary(Of String, CDataWizardBase))
        Dim DatiVmuMMainParameter As CVmuMMainParameter

        DatiVmuMMainParameter = CType(CollCDataWizard.Item("CVmuMMainParameter"), CVmuMMainParameter)
        If DatiVmuMMainParameter.PVEfficiencyEnable = CVmuMMainParameter.CheckBoxPVEfficiencyEnableEnum.Enabled And DatiVmuMMainParameter.PVEfficiencyCalcType <> CVmuMMainParameter.RadioButtonPVEfficiencyCalcTypeEnum.ManualType Then
            Dim PvRefSet As Boolean
            Dim DatiVmuSParameter As CVmuSParameter
            Dim Key As String()

            Key = CollCDataWizard.Keys.ToArray
            PvRefSet = False
            Dim PVTotalPanelArea_m2_Feet2 As Double = 0
            For Each KeyItem As String In Key
                If KeyItem.IndexOf("VmuS") <> -1 Then
                    DatiVmuSParameter = CType(CollCDataWizard.Item(KeyItem), CVmuSParameter)
                    ' PvRefSet makes sure only the first VMU-S sets PVPRef; later modules only add
                    ' their area.
                    If PvRefSet = False Then
                        DatiVmuMMainParameter.PVPRef = DatiVmuSParameter.GetPVPRef(DatiVmuMMainParameter.PVMaximumPower)
                        PvRefSet = True
                    End If
                    PVTotalPanelArea_m2_Feet2 += DatiVmuSParameter.GetPVTotalPanelArea_m2_Feet2
                End If
            Next
            ' CShort rounds to the nearest whole number (halves go to the even neighbour) and
            ' throws OverflowException above 32767. With no VMU-S the area becomes 0 and PVPRef
            ' keeps its old value.
            DatiVmuMMainParameter.PVTotalArea = CShort(PVTotalPanelArea_m2_Feet2)
            System.Diagnostics.Trace.WriteLine("Calcolati PRef=" & DatiVmuMMainParameter.PVPRef & " TSA=" & DatiVmuMMainParameter.PVTotalArea)
        End If

    End Sub

    ''' <summary>
    ''' For each of the 15 master digital addresses, both outputs set to LinkAlarm mode get an alarm
    ''' code. The alarm and error links to that code are counted across every data object and stored
    ''' as totals. Outputs in any other mode keep their previous totals.
    ''' </summary>
    Private Sub AggiornaLinkAlarm(ByVal CollCDataWizard As Dictionary(Of String, CDataWizardBase))
        System.Diagnostics.Trace.WriteLine("Inizio AggiornaLinkAlarm()")
        Dim AlarmCode As Short
        Dim CountAlarmLink As Short
        Dim CountErrorLink As Short
        Dim AlarmLinkAlarm As CDataWizardBaseLinkAlarm
        Dim Key As String()
        Dim DatiVmuMMainParameter As CVmuMMainParameter

        DatiVmuMMainParameter = CType(CollCDataWizard("CVmuMMainParameter"), CVmuMMainParameter)
        'Conto per ogni collegamento sulle uscite del master il numero di collegamenti sui moduli
        Key = CollCDataWizard.Keys.ToArray
        For DigAddress As Short = 0 To 14

            For DigOutAddress As Short = 0 To 1
                If DatiVmuMMainParameter.LinkAlarm.UseModeDigOut(DigAddress, DigOutAddress) = CLinkAlarm.ComboBoxUseModeEnum.LinkAlarm Then
                    'devo calcolare il numero di alarm link
                    AlarmCode = CShort(2 + DigAddress * 2 + DigOutAddress)
                    CountAlarmLink = 0
                    CountErrorLink = 0
                    For Each MyKey As String In Key
                        ' CType throws InvalidCastException if any object in the collection does
                        ' not derive from CDataWizardBaseLinkAlarm, so every registered data
                        ' object must.
                        AlarmLinkAlarm = CType(CollCDataWizard(MyKey), CDataWizardBaseLinkAlarm)
                        CountAlarmLink += AlarmLinkAlarm.GetCountAlarmLinkToCode(AlarmCode)
                        CountErrorLink += AlarmLinkAlarm.GetCountErrorLinkToCode(AlarmCode)
                    Next
                    DatiVmuMMainParameter.LinkAlarm.TotalLinkAlarm(DigAddress, DigOutAddress) = CountAlarmLink
                    DatiVmuMMainParameter.LinkAlarm.TotalLinkError(DigAddress, DigOutAddress) = CountErrorLink
                End If
            Next
        Next
        System.Diagnostics.Trace.WriteLine("Fine AggiornaLinkAlarm()")
    End Sub

    ''' <summary>
    ''' Loads the program with the given ID into the objects and prints the master header table,
    ''' then one table per data object whose tab the wizard would show. With a debugger attached it
    ''' opens a preview instead of printing.
    ''' </summary>
    Public Sub PrintGruppo(ByVal IDProgramma As Integer)
        Dim PrintTable As CPrintTable = New CPrintTable
        Dim FPrintPrototype As FPrintPrototype
        Dim TableStyle As CCellStyle
        Dim Style As List(Of CCellStyle)
        Dim ListStyle As List(Of List(Of CCellStyle))
        Dim ListTable As List(Of List(Of String))
        Dim Table As List(Of String)
        Dim Args As CWizardTabsEventArgs
        Dim DatiCOption As COption

        DatiCOption = New COption
        ' Print options such as header image, page numbers and footnotes come from COption, not
        ' from the group data.
        DatiCOption.LoadData("")
        PrintTable.EnableHeader = DatiCOption.PrintHeaderPage
        PrintTable.PathImageHeader = DatiCOption.HeaderPagePath
        PrintTable.EnablePageNumber = DatiCOption.PrintPageNumber
        PrintTable.EnableFootNote = DatiCOption.PrintNotePiePagina
        PrintTable.TestoFootNotePrimaRiga = DatiCOption.NotePiePagina1
        PrintTable.TestoFootNoteSecondaRiga = DatiCOption.NotePiePagina2

        TableStyle = New CCellStyle
        Style = New List(Of CCellStyle)
        ListStyle = New List(Of List(Of CCellStyle))
        Dim TableRowStyle As List(Of CCellStyle) = New List(Of CCellStyle)
        ListTable = New List(Of List(Of String))
        ' The second argument combines the two enum values as TipoComunicazione * 2 +
        ' TipoImpianto, e.g. 1 and 1 give 3.
        FPrintPrototype = New FPrintPrototype(m_DatiGruppoMaster.NomeImpianto, CInt(m_DatiGruppoMaster.TipoComunicazione * 2 + m_DatiGruppoMaster.TipoImpianto))
        FPrintPrototype.CreateHeaderDoc(TableStyle, Style)
        FPrintPrototype.CreateTableStyle(TableRowStyle)

        ' Loading must come before PreStartWizard, which re-links the freshly loaded objects to
        ' the main parameter.
        LoadDataFromDBInstr(IDProgramma)

        Args = New CWizardTabsEventArgs(m_CollCDataWizard, "")
        'Devo forzare la variabile di questa classe per farlo uscire diversamente dalla gestione standard
        Args.ClassName = "NO_RESET_LINK_ALARM"
        PreStartWizard(Nothing, Args)

        Table = m_DatiGruppoMaster.GetTableToPrint
        If Not Table Is Nothing AndAlso Table.Count > 0 Then
            EliminaDuePunti(Table)
            ListTable.Add(Table)
            ListStyle.Add(TableRowStyle)
        End If

        ' Objects are printed in dictionary key order, so the print follows the registration order
        ' of the constructor.
        For Each Kvp As KeyValuePair(Of String, CDataWizardBase) In Args.CollCDataWizard
            ' SkipTab is reset for each object, because the modem case in PreShowNextTabs can only
            ' set it to True and would otherwise inherit the previous result.
            Args.SkipTab = False
            Args.ClassName = Kvp.Value.ClassName
            PreShowNextTabs(Nothing, Args)
            If Not Args.SkipTab Then
                ' Null or empty tables are left out, and every printed table uses the same row
                ' style.
                Table = Kvp.Value.GetTableToPrint
                If Not Table Is Nothing AndAlso Table.Count > 0 Then
                    EliminaDuePunti(Table)
                    ListTable.Add(Table)
                    ListStyle.Add(TableRowStyle)
                End If
            End If
        Next


        PrintTable.CreateDocument(TableStyle, Style, ListStyle, ListTable)
        If Debugger.IsAttached Then
            PrintTable.PreviewDocument()
        Else
            PrintTable.PrintDocument()
        End If
    End Sub


    ''' <summary>
    ''' Edits the list in place. ":)" becomes ")", and if the last character is a colon, every colon
    ''' in the string is removed, e.g. "Ora 12:30:" becomes "Ora 1230".
    ''' </summary>
    Private Sub EliminaDuePunti(ByVal Table As List(Of String))
        For index As Integer = 0 To Table.Count - 1
            If Debugger.IsAttached AndAlso Table(index).IndexOf(":") <> -1 Then
                System.Diagnostics.Trace.WriteLine(Table(index))
            End If
            Table(index) = Table(index).Replace(":)", ")")
            ' For an empty string, IndexOf gives -1 and Length - 1 is also -1, so the test passes.
            ' The Replace then returns the empty string unchanged.
            If Table(index).IndexOf(":") = Table(index).Length - 1 Then
                Table(index) = Table(index).Replace(":", "")
            End If
        Next
    End Sub

End Class
