''' <summary>
''' Edits the temperature settings of a CVmuMTempParameter object supplied through SetLocalData.
''' These settings are the input channel function, the probe connection and type, the per-probe
''' alarm setup and the module-error alarm link. Controls are wrapped in CTortalor helpers in the
''' constructor and configured from the data on load, and the alarm link lists are filled when the
''' form is shown. SetControlData copies data into the controls and GetControlData copies it back.
''' The two alarm tab pages share one frmAlarmSetupProbe panel, which moves between pages on each
''' tab switch while its values are saved to and loaded from that page's index in the AlarmLink,
''' SetPoint1, SetPoint2 and Delay arrays.
''' </summary>
Public Class FWVmuMTempParameter
    Inherits MelroNex.FWizardBase
    Private m_VmuMTempParameter As CVmuMTempParameter = Nothing
    Private WithEvents m_FunctInputChannel As CTortalorRadioButtonsGroup
    Private WithEvents m_ProbeConnect As CTortalorComboBox
    Private m_ProbeTempType As CTortalorComboBox
    Private WithEvents m_AlarmLink As CTortalorComboBox
    Private m_AlarmLinkModuleError As CTortalorComboBox

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_FunctInputChannel = New CTortalorRadioButtonsGroup(Me.frmFunctInputChannel, "optFunctInputChannel")

        m_ProbeConnect = New CTortalorComboBox(Me.cmbProbeConnect)
        ' SelectTabAlarm reads this value: 1 enables the alarm panel on both tabs, 2 on the first
        ' only, 3 on the second only, and 0 on neither.
        m_ProbeConnect.AddRange("optProbeConnect", 0, 3)

        m_ProbeTempType = New CTortalorComboBox(Me.cmbProbeTempType)
        m_ProbeTempType.AddRange("optProbeTempType", 0, 3)

        ' Tab indexes 0 and 1 also index the per-probe alarm arrays of the data object.
        TsAlarmSetupProbe.TabPages(0).Text = CTortalorClassGlobal.ResourcesString("TabPageSetPoint1")
        TsAlarmSetupProbe.TabPages(1).Text = CTortalorClassGlobal.ResourcesString("TabPageSetPoint2")

        m_AlarmLink = New CTortalorComboBox(Me.cmbAlarmLink)

        m_AlarmLinkModuleError = New CTortalorComboBox(Me.cmbErrorTypeAlarmLink)
        frmErrorType.Text = CTortalorClassGlobal.ResourcesString(1370)
        Label18.Text = CTortalorClassGlobal.ResourcesString(1372)
        Label17.Text = CTortalorClassGlobal.ResourcesString(1373)
    End Sub

    Protected Overrides Sub SetLocalData(ByVal value As CDataWizardBase)
        MyBase.SetLocalData(value)
        ' CType throws InvalidCastException for any other data type, and every later method reads
        ' through this field.
        m_VmuMTempParameter = CType(value, CVmuMTempParameter)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        ImpostaControlli()

    End Sub

    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        ' Both link lists are emptied and refilled each time the form is shown, before the base
        ' OnShown runs.
        CaricaLinkForAlarm()
        MyBase.OnShown(e)

    End Sub

    Public Overrides Sub GetControlData()
        MyBase.GetControlData()
        With m_VmuMTempParameter
            ' CShort throws OverflowException for a value outside the Short range.
            .FunctInputChannel = CShort(m_FunctInputChannel.Value)
            .ProbeConnect = CShort(m_ProbeConnect.SelectedItem)
            .ProbeTempType = CShort(m_ProbeTempType.SelectedItem)
            ' Only the visible alarm tab is read here, because the other tab's values were stored
            ' when it was deselected.
            GetControlDataAlarmSetupProbe(TsAlarmSetupProbe.SelectedIndex)
            .AlarmLinkModuleError = CShort(m_AlarmLinkModuleError.SelectedItem)
        End With
    End Sub
    Private Sub GetControlDataAlarmSetupProbe(ByVal index As Integer)
        With m_VmuMTempParameter
            .AlarmLink(index) = CShort(m_AlarmLink.SelectedItem)
            .SetPoint1(index) = CShort(m_SetPoint1.Value)
            .SetPoint2(index) = CShort(m_SetPoint2.Value)
            .Delay(index) = CShort(m_Delay.Value)
        End With
    End Sub

    Public Overrides Sub SetControlData()
        MyBase.SetControlData()
        With m_VmuMTempParameter
            m_FunctInputChannel.Value = .FunctInputChannel
            m_ProbeConnect.SelectedItem = .ProbeConnect
            m_ProbeTempType.SelectedItem = .ProbeTempType
            ' Only the visible tab is loaded here, and the other tab loads its values when it is
            ' selected.
            SetControlDataAlarmSetupProbe(TsAlarmSetupProbe.SelectedIndex)
            m_AlarmLinkModuleError.SelectedItem = .AlarmLinkModuleError
        End With
    End Sub
    Private Sub SetControlDataAlarmSetupProbe(ByVal index As Integer)
        With m_VmuMTempParameter
            m_AlarmLink.SelectedItem = .AlarmLink(index)
            m_SetPoint1.Value = .SetPoint1(index)
            m_SetPoint2.Value = .SetPoint2(index)
            m_Delay.Value = .Delay(index)
        End With
    End Sub

    Private Sub tsAlarmSetupProbe_Deselected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TsAlarmSetupProbe.Deselected
        If e.TabPage Is Nothing Then Exit Sub
        Trace.WriteLine("Rimuovo controlli dalla pagina:" & DirectCast(sender, TabControl).SelectedIndex.ToString)
        ' The panel's values are stored under the page being left before the panel is detached, so
        ' they survive when the next page's values are loaded into the same controls.
        GetControlDataAlarmSetupProbe(e.TabPageIndex)
        e.TabPage.Controls.Remove(Me.frmAlarmSetupProbe)
    End Sub

    Private Sub tsAlarmSetupProbe_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TsAlarmSetupProbe.Selected
        If e.TabPage Is Nothing Then Exit Sub
        Trace.WriteLine("Aggiungo controlli alla pagina:" & DirectCast(sender, TabControl).SelectedIndex.ToString)
        ' The shared panel is attached first, then its enabled state is set, then the page's
        ' stored values are shown.
        e.TabPage.Controls.Add(Me.frmAlarmSetupProbe)
        SelectTabAlarm(e.TabPageIndex)
        SetControlDataAlarmSetupProbe(e.TabPageIndex)
    End Sub

    Private Sub SelectTabAlarm(ByVal TabPageIndex As Integer)
        ' For example, with ProbeConnect 2 the panel is enabled on tab 0 and disabled on tab 1.
        ' With ProbeConnect 0 it is disabled on both tabs.
        frmAlarmSetupProbe.Enabled = (((TabPageIndex = 0) And ((m_ProbeConnect.SelectedItem = 2) Or (m_ProbeConnect.SelectedItem = 1))) _
                                      Or ((TabPageIndex = 1) And ((m_ProbeConnect.SelectedItem = 3) Or (m_ProbeConnect.SelectedItem = 1))))
    End Sub

    Private Sub ImpostaControlli()
        With m_VmuMTempParameter
            ' PVUnitaIng 0 gives Celsius labels for both set points, and any other value gives
            ' Fahrenheit.
            If .PVUnitaIng = 0 Then
                m_SetPoint1.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUITemperaturaCentigradi")
                m_SetPoint2.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUITemperaturaCentigradi")
            Else
                m_SetPoint1.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUITemperaturaFahrenheit")
                m_SetPoint2.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUITemperaturaFahrenheit")
            End If
            m_SetPoint1.DPScaleFixed = 4
            m_SetPoint2.DPScaleFixed = 4
            ' Input channel option 1 is enabled when DCACEfficiencyEnable is 0 or SourceACEnergy
            ' is 1, and disabled otherwise.
            If .VmuMMainParameter.DCACEfficiencyEnable = 0 Or .VmuMMainParameter.SourceACEnergy = 1 Then m_FunctInputChannel.EnableItem(1, True) Else m_FunctInputChannel.EnableItem(1, False)

        End With
    End Sub

    Private Sub CaricaLinkForAlarm()
        m_AlarmLink.Clear()
        m_AlarmLinkModuleError.Clear()
        'Configuro i link Digital Output esistenti

        Dim ListAlarmLink() As CListControlItem = m_VmuMTempParameter.LinkAlarm.CaricaListAlarmLink

        ' A second list, built with the False argument, feeds the module-error link combo.
        Dim ListAlarmLinkModuleError() As CListControlItem = m_VmuMTempParameter.LinkAlarm.CaricaListAlarmLink(False)

        m_AlarmLink.ctrl.Items.AddRange(ListAlarmLink)
        m_AlarmLinkModuleError.ctrl.Items.AddRange(ListAlarmLinkModuleError)

    End Sub

    Private Sub m_FunctInputChannel_ChangedValue(ByVal oldValue As Integer, ByVal newValue As Integer) Handles m_FunctInputChannel.ChangedValue
        ' The temperature setup frame is usable only while the function value is 1.
        frmSetupTemp.Enabled = newValue = 1
    End Sub

    Private Sub m_ProbeConnect_ChangedItem() Handles m_ProbeConnect.ChangedItem
        ' Value 0 disables the probe type frame. The alarm panel state is recomputed for the
        ' visible tab because it depends on the connection.
        frmProbeType.Enabled = Not m_ProbeConnect.SelectedItem = 0
        SelectTabAlarm(tsAlarmSetupProbe.SelectedIndex)
    End Sub

    Private Sub m_AlarmLink_ChangedItem() Handles m_AlarmLink.ChangedItem
        ' The alarm parameters are disabled while link 0 is selected.
        pnlParmetriVmuSAlarm.Enabled = Not m_AlarmLink.SelectedItem = 0
    End Sub
End Class
