' Hides a main form into the notification area and brings it back. Execute hides the form from
' screen and taskbar, records its window state and shows the tray icon. Restore, reached from the
' tray menu item, an icon double-click or a direct call, reverses this and raises Restored. The
' flag ignores repeated Execute calls until Restore clears it.
Option Explicit On
Imports System.Windows.Forms


Public Class CSytemTray
    'per la gestione dell'icona in Tray con menu a comparsa
    Public Event Restored()
    Private WithEvents m_TrayMenu As New ContextMenu
    Private WithEvents m_TrayIcon As New NotifyIcon
    Private m_Form As Form
    ''' <summary>
    ''' Window state captured by Execute and reapplied by Restore; before any Execute it holds the
    ''' enum default, Normal.
    ''' </summary>
    Private m_PrecMainFormStatus As System.Windows.Forms.FormWindowState
    Private m_FormInTray As Boolean = False

    Sub New(ByVal mainForm As Form, ByVal testoMenuItem As String, ByVal iconText As String, ByVal icon As Icon)
        m_Form = mainForm

        m_TrayMenu.MenuItems.Add(testoMenuItem, AddressOf Restore)
        AddHandler m_TrayIcon.DoubleClick, AddressOf Restore
        With Me.m_TrayIcon
            .Visible = False

            If IsNothing(icon) Then
                .Icon = m_Form.Icon
            Else
                .Icon = icon
            End If
            .Text = iconText
            .ContextMenu = m_TrayMenu


        End With
    End Sub
    Public Sub Execute(ByVal iconText As String)
        If Not m_FormInTray Then
            m_FormInTray = True
            m_Form.ShowInTaskbar = False
            m_Form.Visible = False
            m_TrayIcon.Visible = True
            ' Read after the form is hidden, so a minimized form comes back minimized.
            m_PrecMainFormStatus = m_Form.WindowState
            m_TrayIcon.Text = iconText
        End If
    End Sub
    Public Sub Restore()
        m_Form.ShowInTaskbar = True
        m_FormInTray = False
        m_TrayIcon.Visible = False
        m_Form.Visible = True
        m_Form.WindowState = m_PrecMainFormStatus

        RaiseEvent Restored()
    End Sub
    ''' <summary>
    ''' Has the EventHandler signature so the menu item and DoubleClick can both reach the public
    ''' Restore.
    ''' </summary>
    Private Sub Restore(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Restore()
    End Sub
    Public Property Icon() As Icon
        Get
            Return Me.m_TrayIcon.Icon
        End Get
        Set(ByVal Value As Icon)
            Me.m_TrayIcon.Icon = Value
        End Set
    End Property
    Public Property IconText() As String
        Get
            Return Me.m_TrayIcon.Text
        End Get
        Set(ByVal Value As String)
            Me.m_TrayIcon.Text = Value
        End Set
    End Property

End Class
