' Extends the application framework's startup: OnInitialize opens a trace log, registers the
' localized resource assembly, hands the help-file path to the wizard base and sets the splash
' time, and the Startup handler then repairs and upgrades the configuration database. The help
' path comes from CurrentCultureFilePath, which maps the UI culture onto one of the
' SupportedCulture folder names. Startup first deletes plants that own no groups. It then asks
' CTestUpdateDB which schema the database has and runs the upgrade steps in sequence: VB6 to base,
' base to 10000, 10000 to 10001. Each step assumes the previous one has already run. The steps
' bring tables from InstrSetup.dll into InstrProgram.cfg, and the later ones fill new rows through
' the typed dataset and record the new version in CompatibilityControl.
Imports System.Collections.ObjectModel
Namespace My
Partial Class MyApplication

    ''' <summary>
    ''' Folder names, matched as substrings of the UI culture name. Position matters because
    ''' CurrentCultureFilePath falls back to index 2, the "en" entry, so reordering the array
    ''' changes the fallback language.
    ''' </summary>
    Public SupportedCulture() As String = {"it", "de", "en", "fr", "es"}

    Protected Overrides Function OnInitialize(ByVal commandLineArgs As ReadOnlyCollection(Of String)) As Boolean

        ' AutoFlush makes every trace line reach the .dbg file at once, so the log stays complete
        ' even if the process ends during a database upgrade.
        Trace.AutoFlush = True
        ' The log name is relative (assembly name plus .dbg), so the file is created in the
        ' current working directory, which need not be the executable's folder.
        Trace.Listeners.Add(New TextWriterTraceListener(New System.IO.StreamWriter(My.Application.Info.AssemblyName & ".dbg")))
        Trace.WriteLine(String.Format("Inizio {0} {1}", My.Application.Info.AssemblyName, My.Application.Info.Version.ToString))
        Trace.WriteLine(String.Format("CurrentCulture è {0}.", Globalization.CultureInfo.CurrentUICulture.Name))

        ' Resources must be registered before anything calls CTortalorClassGlobal.ResourcesString,
        ' which UpdateDBVersion10000to10001 does during Startup.
        CTortalorClassGlobal.InitResourceAssembly("MelroNex.risorse", Reflection.Assembly.GetExecutingAssembly)
        ' The help path is computed once, from the UI culture at launch. It is an empty string
        ' when the culture folder or the .chm file is missing.
        FWizardBase.HelpFilePath = My.Application.HelpFilePath
        ' Milliseconds; set before MyBase.OnInitialize, which is where the framework shows the
        ' splash screen.
        Me.MinimumSplashScreenDisplayTime = 3000
        Return MyBase.OnInitialize(commandLineArgs)

    End Function

    Public ReadOnly Property HelpFilePath() As String
        Get
            ' Example: with culture "de-CH" the folder is the executable directory plus "de", and
            ' the file tried is that folder plus the assembly name followed directly by
            ' "Help.chm".
            If System.IO.Directory.Exists(Me.CurrentCultureFilePath) Then
                Dim FileNameHelp As String
                FileNameHelp = System.IO.Path.Combine(Me.CurrentCultureFilePath, My.Application.Info.AssemblyName) & "Help.chm"

                If System.IO.File.Exists(FileNameHelp) Then
                    Return FileNameHelp
                End If
            End If
            ' A missing folder and a missing help file give the same empty result, so callers
            ' cannot tell which one was absent.
            Return ""
        End Get
    End Property

    Public ReadOnly Property CurrentCultureFilePath() As String
        Get
            ' i is declared outside the loop so its value after the loop shows whether a match was
            ' found.
            Dim i As Integer

            For i = 0 To My.Application.SupportedCulture.GetUpperBound(0)
                ' Substring test, not equality: "de-CH" contains "de" and stops at index 1, and
                ' "en-US" stops at 2. The first array entry found anywhere in the name wins, and
                ' the invariant culture's empty name matches nothing.
                If Globalization.CultureInfo.CurrentUICulture.Name.IndexOf(Me.SupportedCulture(i)) <> -1 Then Exit For
            Next i

            ' When nothing matched, the For loop leaves i one past the upper bound (5 for the five
            ' codes). For example, "ja-JP" ends at 5 and is sent to index 2.
            If (i > My.Application.SupportedCulture.GetUpperBound(0)) Then
                i = 2 'inglese
            End If
            ' The folder is returned whether or not it exists; HelpFilePath checks existence
            ' itself.
            Return IO.Path.Combine(My.Application.Info.DirectoryPath, Me.SupportedCulture(i))
        End Get
    End Property

    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        Dim result As CTestUpdateDB.CompatibilityDBResult

        Trace.WriteLine("Evento MyApplication_Startup")

        ' Runs against whatever schema the database currently has, before any upgrade step.
        VerifyImpiantiGruppi()

        'verifica che il DB di configurazione sia compatibile con questa versione del software.
        Dim U As New CTestUpdateDB(DataBase.DBInstrConfig)
        result = U.VerifyCompatibilityDB

        ' The cases chain the steps cumulatively: a VB6 database runs all three, a base one runs
        ' the last two, and one at 10000 runs only the last. Any other DBVersion or result leaves
        ' the database as it is.
        Select Case result
            Case CTestUpdateDB.CompatibilityDBResult.DBOldVersionVB6
                Trace.WriteLine("DB versione VB6")
                UpdateDBVB6ToBaseVersion()
                UpdateDBBaseToVersion10000()
                UpdateDBVersion10000to10001()

            Case CTestUpdateDB.CompatibilityDBResult.DBBaseVersion
                Trace.WriteLine("DB versione base")
                UpdateDBBaseToVersion10000()
                UpdateDBVersion10000to10001()

            Case CTestUpdateDB.CompatibilityDBResult.DBNewVersion
                Select Case U.DBVersion
                    Case 10000
                        UpdateDBVersion10000to10001()

                    Case Else
                        'non serve upgrade del DB
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Loads every plant, then queries its groups one plant at a time. A plant whose group query
    ''' returns zero rows is logged with its ID and deleted; a plant with one or more groups is left
    ''' untouched.
    ''' </summary>
    Private Sub VerifyImpiantiGruppi()
        Trace.WriteLine("Verifica coerenza DB tra Impianti e Gruppi")
        Dim listaImpianti As InstrProgramDataSet.CListaImpiantiDataTable
        listaImpianti = DataBase.DBInstrConfig.AdapterManager.CListaImpiantiTableAdapter.GetData

        For Each impianto As InstrProgramDataSet.CListaImpiantiRow In listaImpianti
            Dim listaGruppi As InstrProgramDataSet.CGruppoMasterDataTable
            listaGruppi = DataBase.DBInstrConfig.AdapterManager.CGruppoMasterTableAdapter.GetDataByGruppiPerImpianto(impianto.IDImpianto)
            If listaGruppi.Rows.Count = 0 Then
                Trace.WriteLine(String.Format("Non ci sono gruppi per l'impianto con ID={0}; Cancellato!!!", impianto.IDImpianto))
                DataBase.DBInstrConfig.DeleteImpianto(impianto.IDImpianto)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Brings in the CompatibilityControl table and then empties it, so the database carries no
    ''' version record. UpdateDBBaseToVersion10000 relies on this when it adds the first row.
    ''' </summary>
    Private Sub UpdateDBVB6ToBaseVersion()
        Trace.WriteLine("Aggiornamento DB da versione VB6 a versione base")
        ' Trace.Assert reports a failed copy to the trace listeners but does not stop execution,
        ' unlike the Throw checks in UpdateDBVersion10000to10001.
        Trace.Assert(CTortalorClassGlobal.DBCopyTable(My.Application.Info.DirectoryPath & "\InstrSetup.dll", My.Application.Info.DirectoryPath & "\InstrProgram.cfg", "CompatibilityControl"), "Impossibile aggiornare il DB con la tabella CompatibilityControl")

        'forzo versione base
        Dim cn As New OleDb.OleDbConnection(String.Format("Provider=Microsoft.Jet.OLEDB.4.0;Data Source={0}", My.Application.Info.DirectoryPath & "\InstrProgram.cfg; Jet OLEDB:Database Password=;"))
        ' Jet SQL accepts DELETE * FROM; every row is removed.
        Dim cc As New OleDb.OleDbCommand("DELETE * FROM CompatibilityControl;")
        cc.Connection = cn
        cn.Open()
        cc.ExecuteNonQuery()
        cn.Close()

    End Sub

    Private Sub UpdateDBBaseToVersion10000()
        Trace.WriteLine("Aggiornamento DB da versione base a versione 10000")
        Trace.Assert(CTortalorClassGlobal.DBCopyTable(My.Application.Info.DirectoryPath & "\InstrSetup.dll", My.Application.Info.DirectoryPath & "\InstrProgram.cfg", "CInfoGruppo"), "Impossibile aggiornare il DB con la tabella CInfoGruppo")

        'partendo dal presupposto che la tabella CInfoGruppo è rimasta vuota e che lo sia anche CGruppoMaster
        'copio i gruppi da CGruppoMaster a CInfoGruppo
        Dim RowInfoGruppo As InstrProgramDataSet.CInfoGruppoRow
        ' Creates one CInfoGruppo row per CGruppoMaster row, carrying the same plant and group
        ' IDs. Each row is saved by the adapter as soon as its fields are set.
        For Each DR As InstrProgramDataSet.CGruppoMasterRow In DataBase.DBInstrConfig.AdapterManager.CGruppoMasterTableAdapter.GetData
            RowInfoGruppo = DataBase.DBInstrConfig.CInfoGruppo.NewCInfoGruppoRow
            ' The row joins the dataset table before its fields are filled; the Update below
            ' writes it with the values assigned in between.
            DataBase.DBInstrConfig.CInfoGruppo.AddCInfoGruppoRow(RowInfoGruppo)
            RowInfoGruppo.IDImpianto = DR.IDImpianto
            RowInfoGruppo.IDGruppo = DR.IDGruppo
            ' Dates are stored as short-date text in the current culture, so the stored format
            ' depends on the machine's regional settings.
            RowInfoGruppo.m_DataCreazione = Now.ToShortDateString
            RowInfoGruppo.m_DataVariazione = Now.ToShortDateString
            RowInfoGruppo.m_DownloadToVMU = False
            DataBase.DBInstrConfig.AdapterManager.CInfoGruppoTableAdapter.Update(RowInfoGruppo)
        Next

        'modifico la tabella CInfoGruppo in modo tale che se cancello un gruppo in CGruppoMaster, cancello automaticamente 
        'le informazioni del gruppo stesso in CInfoGruppo
        Using cn As New OleDb.OleDbConnection(String.Format("Provider=Microsoft.Jet.OLEDB.4.0;Data Source={0}", My.Application.Info.DirectoryPath & "\InstrProgram.cfg; Jet OLEDB:Database Password=;"))
            ' The constraint requires every IDGruppo in CInfoGruppo to exist in CGruppoMaster. The
            ' loop above guarantees this, since each value was read from CGruppoMaster, so the
            ' loop must run first.
            Dim cc As New OleDb.OleDbCommand("ALTER TABLE CInfoGruppo ADD FOREIGN KEY (IDGruppo) REFERENCES CGruppoMaster(IDGruppo) ON DELETE CASCADE;")
            cc.Connection = cn
            cn.Open()
            cc.ExecuteNonQuery()
            cn.Close()
        End Using

        'aggiorno la tabella CompatibilityControl
        Dim MyRow As InstrProgramDataSet.CompatibilityControlRow
        ' Adds a new row rather than updating one, because the table is expected to be empty at
        ' base version. UpdateDBVersion10000to10001 later reads this row back as Rows(0).
        MyRow = DataBase.DBInstrConfig.CompatibilityControl.NewCompatibilityControlRow
        MyRow.m_VersionMyDB = 10000
        MyRow.m_ValidVersionSW = 20006
        DataBase.DBInstrConfig.CompatibilityControl.AddCompatibilityControlRow(MyRow)
        DataBase.DBInstrConfig.AdapterManager.CompatibilityControlTableAdapter.Update(DataBase.DBInstrConfig.CompatibilityControl)


    End Sub

    Private Sub UpdateDBVersion10000to10001()
        Trace.WriteLine("Aggiornamento DB da versione 10000 a versione 10001")
        'aggiornamento al database
        'Tabelle modificate: CFuseDatiInput, CFusibileGruppo e CompatibilityControl
        'Tabelle inserite: ProduttoriFusibili, CodiceInfoFusibili e CoeffDerating
        If Not CTortalorClassGlobal.DBCopyTable(My.Application.Info.DirectoryPath & "\InstrSetup.dll", My.Application.Info.DirectoryPath & "\InstrProgram.cfg", "ProduttoriFusibili") Then Throw New InvalidOperationException("Impossibile aggiornare il DB con la tabella ProduttoriFusibili")
        If Not CTortalorClassGlobal.DBCopyTable(My.Application.Info.DirectoryPath & "\InstrSetup.dll", My.Application.Info.DirectoryPath & "\InstrProgram.cfg", "CodiceInfoFusibili") Then Throw New InvalidOperationException("Impossibile aggiornare il DB con la tabella CodiceInfoFusibili")
        If Not CTortalorClassGlobal.DBCopyTable(My.Application.Info.DirectoryPath & "\InstrSetup.dll", My.Application.Info.DirectoryPath & "\InstrProgram.cfg", "CoeffDerating") Then Throw New InvalidOperationException("Impossibile aggiornare il DB con la tabella CoeffDerating")
        If Not CTortalorClassGlobal.DBCopyTable(My.Application.Info.DirectoryPath & "\InstrSetup.dll", My.Application.Info.DirectoryPath & "\InstrProgram.cfg", "CFuseDatiInput") Then Throw New InvalidOperationException("Impossibile aggiornare il DB con la tabella CFuseDatiInput")
        If Not CTortalorClassGlobal.DBCopyTable(My.Application.Info.DirectoryPath & "\InstrSetup.dll", My.Application.Info.DirectoryPath & "\InstrProgram.cfg", "CFusibileGruppo") Then Throw New InvalidOperationException("Impossibile aggiornare il DB con la tabella CFusibileGruppo")

        'creo un nuovo gruppo di dati
        Dim Fuse10001 As New CCalcolaFuse
        ' Groups come from CVmuMMainParameter: each row produces one CFuseDatiInput row and one
        ' CFusibileGruppo row keyed by its IDGruppo.
        For Each DR As InstrProgramDataSet.CVmuMMainParameterRow In DataBase.DBInstrConfig.AdapterManager.CVmuMMainParameterTableAdapter.GetData
            Dim RowFuseInput As InstrProgramDataSet.CFuseDatiInputRow
            RowFuseInput = DataBase.DBInstrConfig.CFuseDatiInput.NewCFuseDatiInputRow
            DataBase.DBInstrConfig.CFuseDatiInput.AddCFuseDatiInputRow(RowFuseInput)
            Dim RowFusibileGruppo As InstrProgramDataSet.CFusibileGruppoRow
            RowFusibileGruppo = DataBase.DBInstrConfig.CFusibileGruppo.NewCFusibileGruppoRow
            DataBase.DBInstrConfig.CFusibileGruppo.AddCFusibileGruppoRow(RowFusibileGruppo)
            RowFuseInput.IDGruppo = DR.IDGruppo
            RowFuseInput.m_Impp = Fuse10001.Impp
            RowFuseInput.m_CalcutateIr = Fuse10001.CalcutateIr
            RowFuseInput.m_Isc_stc = Fuse10001.Isc_stc
            RowFuseInput.m_Imod_reverse = Fuse10001.Imod_reverse
            RowFuseInput.m_Voc = Fuse10001.Voc
            RowFuseInput.m_Vmpp = Fuse10001.Vmpp
            RowFuseInput.m_Alfa_Isc = Fuse10001.Alfa_Isc
            RowFuseInput.m_Beta_Voc = Fuse10001.Beta_Voc
            RowFuseInput.m_Tmax_cell = Fuse10001.Tmax_Cell
            ' CInt rounds non-whole values to the nearest integer, with ties going to the even
            ' one.
            RowFuseInput.m_N_Pannelli_Serie = CInt(Fuse10001.m)
            RowFuseInput.m_N_Stringhe = CInt(Fuse10001.n)
            RowFuseInput.m_Tamb_ext_max = Fuse10001.Tamb_est_max
            RowFuseInput.m_Tmin_mod = Fuse10001.Tmin_mod
            RowFuseInput.m_Irr = Fuse10001.Irr
            RowFuseInput.m_TBox_max = Fuse10001.TBox_max
            RowFuseInput.m_UnitaIngFormat = DR.m_UnitaIngFormat
            RowFusibileGruppo.IDGruppo = DR.IDGruppo
            RowFusibileGruppo.m_FindTestFuseType = CFusibileGruppo.SelectFuseTypeEnum.SelectFuseInList
            ' The fuse ID is set to -1 together with SelectFuseInList. The display name is read
            ' from the resources registered in OnInitialize, so it is stored in the UI language
            ' active during the upgrade.
            RowFusibileGruppo.m_IDFuse = -1
            RowFusibileGruppo.m_DenominazioneFuse = CTortalorClassGlobal.ResourcesString("optSelectFuseListDB")
            ' Fixed defaults for the list-selected fuse, whereas the four custom-fuse fields below
            ' are read from the CCalcolaFuse instance.
            RowFusibileGruppo.m_In_Chosen = 12.0!
            RowFusibileGruppo.m_PW100 = 2.5!
            RowFusibileGruppo.m_PWImpp = 0.5!
            RowFusibileGruppo.m_Kth = 0.9!
            RowFusibileGruppo.m_In_calc = 10.0!
            RowFusibileGruppo.m_Check00 = 1
            RowFusibileGruppo.m_Check01 = 1
            RowFusibileGruppo.m_Check02 = 1
            RowFusibileGruppo.m_Check03 = 1
            RowFusibileGruppo.m_Check04 = 1
            RowFusibileGruppo.m_Upmin = 1000.0!
            RowFusibileGruppo.m_Check05 = 1
            RowFusibileGruppo.m_PWImppCustomFuse = Fuse10001.PWImppCustomFuse
            RowFusibileGruppo.m_KthCustomFuse = Fuse10001.KthCustomFuse
            RowFusibileGruppo.m_In_Chosen_CustomFuse = Fuse10001.In_Chosen_CustomFuse
            RowFusibileGruppo.m_UpminCustomFuse = Fuse10001.UpminCustomFuse
            ' Each pair is written immediately, so an adapter failure midway leaves earlier groups
            ' upgraded and later ones not.
            DataBase.DBInstrConfig.AdapterManager.CFuseDatiInputTableAdapter.Update(RowFuseInput)
            DataBase.DBInstrConfig.AdapterManager.CFusibileGruppoTableAdapter.Update(RowFusibileGruppo)
        Next

        'modifico le tabelle CFuseDatiInput e CFusibileGruppo in modo tale che se cancello un gruppo in CGruppoMaster, cancello automaticamente 
        'le informazioni del gruppo stesso in queste due tabelle
        Using cn As New OleDb.OleDbConnection(String.Format("Provider=Microsoft.Jet.OLEDB.4.0;Data Source={0}", My.Application.Info.DirectoryPath & "\InstrProgram.cfg; Jet OLEDB:Database Password=;"))
            ' Both constraints require every IDGruppo written above to exist in CGruppoMaster. A
            ' CVmuMMainParameter group without a matching CGruppoMaster row makes ExecuteNonQuery
            ' fail.
            Dim cc1 As New OleDb.OleDbCommand("ALTER TABLE CFusibileGruppo ADD FOREIGN KEY (IDGruppo) REFERENCES CGruppoMaster(IDGruppo) ON DELETE CASCADE;")
            cc1.Connection = cn
            Dim cc2 As New OleDb.OleDbCommand("ALTER TABLE CFuseDatiInput ADD FOREIGN KEY (IDGruppo) REFERENCES CGruppoMaster(IDGruppo) ON DELETE CASCADE;")
            cc2.Connection = cn
            cn.Open()
            cc1.ExecuteNonQuery()
            cc2.ExecuteNonQuery()
            cn.Close()
        End Using

        'aggiorno la tabella CompatibilityControl
        DataBase.DBInstrConfig.AdapterManager.CompatibilityControlTableAdapter.Fill(DataBase.DBInstrConfig.CompatibilityControl)
        ' Rows(0) assumes the table holds at least one row, the one written at version 10000. If
        ' there are several rows, only the first is changed.
        Dim MyRow As InstrProgramDataSet.CompatibilityControlRow = CType(DataBase.DBInstrConfig.CompatibilityControl.Rows(0), InstrProgramDataSet.CompatibilityControlRow)
        MyRow.m_VersionMyDB = 10001
        MyRow.m_ValidVersionSW = 20008
        DataBase.DBInstrConfig.AdapterManager.CompatibilityControlTableAdapter.Update(MyRow)

    End Sub
End Class
End Namespace
