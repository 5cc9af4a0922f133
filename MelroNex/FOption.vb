' A Windows Forms wizard page edits the print options kept in a COption object: the header page
' image, the footer notes, page numbering, the date and unit formats, and the month, Sunday and
' hour of both clock changes. InitClass wraps the designer combo boxes in CTortalorComboBox
' helpers and fills the fixed lists. SetLocalData must supply m_Option before SetControlData,
' GetControlData, the browse button or a date-format change runs, because each of them reads it.
' SetControlData copies option values into the controls, and GetControlData copies them back;
' changing the date format rebuilds both hour lists with 24-hour or AM/PM captions.
Imports System.IO

Public Class FOption
    Inherits MelroNex.FWizardBase

    ''' <summary>
    ''' The option object that every data transfer reads and writes. It stays Nothing until
    ''' SetLocalData casts the wizard data into it.
    ''' </summary>
    Private m_Option As COption = Nothing
    ''' <summary>
    ''' Declared WithEvents so that its ChangedItem event reaches m_DataFormat_ChangedItem, which
    ''' rebuilds the hour lists.
    ''' </summary>
    Private WithEvents m_DataFormat As MelroNex.CTortalorComboBox
    Private m_UnitaIngFormat As MelroNex.CTortalorComboBox
    Private m_MonthSolarToLegal As MelroNex.CTortalorComboBox
    Private m_SundaySolarToLegal As MelroNex.CTortalorComboBox
    Private m_HourSolarToLegal As MelroNex.CTortalorComboBox
    Private m_MonthLegalToSolar As MelroNex.CTortalorComboBox
    Private m_SundayLegalToSolar As MelroNex.CTortalorComboBox
    Private m_HourLegalToSolar As MelroNex.CTortalorComboBox


    Public Sub New()
        Call InitClass()
    End Sub
    Public Sub new(ByVal ft As MelroNex.EFormType)
        MyBase.new(ft)
        Call InitClass()
    End Sub



    Private Sub InitClass()
        Call InitializeComponent()

        'Inserisco l'icona
        Me.Icon = My.Resources.InternationalPrintOptionIco
        Me.Text = MelroNex.CTortalorClassGlobal.ResourcesString(426)

        m_DataFormat = New MelroNex.CTortalorComboBox(cmbDataFormat)
        call m_DataFormat.AddRange("optDataFormat", 0, 1)
        m_UnitaIngFormat = New MelroNex.CTortalorComboBox(cmbUnitaIngFormat)
        call m_UnitaIngFormat.AddRange("optUnitaIngFormat", 0, 1)

        m_MonthSolarToLegal = new MelroNex.CTortalorComboBox(cmbMonthSolLeg)
        m_MonthSolarToLegal.AddRange("", 4097, 4108, 3)
        m_SundaySolarToLegal = new MelroNex.CTortalorComboBox(cmbSundaySolLeg)
        m_SundaySolarToLegal.AddRange("", 4250, 4254, 0)
        ' No items are added to this combo here. Its hour list is built only by
        ' m_DataFormat_ChangedItem, and the same holds for m_HourLegalToSolar below.
        m_HourSolarToLegal = new MelroNex.CTortalorComboBox(cmbHourSolLeg)
        m_MonthLegalToSolar = new MelroNex.CTortalorComboBox(cmbMonthLegSol)
        m_MonthLegalToSolar.AddRange("", 4097, 4108, 10)
        m_SundayLegalToSolar = new MelroNex.CTortalorComboBox(cmbSundayLegSol)
        m_SundayLegalToSolar.AddRange("", 4250, 4254, 0)
        m_HourLegalToSolar = new MelroNex.CTortalorComboBox(cmbHourLegSol)
    End Sub

    ''' <summary>
    ''' Each item's value is always the hour 0..23, and only the caption changes. For example, with
    ''' a non-zero format 13 shows "PM 1", 12 shows "PM 12" and 0 shows "AM 12". A stored hour therefore stays valid
    ''' when the format is switched.
    ''' </summary>
    Private Function FillComboHour(ByVal ModoVisDataOra as Integer) As MelroNex.CListControlItem()
        Dim RetValue(23) As MelroNex.CListControlItem
        Dim DisplayValue As String
        For i As Integer=0 To 23
            If ModoVisDataOra = 0 Then
                ' Format 0 gives plain 24-hour captions, so 0 shows "0" and 23 shows "23".
                DisplayValue = String.Format("{0:D}", i)
            Else
                If i < 12 Then
                    ' Shifting by 11 before the Mod maps 0 to 12 and leaves 1..11 unchanged. For i
                    ' = 11 this gives ((22 Mod 12) + 1) = 11, so the caption is "AM 11".
                    DisplayValue = String.Format("AM {0:D}", ((i + 11) Mod 12) + 1)
                Else
                    ' For i = 23 this gives ((34 Mod 12) + 1) = 11, so the caption is "PM 11".
                    DisplayValue = String.Format("PM {0:D}", ((i + 11) Mod 12) + 1)
                End If
            End If

            RetValue(i) = new MelroNex.CListControlItem(DisplayValue, i)
        Next i

        Return RetValue
    End Function


    Private Sub m_DataFormat_ChangedItem() Handles m_DataFormat.ChangedItem
        'riempio le combo che contengono le ore, in base al formato selezionato
        'A.M. - P.M. oppore formato europeo
        'in base al formato selezionato

        Dim comboHour() As MelroNex.CListControlItem = FillComboHour(m_DataFormat.SelectedItem)
        
        'riempio la combo delle ore legale->solare
        m_HourLegalToSolar.Clear()
        ' Both hour combos receive the same item objects from one array.
        m_HourLegalToSolar.ctrl.items.addrange(comboHour)
        ' Clear drops the previous selection, so the hour is reselected from m_Option. An hour
        ' picked but not yet saved by GetControlData is replaced by the stored value when the
        ' format changes.
        m_HourLegalToSolar.SelectedItem = m_Option.HourLegalToSolar

        'riempio la combo delle ore solare->legale
        m_HourSolarToLegal.Clear()
        m_HourSolarToLegal.ctrl.items.addrange(comboHour)
        m_HourSolarToLegal.SelectedItem = m_Option.HourSolarToLegal

    End Sub

    Protected overrides Sub SetLocalData(ByVal value As MelroNex.CDataWizardBase)
        MyBase.SetLocalData(value)
        ' CType throws InvalidCastException when the wizard data is not a COption.
        m_Option = CType(value, COption)
    End Sub

    ''' <summary>
    ''' The tab captions are set before MyBase.OnLoad, so they are already in place when the Load
    ''' event handlers run.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        tsPrintOption.TabPages(0).Text = MelroNex.CTortalorClassGlobal.ResourcesString("tmPrintOptionTab0")
        tsPrintOption.TabPages(1).Text = MelroNex.CTortalorClassGlobal.ResourcesString("tmPrintOptionTab1")
        tsPrintOption.TabPages(2).Text = MelroNex.CTortalorClassGlobal.ResourcesString("tmPrintOptionTab2")
        MyBase.OnLoad(e)
    End Sub

    Public Overrides Sub GetControlData()
        MyBase.GetControlData()
        With m_Option
            .PrintHeaderPage = chkIntestazione.checked
            .HeaderPagePath = txtHeaderPagePath.Text
            .PrintNotePiePagina = chkNote.checked
            .NotePiePagina1 = txtNota1.Text
            .NotePiePagina2 = txtNota2.Text
            .PrintPageNumber = chkNumPagine.checked
            ' Every combo value is saved as its SelectedItem. The hours therefore stay 0..23
            ' whichever caption format is shown.
            .DataFormat = m_DataFormat.SelectedItem
            .UnitaIngFormat = m_UnitaIngFormat.SelectedItem
            .MonthSolarToLegal = m_MonthSolarToLegal.SelectedItem
            .SundaySolarToLegal = m_SundaySolarToLegal.SelectedItem
            .HourSolarToLegal = m_HourSolarToLegal.SelectedItem
            .MonthLegalToSolar = m_MonthLegalToSolar.SelectedItem
            .SundayLegalToSolar = m_SundayLegalToSolar.SelectedItem
            .HourLegalToSolar = m_HourLegalToSolar.SelectedItem
        End With


    End Sub
    Public Overrides Sub SetControlData()
        MyBase.SetControlData()
        With m_Option
            chkIntestazione.checked = .PrintHeaderPage
            txtHeaderPagePath.Text = .HeaderPagePath
            chkNote.checked = .PrintNotePiePagina
            txtNota1.Text = .NotePiePagina1
            txtNota2.Text = .NotePiePagina2
            chkNumPagine.checked = .PrintPageNumber
            m_DataFormat.SelectedItem = .DataFormat
            m_UnitaIngFormat.SelectedItem = .UnitaIngFormat
            m_MonthSolarToLegal.SelectedItem = .MonthSolarToLegal
            m_SundaySolarToLegal.SelectedItem = .SundaySolarToLegal
            m_HourSolarToLegal.SelectedItem = .HourSolarToLegal
            m_MonthLegalToSolar.SelectedItem = .MonthLegalToSolar
            m_SundayLegalToSolar.SelectedItem = .SundayLegalToSolar
            m_HourLegalToSolar.SelectedItem = .HourLegalToSolar
        End With

        ' The panels are synced here because CheckedChanged fires only when the value actually
        ' changes. If the stored value equals the current state, the handlers below would not run.
        pnlPercorsoIntestazione.Enabled = chkIntestazione.checked
        pnlNote.Enabled = chkNote.checked

    End Sub
    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        Diagnostics.Trace.WriteLine("cmdBrowse_Click")
        Dim fileName As String = ""
        Dim folderName As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' The dialog starts from the folder of the saved option value, not from the text box, and falls back to
        ' My Documents when that value is empty.
        If m_Option.HeaderPagePath <> "" Then folderName = IO.Path.GetDirectoryName(m_Option.HeaderPagePath)
        ' On cancel, or when a debugger is attached, the text box keeps its current text.
        If Not Me.SelectFolderAndFileName(folderName, fileName) Then Return
        ' The full path is rebuilt from the folder and file name returned ByRef.
        txtHeaderPagePath.Text = IO.Path.combine(folderName, filename)

    End Sub

    Private Function SelectFolderAndFileName(ByRef folderName As String, ByRef fileName As String) As Boolean
        'Non va in Debug come Windows HOOK 
        If Debugger.IsAttached Then
            MsgBox("Inserire manualmente il nome del file immagine")
            Return false
        Else
            'File dialog window
            Dim ofd As FileDialog = New OpenFileDialog()
            ofd.Filter = MelroNex.CTortalorClassGlobal.ResourcesString("tfFilterHeaderPage")
            ofd.CheckPathExists = True
            ofd.AddExtension = True
            ofd.InitialDirectory = folderName
            ofd.ValidateNames = True
            ' Only OK with a non-empty file name overwrites the ByRef folderName and fileName.
            ' Every other outcome leaves them as passed in and returns False.
            If ofd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                If ofd.FileName <> "" Then
                    Diagnostics.Trace.WriteLine("Percorso selezionato=" & ofd.FileName)
                    folderName = IO.Path.GetDirectoryName(ofd.FileName)
                    fileName = IO.Path.GetFileName(ofd.FileName)
                    Return true
                End If
            End If
        End If
        
        Return false
    End Function


    ''' <summary>
    ''' Enables the header path panel live as the box is toggled. SetControlData applies the same
    ''' rule when the data is loaded.
    ''' </summary>
    Private Sub chkIntestazione_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIntestazione.CheckedChanged
        pnlPercorsoIntestazione.Enabled = chkIntestazione.checked
    End Sub

    ''' <summary>
    ''' Enables the notes panel live as the box is toggled, matching the rule SetControlData applies
    ''' on load.
    ''' </summary>
    Private Sub chkNote_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNote.CheckedChanged
        pnlNote.Enabled = chkNote.checked
    End Sub
End Class
