' Edits the digital output and input channel settings of one module inside a wizard page, reading
' from and writing to the shared CVmuOParameter received in SetLocalData. One tab is built per
' channel, and a single setup frame is moved onto whichever tab is active. On leaving a tab, the
' control values are saved into that channel's slot. On entering a tab, that channel's values are
' loaded into the controls. SetLocalData must run before OnLoad, because building the tabs reads
' the module type, name and position from the parameter object.
Imports System.Diagnostics
Imports System.Windows.Forms


Public Class FWVmuOParameter
   'Dati che mi vengono passati
   'Dati che mi vengono restituiti
   Private m_VmuOParameter As CVmuOParameter = Nothing
   'Constanti

   Private Const KeyDigOut = "DigOut"
   ''' <summary>
   ''' Tab names are built as one of these keys followed by the channel digit, and
   ''' Contains(KeyDigIn) decides whether a tab is an input or an output, since "DigOut" does not
   ''' contain "DigIn".
   ''' </summary>
   Private Const KeyDigIn = "DigIn"
   'Controlli di gestione 
   Private WithEvents m_TypeDigOut As MelroNex.CTortalorRadioButtonsGroup
   Private m_InitialOutState As MelroNex.CTortalorRadioButtonsGroup
   Private m_DigInUse As MelroNex.CTortalorRadioButtonsGroup

   Public Sub New()
      ' Chiamata richiesta da Progettazione Windows Form.
      InitializeComponent()
      m_TypeDigOut = New MelroNex.CTortalorRadioButtonsGroup(Me.frmTypeDigOut, "optTypeDigOut")
      m_InitialOutState = New MelroNex.CTortalorRadioButtonsGroup(Me.frmInitialOutState, "optInitialOutState")
      m_DigInUse = New MelroNex.CTortalorRadioButtonsGroup(Me.frmUsoDigIn, "optUsoDigIn")
      'Imposto i DateTimePicker con il formato breve dell'ora
      dtpOnHour.Format = DateTimePickerFormat.Custom
      ' The short time pattern shows only hours and minutes, which are the only parts stored back
      ' into the parameter object.
      dtpOnHour.CustomFormat = My.Application.Culture.DateTimeFormat.ShortTimePattern
      dtpOffHour.Format = DateTimePickerFormat.Custom
      dtpOffHour.CustomFormat = My.Application.Culture.DateTimeFormat.ShortTimePattern
   End Sub

   ''' <summary>
   ''' Imposto i dati locali al termine del wizard 
   ''' </summary>
   ''' <param name="value">dati da iniettare</param>
   ''' <remarks>NO side Effects 
   ''' eseguito prima tortalor inizializzazione
   ''' </remarks>
   Protected Overrides Sub SetLocalData(ByVal value As MelroNex.CDataWizardBase)
      MyBase.SetLocalData(value)
      ' Every later method reads this field, so the value passed in must actually be a
      ' CVmuOParameter for the assignment to succeed.
      m_VmuOParameter = value
   End Sub
   ''' <summary>
   ''' Imposta il titolo e le pagine di configurazione
   ''' </summary>
   ''' <param name="e"></param>
   Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
      MyBase.OnLoad(e)
      ' Runs after SetLocalData, so m_VmuOParameter is already set when the tabs and title are
      ' built.
      ImpostaControlli()
   End Sub

   Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
      MyBase.OnShown(e)
   End Sub

   ''' <exception cref="InvalidCastException"></exception>
   Public Overrides Sub GetControlData()
      MyBase.GetControlData()
      ' Only the visible tab is saved here, because the other tabs were saved by
      ' tsVmuOConfig_Deselected when they were left. The channel index is the last character of
      ' the tab name, so "DigIn2" gives 2; a name not ending in a digit makes CInt throw
      ' InvalidCastException.
      If tsVmuOConfig.SelectedTab.Name.Contains(KeyDigIn) Then
         GetControlDataDigIn(CInt(tsVmuOConfig.SelectedTab.Name.Substring(tsVmuOConfig.SelectedTab.Name.Length - 1)))
      Else
         GetControlDataDigOut(CInt(tsVmuOConfig.SelectedTab.Name.Substring(tsVmuOConfig.SelectedTab.Name.Length - 1)))
      End If
      'Alla fine scrivo che tutti i canali di ingresso sono anche allarmi
      m_VmuOParameter.SincronizeLinkAlarm()
   End Sub

   Private Sub GetControlDataDigOut(ByVal index As Integer)
      With m_VmuOParameter
         .TypeDigOut(index) = CType(m_TypeDigOut.Value, Integer)
         .InitialOutState(index) = CType(m_InitialOutState.Value, Integer)
         ' Only the hour and minute are kept; the date and the seconds of the picker are
         ' discarded.
         .OnHour(index) = CType(dtpOnHour.Value.Hour, Integer)
         .OnMinute(index) = CType(dtpOnHour.Value.Minute, Integer)
         .OffHour(index) = CType(dtpOffHour.Value.Hour, Integer)
         .OffMinute(index) = CType(dtpOffHour.Value.Minute, Integer)
      End With
   End Sub

   Private Sub GetControlDataDigIn(ByVal index As Integer)
      With m_VmuOParameter
         .DigInUse(index) = CType(m_DigInUse.Value, Integer)
      End With
   End Sub

   Public Overrides Sub SetControlData()
      MyBase.SetControlData()
      If tsVmuOConfig.SelectedTab.Name.Contains(KeyDigIn) Then
         SetControlDataDigIn(CInt(tsVmuOConfig.SelectedTab.Name.Substring(tsVmuOConfig.SelectedTab.Name.Length - 1)))
      Else
         SetControlDataDigOut(CInt(tsVmuOConfig.SelectedTab.Name.Substring(tsVmuOConfig.SelectedTab.Name.Length - 1)))
      End If
   End Sub

   Private Sub SetControlDataDigOut(ByVal index As Integer)
      With m_VmuOParameter
         m_TypeDigOut.Value = .TypeDigOut(index)
         m_InitialOutState.Value = .InitialOutState(index)
         ' The date 2000-01-01 is fixed because only the time part is shown. Stored hours must lie
         ' in 0-23 and minutes in 0-59, or the Date constructor throws.
         dtpOnHour.Value = New Date(2000, 1, 1, .OnHour(index), .OnMinute(index), 0)
         dtpOffHour.Value = New Date(2000, 1, 1, .OffHour(index), .OffMinute(index), 0)
      End With
   End Sub

   Private Sub SetControlDataDigIn(ByVal index As Integer)
      With m_VmuOParameter
         m_DigInUse.Value = .DigInUse(index)
      End With
   End Sub

   Private Sub tsVmuOConfig_Deselected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tsVmuOConfig.Deselected
      ' Without a page there is no channel to save, so the handler returns early.
      If e.TabPage Is Nothing Then Exit Sub
      Trace.WriteLine("Rimuovo controlli dalla pagina:" & CType(sender, TabControl).SelectedIndex.ToString)
      If (e.TabPage.Name.Contains(KeyDigIn)) Then
         GetControlDataDigIn(CInt(e.TabPage.Name.Substring(e.TabPage.Name.Length - 1)))
         e.TabPage.Controls.Remove(Me.frmDigInSetup)
      Else
         ' Saving before removing the frame keeps this channel's edits before the same controls
         ' are reloaded with the next channel's values.
         GetControlDataDigOut(CInt(e.TabPage.Name.Substring(e.TabPage.Name.Length - 1)))
         ' The setup frames are shared by all tabs of their kind, so each one is detached here and
         ' attached again to the next tab in tsVmuOConfig_Selected.
         e.TabPage.Controls.Remove(Me.frmDigOutSetup)
      End If
   End Sub

   Private Sub tsVmuOConfig_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tsVmuOConfig.Selected
      If e.TabPage Is Nothing Then Exit Sub
      Trace.WriteLine("Aggiungo controlli alla pagina:" & CType(sender, TabControl).SelectedIndex.ToString)

      If (e.TabPage.Name.Contains(KeyDigIn)) Then
         e.TabPage.Controls.Add(Me.frmDigInSetup)
         ' The caption comes from a resource format filled with the tab's visible text, for
         ' example the numbered output or input label.
         Me.frmDigInSetup.Text = String.Format(MelroNex.CTortalorClassGlobal.ResourcesString("tmfrmDigSetup"), e.TabPage.Text)
         SetControlDataDigIn(CInt(e.TabPage.Name.Substring(e.TabPage.Name.Length - 1)))
      Else
         e.TabPage.Controls.Add(Me.frmDigOutSetup)
         Me.frmDigOutSetup.Text = String.Format(MelroNex.CTortalorClassGlobal.ResourcesString("tmfrmDigSetup"), e.TabPage.Text)
         SetControlDataDigOut(CInt(e.TabPage.Name.Substring(e.TabPage.Name.Length - 1)))
      End If

   End Sub

   Private Sub ImpostaControlli()
      lblTitle.Text = String.Format(MelroNex.CTortalorClassGlobal.ResourcesString("tmCaptionFWVmuOParameter"), m_VmuOParameter.ModuleName, m_VmuOParameter.ModuloPos)
      ImpostaTabDigOut()
   End Sub
   ''' <summary>
   ''' imposto le pagine di configurazione del digitale
   ''' </summary>
   Private Sub ImpostaTabDigOut()
      tsVmuOConfig.TabPages.Clear()
      ' VMU_O_I2_R2 gets two output tabs, and VMU_O_AT gets one output tab and three input tabs.
      ' Any other module type gets no tabs, and SelectTab(0) needs at least one.
      If m_VmuOParameter.ModuleType = eModuleCode.VMU_O_I2_R2 Then
         tsVmuOConfig.Controls.Add(CreateNewTabPage(KeyDigOut, 0))
         tsVmuOConfig.Controls.Add(CreateNewTabPage(KeyDigOut, 1))
      ElseIf m_VmuOParameter.ModuleType = eModuleCode.VMU_O_AT Then
         tsVmuOConfig.Controls.Add(CreateNewTabPage(KeyDigOut, 0))
         tsVmuOConfig.Controls.Add(CreateNewTabPage(KeyDigIn, 0))
         tsVmuOConfig.Controls.Add(CreateNewTabPage(KeyDigIn, 1))
         tsVmuOConfig.Controls.Add(CreateNewTabPage(KeyDigIn, 2))
      End If

      tsVmuOConfig.SelectTab(0)
      ' In both layouts the first tab is an output, so the output frame is placed on it directly.
      Me.frmDigOutSetup.Text = String.Format(MelroNex.CTortalorClassGlobal.ResourcesString("tmfrmDigSetup"), tsVmuOConfig.SelectedTab.Text)
      tsVmuOConfig.SelectedTab.Controls.Add(Me.frmDigOutSetup)

   End Sub
   ''' <summary>
   ''' Crea pagina di Input / Output
   ''' </summary>
   ''' <param name="keyName">Il prefisso del testo all'interno tortalor variabile delle risorse</param>
   ''' <param name="channel">Numero di canale</param>
   Private Function CreateNewTabPage(ByVal keyName As String, ByVal channel As Integer) As TabPage
      CreateNewTabPage = New TabPage
      CreateNewTabPage.SuspendLayout()
      CreateNewTabPage.Location = New System.Drawing.Point(4, 22)
      ' A channel of 0 gives the name "DigOut0", and the handlers read the index back from that
      ' final digit.
      CreateNewTabPage.Name = keyName & channel.ToString("0")
      CreateNewTabPage.Padding = New System.Windows.Forms.Padding(3)
      CreateNewTabPage.Size = New System.Drawing.Size(528, 229)
      CreateNewTabPage.TabIndex = 0
      If keyName = KeyDigOut Then
         ' The visible label is numbered from one, so channel 0 shows as 1, while the tab name
         ' keeps the zero-based index.
         CreateNewTabPage.Text = String.Format(MelroNex.CTortalorClassGlobal.ResourcesString("TabPageDigOut"), channel + 1)
      Else
         CreateNewTabPage.Text = String.Format(MelroNex.CTortalorClassGlobal.ResourcesString("TabPageDigIn"), channel + 1)
      End If
      CreateNewTabPage.UseVisualStyleBackColor = True
      CreateNewTabPage.ResumeLayout(False)
   End Function
   Private Sub m_TypeDigOut_ChangedValue(ByVal oldValue As Integer, ByVal newValue As Integer) Handles m_TypeDigOut.ChangedValue

      ShortCutToEnd = False
      ' The On_Off type enables only the initial state, and Timer enables only the on and off time
      ' frames; any other value disables all three.
      frmInitialOutState.Enabled = (newValue = CInstrCode.TypeDigOut.On_Off)
      frmOffTime.Enabled = (newValue = CInstrCode.TypeDigOut.Timer)
      frmOnTime.Enabled = (newValue = CInstrCode.TypeDigOut.Timer)

   End Sub
End Class
