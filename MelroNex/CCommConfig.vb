''' <summary>
''' Holds the serial-link and plant-addressing values (COM port, interface type, baud rate, single
''' or ranged network addresses, group address range, and the module-check, password and
''' theft-parameter flags) and moves them between memory, another instance and My.Settings. LoadData
''' and SaveData each call the base first. They then map the fields onto one of two stored profiles
''' picked by the name argument: "" or "Manual" uses the plain settings keys, and "Automatic" uses
''' the keys ending in Automatic. CopyTo clones every settable property onto another CCommConfig.
''' The password lives only in memory: it is never written to settings, and loading either profile
''' resets it to zero.
''' </summary>
Public Class CCommConfig
    Inherits MelroNex.CDataWizardBase
    Private m_pCommConfig As CCommConfig

    '
    ' DEFINIZIONE PARAMETRI DA MEMORIZZARE E GESTIRE
    '
    'PORTA SERIALE COMMUNICAZIONE
    Private m_ComPort As Integer = 1
    ''' <summary>
    ''' These defaults (port 1, interface 0, 9600 baud, address 1, range 1 to 2) hold until LoadData
    ''' reads a profile. A name other than "", "Manual" or "Automatic" leaves them unchanged.
    ''' </summary>
    Private m_InterfaceType As Integer = 0
    Private m_BaudRate As Integer = 9600

    'indirizzo Impianto
    Private m_SelNetworkAdd As Integer = 0 'flag su indirizzamento base o avanzato
    ''' <summary>
    ''' NetworkAdd and the NetworkAddFrom/NetworkAddTo pair are stored side by side whatever
    ''' SelNetworkAdd holds, and each is copied, loaded and saved independently.
    ''' </summary>
    Private m_NetworkAdd As Short = 1      'valore indirizzo impianto singolo
    Private m_NetworkAddFrom As Short = 1  'valore indirizzo impianto base (da)
    Private m_NetworkAddTo As Short = 2    'valore indirizzo impianto base (a)
    Private m_VerifyModule As Integer = 0
    Private m_Password As Integer = 0      'valore password di comunicazione
    Private m_UpdateTheftParameter As Integer = 0 'flag su aggiornamento parametri antifurto
    Private m_SelectGruppi As Integer = 0   'flag su selezione impianto o gruppo master
    Private m_GroupNetworkAddFrom As Short = 1
    ''' <summary>
    ''' &amp;HF7S is the Short literal 247, so the default group range runs from 1 to 247.
    ''' </summary>
    Private m_GroupNetworkAddTo As Short = &HF7S

    ''' <summary>
    ''' Reference list of four baud rates. The BaudRate setter stores any value without consulting
    ''' it, and the list is neither copied nor saved.
    ''' </summary>
    Private m_ListValidBaudRate() As Integer = {9600, 19200, 38400, 115200} 'lista valida dei Baund Rate


    '
    '*************************************************************
    ' COSTRUTTORE E DISTRUTTORE DELLA CLASSE
    '*************************************************************
    '
    Public Sub New()
        ' Passes this type's own name to the base constructor; the overload taking className lets
        ' a derived class supply a different one.
        MyBase.New("CCommConfig")

        InitClass()
    End Sub

    Public Sub New(ByVal className As String)
        MyBase.New(className)

        InitClass()
    End Sub

    '
    '**********************************************************
    ' FUNZIONI
    '**********************************************************
    '
    Private Sub InitClass()
    End Sub

    Public Property ComPort() As Integer
        Get
            Return m_ComPort
        End Get
        Set(ByVal value As Integer)
            m_ComPort = value
        End Set
    End Property

    Public Property InterfaceType() As Integer
        Get
            Return m_InterfaceType
        End Get
        Set(ByVal value As Integer)
            m_InterfaceType = value
        End Set
    End Property

    Public Property BaudRate() As Integer
        Get
            Return m_BaudRate
        End Get
        Set(ByVal value As Integer)
            m_BaudRate = value
        End Set
    End Property

    Public Property SelNetworkAdd() As Integer
        Get
            Return m_SelNetworkAdd
        End Get
        Set(ByVal value As Integer)
            m_SelNetworkAdd = value
        End Set
    End Property

    Public Property NetworkAdd() As Short
        Get
            Return m_NetworkAdd
        End Get
        Set(ByVal value As Short)
            m_NetworkAdd = value
        End Set
    End Property

    Public Property NetworkAddFrom() As Short
        Get
            Return m_NetworkAddFrom
        End Get
        Set(ByVal value As Short)
            m_NetworkAddFrom = value
        End Set
    End Property

    Public Property NetworkAddTo() As Short
        Get
            Return m_NetworkAddTo
        End Get
        Set(ByVal value As Short)
            m_NetworkAddTo = value
        End Set
    End Property

    Public Property VerifyModule() As Integer
        Get
            Return m_VerifyModule
        End Get
        Set(ByVal value As Integer)
            m_VerifyModule = value
        End Set
    End Property

    Public Property Password() As Integer
        Get
            Return m_Password
        End Get
        Set(ByVal value As Integer)
            m_Password = value
        End Set
    End Property

    Public Property UpdateTheftParameter() As Integer
        Get
            Return m_UpdateTheftParameter
        End Get
        Set(ByVal value As Integer)
            m_UpdateTheftParameter = value
        End Set
    End Property

    Public Property SelectGruppi() As Integer
        Get
            Return m_SelectGruppi
        End Get
        Set(ByVal value As Integer)
            m_SelectGruppi = value
        End Set
    End Property

    Public Property GroupNetworkAddFrom() As Short
        Get
            Return m_GroupNetworkAddFrom
        End Get
        Set(ByVal value As Short)
            m_GroupNetworkAddFrom = value
        End Set
    End Property

    Public Property GroupNetworkAddTo() As Short
        Get
            Return m_GroupNetworkAddTo
        End Get
        Set(ByVal value As Short)
            m_GroupNetworkAddTo = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the field's array itself rather than a copy, so every caller shares the same four
    ''' entries.
    ''' </summary>
    Public ReadOnly Property ListValidBaudRate() As Integer()
        Get
            Return m_ListValidBaudRate
        End Get
    End Property

    '
    '****************************************************************
    ' COPIA L'OGGETTO
    '****************************************************************
    '
    Public Overrides Sub CopyTo(ByVal obj As MelroNex.CDataWizardBase)
        ' Base-class state is copied before this class's fields.
        MyBase.CopyTo(obj)

        ' CType throws InvalidCastException when obj is not a CCommConfig or a subclass of it, and
        ' the base copy above has already run by then.
        Dim pCommConfig As CCommConfig = CType(obj, CCommConfig)

        With pCommConfig
            .ComPort = ComPort
            .InterfaceType = InterfaceType
            .BaudRate = BaudRate
            .SelNetworkAdd = SelNetworkAdd
            .NetworkAdd = NetworkAdd
            .NetworkAddFrom = NetworkAddFrom
            .NetworkAddTo = NetworkAddTo
            .VerifyModule = VerifyModule
            ' Password is copied even though SaveData never stores it, so a clone carries the
            ' in-memory password while a reload would not.
            .Password = Password
            .UpdateTheftParameter = UpdateTheftParameter
            .SelectGruppi = SelectGruppi
            .GroupNetworkAddFrom = GroupNetworkAddFrom
            .GroupNetworkAddTo = GroupNetworkAddTo
        End With
    End Sub

    '
    '*****************************************************
    ' CARICAMENTO DATI NEI PARAMETRI DELL'OGGETTO
    '*****************************************************
    '
    Public Overrides Sub LoadData(ByVal NomeFile As String)
        ' Base loading runs first; the Select below only touches this class's fields.
        MyBase.LoadData(NomeFile)

        With My.Settings
            ' An empty name and "Manual" share the plain keys, while "Automatic" reads the
            ' parallel keys with the Automatic suffix. For example, LoadData("Automatic") sets
            ' ComPort from m_ComPortAutomatic. Any other name loads nothing here, and the current
            ' values stay.
            Select Case NomeFile
                Case "", "Manual"
                    m_ComPort = .m_ComPort
                    m_InterfaceType = .m_InterfaceType
                    m_BaudRate = .m_BaudRate
                    m_SelNetworkAdd = .m_SelNetworkAdd
                    m_NetworkAdd = .m_NetworkAdd
                    m_NetworkAddFrom = .m_NetworkAddFrom
                    m_NetworkAddTo = .m_NetworkAddTo
                    m_VerifyModule = .m_VerifyModule
                    ' Password has no settings key, so loading either profile clears it to 0. It
                    ' has to be set again after each load.
                    m_Password = 0
                    m_UpdateTheftParameter = .m_UpdateTheftParameter
                    m_SelectGruppi = .m_SelectGruppi
                    m_GroupNetworkAddFrom = .m_GroupNetworkAddFrom
                    m_GroupNetworkAddTo = .m_GroupNetworkAddTo

                Case "Automatic"
                    m_ComPort = .m_ComPortAutomatic
                    m_InterfaceType = .m_InterfaceTypeAutomatic
                    m_BaudRate = .m_BaudRateAutomatic
                    m_SelNetworkAdd = .m_SelNetworkAddAutomatic
                    m_NetworkAdd = .m_NetworkAddAutomatic
                    m_NetworkAddFrom = .m_NetworkAddFromAutomatic
                    m_NetworkAddTo = .m_NetworkAddToAutomatic
                    m_VerifyModule = .m_VerifyModuleAutomatic
                    m_Password = 0
                    m_UpdateTheftParameter = .m_UpdateTheftParameterAutomatic
                    m_SelectGruppi = .m_SelectGruppiAutomatic
                    m_GroupNetworkAddFrom = .m_GroupNetworkAddFromAutomatic
                    m_GroupNetworkAddTo = .m_GroupNetworkAddToAutomatic
            End Select
        End With
    End Sub

    '
    '****************************************************************
    ' SALVATAGGIO DEI DATI CONTENUTI NELL'OGGETTO
    '****************************************************************
    '
    Public Overrides Sub SaveData(ByVal NomeFile As String)
        ' Base saving runs first. This method only assigns My.Settings values and does not itself
        ' call My.Settings.Save.
        MyBase.SaveData(NomeFile)

        With My.Settings
            Select Case NomeFile
                ' Mirrors the LoadData mapping key for key, so a value saved under one profile
                ' name reads back under the same name. Password has no entry in either profile.
                Case "", "Manual"
                    .m_ComPort = m_ComPort
                    .m_InterfaceType = m_InterfaceType
                    .m_BaudRate = m_BaudRate
                    .m_SelNetworkAdd = m_SelNetworkAdd
                    .m_NetworkAdd = m_NetworkAdd
                    .m_NetworkAddFrom = m_NetworkAddFrom
                    .m_NetworkAddTo = m_NetworkAddTo
                    .m_VerifyModule = m_VerifyModule
                    .m_UpdateTheftParameter = m_UpdateTheftParameter
                    .m_SelectGruppi = m_SelectGruppi
                    .m_GroupNetworkAddFrom = m_GroupNetworkAddFrom
                    .m_GroupNetworkAddTo = m_GroupNetworkAddTo

                ' "Automatic" writes only the suffixed keys and leaves the Manual profile
                ' untouched. Names other than these three write nothing here.
                Case "Automatic"
                    .m_ComPortAutomatic = m_ComPort
                    .m_InterfaceTypeAutomatic = m_InterfaceType
                    .m_BaudRateAutomatic = m_BaudRate
                    .m_SelNetworkAddAutomatic = m_SelNetworkAdd
                    .m_NetworkAddAutomatic = m_NetworkAdd
                    .m_NetworkAddFromAutomatic = m_NetworkAddFrom
                    .m_NetworkAddToAutomatic = m_NetworkAddTo
                    .m_VerifyModuleAutomatic = m_VerifyModule
                    .m_UpdateTheftParameterAutomatic = m_UpdateTheftParameter
                    .m_SelectGruppiAutomatic = m_SelectGruppi
                    .m_GroupNetworkAddFromAutomatic = m_GroupNetworkAddFrom
                    .m_GroupNetworkAddToAutomatic = m_GroupNetworkAddTo
            End Select
        End With
    End Sub

End Class
