''' <summary>
''' Serves as the base form for wizard steps and simple dialogs: it localizes button captions,
''' switches between the wizard button bar and OK/Cancel, wires F1 help across nested controls, and
''' records which button closed the form. On Load, captions are set, the form type is applied and
''' the form may be repositioned. On Shown, derived code fills the controls with ShortCutToEnd
''' changes locked out, then the navigation buttons are enabled. A button click records ButtonRet,
''' validates, pulls control data and closes. The shortcut flag, help path and desktop location are
''' Shared, so every instance sees the same values.
''' </summary>
Public Class FWizardBase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The form type is only stored here; the button layout changes when OnLoad reassigns FormType.
    ''' </summary>
    Public Sub New(ByVal ft As EFormType)
        MyClass.New()
        m_FormType = ft
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub

    ''' <summary>
    ''' ControlAdded fires only for direct children, so the recursive helper is needed for controls
    ''' inside containers.
    ''' </summary>
    Private Sub FWizardBase_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles Me.ControlAdded
        'Corregge il problema relativo alla non gestione del metodo help quando i controlli inseriti sono containers
        AddHandlerHelpRequested(e.Control)
    End Sub

    Private Sub FWizardBase_ControlRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles Me.ControlRemoved
        'Corregge il problema relativo alla non gestione del metodo help quando i controlli inseriti sono containers
        RemoveHandlerHelpRequested(e.Control)
    End Sub

    ''' <summary>
    ''' Walks the whole subtree depth first, so every control gets the handler, containers included.
    ''' An unhandled HelpRequested bubbles to the parent, and the parent's handler then sees Handled
    ''' already set.
    ''' </summary>
    Private Sub AddHandlerHelpRequested(ByVal ctrls As System.Windows.Forms.Control)
        Dim ctrl As System.Windows.Forms.Control
        If ctrls.Controls.Count = 0 Then
            AddHandler ctrls.HelpRequested, New System.Windows.Forms.HelpEventHandler(AddressOf ManageHelpRequested)
        Else
            For Each ctrl In ctrls.Controls()
                AddHandlerHelpRequested(ctrl)
            Next
            AddHandler ctrls.HelpRequested, New System.Windows.Forms.HelpEventHandler(AddressOf ManageHelpRequested)
        End If
    End Sub

    ''' <summary>
    ''' A new delegate to the same method on the same instance matches the one added, so the
    ''' handlers attached above are detached.
    ''' </summary>
    Private Sub RemoveHandlerHelpRequested(ByVal ctrls As System.Windows.Forms.Control)
        Dim ctrl As System.Windows.Forms.Control
        If ctrls.Controls.Count = 0 Then
            RemoveHandler ctrls.HelpRequested, New System.Windows.Forms.HelpEventHandler(AddressOf ManageHelpRequested)
        Else
            For Each ctrl In ctrls.Controls()
                RemoveHandlerHelpRequested(ctrl)
            Next
            RemoveHandler ctrls.HelpRequested, New System.Windows.Forms.HelpEventHandler(AddressOf ManageHelpRequested)
        End If
    End Sub
    ''' <summary>
    ''' Fixed captions come first, then LoadControlCaption localizes the remaining controls, and
    ''' OnLoad applies type and position last.
    ''' </summary>
    Private Sub FWizardBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cmdEnd.Text = CTortalorClassGlobal.ResourcesString("tfEndButton")
        cmdNext.Text = CTortalorClassGlobal.ResourcesString("tfNextButton")
        cmdBack.Text = CTortalorClassGlobal.ResourcesString("tfBackButton")
        cmdCancel.Text = CTortalorClassGlobal.ResourcesString("tfCancelButton")
        cmdDialogCancel.Text = CTortalorClassGlobal.ResourcesString("tfCancelButton")
        cmdDialogOK.Text = CTortalorClassGlobal.ResourcesString("tfOKButton")
        'Carica i testi dei controlli
        CTortalorClassGlobal.LoadControlCaption(Me)

        ' This Overloads OnLoad(sender, e) is separate from Form.OnLoad(EventArgs), so calling it
        ' does not raise Load again.
        OnLoad(sender, e)
    End Sub
    Protected Overloads Sub OnLoad(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Reassigning runs the FormType setter, which shows the matching buttons and sets
        ' AcceptButton/CancelButton.
        FormType = m_FormType
        ' (-1, -1) means no stored position. Otherwise the stored point becomes the form's
        ' bottom-left corner: with (100, 500) and Height 300 the form is placed at (100, 200).
        If Not m_PointDesktopLocation.X = -1 And Not m_PointDesktopLocation.Y = -1 Then
            Me.DesktopLocation = New Point(m_PointDesktopLocation.X, m_PointDesktopLocation.Y - Me.Height)
        End If
    End Sub

    Private Sub FWizardBase_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        OnShown(sender, e)

        ' The lock makes ShortCutToEnd assignments made during SetControlData be ignored.
        ' SetWizardButtons then runs once with the controls already filled.
        m_LockSetPropertyShortCutToEnd = True
        SetControlData()
        m_LockSetPropertyShortCutToEnd = False
        SetWizardButtons()
    End Sub
    Protected Overloads Sub OnShown(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Resetting to Cancel makes a close that bypasses the buttons report Cancel.
        m_ButtonRet = EButtonRet.ButtonCancel
    End Sub

    ''' <summary>
    ''' Nothing happens when no help path is set, an earlier handler already handled the event, or
    ''' the file does not exist. A non-empty Tag on the sender picks the topic; otherwise the
    ''' form-wide KeyForHelp is used. Setting Handled stops enclosing containers from opening the
    ''' same help again.
    ''' </summary>
    Private Sub ManageHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs)
        Dim FilePath As String

        If m_HelpFilePath = "" Or hlpevent.Handled = True Then
            Exit Sub
        End If

        FilePath = m_HelpFilePath

        If My.Computer.FileSystem.FileExists(FilePath) Then
            If Not CType(sender, System.Windows.Forms.Control).Tag Is Nothing Then
                If Not CType(sender, System.Windows.Forms.Control).Tag.ToString = "" Then
                    System.Windows.Forms.Help.ShowHelp(Me, FilePath, System.Windows.Forms.HelpNavigator.Topic, CType(sender, System.Windows.Forms.Control).Tag)
                    hlpevent.Handled = True
                ElseIf Not KeyForHelp = "" Then
                    System.Windows.Forms.Help.ShowHelp(Me, FilePath, System.Windows.Forms.HelpNavigator.Topic, KeyForHelp)
                    hlpevent.Handled = True
                End If
            ElseIf Not KeyForHelp = "" Then
                System.Windows.Forms.Help.ShowHelp(Me, FilePath, System.Windows.Forms.HelpNavigator.Topic, KeyForHelp)
                hlpevent.Handled = True
            End If
        End If
    End Sub
    'Metodo da chiamare per impostare i dati contenuti in m_LocalData all'interno dei controlli
    Protected Overridable Sub SetLocalData(ByVal value As CDataWizardBase)
    End Sub

    Public Overridable Sub GetControlData()
    End Sub

    Public Overridable Sub SetControlData()
    End Sub

    Protected Overridable Function KeyForHelp() As String
        ' For a form named FStep1 the default topic is "FStep1.htm"; derived forms may override
        ' it.
        KeyForHelp = Name & ".htm"
    End Function

#Region "Variabili private"
    Private m_ButtonRet As EButtonRet = EButtonRet.ButtonCancel
    Private m_bFirstTab As Boolean = False
    Private m_bLastTab As Boolean = False
    Private m_FormType As EFormType = EFormType.ftWizard
    Private m_LocalData As CDataWizardBase = Nothing
    ''' <summary>
    ''' Shared, so one step's shortcut setting carries into every later wizard form.
    ''' </summary>
    Private Shared m_ShortCutToEnd As Boolean
    Private Shared m_LockSetPropertyShortCutToEnd As Boolean
    Private Shared m_HelpFilePath As String
    ''' <summary>
    ''' Starts at the (-1, -1) sentinel that OnLoad checks.
    ''' </summary>
    Private Shared m_PointDesktopLocation As Point = New Point(-1, -1)
#End Region
    Public Shared ReadOnly Property PointDesktopLocation() As Point
        Get
            Return m_PointDesktopLocation
        End Get
    End Property
    Public Shared Property HelpFilePath() As String
        Get
            Return m_HelpFilePath
        End Get
        Set(ByVal value As String)
            m_HelpFilePath = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning pushes the data into the controls at once through the overridable SetLocalData.
    ''' </summary>
    Public Property LocalData() As CDataWizardBase
        Get
            Return m_LocalData
        End Get
        Set(ByVal value As CDataWizardBase)
            m_LocalData = value
            'Chiamo il metodo per impostare i dati contenuti in m_LocalData all'interno della finestra
            SetLocalData(m_LocalData)
        End Set
    End Property
    ''' <summary>
    ''' cmdEnd normally needs both the shortcut flag and EnableNextOkEnd. On the last tab it follows
    ''' EnableNextOkEnd alone. If FirstTab and LastTab are both true, the first-tab branch wins.
    ''' </summary>
    Private Sub SetWizardButtons()
        cmdEnd.Enabled = m_ShortCutToEnd And EnableNextOkEnd()
        If m_bFirstTab Then
            cmdBack.Enabled = False
            cmdNext.Enabled = EnableNextOkEnd()
        ElseIf m_bLastTab Then
            cmdEnd.Enabled = EnableNextOkEnd()
            cmdBack.Enabled = True
            cmdNext.Enabled = False
        Else
            cmdBack.Enabled = True
            cmdNext.Enabled = EnableNextOkEnd()
        End If

    End Sub
    ''' <summary>
    ''' Dialog mode hides the pbCommand panel and binds Enter/Esc to OK/Cancel. Wizard mode binds
    ''' Enter to Next and Esc to the wizard Cancel.
    ''' </summary>
    Public Property FormType() As EFormType
        Get
            Return m_FormType
        End Get
        Set(ByVal value As EFormType)
            m_FormType = value
            If value = EFormType.ftDialog Then
                pbCommand.Visible = False
                cmdDialogOK.Visible = True
                cmdDialogCancel.Visible = True
                Me.AcceptButton = cmdDialogOK
                Me.CancelButton = cmdDialogCancel
            Else
                cmdDialogOK.Visible = False
                cmdDialogCancel.Visible = False
                pbCommand.Visible = True
                Me.CancelButton = cmdCancel
                Me.AcceptButton = cmdNext
            End If
        End Set
    End Property
    Public Property FirstTab() As Boolean
        Get
            Return m_bFirstTab
        End Get
        Set(ByVal Value As Boolean)
            m_bFirstTab = Value
        End Set
    End Property
    Public Property LastTab() As Boolean
        Get
            Return m_bLastTab
        End Get
        Set(ByVal Value As Boolean)
            m_bLastTab = Value
        End Set
    End Property
    Public ReadOnly Property ButtonRet() As EButtonRet
        Get
            Return m_ButtonRet
        End Get
    End Property
    Public Property ShortCutToEnd() As Boolean
        Get
            Return m_ShortCutToEnd
        End Get
        Set(ByVal Value As Boolean)
            ' While the lock is set, the assignment is dropped, not deferred, and the buttons are
            ' not refreshed.
            If Not m_LockSetPropertyShortCutToEnd Then
                m_ShortCutToEnd = Value
                SetWizardButtons()
            End If
        End Set
    End Property
    Private Sub cmd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDialogCancel.Click, cmdDialogOK.Click, cmdBack.Click, cmdCancel.Click, cmdEnd.Click, cmdNext.Click
        OnCmdClick(sender, e)
    End Sub
    ''' <summary>
    ''' Buttons are identified by Name, so renaming one changes its behavior. Cancel buttons close
    ''' at once, without validation or GetControlData. Other buttons set ButtonRet first; if
    ''' ValidateData fails, the form stays open.
    ''' </summary>
    Protected Overridable Sub OnCmdClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Ctrl As Control = CType(sender, Control)
        If Ctrl.Name = "cmdCancel" Or Ctrl.Name = "cmdDialogCancel" Then
            m_ButtonRet = EButtonRet.ButtonCancel
        Else
            Select Case Ctrl.Name
                Case "cmdEnd", "cmdDialogOK"
                    m_ButtonRet = EButtonRet.ButtonOk
                Case "cmdNext"
                    m_ButtonRet = EButtonRet.ButtonNext
                Case "cmdBack"
                    m_ButtonRet = EButtonRet.ButtonBack
            End Select
            If ValidateData() = False Then
                Exit Sub
            End If
            GetControlData()
        End If
        Me.Close()
    End Sub
    'Questa funzione è supperata nella classe derivata e richiamata automaticamente dalla classe da cui derivo
    Protected Overridable Function ValidateData() As Boolean
        ' The default accepts everything, so forms that do not override it close on any button.
        Return True
    End Function

    Protected Overridable Function EnableNextOkEnd() As Boolean
        ' Overrides can return False to disable Next, End or OK until the step's input is
        ' complete.
        Return True
    End Function
    ''' <summary>
    ''' Keeps the buttons right-aligned. With a panel width of 500 and cmdEnd 75 wide, cmdEnd.X =
    ''' 416, cmdNext.X = 296 and cmdBack.X = 196.
    ''' </summary>
    Private Sub pbCommand_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbCommand.SizeChanged
        cmdEnd.Location = New System.Drawing.Point(pbCommand.Size.Width - 9 - cmdEnd.Size.Width, cmdEnd.Location.Y)
        cmdNext.Location = New System.Drawing.Point(cmdEnd.Location.X - 120, cmdNext.Location.Y)
        cmdBack.Location = New System.Drawing.Point(cmdNext.Location.X - 100, cmdBack.Location.Y)
    End Sub
End Class
