''' <summary>
''' Groups the shared enumerations: action codes, date and time display modes, password mode, form
''' and button kinds, serial port numbers and module codes stored as Short.
''' </summary>
Public Module EnumVarie

    ''' <summary>
    ''' No values are given, so members are numbered from 0 in declaration order; inserting a member
    ''' shifts the value of every later one.
    ''' </summary>
    Public Enum eAction
        'LAySettingCACType
        NewGruppo
        EditGruppo
        RxNewImpianto
        NewImpianto
        NewEditGruppo

        TxImpiantoRS485
        TxGruppoRs485

        'FDu
        ManualDownloadDataEvent
        AutomaticDownloadDataEvent
        ServiceDownloadDataEvent

        'FTstRs485
        ServiceTestTxRxImpiantoRs485

        'FIPStateNoEdit
        ResetCmd

        'New Impianto By Rs485
        NewImpiantoRS485
        'New Impianto by GSM
        NewImpiantoGSM

        TxImpiantoGSM
        TxGruppoGSM

        'MENU Tools
        ViewVariable
        ImportFromFile
        ExportToFile

        'TestDBConvert
        TestDBConvert
        ReadDBInfo
    End Enum

    Public Enum eDateMode
        dmDayMonth
        dmMonthDay
    End Enum

    Public Enum eTimeMode
        tmNormalTime
        tmAMPMTime
    End Enum

    Public Enum ePasswordMode
        epLogin
        epNew
    End Enum

    Public Enum EFormType
        ftDialog
        ftWizard
        ' The forms set to these show the dialog buttons (OK, Cancel).
        ntEmpty = ftDialog
        Login = ftDialog
        SingleInstance = ftDialog
        NDF = ftDialog
    End Enum

    Public Enum EButtonRet
        ButtonOk
        ButtonCancel
        ButtonNext
        ButtonBack
    End Enum

    Public Enum eSerialPort
        ''' <summary>
        ''' Numbering starts at 1 so each value equals its port number; the default 0 names no
        ''' member.
        ''' </summary>
        Com1 = 1
        Com2 = 2
        Com3 = 3
        Com4 = 4
        Com5 = 5
        Com6 = 6
        Com7 = 7
        Com8 = 8
        Com9 = 9
        Com10 = 10
    End Enum

    ''' <summary>
    ''' Values are explicit and out of order, so the numeric code matters, not the position; VMU_P
    ''' is 3, VMU_P2 is 8.
    ''' </summary>
    Public Enum eModuleCode As Short
        NO_MODULE = 0
        VMU_S0 = 2
        VMU_S30 = 5
        VMU_P = 3
        VMU_P2 = 8
        VMU_O_AT = 7
        VMU_O_I2 = 6
        VMU_O_I2_R2 = 4
        VMU_M_BASE = 1
    End Enum

End Module
