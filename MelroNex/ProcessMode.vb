''' <summary>
''' Processing states; unnumbered, so NotStarted is 0, a new variable's default.
''' </summary>
Public Enum ProcessMode
    NotStarted
    InProgress
    Normal
    Abort
    Suspend
    DownloadCommError
    ExportError
End Enum
