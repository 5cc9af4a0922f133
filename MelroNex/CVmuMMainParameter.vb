''' <summary>
''' Holds the main VMUm configuration as Short fields and moves it between a profile file, two
''' project database tables, the instrument's register blocks and a printable label/value list.
''' SaveData and LoadData keep one profile key per field. LoadDataFromDBInstr and SaveDataToDBInstr
''' spread the values over a main and a PV parameter row, packing byte-sized settings and
''' LinkAlarm's DigInUseBitMask words into shared columns. For the instrument, Add picks the
''' CMemoryMap blocks for a pass, FillMap packs the fields into their buffers before a write, and
''' GetMap unpacks them after a read, with several fields sharing one register or one byte. CopyTo
''' and AggiornaParametriComuni copy settings between instances, and GetTableToPrint renders them
''' through resource strings, partly gated by the master group's NetworkAdd.
''' </summary>
Public Class CVmuMMainParameter
    Inherits CDataWizardBaseLinkAlarm
    Implements IMemoryMap

    ''' <summary>
    ''' Printed on a 0.1 scale, so 250 shows as 25.0 in the temperature unit chosen by
    ''' UnitaIngFormat.
    ''' </summary>
    Private Const Default_PVNominalWorkCellTemp As Short = 250

    ''' <summary>
    ''' Only the exact value 1 makes Add list the two clock blocks, so any other value, including
    ''' LoadData's fallback, leaves the instrument clock unset. The value is also read from the
    ''' database and printed through the optDataOra item list.
    ''' </summary>
    Private m_DataOra As Short = 0
    ''' <summary>
    ''' Travels as register &amp;H66, offset 6 of the &amp;H63 block, and comes back from the same
    ''' offset in GetMap. It is printed as one of two status strings, choosing between 0 and any
    ''' other value.
    ''' </summary>
    Private m_DayLightSaving As Short = 0
    ''' <summary>
    ''' Offset 20 of the &amp;H55 block (register &amp;H5F). GetTableToPrint lists the logging
    ''' interval only when this is exactly 1.
    ''' </summary>
    Private m_DataLogEnable As Short = 0
    ''' <summary>
    ''' Offset 22 of the &amp;H55 block (register &amp;H60), the last register of that block. It is
    ''' printed through the optTimeInterval item list, and only while DataLogEnable is 1.
    ''' </summary>
    Private m_DataLogTimeInt As Short = 0
    ''' <summary>
    ''' Has no register of its own. FillMap folds it, SourceACEnergy and EnergyCounterInstr into one
    ''' byte of the &amp;H75 block, and only the exact value 1 counts as enabled there.
    ''' AggiornaParametriComuni forces it to 0 on the target.
    ''' </summary>
    Private m_DCACEfficiencyEnable As Short = 0
    ''' <summary>
    ''' Read only when DC/AC efficiency is enabled. With 0, FillMap sends the marker byte 1 and
    ''' GetTableToPrint shows the prescaler. With any other value, the byte carries
    ''' EnergyCounterInstr and the print shows the counter choice.
    ''' </summary>
    Private m_SourceACEnergy As Short = 0
    ''' <summary>
    ''' First register of the &amp;H52 block (register &amp;H52). It is printed in thousandths, only
    ''' when DC/AC efficiency is on and SourceACEnergy is 0.
    ''' </summary>
    Private m_DigitalInputPrescaler As Short = 0
    ''' <summary>
    ''' Reaches the instrument only as the low byte of the shared efficiency byte. A round trip
    ''' through FillMap and GetMap therefore keeps only values 2 to 255, and GetMap falls back to 2
    ''' whenever the byte is 0 or 1.
    ''' </summary>
    Private m_EnergyCounterInstr As Short = 0
    ''' <summary>
    ''' Offset 12 of the &amp;H55 block (register &amp;H5B). In the database only its low byte is
    ''' kept, because the high byte of its column holds the low byte of DigInUseBitMask(0).
    ''' </summary>
    Private m_PVEfficiencyEnable As Short = 0
    ''' <summary>
    ''' Offset 14 of the &amp;H55 block (register &amp;H5C). In printing, 0 hides all panel data and
    ''' 2 is the only type that also lists the nominal cell temperature. LoadData falls back to 1
    ''' rather than this initializer.
    ''' </summary>
    Private m_PVEfficiencyCalcType As Short = 0
    ''' <summary>
    ''' Offset 16 of the &amp;H55 block (register &amp;H5D). A nonzero value makes GetTableToPrint
    ''' list StringControlWindowAlarm. The database keeps only its low byte beside
    ''' DigInUseBitMask(1).
    ''' </summary>
    Private m_StringControlFunction As Short = 0
    ''' <summary>
    ''' Sent alone in the one-register &amp;H50 block and stored whole in its database column,
    ''' unlike most neighbouring settings. It is printed as a plain number.
    ''' </summary>
    Private m_Password As Short = 0
    ''' <summary>
    ''' Register &amp;H63, first of the &amp;H63 block. Its database column keeps only the low byte,
    ''' with the high byte of DigInUseBitMask(1) above it.
    ''' </summary>
    Private m_BaudRate As Short = 0
    ''' <summary>
    ''' One of the two links counted by GetCountErrorLinkToCode. The instrument gets it as byte 0 of
    ''' the &amp;H82 buffer, and the database as the low byte of the m_AlarmLinkModuleError column,
    ''' so only its low byte survives either store. Its code must exist in LinkAlarm's list for
    ''' printing.
    ''' </summary>
    Private m_AlarmLinkModuleError As Short = 0
    ''' <summary>
    ''' Byte 1 of the &amp;H82 buffer and the high byte of the m_AlarmLinkModuleError database
    ''' column. It is counted with the module error link but never printed.
    ''' </summary>
    Private m_AlarmLinkProbeError As Short = 0
    ''' <summary>
    ''' Has no register or database column. LoadData falls back to the same 1 as this initializer,
    ''' while LoadDataFromDBInstr and GetMap overwrite it with eErrorStringNotConnected.Allarme.
    ''' CopyTo and AggiornaParametriComuni leave the target's value untouched.
    ''' </summary>
    Private m_ErrorStringNotConnected As Short = 1
    ''' <summary>
    ''' Counted by GetCountAlarmLinkToCode. The instrument carries it whole at register &amp;H90
    ''' when one of the &amp;H90 blocks is valid, but the database keeps only its low byte, in
    ''' m_Reserved.
    ''' </summary>
    Private m_AlarmLinkTheftFibraOttica As Short = 0
    ''' <summary>
    ''' A 0/1 flag that never travels as 0 or 1. FillMap turns it into one of two signed constants
    ''' at &amp;H5020, and the database keeps it as the high byte of m_Reserved.
    ''' </summary>
    Private m_AlarmNegativeCurrentString As Short = 0

    '/////////////////////
    Private m_PVMaximumPower As Short = 100
    ''' <summary>
    ''' Offset 6 of the &amp;H55 block (register &amp;H58), printed as a percentage per temperature
    ''' degree on a 0.001 scale.
    ''' </summary>
    Private m_PVPowerTempCoeff As Short = 0
    ''' <summary>
    ''' Offset 8 of the &amp;H55 block (register &amp;H59). GetTableToPrint lists it only when
    ''' PVEfficiencyCalcType is 2.
    ''' </summary>
    Private m_PVNominalWorkCellTemp As Short = Default_PVNominalWorkCellTemp
    ''' <summary>
    ''' Offset 10 of the &amp;H55 block (register &amp;H5A). Printed on a 0.1 scale, the initializer
    ''' 80 shows as 8.0 %, and LoadData's fallback 3 shows as 0.3 %.
    ''' </summary>
    Private m_PVOtherPowerLoss As Short = 80
    ''' <summary>
    ''' Offset 18 of the &amp;H55 block (register &amp;H5E). The initializer 100 prints as 10 %, but
    ''' LoadData falls back to 0 when the key is missing.
    ''' </summary>
    Private m_StringControlWindowAlarm As Short = 100
    ''' <summary>
    ''' Register &amp;H75, the first of its block, and one of the two links counted by
    ''' GetCountAlarmLinkToCode. When it is nonzero, the set points and the delay are printed.
    ''' LoadData's fallback is 2, not 0.
    ''' </summary>
    Private m_DCACEfficiencyAlarmLink As Short = 0
    ''' <summary>
    ''' Register &amp;H76. LoadData's fallback of 10 prints as 1.0 %, while a new instance starts at
    ''' 0.
    ''' </summary>
    Private m_SetPoint1 As Short = 0
    ''' <summary>
    ''' Register &amp;H77, printed on the same 0.1 percent scale as SetPoint1.
    ''' </summary>
    Private m_SetPoint2 As Short = 0
    ''' <summary>
    ''' Register &amp;H78, printed as whole seconds: 30 shows as "30 s. ". LoadData falls back to 3.
    ''' </summary>
    Private m_Delay As Short = 0

    '/////////////////////
    Private m_UnitaIngFormat As Short = 0
    ''' <summary>
    ''' Register &amp;H65. In the database only its low byte is kept, because the high byte of its
    ''' column holds the high byte of DigInUseBitMask(2).
    ''' </summary>
    Private m_ClockFormat As Short = 0

    ''' <summary>
    ''' The six transition fields fill offsets 8 to 18 of the &amp;H75 block (registers &amp;H79 to
    ''' &amp;H7E) in the order declared here. Their initializers match LoadData's fallbacks: month 3
    ''' at hour 2 one way, month 10 at hour 3 the other.
    ''' </summary>
    Private m_MonthSolarToLegal As Short = 3
    Private m_SundaySolarToLegal As Short = 0 '0 sede 1, 1 sede 2, 2 ...
    Private m_HourSolarToLegal As Short = 2
    Private m_MonthLegalToSolar As Short = 10
    Private m_SundayLegalToSolar As Short = 0 '0 sede 1, 1 sede 2, 2 ...
    Private m_HourLegalToSolar As Short = 3

    ''' <summary>
    ''' Set once by the constructors and never replaced. Inside this class only GetTableToPrint
    ''' reads it, testing NetworkAdd.
    ''' </summary>
    Private m_GruppoMaster As CGruppoMaster = Nothing

    ''' <summary>
    ''' Has no initializer, so it starts at 0, which is also LoadData's fallback. It travels as
    ''' register &amp;H56, offset 2 of the &amp;H55 block.
    ''' </summary>
    Private m_PVPRef As Short
    ''' <summary>
    ''' Starts at 0, but LoadData falls back to 3 when the key is missing. It travels as register
    ''' &amp;H57, offset 4 of the &amp;H55 block.
    ''' </summary>
    Private m_PVTotalArea As Short

    ''' <summary>
    ''' Each map is a first register address and a count of 16-bit registers. MemoryMap holds two
    ''' bytes per register, so byte offset = 2 × (register − first). In the &amp;H55 block of 12
    ''' registers, offset 22 is register &amp;H60.
    ''' </summary>
    Private m_Map0050 As New CMemoryMap(&H50, 1, MemoryMapReadWrite.ReadWrite)
    ''' <summary>
    ''' Two registers: &amp;H52 holds the digital input prescaler and &amp;H53 the unit format.
    ''' GetMap reads the unit format from this block only.
    ''' </summary>
    Private m_Map0052_0053 As New CMemoryMap(&H52, 2, MemoryMapReadWrite.ReadWrite)
    Private m_Map0055_0060 As New CMemoryMap(&H55, 12, MemoryMapReadWrite.ReadWrite)
    ''' <summary>
    ''' Four registers, &amp;H63 to &amp;H66: baud rate, a word always sent as 0, clock format and
    ''' the daylight-saving flag.
    ''' </summary>
    Private m_Map0063_0066 As New CMemoryMap(&H63, 4, MemoryMapReadWrite.ReadWrite)
    ''' <summary>
    ''' Six write-only registers for year, month, day, hour, minute and second, in that order,
    ''' filled from the PC clock by FillMap.
    ''' </summary>
    Private m_Map0067_006C As New CMemoryMap(&H67, 6, MemoryMapReadWrite.Write)
    ''' <summary>
    ''' No method here writes or reads this buffer. Add lists it next to the clock block under the
    ''' same DataOra and TestReadWriteMode tests.
    ''' </summary>
    Private m_Map3051_UpdateDataOra As New CMemoryMap(&H3051, 1, MemoryMapReadWrite.Write)
    ''' <summary>
    ''' Twelve registers, &amp;H75 to &amp;H80: DC/AC alarm link, set points, delay, the six
    ''' transition fields, the packed efficiency byte and the maximum PV power.
    ''' </summary>
    Private m_Map0075_0080 As New CMemoryMap(&H75, 12, MemoryMapReadWrite.ReadWrite)
    ''' <summary>
    ''' One register split into two bytes, module error link then probe error link.
    ''' </summary>
    Private m_Map0082 As New CMemoryMap(&H82, 1, MemoryMapReadWrite.ReadWrite)
    ''' <summary>
    ''' From here on, each block also takes an instrument type and a compatibility value. The two
    ''' &amp;H89 blocks carry a constant 1, the &amp;H8A blocks the three DigInUseBitMask words, the
    ''' &amp;H90 blocks the theft link, and the &amp;H5020 blocks the negative-current constant
    ''' followed by 5.
    ''' </summary>
    Private m_Map0089_FWA10 As New CMemoryMap(&H89, 1, MemoryMapReadWrite.ReadWrite, CInstrBaseInfo.VMUM_Type.VMUm, &H410A)
    Private m_Map0089_FWB4 As New CMemoryMap(&H89, 1, MemoryMapReadWrite.ReadWrite, CInstrBaseInfo.VMUM_Type.VMUm, &H4204)
    Private m_Map008A_008C_FWA12 As New CMemoryMap(&H8A, 3, MemoryMapReadWrite.ReadWrite, CInstrBaseInfo.VMUM_Type.VMUm, &H410C)
    Private m_Map008A_008C_FWB7 As New CMemoryMap(&H8A, 3, MemoryMapReadWrite.ReadWrite, CInstrBaseInfo.VMUM_Type.VMUm, &H4207)
    Private m_Map0090_FWA12 As New CMemoryMap(&H90, 1, MemoryMapReadWrite.ReadWrite, CInstrBaseInfo.VMUM_Type.VMUm, &H410C)
    Private m_Map0090_FWB7 As New CMemoryMap(&H90, 1, MemoryMapReadWrite.ReadWrite, CInstrBaseInfo.VMUM_Type.VMUm, &H4207)
    Private m_Map5020_FWA10 As New CMemoryMap(&H5020, 2, MemoryMapReadWrite.ReadWrite, CInstrBaseInfo.VMUM_Type.VMUm, &H410A)
    Private m_Map5020_FWB5 As New CMemoryMap(&H5020, 2, MemoryMapReadWrite.ReadWrite, CInstrBaseInfo.VMUM_Type.VMUm, &H4205)

    Public Sub New(ByVal gm As CGruppoMaster)
        ' The fixed name becomes ClassName, so every instance built this way reads and writes the
        ' same profile section.
        MyBase.New("CVmuMMainParameter")
        InitClass(gm)
    End Sub

    ''' <summary>
    ''' ClassName names the profile section used by SaveData and LoadData. A derived class that
    ''' passes its own name keeps its values apart.
    ''' </summary>
    Public Sub New(ByVal className As String, ByVal gm As CGruppoMaster)
        MyBase.New(className)
        InitClass(gm)
    End Sub

    Private Sub InitClass(ByVal gm As CGruppoMaster)
        ' Stored as given. The group is not copied by CopyTo, so each instance keeps the one it
        ' was built with.
        m_GruppoMaster = gm
    End Sub

    ''' <summary>
    ''' This and every property below is a plain accessor with no range check, so any Short is
    ''' accepted. Limits appear only where values are packed, such as the byte-sized database
    ''' columns and the &amp;H82 register.
    ''' </summary>
    Public Property DataOra() As Short
        Get
            Return m_DataOra
        End Get
        Set(ByVal Value As Short)
            m_DataOra = Value
        End Set
    End Property

    Public Property DayLightSaving() As Short
        Get
            Return m_DayLightSaving
        End Get
        Set(ByVal Value As Short)
            m_DayLightSaving = Value
        End Set
    End Property

    Public Property DataLogEnable() As Short
        Get
            Return m_DataLogEnable
        End Get
        Set(ByVal Value As Short)
            m_DataLogEnable = Value
        End Set
    End Property

    Public Property DataLogTimeInt() As Short
        Get
            Return m_DataLogTimeInt
        End Get
        Set(ByVal Value As Short)
            m_DataLogTimeInt = Value
        End Set
    End Property

    Public Property DCACEfficiencyEnable() As Short
        Get
            Return m_DCACEfficiencyEnable
        End Get
        Set(ByVal Value As Short)
            m_DCACEfficiencyEnable = Value
        End Set
    End Property

    Public Property SourceACEnergy() As Short
        Get
            Return m_SourceACEnergy
        End Get
        Set(ByVal Value As Short)
            m_SourceACEnergy = Value
        End Set
    End Property

    Public Property DigitalInputPrescaler() As Short
        Get
            Return m_DigitalInputPrescaler
        End Get
        Set(ByVal Value As Short)
            m_DigitalInputPrescaler = Value
        End Set
    End Property

    Public Property EnergyCounterInstr() As Short
        Get
            Return m_EnergyCounterInstr
        End Get
        Set(ByVal Value As Short)
            m_EnergyCounterInstr = Value
        End Set
    End Property

    Public Property PVEfficiencyEnable() As Short
        Get
            Return m_PVEfficiencyEnable
        End Get
        Set(ByVal Value As Short)
            m_PVEfficiencyEnable = Value
        End Set
    End Property

    Public Property PVEfficiencyCalcType() As Short
        Get
            Return m_PVEfficiencyCalcType
        End Get
        Set(ByVal Value As Short)
            m_PVEfficiencyCalcType = Value
        End Set
    End Property

    Public Property StringControlFunction() As Short
        Get
            Return m_StringControlFunction
        End Get
        Set(ByVal Value As Short)
            m_StringControlFunction = Value
        End Set
    End Property

    Public Property Password() As Short
        Get
            Return m_Password
        End Get
        Set(ByVal Value As Short)
            m_Password = Value
        End Set
    End Property

    Public Property BaudRate() As Short
        Get
            Return m_BaudRate
        End Get
        Set(ByVal Value As Short)
            m_BaudRate = Value
        End Set
    End Property

    Public Property AlarmLinkModuleError() As Short
        Get
            Return m_AlarmLinkModuleError
        End Get
        Set(ByVal Value As Short)
            m_AlarmLinkModuleError = Value
        End Set
    End Property

    Public Property AlarmLinkProbeError() As Short
        Get
            Return m_AlarmLinkProbeError
        End Get
        Set(ByVal Value As Short)
            m_AlarmLinkProbeError = Value
        End Set
    End Property

    Public Property ErrorStringNotConnected() As Short
        Get
            Return m_ErrorStringNotConnected
        End Get
        Set(ByVal Value As Short)
            m_ErrorStringNotConnected = Value
        End Set
    End Property

    Public Property AlarmLinkTheftFibraOttica() As Short
        Get
            Return m_AlarmLinkTheftFibraOttica
        End Get
        Set(ByVal Value As Short)
            m_AlarmLinkTheftFibraOttica = Value
        End Set
    End Property

    Public Property AlarmNegativeCurrentString() As Short
        Get
            Return m_AlarmNegativeCurrentString
        End Get
        Set(ByVal Value As Short)
            m_AlarmNegativeCurrentString = Value
        End Set
    End Property

    Public Property PVMaximumPower() As Short
        Get
            Return m_PVMaximumPower
        End Get
        Set(ByVal Value As Short)
            m_PVMaximumPower = Value
        End Set
    End Property

    Public Property PVPowerTempCoeff() As Short
        Get
            Return m_PVPowerTempCoeff
        End Get
        Set(ByVal Value As Short)
            m_PVPowerTempCoeff = Value
        End Set
    End Property

    Public Property PVNominalWorkCellTemp() As Short
        Get
            Return m_PVNominalWorkCellTemp
        End Get
        Set(ByVal Value As Short)
            m_PVNominalWorkCellTemp = Value
        End Set
    End Property

    Public Property PVOtherPowerLoss() As Short
        Get
            Return m_PVOtherPowerLoss
        End Get
        Set(ByVal Value As Short)
            m_PVOtherPowerLoss = Value
        End Set
    End Property

    Public Property StringControlWindowAlarm() As Short
        Get
            Return m_StringControlWindowAlarm
        End Get
        Set(ByVal Value As Short)
            m_StringControlWindowAlarm = Value
        End Set
    End Property

    Public Property DCACEfficiencyAlarmLink() As Short
        Get
            Return m_DCACEfficiencyAlarmLink
        End Get
        Set(ByVal Value As Short)
            m_DCACEfficiencyAlarmLink = Value
        End Set
    End Property

    Public Property SetPoint1() As Short
        Get
            Return m_SetPoint1
        End Get
        Set(ByVal Value As Short)
            m_SetPoint1 = Value
        End Set
    End Property

    Public Property SetPoint2() As Short
        Get
            Return m_SetPoint2
        End Get
        Set(ByVal Value As Short)
            m_SetPoint2 = Value
        End Set
    End Property

    Public Property Delay() As Short
        Get
            Return m_Delay
        End Get
        Set(ByVal Value As Short)
            m_Delay = Value
        End Set
    End Property

    Public Property UnitaIngFormat() As Short
        Get
            Return m_UnitaIngFormat
        End Get
        Set(ByVal Value As Short)
            m_UnitaIngFormat = Value
        End Set
    End Property

    Public Property ClockFormat() As Short
        Get
            Return m_ClockFormat
        End Get
        Set(ByVal Value As Short)
            m_ClockFormat = Value
        End Set
    End Property

    Public Property MonthSolarToLegal() As Short
        Get
            Return m_MonthSolarToLegal
        End Get
        Set(ByVal Value As Short)
            m_MonthSolarToLegal = Value
        End Set
    End Property

    Public Property SundaySolarToLegal() As Short
        Get
            Return m_SundaySolarToLegal
        End Get
        Set(ByVal Value As Short)
            m_SundaySolarToLegal = Value
        End Set
    End Property

    Public Property HourSolarToLegal() As Short
        Get
            Return m_HourSolarToLegal
        End Get
        Set(ByVal Value As Short)
            m_HourSolarToLegal = Value
        End Set
    End Property

    Public Property MonthLegalToSolar() As Short
        Get
            Return m_MonthLegalToSolar
        End Get
        Set(ByVal Value As Short)
            m_MonthLegalToSolar = Value
        End Set
    End Property

    Public Property SundayLegalToSolar() As Short
        Get
            Return m_SundayLegalToSolar
        End Get
        Set(ByVal Value As Short)
            m_SundayLegalToSolar = Value
        End Set
    End Property

    Public Property HourLegalToSolar() As Short
        Get
            Return m_HourLegalToSolar
        End Get
        Set(ByVal Value As Short)
            m_HourLegalToSolar = Value
        End Set
    End Property

    Public Property PVPRef() As Short
        Get
            Return m_PVPRef
        End Get
        Set(ByVal Value As Short)
            m_PVPRef = Value
        End Set
    End Property

    Public Property PVTotalArea() As Short
        Get
            Return m_PVTotalArea
        End Get
        Set(ByVal Value As Short)
            m_PVTotalArea = Value
        End Set
    End Property

    ''' <summary>
    ''' Read-only, because only the constructors may bind the master group.
    ''' </summary>
    Public ReadOnly Property GruppoMaster() As CGruppoMaster
        Get
            Return m_GruppoMaster
        End Get
    End Property

    ''' <summary>
    ''' Sets both daylight-saving transition rules at once: month, which Sunday (see the field
    ''' comments) and hour for each direction.
    ''' </summary>
    Public Sub SetSolarLegalParam(ByVal MonthSolLeg As Short, ByVal SundaySolLeg As Short, ByVal HourSolLeg As Short, _
    ByVal MonthLegSol As Short, ByVal SundayLegSol As Short, ByVal HourLegSol As Short)

        ' Assigns through the properties, which only store the value, so no transition rule is
        ' checked against the others.
        MonthSolarToLegal = MonthSolLeg
        SundaySolarToLegal = SundaySolLeg
        HourSolarToLegal = HourSolLeg
        MonthLegalToSolar = MonthLegSol
        SundayLegalToSolar = SundayLegSol
        HourLegalToSolar = HourLegSol
    End Sub

    ''' <summary>
    ''' Copies only the settings shared between units. DC/AC efficiency enable and its alarm link
    ''' are forced to 0. The alarm and error links, the negative-current flag, the PV panel data,
    ''' StringControlWindowAlarm, PVPRef, PVTotalArea and ErrorStringNotConnected keep their current
    ''' values.
    ''' </summary>
    Public Sub AggiornaParametriComuni(ByVal SourceMainParameter As CVmuMMainParameter)
        With SourceMainParameter
            Me.DataOra = .DataOra
            Me.DayLightSaving = .DayLightSaving
            Me.DataLogEnable = .DataLogEnable
            Me.DataLogTimeInt = .DataLogTimeInt
            ' Forced to 0 rather than copied. With enable 0, FillMap sends a zero efficiency byte
            ' and GetTableToPrint skips both DC/AC sections for the target.
            Me.DCACEfficiencyEnable = 0
            Me.SourceACEnergy = .SourceACEnergy
            Me.DigitalInputPrescaler = .DigitalInputPrescaler
            Me.EnergyCounterInstr = .EnergyCounterInstr
            Me.PVEfficiencyEnable = .PVEfficiencyEnable
            Me.PVEfficiencyCalcType = .PVEfficiencyCalcType
            Me.StringControlFunction = .StringControlFunction
            Me.Password = .Password
            Me.BaudRate = .BaudRate
            ' Also forced to 0, which drops this link from the target's
            ' GetCountAlarmLinkToCode(Code) for every nonzero Code and adds it for Code 0.
            Me.DCACEfficiencyAlarmLink = 0
            Me.SetPoint1 = .SetPoint1
            Me.SetPoint2 = .SetPoint2
            Me.Delay = .Delay
            Me.UnitaIngFormat = .UnitaIngFormat
            Me.ClockFormat = .ClockFormat

            Me.MonthSolarToLegal = .MonthSolarToLegal
            Me.SundaySolarToLegal = .SundaySolarToLegal
            Me.HourSolarToLegal = .HourSolarToLegal
            Me.MonthLegalToSolar = .MonthLegalToSolar
            Me.SundayLegalToSolar = .SundayLegalToSolar
            Me.HourLegalToSolar = .HourLegalToSolar
        End With
    End Sub

    ''' <summary>
    ''' Copies every setting to a target that must be a CVmuMMainParameter; CType throws otherwise.
    ''' ErrorStringNotConnected and the GruppoMaster link are not copied, so the target keeps its
    ''' own.
    ''' </summary>
    Public Overrides Sub CopyTo(ByVal obj As CDataWizardBase)
        MyBase.CopyTo(obj)
        ' MyBase.CopyTo has already run when this cast throws, so a target of the wrong type is
        ' left with only the base data copied.
        Dim TarObj As CVmuMMainParameter = CType(obj, CVmuMMainParameter)

        ' LinkAlarm is not copied in this With block, so whether the masks follow depends on
        ' MyBase.CopyTo.
        With TarObj
            .DataOra = Me.DataOra
            .DayLightSaving = Me.DayLightSaving
            .DataLogEnable = Me.DataLogEnable
            .DataLogTimeInt = Me.DataLogTimeInt
            .DCACEfficiencyEnable = Me.DCACEfficiencyEnable
            .SourceACEnergy = Me.SourceACEnergy
            .DigitalInputPrescaler = Me.DigitalInputPrescaler
            .EnergyCounterInstr = Me.EnergyCounterInstr
            .PVEfficiencyEnable = Me.PVEfficiencyEnable
            .PVEfficiencyCalcType = Me.PVEfficiencyCalcType
            .StringControlFunction = Me.StringControlFunction
            .Password = Me.Password
            .BaudRate = Me.BaudRate
            .AlarmLinkModuleError = Me.AlarmLinkModuleError
            .AlarmLinkProbeError = Me.AlarmLinkProbeError
            .AlarmLinkTheftFibraOttica = Me.AlarmLinkTheftFibraOttica
            .AlarmNegativeCurrentString = Me.AlarmNegativeCurrentString
            .PVMaximumPower = Me.PVMaximumPower
            .PVPowerTempCoeff = Me.PVPowerTempCoeff
            .PVNominalWorkCellTemp = Me.PVNominalWorkCellTemp
            .PVOtherPowerLoss = Me.PVOtherPowerLoss

            .StringControlWindowAlarm = Me.StringControlWindowAlarm
            .DCACEfficiencyAlarmLink = Me.DCACEfficiencyAlarmLink
            .SetPoint1 = Me.SetPoint1
            .SetPoint2 = Me.SetPoint2
            .Delay = Me.Delay
            .UnitaIngFormat = Me.UnitaIngFormat
            .ClockFormat = Me.ClockFormat

            .MonthSolarToLegal = Me.MonthSolarToLegal
            .SundaySolarToLegal = Me.SundaySolarToLegal
            .HourSolarToLegal = Me.HourSolarToLegal
            .MonthLegalToSolar = Me.MonthLegalToSolar
            .SundayLegalToSolar = Me.SundayLegalToSolar
            .HourLegalToSolar = Me.HourLegalToSolar

            .PVPRef = Me.PVPRef
            .PVTotalArea = Me.PVTotalArea

        End With
    End Sub

    ''' <summary>
    ''' Counts how many of this unit's alarm links point to Code, from 0 to 2. Links default to 0,
    ''' so Code 0 matches every link left unset.
    ''' </summary>
    Public Overrides Function GetCountAlarmLinkToCode(ByVal Code As Short) As Short
        ' The function name acts as the result variable and accumulates the count. With theft link
        ' 4 and DC/AC link 2, Code 2 gives 1, Code 4 gives 1 and Code 0 gives 0.
        GetCountAlarmLinkToCode = 0
        ' The comparison is on the full Short values, though the database keeps only the theft
        ' link's low byte.
        If m_AlarmLinkTheftFibraOttica = Code Then
            GetCountAlarmLinkToCode += 1
        End If
        If m_DCACEfficiencyAlarmLink = Code Then
            GetCountAlarmLinkToCode += 1
        End If
    End Function

    ''' <summary>
    ''' Same count for the two error links, module error and probe error.
    ''' </summary>
    Public Overrides Function GetCountErrorLinkToCode(ByVal Code As Short) As Short
        ' With module error link 5 and probe error link 5, Code 5 gives 2. Both links share
        ' register &H82 and one database column, so they are counted together here too.
        GetCountErrorLinkToCode = 0
        If m_AlarmLinkModuleError = Code Then
            GetCountErrorLinkToCode += 1
        End If
        If m_AlarmLinkProbeError = Code Then
            GetCountErrorLinkToCode += 1
        End If
    End Function

    ''' <summary>
    ''' Each key is the field name under the ClassName section. Renaming a key leaves the values in
    ''' existing profiles unread. The base data is saved first and LinkAlarm last.
    ''' </summary>
    Public Overrides Sub SaveData(ByVal ProfileFile As Profile)

        MyBase.SaveData(ProfileFile)

        ' The keys must stay identical to those in LoadData. A field added to one list and not the
        ' other is silently lost or left at its fallback.
        ProfileFile.SetValue(ClassName, "m_DataOra", m_DataOra)
        ProfileFile.SetValue(ClassName, "m_DayLightSaving", m_DayLightSaving)
        ProfileFile.SetValue(ClassName, "m_DataLogEnable", m_DataLogEnable)
        ProfileFile.SetValue(ClassName, "m_DataLogTimeInt", m_DataLogTimeInt)
        ProfileFile.SetValue(ClassName, "m_DCACEfficiencyEnable", m_DCACEfficiencyEnable)
        ProfileFile.SetValue(ClassName, "m_SourceACEnergy", m_SourceACEnergy)
        ProfileFile.SetValue(ClassName, "m_DigitalInputPrescaler", m_DigitalInputPrescaler)
        ProfileFile.SetValue(ClassName, "m_EnergyCounterInstr", m_EnergyCounterInstr)
        ProfileFile.SetValue(ClassName, "m_PVEfficiencyEnable", m_PVEfficiencyEnable)
        ProfileFile.SetValue(ClassName, "m_PVEfficiencyCalcType", m_PVEfficiencyCalcType)
        ProfileFile.SetValue(ClassName, "m_StringControlFunction", m_StringControlFunction)
        ProfileFile.SetValue(ClassName, "m_Password", m_Password)
        ProfileFile.SetValue(ClassName, "m_BaudRate", m_BaudRate)
        ProfileFile.SetValue(ClassName, "m_AlarmLinkModuleError", m_AlarmLinkModuleError)
        ProfileFile.SetValue(ClassName, "m_AlarmLinkProbeError", m_AlarmLinkProbeError)
        ProfileFile.SetValue(ClassName, "m_ErrorStringNotConnected", m_ErrorStringNotConnected)
        ProfileFile.SetValue(ClassName, "m_AlarmLinkTheftFibraOttica", m_AlarmLinkTheftFibraOttica)
        ProfileFile.SetValue(ClassName, "m_AlarmNegativeCurrentString", m_AlarmNegativeCurrentString)
        ProfileFile.SetValue(ClassName, "m_PVMaximumPower", m_PVMaximumPower)
        ProfileFile.SetValue(ClassName, "m_PVPowerTempCoeff", m_PVPowerTempCoeff)
        ProfileFile.SetValue(ClassName, "m_PVNominalWorkCellTemp", m_PVNominalWorkCellTemp)
        ProfileFile.SetValue(ClassName, "m_PVOtherPowerLoss", m_PVOtherPowerLoss)
        ProfileFile.SetValue(ClassName, "m_StringControlWindowAlarm", m_StringControlWindowAlarm)
        ProfileFile.SetValue(ClassName, "m_DCACEfficiencyAlarmLink", m_DCACEfficiencyAlarmLink)
        ProfileFile.SetValue(ClassName, "m_SetPoint1", m_SetPoint1)
        ProfileFile.SetValue(ClassName, "m_SetPoint2", m_SetPoint2)
        ProfileFile.SetValue(ClassName, "m_Delay", m_Delay)
        ProfileFile.SetValue(ClassName, "m_UnitaIngFormat", m_UnitaIngFormat)
        ProfileFile.SetValue(ClassName, "m_ClockFormat", m_ClockFormat)

        ProfileFile.SetValue(ClassName, "m_MonthSolarToLegal", m_MonthSolarToLegal)
        ProfileFile.SetValue(ClassName, "m_SundaySolarToLegal", m_SundaySolarToLegal)
        ProfileFile.SetValue(ClassName, "m_HourSolarToLegal", m_HourSolarToLegal)
        ProfileFile.SetValue(ClassName, "m_MonthLegalToSolar", m_MonthLegalToSolar)
        ProfileFile.SetValue(ClassName, "m_SundayLegalToSolar", m_SundayLegalToSolar)
        ProfileFile.SetValue(ClassName, "m_HourLegalToSolar", m_HourLegalToSolar)

        ProfileFile.SetValue(ClassName, "m_PVPRef", m_PVPRef)
        ProfileFile.SetValue(ClassName, "m_PVTotalArea", m_PVTotalArea)

        LinkAlarm.SaveData(ProfileFile)
    End Sub

    ''' <summary>
    ''' A missing key takes the default given here, which is not always the field initializer.
    ''' PVMaximumPower falls to 0 instead of 100, PVNominalWorkCellTemp to 0 instead of 250,
    ''' PVOtherPowerLoss to 3 instead of 80, and DataOra to 1000.
    ''' </summary>
    Public Overrides Sub LoadData(ByVal ProfileFile As Profile)
        ' The base data loads first, then each field is read with the fallback shown when its key
        ' is absent.
        MyBase.LoadData(ProfileFile)

        m_DataOra = ProfileFile.GetValue(ClassName, "m_DataOra", CShort(1000))
        m_DayLightSaving = ProfileFile.GetValue(ClassName, "m_DayLightSaving", CShort(0))
        m_DataLogEnable = ProfileFile.GetValue(ClassName, "m_DataLogEnable", CShort(0))
        m_DataLogTimeInt = ProfileFile.GetValue(ClassName, "m_DataLogTimeInt", CShort(0))
        m_DCACEfficiencyEnable = ProfileFile.GetValue(ClassName, "m_DCACEfficiencyEnable", CShort(0))
        m_SourceACEnergy = ProfileFile.GetValue(ClassName, "m_SourceACEnergy", CShort(0))
        m_DigitalInputPrescaler = ProfileFile.GetValue(ClassName, "m_DigitalInputPrescaler", CShort(0))
        m_EnergyCounterInstr = ProfileFile.GetValue(ClassName, "m_EnergyCounterInstr", CShort(0))

        m_PVEfficiencyEnable = ProfileFile.GetValue(ClassName, "m_PVEfficiencyEnable", CShort(0))
        ' Falls back to 1, unlike the initializer 0, so a profile without this key prints the
        ' panel data as a nonzero calculation type.
        m_PVEfficiencyCalcType = ProfileFile.GetValue(ClassName, "m_PVEfficiencyCalcType", CShort(1))
        m_StringControlFunction = ProfileFile.GetValue(ClassName, "m_StringControlFunction", CShort(0))
        m_Password = ProfileFile.GetValue(ClassName, "m_Password", CShort(0))
        m_BaudRate = ProfileFile.GetValue(ClassName, "m_BaudRate", CShort(0))

        m_AlarmLinkModuleError = ProfileFile.GetValue(ClassName, "m_AlarmLinkModuleError", CShort(0))
        m_AlarmLinkProbeError = ProfileFile.GetValue(ClassName, "m_AlarmLinkProbeError", CShort(0))
        m_ErrorStringNotConnected = ProfileFile.GetValue(ClassName, "m_ErrorStringNotConnected", CShort(1))
        m_AlarmLinkTheftFibraOttica = ProfileFile.GetValue(ClassName, "m_AlarmLinkTheftFibraOttica", CShort(0))
        m_AlarmNegativeCurrentString = ProfileFile.GetValue(ClassName, "m_AlarmNegativeCurrentString", CShort(0))
        m_PVMaximumPower = ProfileFile.GetValue(ClassName, "m_PVMaximumPower", CShort(0))
        m_PVPowerTempCoeff = ProfileFile.GetValue(ClassName, "m_PVPowerTempCoeff", CShort(0))
        m_PVNominalWorkCellTemp = ProfileFile.GetValue(ClassName, "m_PVNominalWorkCellTemp", CShort(0))
        m_PVOtherPowerLoss = ProfileFile.GetValue(ClassName, "m_PVOtherPowerLoss", CShort(3))

        ' Several further fallbacks differ from the initializers: StringControlWindowAlarm 0
        ' instead of 100, DCACEfficiencyAlarmLink 2, SetPoint1 10 and Delay 3 instead of 0.
        m_StringControlWindowAlarm = ProfileFile.GetValue(ClassName, "m_StringControlWindowAlarm", CShort(0))
        m_DCACEfficiencyAlarmLink = ProfileFile.GetValue(ClassName, "m_DCACEfficiencyAlarmLink", CShort(2))
        m_SetPoint1 = ProfileFile.GetValue(ClassName, "m_SetPoint1", CShort(10))
        m_SetPoint2 = ProfileFile.GetValue(ClassName, "m_SetPoint2", CShort(0))
        m_Delay = ProfileFile.GetValue(ClassName, "m_Delay", CShort(3))
        m_UnitaIngFormat = ProfileFile.GetValue(ClassName, "m_UnitaIngFormat", CShort(0))
        m_ClockFormat = ProfileFile.GetValue(ClassName, "m_ClockFormat", CShort(0))

        m_MonthSolarToLegal = ProfileFile.GetValue(ClassName, "m_MonthSolarToLegal", CShort(3))
        m_SundaySolarToLegal = ProfileFile.GetValue(ClassName, "m_SundaySolarToLegal", CShort(0))
        m_HourSolarToLegal = ProfileFile.GetValue(ClassName, "m_HourSolarToLegal", CShort(2))
        m_MonthLegalToSolar = ProfileFile.GetValue(ClassName, "m_MonthLegalToSolar", CShort(10))
        m_SundayLegalToSolar = ProfileFile.GetValue(ClassName, "m_SundayLegalToSolar", CShort(0))
        m_HourLegalToSolar = ProfileFile.GetValue(ClassName, "m_HourLegalToSolar", CShort(3))

        m_PVPRef = ProfileFile.GetValue(ClassName, "m_PVPRef", CShort(0))
        ' PVTotalArea falls back to 3 while a new instance starts at 0, so a fresh object and one
        ' loaded from an empty profile send different values in register &H57.
        m_PVTotalArea = ProfileFile.GetValue(ClassName, "m_PVTotalArea", CShort(3))

    End Sub

#Region "Modifiche Db progetto"
    Public Overrides Sub LoadDataFromDBInstr(ByVal IDGruppo As Integer)
        ' The base data loads first. Then the main row is read, the PV row after it, and LinkAlarm
        ' last.
        MyBase.LoadDataFromDBInstr(IDGruppo)
        ' Expects a row for IDGruppo in both the main and the PV parameter tables. Rows(0) throws
        ' when either query returns none.
        Dim Parameter As InstrProgramDataSet.CVmuMMainParameterRow = CType(My.DataBase.DBInstrConfig.AdapterManager.CVmuMMainParameterTableAdapter.GetDataByIDGruppo(IDGruppo).Rows(0), InstrProgramDataSet.CVmuMMainParameterRow)
        Dim Par2 As InstrProgramDataSet.CVmuMPVParameterRow
        ' Scratch word reused for both packed columns, m_Reserved and m_AlarmLinkModuleError.
        Dim reserved As Short = 0

        Dim Baud, ClockFormatRaw As Short

        With Parameter
            ' Columns stored whole, as opposed to the packed columns further down, are copied
            ' straight through the properties.
            DataOra = .m_DataOra
            DayLightSaving = .m_DayLightSaving
            DataLogEnable = .m_DataLogEnable
            DataLogTimeInt = .m_DataLogTimeInt
            DCACEfficiencyEnable = .m_DCACEfficiencyEnable
            ' Not kept in the database. Every load from it sets the alarm option, whatever was
            ' saved before.
            m_ErrorStringNotConnected = eErrorStringNotConnected.Allarme
            ' m_Reserved holds the theft link in its low byte and the negative-current flag in its
            ' high byte. This is the layout SaveDataToDBInstr builds with MakeShort.
            reserved = .m_Reserved
            AlarmLinkTheftFibraOttica = LoByte(reserved)
            AlarmNegativeCurrentString = HiByte(reserved)

            SourceACEnergy = .m_SourceACEnergy
            DigitalInputPrescaler = .m_DigitalInputPrescaler
            EnergyCounterInstr = .m_EnergyCounterInstr

            ' These columns carry DigInUseBitMask bytes in their high byte, as built by
            ' SaveDataToDBInstr. Only the low byte is the setting, so the high byte is dropped
            ' here.
            Dim PVEfficiencyEnable_Reserved As Int16 = .m_PVEfficiencyEnable
            Dim PVEfficiencyCalcType_Reserved As Int16 = .m_PVEfficiencyCalcType

            PVEfficiencyEnable = LoByte(PVEfficiencyEnable_Reserved)
            PVEfficiencyCalcType = LoByte(PVEfficiencyCalcType_Reserved)

            Dim StringControlFunction_Reserved As Int16 = .m_StringControlFunction
            ' The baud rate column carries the high byte of DigInUseBitMask(1) above the setting.
            Baud = .m_BaudRate

            StringControlFunction = LoByte(StringControlFunction_Reserved)
            BaudRate = LoByte(Baud)

            Dim UnitaIngFormat_Reserved As Int16 = .m_UnitaIngFormat
            ' The clock format column carries the high byte of DigInUseBitMask(2) above the
            ' setting.
            ClockFormatRaw = .m_ClockFormat

            UnitaIngFormat = LoByte(UnitaIngFormat_Reserved)
            ClockFormat = LoByte(ClockFormatRaw)


            ' Stored whole, so no byte needs splitting off.
            Password = .m_Password

            MonthSolarToLegal = .m_MonthSolarToLegal
            SundaySolarToLegal = .m_SundaySolarToLegal
            HourSolarToLegal = .m_HourSolarToLegal
            MonthLegalToSolar = .m_MonthLegalToSolar
            SundayLegalToSolar = .m_SundayLegalToSolar
            HourLegalToSolar = .m_HourLegalToSolar

            ' This one column holds both error links: module error in the low byte and probe error
            ' in the high byte.
            reserved = .m_AlarmLinkModuleError

            ' LoByte and HiByte undo the MakeShort in SaveDataToDBInstr, so both methods must
            ' agree that the module error link is the low byte.
            AlarmLinkModuleError = LoByte(reserved)
            AlarmLinkProbeError = HiByte(reserved)

        End With

        ' The main-row values have already been assigned when this Rows(0) throws, so a group with
        ' a main row but no PV row is left half loaded.
        Par2 = CType(My.DataBase.DBInstrConfig.AdapterManager.CVmuMPVParameterTableAdapter.GetDataByIDGruppo(IDGruppo).Rows(0), InstrProgramDataSet.CVmuMPVParameterRow)

        With Par2
            PVMaximumPower = .m_PVMaximumPower
            PVPowerTempCoeff = .m_PVPowerTempCoeff
            PVNominalWorkCellTemp = .m_PVNominalWorkCellTemp
            PVOtherPowerLoss = .m_PVOtherPowerLoss

            StringControlWindowAlarm = .m_StringControlWindowAlarm
            DCACEfficiencyAlarmLink = .m_DCACEfficiencyAlarmLink
            SetPoint1 = .m_SetPoint1
            SetPoint2 = .m_SetPoint2
            Delay = .m_Delay

            PVPRef = .m_PVPRef
            PVTotalArea = .m_PVTotalArea
        End With
        ' LinkAlarm loads after both tables. The mask bytes dropped from the packed columns above
        ' are not fed back into it here.
        LinkAlarm.LoadDataFromDBInstr(IDGruppo)

    End Sub

    Public Overrides Sub SaveDataToDBInstr(ByVal IDGruppo As Integer, ByVal create As Boolean)
        ' The base data is saved first, then the main row, the PV row and finally LinkAlarm, each
        ' with the same create flag.
        MyBase.SaveDataToDBInstr(IDGruppo, create)
        Dim Parameter As InstrProgramDataSet.CVmuMMainParameterRow
        Dim Par2 As InstrProgramDataSet.CVmuMPVParameterRow
        Dim TempValue As Short = 0

        ' With create, a new row is built and the table is cleared, so Update inserts only this
        ' group's row. Otherwise the group's existing row is filled and edited in place.
        If create Then
            Parameter = My.DataBase.DBInstrConfig.CVmuMMainParameter.NewCVmuMMainParameterRow
            My.DataBase.DBInstrConfig.CVmuMMainParameter.Clear()
            Parameter.IDGruppo = IDGruppo
            My.DataBase.DBInstrConfig.CVmuMMainParameter.AddCVmuMMainParameterRow(Parameter)
        Else
            ' Without create, the group must already have a main row, or Rows(0) throws before
            ' anything is written.
            My.DataBase.DBInstrConfig.AdapterManager.CVmuMMainParameterTableAdapter.FillByIDGruppo(My.DataBase.DBInstrConfig.CVmuMMainParameter, IDGruppo)
            Parameter = CType(My.DataBase.DBInstrConfig.CVmuMMainParameter.Rows(0), InstrProgramDataSet.CVmuMMainParameterRow)
        End If

        With Parameter
            .m_DataOra = DataOra
            .m_DayLightSaving = DayLightSaving
            .m_DataLogEnable = DataLogEnable
            .m_DataLogTimeInt = DataLogTimeInt
            .m_DCACEfficiencyEnable = DCACEfficiencyEnable

            ' Two byte-sized settings share the m_Reserved column. LoadDataFromDBInstr splits it
            ' back with LoByte and HiByte, so neither value may exceed a byte.
            TempValue = MakeShort(LoByte(AlarmLinkTheftFibraOttica), LoByte(AlarmNegativeCurrentString))
            ' Theft link 7 with flag 1 gives MakeShort(7, 1) = &H0107, which LoadDataFromDBInstr
            ' splits back into 7 and 1.
            .m_Reserved = TempValue

            .m_SourceACEnergy = SourceACEnergy
            .m_DigitalInputPrescaler = DigitalInputPrescaler
            .m_EnergyCounterInstr = EnergyCounterInstr

            ' The high bytes of six columns carry the three 16-bit DigInUseBitMask words of
            ' LinkAlarm, low byte first. Mask 0 goes in PVEfficiencyEnable and
            ' PVEfficiencyCalcType, mask 1 in StringControlFunction and BaudRate, and mask 2 in
            ' UnitaIngFormat and ClockFormat. Each setting keeps only its low byte, so a value
            ' above 255 is not stored whole.
            TempValue = MakeShort(LoByte(PVEfficiencyEnable), LoByte(LinkAlarm.DigInUseBitMask(0)))
            .m_PVEfficiencyEnable = TempValue
            ' With DigInUseBitMask(0) = &H0A05, PVEfficiencyEnable 1 and PVEfficiencyCalcType 2,
            ' the two columns become &H0501 and &H0A02.
            TempValue = MakeShort(LoByte(PVEfficiencyCalcType), HiByte(LinkAlarm.DigInUseBitMask(0)))
            .m_PVEfficiencyCalcType = TempValue
            TempValue = MakeShort(LoByte(StringControlFunction), LoByte(LinkAlarm.DigInUseBitMask(1)))
            .m_StringControlFunction = TempValue
            TempValue = MakeShort(LoByte(BaudRate), HiByte(LinkAlarm.DigInUseBitMask(1)))
            .m_BaudRate = TempValue

            TempValue = MakeShort(LoByte(UnitaIngFormat), LoByte(LinkAlarm.DigInUseBitMask(2)))
            .m_UnitaIngFormat = TempValue
            TempValue = MakeShort(LoByte(ClockFormat), HiByte(LinkAlarm.DigInUseBitMask(2)))
            .m_ClockFormat = TempValue

            .m_Password = Password

            .m_MonthSolarToLegal = MonthSolarToLegal
            .m_SundaySolarToLegal = SundaySolarToLegal
            .m_HourSolarToLegal = HourSolarToLegal
            .m_MonthLegalToSolar = MonthLegalToSolar
            .m_SundayLegalToSolar = SundayLegalToSolar
            .m_HourLegalToSolar = HourLegalToSolar

            ' Module error link 2 with probe error link 5 gives &H0502. A probe link above 255
            ' cannot be stored here.
            TempValue = MakeShort(LoByte(AlarmLinkModuleError), LoByte(AlarmLinkProbeError))
            .m_AlarmLinkModuleError = TempValue

        End With

        ' The main table is pushed before the PV row is touched, so a failure in the PV part
        ' leaves the main row already saved.
        My.DataBase.DBInstrConfig.AdapterManager.CVmuMMainParameterTableAdapter.Update(My.DataBase.DBInstrConfig.CVmuMMainParameter)

        ' Same create-or-fill pattern as the main row, applied to the PV table.
        If create Then
            Par2 = My.DataBase.DBInstrConfig.CVmuMPVParameter.NewCVmuMPVParameterRow
            My.DataBase.DBInstrConfig.CVmuMPVParameter.Clear()
            Par2.IDGruppo = IDGruppo
            My.DataBase.DBInstrConfig.CVmuMPVParameter.AddCVmuMPVParameterRow(Par2)
        Else
            ' Without create, the group must already have a PV row, or Rows(0) throws after the
            ' main table has been updated.
            My.DataBase.DBInstrConfig.AdapterManager.CVmuMPVParameterTableAdapter.FillByIDGruppo(My.DataBase.DBInstrConfig.CVmuMPVParameter, IDGruppo)
            Par2 = CType(My.DataBase.DBInstrConfig.CVmuMPVParameter.Rows(0), InstrProgramDataSet.CVmuMPVParameterRow)
        End If

        With Par2
            .m_PVMaximumPower = PVMaximumPower
            .m_PVPowerTempCoeff = PVPowerTempCoeff
            .m_PVNominalWorkCellTemp = PVNominalWorkCellTemp
            .m_PVOtherPowerLoss = PVOtherPowerLoss

            .m_StringControlWindowAlarm = StringControlWindowAlarm
            .m_DCACEfficiencyAlarmLink = DCACEfficiencyAlarmLink
            .m_SetPoint1 = SetPoint1
            .m_SetPoint2 = SetPoint2
            .m_Delay = Delay

            ' All the PV fields are stored whole, so none of them is limited to a byte.
            .m_PVTotalArea = PVTotalArea
            .m_PVPRef = PVPRef
        End With

        ' Writes only the PV table, which with create holds just this group's new row.
        My.DataBase.DBInstrConfig.AdapterManager.CVmuMPVParameterTableAdapter.Update(My.DataBase.DBInstrConfig.CVmuMPVParameter)

        ' LinkAlarm saves last, after both of this class's tables are updated.
        LinkAlarm.SaveDataToDBInstr(IDGruppo, create)

    End Sub
#End Region

#Region "Protocollo"
    ''' <summary>
    ''' Registers the blocks for one protocol pass. Fixed blocks are always added. The clock blocks
    ''' are added only when DataOra is 1. The firmware-dependent blocks are added only when
    ''' VerifyCompatibility accepts ibi. Run this before FillMap and GetMap, since they test
    ''' ValidMap, which only this method sets.
    ''' </summary>
    Public Sub Add(ByVal ListMemoryMap As System.Collections.Generic.List(Of CMemoryMap), _
                   ByVal ibi As CInstrBaseInfo, ByVal ReadWriteMode As MemoryMapReadWrite) Implements IMemoryMap.Add
        ' ReadWriteMode is tested only for the two clock blocks. Every fixed block and every block
        ' accepted by VerifyCompatibility is listed whatever the mode.
        m_Map0050.ValidMap = True
        ListMemoryMap.Add(m_Map0050)

        m_Map0052_0053.ValidMap = True
        ListMemoryMap.Add(m_Map0052_0053)

        m_Map0055_0060.ValidMap = True
        ListMemoryMap.Add(m_Map0055_0060)

        m_Map0063_0066.ValidMap = True
        ListMemoryMap.Add(m_Map0063_0066)

        ' Both clock blocks are declared Write, so TestReadWriteMode decides whether they join
        ' this pass. LoadData sets DataOra to 1000 when a profile lacks the key, which skips them.
        If m_DataOra = 1 Then
            If m_Map0067_006C.TestReadWriteMode(ReadWriteMode) Then
                m_Map0067_006C.ValidMap = True
                ListMemoryMap.Add(m_Map0067_006C)
            End If

            If m_Map3051_UpdateDataOra.TestReadWriteMode(ReadWriteMode) Then
                m_Map3051_UpdateDataOra.ValidMap = True
                ListMemoryMap.Add(m_Map3051_UpdateDataOra)
            End If
        End If

        ' The &H75 and &H82 blocks are listed after the optional clock blocks, so the clock
        ' blocks, when present, come between the fixed blocks in the list.
        m_Map0075_0080.ValidMap = True
        ListMemoryMap.Add(m_Map0075_0080)

        m_Map0082.ValidMap = True
        ListMemoryMap.Add(m_Map0082)

        ' Each pair shares a register address and differs only in the compatibility value passed
        ' to CMemoryMap. VerifyCompatibility against ibi decides which of the two, if any, is
        ' added.
        If m_Map0089_FWA10.VerifyCompatibility(ibi) Then
            m_Map0089_FWA10.ValidMap = True
            ListMemoryMap.Add(m_Map0089_FWA10)
        End If

        If m_Map0089_FWB4.VerifyCompatibility(ibi) Then
            m_Map0089_FWB4.ValidMap = True
            ListMemoryMap.Add(m_Map0089_FWB4)
        End If

        ' Carries the three DigInUseBitMask words. FillMap and GetMap touch these buffers only
        ' when this test has marked them valid.
        If m_Map008A_008C_FWA12.VerifyCompatibility(ibi) Then
            m_Map008A_008C_FWA12.ValidMap = True
            ListMemoryMap.Add(m_Map008A_008C_FWA12)
        End If

        If m_Map008A_008C_FWB7.VerifyCompatibility(ibi) Then
            m_Map008A_008C_FWB7.ValidMap = True
            ListMemoryMap.Add(m_Map008A_008C_FWB7)
        End If

        ' The theft link reaches the instrument only through one of these two blocks. If neither
        ' is accepted, GetMap keeps the theft link it already held.
        If m_Map0090_FWA12.VerifyCompatibility(ibi) Then
            m_Map0090_FWA12.ValidMap = True
            ListMemoryMap.Add(m_Map0090_FWA12)
        End If

        If m_Map0090_FWB7.VerifyCompatibility(ibi) Then
            m_Map0090_FWB7.ValidMap = True
            ListMemoryMap.Add(m_Map0090_FWB7)
        End If

        ' If neither &H5020 block is accepted, the negative-current flag cannot travel, and GetMap
        ' reads it back as 0.
        If m_Map5020_FWA10.VerifyCompatibility(ibi) Then
            m_Map5020_FWA10.ValidMap = True
            ListMemoryMap.Add(m_Map5020_FWA10)
        End If

        If m_Map5020_FWB5.VerifyCompatibility(ibi) Then
            m_Map5020_FWB5.ValidMap = True
            ListMemoryMap.Add(m_Map5020_FWB5)
        End If
    End Sub

    ''' <summary>
    ''' Copies the settings into the register buffers. Every 16-bit value goes through BitConverter,
    ''' which uses host byte order: low byte first on the x86 and x64 machines .NET Framework runs
    ''' on. The FW blocks are filled only when Add marked them valid for the connected instrument.
    ''' </summary>
    Public Sub FillMap() Implements IMemoryMap.FillMap
        'Config password
        System.Array.Copy(System.BitConverter.GetBytes(m_Password), 0, m_Map0050.MemoryMap, 0, 2)

        'Config 2
        System.Array.Copy(System.BitConverter.GetBytes(m_DigitalInputPrescaler), 0, m_Map0052_0053.MemoryMap, 0, 2)
        ' UnitaIngFormat is also written at offset 0 of the &H55 block. GetMap reads it back only
        ' from this position.
        System.Array.Copy(System.BitConverter.GetBytes(m_UnitaIngFormat), 0, m_Map0052_0053.MemoryMap, 2, 2)

        'Config 2
        System.Array.Copy(System.BitConverter.GetBytes(m_UnitaIngFormat), 0, m_Map0055_0060.MemoryMap, 0, 2)
        ' Registers &H56 to &H5A in order: PVPRef, PVTotalArea, temperature coefficient, nominal
        ' cell temperature and other losses. GetMap reads the same offsets.
        System.Array.Copy(System.BitConverter.GetBytes(m_PVPRef), 0, m_Map0055_0060.MemoryMap, 2, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_PVTotalArea), 0, m_Map0055_0060.MemoryMap, 4, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_PVPowerTempCoeff), 0, m_Map0055_0060.MemoryMap, 6, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_PVNominalWorkCellTemp), 0, m_Map0055_0060.MemoryMap, 8, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_PVOtherPowerLoss), 0, m_Map0055_0060.MemoryMap, 10, 2)

        ' Offsets 12 to 18 are registers &H5B to &H5E.
        System.Array.Copy(System.BitConverter.GetBytes(m_PVEfficiencyEnable), 0, m_Map0055_0060.MemoryMap, 12, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_PVEfficiencyCalcType), 0, m_Map0055_0060.MemoryMap, 14, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_StringControlFunction), 0, m_Map0055_0060.MemoryMap, 16, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_StringControlWindowAlarm), 0, m_Map0055_0060.MemoryMap, 18, 2)

        ' Offsets 20 and 22 are registers &H5F and &H60 and close the 12-register block.
        System.Array.Copy(System.BitConverter.GetBytes(m_DataLogEnable), 0, m_Map0055_0060.MemoryMap, 20, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_DataLogTimeInt), 0, m_Map0055_0060.MemoryMap, 22, 2)

        'Config 3
        System.Array.Copy(System.BitConverter.GetBytes(m_BaudRate), 0, m_Map0063_0066.MemoryMap, 0, 2)
        ' Offset 2 (register &H64) is always sent as zero, and GetMap does not read it.
        System.Array.Copy(System.BitConverter.GetBytes(CShort(0)), 0, m_Map0063_0066.MemoryMap, 2, 2)

        ' Offsets 4 and 6 are registers &H65 and &H66. Offset 2 stays the zero word written above.
        System.Array.Copy(System.BitConverter.GetBytes(m_ClockFormat), 0, m_Map0063_0066.MemoryMap, 4, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_DayLightSaving), 0, m_Map0063_0066.MemoryMap, 6, 2)

        'OrologioDaPC
        Dim OraPC As DateTime = Now
        ' Now is read once, so all six parts come from the same local-time instant, with the low
        ' byte at the even offset, e.g. hour 14 gives bytes 14 and 0. The buffer is refreshed on
        ' every call, whether or not Add listed the clock block.
        m_Map0067_006C.MemoryMap(0) = LoByte(OraPC.Year)
        m_Map0067_006C.MemoryMap(1) = HiByte(OraPC.Year)
        m_Map0067_006C.MemoryMap(2) = LoByte(OraPC.Month)
        m_Map0067_006C.MemoryMap(3) = HiByte(OraPC.Month)
        m_Map0067_006C.MemoryMap(4) = LoByte(OraPC.Day)
        m_Map0067_006C.MemoryMap(5) = HiByte(OraPC.Day)
        m_Map0067_006C.MemoryMap(6) = LoByte(OraPC.Hour)
        m_Map0067_006C.MemoryMap(7) = HiByte(OraPC.Hour)
        m_Map0067_006C.MemoryMap(8) = LoByte(OraPC.Minute)
        m_Map0067_006C.MemoryMap(9) = HiByte(OraPC.Minute)
        m_Map0067_006C.MemoryMap(10) = LoByte(OraPC.Second)
        m_Map0067_006C.MemoryMap(11) = HiByte(OraPC.Second)


        ' Registers &H75 to &H78: DC/AC alarm link, the two set points and the delay.
        System.Array.Copy(System.BitConverter.GetBytes(m_DCACEfficiencyAlarmLink), 0, m_Map0075_0080.MemoryMap, 0, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_SetPoint1), 0, m_Map0075_0080.MemoryMap, 2, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_SetPoint2), 0, m_Map0075_0080.MemoryMap, 4, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_Delay), 0, m_Map0075_0080.MemoryMap, 6, 2)

        ' Offsets 8 to 18 carry the six transition fields in declaration order.
        System.Array.Copy(System.BitConverter.GetBytes(m_MonthSolarToLegal), 0, m_Map0075_0080.MemoryMap, 8, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_SundaySolarToLegal), 0, m_Map0075_0080.MemoryMap, 10, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_HourSolarToLegal), 0, m_Map0075_0080.MemoryMap, 12, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_MonthLegalToSolar), 0, m_Map0075_0080.MemoryMap, 14, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_SundayLegalToSolar), 0, m_Map0075_0080.MemoryMap, 16, 2)
        System.Array.Copy(System.BitConverter.GetBytes(m_HourLegalToSolar), 0, m_Map0075_0080.MemoryMap, 18, 2)

        ' The high byte of register &H5F is always zero. Only the low byte carries the efficiency
        ' setting.
        m_Map0075_0080.MemoryMap(20) = 0
        m_Map0075_0080.MemoryMap(21) = 0

        ' Register &H5F packs three settings into its low byte. 0 means DC/AC efficiency is off. 1
        ' means it is on with energy taken from the digital input (SourceACEnergy 0). Any other
        ' value means it is on with that value as EnergyCounterInstr. GetMap decodes the byte the
        ' same way. So with SourceACEnergy 1, an EnergyCounterInstr of 0 reads back as disabled,
        ' and 1 reads back as digital input.
        If m_DCACEfficiencyEnable = 1 Then
            ' Enable must be exactly 1. Any other value, for example 2, leaves the byte at 0, and
            ' it reads back as disabled. With SourceACEnergy 1 and EnergyCounterInstr 3, the byte
            ' becomes 3.
            If m_SourceACEnergy = 0 Then
                m_Map0075_0080.MemoryMap(20) = 1
            Else
                m_Map0075_0080.MemoryMap(20) = LoByte(m_EnergyCounterInstr)
            End If
        End If
        ' Offset 22 (register &H80) ends the 12-register block with PVMaximumPower.
        System.Array.Copy(System.BitConverter.GetBytes(m_PVMaximumPower), 0, m_Map0075_0080.MemoryMap, 22, 2)

        'Escudo guai
        m_Map0082.MemoryMap(0) = LoByte(m_AlarmLinkModuleError)
        ' Each link is cut to its low byte, one per byte of the single &H82 register, so a link
        ' above 255 loses its high byte, as in the database column.
        m_Map0082.MemoryMap(1) = LoByte(m_AlarmLinkProbeError)

        'StringCtrl
        If m_Map0089_FWA10.ValidMap Then
            ' Register &H89 is always sent as 1, whatever StringControlFunction holds.
            m_Map0089_FWA10.MemoryMap(0) = &H1
            m_Map0089_FWA10.MemoryMap(1) = &H0
        End If
        If m_Map0089_FWB4.ValidMap Then
            m_Map0089_FWB4.MemoryMap(0) = &H1
            m_Map0089_FWB4.MemoryMap(1) = &H0
        End If

        'Puntatori
        If m_Map008A_008C_FWA12.ValidMap Then
            ' The three masks go out as whole 16-bit words here, unlike the database, which
            ' spreads their bytes over six column high bytes.
            System.Array.Copy(System.BitConverter.GetBytes(LinkAlarm.DigInUseBitMask(0)), 0, m_Map008A_008C_FWA12.MemoryMap, 0, 2)
            System.Array.Copy(System.BitConverter.GetBytes(LinkAlarm.DigInUseBitMask(1)), 0, m_Map008A_008C_FWA12.MemoryMap, 2, 2)
            System.Array.Copy(System.BitConverter.GetBytes(LinkAlarm.DigInUseBitMask(2)), 0, m_Map008A_008C_FWA12.MemoryMap, 4, 2)
        End If
        ' If both blocks were accepted, both buffers receive the same three words.
        If m_Map008A_008C_FWB7.ValidMap Then
            System.Array.Copy(System.BitConverter.GetBytes(LinkAlarm.DigInUseBitMask(0)), 0, m_Map008A_008C_FWB7.MemoryMap, 0, 2)
            System.Array.Copy(System.BitConverter.GetBytes(LinkAlarm.DigInUseBitMask(1)), 0, m_Map008A_008C_FWB7.MemoryMap, 2, 2)
            System.Array.Copy(System.BitConverter.GetBytes(LinkAlarm.DigInUseBitMask(2)), 0, m_Map008A_008C_FWB7.MemoryMap, 4, 2)
        End If

        'Puntatori
        If m_Map0090_FWA12.ValidMap Then
            ' Sent here as a full 16-bit value, while the database keeps only the theft link's low
            ' byte.
            System.Array.Copy(System.BitConverter.GetBytes(m_AlarmLinkTheftFibraOttica), 0, m_Map0090_FWA12.MemoryMap, 0, 2)
        End If
        If m_Map0090_FWB7.ValidMap Then
            System.Array.Copy(System.BitConverter.GetBytes(m_AlarmLinkTheftFibraOttica), 0, m_Map0090_FWB7.MemoryMap, 0, 2)
        End If

        'Puntatori
        If m_Map5020_FWA10.ValidMap Then
            ' The flag is sent as one of two signed constants, not as 0 or 1. GetMap treats only
            ' -5000 as set, so the write side and the read side must keep the same constant.
            If m_AlarmNegativeCurrentString = 0 Then
                System.Array.Copy(System.BitConverter.GetBytes(CShort(-3)), 0, m_Map5020_FWA10.MemoryMap, 0, 2)
            Else
                System.Array.Copy(System.BitConverter.GetBytes(CShort(-5000)), 0, m_Map5020_FWA10.MemoryMap, 0, 2)
            End If
            ' The second register of the block is always sent as 5, and GetMap does not read it
            ' back.
            System.Array.Copy(System.BitConverter.GetBytes(CShort(5)), 0, m_Map5020_FWA10.MemoryMap, 2, 2)
        End If

        'Puntatori
        If m_Map5020_FWB5.ValidMap Then
            If m_AlarmNegativeCurrentString = 0 Then
                System.Array.Copy(System.BitConverter.GetBytes(CShort(-3)), 0, m_Map5020_FWB5.MemoryMap, 0, 2)
            Else
                System.Array.Copy(System.BitConverter.GetBytes(CShort(-5000)), 0, m_Map5020_FWB5.MemoryMap, 0, 2)
            End If
            System.Array.Copy(System.BitConverter.GetBytes(CShort(5)), 0, m_Map5020_FWB5.MemoryMap, 2, 2)
        End If

    End Sub

    ''' <summary>
    ''' Fields from the fixed blocks are overwritten on every call, so this must run only after a
    ''' read has filled every fixed buffer. Otherwise leftover bytes from an earlier FillMap come
    ''' back as settings.
    ''' </summary>
    Public Sub GetMap() Implements IMemoryMap.GetMap
        ' Reads the settings back from the buffers filled by the instrument, as the inverse of
        ' FillMap. Fields with no register of their own are set to fixed values below.
        m_Password = System.BitConverter.ToInt16(m_Map0050.MemoryMap, 0)

        ' Register &H52 as sent by FillMap. The unit format read next comes from &H53, not from
        ' the &H55 block.
        m_DigitalInputPrescaler = System.BitConverter.ToInt16(m_Map0052_0053.MemoryMap, 0)
        m_UnitaIngFormat = System.BitConverter.ToInt16(m_Map0052_0053.MemoryMap, 2)

        'Config 2
        m_PVPRef = System.BitConverter.ToInt16(m_Map0055_0060.MemoryMap, 2)
        m_PVTotalArea = System.BitConverter.ToInt16(m_Map0055_0060.MemoryMap, 4)
        m_PVPowerTempCoeff = System.BitConverter.ToInt16(m_Map0055_0060.MemoryMap, 6)
        m_PVNominalWorkCellTemp = System.BitConverter.ToInt16(m_Map0055_0060.MemoryMap, 8)
        m_PVOtherPowerLoss = System.BitConverter.ToInt16(m_Map0055_0060.MemoryMap, 10)

        m_PVEfficiencyEnable = System.BitConverter.ToInt16(m_Map0055_0060.MemoryMap, 12)
        m_PVEfficiencyCalcType = System.BitConverter.ToInt16(m_Map0055_0060.MemoryMap, 14)
        m_StringControlFunction = System.BitConverter.ToInt16(m_Map0055_0060.MemoryMap, 16)
        m_StringControlWindowAlarm = System.BitConverter.ToInt16(m_Map0055_0060.MemoryMap, 18)
        m_DataLogEnable = System.BitConverter.ToInt16(m_Map0055_0060.MemoryMap, 20)
        m_DataLogTimeInt = System.BitConverter.ToInt16(m_Map0055_0060.MemoryMap, 22)

        'Config 3
        m_BaudRate = System.BitConverter.ToInt16(m_Map0063_0066.MemoryMap, 0)
        m_ClockFormat = System.BitConverter.ToInt16(m_Map0063_0066.MemoryMap, 4)
        m_DayLightSaving = System.BitConverter.ToInt16(m_Map0063_0066.MemoryMap, 6)

        ' Same offsets as FillMap's &H75 block, up to the transition fields.
        m_DCACEfficiencyAlarmLink = System.BitConverter.ToInt16(m_Map0075_0080.MemoryMap, 0)
        m_SetPoint1 = System.BitConverter.ToInt16(m_Map0075_0080.MemoryMap, 2)
        m_SetPoint2 = System.BitConverter.ToInt16(m_Map0075_0080.MemoryMap, 4)
        m_Delay = System.BitConverter.ToInt16(m_Map0075_0080.MemoryMap, 6)

        m_MonthSolarToLegal = System.BitConverter.ToInt16(m_Map0075_0080.MemoryMap, 8)
        m_SundaySolarToLegal = System.BitConverter.ToInt16(m_Map0075_0080.MemoryMap, 10)
        m_HourSolarToLegal = System.BitConverter.ToInt16(m_Map0075_0080.MemoryMap, 12)
        m_MonthLegalToSolar = System.BitConverter.ToInt16(m_Map0075_0080.MemoryMap, 14)
        m_SundayLegalToSolar = System.BitConverter.ToInt16(m_Map0075_0080.MemoryMap, 16)
        m_HourLegalToSolar = System.BitConverter.ToInt16(m_Map0075_0080.MemoryMap, 18)

        ' Inverse of the packing in FillMap. Byte 3 gives enable 1, SourceACEnergy 1 and
        ' EnergyCounterInstr 3. Byte 1 gives enable 1, SourceACEnergy 0 and EnergyCounterInstr 2.
        ' Byte 0 gives enable 0 with the same 0 and 2.
        m_DCACEfficiencyEnable = 0
        ' Any nonzero efficiency byte counts as enabled, even though FillMap writes a nonzero byte
        ' only when enable was exactly 1.
        If m_Map0075_0080.MemoryMap(20) > 0 Then
            m_DCACEfficiencyEnable = 1
        End If

        m_SourceACEnergy = 0
        ' 2 is the fallback counter whenever the byte is 0 or 1. Only bytes of 2 or more both
        ' select SourceACEnergy 1 and replace the counter.
        m_EnergyCounterInstr = 2
        If m_Map0075_0080.MemoryMap(20) > 1 Then
            m_SourceACEnergy = 1
            m_EnergyCounterInstr = m_Map0075_0080.MemoryMap(20)
        End If

        ' Offset 22, the last register of the block.
        m_PVMaximumPower = System.BitConverter.ToInt16(m_Map0075_0080.MemoryMap, 22)

        ' Each link is taken from one byte of the &H82 buffer, undoing FillMap's split, so values
        ' read back never exceed a byte.
        m_AlarmLinkModuleError = m_Map0082.MemoryMap(0)
        m_AlarmLinkProbeError = m_Map0082.MemoryMap(1)
        ' Not part of any register map, so every read from the device sets the alarm option.
        m_ErrorStringNotConnected = eErrorStringNotConnected.Allarme

        'Puntatori
        If m_Map008A_008C_FWA12.ValidMap Then
            ' The masks change only when a block was listed in this pass. Otherwise LinkAlarm
            ' keeps whatever it held before.
            LinkAlarm.DigInUseBitMask(0) = System.BitConverter.ToInt16(m_Map008A_008C_FWA12.MemoryMap, 0)
            LinkAlarm.DigInUseBitMask(1) = System.BitConverter.ToInt16(m_Map008A_008C_FWA12.MemoryMap, 2)
            LinkAlarm.DigInUseBitMask(2) = System.BitConverter.ToInt16(m_Map008A_008C_FWA12.MemoryMap, 4)
        End If
        ' When both FW blocks are valid, this one is read last and its masks win.
        If m_Map008A_008C_FWB7.ValidMap Then
            LinkAlarm.DigInUseBitMask(0) = System.BitConverter.ToInt16(m_Map008A_008C_FWB7.MemoryMap, 0)
            LinkAlarm.DigInUseBitMask(1) = System.BitConverter.ToInt16(m_Map008A_008C_FWB7.MemoryMap, 2)
            LinkAlarm.DigInUseBitMask(2) = System.BitConverter.ToInt16(m_Map008A_008C_FWB7.MemoryMap, 4)
        End If

        'Puntatori
        If m_Map0090_FWA12.ValidMap Then
            ' Same rule for the theft link: without a valid &H90 block it keeps its previous
            ' value, unlike the negative-current flag below.
            m_AlarmLinkTheftFibraOttica = System.BitConverter.ToInt16(m_Map0090_FWA12.MemoryMap, 0)
        End If
        If m_Map0090_FWB7.ValidMap Then
            m_AlarmLinkTheftFibraOttica = System.BitConverter.ToInt16(m_Map0090_FWB7.MemoryMap, 0)
        End If

        ' Cleared first, so a device with neither 5020 block reads back as 0. Any value other than
        ' -5000, including -3, also gives 0. If both blocks are valid, either one holding -5000
        ' sets it to 1.
        m_AlarmNegativeCurrentString = 0
        If m_Map5020_FWA10.ValidMap Then
            ' Only the first register of the block is examined. The constant 5 in the second is
            ' ignored.
            Dim NegativeCurrString As Short = System.BitConverter.ToInt16(m_Map5020_FWA10.MemoryMap, 0)
            If (NegativeCurrString = -5000) Then
                m_AlarmNegativeCurrentString = 1
            End If
        End If
        If m_Map5020_FWB5.ValidMap Then
            Dim NegativeCurrString As Short = System.BitConverter.ToInt16(m_Map5020_FWB5.MemoryMap, 0)
            If (NegativeCurrString = -5000) Then
                m_AlarmNegativeCurrentString = 1
            End If
        End If
    End Sub

#End Region

#Region "Stampa"
    ''' <summary>
    ''' Returns label and value pairs after the base table and two column headers. The general
    ''' settings are listed only when the master group's NetworkAdd is 1; the string-current and
    ''' alarm-link part is always listed. m_GruppoMaster must not be Nothing here.
    ''' </summary>
    Public Overrides Function GetTableToPrint() As Collections.Generic.List(Of String)
        Dim Index As Integer
        ' Loaded once and reused for all three alarm link lookups below.
        Dim cl() As CListControlItem = LinkAlarm.CaricaListAlarmLink
        Dim ris As Collections.Generic.List(Of String)
        Dim listMultiItem() As CListControlItem
        Dim str As String

        ' The base rows come first, then this module's title and the two column headers, then
        ' label and value pairs.
        ris = MyBase.GetTableToPrint
        With ris

            ' The module number in the title is always 0.
            .Add(CTortalorClassGlobal.ResourcesString("tmModuleTypeVMU_M") & " " & String.Format(CTortalorClassGlobal.ResourcesString("tmModuloX"), 0))

            .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol0"))
            .Add(CTortalorClassGlobal.ResourcesString("tmPrintTableCol1"))

            ' Only NetworkAdd 1 prints the general settings. Otherwise the list jumps straight to
            ' the string-current and alarm-link part.
            If m_GruppoMaster.NetworkAdd = 1 Then

                .Add(CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.frmDataOra.Text"))
                .Add(CTortalorClassGlobal.ResourcesToControlItem("optDataOra", m_DataOra).ItemTextNoID)

                'TabPageQuadroDigitale
                .Add(CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.chkDayLightSaving.Text"))
                If m_DayLightSaving = 0 Then
                    .Add(CTortalorClassGlobal.ResourcesToControlItem("tmDigOutStatus001").ItemTextNoID)
                Else
                    .Add(CTortalorClassGlobal.ResourcesToControlItem("tmDigOutStatus000").ItemTextNoID)
                End If

                'TabPageDataLogger
                .Add(CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.frmDataLogger.Text"))
                .Add(CTortalorClassGlobal.ResourcesToControlItem("optDataLogEnable", m_DataLogEnable).ItemTextNoID)

                ' Exactly 1 is required, so any other nonzero value prints the enable text but no
                ' interval.
                If m_DataLogEnable = 1 Then
                    .Add(CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.Label14.Text"))
                    .Add(CTortalorClassGlobal.ResourcesToControlItem("optTimeInterval", m_DataLogTimeInt).ItemTextNoID)
                End If

                'TabPageBOSEfficiency
                .Add(CTortalorClassGlobal.ResourcesString("TabPageBOSEfficiency"))
                .Add(CTortalorClassGlobal.ResourcesToControlItem("optBOSEfficiency", m_DCACEfficiencyEnable).ItemTextNoID)
                ' Only enable 1 prints the alarm link and its set points. Other values print only
                ' the optBOSEfficiency text.
                If m_DCACEfficiencyEnable = 1 Then
                    .Add(String.Format(CTortalorClassGlobal.ResourcesString(5180), CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.Label13.Text")))
                    ' Each printed alarm link code must be an entry of cl; the assert reports one
                    ' that is missing.
                    Index = Array.IndexOf(cl, New CListControlItem("", m_DCACEfficiencyAlarmLink))
                    Trace.Assert(Index <> -1, "Allame m_DCACEfficiencyAlarmLink non trovato nella lista")
                    ' Trace.Assert only reports. When the code is missing from cl, Index stays -1,
                    ' and cl(Index) throws.
                    .Add(cl(Index).ItemTextNoID)

                    ' Link 0 hides the set points and the delay, even though they are still sent
                    ' to the instrument.
                    If m_DCACEfficiencyAlarmLink <> 0 Then
                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5180), CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.Label12.Text")))
                        ' Set points are stored in tenths, so a SetPoint1 of 125 prints as 12.5 %.
                        .Add((m_SetPoint1 * 0.1).ToString("##0.0") & " " & CTortalorClassGlobal.ResourcesString("tmPerCento"))

                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5180), CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.Label11.Text")))
                        .Add((m_SetPoint2 * 0.1).ToString("##0.0") & " " & CTortalorClassGlobal.ResourcesString("tmPerCento"))

                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5180), CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.Label10.Text")))
                        ' The "##0" format prints whole seconds, so 3 shows as "3 s. ".
                        .Add(m_Delay.ToString("##0") & " s. ")
                    End If
                End If

                ' The energy source is listed under the same exact-1 test as the efficiency block
                ' above.
                If m_DCACEfficiencyEnable = 1 Then
                    .Add(CTortalorClassGlobal.ResourcesString(5140))
                    .Add(CTortalorClassGlobal.ResourcesToControlItem("optSourceACEnergy", m_SourceACEnergy).ItemTextNoID)

                    If m_SourceACEnergy = 0 Then
                        .Add(CTortalorClassGlobal.ResourcesString(5143))
                        ' The prescaler is stored in thousandths, so 1500 prints as 1.500 followed
                        ' by the tmKWhPerImp unit.
                        .Add((m_DigitalInputPrescaler * 0.001).ToString("#0.000") & " " & CTortalorClassGlobal.ResourcesString("tmKWhPerImp"))
                    Else
                        .Add(CTortalorClassGlobal.ResourcesString(5145))
                        listMultiItem = CTortalorClassGlobal.ResourcesToControlItem("optEnergyCounterInstr", 0, 2)
                        ' Array.IndexOf relies on CListControlItem equality, so the lookup matches
                        ' by the value passed, not by the empty text.
                        Index = Array.IndexOf(listMultiItem, New CListControlItem("", m_EnergyCounterInstr))
                        Trace.Assert(Index <> -1, "Strumento EMxx non trovato")
                        .Add(listMultiItem(Index).ItemTextNoID)

                    End If

                End If

                'TabPagePVEfficiencyMeasure
                .Add(CTortalorClassGlobal.ResourcesString("TabPagePVEfficiencyMeasure"))
                .Add(CTortalorClassGlobal.ResourcesToControlItem("optPVEfficiency", m_PVEfficiencyEnable).ItemTextNoID)
                ' The calculation type and panel data are listed only for an exact 1.
                If m_PVEfficiencyEnable = 1 Then
                    .Add(CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.frmCalculationType.Text"))
                    .Add(CTortalorClassGlobal.ResourcesString("optCalculationType", m_PVEfficiencyCalcType))
                    ' Type 0 lists no panel data. Every other type lists power, coefficient and
                    ' losses.
                    If m_PVEfficiencyCalcType <> 0 Then
                        str = CTortalorClassGlobal.ResourcesString("tmUITemperaturaCentigradi")
                        ' Only UnitaIngFormat 1 switches the unit text. Every other value keeps
                        ' Celsius.
                        If m_UnitaIngFormat = 1 Then
                            str = CTortalorClassGlobal.ResourcesString("tmUITemperaturaFahrenheit")
                        End If

                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5161), CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.Label8.Text")))
                        ' The "###0" format prints whole watts: 100 shows as "100".
                        .Add(m_PVMaximumPower.ToString("###0") & " " & CTortalorClassGlobal.ResourcesString("tmWatt"))

                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5161), CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.Label4.Text")))
                        ' Stored in thousandths, so -450 prints as -0.450. It is shown per degree
                        ' Fahrenheit when UnitaIngFormat is 1, and per degree Celsius otherwise.
                        .Add((m_PVPowerTempCoeff * 0.001).ToString("0.000") & " %/" & str)


                        ' The nominal cell temperature is listed only for calculation type 2.
                        If m_PVEfficiencyCalcType = 2 Then
                            .Add(String.Format(CTortalorClassGlobal.ResourcesString(5161), CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.Label5.Text")))
                            .Add((m_PVNominalWorkCellTemp * 0.1).ToString("##0.0") & " " & str)
                        End If

                        .Add(String.Format(CTortalorClassGlobal.ResourcesString(5161), CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.Label6.Text")))
                        ' On the 0.1 scale, 80 prints as "8.0", followed by the percent text.
                        .Add((m_PVOtherPowerLoss * 0.1).ToString("##0.0") & " " & CTortalorClassGlobal.ResourcesString("tmPerCento"))

                    End If
                End If


                'TabPageStringControlFunct
                .Add(CTortalorClassGlobal.ResourcesString("TabPageStringControlFunct"))
                ' Printed through ResourcesString with the value as an index, not through a
                ' control item list.
                .Add(CTortalorClassGlobal.ResourcesString("optStringControlFunct", m_StringControlFunction))

                .Add(CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.frmPasswordCfg.Text")) 'PasswordConfigurazione
                ' Printed as a plain number, e.g. 1234 shows as "1234".
                .Add(m_Password.ToString("###0"))

                .Add(CTortalorClassGlobal.ResourcesString("tmBaudRate")) 'BaudRate
                ' The optBaud list must contain an entry for the stored value.
                .Add(CTortalorClassGlobal.ResourcesToControlItem("optBaud", m_BaudRate).ItemTextNoID)
            End If

            '' RAMO NODO ALLARME

            'TabPageFaultCurrentString
            .Add(CTortalorClassGlobal.ResourcesString(5070)) 'ControlloCorrenteStringa

            ' This section is printed whatever NetworkAdd holds.
            .Add(CTortalorClassGlobal.ResourcesToControlItem("optNegativeCurrentString", m_AlarmNegativeCurrentString).ItemTextNoID)

            .Add(CTortalorClassGlobal.ResourcesString(5060))
            ' Only the module error link is printed here. The probe error link has no row in the
            ' table.
            Index = Array.IndexOf(cl, New CListControlItem("", m_AlarmLinkModuleError))
            Trace.Assert(Index <> -1, "Allame m_AlarmLinkModuleError non trovato nella lista")
            .Add(cl(Index).ItemTextNoID)

            .Add(CTortalorClassGlobal.ResourcesString(5156)) 'TabPageAllarmi - ControlloFurto
            Index = Array.IndexOf(cl, New CListControlItem("", m_AlarmLinkTheftFibraOttica))
            Trace.Assert(Index <> -1, "Allame m_AlarmLinkTheftFibraOttica non trovato nella lista")
            .Add(cl(Index).ItemTextNoID)

            If m_StringControlFunction <> 0 Then
                .Add(String.Format(CTortalorClassGlobal.ResourcesString("tmFunzioneControlloStringa"), CTortalorClassGlobal.ResourcesString("FWVmuMMainParameter.Label3.Text")))
                ' Integer division, not a 0.1 scale: 105 prints as 10, and the tenth is dropped.
                .Add((m_StringControlWindowAlarm \ 10).ToString("##0") & " " & CTortalorClassGlobal.ResourcesString("tmPerCento"))
            End If

        End With

        ' Returns the same list the base call produced, with this class's rows appended.
        Return ris
    End Function

#End Region

#Region "Verifica"

#End Region

End Class
