' Extends the dataset with delete and create helpers for plants and their groups, built on the
' table adapters. Deleting a plant refills the cached ListaImpianti table afterwards; deleting a
' group refreshes nothing. Each create method inserts a row and then reads SELECT @@IDENTITY on
' the same connection, which it opens first and closes in Finally.
Imports MelroNex.InstrProgramDataSetTableAdapters
Imports System.Data.OleDb

Partial Class InstrProgramDataSet


    Public ReadOnly Property AdapterManager() As TableAdapterManager
        Get
            Return Me.m_TableAdapterManager
        End Get
    End Property
    Public Sub UpdateTableImpianti()
        Me.m_ListaImpiantiTableAdapter.Fill(My.DataBase.DBInstrConfig.ListaImpianti)
    End Sub
    Public Function DeleteImpianto(ByVal IDImpianto As Integer) As Boolean
        ' True only when exactly one row was removed. The refill below runs whatever the count.
        Dim ret As Boolean = (Me.m_TableAdapterManager.CListaImpiantiTableAdapter.DeleteImpianto(IDImpianto) = 1)
        UpdateTableImpianti()
        Return ret

    End Function

    Public Function DeleteGruppo(ByVal IDGruppo As Integer) As Boolean

        ' True only when exactly one row was removed.
        Return (Me.m_TableAdapterManager.CGruppoMasterTableAdapter.DeleteGruppo(IDGruppo) = 1)

    End Function


    Public Function CreateNewIDImpianto(ByVal NomeImpianto As String, ByVal TipoImpianto As Short) As Integer
        Try

            Dim tmpImpianto As CListaImpiantiTableAdapter = My.DataBase.DBInstrConfig.AdapterManager.CListaImpiantiTableAdapter
            ' The connection is opened by hand so that the insert and the @@IDENTITY query share
            ' one session; @@IDENTITY is scoped to the connection.
            tmpImpianto.Connection.Open()
            tmpImpianto.Insert(NomeImpianto, TipoImpianto, 50)
            Dim com As New OleDbCommand("SELECT @@IDENTITY", tmpImpianto.Connection)
            Return CInt(com.ExecuteScalar)
        Finally
            ' Runs even if the insert or the identity query throws.
            My.DataBase.DBInstrConfig.AdapterManager.CListaImpiantiTableAdapter.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Inserts a group of the plant (CGruppoMaster and CInfoGruppo rows carrying IDImpianto) and
    ''' returns its IDGruppo; the group classes then save into it with create False.
    ''' </summary>
    Public Function CreateNewIDGruppo(ByVal IDImpianto As Integer) As Integer
        Dim tmpGruppo As CGruppoMasterTableAdapter = My.DataBase.DBInstrConfig.AdapterManager.CGruppoMasterTableAdapter
        Try
            tmpGruppo.Connection.Open()
            Dim com As New OleDbCommand("INSERT INTO CGruppoMaster (IDImpianto) VALUES (?)", tmpGruppo.Connection)
            com.Parameters.Add("IDImpianto", OleDbType.Integer).Value = IDImpianto
            com.ExecuteNonQuery()
            ' Must run before the CInfoGruppo insert, which needs this new ID. That insert reuses
            ' the same open connection.
            Dim IDGruppo As Integer = CInt(New OleDbCommand("SELECT @@IDENTITY", tmpGruppo.Connection).ExecuteScalar)
            com = New OleDbCommand("INSERT INTO CInfoGruppo (IDImpianto, IDGruppo) VALUES (?, ?)", tmpGruppo.Connection)
            com.Parameters.Add("IDImpianto", OleDbType.Integer).Value = IDImpianto
            com.Parameters.Add("IDGruppo", OleDbType.Integer).Value = IDGruppo
            com.ExecuteNonQuery()
            Return IDGruppo
        Finally
            tmpGruppo.Connection.Close()
        End Try
    End Function

End Class
