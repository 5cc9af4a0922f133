<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWCalcolaFuse
    Inherits MelroNex.FWizardBase

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.frmDatiSTC = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.m_Voc = New MelroNex.TortalorNumericBoxDPScale()
        Me.m_Isc = New MelroNex.TortalorNumericBoxDPScale()
        Me.m_Impp = New MelroNex.TortalorNumericBoxDPScale()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.m_Vmpp = New MelroNex.TortalorNumericBoxDPScale()
        Me.frmDatiImpianto = New System.Windows.Forms.GroupBox()
        Me.lblVmpp = New System.Windows.Forms.Label()
        Me.lblVoc = New System.Windows.Forms.Label()
        Me.m_m = New MelroNex.TortalorNumericBoxDPScale()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.frmCaratteristicheTermiche = New System.Windows.Forms.GroupBox()
        Me.m_Beta_Voc = New MelroNex.TortalorNumericBoxDPScale()
        Me.m_Alfa_Isc = New MelroNex.TortalorNumericBoxDPScale()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.frmCondizioniEsercizio = New System.Windows.Forms.GroupBox()
        Me.chkCalcutateIr = New System.Windows.Forms.CheckBox()
        Me.m_Tbox_max = New MelroNex.TortalorNumericBoxDPScale()
        Me.m_Irr = New MelroNex.TortalorNumericBoxDPScale()
        Me.m_Tmin_mod = New MelroNex.TortalorNumericBoxDPScale()
        Me.m_Tamb_est_max = New MelroNex.TortalorNumericBoxDPScale()
        Me.m_Ir = New MelroNex.TortalorNumericBoxDPScale()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.frmModuloVMU = New System.Windows.Forms.GroupBox()
        Me.cmdModifyDatiImpianto = New System.Windows.Forms.Button()
        Me.cmbFindTestFuseType = New System.Windows.Forms.ComboBox()
        Me.frmFindFuseDB = New System.Windows.Forms.GroupBox()
        Me.pnlDatiSelectedFuse = New System.Windows.Forms.Panel()
        Me.lblUpmin = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblIn_Calc = New System.Windows.Forms.Label()
        Me.lblKth = New System.Windows.Forms.Label()
        Me.lblPWNominaleFuse = New System.Windows.Forms.Label()
        Me.lblFinalCheck = New System.Windows.Forms.Label()
        Me.lblInNominaleFuse = New System.Windows.Forms.Label()
        Me.lblPW_Impp = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cmbSelectFuse = New System.Windows.Forms.ComboBox()
        Me.frmTestCustomFuse = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.m_Upmin_CustomFuse = New MelroNex.TortalorNumericBoxDPScale()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cmdTestCustomFuse = New System.Windows.Forms.Button()
        Me.m_In_Chosen_CustomFuse = New MelroNex.TortalorNumericBoxDPScale()
        Me.m_Kth_CustomFuse = New MelroNex.TortalorNumericBoxDPScale()
        Me.m_PW_Impp_CustomFuse = New MelroNex.TortalorNumericBoxDPScale()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblCustomFinalCheck = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.frmDatiSTC.SuspendLayout()
        Me.frmDatiImpianto.SuspendLayout()
        Me.frmCaratteristicheTermiche.SuspendLayout()
        Me.frmCondizioniEsercizio.SuspendLayout()
        Me.frmModuloVMU.SuspendLayout()
        Me.frmFindFuseDB.SuspendLayout()
        Me.pnlDatiSelectedFuse.SuspendLayout()
        Me.frmTestCustomFuse.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdEnd
        '
        Me.cmdEnd.Location = New System.Drawing.Point(604, 1)
        Me.cmdEnd.Text = ""
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(484, 1)
        Me.cmdNext.Text = ""
        '
        'cmdBack
        '
        Me.cmdBack.Location = New System.Drawing.Point(384, 1)
        Me.cmdBack.Text = ""
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Text = ""
        '
        'lblTitle
        '
        Me.lblTitle.Size = New System.Drawing.Size(650, 45)
        Me.lblTitle.TabIndex = 0
        '
        'cmdDialogOK
        '
        Me.cmdDialogOK.Location = New System.Drawing.Point(230, 560)
        Me.cmdDialogOK.TabIndex = 8
        Me.cmdDialogOK.Text = ""
        '
        'cmdDialogCancel
        '
        Me.cmdDialogCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdDialogCancel.Location = New System.Drawing.Point(350, 561)
        Me.cmdDialogCancel.TabIndex = 9
        Me.cmdDialogCancel.Text = ""
        '
        'frmDatiSTC
        '
        Me.frmDatiSTC.Controls.Add(Me.Label2)
        Me.frmDatiSTC.Controls.Add(Me.Label11)
        Me.frmDatiSTC.Controls.Add(Me.m_Voc)
        Me.frmDatiSTC.Controls.Add(Me.m_Isc)
        Me.frmDatiSTC.Controls.Add(Me.m_Impp)
        Me.frmDatiSTC.Controls.Add(Me.Label3)
        Me.frmDatiSTC.Controls.Add(Me.Label1)
        Me.frmDatiSTC.Controls.Add(Me.Label8)
        Me.frmDatiSTC.Controls.Add(Me.m_Vmpp)
        Me.frmDatiSTC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDatiSTC.Location = New System.Drawing.Point(8, 61)
        Me.frmDatiSTC.Name = "frmDatiSTC"
        Me.frmDatiSTC.Size = New System.Drawing.Size(381, 126)
        Me.frmDatiSTC.TabIndex = 1
        Me.frmDatiSTC.TabStop = False
        Me.frmDatiSTC.Text = "???Parametri elettrici in condizioni standard di test (STC)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(167, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "???Corrente cc modulo STC (Isc):"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 109)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(320, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "???Nota: Irraggiamento 1000 W/m²; Temp. modulo 25 °C; AM 1.5."
        '
        'm_Voc
        '
        Me.m_Voc.DPScale = 3
        Me.m_Voc.DPScaleMax = 3
        Me.m_Voc.DPScaleMin = 3
        Me.m_Voc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Voc.Location = New System.Drawing.Point(320, 60)
        Me.m_Voc.Max = 9999
        Me.m_Voc.Min = -9999
        Me.m_Voc.Name = "m_Voc"
        Me.m_Voc.Size = New System.Drawing.Size(53, 20)
        Me.m_Voc.StopRaiseEvent = False
        Me.m_Voc.TabIndex = 5
        Me.m_Voc.Text = "36,40 V"
        Me.m_Voc.UnitaIngegneristica = "V"
        Me.m_Voc.Value = 3640
        Me.m_Voc.ValueSingle = 36.4!
        '
        'm_Isc
        '
        Me.m_Isc.DPScale = 3
        Me.m_Isc.DPScaleMax = 3
        Me.m_Isc.DPScaleMin = 3
        Me.m_Isc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Isc.Location = New System.Drawing.Point(320, 81)
        Me.m_Isc.Max = 9999
        Me.m_Isc.Min = -9999
        Me.m_Isc.Name = "m_Isc"
        Me.m_Isc.Size = New System.Drawing.Size(53, 20)
        Me.m_Isc.StopRaiseEvent = False
        Me.m_Isc.TabIndex = 7
        Me.m_Isc.Text = "8,70 A"
        Me.m_Isc.UnitaIngegneristica = "A"
        Me.m_Isc.Value = 870
        Me.m_Isc.ValueSingle = 8.7!
        '
        'm_Impp
        '
        Me.m_Impp.DPScale = 3
        Me.m_Impp.DPScaleMax = 3
        Me.m_Impp.DPScaleMin = 3
        Me.m_Impp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Impp.Location = New System.Drawing.Point(320, 18)
        Me.m_Impp.Max = 9999
        Me.m_Impp.Min = -9999
        Me.m_Impp.Name = "m_Impp"
        Me.m_Impp.Size = New System.Drawing.Size(53, 20)
        Me.m_Impp.StopRaiseEvent = False
        Me.m_Impp.TabIndex = 1
        Me.m_Impp.Text = "7,90 A"
        Me.m_Impp.UnitaIngegneristica = "A"
        Me.m_Impp.Value = 790
        Me.m_Impp.ValueSingle = 7.9!
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(201, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "???Tensione pannello open circuit (Voc):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(236, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "???Corrente di punto di massima potenza (Impp):"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(244, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "???Tensione di punto di massima potenza (Vmpp):"
        '
        'm_Vmpp
        '
        Me.m_Vmpp.DPScale = 3
        Me.m_Vmpp.DPScaleMax = 3
        Me.m_Vmpp.DPScaleMin = 3
        Me.m_Vmpp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Vmpp.Location = New System.Drawing.Point(320, 39)
        Me.m_Vmpp.Max = 9999
        Me.m_Vmpp.Min = -9999
        Me.m_Vmpp.Name = "m_Vmpp"
        Me.m_Vmpp.Size = New System.Drawing.Size(53, 20)
        Me.m_Vmpp.StopRaiseEvent = False
        Me.m_Vmpp.TabIndex = 3
        Me.m_Vmpp.Text = "29,20 V"
        Me.m_Vmpp.UnitaIngegneristica = "V"
        Me.m_Vmpp.Value = 2920
        Me.m_Vmpp.ValueSingle = 29.2!
        '
        'frmDatiImpianto
        '
        Me.frmDatiImpianto.Controls.Add(Me.lblVmpp)
        Me.frmDatiImpianto.Controls.Add(Me.lblVoc)
        Me.frmDatiImpianto.Controls.Add(Me.m_m)
        Me.frmDatiImpianto.Controls.Add(Me.Label14)
        Me.frmDatiImpianto.Controls.Add(Me.Label15)
        Me.frmDatiImpianto.Controls.Add(Me.Label16)
        Me.frmDatiImpianto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDatiImpianto.Location = New System.Drawing.Point(393, 61)
        Me.frmDatiImpianto.Name = "frmDatiImpianto"
        Me.frmDatiImpianto.Size = New System.Drawing.Size(274, 126)
        Me.frmDatiImpianto.TabIndex = 2
        Me.frmDatiImpianto.TabStop = False
        Me.frmDatiImpianto.Text = "???Dati di impianto"
        '
        'lblVmpp
        '
        Me.lblVmpp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVmpp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVmpp.Location = New System.Drawing.Point(216, 60)
        Me.lblVmpp.Name = "lblVmpp"
        Me.lblVmpp.Size = New System.Drawing.Size(53, 20)
        Me.lblVmpp.TabIndex = 7
        '
        'lblVoc
        '
        Me.lblVoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVoc.Location = New System.Drawing.Point(216, 39)
        Me.lblVoc.Name = "lblVoc"
        Me.lblVoc.Size = New System.Drawing.Size(53, 20)
        Me.lblVoc.TabIndex = 5
        '
        'm_m
        '
        Me.m_m.DPScale = 5
        Me.m_m.DPScaleMax = 5
        Me.m_m.DPScaleMin = 5
        Me.m_m.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_m.Location = New System.Drawing.Point(216, 18)
        Me.m_m.Max = 9999
        Me.m_m.Min = -9999
        Me.m_m.Name = "m_m"
        Me.m_m.Size = New System.Drawing.Size(53, 20)
        Me.m_m.StopRaiseEvent = False
        Me.m_m.TabIndex = 1
        Me.m_m.Text = "22 "
        Me.m_m.UnitaIngegneristica = ""
        Me.m_m.Value = 22
        Me.m_m.ValueSingle = 22.0!
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(200, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "???Tensione stringa open circuit (Vmpp):"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 46)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(192, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "???Tensione stringa open circuit (Voc):"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(146, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "???Numero pannelli serie (m):"
        '
        'frmCaratteristicheTermiche
        '
        Me.frmCaratteristicheTermiche.Controls.Add(Me.m_Beta_Voc)
        Me.frmCaratteristicheTermiche.Controls.Add(Me.m_Alfa_Isc)
        Me.frmCaratteristicheTermiche.Controls.Add(Me.Label6)
        Me.frmCaratteristicheTermiche.Controls.Add(Me.Label7)
        Me.frmCaratteristicheTermiche.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCaratteristicheTermiche.Location = New System.Drawing.Point(393, 187)
        Me.frmCaratteristicheTermiche.Name = "frmCaratteristicheTermiche"
        Me.frmCaratteristicheTermiche.Size = New System.Drawing.Size(274, 69)
        Me.frmCaratteristicheTermiche.TabIndex = 4
        Me.frmCaratteristicheTermiche.TabStop = False
        Me.frmCaratteristicheTermiche.Text = "???Caratteristiche termiche"
        '
        'm_Beta_Voc
        '
        Me.m_Beta_Voc.DPScale = 2
        Me.m_Beta_Voc.DPScaleMax = 2
        Me.m_Beta_Voc.DPScaleMin = 2
        Me.m_Beta_Voc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Beta_Voc.Location = New System.Drawing.Point(204, 43)
        Me.m_Beta_Voc.Max = -1
        Me.m_Beta_Voc.Min = -999
        Me.m_Beta_Voc.Name = "m_Beta_Voc"
        Me.m_Beta_Voc.Size = New System.Drawing.Size(65, 20)
        Me.m_Beta_Voc.StopRaiseEvent = False
        Me.m_Beta_Voc.TabIndex = 7
        Me.m_Beta_Voc.Text = "-0,001 %/°C"
        Me.m_Beta_Voc.UnitaIngegneristica = "%/°C"
        Me.m_Beta_Voc.Value = -1
        Me.m_Beta_Voc.ValueSingle = -0.001!
        '
        'm_Alfa_Isc
        '
        Me.m_Alfa_Isc.DPScale = 2
        Me.m_Alfa_Isc.DPScaleMax = 2
        Me.m_Alfa_Isc.DPScaleMin = 2
        Me.m_Alfa_Isc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Alfa_Isc.Location = New System.Drawing.Point(204, 19)
        Me.m_Alfa_Isc.Max = 999
        Me.m_Alfa_Isc.Min = 1
        Me.m_Alfa_Isc.Name = "m_Alfa_Isc"
        Me.m_Alfa_Isc.Size = New System.Drawing.Size(65, 20)
        Me.m_Alfa_Isc.StopRaiseEvent = False
        Me.m_Alfa_Isc.TabIndex = 6
        Me.m_Alfa_Isc.Text = "0,999 %/°C"
        Me.m_Alfa_Isc.UnitaIngegneristica = "%/°C"
        Me.m_Alfa_Isc.Value = 999
        Me.m_Alfa_Isc.ValueSingle = 0.9990001!
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(206, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "???Coeff. di temp. di tensione Voc (βVoc):"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(196, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "???Coeff. di temp. di corrente Isc (αIsc):"
        '
        'frmCondizioniEsercizio
        '
        Me.frmCondizioniEsercizio.Controls.Add(Me.chkCalcutateIr)
        Me.frmCondizioniEsercizio.Controls.Add(Me.m_Tbox_max)
        Me.frmCondizioniEsercizio.Controls.Add(Me.m_Irr)
        Me.frmCondizioniEsercizio.Controls.Add(Me.m_Tmin_mod)
        Me.frmCondizioniEsercizio.Controls.Add(Me.m_Tamb_est_max)
        Me.frmCondizioniEsercizio.Controls.Add(Me.m_Ir)
        Me.frmCondizioniEsercizio.Controls.Add(Me.Label17)
        Me.frmCondizioniEsercizio.Controls.Add(Me.Label9)
        Me.frmCondizioniEsercizio.Controls.Add(Me.Label10)
        Me.frmCondizioniEsercizio.Controls.Add(Me.Label12)
        Me.frmCondizioniEsercizio.Controls.Add(Me.Label4)
        Me.frmCondizioniEsercizio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCondizioniEsercizio.Location = New System.Drawing.Point(8, 187)
        Me.frmCondizioniEsercizio.Name = "frmCondizioniEsercizio"
        Me.frmCondizioniEsercizio.Size = New System.Drawing.Size(381, 153)
        Me.frmCondizioniEsercizio.TabIndex = 3
        Me.frmCondizioniEsercizio.TabStop = False
        Me.frmCondizioniEsercizio.Text = "???Condizioni di esercizio"
        '
        'chkCalcutateIr
        '
        Me.chkCalcutateIr.AutoSize = True
        Me.chkCalcutateIr.Location = New System.Drawing.Point(305, 21)
        Me.chkCalcutateIr.Name = "chkCalcutateIr"
        Me.chkCalcutateIr.Size = New System.Drawing.Size(15, 14)
        Me.chkCalcutateIr.TabIndex = 1
        Me.chkCalcutateIr.UseVisualStyleBackColor = True
        '
        'm_Tbox_max
        '
        Me.m_Tbox_max.DPScale = 5
        Me.m_Tbox_max.DPScaleMax = 5
        Me.m_Tbox_max.DPScaleMin = 5
        Me.m_Tbox_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Tbox_max.Location = New System.Drawing.Point(320, 116)
        Me.m_Tbox_max.Max = 9999
        Me.m_Tbox_max.Min = -9999
        Me.m_Tbox_max.Name = "m_Tbox_max"
        Me.m_Tbox_max.Size = New System.Drawing.Size(53, 20)
        Me.m_Tbox_max.StopRaiseEvent = False
        Me.m_Tbox_max.TabIndex = 10
        Me.m_Tbox_max.Text = "1500 °C"
        Me.m_Tbox_max.UnitaIngegneristica = "°C"
        Me.m_Tbox_max.Value = 1500
        Me.m_Tbox_max.ValueSingle = 1500.0!
        '
        'm_Irr
        '
        Me.m_Irr.DPScale = 3
        Me.m_Irr.DPScaleMax = 3
        Me.m_Irr.DPScaleMin = 3
        Me.m_Irr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Irr.Location = New System.Drawing.Point(286, 86)
        Me.m_Irr.Max = 9999
        Me.m_Irr.Min = -9999
        Me.m_Irr.Name = "m_Irr"
        Me.m_Irr.Size = New System.Drawing.Size(87, 20)
        Me.m_Irr.StopRaiseEvent = False
        Me.m_Irr.TabIndex = 8
        Me.m_Irr.Text = "99,99 W/m²"
        Me.m_Irr.UnitaIngegneristica = "W/m²"
        Me.m_Irr.Value = 9999
        Me.m_Irr.ValueSingle = 99.99!
        '
        'm_Tmin_mod
        '
        Me.m_Tmin_mod.DPScale = 5
        Me.m_Tmin_mod.DPScaleMax = 5
        Me.m_Tmin_mod.DPScaleMin = 5
        Me.m_Tmin_mod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Tmin_mod.Location = New System.Drawing.Point(320, 63)
        Me.m_Tmin_mod.Max = 9999
        Me.m_Tmin_mod.Min = -9999
        Me.m_Tmin_mod.Name = "m_Tmin_mod"
        Me.m_Tmin_mod.Size = New System.Drawing.Size(53, 20)
        Me.m_Tmin_mod.StopRaiseEvent = False
        Me.m_Tmin_mod.TabIndex = 6
        Me.m_Tmin_mod.Text = "-2500 °C"
        Me.m_Tmin_mod.UnitaIngegneristica = "°C"
        Me.m_Tmin_mod.Value = -2500
        Me.m_Tmin_mod.ValueSingle = -2500.0!
        '
        'm_Tamb_est_max
        '
        Me.m_Tamb_est_max.DPScale = 5
        Me.m_Tamb_est_max.DPScaleMax = 5
        Me.m_Tamb_est_max.DPScaleMin = 5
        Me.m_Tamb_est_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Tamb_est_max.Location = New System.Drawing.Point(320, 40)
        Me.m_Tamb_est_max.Max = 9999
        Me.m_Tamb_est_max.Min = -9999
        Me.m_Tamb_est_max.Name = "m_Tamb_est_max"
        Me.m_Tamb_est_max.Size = New System.Drawing.Size(53, 20)
        Me.m_Tamb_est_max.StopRaiseEvent = False
        Me.m_Tamb_est_max.TabIndex = 4
        Me.m_Tamb_est_max.Text = "4500 °C"
        Me.m_Tamb_est_max.UnitaIngegneristica = "°C"
        Me.m_Tamb_est_max.Value = 4500
        Me.m_Tamb_est_max.ValueSingle = 4500.0!
        '
        'm_Ir
        '
        Me.m_Ir.DPScale = 3
        Me.m_Ir.DPScaleMax = 3
        Me.m_Ir.DPScaleMin = 3
        Me.m_Ir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Ir.Location = New System.Drawing.Point(320, 17)
        Me.m_Ir.Max = 9999
        Me.m_Ir.Min = -9999
        Me.m_Ir.Name = "m_Ir"
        Me.m_Ir.Size = New System.Drawing.Size(53, 20)
        Me.m_Ir.StopRaiseEvent = False
        Me.m_Ir.TabIndex = 2
        Me.m_Ir.Text = "17,40 A"
        Me.m_Ir.UnitaIngegneristica = "A"
        Me.m_Ir.Value = 1740
        Me.m_Ir.ValueSingle = 17.4!
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(7, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(312, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "???Minima temp. di esercizio del modulo fotovoltaico (Tmin-mod):"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(307, 28)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "???Differenza di temperatura massima interno/esterno cassetta stringa (ΔT-max):"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(7, 93)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "???Irraggiamento:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(243, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "???Temp. ambiente esterna massima (Tamb-max):"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(293, 27)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "???Limite corrente inversa modulo (max taglia fusibile in serie) (Ir):"
        '
        'frmModuloVMU
        '
        Me.frmModuloVMU.Controls.Add(Me.cmdModifyDatiImpianto)
        Me.frmModuloVMU.Controls.Add(Me.cmbFindTestFuseType)
        Me.frmModuloVMU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModuloVMU.Location = New System.Drawing.Point(393, 261)
        Me.frmModuloVMU.Name = "frmModuloVMU"
        Me.frmModuloVMU.Size = New System.Drawing.Size(274, 79)
        Me.frmModuloVMU.TabIndex = 5
        Me.frmModuloVMU.TabStop = False
        Me.frmModuloVMU.Text = "???Modalità scelta fusibile idoneo"
        '
        'cmdModifyDatiImpianto
        '
        Me.cmdModifyDatiImpianto.Location = New System.Drawing.Point(8, 43)
        Me.cmdModifyDatiImpianto.Name = "cmdModifyDatiImpianto"
        Me.cmdModifyDatiImpianto.Size = New System.Drawing.Size(257, 26)
        Me.cmdModifyDatiImpianto.TabIndex = 1
        Me.cmdModifyDatiImpianto.Text = "???Modifica caratteristiche impianto"
        Me.cmdModifyDatiImpianto.UseVisualStyleBackColor = True
        '
        'cmbFindTestFuseType
        '
        Me.cmbFindTestFuseType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFindTestFuseType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFindTestFuseType.FormattingEnabled = True
        Me.cmbFindTestFuseType.Location = New System.Drawing.Point(8, 17)
        Me.cmbFindTestFuseType.Name = "cmbFindTestFuseType"
        Me.cmbFindTestFuseType.Size = New System.Drawing.Size(257, 21)
        Me.cmbFindTestFuseType.TabIndex = 0
        '
        'frmFindFuseDB
        '
        Me.frmFindFuseDB.Controls.Add(Me.pnlDatiSelectedFuse)
        Me.frmFindFuseDB.Controls.Add(Me.Label29)
        Me.frmFindFuseDB.Controls.Add(Me.cmbSelectFuse)
        Me.frmFindFuseDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmFindFuseDB.Location = New System.Drawing.Point(9, 341)
        Me.frmFindFuseDB.Name = "frmFindFuseDB"
        Me.frmFindFuseDB.Size = New System.Drawing.Size(380, 213)
        Me.frmFindFuseDB.TabIndex = 6
        Me.frmFindFuseDB.TabStop = False
        Me.frmFindFuseDB.Text = "???Ricerca fusibile idoneo nell'archivio"
        '
        'pnlDatiSelectedFuse
        '
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblUpmin)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label19)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblIn_Calc)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblKth)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblPWNominaleFuse)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblFinalCheck)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblInNominaleFuse)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblPW_Impp)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label25)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label26)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label27)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label18)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label22)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label24)
        Me.pnlDatiSelectedFuse.Location = New System.Drawing.Point(5, 45)
        Me.pnlDatiSelectedFuse.Name = "pnlDatiSelectedFuse"
        Me.pnlDatiSelectedFuse.Size = New System.Drawing.Size(370, 163)
        Me.pnlDatiSelectedFuse.TabIndex = 2
        '
        'lblUpmin
        '
        Me.lblUpmin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUpmin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblUpmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpmin.Location = New System.Drawing.Point(310, 96)
        Me.lblUpmin.Name = "lblUpmin"
        Me.lblUpmin.Size = New System.Drawing.Size(57, 20)
        Me.lblUpmin.TabIndex = 9
        Me.lblUpmin.Text = "lblUpmin"
        Me.lblUpmin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 103)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(234, 13)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "???Massima tensione nominale fusibile  (Upmin):"
        '
        'lblIn_Calc
        '
        Me.lblIn_Calc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIn_Calc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblIn_Calc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIn_Calc.Location = New System.Drawing.Point(310, 118)
        Me.lblIn_Calc.Name = "lblIn_Calc"
        Me.lblIn_Calc.Size = New System.Drawing.Size(57, 20)
        Me.lblIn_Calc.TabIndex = 11
        Me.lblIn_Calc.Text = "lblIn_Calc"
        Me.lblIn_Calc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKth
        '
        Me.lblKth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblKth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKth.Location = New System.Drawing.Point(310, 74)
        Me.lblKth.Name = "lblKth"
        Me.lblKth.Size = New System.Drawing.Size(57, 20)
        Me.lblKth.TabIndex = 7
        Me.lblKth.Text = "Label30"
        Me.lblKth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPWNominaleFuse
        '
        Me.lblPWNominaleFuse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPWNominaleFuse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPWNominaleFuse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPWNominaleFuse.Location = New System.Drawing.Point(310, 28)
        Me.lblPWNominaleFuse.Name = "lblPWNominaleFuse"
        Me.lblPWNominaleFuse.Size = New System.Drawing.Size(57, 20)
        Me.lblPWNominaleFuse.TabIndex = 3
        Me.lblPWNominaleFuse.Text = "Label30"
        Me.lblPWNominaleFuse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFinalCheck
        '
        Me.lblFinalCheck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFinalCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFinalCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalCheck.Location = New System.Drawing.Point(310, 140)
        Me.lblFinalCheck.Name = "lblFinalCheck"
        Me.lblFinalCheck.Size = New System.Drawing.Size(57, 20)
        Me.lblFinalCheck.TabIndex = 13
        Me.lblFinalCheck.Text = "NO OK"
        Me.lblFinalCheck.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInNominaleFuse
        '
        Me.lblInNominaleFuse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInNominaleFuse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInNominaleFuse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInNominaleFuse.Location = New System.Drawing.Point(310, 5)
        Me.lblInNominaleFuse.Name = "lblInNominaleFuse"
        Me.lblInNominaleFuse.Size = New System.Drawing.Size(57, 20)
        Me.lblInNominaleFuse.TabIndex = 1
        Me.lblInNominaleFuse.Text = "lblInNominaleFuse"
        Me.lblInNominaleFuse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPW_Impp
        '
        Me.lblPW_Impp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPW_Impp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPW_Impp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPW_Impp.Location = New System.Drawing.Point(310, 51)
        Me.lblPW_Impp.Name = "lblPW_Impp"
        Me.lblPW_Impp.Size = New System.Drawing.Size(57, 20)
        Me.lblPW_Impp.TabIndex = 5
        Me.lblPW_Impp.Text = "Label30"
        Me.lblPW_Impp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(148, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "???Corrente nominale fusibile:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 58)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(149, 13)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "???Potenza dissipata  a Impp:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(6, 147)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(87, 13)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "???Check finale:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 125)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(235, 13)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "???Corrente nominale fusibile calcolata (In-calc):"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 81)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(159, 13)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "???Coeff. derating termico (Kth):"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 35)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(156, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "???Potenza dissipata nominale:"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(11, 17)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(171, 30)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "???Selezione marca e modello fusibile:"
        '
        'cmbSelectFuse
        '
        Me.cmbSelectFuse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectFuse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelectFuse.FormattingEnabled = True
        Me.cmbSelectFuse.Location = New System.Drawing.Point(188, 17)
        Me.cmbSelectFuse.Name = "cmbSelectFuse"
        Me.cmbSelectFuse.Size = New System.Drawing.Size(184, 21)
        Me.cmbSelectFuse.TabIndex = 1
        '
        'frmTestCustomFuse
        '
        Me.frmTestCustomFuse.Controls.Add(Me.GroupBox1)
        Me.frmTestCustomFuse.Controls.Add(Me.lblCustomFinalCheck)
        Me.frmTestCustomFuse.Controls.Add(Me.Label36)
        Me.frmTestCustomFuse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTestCustomFuse.Location = New System.Drawing.Point(393, 341)
        Me.frmTestCustomFuse.Name = "frmTestCustomFuse"
        Me.frmTestCustomFuse.Size = New System.Drawing.Size(274, 213)
        Me.frmTestCustomFuse.TabIndex = 7
        Me.frmTestCustomFuse.TabStop = False
        Me.frmTestCustomFuse.Text = "???Test fusibile personalizzato"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.m_Upmin_CustomFuse)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.cmdTestCustomFuse)
        Me.GroupBox1.Controls.Add(Me.m_In_Chosen_CustomFuse)
        Me.GroupBox1.Controls.Add(Me.m_Kth_CustomFuse)
        Me.GroupBox1.Controls.Add(Me.m_PW_Impp_CustomFuse)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(257, 156)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "???Valori imposti"
        '
        'm_Upmin_CustomFuse
        '
        Me.m_Upmin_CustomFuse.DPScale = 5
        Me.m_Upmin_CustomFuse.DPScaleMax = 5
        Me.m_Upmin_CustomFuse.DPScaleMin = 5
        Me.m_Upmin_CustomFuse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Upmin_CustomFuse.Location = New System.Drawing.Point(198, 94)
        Me.m_Upmin_CustomFuse.Max = 20000
        Me.m_Upmin_CustomFuse.Min = -10000
        Me.m_Upmin_CustomFuse.Name = "m_Upmin_CustomFuse"
        Me.m_Upmin_CustomFuse.Size = New System.Drawing.Size(53, 20)
        Me.m_Upmin_CustomFuse.StopRaiseEvent = False
        Me.m_Upmin_CustomFuse.TabIndex = 7
        Me.m_Upmin_CustomFuse.Text = "1000 V"
        Me.m_Upmin_CustomFuse.UnitaIngegneristica = "V"
        Me.m_Upmin_CustomFuse.Value = 1000
        Me.m_Upmin_CustomFuse.ValueSingle = 1000.0!
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(11, 89)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(166, 30)
        Me.Label32.TabIndex = 6
        Me.Label32.Text = "???Massima tensione nominale fusibile  (Upmin):"
        '
        'cmdTestCustomFuse
        '
        Me.cmdTestCustomFuse.Location = New System.Drawing.Point(15, 122)
        Me.cmdTestCustomFuse.Name = "cmdTestCustomFuse"
        Me.cmdTestCustomFuse.Size = New System.Drawing.Size(226, 26)
        Me.cmdTestCustomFuse.TabIndex = 8
        Me.cmdTestCustomFuse.Text = "???Verifica fusibile personalizzato"
        Me.cmdTestCustomFuse.UseVisualStyleBackColor = True
        '
        'm_In_Chosen_CustomFuse
        '
        Me.m_In_Chosen_CustomFuse.DPScale = 3
        Me.m_In_Chosen_CustomFuse.DPScaleMax = 3
        Me.m_In_Chosen_CustomFuse.DPScaleMin = 3
        Me.m_In_Chosen_CustomFuse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_In_Chosen_CustomFuse.Location = New System.Drawing.Point(197, 61)
        Me.m_In_Chosen_CustomFuse.Max = 20000
        Me.m_In_Chosen_CustomFuse.Min = -10000
        Me.m_In_Chosen_CustomFuse.Name = "m_In_Chosen_CustomFuse"
        Me.m_In_Chosen_CustomFuse.Size = New System.Drawing.Size(53, 20)
        Me.m_In_Chosen_CustomFuse.StopRaiseEvent = False
        Me.m_In_Chosen_CustomFuse.TabIndex = 5
        Me.m_In_Chosen_CustomFuse.Text = "16,00 A"
        Me.m_In_Chosen_CustomFuse.UnitaIngegneristica = "A"
        Me.m_In_Chosen_CustomFuse.Value = 1600
        Me.m_In_Chosen_CustomFuse.ValueSingle = 16.0!
        '
        'm_Kth_CustomFuse
        '
        Me.m_Kth_CustomFuse.DPScale = 3
        Me.m_Kth_CustomFuse.DPScaleMax = 3
        Me.m_Kth_CustomFuse.DPScaleMin = 3
        Me.m_Kth_CustomFuse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Kth_CustomFuse.Location = New System.Drawing.Point(197, 40)
        Me.m_Kth_CustomFuse.Max = 20000
        Me.m_Kth_CustomFuse.Min = -10000
        Me.m_Kth_CustomFuse.Name = "m_Kth_CustomFuse"
        Me.m_Kth_CustomFuse.Size = New System.Drawing.Size(53, 20)
        Me.m_Kth_CustomFuse.StopRaiseEvent = False
        Me.m_Kth_CustomFuse.TabIndex = 3
        Me.m_Kth_CustomFuse.Text = "0,69 "
        Me.m_Kth_CustomFuse.UnitaIngegneristica = ""
        Me.m_Kth_CustomFuse.Value = 69
        Me.m_Kth_CustomFuse.ValueSingle = 0.69!
        '
        'm_PW_Impp_CustomFuse
        '
        Me.m_PW_Impp_CustomFuse.DPScale = 3
        Me.m_PW_Impp_CustomFuse.DPScaleMax = 3
        Me.m_PW_Impp_CustomFuse.DPScaleMin = 3
        Me.m_PW_Impp_CustomFuse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PW_Impp_CustomFuse.Location = New System.Drawing.Point(197, 19)
        Me.m_PW_Impp_CustomFuse.Max = 5000
        Me.m_PW_Impp_CustomFuse.Min = 0
        Me.m_PW_Impp_CustomFuse.Name = "m_PW_Impp_CustomFuse"
        Me.m_PW_Impp_CustomFuse.Size = New System.Drawing.Size(53, 20)
        Me.m_PW_Impp_CustomFuse.StopRaiseEvent = False
        Me.m_PW_Impp_CustomFuse.TabIndex = 1
        Me.m_PW_Impp_CustomFuse.Text = "0,50 W"
        Me.m_PW_Impp_CustomFuse.UnitaIngegneristica = "W"
        Me.m_PW_Impp_CustomFuse.Value = 50
        Me.m_PW_Impp_CustomFuse.ValueSingle = 0.5!
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(10, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(149, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "???Potenza dissipata  a Impp:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(10, 68)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(166, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "???Corrente nominale fusibile (In):"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(10, 47)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(159, 13)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "???Coeff. derating termico (Kth):"
        '
        'lblCustomFinalCheck
        '
        Me.lblCustomFinalCheck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCustomFinalCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustomFinalCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomFinalCheck.Location = New System.Drawing.Point(213, 184)
        Me.lblCustomFinalCheck.Name = "lblCustomFinalCheck"
        Me.lblCustomFinalCheck.Size = New System.Drawing.Size(52, 20)
        Me.lblCustomFinalCheck.TabIndex = 0
        Me.lblCustomFinalCheck.Text = "NO OK"
        Me.lblCustomFinalCheck.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(8, 191)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(87, 13)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "???Check finale:"
        '
        'FWCalcolaFuse
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(674, 592)
        Me.Controls.Add(Me.frmTestCustomFuse)
        Me.Controls.Add(Me.frmFindFuseDB)
        Me.Controls.Add(Me.frmModuloVMU)
        Me.Controls.Add(Me.frmDatiSTC)
        Me.Controls.Add(Me.frmDatiImpianto)
        Me.Controls.Add(Me.frmCondizioniEsercizio)
        Me.Controls.Add(Me.frmCaratteristicheTermiche)
        Me.FormType = MelroNex.EFormType.NDF
        Me.Name = "FWCalcolaFuse"
        Me.Controls.SetChildIndex(Me.frmCaratteristicheTermiche, 0)
        Me.Controls.SetChildIndex(Me.frmCondizioniEsercizio, 0)
        Me.Controls.SetChildIndex(Me.frmDatiImpianto, 0)
        Me.Controls.SetChildIndex(Me.frmDatiSTC, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.frmModuloVMU, 0)
        Me.Controls.SetChildIndex(Me.frmFindFuseDB, 0)
        Me.Controls.SetChildIndex(Me.frmTestCustomFuse, 0)
        Me.frmDatiSTC.ResumeLayout(False)
        Me.frmDatiSTC.PerformLayout()
        Me.frmDatiImpianto.ResumeLayout(False)
        Me.frmDatiImpianto.PerformLayout()
        Me.frmCaratteristicheTermiche.ResumeLayout(False)
        Me.frmCaratteristicheTermiche.PerformLayout()
        Me.frmCondizioniEsercizio.ResumeLayout(False)
        Me.frmCondizioniEsercizio.PerformLayout()
        Me.frmModuloVMU.ResumeLayout(False)
        Me.frmFindFuseDB.ResumeLayout(False)
        Me.pnlDatiSelectedFuse.ResumeLayout(False)
        Me.pnlDatiSelectedFuse.PerformLayout()
        Me.frmTestCustomFuse.ResumeLayout(False)
        Me.frmTestCustomFuse.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmDatiSTC As System.Windows.Forms.GroupBox
    Friend WithEvents m_Vmpp As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_Voc As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_Isc As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_Impp As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents frmDatiImpianto As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents m_m As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents lblVmpp As System.Windows.Forms.Label
    Friend WithEvents lblVoc As System.Windows.Forms.Label
    Friend WithEvents frmCaratteristicheTermiche As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents frmCondizioniEsercizio As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents m_Tbox_max As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_Irr As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_Tmin_mod As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_Tamb_est_max As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_Ir As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents frmModuloVMU As System.Windows.Forms.GroupBox
    Friend WithEvents cmbFindTestFuseType As System.Windows.Forms.ComboBox
    Friend WithEvents frmFindFuseDB As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cmbSelectFuse As System.Windows.Forms.ComboBox
    Friend WithEvents cmdModifyDatiImpianto As System.Windows.Forms.Button
    Friend WithEvents frmTestCustomFuse As System.Windows.Forms.GroupBox
    Friend WithEvents lblCustomFinalCheck As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTestCustomFuse As System.Windows.Forms.Button
    Friend WithEvents m_In_Chosen_CustomFuse As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_Kth_CustomFuse As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_PW_Impp_CustomFuse As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents chkCalcutateIr As System.Windows.Forms.CheckBox
    Friend WithEvents pnlDatiSelectedFuse As System.Windows.Forms.Panel
    Friend WithEvents lblIn_Calc As System.Windows.Forms.Label
    Friend WithEvents lblKth As System.Windows.Forms.Label
    Friend WithEvents lblPWNominaleFuse As System.Windows.Forms.Label
    Friend WithEvents lblFinalCheck As System.Windows.Forms.Label
    Friend WithEvents lblInNominaleFuse As System.Windows.Forms.Label
    Friend WithEvents lblPW_Impp As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents m_Upmin_CustomFuse As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblUpmin As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents m_Beta_Voc As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_Alfa_Isc As MelroNex.TortalorNumericBoxDPScale
End Class
