' Shows a panel of labelled readings (error status, module temperature, air temperature, solar
' irradiation, wind speed) through string properties, plus an integer LedStatus and a Caption, all
' passed on to child controls. Caption properties write a label's Text directly. Reading
' properties write through TextEx but read back Text. The constructor sets up m_LedStatus only
' after InitializeComponent, and every resize snaps the control to frmVMU_P's size.
Imports System.Resources

Public Class ViewVariableVMU_P

#Region " Codice generato da Progettazione Windows Form "

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent
        m_LedStatus(0) = "A"
        m_LedStatus(1) = "B"
        m_LedStatus(2) = "E"
        m_LedStatus(3) = "F"
        m_LedStatus(4) = "G"
        m_LedStatus(5) = "H"
        m_LedStatus(6) = "K"

    End Sub

    Private Sub ViewVariableVMU_M_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Whatever causes the resize, the size is set straight back to frmVMU_P's, so a caller
        ' cannot give this control a different outer size.
        Me.Size = frmVMU_P.Size

    End Sub

#End Region
    Public Property LedStatus() As Integer
        Get
            ' The integer goes straight to m_LedStatus with no range check here, so m_LedStatus
            ' alone decides which values are accepted.
            Return m_LedStatus.LedStatus
        End Get
        Set(ByVal Value As Integer)
            m_LedStatus.LedStatus = Value

        End Set
    End Property
    Public Property Caption() As String
        Get
            ' The caption is stored on frmVMU_P, not on this control.
            Return frmVMU_P.Text
        End Get
        Set(ByVal Value As String)
            frmVMU_P.Text = Value
        End Set
    End Property
    Public Property CaptionErrorStatus() As String
        Get
            Return lblCaptionErrorStatus.Text
        End Get
        Set(ByVal Value As String)
            lblCaptionErrorStatus.Text = Value
        End Set
    End Property
    Public Property CaptionTempModulePV() As String
        Get
            Return lblCaptionTempModulePV.Text
        End Get
        Set(ByVal Value As String)
            lblCaptionTempModulePV.Text = Value
        End Set
    End Property
    Public Property TempModulePV() As String
        Get
            Return lblTempModulePV.Text
        End Get
        Set(ByVal Value As String)
            ' The value is written through TextEx but read back through Text, so the getter
            ' returns what the label shows, which need not equal the string passed in.
            lblTempModulePV.TextEx = Value
        End Set
    End Property
    Public Property CaptionTempAir() As String
        Get
            Return lblCaptionTempAir.Text
        End Get
        Set(ByVal Value As String)
            lblCaptionTempAir.Text = Value
        End Set
    End Property
    Public Property TempAir() As String
        Get
            Return lblTempAir.Text
        End Get
        Set(ByVal Value As String)
            lblTempAir.TextEx = Value
        End Set
    End Property

    Public Property CaptionSolarIrradiation() As String
        Get
            Return lblCaptionSolarIrradiation.Text
        End Get
        Set(ByVal Value As String)
            lblCaptionSolarIrradiation.Text = Value
        End Set
    End Property
    Public Property SolarIrradiation() As String
        Get
            Return lblSolarIrradiation.Text
        End Get
        Set(ByVal Value As String)
            lblSolarIrradiation.TextEx = Value
        End Set
    End Property
    Public Property CaptionWindSpeed() As String
        Get
            Return lblCaptionWindSpeed.Text
        End Get
        Set(ByVal Value As String)
            lblCaptionWindSpeed.Text = Value
        End Set
    End Property
    Public Property WindSpeed() As String
        Get
            Return lblWindSpeed.Text
        End Get
        Set(ByVal Value As String)
            ' Like the other readings, this setter uses TextEx while the getter reads Text.
            lblWindSpeed.TextEx = Value
        End Set
    End Property
End Class
