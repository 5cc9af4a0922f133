Imports System.IO
Imports System.Windows.Forms

''' <summary>Plant management: the window's operations on new database files, the group wizard's rules.</summary>
<Collection("DataBase")>
Public Class PlantTests
    Implements IDisposable

    ''' <summary>
    ''' Each test class instance gets its own temporary folder, so database files never pass from
    ''' one test to the next.
    ''' </summary>
    Private ReadOnly m_Dir As String = Path.Combine(Path.GetTempPath(), "MelroNexPlant" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(m_Dir)
        ' DataDirectory points the database at that folder; it is a process-wide value, and the
        ' "DataBase" collection keeps tests that set it from running at the same time.
        AppDomain.CurrentDomain.SetData("DataDirectory", m_Dir)
        ' Loads the program's resource strings, which the tests compare against the messages
        ' shown.
        CTortalorClassGlobal.InitResourceAssembly("MelroNex.risorse", GetType(CTortalorClassGlobal).Assembly)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        ' DataDirectory is cleared first, then the folder is deleted together with every file in
        ' it.
        Directory.Delete(m_Dir, True)
    End Sub

    ''' <summary>A complex plant's group: two VMU-S, a VMU-P and a VMU-O, its pages as the wizard ends them.</summary>
    Friend Shared Function NuovoGruppo() As CGestioneImpianti
        ' Modules go in slots 0 to 3, and the other slots keep their default.
        Dim gm As New CGruppoMaster
        gm.NomeImpianto = "Impianto"
        gm.NomeGruppo = "Gruppo"
        gm.TipoImpianto = EnumVarie.eTypeOfCentral.Complex
        gm(0) = EnumVarie.eModuleCode.VMU_S0
        gm(1) = EnumVarie.eModuleCode.VMU_S0
        gm(2) = EnumVarie.eModuleCode.VMU_P
        gm(3) = EnumVarie.eModuleCode.VMU_O_I2_R2
        Return NuovoGruppo(gm)
    End Function

    ''' <summary>The group's pages built and ended with their defaults, as the plant window's wizard does.</summary>
    Friend Shared Function NuovoGruppo(ByVal gm As CGruppoMaster) As CGestioneImpianti
        Dim g As New CGestioneImpianti(gm)
        ' PreStartWizard prepares the pages' data, then ButtonOkClick with the final page's key
        ' ends the wizard as if OK had been pressed there.
        g.PreStartWizard(Nothing, New CWizardTabsEventArgs(g.CollCDataWizard, ""))
        g.ButtonOkClick(Nothing, New CWizardTabsEventArgs(g.CollCDataWizard, "CFinalSetupMessage"))
        Return g
    End Function

    <Fact>
    Public Sub PlantIsCreatedCopiedListedAndDeletedThroughTheWindow()
        ' SalvaNuovoImpianto stores the group as a new plant and returns the plant's id; the plant
        ' has one group, so Single takes it.
        Dim idImpianto As Integer = FGestioneImpianti.SalvaNuovoImpianto(NuovoGruppo())
        Dim idGruppo As Integer = FGestioneImpianti.ListaGruppi(idImpianto).Single()
        ' The copy becomes a second group of the same plant.
        Dim idCopia As Integer = FGestioneImpianti.CopiaGruppo(idImpianto, idGruppo)

        Dim copia As CGruppoMaster = FGestioneImpianti.CaricaGruppoMaster(idCopia, "")
        ' The copy gets address 2, the one after the original group's.
        Assert.Equal(2S, copia.NetworkAdd)
        Assert.Equal(EnumVarie.eModuleCode.VMU_P, CType(copia(2), EnumVarie.eModuleCode))
        ' The next free address moves in every group of the plant.
        Assert.Equal(3S, FGestioneImpianti.CaricaGruppoMaster(idGruppo, "").NextNetworkAdd)
        Using f As New FGestioneImpianti
            f.CaricaImpianti()
            ' The plant's tree node has one child for each group, here the original and the copy.
            Assert.Equal(2, f.tvImpianti.Nodes(0).Nodes.Count)
        End Using

        FGestioneImpianti.EliminaImpianto(idImpianto)
        ' Deleting the plant takes its groups with it, so the list comes back empty.
        Assert.Empty(FGestioneImpianti.ListaGruppi(idImpianto))
    End Sub

    <Fact>
    Public Sub PagesFollowTheModulesAndEmptyOnesAreSkipped()
        Dim gm As New CGruppoMaster
        gm(0) = EnumVarie.eModuleCode.VMU_O_I2
        gm(1) = EnumVarie.eModuleCode.VMU_S30
        ' Three modules are set, and every slot from 3 on stays empty.
        gm(2) = EnumVarie.eModuleCode.VMU_O_I2_R2
        Dim g As New CGestioneImpianti(gm)
        Dim keys As String() = g.CollFWizard.Keys.ToArray()
        ' Page keys number the slots from 1: Modulo01 is gm(0), Modulo03 is gm(2), and the empty
        ' fourth slot gets a NoModule page. The page of gm(2) comes first.
        Assert.Equal(New String() {"CVmuModulo03_VmuO", "CVmuMMainParameter", "CVmuMTempParameter", "CVmuModulo01_VmuO", "CVmuModulo02_VmuS", "CVmuModulo04_NoModule"}, keys.Take(6).ToArray())
        ' The list ends with the fuse calculation, the reset command and the final message.
        Assert.Equal(New String() {"CCalcolaFuse", "CResetCmd", "CFinalSetupMessage"}, keys.Skip(keys.Length - 3).ToArray())

        Dim shown As New List(Of String)
        For Each k As String In keys
            Dim e As New CWizardTabsEventArgs(g.CollCDataWizard, k)
            ' PreShowNextTabs is called for each key in turn and sets SkipTab on pages that are
            ' not to be shown.
            g.PreShowNextTabs(Nothing, e)
            If Not e.SkipTab Then shown.Add(k)
        Next
        ' The O I2 module has no page, empty slots neither, the fuse page needs a plain VMU-S.
        Assert.Equal(New String() {"CVmuModulo03_VmuO", "CVmuMMainParameter", "CVmuMTempParameter", "CVmuModulo02_VmuS", "CResetCmd", "CFinalSetupMessage"}, shown.ToArray())
    End Sub

    ''' <summary>
    ''' The message FWGruppoMaster shows when the modules' combos are validated (the rules of
    ''' ChangeComboBoxValidating); Nothing when no box is shown.
    ''' </summary>
    Private Shared Function Rifiuta(ByVal ParamArray moduli As EnumVarie.eModuleCode()) As String
        Dim gm As New CGruppoMaster
        ' Loads the modules into a fresh group, one per slot starting at 0.
        For i As Integer = 0 To moduli.Length - 1
            gm(i) = moduli(i)
        Next
        Dim messaggi As New List(Of String)
        ' The message box is modal, so without this timer ValidateChildren would wait for a click.
        ' Each tick reads a box's text from its private msgbox_text field through reflection, then
        ' closes the box.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' ToArray copies the open forms first, because closing a form
                               ' changes Application.OpenForms during the loop.
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
                                   If f.GetType.Name = "MessageBoxForm" Then
                                       messaggi.Add(CStr(f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            Using page As New FWGruppoMaster
                page.LocalData = gm
                page.Show()
                ' The page is shown and SetControlData fills its combos from LocalData;
                ' ValidateChildren then runs the combos' validation, which may show the box.
                page.SetControlData()
                page.ValidateChildren()
            End Using
        Finally
            t.Dispose()
        End Try
        ' The same message can come from more than one combo, so duplicates are removed.
        ' SingleOrDefault gives Nothing when no box appeared and throws if two different messages
        ' did.
        Return messaggi.Distinct().SingleOrDefault()
    End Function

    <Fact>
    Public Sub GroupMasterPageRefusesTooManyModulesOfAKind()
        Dim O = EnumVarie.eModuleCode.VMU_O_I2_R2
        ' Both messages are checked to be non-empty first, so the equality checks below cannot
        ' pass on two missing strings.
        Assert.NotEmpty(CTortalorClassGlobal.ResourcesString("tmErrorTroppiVMUP"))
        Assert.NotEmpty(CTortalorClassGlobal.ResourcesString("tmErrorTroppiVMUOeVMUOAT"))
        ' Two P modules (VMU_P and VMU_P2) are refused, while a single one below is accepted.
        Assert.Equal(CTortalorClassGlobal.ResourcesString("tmErrorTroppiVMUP"), Rifiuta(EnumVarie.eModuleCode.VMU_P, EnumVarie.eModuleCode.VMU_S0, EnumVarie.eModuleCode.VMU_P2))
        Assert.Null(Rifiuta(EnumVarie.eModuleCode.VMU_P, EnumVarie.eModuleCode.VMU_S0))
        ' Four VMU_O_I2_R2 with a VMU_O_AT are refused, while three with one are accepted.
        Assert.Equal(CTortalorClassGlobal.ResourcesString("tmErrorTroppiVMUOeVMUOAT"), Rifiuta(O, O, O, O, EnumVarie.eModuleCode.VMU_O_AT))
        Assert.Null(Rifiuta(O, O, O, EnumVarie.eModuleCode.VMU_O_AT))
    End Sub

    <Fact>
    Public Sub AnAlarmTheModuleCannotRaiseKeepsNoLinkOnItsTab()
        Dim g As CGestioneImpianti = NuovoGruppo()
        ' These are the page data of the S module in slot 1 and of the P module, as NuovoGruppo
        ' built them.
        Dim s As CVmuSParameter = CType(g.CollCDataWizard("CVmuModulo01_VmuS"), CVmuSParameter)
        Dim p As CVmuPParameter = CType(g.CollCDataWizard("CVmuPParameter"), CVmuPParameter)
        ' String control and efficiency off, no probe for the cell and the air; links stored before.
        s.VmuMMainParameter.StringControlFunction = 0
        s.VmuMMainParameter.PVEfficiencyEnable = 0
        p.ProbeConnect = 0
        ' Both alarms of each page are given link 1, which the pages are expected to clear.
        For i As Integer = 0 To 1
            s.AlarmLink(i) = 1
            p.AlarmLink(i) = 1
        Next
        For Each pagina As String In {"CVmuModulo01_VmuS", "CVmuPParameter"}
            ' Each page is shown on its stored data, and DoEvents lets its load handlers run
            ' before the combo is read.
            Using page As FWizardBase = g.CollFWizard(pagina)
                page.LocalData = g.CollCDataWizard(pagina)
                page.Show()
                Application.DoEvents()
                Dim link As ComboBox = CType(page.Controls.Find("cmbAlarmLink", True).Single, ComboBox)
                ' On the first alarm tab, the link combo shows item 0.
                Assert.Equal(0, CType(link.SelectedItem, CListControlItem).ID)
                ' Moving to the second alarm tab must also leave the combo on item 0, with the
                ' alarm panel disabled.
                CType(page.Controls.Find(If(TypeOf page Is FWVmuSParameter, "tsVmuSAlarm", "tsVmuPAlarm"), True).Single, TabControl).SelectedIndex = 1
                Assert.Equal(0, CType(link.SelectedItem, CListControlItem).ID)
                Assert.False(link.Parent.Controls.Find(If(TypeOf page Is FWVmuSParameter, "pnlParmetriVmuSAlarm", "pnlParmetriVmuPAlarm"), True).Single.Enabled)
                ' GetControlData writes the combos back into the data, which is how the stored 1s
                ' become 0.
                page.GetControlData()
            End Using
        Next
        Assert.Equal({0S, 0S, 0S, 0S}, {s.AlarmLink(0), s.AlarmLink(1), p.AlarmLink(0), p.AlarmLink(1)})
    End Sub

    <Fact>
    Public Sub FuseVerdictUsesTheDeratingBandOfTheFuse()
        Dim f As New CCalcolaFuse(True)
        ' The catalogue's fuses that pass the checks with the default string.
        Assert.Equal(New Integer() {3, 5, 6, 8}, f.FindValidFuseForEachProduttore().Select(Function(i) i.ID).ToArray())
        ' Runs the checks for the fuse with ID 6, one of the valid fuses listed above.
        f.SelectedFuse(6)
        ' 78.8 °C falls in the 70-80 °C band of this maker's rows (0.77; the default table has 0.76).
        Assert.Equal(0.77F, f.Kth, 3)
        ' A fuse that passes the checks has no tooltip text.
        Assert.Equal("", f.GetToolTipText())
        f.m = 40
        ' With m set to 40, the same fuse fails: f(54) drops to 0 and a tooltip appears.
        f.SelectedFuse(6)
        Assert.Equal(0F, f(54))
        Assert.NotEqual("", f.GetToolTipText())
    End Sub

    <Fact>
    Public Sub ColdModulesRaiseTheStringVoltageOfTheFuseCheck()
        Dim f As New CCalcolaFuse(True)
        ' -25 °C is 50 degrees under the standard 25 °C, 0.36 % more Voc for each.
        f.SelectedFuse(6)
        ' 1 + 50 × 0.0036 = 1.18, the ratio expected between f(53) and f(9).
        Assert.Equal(1.18, f(53) / f(9), 3)
        ' The same with the coefficient's magnitude, as the fuse window passes it, and in °F.
        f.Beta_Voc = 0.36F
        f.SelectedFuse(6)
        Assert.Equal(1.18, f(53) / f(9), 3)
        ' UnitaIngFormat 1 selects °F, and the ratio must not change.
        f.UnitaIngFormat = 1
        f.SelectedFuse(6)
        Assert.Equal(1.18, f(53) / f(9), 3)
    End Sub

    <Fact>
    Public Sub ExportedGroupIsImportedAsANewPlant()
        Dim g As CGestioneImpianti = NuovoGruppo()
        ' A set point away from its default marks the group, so the import can be checked for
        ' carrying the page data.
        CType(g.CollCDataWizard("CVmuModulo01_VmuS"), CVmuSParameter).SetPoint2(2) = 321
        Dim idGruppo As Integer = FGestioneImpianti.ListaGruppi(FGestioneImpianti.SalvaNuovoImpianto(g)).Single()
        Dim file As String = Path.Combine(m_Dir, "gruppo.prg")
        ' The saved group is written to a .prg file in the test's folder.
        FGestioneImpianti.EsportaGruppo(idGruppo, file)

        ' -1 is passed as the target, and the test expects the import to create a new plant and
        ' group.
        Dim idNuovo As Integer = FGestioneImpianti.ImportaGruppo(file, -1)
        Dim gm As CGruppoMaster = FGestioneImpianti.CaricaGruppoMaster(idNuovo, "")
        Dim i As New CGestioneImpianti(gm)
        ' LoadDataFromDBInstr fills the page data from the imported group's rows, where 321 must
        ' appear again.
        i.LoadDataFromDBInstr(idNuovo)
        Assert.NotEqual(idGruppo, idNuovo)
        Assert.Equal("Gruppo", gm.NomeGruppo)
        Assert.Equal(EnumVarie.eModuleCode.VMU_O_I2_R2, CType(gm(3), EnumVarie.eModuleCode))
        Assert.Equal(321S, CType(i.CollCDataWizard("CVmuModulo01_VmuS"), CVmuSParameter).SetPoint2(2))
    End Sub

End Class

''' <summary>The group's maps through the program's Modbus link to the VMU stand-in.</summary>
<Collection("VMU stand-in")>
Public Class PlantLinkTests
    Implements IDisposable

    Private ReadOnly m_Dir As String = Path.Combine(Path.GetTempPath(), "MelroNexPlantLink" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(m_Dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", m_Dir)
        ' Same setup as PlantTests: a database folder for each instance, plus the resource
        ' strings.
        CTortalorClassGlobal.InitResourceAssembly("MelroNex.risorse", GetType(CTortalorClassGlobal).Assembly)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Directory.Delete(m_Dir, True)
    End Sub

    <Fact>
    Public Sub GroupMapWrittenIsTheMapReadBack()
        Dim g As CGestioneImpianti = PlantTests.NuovoGruppo()
        Dim s As CVmuSParameter = CType(g.CollCDataWizard("CVmuModulo02_VmuS"), CVmuSParameter)
        ' A set point is placed on the S module of slot 2 so it can be found again after the round
        ' trip.
        s.SetPoint1(1) = 1234
        Dim scritte As New List(Of CMemoryMap)
        ' Every non-empty module map and the group master add their write maps, then FillMap fills
        ' those buffers from the page data.
        For Each mm As IMemoryMap In g.ArrayIMemoryMap.Where(Function(m) m IsNot Nothing).Concat({g.GruppoMaster})
            mm.Add(scritte, Nothing, MemoryMapReadWrite.Write)
            mm.FillMap()
        Next
        ' Module blocks sit 32 registers apart from &H100; the names at &H500; the address at &H62.
        Assert.Superset(New HashSet(Of Short)({&H100S, &H120S, &H140S, &H160S, &H500S, &H62S}), New HashSet(Of Short)(scritte.Select(Function(m) m.Address)))

        Dim gm As New CGruppoMaster
        For i As Integer = 0 To 14
            ' The fresh group copies only the codes of the 15 slots, so the names and all page
            ' data must come back from the instrument.
            gm(i) = g.GruppoMaster(i)
        Next
        Dim letta As New CGestioneImpianti(gm)
        Dim lette As New List(Of CMemoryMap)
        ' The reading side lists its read maps the same way and keeps them in mappe, to be decoded
        ' after the reads.
        Dim mappe = letta.ArrayIMemoryMap.Where(Function(m) m IsNot Nothing).Concat({gm}).ToList()
        For Each mm As IMemoryMap In mappe
            mm.Add(lette, Nothing, MemoryMapReadWrite.Read)
        Next
        ' Written to the stand-in's VMU-M at address 3 and read back from it through the program's link.
        Dim c As CModbusConnect = ModbusLinkTests.Open()
        ' The link is closed even if a write or a read fails.
        Try
            For Each w As CMemoryMap In scritte
                Assert.True(c.WriteMemory(3, w.Address, w.NumWord, w.MemoryMap))
            Next
            For Each r As CMemoryMap In lette
                Assert.True(c.ReadMemory(3, r.Address, r.NumWord, r.MemoryMap))
            Next
        Finally
            c.CloseConnection()
        End Try
        ' GetMap decodes each read buffer back into its page data.
        mappe.ForEach(Sub(mm) mm.GetMap())
        ' The set point written on one side comes back on the other.
        Assert.Equal(1234S, CType(letta.CollCDataWizard("CVmuModulo02_VmuS"), CVmuSParameter).SetPoint1(1))
        Assert.Equal("Gruppo", gm.NomeGruppo)
    End Sub

End Class
