''' <summary>
''' The plants of the database and their groups, with the operations on them. Each command runs
''' its wizards or dialogs, then one of the Friend operations below, which do the database work
''' through CGestioneImpianti, CGruppoMaster and InstrProgramDataSet.
''' </summary>
Public Class FGestioneImpianti

    Private Sub FGestioneImpianti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = My.Resources.GestioneImpiantiIco
        Text = ResourcesString("tmTitleGestioneImpianti")
        For Each Item As ToolStripItem In tsImpianti.Items
            If Item.Tag IsNot Nothing Then Item.Text = ResourcesString(CStr(Item.Tag))
        Next
        CaricaImpianti()
    End Sub

#Region " Lista"
    ''' <summary>
    ''' One node per plant (Tag = IDImpianto) with one child per group (Tag = IDGruppo).
    ''' </summary>
    Friend Sub CaricaImpianti()
        tvImpianti.BeginUpdate()
        tvImpianti.Nodes.Clear()
        My.DataBase.DBInstrConfig.UpdateTableImpianti()
        For Each ri As InstrProgramDataSet.ListaImpiantiRow In My.DataBase.DBInstrConfig.ListaImpianti
            Dim ni As TreeNode = tvImpianti.Nodes.Add(ri.m_NomeImpianto)
            ni.Tag = ri.IDImpianto
            For Each idGruppo As Integer In ListaGruppi(ri.IDImpianto)
                ni.Nodes.Add(TestoGruppo(CaricaGruppoMaster(idGruppo, ""))).Tag = idGruppo
            Next
        Next
        tvImpianti.ExpandAll()
        tvImpianti.EndUpdate()
        AbilitaComandi()
    End Sub

    ''' <summary>
    ''' Name, real address, modules, creation and change dates, and the mark of a program changed
    ''' since it was last sent.
    ''' </summary>
    Private Function TestoGruppo(ByVal gm As CGruppoMaster) As String
        Dim Moduli As New List(Of String)
        Moduli.Add("VMU-M")
        Dim ListaModuli As CListControlItem() = ResourcesToControlItem("tmModuleVMUX", 0, 7)
        For i As Integer = 0 To 14
            Dim pos As Integer = Array.IndexOf(ListaModuli, New CListControlItem("", gm(i)))
            If gm(i) <> eModuleCode.NO_MODULE AndAlso pos <> -1 Then Moduli.Add(ListaModuli(pos).ItemTextNoID)
        Next
        Dim Testo As String = String.Format(ResourcesString("tmGIGruppo"), gm.NomeGruppo, gm.RealNetworkAdd, String.Join(", ", Moduli), gm.DataCreazione, gm.DataVariazione)
        If gm.DownloadToVMU Then Testo &= " " & ResourcesString("tmGIDaInviare")
        Return Testo
    End Function

    Private ReadOnly Property IDImpiantoSelezionato() As Integer
        Get
            If tvImpianti.SelectedNode Is Nothing Then Return -1
            If tvImpianti.SelectedNode.Level = 1 Then Return CInt(tvImpianti.SelectedNode.Parent.Tag)
            Return CInt(tvImpianti.SelectedNode.Tag)
        End Get
    End Property

    Private ReadOnly Property IDGruppoSelezionato() As Integer
        Get
            If tvImpianti.SelectedNode Is Nothing OrElse tvImpianti.SelectedNode.Level <> 1 Then Return -1
            Return CInt(tvImpianti.SelectedNode.Tag)
        End Get
    End Property

    Private Sub tvImpianti_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvImpianti.AfterSelect
        AbilitaComandi()
    End Sub

    Private Sub AbilitaComandi()
        Dim idImpianto As Integer = IDImpiantoSelezionato
        Dim idGruppo As Integer = IDGruppoSelezionato
        Dim Gruppi As Integer() = If(idImpianto = -1, New Integer() {}, ListaGruppi(idImpianto))
        Dim Aggiungi As Boolean = Gruppi.Length > 0 AndAlso GruppoMasterImpianto(idImpianto).CanAddGruppo
        tsbTxImpianto.Enabled = Gruppi.Length > 0
        tsbDeleteImpianto.Enabled = idImpianto <> -1
        tsbNewGruppo.Enabled = Aggiungi
        For Each Item As ToolStripItem In New ToolStripItem() {tsbEditGruppo, tsbDeleteGruppo, tsbPrintGruppo, tsbTxGruppo, tsbExportGruppo}
            Item.Enabled = idGruppo <> -1
        Next
        tsbCopyGruppo.Enabled = idGruppo <> -1 AndAlso Aggiungi
        ' FCopyFromTo offers the other groups of the plant except the one at NetworkAdd 1.
        tsbCopyFromTo.Enabled = idGruppo <> -1 AndAlso Gruppi.Any(Function(id) id <> idGruppo AndAlso CaricaGruppoMaster(id, "").NetworkAdd <> 1)
    End Sub
