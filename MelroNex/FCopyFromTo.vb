''' <summary>
''' Wizard step that picks the destination group for a copy from the current group of one plant. The
''' constructor loads every group of IDImpianto. The group IDGruppoCorrente goes into the locked
''' source combo. All other groups go into the destination combo, except those whose m_NetworkAdd is
''' 1. The caller reads the chosen group through IDGruppoDestinazione.
''' </summary>
Public Class FCopyFromTo
    Inherits FWizardBase

    Private m_GruppoSorgente As CTortalorComboBox
    Private m_GruppoDestinazione As CTortalorComboBox

    Private m_IDGruppoDestinazione As Integer

    Public Sub New(ByVal IDImpianto As Integer, ByVal IDGruppoCorrente As Integer)
        Dim Tbl As InstrProgramDataSet.CGruppoMasterDataTable
        Dim RowGruppo As InstrProgramDataSet.CGruppoMasterRow

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
        Me.Icon = My.Resources.NewImpiantoIco

        m_GruppoSorgente = New CTortalorComboBox(cmbGruppoSorgente)
        m_GruppoDestinazione = New CTortalorComboBox(cmbGruppoDestinazione)
        Tbl = My.DataBase.DBInstrConfig.AdapterManager.CGruppoMasterTableAdapter. _
                                    GetDataByGruppiPerImpianto(IDImpianto)
        For Each RowGruppo In Tbl
            If RowGruppo.IDGruppo = IDGruppoCorrente Then
                m_GruppoSorgente.ctrl.Items.Add(New CListControlItem(RowGruppo.m_NomeGruppo, _
                                                                     RowGruppo.IDGruppo))
                ' The item is added and then selected by its IDGruppo value, so the source combo
                ' shows exactly the current group.
                m_GruppoSorgente.SelectedItem = RowGruppo.IDGruppo
            Else
                'Sono esclusi i gruppi proiettati
                If RowGruppo.m_NetworkAdd <> 1 Then
                    m_GruppoDestinazione.ctrl.Items.Add(New CListControlItem(RowGruppo.m_NomeGruppo, _
                                                                     RowGruppo.IDGruppo))
                End If
            End If
        Next

        m_GruppoSorgente.ctrl.Enabled = False
        ' The first destination group is preselected, so IDGruppoDestinazione has a value even if
        ' the user changes nothing.
        m_GruppoDestinazione.ctrl.SelectedIndex = 0
    End Sub

    ReadOnly Property IDGruppoDestinazione() As Integer
        Get
            Return m_GruppoDestinazione.SelectedItem
        End Get
    End Property

End Class
