''' <summary>
''' Codes of the group wizards: communication and plant type of CGruppoMaster, and the option
''' values the pages and CGestioneImpianti compare the parameter classes with.
''' </summary>
Partial Public Module EnumVarie

    ''' <summary>
    ''' CGruppoMaster.TipoComunicazione: 0 = RS485 or Ethernet, 1 = GSM, 2 = RS485 modem
    ''' (CanAddGruppo). No plant of this program gets RS485VMU.
    ''' </summary>
    Public Enum eCommunicationType As Short
        Seriale = 0
        GSM = 1
        RS485VMU = 3
    End Enum

    ''' <summary>
    ''' CGruppoMaster.TipoImpianto: one group, or a complex plant of several groups.
    ''' </summary>
    Public Enum eTypeOfCentral As Short
        VMU = 0
        Complex = 1
    End Enum

End Module

''' <summary>
''' Engineering units of UnitaIngFormat (1 = °F and W/ft²).
''' </summary>
Public Enum UnitaIngegneristicaFormat As Short
    Celsius = 0
End Enum

''' <summary>
''' String table ids of the error frame labels (the sibling pages use the same numbers).
''' </summary>
Public Enum eResStr
    tmlblError = 1370
    tmLabel2ErrorParameter = 1372
    tmLabel3ErrorParameter = 1373
End Enum

Partial Public Class CVmuMMainParameter
    Public Enum CheckBoxPVEfficiencyEnableEnum As Short
        Enabled = 1
    End Enum

    ''' <summary>
    ''' Type 0 takes no PV parameters, so PVPRef and PVTotalArea are not recalculated for it.
    ''' </summary>
    Public Enum RadioButtonPVEfficiencyCalcTypeEnum As Short
        ManualType = 0
    End Enum

    ''' <summary>
    ''' The default of ErrorStringNotConnected.
    ''' </summary>
    Public Enum eErrorStringNotConnected As Short
        Allarme = 1
    End Enum
End Class

Partial Public Class CVmuSParameter
    Public Enum CheckBoxCopyToAllNextVmuSEnum As Short
        Checked = 1
    End Enum
End Class

Partial Public Class CLinkAlarm
    ''' <summary>
    ''' An output whose use mode is 1 is offered as an alarm target (CaricaListAlarmLink).
    ''' </summary>
    Public Enum ComboBoxUseModeEnum As Short
        LinkAlarm = 1
    End Enum
End Class
