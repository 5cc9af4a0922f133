''' <summary>
''' Connection outcome codes; OK is 0, the default for an unset variable.
''' </summary>
Public Enum ConnectStatus
    OK
    Fail
    Cancel
    ComPortNotPresentOrBusy
    NoServerConnect
End Enum
