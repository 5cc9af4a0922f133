' Lets the user choose whether to download data and event records, which folder their XLS files go
' to and how the files are named, then stores those choices in the shared CFileDirManager object.
' SetLocalData binds that object, SetControlData loads its values into the controls and
' GetControlData writes the controls back, so SetLocalData must run before either of them. The
' action given to the constructor decides which option ranges OnLoad adds and which frames, panels
' and warnings OnShown shows. ValidateData checks folders, file names and the period before moving
' forward, and the change handlers keep dependent panels enabled to match.
Imports System.IO

Public Class FWFileDirManager
    Inherits FWizardBase

    ''' <summary>
    ''' Declared WithEvents so the ChangedItem handlers at the end of the class receive their
    ''' selection changes.
    ''' </summary>
    Private WithEvents m_DataFileNameMode As CTortalorComboBox
    Private WithEvents m_EventFileNameMode As CTortalorComboBox
    Private WithEvents m_DownloadMode As CTortalorRadioButtonsGroup

    ''' <summary>
    ''' Full folder paths are kept here because the text boxes only show a compressed form; these
    ''' fields, not the text boxes, are validated and saved.
    ''' </summary>
    Private m_DirDataFilesXLS As String
    Private m_DirEventFilesXLS As String
    ''' <summary>
    ''' Set once in the constructor; it drives the option ranges, the visible frames and the service
    ''' record limits.
    ''' </summary>
    Private m_Action As EnumVarie.eAction

    ''' <summary>
    ''' Stays Nothing until SetLocalData runs; OnShown, GetControlData and SetControlData all
    ''' dereference it.
    ''' </summary>
    Dim m_FileDirManager As CFileDirManager = Nothing

    ''' <summary>
    ''' After the controls are wrapped, the panels take their enabled state from the checkboxes'
    ''' initial values, so they match before any CheckedChanged event runs.
    ''' </summary>
    Friend Sub New(ByVal action As EnumVarie.eAction)
        InitializeComponent()

        m_Action = action
        m_DataFileNameMode = New CTortalorComboBox(cmbDataFileNameMode)
        m_EventFileNameMode = New CTortalorComboBox(cmbEventFileNameMode)
        m_DownloadMode = New CTortalorRadioButtonsGroup(frmDownloadMode, "optDownloadMode")

        pnlDownloadData.Enabled = chkDataDownload.Checked
        pnlDownloadEvent.Enabled = chkEventDownload.Checked

        pnlServiceDataDownload.Enabled = chkDataDownload.Checked
        pnlServiceEventDownload.Enabled = chkEventDownload.Checked

        tbWarningDataDelete.Text = ResourcesString("tmWarningDataReset")
        tbWarningEventDelete.Text = ResourcesString("tmWarningEventReset")

    End Sub

    ''' <summary>
    ''' The shared wizard data is cast to CFileDirManager; an object of any other type makes CType
    ''' throw an InvalidCastException.
    ''' </summary>
    Protected Overrides Sub SetLocalData(ByVal value As CDataWizardBase)
        MyBase.SetLocalData(value)

        m_FileDirManager = CType(value, CFileDirManager)

    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        ' Manual downloads pass 0 to 1 to AddRange and other actions pass 0 to 0; item 1 is the
        ' mode in which ValidateData and the ChangedItem handlers use the typed file name.
        If m_Action = EnumVarie.eAction.ManualDownloadDataEvent Then
            m_DataFileNameMode.AddRange("optSetFileNameMode", 0, 1)
            m_EventFileNameMode.AddRange("optSetFileNameMode", 0, 1)
        Else
            m_DataFileNameMode.AddRange("optSetFileNameMode", 0, 0)
            m_EventFileNameMode.AddRange("optSetFileNameMode", 0, 0)
        End If

    End Sub

    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        MyBase.OnShown(e)

        ' The download mode and period frames appear only for manual downloads.
        frmDownloadMode.Visible = (m_Action = EnumVarie.eAction.ManualDownloadDataEvent)
        frmDownloadPeriod.Visible = (m_Action = EnumVarie.eAction.ManualDownloadDataEvent)

        ' Automatic and service actions enlarge both frames; service shows the record-count panels
        ' and automatic shows the delete warnings instead, so exactly one of the two appears.
        If m_Action = EnumVarie.eAction.AutomaticDownloadDataEvent Or m_Action = EnumVarie.eAction.ServiceDownloadDataEvent Then
            frmDownloadData.Size = New System.Drawing.Size(314, 279)
            frmDownloadEvent.Size = New System.Drawing.Size(314, 279)
            pnlServiceDataDownload.Visible = (m_Action = EnumVarie.eAction.ServiceDownloadDataEvent)
            pnlServiceEventDownload.Visible = (m_Action = EnumVarie.eAction.ServiceDownloadDataEvent)

            tbWarningDataDelete.Visible = (m_Action = EnumVarie.eAction.AutomaticDownloadDataEvent)
            tbWarningEventDelete.Visible = (m_Action = EnumVarie.eAction.AutomaticDownloadDataEvent)

            ' Without DBInfo the reference labels and the record-count limits keep their previous
            ' values.
            If m_FileDirManager.DBInfo IsNot Nothing Then
                Dim myValue As Integer

                ' Resets the stored download mode to 0 for automatic and service actions.
                m_FileDirManager.DownloadMode = 0

                'DOWNLOAD DATI
                myValue = 0
                ' Equal start and end pointers take the no-valid-record branch, which shows the
                ' raw pointers and leaves the count at 10000. Otherwise the labels show
                ' GetRealRecNumber of each pointer and the count is 10000 minus the inclusive
                ' span: RecStart 5 and RecEnd 14 give 10000 - (9 + 1) = 9990.
                If m_FileDirManager.DBInfo.FileInfoData.RecStart = m_FileDirManager.DBInfo.FileInfoData.RecEnd Then
                    myValue = 10000
                    Label17.Text = ResourcesString("tmRefANoValidRecord")
                    Label16.Text = ResourcesString("tmRefBNoValidRecord")
                    lblDataRefA.Text = m_FileDirManager.DBInfo.FileInfoData.RecStart.ToString
                    lblDataRefB.Text = m_FileDirManager.DBInfo.FileInfoData.RecEnd.ToString
                Else
                    lblDataRefA.Text = m_FileDirManager.DBInfo.FileInfoData.GetRealRecNumber(m_FileDirManager.DBInfo.FileInfoData.RecStart).ToString
                    lblDataRefB.Text = m_FileDirManager.DBInfo.FileInfoData.GetRealRecNumber(m_FileDirManager.DBInfo.FileInfoData.RecEnd).ToString
                    myValue = 10000 - (CType(m_FileDirManager.DBInfo.FileInfoData.RecEnd - m_FileDirManager.DBInfo.FileInfoData.RecStart, Int16) + 1)
                End If
                lblTotalDataInvalidRec.Text = myValue.ToString

                ' The limits are symmetric around zero, so a count of 9990 allows values from
                ' -9990 to 9990.
                m_ServiceNumRecDataToRead.Maximum = myValue
                m_ServiceNumRecDataToRead.Minimum = 0 - myValue

                'DOWNLOAD EVENTI
                If m_FileDirManager.DBInfo.FileInfoEvent.RecStart = m_FileDirManager.DBInfo.FileInfoEvent.RecEnd Then
                    myValue = 10000
                    Label7.Text = ResourcesString("tmRefANoValidRecord")
                    Label8.Text = ResourcesString("tmRefBNoValidRecord")
                    lblEventRefA.Text = m_FileDirManager.DBInfo.FileInfoEvent.RecStart.ToString
                    lblEventRefB.Text = m_FileDirManager.DBInfo.FileInfoEvent.RecEnd.ToString
                Else
                    lblEventRefA.Text = m_FileDirManager.DBInfo.FileInfoEvent.GetRealRecNumber(m_FileDirManager.DBInfo.FileInfoEvent.RecStart).ToString
                    lblEventRefB.Text = m_FileDirManager.DBInfo.FileInfoEvent.GetRealRecNumber(m_FileDirManager.DBInfo.FileInfoEvent.RecEnd).ToString
                    myValue = 10000 - (CType(m_FileDirManager.DBInfo.FileInfoEvent.RecEnd - m_FileDirManager.DBInfo.FileInfoEvent.RecStart, Int16) + 1)
                End If
                lblTotalEventInvalidRec.Text = myValue.ToString

                m_ServiceNumRecEventToRead.Maximum = myValue
                m_ServiceNumRecEventToRead.Minimum = 0 - myValue
            End If
        End If

        ' Item 1 of the download mode group, the one that enables the period frame, can be chosen
        ' only in manual downloads.
        m_DownloadMode.EnableItem(1, m_Action = EnumVarie.eAction.ManualDownloadDataEvent)

    End Sub

    ''' <summary>
    ''' Copies every control back into the bound object, taking the folders from the full-path
    ''' fields rather than the compressed text boxes.
    ''' </summary>
    Public Overrides Sub GetControlData()
        MyBase.GetControlData()

        With m_FileDirManager
            .DataDownload = chkDataDownload.Checked
            .EventDownload = chkEventDownload.Checked
            .DataFileNameMode = m_DataFileNameMode.SelectedItem
            .FileNameData = txtFileNameData.Text
            .FileNameEvent = txtFileNameEvent.Text
            .EventFileNameMode = m_EventFileNameMode.SelectedItem
            .DirDataFilesXLS = m_DirDataFilesXLS
            .DirEventFilesXLS = m_DirEventFilesXLS
            .DownloadMode = m_DownloadMode.Value
            ' Both dates are rebuilt at midnight, so only the day part of each picker is stored.
            .DateStart = New Date(dtpDateStart.Value.Year, dtpDateStart.Value.Month, dtpDateStart.Value.Day, 0, 0, 0)
            .DateEnd = New Date(dtpDateEnd.Value.Year, dtpDateEnd.Value.Month, dtpDateEnd.Value.Day, 0, 0, 0)
            .ServiceNumRecDataToRead = CType(m_ServiceNumRecDataToRead.Value, Integer)
            .ServiceNumRecEventToRead = CType(m_ServiceNumRecEventToRead.Value, Integer)
        End With

    End Sub

    ''' <summary>
    ''' Loads the bound object into the controls and full-path fields; the service record counts are
    ''' not read back.
    ''' </summary>
    Public Overrides Sub SetControlData()
        MyBase.SetControlData()

        With m_FileDirManager
            chkDataDownload.Checked = .DataDownload
            chkEventDownload.Checked = .EventDownload
            m_DataFileNameMode.SelectedItem = .DataFileNameMode
            txtFileNameData.Text = .FileNameData
            txtFileNameEvent.Text = .FileNameEvent

            m_EventFileNameMode.SelectedItem = .EventFileNameMode

            m_DirDataFilesXLS = .DirDataFilesXLS
            m_DirEventFilesXLS = .DirEventFilesXLS

            ' Passes 40 to PathCompress for display only; the full paths stay in the fields.
            txtDirDataFilesXLS.Text = PathCompress(m_DirDataFilesXLS, 40)
            txtDirEventFilesXLS.Text = PathCompress(m_DirEventFilesXLS, 40)

            txtFileNameData.Text = .FileNameData
            txtFileNameEvent.Text = .FileNameEvent

            m_DownloadMode.Value = .DownloadMode

            dtpDateStart.Value = .DateStart
            dtpDateEnd.Value = .DateEnd

            ' Both service record counts always start at 0, whatever GetControlData stored
            ' earlier.
            m_ServiceNumRecDataToRead.Value = 0
            m_ServiceNumRecEventToRead.Value = 0
        End With

    End Sub

    ''' <summary>
    ''' Going back skips every check. Otherwise the first failure shows a message, focuses the
    ''' offending control and returns False, checking in order the data folder, data file name and
    ''' extension, the same for events, and then the period.
    ''' </summary>
    Protected Overrides Function ValidateData() As Boolean

        If buttonRet = EButtonRet.ButtonBack Then Return True

        If chkDataDownload.Checked Then

            If m_DirDataFilesXLS = "" OrElse Not IsValidDir(m_DirDataFilesXLS) Then
                MsgBox(ResourcesString("tmDestDataFolderError"), MsgBoxStyle.Information)
                txtDirDataFilesXLS.Focus()
                Return False
            End If

            ' A typed name is required only in file name mode 1; it must be non-empty and pass
            ' IsValidFileName.
            If m_DataFileNameMode.SelectedItem = 1 AndAlso (txtFileNameData.Text = "" Or Not IsValidFileName(txtFileNameData.Text)) Then
                MsgBox(ResourcesString("tmFileNameDataError"), MsgBoxStyle.Information)
                txtFileNameData.Focus()
                Return False
            End If

            ' A name with no extension is accepted; any other extension must be .XLS, compared in
            ' upper case, so report.xls passes and report.csv fails.
            If m_DataFileNameMode.SelectedItem = 1 AndAlso Path.GetExtension(txtFileNameData.Text) <> "" AndAlso Path.GetExtension(txtFileNameData.Text).ToUpper() <> ".XLS" Then
                MsgBox(ResourcesString("tmFileXLSExtensionError"), MsgBoxStyle.Information)
                txtFileNameData.Focus()
                Return False
            End If

        End If

        If chkEventDownload.Checked Then
            If m_DirEventFilesXLS = "" OrElse Not IsValidDir(m_DirEventFilesXLS) Then
                MsgBox(ResourcesString("tmDestEventFolderError"), MsgBoxStyle.Information)
                txtDirEventFilesXLS.Focus()
                Return False
            End If
            If m_EventFileNameMode.SelectedItem = 1 AndAlso (txtFileNameEvent.Text = "" Or Not IsValidFileName(txtFileNameEvent.Text)) Then
                MsgBox(ResourcesString("tmFileNameEventError"), MsgBoxStyle.Information)
                txtFileNameEvent.Focus()
                Return False
            End If

            If m_EventFileNameMode.SelectedItem = 1 AndAlso Path.GetExtension(txtFileNameEvent.Text) <> "" AndAlso Path.GetExtension(txtFileNameEvent.Text).ToUpper() <> ".XLS" Then
                MsgBox(ResourcesString("tmFileXLSExtensionError"), MsgBoxStyle.Information)
                txtFileNameEvent.Focus()
                Return False
            End If
        End If

        ' Only download mode 1 checks the period; a start later than the end fails, while equal
        ' values pass because Compare returns 0.
        If m_DownloadMode.Value = 1 AndAlso Date.Compare(dtpDateStart.Value, dtpDateEnd.Value) > 0 Then
            MsgBox(ResourcesString("tmSelezionePeriodoError"), MsgBoxStyle.Information)
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Keeps the data panels and the data warning enabled only while data download is checked.
    ''' </summary>
    Private Sub chkDataDownload_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkDataDownload.CheckedChanged
        pnlDownloadData.Enabled = chkDataDownload.Checked

        pnlServiceDataDownload.Enabled = chkDataDownload.Checked
        tbWarningDataDelete.Enabled = chkDataDownload.Checked

    End Sub

    ''' <summary>
    ''' Same rule for the event panels and the event warning.
    ''' </summary>
    Private Sub chkEventDownload_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkEventDownload.CheckedChanged
        pnlDownloadEvent.Enabled = chkEventDownload.Checked

        pnlServiceEventDownload.Enabled = chkEventDownload.Checked
        tbWarningEventDelete.Enabled = chkEventDownload.Checked
    End Sub

    ''' <summary>
    ''' The field and text box change only when the dialog returns True; cancelling keeps the
    ''' previous folder.
    ''' </summary>
    Private Sub cmdSelectDataXLSDir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSelectDataXLSDir.Click
        Dim path As String = m_DirDataFilesXLS
        If BrowseForFolder(Environment.SpecialFolder.Desktop, My.Computer.FileSystem.SpecialDirectories.MyDocuments, path, ResourcesString("tmSelectFolderDataFilesXLS")) Then
            m_DirDataFilesXLS = path
            txtDirDataFilesXLS.Text = PathCompress(m_DirDataFilesXLS, 40)
        End If

    End Sub

    ''' <summary>
    ''' The event picker reuses the data folder prompt text and updates only the event folder.
    ''' </summary>
    Private Sub cmdSelectEventXLSDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectEventXLSDir.Click
        Dim path As String = m_DirEventFilesXLS
        If BrowseForFolder(Environment.SpecialFolder.Desktop, My.Computer.FileSystem.SpecialDirectories.MyDocuments, path, ResourcesString("tmSelectFolderDataFilesXLS")) Then
            m_DirEventFilesXLS = path
            txtDirEventFilesXLS.Text = PathCompress(m_DirEventFilesXLS, 40)
        End If

    End Sub

    ''' <summary>
    ''' Opens a folder dialog that starts at SelectedPath, or at DefaultPath when SelectedPath is
    ''' empty, creating that start folder first if it does not exist. SelectedPath is ByRef and is
    ''' overwritten only when the user confirms with OK, the only case that returns True.
    ''' </summary>
    Private Function BrowseForFolder(ByVal RootFolder As Environment.SpecialFolder, ByVal DefaultPath As String, ByRef SelectedPath As String, ByVal DescriptionText As String) As Boolean
        Dim FileBrowser As New System.Windows.Forms.FolderBrowserDialog

        FileBrowser.RootFolder = RootFolder
        If SelectedPath = "" Then
            If Not Directory.Exists(DefaultPath) Then
                Directory.CreateDirectory(DefaultPath)
            End If
            FileBrowser.SelectedPath = DefaultPath
        Else
            If Not Directory.Exists(SelectedPath) Then
                Directory.CreateDirectory(SelectedPath)
            End If
            FileBrowser.SelectedPath = SelectedPath
        End If
        FileBrowser.ShowNewFolderButton = True
        FileBrowser.Description = DescriptionText
        If FileBrowser.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            SelectedPath = FileBrowser.SelectedPath
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' The file name panel is enabled only in mode 1, the mode whose name ValidateData checks.
    ''' </summary>
    Private Sub m_DataFileNameMode_ChangedItem() Handles m_DataFileNameMode.ChangedItem
        pnlFileNameData.Enabled = m_DataFileNameMode.SelectedItem = 1
    End Sub

    Private Sub m_EventFileNameMode_ChangedItem() Handles m_EventFileNameMode.ChangedItem
        pnlFileNameEvent.Enabled = m_EventFileNameMode.SelectedItem = 1
    End Sub

    ''' <summary>
    ''' The period frame is enabled only while download mode 1 is selected.
    ''' </summary>
    Private Sub m_DownloadMode_ChangedItem(ByVal oldItem As Integer, ByVal newItem As Integer) Handles m_DownloadMode.ChangedItem
        frmDownloadPeriod.Enabled = (newItem = 1)
    End Sub

End Class
