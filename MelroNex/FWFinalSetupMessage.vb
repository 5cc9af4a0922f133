''' <summary>
''' Shows the final setup title, picked by the action passed to the constructor, over an instruction
''' image whose background colour is made transparent.
''' </summary>
Public Class FWFinalSetupMessage
    Private m_Action As EnumVarie.eAction = EnumVarie.eAction.NewEditGruppo
    Friend Sub New(ByVal action As EnumVarie.eAction)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.m_Action = action
    End Sub
    Private Sub FWFinalSetupMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any action other than NewEditGruppo gets the communication title.
        If Me.m_Action = EnumVarie.eAction.NewEditGruppo Then
            Me.lblTitle.Text = MelroNex.CTortalorClassGlobal.ResourcesString("tmCaptionEndSetupMessage")
        Else
            Me.lblTitle.Text = MelroNex.CTortalorClassGlobal.ResourcesString("tmCaptionEndSetupComunication")
        End If

        Dim bm As Bitmap
        bm = My.Resources.ImmagineInstr
        ' The colour of the top-left pixel is treated as the background.
        bm.MakeTransparent(bm.GetPixel(0, 0))
        pbInstr.Image = bm
    End Sub
End Class
