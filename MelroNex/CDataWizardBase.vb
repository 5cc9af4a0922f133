''' <summary>
''' The data a wizard page edits. ClassName is its key in the wizard and its section in a profile.
''' LoadData/SaveData by name read and write the profile file of that name (see ProfileFileName).
''' </summary>
Public Class CDataWizardBase

    Private m_ClassName As String

    Public Sub New(ByVal className As String)
        m_ClassName = className
    End Sub

    Public ReadOnly Property ClassName() As String
        Get
            Return m_ClassName
        End Get
    End Property

    Public Overridable Sub CopyTo(ByVal obj As CDataWizardBase)
    End Sub

    Public Overridable Sub LoadData(ByVal NomeFile As String)
        LoadData(New Profile(ProfileFileName(NomeFile)))
    End Sub

    Public Overridable Sub SaveData(ByVal NomeFile As String)
        Dim ProfileFile As New Profile(ProfileFileName(NomeFile))
        SaveData(ProfileFile)
        ProfileFile.Save()
    End Sub

    ''' <summary>The unnamed profile ("" = "Manual", as in CCommConfig).</summary>
    Public Sub LoadData()
        LoadData("")
    End Sub

    Public Sub SaveData()
        SaveData("")
    End Sub

    Public Overridable Sub LoadData(ByVal ProfileFile As Profile)
    End Sub

    Public Overridable Sub SaveData(ByVal ProfileFile As Profile)
    End Sub

    Public Overridable Sub LoadDataFromDBInstr(ByVal IDGruppo As Integer)
    End Sub

    Public Overridable Sub SaveDataToDBInstr(ByVal IDGruppo As Integer, ByVal create As Boolean)
    End Sub

    ''' <summary>Title, two column headings, then label/value pairs; the derived classes add to this list.</summary>
    Public Overridable Function GetTableToPrint() As List(Of String)
        Return New List(Of String)
    End Function

    ''' <summary>"Manual" (or "") and "Automatic" become Manual.ini and Automatic.ini in the user's data folder.</summary>
    Private Shared Function ProfileFileName(ByVal NomeFile As String) As String
        If NomeFile = "" Then NomeFile = "Manual"
        Return IO.Path.Combine(Application.LocalUserAppDataPath, NomeFile & ".ini")
    End Function

End Class