#End Region

#Region " Operazioni"
    Friend Shared Function ListaGruppi(ByVal IDImpianto As Integer) As Integer()
        Return (From r In My.DataBase.DBInstrConfig.AdapterManager.CGruppoMasterTableAdapter.GetDataByGruppiPerImpianto(IDImpianto) Select r.IDGruppo).ToArray
    End Function

    Private Shared Function NomeImpianto(ByVal IDImpianto As Integer) As String
        My.DataBase.DBInstrConfig.UpdateTableImpianti()
        Return My.DataBase.DBInstrConfig.ListaImpianti.FindByIDImpianto(IDImpianto).m_NomeImpianto
    End Function

    ''' <summary>
    ''' The stored group master with the plant name, which CGruppoMaster does not store.
    ''' </summary>
    Friend Shared Function CaricaGruppoMaster(ByVal IDGruppo As Integer, ByVal NomeImpianto As String) As CGruppoMaster
        Dim gm As New CGruppoMaster
        gm.LoadDataFromDBInstr(IDGruppo)
        gm.NomeImpianto = NomeImpianto
        Return gm
    End Function

    ''' <summary>
    ''' The plant's first group, whose NextNetworkAdd and common settings stand for the plant.
    ''' </summary>
    Friend Shared Function GruppoMasterImpianto(ByVal IDImpianto As Integer) As CGruppoMaster
        Return CaricaGruppoMaster(ListaGruppi(IDImpianto)(0), NomeImpianto(IDImpianto))
    End Function

    ''' <summary>
    ''' A new group of a complex plant (or gm, when given): plant data of the first group, the next free address.
    ''' </summary>
    Friend Shared Function NuovoGruppoMaster(ByVal IDImpianto As Integer, Optional ByVal gm As CGruppoMaster = Nothing) As CGruppoMaster
        Dim gmPrimo As CGruppoMaster = GruppoMasterImpianto(IDImpianto)
        If gm Is Nothing Then gm = New CGruppoMaster
        gm.NomeImpianto = gmPrimo.NomeImpianto
        gm.TipoImpianto = gmPrimo.TipoImpianto
        gm.TipoComunicazione = gmPrimo.TipoComunicazione
        gm.StartNetworkAdd = gmPrimo.StartNetworkAdd
        gm.NetworkAdd = gmPrimo.NextNetworkAdd
        gm.NextNetworkAdd = CShort(gmPrimo.NextNetworkAdd + 1)
        Return gm
    End Function

    ''' <summary>
    ''' Creates the plant and saves the group into it; returns IDImpianto.
    ''' </summary>
    Friend Shared Function SalvaNuovoImpianto(ByVal g As CGestioneImpianti) As Integer
        Dim IDImpianto As Integer = My.DataBase.DBInstrConfig.CreateNewIDImpianto(g.GruppoMaster.NomeImpianto, enTipoImpianto.Standard)
        SalvaNuovoGruppo(IDImpianto, g)
        Return IDImpianto
    End Function

    ''' <summary>
    ''' Creates the group rows of the plant and saves master and pages into them; returns IDGruppo.
    ''' </summary>
    Friend Shared Function SalvaNuovoGruppo(ByVal IDImpianto As Integer, ByVal g As CGestioneImpianti) As Integer
        Dim IDGruppo As Integer = My.DataBase.DBInstrConfig.CreateNewIDGruppo(IDImpianto)
        g.GruppoMaster.SaveDataToDBInstr(IDGruppo, False)
        g.SaveDataToDBInstr(IDGruppo, True)
        AllineaNextNetworkAdd(IDImpianto, g.GruppoMaster.NextNetworkAdd)
        Return IDGruppo
    End Function

    ''' <summary>
    ''' Every group row carries the plant's next free address; a new group moves it in all of them.
    ''' </summary>
    Private Shared Sub AllineaNextNetworkAdd(ByVal IDImpianto As Integer, ByVal NextNetworkAdd As Short)
        For Each id As Integer In ListaGruppi(IDImpianto)
            Dim gm As CGruppoMaster = CaricaGruppoMaster(id, "")
            If gm.NextNetworkAdd <> NextNetworkAdd Then
                gm.NextNetworkAdd = NextNetworkAdd
                gm.SaveDataToDBInstr(id, False)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Saves an edited group; the first group of a complex plant also passes its common settings on
    ''' to the plant's other groups.
    ''' </summary>
    Friend Shared Sub SalvaGruppo(ByVal IDImpianto As Integer, ByVal IDGruppo As Integer, ByVal g As CGestioneImpianti)
        g.GruppoMaster.DataVariazione = Now.ToShortDateString
        g.GruppoMaster.DownloadToVMU = True
        g.GruppoMaster.SaveDataToDBInstr(IDGruppo, False)
        g.SaveDataToDBInstr(IDGruppo, False)
        If g.GruppoMaster.TipoImpianto = eTypeOfCentral.Complex AndAlso g.GruppoMaster.NetworkAdd = 1 Then
            For Each id As Integer In ListaGruppi(IDImpianto)
                If id <> IDGruppo Then g.AggiornaVmuMMainParameter(id)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Copies the group as a new group of the same plant at the next free address; returns its
    ''' IDGruppo.
    ''' </summary>
    Friend Shared Function CopiaGruppo(ByVal IDImpianto As Integer, ByVal IDGruppo As Integer) As Integer
        Dim IDNuovo As Integer = My.DataBase.DBInstrConfig.CreateNewIDGruppo(IDImpianto)
        Dim gm As CGruppoMaster = CaricaGruppoMaster(IDGruppo, NomeImpianto(IDImpianto))
        Dim g As New CGestioneImpianti(gm)
        g.CopyGruppo(IDGruppo, IDNuovo)
        AllineaNextNetworkAdd(IDImpianto, gm.NextNetworkAdd)
        Return IDNuovo
    End Function

    Friend Shared Sub CopiaProgramma(ByVal IDSorgente As Integer, ByVal IDDestinazione As Integer)
        Dim g As New CGestioneImpianti(CaricaGruppoMaster(IDSorgente, ""))
        g.CopyGruppoFromTo(IDSorgente, IDDestinazione)
    End Sub

    Friend Shared Sub EliminaImpianto(ByVal IDImpianto As Integer)
        For Each id As Integer In ListaGruppi(IDImpianto)
            My.DataBase.DBInstrConfig.DeleteGruppo(id)
        Next
        My.DataBase.DBInstrConfig.DeleteImpianto(IDImpianto)
    End Sub

    ''' <summary>
    ''' Writes the group's program (master, links and every page) to a profile file.
    ''' </summary>
    Friend Shared Sub EsportaGruppo(ByVal IDGruppo As Integer, ByVal NomeFile As String)
        Dim gm As CGruppoMaster = CaricaGruppoMaster(IDGruppo, NomeImpianto(ImpiantoDelGruppo(IDGruppo)))
        Dim g As New CGestioneImpianti(gm)
        g.LoadDataFromDBInstr(IDGruppo)
        Dim p As New Profile(NomeFile)
        For Each d As CDataWizardBase In g.CollCDataWizard.Values
            d.SaveData(p)
        Next
        gm.SaveData(p)
        p.Save()
    End Sub

    ''' <summary>
    ''' Reads a profile file written by EsportaGruppo into a new group of the plant (at its next free
    ''' address), or into a new plant when IDImpianto is -1; returns the IDGruppo.
    ''' </summary>
    Friend Shared Function ImportaGruppo(ByVal NomeFile As String, ByVal IDImpianto As Integer) As Integer
        Dim p As New Profile(NomeFile)
        Dim gm As New CGruppoMaster
        gm.LoadData(p)
        If IDImpianto <> -1 Then NuovoGruppoMaster(IDImpianto, gm)
        gm.DownloadToVMU = True
        Dim g As New CGestioneImpianti(gm)
        For Each d As CDataWizardBase In g.CollCDataWizard.Values
            d.LoadData(p)
        Next
        If IDImpianto = -1 Then IDImpianto = My.DataBase.DBInstrConfig.CreateNewIDImpianto(gm.NomeImpianto, enTipoImpianto.Standard)
        Return SalvaNuovoGruppo(IDImpianto, g)
    End Function

    ''' <summary>
    ''' The groups read from the instruments become a new plant: the lowest address is the plant's
    ''' start address and each group is numbered from it (the instrument gives every group its own
    ''' address as start and 1 as number). Returns IDImpianto.
    ''' </summary>
    Friend Shared Function SalvaImpiantoRicevuto(ByVal Gruppi As List(Of CGestioneImpianti)) As Integer
        Dim Ordinati As List(Of CGestioneImpianti) = Gruppi.OrderBy(Function(g) g.GruppoMaster.StartNetworkAdd).ToList
        Dim Start As Short = Ordinati(0).GruppoMaster.StartNetworkAdd
        Dim NextNetworkAdd As Short = CShort(Ordinati(Ordinati.Count - 1).GruppoMaster.StartNetworkAdd - Start + 2)
        For Each g As CGestioneImpianti In Ordinati
            With g.GruppoMaster
                .NetworkAdd = CShort(.StartNetworkAdd - Start + 1)
                .StartNetworkAdd = Start
                .NextNetworkAdd = NextNetworkAdd
                .TipoImpianto = If(Ordinati.Count > 1, eTypeOfCentral.Complex, eTypeOfCentral.VMU)
                .TipoComunicazione = eCommunicationType.Seriale
                .DownloadToVMU = False
            End With
        Next
        Dim IDImpianto As Integer = My.DataBase.DBInstrConfig.CreateNewIDImpianto(Ordinati(0).GruppoMaster.NomeImpianto, enTipoImpianto.Standard)
        For Each g As CGestioneImpianti In Ordinati
            SalvaNuovoGruppo(IDImpianto, g)
        Next
        Return IDImpianto
    End Function

    Private Shared Function ImpiantoDelGruppo(ByVal IDGruppo As Integer) As Integer
        Return CType(My.DataBase.DBInstrConfig.AdapterManager.CGruppoMasterTableAdapter.GetDataByIDGruppo(IDGruppo).Rows(0), InstrProgramDataSet.CGruppoMasterRow).IDImpianto
    End Function
#End Region

#Region " Wizard"
    ''' <summary>
    ''' Step A: the group master page, as a dialog.
    ''' </summary>
    Private Function WizardGruppoMaster(ByVal gm As CGruppoMaster, ByVal action As eAction, ByVal Caption As String) As Boolean
        Using Page As New FWGruppoMaster(EFormType.ftDialog)
            Page.Action = action
            Page.Text = Caption
            Page.Icon = My.Resources.NewImpiantoIco
            Page.LocalData = gm
            Page.ShowDialog()
            Return Page.ButtonRet = EButtonRet.ButtonOk
        End Using
    End Function

    ''' <summary>
    ''' Step B: the group's pages in CGestioneImpianti's order, with its handlers.
    ''' </summary>
    Private Function WizardGruppo(ByVal g As CGestioneImpianti, ByVal Caption As String) As Boolean
        Dim wiz As New CWizardTabs
        AddHandler wiz.PreStartWizard, AddressOf g.PreStartWizard
        AddHandler wiz.PreShowNextTabs, AddressOf g.PreShowNextTabs
        AddHandler wiz.PreShowBackTabs, AddressOf g.PreShowBackTabs
        AddHandler wiz.ButtonNextClick, AddressOf g.ButtonNextClick
        AddHandler wiz.ButtonBackClick, AddressOf g.ButtonBackClick
        AddHandler wiz.ButtonOkClick, AddressOf g.ButtonOkClick
        wiz.Caption = Caption
        wiz.Icon = My.Resources.EditGruppoIco
        For Each Key As String In g.CollFWizard.Keys
            wiz.Add(g.CollFWizard(Key), g.CollCDataWizard(Key))
        Next
        Return wiz.Start() = EButtonRet.ButtonOk
    End Function

    ''' <summary>
    ''' The communication wizard of the Tx/Rx commands; the settings are kept as "Manual".
    ''' </summary>
    Private Function WizardComunicazione(ByVal action As eAction, ByVal mp As CVmuMMainParameter, ByVal cc As CCommConfig) As Boolean
        Dim wiz As New CWizardTabs
        cc.LoadData("Manual")
        wiz.Caption = ResourcesString(If(action = eAction.RxNewImpianto, "tmTitleRxProgram", "tmTitleTxProgram"))
        wiz.Icon = My.Resources.NewImpiantoIco
        wiz.Add(If(mp Is Nothing, New FWCommConfig(action), New FWCommConfig(action, mp)), cc)
        wiz.Add(New FWFinalSetupMessage(action), New CDataWizardBase("CFinalMessage"))
        If wiz.Start() <> EButtonRet.ButtonOk Then Return False
        cc.SaveData("Manual")
        Return True
    End Function
#End Region

#Region " Comandi"
    Private Sub tsbNewImpianto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNewImpianto.Click
        Dim gm As New CGruppoMaster
        gm.TipoComunicazione = eCommunicationType.Seriale
        If Not WizardGruppoMaster(gm, eAction.NewImpianto, tsbNewImpianto.Text) Then Return
        Dim g As New CGestioneImpianti(gm)
        Dim opt As New COption
        opt.LoadData("")
        g.SetImpostazioniInternazionali(CShort(opt.DataFormat), CShort(opt.UnitaIngFormat))
        g.SetSolareLegale(CShort(opt.MonthSolarToLegal), CShort(opt.SundaySolarToLegal), CShort(opt.HourSolarToLegal), CShort(opt.MonthLegalToSolar), CShort(opt.SundayLegalToSolar), CShort(opt.HourLegalToSolar))
        If Not WizardGruppo(g, tsbNewImpianto.Text) Then Return
        SalvaNuovoImpianto(g)
        CaricaImpianti()
    End Sub

    Private Sub tsbNewGruppo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNewGruppo.Click
        Dim idImpianto As Integer = IDImpiantoSelezionato
        Dim gm As CGruppoMaster = NuovoGruppoMaster(idImpianto)
        If Not WizardGruppoMaster(gm, eAction.NewEditGruppo, tsbNewGruppo.Text) Then Return
        Dim g As New CGestioneImpianti(gm)
        ' The common settings come from the plant's first group.
        g.CaricaVmuMMainParameter(ListaGruppi(idImpianto)(0))
        If Not WizardGruppo(g, tsbNewGruppo.Text) Then Return
        SalvaNuovoGruppo(idImpianto, g)
        CaricaImpianti()
    End Sub

    Private Sub tsbEditGruppo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEditGruppo.Click
        Dim idGruppo As Integer = IDGruppoSelezionato
        Dim gm As CGruppoMaster = CaricaGruppoMaster(idGruppo, NomeImpianto(IDImpiantoSelezionato))
        If Not WizardGruppoMaster(gm, eAction.NewEditGruppo, tsbEditGruppo.Text) Then Return
        Dim g As New CGestioneImpianti(gm)
        g.LoadDataFromDBInstr(idGruppo)
        If Not WizardGruppo(g, tsbEditGruppo.Text) Then Return
        SalvaGruppo(IDImpiantoSelezionato, idGruppo, g)
        CaricaImpianti()
    End Sub

    Private Sub tsbCopyGruppo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCopyGruppo.Click
        CopiaGruppo(IDImpiantoSelezionato, IDGruppoSelezionato)
        CaricaImpianti()
    End Sub

    Private Sub tsbCopyFromTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCopyFromTo.Click
        Dim dlg As New FCopyFromTo(IDImpiantoSelezionato, IDGruppoSelezionato)
        dlg.ShowDialog()
        If dlg.ButtonRet = EButtonRet.ButtonCancel Then Return
        CopiaProgramma(IDGruppoSelezionato, dlg.IDGruppoDestinazione)
        CaricaImpianti()
    End Sub

    Private Sub tsbDeleteGruppo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDeleteGruppo.Click
        If MsgBox(String.Format(ResourcesString("tmGIConfirmDeleteGruppo"), CaricaGruppoMaster(IDGruppoSelezionato, "").NomeGruppo), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Return
        My.DataBase.DBInstrConfig.DeleteGruppo(IDGruppoSelezionato)
        CaricaImpianti()
    End Sub

    Private Sub tsbDeleteImpianto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDeleteImpianto.Click
        If MsgBox(String.Format(ResourcesString("tmGIConfirmDeleteImpianto"), NomeImpianto(IDImpiantoSelezionato)), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Return
        EliminaImpianto(IDImpiantoSelezionato)
        CaricaImpianti()
    End Sub

    Private Sub tsbPrintGruppo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrintGruppo.Click
        Dim gm As CGruppoMaster = CaricaGruppoMaster(IDGruppoSelezionato, NomeImpianto(IDImpiantoSelezionato))
        Dim g As New CGestioneImpianti(gm)
        g.PrintGruppo(IDGruppoSelezionato)
    End Sub

    Private Sub tsbOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbOption.Click
        Dim opt As New COption
        opt.LoadData("")
        Dim dlg As New FOption(EFormType.ftDialog)
        dlg.LocalData = opt
        dlg.ShowDialog()
        If dlg.ButtonRet = EButtonRet.ButtonOk Then opt.SaveData("")
    End Sub

    Private Sub tsbExportGruppo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbExportGruppo.Click
        Using dlg As New SaveFileDialog
            dlg.Filter = ResourcesString("tmGIFilterProfile")
            dlg.FileName = CaricaGruppoMaster(IDGruppoSelezionato, "").NomeGruppo
            If dlg.ShowDialog() <> DialogResult.OK Then Return
            EsportaGruppo(IDGruppoSelezionato, dlg.FileName)
        End Using
    End Sub

    ''' <summary>
    ''' Into the selected plant when it can take one more group, otherwise as a new plant.
    ''' </summary>
    Private Sub tsbImportGruppo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbImportGruppo.Click
        Using dlg As New OpenFileDialog
            dlg.Filter = ResourcesString("tmGIFilterProfile")
            If dlg.ShowDialog() <> DialogResult.OK Then Return
            ImportaGruppo(dlg.FileName, If(tsbNewGruppo.Enabled, IDImpiantoSelezionato, -1))
        End Using
        CaricaImpianti()
    End Sub

    Private Sub tsbTxGruppo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbTxGruppo.Click
        Trasmetti(eAction.TxGruppoRs485, IDGruppoSelezionato)
    End Sub

    Private Sub tsbTxImpianto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbTxImpianto.Click
        Trasmetti(eAction.TxImpiantoRS485, ListaGruppi(IDImpiantoSelezionato)(0))
    End Sub

    ''' <summary>
    ''' The group's main parameters bound the addresses and baud rate the communication page
    ''' offers; FProgParameter then writes the group (or every group of the plant).
    ''' </summary>
    Private Sub Trasmetti(ByVal action As eAction, ByVal IDGruppo As Integer)
        Dim idImpianto As Integer = IDImpiantoSelezionato
        Dim g As New CGestioneImpianti(CaricaGruppoMaster(IDGruppo, NomeImpianto(idImpianto)))
        g.LoadDataFromDBInstr(IDGruppo)
        Dim cc As New CCommConfig
        If Not WizardComunicazione(action, g.VmuMMainParameter, cc) Then Return
        Dim di As New CDownloadImpianto
        di.IDImpianto = idImpianto
        di.NomeImpianto = g.GruppoMaster.NomeImpianto
        di.IDGruppo = IDGruppo
        ' 1 = only the group IDGruppo (as FWDownloadImpianto's choice).
        di.SelectGruppo = If(action = eAction.TxImpiantoRS485, eSelGruppoDownload.Impianto, 1)
        Dim dlg As New FProgParameter(action, cc, di, g.ListResetCmd)
        dlg.ShowDialog()
        CaricaImpianti()
    End Sub

    Private Sub tsbRxImpianto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRxImpianto.Click
        Dim cc As New CCommConfig
        If Not WizardComunicazione(eAction.RxNewImpianto, Nothing, cc) Then Return
        Dim dlg As New FProgParameter(eAction.RxNewImpianto, cc, New CDownloadImpianto, 0)
        If dlg.ShowDialog() = DialogResult.OK Then
            SalvaImpiantoRicevuto(dlg.GruppiRicevuti)
            CaricaImpianti()
        End If
    End Sub
#End Region

End Class
