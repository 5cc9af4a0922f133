Public Class FLogin

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Icon = My.Resources.NewImpiantoIco
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public ReadOnly Property Password() As Int16
        Get
            ' The designer caps the value at 9999, so it always fits Int16.
            Password = CType(m_Password.Value, Int16)
        End Get

    End Property

End Class
