Imports System.IO

''' <summary>The configuration database through the program's adapters, each test on new database files in a temp folder.</summary>
<Collection("DataBase")>
Public Class DataBaseTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own folder, named by a GUID without hyphens, so no test reads
    ''' database files written by another.
    ''' </summary>
    Private ReadOnly m_Dir As String = Path.Combine(Path.GetTempPath(), "MelroNexDB" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' DataDirectory is set here, before any InstrProgramDataSet exists in a test, so every data
    ''' set and adapter a test makes resolves to this folder.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(m_Dir)
        ' InstrProgramConnectionString names |DataDirectory|\InstrProgram.cfg.
        AppDomain.CurrentDomain.SetData("DataDirectory", m_Dir)
    End Sub

    ''' <summary>
    ''' DataDirectory is cleared before the folder and all its subfolders are deleted, so the next
    ''' test in the "DataBase" collection starts with no leftover path.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Directory.Delete(m_Dir, True)
    End Sub

    ''' <summary>
    ''' Makes a group row for the plant, fills the table with that row alone so it sits at index 0,
    ''' names it and writes it back; returns the new group's ID.
    ''' </summary>
    Private Shared Function NewGruppo(ByVal db As InstrProgramDataSet, ByVal IDImpianto As Integer, ByVal nome As String) As Integer
        Dim idGruppo As Integer = db.CreateNewIDGruppo(IDImpianto)
        db.AdapterManager.CGruppoMasterTableAdapter.FillByIDGruppo(db.CGruppoMaster, idGruppo)
        db.CGruppoMaster(0).m_NomeGruppo = nome
        db.AdapterManager.CGruppoMasterTableAdapter.Update(db.CGruppoMaster)
        Return idGruppo
    End Function

    <Fact>
    Public Sub PlantAndGroupAreWrittenAndReadBack()
        Dim db As New InstrProgramDataSet()
        ' A second plant is made after this one, so FindByIDImpianto has to match plant B's own ID
        ' rather than the only row.
        db.CreateNewIDImpianto("Impianto A", 0)
        Dim idImpianto As Integer = db.CreateNewIDImpianto("Impianto B", 0)
        Assert.Equal("Impianto B", db.AdapterManager.CListaImpiantiTableAdapter.GetData().FindByIDImpianto(idImpianto).m_NomeImpianto)

        Dim idGruppo As Integer = NewGruppo(db, idImpianto, "Gruppo 1")
        ' Edited as the group classes do: FillByIDGruppo, Rows(0), Update.
        db.AdapterManager.CGruppoMasterTableAdapter.FillByIDGruppo(db.CGruppoMaster, idGruppo)
        ' m_NetworkAdd is a Short, hence 7S in the check below.
        db.CGruppoMaster(0).m_NetworkAdd = 7
        db.AdapterManager.CGruppoMasterTableAdapter.Update(db.CGruppoMaster)

        ' Two separate queries read the row back: Single fails unless the plant has exactly one
        ' group and the ID matches exactly one row.
        Dim byPlant As InstrProgramDataSet.CGruppoMasterDataTable = db.AdapterManager.CGruppoMasterTableAdapter.GetDataByGruppiPerImpianto(idImpianto)
        Assert.Equal("Gruppo 1", byPlant.Single().m_NomeGruppo)
        Dim byId As InstrProgramDataSet.CGruppoMasterRow = db.AdapterManager.CGruppoMasterTableAdapter.GetDataByIDGruppo(idGruppo).Single()
        Assert.Equal(idImpianto, byId.IDImpianto)
        Assert.Equal(7S, byId.m_NetworkAdd)
    End Sub

    <Fact>
    Public Sub DeleteGruppoAndDeleteImpiantoRemoveTheDependentRows()
        Dim db As New InstrProgramDataSet()
        Dim idImpianto As Integer = db.CreateNewIDImpianto("Impianto", 0)
        Dim idGruppo As Integer = NewGruppo(db, idImpianto, "Gruppo 1")
        ' Module table 3 gets a row tied to the group, so deleting the group can be shown to take
        ' this row with it.
        Dim modulo As DataRow = db.NewGenericRowModuleXX(3)
        modulo("IDGruppo") = idGruppo
        modulo("m_Base00") = 5S
        db.UpdateGenericRowModuleXX(3, modulo)
        Assert.Equal(5S, db.GenericRowModuleXX(3, idGruppo)("m_Base00"))

        Assert.True(db.DeleteGruppo(idGruppo))
        ' FillByIDGruppo returns the number of rows it filled, so 0 means no module-3 row of the
        ' group is left.
        Assert.Equal(0, db.AdapterManager.ModuloTableAdapter(3).FillByIDGruppo(db.CVmuModulo03, idGruppo))

        ' A second group is made after the first delete, so DeleteImpianto must remove a group
        ' still in place, and then the plant row itself.
        Dim altro As Integer = NewGruppo(db, idImpianto, "Gruppo 2")
        Assert.True(db.DeleteImpianto(idImpianto))
        Assert.Equal(0, db.AdapterManager.CGruppoMasterTableAdapter.GetDataByIDGruppo(altro).Count)
        Assert.Null(db.AdapterManager.CListaImpiantiTableAdapter.GetData().FindByIDImpianto(idImpianto))
    End Sub

    <Fact>
    Public Sub CTestUpdateDBTellsTheThreeVersionsApart()
        Dim db As New InstrProgramDataSet()
        Dim test As New CTestUpdateDB(db)
        ' A new database reports the new version and its number.
        Assert.Equal(CTestUpdateDB.CompatibilityDBResult.DBNewVersion, test.VerifyCompatibilityDB())
        Assert.Equal(10001, test.DBVersion)

        ' With its only CompatibilityControl row deleted, the same database is taken for the base
        ' version.
        db.CompatibilityControl(0).Delete()
        db.AdapterManager.CompatibilityControlTableAdapter.Update(db.CompatibilityControl)
        Assert.Equal(CTestUpdateDB.CompatibilityDBResult.DBBaseVersion, test.VerifyCompatibilityDB())

        ' A database of the VB6 program: made from a script without CompatibilityControl.
        Dim vb6 As String = Path.Combine(m_Dir, "vb6")
        Directory.CreateDirectory(vb6)
        File.WriteAllText(Path.Combine(vb6, "InstrProgram.sql"), "CREATE TABLE CListaImpianti (IDImpianto INTEGER PRIMARY KEY AUTOINCREMENT, m_NomeImpianto VARCHAR(50));")
        ' The vb6 folder sits inside m_Dir, so Dispose deletes it along with the rest.
        AppDomain.CurrentDomain.SetData("DataDirectory", vb6)
        Assert.Equal(CTestUpdateDB.CompatibilityDBResult.DBOldVersionVB6, New CTestUpdateDB(New InstrProgramDataSet()).VerifyCompatibilityDB())
    End Sub

    <Fact>
    Public Sub DBCopyTableReplacesTheTable()
        Dim db As New InstrProgramDataSet()
        Dim adapter As InstrProgramDataSetTableAdapters.CompatibilityControlTableAdapter = db.AdapterManager.CompatibilityControlTableAdapter
        adapter.Fill(db.CompatibilityControl)
        ' The version is lowered to 10000 so the copy can be seen: afterwards the row read back
        ' holds 10001.
        db.CompatibilityControl(0).m_VersionMyDB = 10000
        adapter.Update(db.CompatibilityControl)

        ' The table is copied from InstrSetup.dll into InstrProgram.cfg, both in the test folder;
        ' True means the copy was made.
        Assert.True(CTortalorClassGlobal.DBCopyTable(Path.Combine(m_Dir, "InstrSetup.dll"), Path.Combine(m_Dir, "InstrProgram.cfg"), "CompatibilityControl"))
        adapter.Fill(db.CompatibilityControl)
        Assert.Equal(10001, db.CompatibilityControl.Single().m_VersionMyDB)

        ' The key is still an AutoNumber: a row written without it gets its own.
        db.CompatibilityControl.AddCompatibilityControlRow(10002, 20009, Nothing, 0, False, 0)
        adapter.Update(db.CompatibilityControl)
        adapter.Fill(db.CompatibilityControl)
        ' Two distinct IDs after Fill show that the row added without a key was given its own.
        Assert.Equal(2, db.CompatibilityControl.Select(Function(r) r.ID).Distinct().Count())
        ' A table name that does not exist makes DBCopyTable return False.
        Assert.False(CTortalorClassGlobal.DBCopyTable(Path.Combine(m_Dir, "InstrSetup.dll"), Path.Combine(m_Dir, "InstrProgram.cfg"), "NoSuchTable"))
    End Sub

End Class
