''' <summary>
''' Variable view: one page per group of the chosen plant, whose variable block is read from the
''' instrument every second and shown in the VMU-M labels, the VMU-P panel and the module rows.
''' </summary>
Friend Class FViewVariable

    ''' <summary>
    ''' The variable block: 128 words (256 bytes), 16 slots of 8 words, slot 0 the VMU-M and slot p
    ''' the module at position p. No file gives its address; &amp;H600 is chosen clear of every map
    ''' the other jobs use (&amp;H0B, &amp;H50-&amp;H9x, &amp;H100-&amp;H2E3, &amp;H300-&amp;H37F,
    ''' &amp;H400, &amp;H500-&amp;H57F, &amp;H3000, &amp;H3051, &amp;H5020).
    ''' </summary>
    Public Const ADDRESS_VARIABLE As Short = &H600
    Public Const NUM_WORD_VARIABLE As Short = 128

    Private m_Connect As CModbusConnect
    Private m_DownloadImpianto As CDownloadImpianto
    Private m_Pagine As New List(Of CPaginaGruppo)
    ''' <summary>
    ''' True while a tick reads: the link pumps messages meanwhile, so a close waits for the tick.
    ''' </summary>
    Private m_InLettura As Boolean = False
    Private m_PendingFormClosing As Boolean = False

    Public Sub New(ByVal commConfig As CCommConfig, ByVal downloadImpianto As CDownloadImpianto)

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent
        m_DownloadImpianto = downloadImpianto
        m_Connect = New CModbusConnect(commConfig)
    End Sub

    Private Sub FViewVariable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = My.Resources.ManualDownloadIco
        Text = ResourcesString("ttViewInstrData")
        cmdClose.Text = ResourcesString("tfCloseButton")
    End Sub

    ''' <summary>
    ''' Builds the pages, opens the line with the address and baud rate of the first group (as the
    ''' plant download does), reads each group's firmware word and starts the cyclic read.
    ''' </summary>
    Private Sub FViewVariable_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            Dim ids As Integer() = If(m_DownloadImpianto.SelectGruppo = eSelGruppoDownload.Impianto, FGestioneImpianti.ListaGruppi(m_DownloadImpianto.IDImpianto), New Integer() {m_DownloadImpianto.IDGruppo})
            For i As Integer = 0 To ids.Length - 1
                m_Pagine.Add(New CPaginaGruppo(New CGruppoMasterVariable(ids(i), i), tabGruppi))
            Next
            If m_Pagine.Count = 0 Then Exit Sub

            Dim primo As CGruppoMasterVariable = m_Pagine(0).Gruppo
            m_Connect.CommConfig.SelNetworkAdd = eNetworkAdd.Manual
            m_Connect.CommConfig.NetworkAdd = primo.GruppoMaster.RealNetworkAdd
            m_Connect.CommConfig.BaudRate = m_Connect.CommConfig.ListValidBaudRate(primo.VmuMMainParameter.BaudRate)
            Select Case m_Connect.OpenConnection()
                Case ConnectStatus.OK
                Case ConnectStatus.Fail
                    lblStatus.Text = ResourcesString("tmErrorAutoDetect")
                    Exit Sub
                Case Else
                    lblStatus.Text = ResourcesString("tmErrorOpenRs232")
                    Exit Sub
            End Select

            For Each p As CPaginaGruppo In m_Pagine
                Dim fw(1) As Byte
                If m_Connect.ReadMemory(p.Gruppo.GruppoMaster.RealNetworkAdd, &H400S, 1S, fw) Then
                    p.Gruppo.VersionLetterFirmware = fw(1)
                    p.Gruppo.RevisionNumberFirmware = fw(0)
                End If
            Next
            tmrRead_Tick(tmrRead, EventArgs.Empty)
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            Trace.WriteLine(ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' One read of the variable block per group. A failed read clears the group's values (the
    ''' block is filled with the not-present markers) and is shown on the status line.
    ''' </summary>
    Private Sub tmrRead_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrRead.Tick
        tmrRead.Enabled = False
        m_InLettura = True
        Dim esito As String = Now.ToLongTimeString
        For Each p As CPaginaGruppo In m_Pagine
            Dim ab(NUM_WORD_VARIABLE * 2 - 1) As Byte
            If m_Connect.ReadMemory(p.Gruppo.GruppoMaster.RealNetworkAdd, ADDRESS_VARIABLE, NUM_WORD_VARIABLE, ab) = False Then
                If m_PendingFormClosing Then Exit For
                esito = ResourcesString("tmErrorTimeOut")
                p.Gruppo.AzzeraVariableMemory(ab)
            End If
            p.Gruppo.ProcessDataVariable(ab)
            p.Aggiorna()
        Next
        m_InLettura = False
        If m_PendingFormClosing Then
            Close()
        Else
            lblStatus.Text = esito
            tmrRead.Enabled = True
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub FViewVariable_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        tmrRead.Enabled = False
        If m_InLettura Then
            ' The tick in progress closes the form once its read has been cancelled.
            m_PendingFormClosing = True
            m_Connect.CancelTxRx()
            e.Cancel = True
            Exit Sub
        End If
        m_Connect.CloseConnection()
    End Sub

    ''' <summary>
    ''' The controls of one group's page: VMU-M labels (no control exists for the VMU-M), the VMU-P
    ''' panel when the group has one, the 16 module rows and the totals row.
    ''' </summary>
    Private Class CPaginaGruppo
        Public ReadOnly Gruppo As CGruppoMasterVariable
        Private m_Pagina As TabPage
        Private m_FrameVMU_M As GroupBox
        Private m_LedVMU_M As LedBar
        Private m_ValoriVMU_M(3) As LabelExEos
        Private m_VMU_P As ViewVariableVMU_P
        Private m_Righe(CVmuXModule.MAX_MODULE) As ViewVariableVMU_X

        Public Sub New(ByVal gmv As CGruppoMasterVariable, ByVal tab As TabControl)
            Gruppo = gmv
            m_Pagina = New TabPage(gmv.GruppoMaster.NomeGruppo)
            tab.TabPages.Add(m_Pagina)

            m_FrameVMU_M = New GroupBox With {.Location = New Point(6, 4), .Size = New Size(1015, 72)}
            m_Pagina.Controls.Add(m_FrameVMU_M)
            Dim v As CVMU_MVariable = gmv.VMU_MVariable
            Dim captions() As String
            If gmv.FunctInputChannel = 0 Then
                captions = New String() {v.CaptionDigInput, "", ResourcesString("TabPageBOSEfficiency"), ResourcesString("tmEnergiaAC")}
            Else
                captions = New String() {v.CaptionTempCh1, v.CaptionTempCh2, ResourcesString("TabPageBOSEfficiency"), ResourcesString("tmEnergiaAC")}
            End If
            AddLabel(v.CaptionErrorStatus, 8, 20)
            m_LedVMU_M = New LedBar With {.TotalLed = 8, .Location = New Point(150, 18), .Size = New Size(185, 20)}
            m_FrameVMU_M.Controls.Add(m_LedVMU_M)
            For i As Integer = 0 To 3
                Dim x As Integer = 360 + (i Mod 2) * 330
                Dim y As Integer = 20 + (i \ 2) * 26
                AddLabel(captions(i), x, y)
                m_ValoriVMU_M(i) = New LabelExEos With {.Location = New Point(x + 190, y - 2), .Size = New Size(120, 20), .BorderStyle = BorderStyle.FixedSingle, .TextAlign = ContentAlignment.MiddleCenter, .Visible = captions(i) <> ""}
                m_FrameVMU_M.Controls.Add(m_ValoriVMU_M(i))
            Next

            Dim y0 As Integer = 82
            If gmv.VMU_PVariable.ModulePos <> -1 Then
                m_VMU_P = New ViewVariableVMU_P With {.Location = New Point(6, y0)}
                m_VMU_P.Caption = gmv.VMU_PVariable.Caption
                m_VMU_P.CaptionErrorStatus = gmv.VMU_PVariable.CaptionErrorStatus
                m_VMU_P.CaptionTempModulePV = gmv.VMU_PVariable.CaptionTempModulePV
                m_VMU_P.CaptionTempAir = gmv.VMU_PVariable.CaptionTempAir
                m_VMU_P.CaptionSolarIrradiation = gmv.VMU_PVariable.CaptionSolarIrradiation
                m_VMU_P.CaptionWindSpeed = gmv.VMU_PVariable.CaptionWindSpeed
                m_Pagina.Controls.Add(m_VMU_P)
                y0 += 100
            End If
            For r As Integer = 0 To CVmuXModule.MAX_MODULE
                m_Righe(r) = New ViewVariableVMU_X With {.Location = New Point(6, y0 + r * 20)}
                ' The last row holds the group totals and stays unbound.
                If r < CVmuXModule.MAX_MODULE Then m_Righe(r).SetModuleTypeAndModulePos(gmv(r).ModuleType, gmv(r).ModulePos)
                m_Pagina.Controls.Add(m_Righe(r))
            Next
            Aggiorna()
        End Sub

        Private Sub AddLabel(ByVal text As String, ByVal x As Integer, ByVal y As Integer)
            m_FrameVMU_M.Controls.Add(New Label With {.Text = text, .Location = New Point(x, y), .AutoSize = True})
        End Sub

        ''' <summary>
        ''' Copies the decoded texts and error bits of the group into the page.
        ''' </summary>
        Public Sub Aggiorna()
            Dim v As CVMU_MVariable = Gruppo.VMU_MVariable
            m_FrameVMU_M.Text = v.Caption & "  " & Gruppo.FirmwareVersion
            m_LedVMU_M.LedStatus = v.ErrorBit
            If Gruppo.FunctInputChannel = 0 Then
                m_ValoriVMU_M(0).TextEx = v.TextDigInput
            Else
                m_ValoriVMU_M(0).TextEx = v.TextTempCh1
                m_ValoriVMU_M(1).TextEx = v.TextTempCh2
            End If
            m_ValoriVMU_M(2).TextEx = v.TextBOSEfficiency
            m_ValoriVMU_M(3).TextEx = v.TextACEnergyValue

            If m_VMU_P IsNot Nothing Then
                Dim p As CVMU_PVariable = Gruppo.VMU_PVariable
                m_VMU_P.LedStatus = p.ErrorBit
                m_VMU_P.TempModulePV = p.TextTempModulePV
                m_VMU_P.TempAir = p.TextTempAir
                m_VMU_P.SolarIrradiation = p.TextSolarIrradiation
                m_VMU_P.WindSpeed = p.TextWindSpeed
            End If

            For r As Integer = 0 To CVmuXModule.MAX_MODULE - 1
                For c As Integer = 0 To 7
                    m_Righe(r).TextCol(c) = If(Gruppo(r)(c), "")
                Next
                m_Righe(r).LedStatus = Gruppo(r).ErrorBit
            Next
            For c As Integer = 0 To 7
                m_Righe(CVmuXModule.MAX_MODULE).TextCol(c) = Gruppo.TextCol(c)
            Next
        End Sub
    End Class

End Class
