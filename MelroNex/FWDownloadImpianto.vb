' Wizard page for choosing an impianto and a group option, kept in sync with a CDownloadImpianto
' object. The constructor fills the impianto list, and each impianto change reloads the group
' combo from the database. SetLocalData must run before GetControlData or SetControlData, since
' both dereference m_DownloadImpianto.
Option Explicit On


Imports EnumVarie

Public Class FWDownloadImpianto
	Inherits FWizardBase

	Private m_DownloadImpianto As CDownloadImpianto = Nothing
	Private WithEvents m_IDImpianto As CTortalorComboBox
	Private WithEvents m_SelectGruppo As CTortalorRadioButtonsGroup
	Private m_IDGruppo As CTortalorComboBox
	Private m_Action As eAction

	Friend Sub New(ByVal action As eAction)
		MyBase.New()

		Me.InitializeComponent()

		m_Action = action
		m_IDImpianto = New CTortalorComboBox(Me.cmbImpianto)
		m_IDGruppo = New CTortalorComboBox(Me.cmbGruppo)
		m_SelectGruppo = New CTortalorRadioButtonsGroup(Me.frmSelectGruppo, "optSelectGruppo")

		' Radio option 0 is disabled only for the ServiceDownloadDataEvent action.
		m_SelectGruppo.EnableItem(0, action <> eAction.ServiceDownloadDataEvent)

		CaricaImpianti()
	End Sub

	Protected Overrides Sub SetLocalData(ByVal value As CDataWizardBase)
		MyBase.SetLocalData(value)
		m_DownloadImpianto = CType(value, CDownloadImpianto)
	End Sub

	Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
		MyBase.OnLoad(e)
	End Sub

	Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
		MyBase.OnShown(e)
	End Sub


	Public Overrides Sub GetControlData()
		MyBase.GetControlData()

		With m_DownloadImpianto
			.IDImpianto = m_IDImpianto.SelectedItem
			.NomeImpianto = m_IDImpianto.SelectedText
			.SelectGruppo = m_SelectGruppo.SelectedItem
			.IDGruppo = m_IDGruppo.SelectedItem
		End With
	End Sub

	Public Overrides Sub SetControlData()
		MyBase.SetControlData()

		With m_DownloadImpianto
			' The group combo is filled per impianto in m_IDImpianto_ChangedItem, so the impianto
			' is set before the group.
			m_IDImpianto.SelectedItem = .IDImpianto
			m_IDGruppo.SelectedItem = .IDGruppo
			m_SelectGruppo.SelectedItem = .SelectGruppo
		End With
	End Sub

	Private Sub CaricaImpianti()
		My.DataBase.DBInstrConfig.UpdateTableImpianti()

		m_IDImpianto.Clear()
		Dim r As InstrProgramDataSet.ListaImpiantiRow
		For Each r In My.DataBase.DBInstrConfig.ListaImpianti.Rows
			' Only impianti of type Standard are listed; others are skipped.
			If (r.m_TipoImpianto = enTipoImpianto.Standard) Then
				m_IDImpianto.ctrl.Items.Add(New CListControlItem(r.m_NomeImpianto, r.IDImpianto))
			End If
		Next
	End Sub

	Private Sub m_SelectGruppo_ChangedItem(ByVal oldItem As Integer, ByVal newItem As Integer) Handles m_SelectGruppo.ChangedItem
		' The group combo is enabled only when option 1 is picked, so option 0 disables it.
		Me.m_IDGruppo.ctrl.Enabled = newItem = 1
	End Sub

	Private Sub m_IDImpianto_ChangedItem() Handles m_IDImpianto.ChangedItem
		Me.m_IDGruppo.Clear()
		Dim gr As InstrProgramDataSet.CGruppoMasterRow
		Dim da As InstrProgramDataSet.CGruppoMasterDataTable = My.DataBase.DBInstrConfig.AdapterManager.CGruppoMasterTableAdapter.GetDataByGruppiPerImpianto(Me.m_IDImpianto.SelectedItem)
		Trace.Assert(da.Rows.Count <> 0, "Non ci sono gruppi per questo impianto!!!")
		' With no rows the group combo stays empty after the assert.
		If da.Rows.Count = 0 Then Exit Sub
		gr = da(0)
		For Each gr In da.Rows
			Me.m_IDGruppo.ctrl.Items.Add(New CListControlItem(gr.m_NomeGruppo, gr.IDGruppo))
		Next
		Me.m_IDGruppo.ctrl.SelectedIndex = 0
	End Sub

End Class
