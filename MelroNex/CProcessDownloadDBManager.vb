''' <summary>
''' Collects the database descriptions of the groups being downloaded and turns each into the
''' download processes it needs. The caller sets the progress callbacks, then calls Add once per
''' CDBInfo. Add returns the processes just created and also keeps them in a shared list. Cancel and
''' TerminateProcess then act on that whole list.
''' </summary>
Public Class CProcessDownloadDBManager
    Private m_ListDBInfo As List(Of CDBInfo)

    ''' <summary>
    ''' istanza chiamante: serve a per sapere se si tratta 
    ''' di un singolo gruppo o tutto impianto
    ''' </summary>
    Private m_DownloadImpianto As CDownloadImpianto

    Private m_ListDownloadDB As List(Of IDownloadDB)

    Private m_FileDirManager As CFileDirManager

    'CALLBACK
    Private m_OperationTotalStepCallBack As OperationTotalStepCallBack = Nothing
    Private m_OperationCurrentStepCallBack As OperationCurrentStepCallBack = Nothing

    Public Sub New(ByVal di As CDownloadImpianto, ByVal fdm As CFileDirManager)
        MyBase.New()
        m_ListDBInfo = New List(Of CDBInfo)
        m_ListDownloadDB = New List(Of IDownloadDB)

        m_DownloadImpianto = di
        m_FileDirManager = fdm
    End Sub

    ''' <summary>
    ''' Imposta la richiama di callback
    ''' </summary>
    Public Sub SetOperationCallBack(ByVal OperationTotalStep As OperationTotalStepCallBack, _
        ByVal OperationCurrentStep As OperationCurrentStepCallBack)

        m_OperationTotalStepCallBack = OperationTotalStep
        m_OperationCurrentStepCallBack = OperationCurrentStep
    End Sub

    Public Function Add(ByVal dbInfo As CDBInfo) As List(Of IDownloadDB)
        ' The CDBInfo is kept even when neither of its files leads to a process.
        m_ListDBInfo.Add(dbInfo)
        Dim RetList As List(Of IDownloadDB)
        RetList = New List(Of IDownloadDB)

        ' A process is built only when the file manager enables that kind of download and the file
        ' itself is flagged with DownloadRecInterval. A database with zero, one or two flagged
        ' files therefore gives zero, one or two processes.
        If m_FileDirManager.EventDownload Then
            If dbInfo.FileInfoEvent.DownloadRecInterval Then
                Dim obj As CProcessEvent
                obj = New CProcessEvent(m_FileDirManager, _
                    m_DownloadImpianto.SelectGruppo = 1, _
                    dbInfo.NomeGruppo, dbInfo.UnitaIngegneristica, dbInfo.FileInfoEvent)
                obj.SetOperationCallBack(m_OperationTotalStepCallBack, m_OperationCurrentStepCallBack)
                m_ListDownloadDB.Add(obj)
                RetList.Add(obj)
            End If
        End If

        If m_FileDirManager.DataDownload Then
            If dbInfo.FileInfoData.DownloadRecInterval Then
                Dim obj As CProcessMisure
                obj = New CProcessMisure(m_FileDirManager, _
                    m_DownloadImpianto.SelectGruppo = 1, _
                    dbInfo.NomeGruppo, dbInfo.UnitaIngegneristica, dbInfo.FileInfoData)
                obj.SetOperationCallBack(m_OperationTotalStepCallBack, m_OperationCurrentStepCallBack)
                m_ListDownloadDB.Add(obj)
                RetList.Add(obj)
            End If
        End If
        ' Holds only this call's processes, while ListDownloadDB keeps growing with every Add.
        Return RetList
    End Function

    Public Sub Cancel()
        Dim IDb As IDownloadDB
        For Each IDb In m_ListDownloadDB
            ' Only processes whose file is still flagged for download are set to Abort. The others
            ' keep their current mode.
            If IDb.FileInfo.DownloadRecInterval Then
                IDb.ProcessModeStatus = ProcessMode.Abort
            End If
        Next
    End Sub

    Public ReadOnly Property ListDownloadDB() As List(Of IDownloadDB)
        Get
            Return m_ListDownloadDB
        End Get
    End Property

    Public ReadOnly Property ListDBInfo() As List(Of CDBInfo)
        Get
            Return m_ListDBInfo
        End Get
    End Property


    ''' <summary>
    ''' Calls TerminateProcess on every created process in order. The result is always True,
    ''' whatever the processes do.
    ''' </summary>
    Public Function TerminateProcess() As Boolean
        For Each IDb In m_ListDownloadDB
            IDb.TerminateProcess()
        Next
        Return True
    End Function

End Class
