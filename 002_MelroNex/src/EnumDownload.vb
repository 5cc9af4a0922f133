''' <summary>
''' Values of the download settings that the forms name: one enum each, one name each value.
''' </summary>
Partial Public Module EnumVarie

    ''' <summary>
    ''' CCommConfig.InterfaceType, the items of frmInterfaceType: RS232 reaches one instrument, RS485
    ''' the plant bus. StandardCpo has no item.
    ''' </summary>
    Public Enum eInterface
        RS232 = 0
        RS485 = 1
        StandardCpo = 2
    End Enum

    ''' <summary>
    ''' CCommConfig.SelNetworkAdd and CGruppoMaster.NetworkAdd: 1 is the address typed by hand
    ''' (FWCommConfig item 1; the first group of a plant).
    ''' </summary>
    Public Enum eNetworkAdd
        AddressManual = 1
    End Enum

    ''' <summary>
    ''' CCommConfig.VerifyModule, the items of frmVerifyModule.
    ''' </summary>
    Public Enum eVerifyModule
        NotPresent = 0
        Present = 1
    End Enum

    ''' <summary>
    ''' CDownloadImpianto.SelectGruppo, the items of frmSelectGruppo (1 is the one chosen group).
    ''' </summary>
    Public Enum eSelGruppo
        All = 0
    End Enum

    ''' <summary>
    ''' CFileDirManager.DownloadMode, the items of frmDownloadMode (0 is the whole memory).
    ''' </summary>
    Public Enum eDownloadRecMode
        ChooseIntervalDate = 1
    End Enum

End Module
