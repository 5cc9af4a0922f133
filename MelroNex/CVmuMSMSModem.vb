''' <summary>
''' Holds one language value, one global SMS enable value and five slots, each pairing an Int16
''' control value with an SMS number string. The slots live in two parallel arrays that share
''' indices 0 to 4. The same state moves along three paths: CopyTo copies it to another instance,
''' SaveData and LoadData write it to a Profile under ClassName, and the DBInstr methods map it to
''' one table row keyed by IDGruppo. Each override calls the base first, then handles its own
''' fields.
''' </summary>
Public Class CVmuMSMSModem
    Inherits MelroNex.CDataWizardBaseLinkAlarm
    Implements IMemoryMap

    Public Sub New()
        MyBase.New("CVmuMSMSModem")
        InitClass()
    End Sub

    ''' <summary>
    ''' The className passed here becomes the Profile section that SaveData and LoadData use.
    ''' </summary>
    Public Sub New(className As String)
        MyBase.New(className)
        InitClass()
    End Sub

    Private Sub InitClass()
        CaricaDefaultValue()
    End Sub

    ''' <summary>
    ''' The arrays already hold five elements from their declarations. Numbers start as "" rather
    ''' than Nothing, so a save before any edit writes empty strings.
    ''' </summary>
    Private Sub CaricaDefaultValue()
        m_Lingua = 0
        m_GlobalEnableSMS = 0

        For i As Integer = 0 To 4
            m_ControlloSMS(i) = 0
            m_SMSNumber(i) = ""
        Next
    End Sub

    Dim m_Lingua As Int16
    Property Lingua As Int16
        Get
            Return m_Lingua
        End Get
        Set(value As Int16)
            m_Lingua = value
        End Set
    End Property

    Dim m_GlobalEnableSMS As Int16
    Property GlobalEnableSMS As Int16
        Get
            Return m_GlobalEnableSMS
        End Get
        Set(value As Int16)
            m_GlobalEnableSMS = value
        End Set
    End Property

    ''' <summary>
    ''' Bound 4 gives five elements, 0 to 4. Any other index throws IndexOutOfRangeException, here
    ''' and in SMSNumber.
    ''' </summary>
    Dim m_ControlloSMS(4) As Int16
    ''' <summary>
    ''' As the Default property, it lets obj(2) read or write ControlloSMS(2).
    ''' </summary>
    Default Property ControlloSMS(index As Integer) As Int16
        Get
            Return m_ControlloSMS(index)
        End Get
        Set(value As Int16)
            m_ControlloSMS(index) = value
        End Set
    End Property

    Dim m_SMSNumber(4) As String
    Property SMSNumber(index As Integer) As String
        Get
            Return m_SMSNumber(index)
        End Get
        Set(value As String)
            m_SMSNumber(index) = value
        End Set
    End Property

    Public Overrides Sub CopyTo(obj As MelroNex.CDataWizardBase)
        MyBase.CopyTo(obj)

        Dim i As Integer
        ' DirectCast throws InvalidCastException when obj is not a CVmuMSMSModem or a derived
        ' type.
        With DirectCast(obj, CVmuMSMSModem)
            .Lingua = Lingua
            .GlobalEnableSMS = GlobalEnableSMS
            For i = 0 To 4
                .ControlloSMS(i) = Me.ControlloSMS(i)
                .SMSNumber(i) = Me.SMSNumber(i)
            Next
        End With

    End Sub

    Public Overrides Sub SaveData(ProfileFile As MelroNex.Profile)
        MyBase.SaveData(ProfileFile)

        ProfileFile.SetValue(ClassName, "m_Lingua", m_Lingua)
        ProfileFile.SetValue(ClassName, "m_GlobalEnableSMS", m_GlobalEnableSMS)

        For i As Integer = 0 To 4
            ' The "00" format gives two-digit suffixes, so i = 3 writes key "m_ControlloSMS03".
            ' LoadData must build its keys the same way.
            ProfileFile.SetValue(ClassName, "m_ControlloSMS" + i.ToString("00"), m_ControlloSMS(i))
            ProfileFile.SetValue(ClassName, "m_SMSNumber" + i.ToString("00"), m_SMSNumber(i))
        Next
    End Sub

    Public Overrides Sub LoadData(ProfileFile As MelroNex.Profile)
        MyBase.LoadData(ProfileFile)

        ' Each read uses the key SaveData wrote. The third argument, CShort(0) or "", matches the
        ' field's type.
        m_Lingua = ProfileFile.GetValue(ClassName, "m_Lingua", CShort(0))
        m_GlobalEnableSMS = ProfileFile.GetValue(ClassName, "m_GlobalEnableSMS", CShort(0))

        For i As Integer = 0 To 4
            m_ControlloSMS(i) = ProfileFile.GetValue(ClassName, "m_ControlloSMS" + i.ToString("00"), CShort(0))
            m_SMSNumber(i) = ProfileFile.GetValue(ClassName, "m_SMSNumber" + i.ToString("00"), "")
        Next
    End Sub

    Public Overrides Sub LoadDataFromDBInstr(IDGruppo As Integer)
        MyBase.LoadDataFromDBInstr(IDGruppo)

        ' Only Rows(0) is used. If no row exists for IDGruppo, the call throws instead of leaving
        ' defaults.
        Dim cfg As InstrProgramDataSet.CVmuMSMSModemRow = CType(My.DataBase.DBInstrConfig.AdapterManager.CVmuMSMSModemTableAdapter.GetDataByIDGruppo(IDGruppo).Rows(0), InstrProgramDataSet.CVmuMSMSModemRow)
        With cfg
            Lingua = .m_Lingua
            GlobalEnableSMS = .m_GlobalEnableSMS

            Me.ControlloSMS(0) = .m_ControlloSMS00
            Me.ControlloSMS(1) = .m_ControlloSMS01
            Me.ControlloSMS(2) = .m_ControlloSMS02
            Me.ControlloSMS(3) = .m_ControlloSMS03
            Me.ControlloSMS(4) = .m_ControlloSMS04

            Me.SMSNumber(0) = .m_SMSNumber00
            Me.SMSNumber(1) = .m_SMSNumber01
            Me.SMSNumber(2) = .m_SMSNumber02
            Me.SMSNumber(3) = .m_SMSNumber03
            Me.SMSNumber(4) = .m_SMSNumber04
        End With
    End Sub

    Public Overrides Sub SaveDataToDBInstr(IDGruppo As Integer, create As Boolean)
        MyBase.SaveDataToDBInstr(IDGruppo, create)

        Dim cfg As InstrProgramDataSet.CVmuMSMSModemRow

        If create Then
            ' The new row is created before Clear. This leaves it as the only row in the local
            ' table, so Update below sends just this insert.
            cfg = My.DataBase.DBInstrConfig.CVmuMSMSModem.NewCVmuMSMSModemRow
            My.DataBase.DBInstrConfig.CVmuMSMSModem.Clear()
            cfg.IDGruppo = IDGruppo
            My.DataBase.DBInstrConfig.CVmuMSMSModem.AddCVmuMSMSModemRow(cfg)
        Else
            ' Refills the local table with the rows for IDGruppo, then edits the first one in
            ' place.
            My.DataBase.DBInstrConfig.AdapterManager.CVmuMSMSModemTableAdapter.FillByIDGruppo(My.DataBase.DBInstrConfig.CVmuMSMSModem, IDGruppo)
            cfg = CType(My.DataBase.DBInstrConfig.CVmuMSMSModem.Rows(0), InstrProgramDataSet.CVmuMSMSModemRow)
        End If
        With cfg
            .m_Lingua = Lingua
            .m_GlobalEnableSMS = GlobalEnableSMS

            .m_ControlloSMS00 = Me.ControlloSMS(0)
            .m_ControlloSMS01 = Me.ControlloSMS(1)
            .m_ControlloSMS02 = Me.ControlloSMS(2)
            .m_ControlloSMS03 = Me.ControlloSMS(3)
            .m_ControlloSMS04 = Me.ControlloSMS(4)

            .m_SMSNumber00 = Me.SMSNumber(0)
            .m_SMSNumber01 = Me.SMSNumber(1)
            .m_SMSNumber02 = Me.SMSNumber(2)
            .m_SMSNumber03 = Me.SMSNumber(3)
            .m_SMSNumber04 = Me.SMSNumber(4)
        End With

        ' Writes the added or modified row back through the table adapter. Without this call, the
        ' changes stay only in the local dataset.
        My.DataBase.DBInstrConfig.AdapterManager.CVmuMSMSModemTableAdapter.Update(My.DataBase.DBInstrConfig.CVmuMSMSModem)
    End Sub

    Public Sub Add(ListMemoryMap As System.Collections.Generic.List(Of CMemoryMap), ibi As CInstrBaseInfo, ReadWriteMode As MemoryMapReadWrite) Implements IMemoryMap.Add

    End Sub

    Public Sub FillMap() Implements IMemoryMap.FillMap

    End Sub

    Public Sub GetMap() Implements IMemoryMap.GetMap

    End Sub
End Class
