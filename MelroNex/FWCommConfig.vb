''' <summary>
''' Wizard page that collects communication settings (interface type, password, COM port, baud rate,
''' address mode and ranges, module verification, theft-parameter update, group selection) into a
''' CCommConfig data object. The constructor records the action and the plant's address limits and
''' baud rate, then wraps the designer controls in radio-group and combo helpers; the data object
''' arrives later through SetLocalData. On load, ImpostaControlli shows, hides and disables frames
''' according to the action, and the ChangedItem handlers refine the enabling as the user picks
''' options. SetControlData and GetControlData move values between the data object and the controls,
''' so SetLocalData must have run before either is called.
''' </summary>
Public Class FWCommConfig

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Costruttore per la form
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub New(ByVal action As EnumVarie.eAction)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        InitClass(action, Nothing)
    End Sub

    ''' <summary>
    ''' Costruttore per la form
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub New(ByVal action As EnumVarie.eAction, ByVal mp As CVmuMMainParameter)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        InitClass(action, mp)
    End Sub

    ''' <summary>
    ''' Shared by both constructors. Without a main parameter the address limits fall back to
    ''' 1..247, the plant baud rate to -1 (later read as "no plant rate known") and the plant type
    ''' to 0, so the group-selection frame is never swapped in.
    ''' </summary>
    Private Sub InitClass(ByVal action As EnumVarie.eAction, ByVal mp As CVmuMMainParameter)

        m_Action = action
        If IsNothing(mp) Then
            m_StartNetworkAdd = 1
            m_LastNetworkAdd = 247
            m_BaudRateImpianto = -1
            m_TipoImpianto = 0
        Else
            ' The master group's address limits later bound the group range editors in
            ' ImpostaControlli and seed their values in SetControlData.
            m_StartNetworkAdd = mp.GruppoMaster.StartNetworkAdd
            m_LastNetworkAdd = mp.GruppoMaster.LastNetworkAdd
            m_BaudRateImpianto = mp.BaudRate
            m_TipoImpianto = mp.GruppoMaster.TipoImpianto
        End If

        ' Wrappers are built after InitializeComponent because they take the designer frames and
        ' combos; the WithEvents ones raise the ChangedItem events handled below.
        m_InterfaceType = New CTortalorRadioButtonsGroup(frmInterfaceType, "optInterfaceType")

        m_ComPort = New CTortalorComboBox(cmbComPort)
        Dim i As Integer
        ' Ten port entries are added, each labelled through resource string 1606 with the
        ' one-based number i + 1 and given the zero-based index i; for example the third entry
        ' shows 3 and is given 2.
        For i = 0 To 9
            m_ComPort.ctrl.Items.Add(New CListControlItem(String.Format(CTortalorClassGlobal.ResourcesString(1606), i + 1), i))
        Next

        m_BaudRate = New CTortalorComboBox(cmbBauRate)
        m_BaudRate.AddRange("optBaudRate", 0, 4)

        m_SelNetworkAdd = New CTortalorRadioButtonsGroup(frmSelNetworkAdd, "optSelNetworkAdd")

        m_VerifyModule = New CTortalorRadioButtonsGroup(frmVerifyModule, "optVerifyModule")

        m_UpdateTheftParameter = New CTortalorRadioButtonsGroup(frmUpdateTheftParameter, "optUpdateTheftParameter")

        m_SelectGruppi = New CTortalorRadioButtonsGroup(frmSelectGruppi, "optSelectGruppi")

    End Sub
#End Region

#Region " Dichiarazioni "

    ' ******************************************************************************
    ' Dichiarazione variabili private tortalor form
    ' ******************************************************************************
    Private m_CommConfig As CCommConfig = Nothing                   ' Oggetto dialogo mappato
    Private WithEvents m_InterfaceType As CTortalorRadioButtonsGroup   ' Oggetti di comunicazione tortalor form
    Private m_ComPort As CTortalorComboBox                             ' Oggetti di comunicazione tortalor form
    Private m_BaudRate As CTortalorComboBox                            ' Oggetti di comunicazione tortalor form
    Private WithEvents m_SelNetworkAdd As CTortalorRadioButtonsGroup   ' Oggetti di comunicazione tortalor form
    Private m_VerifyModule As CTortalorRadioButtonsGroup                ' Oggetti di comunicazione tortalor form
    Private m_UpdateTheftParameter As CTortalorRadioButtonsGroup         ' Oggetti di comunicazione tortalor form
    Private m_Action As EnumVarie.eAction
    Private WithEvents m_SelectGruppi As CTortalorRadioButtonsGroup   ' Oggetti di comunicazione tortalor form
    ''' <summary>
    ''' Plant baud rate, -1 when no main parameter was given; m_SelectGruppi_ChangedItem uses it to
    ''' force the baud rate selection.
    ''' </summary>
    Private m_BaudRateImpianto As Short
    ''' <summary>
    ''' Limits of the plant address range applied to the group from/to editors.
    ''' </summary>
    Private m_StartNetworkAdd As Short
    Private m_LastNetworkAdd As Short
    Private m_TipoImpianto As Short

    ''' <summary>
    ''' Both flags default to True; ImpiantiRS485 must be set before the form loads, because it is
    ''' read when ImpostaControlli runs from OnLoad.
    ''' </summary>
    Private m_bImpiantiGSM As Boolean = True
    Private m_bImpiantiRS485 As Boolean = True

    ''' <summary>
    ''' The wizard base hands over the data object here; it is kept as m_CommConfig, which
    ''' GetControlData, SetControlData and the group handler all dereference.
    ''' </summary>
    Protected Overrides Sub SetLocalData(ByVal value As CDataWizardBase)
        MyBase.SetLocalData(value)
        m_CommConfig = value
    End Sub

#End Region

#Region " Metodi Esterni "

    ''' <summary>
    ''' Caricamento tortalor form
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)

        ' Controls are configured before the base OnLoad runs, so whatever the base load does
        ' already sees the action-specific limits, visibility and disabled options.
        ImpostaControlli()

        MyBase.OnLoad(e)

    End Sub

    ''' <summary>
    ''' Visualizzazione form
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        MyBase.OnShown(e)
    End Sub

    ''' <summary>
    ''' Metodo di preparazione dell'interfaccia utente
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ImpostaControlli()

        ' Both group editors share the plant's address range, e.g. 1..247 when no main parameter
        ' was given.
        m_GroupNetworkAddFrom.Min = m_StartNetworkAdd
        m_GroupNetworkAddFrom.Max = m_LastNetworkAdd
        m_GroupNetworkAddTo.Min = m_StartNetworkAdd
        m_GroupNetworkAddTo.Max = m_LastNetworkAdd
        ' Only a whole-plant RS485 transmission on a plant of type 1 replaces the address-mode
        ' frame with the group-selection frame; otherwise the designer visibility stands.
        If m_Action = EnumVarie.eAction.TxImpiantoRS485 And m_TipoImpianto = 1 Then
            frmSelectGruppi.Visible = True
            frmSelNetworkAdd.Visible = False
        End If
        ' Password entry is disabled only for variable viewing and the RS485 service test.
        frmPassword.Enabled = Not ((m_Action = EnumVarie.eAction.ViewVariable Or _
                                    m_Action = EnumVarie.eAction.ServiceTestTxRxImpiantoRs485))

        ' The verify-module frame is hidden for downloads, variable viewing, reset, new-plant
        ' reception and the service test, so it shows for the transmit actions and any action not
        ' listed.
        frmVerifyModule.Visible = Not ((m_Action = EnumVarie.eAction.ManualDownloadDataEvent Or _
                                    m_Action = EnumVarie.eAction.AutomaticDownloadDataEvent Or _
                                    m_Action = EnumVarie.eAction.ViewVariable Or _
                                    m_Action = EnumVarie.eAction.ResetCmd Or _
                                    m_Action = EnumVarie.eAction.RxNewImpianto Or _
                                    m_Action = EnumVarie.eAction.ServiceDownloadDataEvent Or _
                                    m_Action = EnumVarie.eAction.ServiceTestTxRxImpiantoRs485))

        ' Theft-parameter update is offered only when transmitting a group or a whole plant, over
        ' GSM or RS485.
        frmUpdateTheftParameter.Visible = (m_Action = EnumVarie.eAction.TxGruppoGSM Or _
                                            m_Action = EnumVarie.eAction.TxGruppoRs485 Or _
                                            m_Action = EnumVarie.eAction.TxImpiantoGSM Or _
                                            m_Action = EnumVarie.eAction.TxImpiantoRS485)

        ' Interface options 0 and 1 are disabled per action; options not touched keep their
        ' designer state, and where m_bImpiantiRS485 is passed, option 1 follows the caller's
        ' flag.
        Select Case m_Action
            Case EnumVarie.eAction.RxNewImpianto
                '
                ' Configurazione Ricezione nuovo impianto
                '
                m_InterfaceType.EnableItem(0, False)

            Case EnumVarie.eAction.TxImpiantoGSM, EnumVarie.eAction.TxGruppoGSM
                '
                ' Configurazione trasmissione via GSM
                '
                m_InterfaceType.EnableItem(0, False)
                m_InterfaceType.EnableItem(1, False)

            Case EnumVarie.eAction.TxImpiantoRS485
                '
                ' Configurazione trasmissione via RS485 di tutto l'impianto
                '
                m_InterfaceType.EnableItem(0, False)

            ' Leaves every interface option as designed.
            Case EnumVarie.eAction.TxGruppoRs485
                '
                ' Configurazione trasmissione via RS485 di un solo gruppo
                '
                ' NULL

            Case EnumVarie.eAction.ManualDownloadDataEvent, EnumVarie.eAction.ServiceDownloadDataEvent
                '
                ' Configurazione dowload manuale dati
                '
                m_InterfaceType.EnableItem(1, m_bImpiantiRS485)

            Case EnumVarie.eAction.AutomaticDownloadDataEvent, EnumVarie.eAction.ViewVariable
                '
                ' Configurazione dowload automatico dati
                ' Configurazione visualizzazione variabili di stato confugurazione allardi
                '
                m_InterfaceType.EnableItem(0, False)
                m_InterfaceType.EnableItem(1, m_bImpiantiRS485)

            Case EnumVarie.eAction.ResetCmd
                m_InterfaceType.EnableItem(1, m_bImpiantiRS485)

            Case EnumVarie.eAction.ServiceTestTxRxImpiantoRs485
                '
                ' Configurazione Test Rx Tx Impianto via Seriale
                '
                m_InterfaceType.EnableItem(0, False)
                m_InterfaceType.EnableItem(1, True)


        End Select

    End Sub

    ''' <summary>
    ''' Copies every control into the data object, including values of frames that are hidden or
    ''' disabled for the current action.
    ''' </summary>
    Public Overrides Sub GetControlData()
        MyBase.GetControlData()
        With m_CommConfig
            .InterfaceType = m_InterfaceType.SelectedItem
            .Password = m_Password.Value
            .ComPort = m_ComPort.SelectedItem
            .BaudRate = m_BaudRate.SelectedItem
            .SelNetworkAdd = m_SelNetworkAdd.SelectedItem
            .NetworkAdd = m_NetworkAdd.Value
            .NetworkAddFrom = m_NetworkAddFrom.Value
            .NetworkAddTo = m_NetworkAddTo.Value
            .VerifyModule = m_VerifyModule.SelectedItem
            .UpdateTheftParameter = m_UpdateTheftParameter.SelectedItem
            .SelectGruppi = m_SelectGruppi.SelectedItem
            .GroupNetworkAddFrom = m_GroupNetworkAddFrom.Value
            .GroupNetworkAddTo = m_GroupNetworkAddTo.Value
        End With
    End Sub

    ''' <summary>
    ''' Mirror of GetControlData, field by field, reading from m_CommConfig into the controls.
    ''' </summary>
    Public Overrides Sub SetControlData()
        MyBase.SetControlData()
        With m_CommConfig
            m_InterfaceType.SelectedItem = .InterfaceType
            m_Password.Value = .Password
            m_ComPort.SelectedItem = .ComPort
            m_BaudRate.SelectedItem = .BaudRate
            m_SelNetworkAdd.SelectedItem = .SelNetworkAdd
            m_NetworkAdd.Value = .NetworkAdd
            m_NetworkAddFrom.Value = .NetworkAddFrom
            m_NetworkAddTo.Value = .NetworkAddTo
            m_VerifyModule.SelectedItem = .VerifyModule
            m_UpdateTheftParameter.SelectedItem = .UpdateTheftParameter
            m_SelectGruppi.SelectedItem = .SelectGruppi
            ' The group range is not restored from the data object but reset to the full plant
            ' range, for example 1 and 247 without a main parameter.
            m_GroupNetworkAddFrom.Value = m_StartNetworkAdd
            m_GroupNetworkAddTo.Value = m_LastNetworkAdd

        End With
    End Sub

    ''' <summary>
    ''' Write-only switches set by the caller; ImpiantiRS485 decides whether interface option 1 is
    ''' enabled for downloads, variable viewing and reset.
    ''' </summary>
    Friend WriteOnly Property ImpiantiGSM() As Boolean
        Set(ByVal value As Boolean)
            m_bImpiantiGSM = value
        End Set
    End Property

    Friend WriteOnly Property ImpiantiRS485() As Boolean
        Set(ByVal value As Boolean)
            m_bImpiantiRS485 = value
        End Set
    End Property
#End Region

#Region " GESTIONE EVENTI "
    ' *****************************************************************************
    ' GESTIONE EVENTI
    ' *****************************************************************************
    ''' <summary>
    ''' Gestione click su radio button a selezione multipla
    ''' </summary>
    ''' <param name="Value">Valore selezionato tra quelli disponibili</param>
    ''' <remarks></remarks>
    Private Sub m_InterfaceType_ChangedItem(ByVal oldItem As Integer, ByVal newItem As Integer) Handles m_InterfaceType.ChangedItem

        ' The enabling rules run only for interface value 0 or 1; for any other value the RS485
        ' frame keeps its state and only module verification is updated.
        If m_InterfaceType.Value = 0 Or m_InterfaceType.Value = 1 Then
            frmRs485.Enabled = True
            ' Local is False for automatic download and variable viewing, and also for manual
            ' download, single-group RS485 transmission and service download when option 1 is
            ' selected; it then locks the baud rate.
            Dim Local As Boolean = Not ((m_Action = EnumVarie.eAction.AutomaticDownloadDataEvent Or _
                    m_Action = EnumVarie.eAction.ViewVariable Or _
                    ((m_Action = EnumVarie.eAction.ManualDownloadDataEvent Or _
                    m_Action = EnumVarie.eAction.TxGruppoRs485 Or _
                    m_Action = EnumVarie.eAction.ServiceDownloadDataEvent) And _
                    m_InterfaceType.SelectedItem = 1)))
            Label2.Enabled = Local
            m_BaudRate.ctrl.Enabled = Local
            ' The address-mode frame uses a similar rule, which also always locks whole-plant
            ' RS485 transmission and locks reset under option 1.
            frmSelNetworkAdd.Enabled = Not ((m_Action = EnumVarie.eAction.TxImpiantoRS485 Or _
                    m_Action = EnumVarie.eAction.AutomaticDownloadDataEvent Or _
                    m_Action = EnumVarie.eAction.ViewVariable Or _
                    ((m_Action = EnumVarie.eAction.ManualDownloadDataEvent Or _
                   m_Action = EnumVarie.eAction.TxGruppoRs485 Or _
                   m_Action = EnumVarie.eAction.ResetCmd Or _
                   m_Action = EnumVarie.eAction.ServiceDownloadDataEvent) And _
                   m_InterfaceType.SelectedItem = 1)))
            If frmSelNetworkAdd.Enabled Then
                ' And binds tighter than Or, so item 0 is enabled for any action other than
                ' new-plant reception and the service test, and for new-plant reception only while
                ' the interface value is not 1; e.g. RxNewImpianto with value 0 enables it, with
                ' value 1 disables it.
                m_SelNetworkAdd.EnableItem(0, Not (m_Action = EnumVarie.eAction.RxNewImpianto) And _
                                            Not (m_Action = EnumVarie.eAction.ServiceTestTxRxImpiantoRs485) _
                    Or ((m_Action = EnumVarie.eAction.RxNewImpianto) And (Not m_InterfaceType.Value = 1)))
                ' se si deve vedere la variabile stato dello zero si deve impostare allora vuol dire che è una prova di comunicazione ( la prendo dal dappertutto)
                ' ma non deve chiedere la selzione dello zero
                ' al contrario se si deve impostare l'indirizzo dello zero vuol neccesariamnte dire che è un impianto nuovo, quinid in per forza serve
                m_SelNetworkAdd.EnableItem(1, Not (m_Action = EnumVarie.eAction.ServiceTestTxRxImpiantoRs485))
                ' Item 2, the from/to range, is offered only when receiving a new plant or running
                ' the service test.
                m_SelNetworkAdd.EnableItem(2, (m_Action = EnumVarie.eAction.RxNewImpianto) Or _
                                            (m_Action = EnumVarie.eAction.ServiceTestTxRxImpiantoRs485))
            End If
        End If

        ' Module verification is usable only with interface value 0.
        frmVerifyModule.Enabled = m_InterfaceType.Value = 0


    End Sub

    ''' <summary>
    ''' Item 1 enables the single address editor and item 2 the from/to panel; item 0 or any other
    ''' value disables both.
    ''' </summary>
    Private Sub m_SelNetworkAdd_ChangedItem(ByVal oldItem As Integer, ByVal newItem As Integer) Handles m_SelNetworkAdd.ChangedItem
        m_NetworkAdd.Enabled = (newItem = 1)
        pnlNetworkAddFromTo.Enabled = (newItem = 2)
    End Sub

    ''' <summary>
    ''' Only whole-plant RS485 transmission reacts: item 0 lets the user pick a baud rate, item 1
    ''' locks it and opens the group range panel.
    ''' </summary>
    Private Sub m_SelectGruppi_ChangedItem(ByVal oldItem As Integer, ByVal newItem As Integer) Handles m_SelectGruppi.ChangedItem
        If m_Action = EnumVarie.eAction.TxImpiantoRS485 Then
            Label2.Enabled = newItem = 0
            m_BaudRate.ctrl.Enabled = newItem = 0
            pnlGroupNetworkAddFromTo.Enabled = newItem = 1
            ' Under item 1 the baud rate is forced to the entry ListValidBaudRate gives for the
            ' plant's own rate, unless no main parameter supplied one (-1).
            If newItem = 1 And Not m_BaudRateImpianto = -1 Then
                m_BaudRate.SelectedItem = m_CommConfig.ListValidBaudRate(m_BaudRateImpianto)
            End If
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Raises the lower limit of the 'to' address to the current 'from' value; e.g. from = 10 makes
    ''' 10 the smallest 'to' allowed. It runs only when the 'from' editor loses focus.
    ''' </summary>
    Private Sub m_NetworkAddFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_NetworkAddFrom.LostFocus
        m_NetworkAddTo.Min = m_NetworkAddFrom.Value
    End Sub

    ''' <summary>
    ''' Same rule for the group range; since it runs only on focus loss, values set in code, as
    ''' SetControlData does, leave the minimum unchanged.
    ''' </summary>
    Private Sub m_GroupNetworkAddFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_GroupNetworkAddFrom.LostFocus
        m_GroupNetworkAddTo.Min = m_GroupNetworkAddFrom.Value
    End Sub
End Class
