Imports System.ComponentModel

''' <summary>
''' One table row: cells 0 to 7 are coloured by module type, and on module rows the LedBar takes the
''' place of cell 7.
''' </summary>
Public Class ViewVariableVMU_X

#Region "Membri..."

    ''' <summary>
    ''' Cells indexed 0 to 7, so column loops and TextCol can address them by number.
    ''' </summary>
    Private m_LabelExEos() As LabelExEos
    'indica il colore di background della riga (ESCLUSA la colonna con il titolo della riga) correntemente associata o da impostare (quando non è associata ad alcuna riga)
    Private m_BackColorRowVMU_S As Color = Color.FromName(KnownColor.Window.ToString)
    'indica il colore di background del titolo della tabella (ESCLUSA la prima riga) o di background della colonna del titolo della riga (ESCLUSA la prima cella) 
    'dei moduli VMU_S
    Private m_BackColorRowTitleVMU_S As Color = Color.FromName(KnownColor.Window.ToString)
    'indica il colore di background della riga (ESCLUSA la colonna con il titolo della riga) correntemente associata o da impostare (quando non è associata ad alcuna riga)
    Private m_BackColorRowVMU_O As Color = Color.FromName(KnownColor.Window.ToString)
    'indica il colore di background del titolo della tabella (ESCLUSA la prima riga) o di background della colonna del titolo della riga (ESCLUSA la prima cella) 
    'dei moduli VMU_O
    Private m_BackColorRowTitleVMU_O As Color = Color.FromName(KnownColor.Window.ToString)
    'posizione del modulo in catena
    Private m_ModulePos As Integer = -1
    'Tipo del modulo
    Private m_TypeRow As Integer = 0

#End Region


    Public Sub New()

        ' chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        ReDim m_LabelExEos(7)
        ' Filled only after InitializeComponent, because the label fields are Nothing before it
        ' runs.
        m_LabelExEos(0) = LabelExEos0
        m_LabelExEos(1) = LabelExEos1
        m_LabelExEos(2) = LabelExEos2
        m_LabelExEos(3) = LabelExEos3
        m_LabelExEos(4) = LabelExEos4
        m_LabelExEos(5) = LabelExEos5
        m_LabelExEos(6) = LabelExEos6
        m_LabelExEos(7) = LabelExEos7
    End Sub

    Private Sub ViewVariableVMU_X_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Any resize is overridden: width ends at the right edge of cell 7 and height is one cell,
        ' so the designer's 51 pixels become 20.
        Me.Size = New System.Drawing.Size(LabelExEos7.Left + LabelExEos7.Width, LabelExEos7.Height)
        ' LedBar sits exactly on cell 7, and SetColorTypeRow shows only one of the two.
        LedBar.Location = New System.Drawing.Point(LabelExEos7.Left, LabelExEos7.Top)
    End Sub

    <Category("Appearance")> _
    <Description("Imposta o legge se il font del controllo è o meno in grassetto")> _
    Public Property Bold() As Boolean
        Get
            Return Me.Font.Bold
        End Get
        Set(ByVal value As Boolean)
            ' Only the Bold bit changes; name, size and the other style bits are kept.
            Dim fs As FontStyle = Font.Style

            If value Then
                fs = (fs Or FontStyle.Bold)
            Else
                fs = fs And (Not FontStyle.Bold)
            End If
            Me.Font = New Font(Font.Name, Font.Size, fs)
        End Set
    End Property


#Region "Properties pubbliche..."


    ''' <summary>
    ''' Indica il colore di background della riga (ESCLUSA la colonna con il titolo della riga) 
    ''' correntemente associata o da impostare (quando viene passata la posizione del modulo)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property BackColorRowVMU_S() As System.Drawing.Color
        Get
            Return m_BackColorRowVMU_S
        End Get
        Set(ByVal value As System.Drawing.Color)
            m_BackColorRowVMU_S = value
            ' Every colour setter recolours at once, so a change shows without a new
            ' SetModuleTypeAndModulePos.
            SetColorTypeRow()
        End Set
    End Property

    ''' <summary>
    ''' Indica il colore di background del titolo della tabella (ESCLUSA la prima riga) 
    ''' o di background della colonna del titolo della riga (ESCLUSA la prima cella) dei moduli VMU_S
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Appearance")> _
    <Description("Indica il colore del titolo della tabella di un modulo VMU-S o il colore della prima colonna (titolo della riga) di un modulo VMU-S")> _
    Public Property BackColorRowTitleVMU_S() As System.Drawing.Color
        Get
            Return m_BackColorRowTitleVMU_S
        End Get
        Set(ByVal value As System.Drawing.Color)
            m_BackColorRowTitleVMU_S = value
            SetColorTypeRow()
        End Set
    End Property


    ''' <summary>
    ''' Indica il colore di background della riga (ESCLUSA la colonna con il titolo della riga) 
    ''' correntemente associata o da impostare (quando viene passata la posizione del modulo)
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Appearance")> _
    <Description("Indica il colore della cella dati di un modulo VMU-O")> _
    Public Property BackColorRowVMU_O() As System.Drawing.Color
        Get
            Return m_BackColorRowVMU_O
        End Get
        Set(ByVal value As System.Drawing.Color)
            m_BackColorRowVMU_O = value
            SetColorTypeRow()
        End Set
    End Property

    ''' <summary>
    ''' Indica il colore di background del titolo della tabella (ESCLUSA la prima riga) 
    ''' o di background della colonna del titolo della riga (ESCLUSA la prima cella) dei moduli VMU_O
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Appearance")> _
    <Description("Indica il colore del titolo della tabella di un modulo VMU-O o il colore della prima colonna (titolo della riga) di un modulo VMU-O")> _
    Public Property BackColorRowTitleVMU_O() As System.Drawing.Color
        Get
            Return m_BackColorRowTitleVMU_O
        End Get
        Set(ByVal value As System.Drawing.Color)
            m_BackColorRowTitleVMU_O = value
            SetColorTypeRow()
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Type and position are set together so the row is recoloured only once. Position -1 marks the
    ''' header row.
    ''' </summary>
    Public Sub SetModuleTypeAndModulePos(ByVal ModuleType As Integer, ByVal ModulePos As Integer)
        m_TypeRow = ModuleType
        m_ModulePos = ModulePos
        SetColorTypeRow()
    End Sub

    Public ReadOnly Property ModulePos() As Integer
        Get
            Return m_ModulePos
        End Get
    End Property

    Public ReadOnly Property TypeRow() As Integer
        Get
            Return m_TypeRow
        End Get
    End Property

#Region "Metodi e Properties dello stato dei led e della colonna1..."


    ''' <summary>
    ''' Default property, so row(i) reads or writes the text of LED i. The designer sets TotalLed to
    ''' 5, giving indexes 0 to 4.
    ''' </summary>
    Default Public Property TextLed(ByVal index As Integer) As String
        Get
            Return LedBar(index)
        End Get
        Set(ByVal value As String)
            LedBar(index) = value
        End Set
    End Property

    Public Property LedStatus() As Integer
        Get
            Return LedBar.LedStatus
        End Get
        Set(ByVal value As Integer)
            LedBar.LedStatus = value
        End Set
    End Property

    Public WriteOnly Property TextCol(ByVal indexCol As Integer) As String
        Set(ByVal value As String)
            ' Valid indexes are 0 to 7. Index 8 or above throws ArgumentException.
            If indexCol > m_LabelExEos.Count - 1 Then Throw New ArgumentException("Indice della colonna non compreso nell'intervallo")
            m_LabelExEos(indexCol).TextEx = value
        End Set
    End Property

    ''' <summary>
    ''' Column 0 takes the title colour and columns 1 to 7 the row colour. BackColorDefault is kept
    ''' equal to BackColor.
    ''' </summary>
    Private Sub SetColorTypeRow()
        LabelExEos0.BackColor = GetBackColorColonna0()
        LabelExEos0.BackColorDefault = LabelExEos0.BackColor
        Dim i As Integer
        'inizia dalla seconda cella
        For i = 1 To m_LabelExEos.Count - 1
            m_LabelExEos(i).BackColor = GetBackColorRow()
            m_LabelExEos(i).BackColorDefault = m_LabelExEos(i).BackColor
        Next

        ' Only an unbound row (NO_MODULE and position -1) shows cell 7. Every other row, header
        ' included, shows the LedBar instead.
        If m_TypeRow = CVmuXModule.ModuleType.NO_MODULE And m_ModulePos = -1 Then
            LedBar.Visible = False
            LabelExEos7.Visible = True
        Else
            LedBar.Visible = True
            LabelExEos7.Visible = False
            LedBar.BackColor = GetBackColorRow()
            ' LEDs 0, 1 and 4 are labelled on every module row. LEDs 2 and 3 are labelled only for
            ' VMU_S and are blanked otherwise.
            TextLed(0) = "A"
            TextLed(1) = "B"
            TextLed(4) = "K"
            If CVmuXModule.IsVMU_S(m_TypeRow) Then
                TextLed(2) = "C"
                TextLed(3) = "D"
            Else
                TextLed(2) = ""
                TextLed(3) = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Types that are neither VMU_S nor VMU_O fall back to the control's own BackColor.
    ''' </summary>
    Private Function GetBackColorColonna0() As Color
        If CVmuXModule.IsVMU_S(m_TypeRow) Then
            Return m_BackColorRowTitleVMU_S
        ElseIf CVmuXModule.IsVMU_O(m_TypeRow) Then
            Return m_BackColorRowTitleVMU_O
        Else : Return Me.BackColor
        End If
    End Function

    Private Function GetBackColorRow() As Color
        If CVmuXModule.IsVMU_S(m_TypeRow) Then
            'se la riga è l'intestazione restituisce il OptColorModuleHeader
            If m_ModulePos = -1 Then Return m_BackColorRowTitleVMU_S
            Return m_BackColorRowVMU_S
        ElseIf CVmuXModule.IsVMU_O(m_TypeRow) Then
            'se la riga è l'intestazione restituisce il OptColorModuleHeader
            If m_ModulePos = -1 Then Return m_BackColorRowTitleVMU_O
            Return m_BackColorRowVMU_O
        Else : Return Me.BackColor
        End If
    End Function


#End Region

End Class
