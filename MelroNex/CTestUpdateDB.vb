''' <summary>Tells the version of the configuration database from its CompatibilityControl table.</summary>
Public Class CTestUpdateDB

    Public Enum CompatibilityDBResult
        DBOldVersionVB6
        DBBaseVersion
        DBNewVersion
    End Enum

    Private m_DB As InstrProgramDataSet
    Private m_DBVersion As Integer

    Public Sub New(ByVal db As InstrProgramDataSet)
        m_DB = db
    End Sub

    ''' <summary>m_VersionMyDB of the version row, after VerifyCompatibilityDB gave DBNewVersion.</summary>
    Public ReadOnly Property DBVersion() As Integer
        Get
            Return m_DBVersion
        End Get
    End Property

    ''' <summary>No CompatibilityControl table: the VB6 program's database; an empty one: the base version; a row: a newer version.</summary>
    Public Function VerifyCompatibilityDB() As CompatibilityDBResult
        Try
            m_DB.AdapterManager.CompatibilityControlTableAdapter.Fill(m_DB.CompatibilityControl)
        Catch ex As Common.DbException
            Return CompatibilityDBResult.DBOldVersionVB6
        End Try
        If m_DB.CompatibilityControl.Count = 0 Then
            Return CompatibilityDBResult.DBBaseVersion
        End If
        m_DBVersion = m_DB.CompatibilityControl(0).m_VersionMyDB
        Return CompatibilityDBResult.DBNewVersion
    End Function

End Class
