<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewVariableVMU_P
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.frmVMU_P = New System.Windows.Forms.GroupBox
        Me.lblWindSpeed = New MelroNex.LabelExEos
        Me.lblCaptionWindSpeed = New System.Windows.Forms.Label
        Me.lblSolarIrradiation = New MelroNex.LabelExEos
        Me.lblTempAir = New MelroNex.LabelExEos
        Me.m_LedStatus = New MelroNex.LedBar
        Me.lblCaptionSolarIrradiation = New System.Windows.Forms.Label
        Me.lblCaptionTempAir = New System.Windows.Forms.Label
        Me.lblCaptionTempModulePV = New System.Windows.Forms.Label
        Me.lblCaptionErrorStatus = New System.Windows.Forms.Label
        Me.lblTempModulePV = New MelroNex.LabelExEos
        Me.frmVMU_P.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmVMU_P
        '
        Me.frmVMU_P.Controls.Add(Me.lblWindSpeed)
        Me.frmVMU_P.Controls.Add(Me.lblCaptionWindSpeed)
        Me.frmVMU_P.Controls.Add(Me.lblSolarIrradiation)
        Me.frmVMU_P.Controls.Add(Me.lblTempAir)
        Me.frmVMU_P.Controls.Add(Me.m_LedStatus)
        Me.frmVMU_P.Controls.Add(Me.lblCaptionSolarIrradiation)
        Me.frmVMU_P.Controls.Add(Me.lblCaptionTempAir)
        Me.frmVMU_P.Controls.Add(Me.lblCaptionTempModulePV)
        Me.frmVMU_P.Controls.Add(Me.lblCaptionErrorStatus)
        Me.frmVMU_P.Controls.Add(Me.lblTempModulePV)
        Me.frmVMU_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmVMU_P.Location = New System.Drawing.Point(0, 0)
        Me.frmVMU_P.Name = "frmVMU_P"
        Me.frmVMU_P.Size = New System.Drawing.Size(646, 96)
        Me.frmVMU_P.TabIndex = 0
        Me.frmVMU_P.TabStop = False
        Me.frmVMU_P.Text = "VMU-P (Pos. {0})"
        '
        'lblWindSpeed
        '
        Me.lblWindSpeed.BackColorDefault = System.Drawing.SystemColors.Control
        Me.lblWindSpeed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWindSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWindSpeed.ForeColorDefault = System.Drawing.SystemColors.ControlText
        Me.lblWindSpeed.Location = New System.Drawing.Point(508, 69)
        Me.lblWindSpeed.Name = "lblWindSpeed"
        Me.lblWindSpeed.Size = New System.Drawing.Size(119, 21)
        Me.lblWindSpeed.TabIndex = 12
        Me.lblWindSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWindSpeed.TextEx = ""
        '
        'lblCaptionWindSpeed
        '
        Me.lblCaptionWindSpeed.AutoSize = True
        Me.lblCaptionWindSpeed.Location = New System.Drawing.Point(314, 71)
        Me.lblCaptionWindSpeed.Name = "lblCaptionWindSpeed"
        Me.lblCaptionWindSpeed.Size = New System.Drawing.Size(137, 16)
        Me.lblCaptionWindSpeed.TabIndex = 11
        Me.lblCaptionWindSpeed.Text = "Velocità del vento:"
        '
        'lblSolarIrradiation
        '
        Me.lblSolarIrradiation.BackColorDefault = System.Drawing.SystemColors.Control
        Me.lblSolarIrradiation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSolarIrradiation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSolarIrradiation.ForeColorDefault = System.Drawing.SystemColors.ControlText
        Me.lblSolarIrradiation.Location = New System.Drawing.Point(508, 45)
        Me.lblSolarIrradiation.Name = "lblSolarIrradiation"
        Me.lblSolarIrradiation.Size = New System.Drawing.Size(119, 21)
        Me.lblSolarIrradiation.TabIndex = 9
        Me.lblSolarIrradiation.Text = "8.888 kW/m2"
        Me.lblSolarIrradiation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSolarIrradiation.TextEx = "8.888 kW/m2"
        '
        'lblTempAir
        '
        Me.lblTempAir.BackColorDefault = System.Drawing.SystemColors.Control
        Me.lblTempAir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTempAir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempAir.ForeColorDefault = System.Drawing.SystemColors.ControlText
        Me.lblTempAir.Location = New System.Drawing.Point(204, 69)
        Me.lblTempAir.Name = "lblTempAir"
        Me.lblTempAir.Size = New System.Drawing.Size(82, 21)
        Me.lblTempAir.TabIndex = 8
        Me.lblTempAir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTempAir.TextEx = ""
        '
        'm_LedStatus
        '
        Me.m_LedStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.m_LedStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_LedStatus.LedStatus = 0
        Me.m_LedStatus.Location = New System.Drawing.Point(161, 18)
        Me.m_LedStatus.Margin = New System.Windows.Forms.Padding(4)
        Me.m_LedStatus.Name = "m_LedStatus"
        Me.m_LedStatus.Size = New System.Drawing.Size(185, 24)
        Me.m_LedStatus.TabIndex = 4
        Me.m_LedStatus.TotalLed = 7
        '
        'lblCaptionSolarIrradiation
        '
        Me.lblCaptionSolarIrradiation.AutoSize = True
        Me.lblCaptionSolarIrradiation.Location = New System.Drawing.Point(314, 47)
        Me.lblCaptionSolarIrradiation.Name = "lblCaptionSolarIrradiation"
        Me.lblCaptionSolarIrradiation.Size = New System.Drawing.Size(156, 16)
        Me.lblCaptionSolarIrradiation.TabIndex = 3
        Me.lblCaptionSolarIrradiation.Text = "Irraggiamento solare:"
        '
        'lblCaptionTempAir
        '
        Me.lblCaptionTempAir.AutoSize = True
        Me.lblCaptionTempAir.Location = New System.Drawing.Point(8, 74)
        Me.lblCaptionTempAir.Name = "lblCaptionTempAir"
        Me.lblCaptionTempAir.Size = New System.Drawing.Size(115, 16)
        Me.lblCaptionTempAir.TabIndex = 2
        Me.lblCaptionTempAir.Text = "Temp. canale 2"
        '
        'lblCaptionTempModulePV
        '
        Me.lblCaptionTempModulePV.AutoSize = True
        Me.lblCaptionTempModulePV.Location = New System.Drawing.Point(8, 50)
        Me.lblCaptionTempModulePV.Name = "lblCaptionTempModulePV"
        Me.lblCaptionTempModulePV.Size = New System.Drawing.Size(119, 16)
        Me.lblCaptionTempModulePV.TabIndex = 1
        Me.lblCaptionTempModulePV.Text = "Temp. canale 1:"
        '
        'lblCaptionErrorStatus
        '
        Me.lblCaptionErrorStatus.AutoSize = True
        Me.lblCaptionErrorStatus.Location = New System.Drawing.Point(9, 26)
        Me.lblCaptionErrorStatus.Name = "lblCaptionErrorStatus"
        Me.lblCaptionErrorStatus.Size = New System.Drawing.Size(94, 16)
        Me.lblCaptionErrorStatus.TabIndex = 0
        Me.lblCaptionErrorStatus.Text = "Stato errore:"
        '
        'lblTempModulePV
        '
        Me.lblTempModulePV.BackColorDefault = System.Drawing.SystemColors.Control
        Me.lblTempModulePV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTempModulePV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempModulePV.ForeColorDefault = System.Drawing.SystemColors.ControlText
        Me.lblTempModulePV.Location = New System.Drawing.Point(204, 45)
        Me.lblTempModulePV.Name = "lblTempModulePV"
        Me.lblTempModulePV.Size = New System.Drawing.Size(82, 21)
        Me.lblTempModulePV.TabIndex = 10
        Me.lblTempModulePV.Text = "88.88 °C"
        Me.lblTempModulePV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTempModulePV.TextEx = "88.88 °C"
        '
        'ViewVariableVMU_P
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.frmVMU_P)
        Me.Name = "ViewVariableVMU_P"
        Me.Size = New System.Drawing.Size(691, 150)
        Me.frmVMU_P.ResumeLayout(False)
        Me.frmVMU_P.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmVMU_P As System.Windows.Forms.GroupBox
    Friend WithEvents lblCaptionSolarIrradiation As System.Windows.Forms.Label
    Friend WithEvents lblCaptionTempAir As System.Windows.Forms.Label
    Friend WithEvents lblCaptionTempModulePV As System.Windows.Forms.Label
    Friend WithEvents lblCaptionErrorStatus As System.Windows.Forms.Label
    Friend WithEvents m_LedStatus As MelroNex.LedBar
    Friend WithEvents lblTempAir As MelroNex.LabelExEos
    Friend WithEvents lblSolarIrradiation As MelroNex.LabelExEos
    Friend WithEvents lblTempModulePV As MelroNex.LabelExEos
    Friend WithEvents lblWindSpeed As MelroNex.LabelExEos
    Friend WithEvents lblCaptionWindSpeed As System.Windows.Forms.Label

End Class
