''' <summary>
''' Represents a module slot treated as holding no module, keeping only its position and a module
''' type code. The position picks one register at &amp;H100 + (position - 1) * 32, so position 1
''' uses &amp;H100 and position 2 uses &amp;H120. FillMap writes the type code there, while GetMap
''' reads nothing back into the object. Saving to the database writes the type into m_Base00 of the
''' generic row for that position and zeroes m_Base01 through m_Base1F.
''' </summary>
Public Class CVmuNoModuleParameter
    Inherits CDataWizardBaseLinkAlarm
    Implements IMemoryMap

    Private Const NEW_CLASS_NAME As String = "CVmuModulo{0}_NoModule"

    '****************************************
    'Sezione Dati
    '****************************************
    Private m_ModuloPos As Short = 0
    Private m_ModuleType As Short = 0

    Private m_MapModule As CMemoryMap

    Public Sub New()
        MyBase.New("CVmuNoModuleParameter")
        InitClass()
    End Sub

    Public Sub New(ByVal className As String)
        MyBase.New(className)
        InitClass()
    End Sub

    Public Sub New(ByVal modulePos As Short, ByVal moduleType As Short)
        ' Position 3, for example, gives the class name CVmuModulo03_NoModule.
        MyBase.New(String.Format(NEW_CLASS_NAME, modulePos.ToString("00")))
        m_ModuloPos = modulePos
        m_ModuleType = moduleType
        InitClass()
    End Sub

    Private Sub InitClass()
        CaricaDefaultValue()
        ' m_ModuloPos must be set first. The map address is set here, and a later change to
        ' ModuloPos rebuilds the map at the new address.
        InitMemoryMap()
    End Sub

    Private Sub CaricaDefaultValue()

    End Sub

    Public Property ModuloPos As Short
        Get
            Return m_ModuloPos
        End Get
        Set(ByVal value As Short)
            m_ModuloPos = value
            InitMemoryMap()
        End Set
    End Property

    Public Property ModuleType As Short
        Get
            Return m_ModuleType
        End Get
        Set(ByVal value As Short)
            m_ModuleType = value
        End Set
    End Property


    Public Overrides Sub LoadDataFromDBInstr(ByVal IDGruppo As Integer)
        MyBase.LoadDataFromDBInstr(IDGruppo)
    End Sub

    Public Overrides Sub SaveDataToDBInstr(ByVal IDGruppo As Integer, ByVal create As Boolean)
        MyBase.SaveDataToDBInstr(IDGruppo, create)

        Dim row As DataRow
        If create Then
            ' On create, a new generic row is built for this position; otherwise the existing row
            ' for the position and IDGruppo is edited.
            row = My.DataBase.DBInstrConfig.NewGenericRowModuleXX(m_ModuloPos)
            row.Item("IDGruppo") = IDGruppo
        Else
            row = My.DataBase.DBInstrConfig.GenericRowModuleXX(m_ModuloPos, IDGruppo)
        End If


        With row
            .Item("m_Base00") = m_ModuleType
            For i As Integer = 1 To 31
                ' {0:X2} formats two hex digits, so i = 10 writes m_Base0A and i = 31 writes
                ' m_Base1F.
                .Item(String.Format("m_Base{0:X2}", i)) = 0
            Next
        End With

        My.DataBase.DBInstrConfig.UpdateGenericRowModuleXX(m_ModuloPos, row)
    End Sub

    Private Sub InitMemoryMap()
        ' This is computed in Short arithmetic. With the default position 0, the address is &H100
        ' - 32 = &HE0.
        m_MapModule = New CMemoryMap(&H100S + ((m_ModuloPos - 1S) * 32S), 1, MemoryMapReadWrite.ReadWrite)
    End Sub

    '*************************************
    'Sezione Interfaccia IMemoryMapVMU
    '*************************************

    'Aggiunge i riferimenti degli elementi di memorty map scelti dalla classe
    Public Sub Add(ByVal ListMemoryMap As List(Of CMemoryMap), ByVal ibi As CInstrBaseInfo, ByVal ReadWriteMode As MemoryMapReadWrite) Implements IMemoryMap.Add
        ' Unlike firmware-dependent maps, this one is marked valid and added for any instrument
        ' information.
        m_MapModule.ValidMap = True
        ListMemoryMap.Add(m_MapModule)
    End Sub

    'Riempie tutte le memory map con le variabili attuali
    Public Sub FillMap() Implements IMemoryMap.FillMap
        Array.Copy(BitConverter.GetBytes(m_ModuleType), 0, m_MapModule.MemoryMap, 0, 2)
    End Sub

    'Legge tutte le memory map nelle variabili della classe
    Public Sub GetMap() Implements IMemoryMap.GetMap

    End Sub
End Class
