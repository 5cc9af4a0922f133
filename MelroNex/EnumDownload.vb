''' <summary>
''' Values of the download settings that the forms name: one enum each, one name each value.
''' </summary>
Partial Public Module EnumVarie

    ''' <summary>
    ''' CCommConfig.SelNetworkAdd and CGruppoMaster.NetworkAdd: 1 is the address typed by hand
    ''' (FWCommConfig item 1; the first group of a plant).
    ''' </summary>
    Public Enum eNetworkAdd
        Manual = 1
    End Enum

    ''' <summary>
    ''' CCommConfig.VerifyModule, the items of frmVerifyModule.
    ''' </summary>
    Public Enum eVerifyModule
        NoVerify = 0
        VerifyModuleType = 1
    End Enum

    ''' <summary>
    ''' CDownloadImpianto.SelectGruppo, the items of frmSelectGruppo (1 is the one chosen group).
    ''' </summary>
    Public Enum eSelGruppoDownload
        Impianto = 0
    End Enum

    ''' <summary>
    ''' CListaImpianti.m_TipoImpianto, the plant list's own type (not its groups' eTypeOfCentral): the
    ''' plants this program makes or receives are Standard, the ones the download page lists.
    ''' </summary>
    Public Enum enTipoImpianto As Short
        Standard = 0
    End Enum

    ''' <summary>
    ''' CFileDirManager.DownloadMode, the items of frmDownloadMode (0 is the whole memory).
    ''' </summary>
    Public Enum eDownloadRecMode
        ChooseIntervalDate = 1
    End Enum

End Module

Partial Public Class CCommConfig

    ''' <summary>
    ''' CCommConfig.InterfaceType: the items of frmInterfaceType (RS232 one instrument, RS485 the
    ''' plant bus). StandardCpo has no item.
    ''' </summary>
    Public Enum EnumInterfaceType
        RS232 = 0
        RS485 = 1
        StandardCpo = 2
    End Enum

End Class
