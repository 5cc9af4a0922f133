''' <summary>
''' Contract for a record processor: progress callbacks, a ProcessMode status, file info, per-record
''' byte input and termination.
''' </summary>
Public Interface IDownloadDB
    Sub SetOperationCallBack(ByVal OperationTotalStep As OperationTotalStepCallBack, _
                             ByVal OperationCurrentStep As OperationCurrentStepCallBack)

    Property ProcessModeStatus As ProcessMode
    Function FileInfo() As CFileInfo
    Sub ProcessRecord(ByVal ab() As Byte)
    Sub TerminateProcess()
End Interface
