Option Strict On
Option Explicit On

' The settings the data classes (CCommConfig, CDownloadImpianto: "Manual" and "Automatic" slots;
' CDownloadSchedule) and FMain read and write, per user.
Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Every property in this class follows one pattern: UserScopedSetting keeps the value per
        ''' user, DefaultSettingValue gives the text that is parsed into the property type when no
        ''' stored value exists, and DebuggerNonUserCode lets the debugger step over the accessors.
        ''' The default here is 1.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property m_ComPort() As Integer
            Get
                ' The indexer finds the setting by this exact string, which must equal the
                ' property name the settings base registered. It returns Object, so Option Strict
                ' needs the CType. Renaming only one of the two makes the lookup throw
                ' SettingsPropertyNotFoundException.
                Return CType(Me("m_ComPort"),Integer)
            End Get
            Set
                ' Assigning through the indexer raises SettingChanging and PropertyChanged and
                ' changes the value in memory only. It reaches the user file on Save, where the
                ' SettingsSaving handler of this class marks every user-scoped setting as changed.
                Me("m_ComPort") = value
            End Set
        End Property

        ''' <summary>
        ''' Integer with default 0, the same type and default as m_InterfaceTypeAutomatic.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_InterfaceType() As Integer
            Get
                ' Read as Integer: unlike m_NetworkAdd, its type is Integer, so a value from an
                ' Integer source needs no narrowing.
                Return CType(Me("m_InterfaceType"),Integer)
            End Get
            Set
                Me("m_InterfaceType") = value
            End Set
        End Property

        ''' <summary>
        ''' Default 9600, shared with m_BaudRateAutomatic; whatever Integer is assigned is stored as
        ''' given.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9600")>  _
        Public Property m_BaudRate() As Integer
            Get
                ' CType unboxes the stored Integer. If the property type changes, the default text
                ' must still parse as the new type.
                Return CType(Me("m_BaudRate"),Integer)
            End Get
            Set
                Me("m_BaudRate") = value
            End Set
        End Property

        ''' <summary>
        ''' Integer with default 0, while the address settings after it are Short.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_SelNetworkAdd() As Integer
            Get
                Return CType(Me("m_SelNetworkAdd"),Integer)
            End Get
            Set
                Me("m_SelNetworkAdd") = value
            End Set
        End Property

        ''' <summary>
        ''' Short rather than Integer: a caller under Option Strict must convert an Integer with
        ''' CShort, which throws OverflowException outside -32768..32767.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property m_NetworkAdd() As Short
            Get
                Return CType(Me("m_NetworkAdd"),Short)
            End Get
            Set
                ' The settings base checks the assigned object against the declared Short type and
                ' throws SettingsPropertyWrongTypeException on a mismatch; the Short parameter
                ' here rules that out.
                Me("m_NetworkAdd") = value
            End Set
        End Property

        ''' <summary>
        ''' The defaults, 1 for From and 2 for To, give a range with From below To. Nothing in this
        ''' class keeps From &lt;= To once either one is assigned.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property m_NetworkAddFrom() As Short
            Get
                Return CType(Me("m_NetworkAddFrom"),Short)
            End Get
            Set
                Me("m_NetworkAddFrom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property m_NetworkAddTo() As Short
            Get
                ' Read back as Short like m_NetworkAddFrom, so the two compare without conversion.
                Return CType(Me("m_NetworkAddTo"),Short)
            End Get
            Set
                Me("m_NetworkAddTo") = value
            End Set
        End Property

        ''' <summary>
        ''' m_VerifyModule, m_UpdateTheftParameter and m_SelectGruppi are Integers with default 0,
        ''' so a fresh profile returns 0 for each until they are assigned.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_VerifyModule() As Integer
            Get
                Return CType(Me("m_VerifyModule"),Integer)
            End Get
            Set
                Me("m_VerifyModule") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_UpdateTheftParameter() As Integer
            Get
                ' The getter never returns Nothing: Integer is a value type, and the default text
                ' supplies a value before anything is stored.
                Return CType(Me("m_UpdateTheftParameter"),Integer)
            End Get
            Set
                Me("m_UpdateTheftParameter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_SelectGruppi() As Integer
            Get
                ' CType of the boxed Integer; reading never changes the stored value or marks it
                ' as changed.
                Return CType(Me("m_SelectGruppi"),Integer)
            End Get
            Set
                Me("m_SelectGruppi") = value
            End Set
        End Property

        ''' <summary>
        ''' The group range defaults are 1 and 247, wider than the 1..2 default of
        ''' m_NetworkAddFrom/m_NetworkAddTo; both ends are Short.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property m_GroupNetworkAddFrom() As Short
            Get
                Return CType(Me("m_GroupNetworkAddFrom"),Short)
            End Get
            Set
                Me("m_GroupNetworkAddFrom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("247")>  _
        Public Property m_GroupNetworkAddTo() As Short
            Get
                ' As with the single-address range, nothing here checks m_GroupNetworkAddFrom <=
                ' m_GroupNetworkAddTo.
                Return CType(Me("m_GroupNetworkAddTo"),Short)
            End Get
            Set
                Me("m_GroupNetworkAddTo") = value
            End Set
        End Property

        ''' <summary>
        ''' Default 1, while m_IDGruppo beside it defaults to 0; both are Integer.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property m_IDImpianto() As Integer
            Get
                Return CType(Me("m_IDImpianto"),Integer)
            End Get
            Set
                Me("m_IDImpianto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_IDGruppo() As Integer
            Get
                ' The Manual slot holds one m_IDGruppo and one m_IDImpianto; the Automatic slot
                ' keeps its own pair below.
                Return CType(Me("m_IDGruppo"),Integer)
            End Get
            Set
                Me("m_IDGruppo") = value
            End Set
        End Property

        ''' <summary>
        ''' The only String setting in the Manual slot. If Nothing is assigned, the getter hands
        ''' Nothing back, because CType passes Nothing through for a reference type.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property m_NomeImpianto() As String
            Get
                Return CType(Me("m_NomeImpianto"),String)
            End Get
            Set
                Me("m_NomeImpianto") = value
            End Set
        End Property

        ''' <summary>
        ''' m_SelectGruppo and m_SelectGruppi differ only in their last letter and are two separate
        ''' settings, each with its own stored value.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_SelectGruppo() As Integer
            Get
                Return CType(Me("m_SelectGruppo"),Integer)
            End Get
            Set
                Me("m_SelectGruppo") = value
            End Set
        End Property

        ''' <summary>
        ''' From here to m_SelectGruppoAutomatic, each property mirrors the one without the
        ''' Automatic suffix in type and default. Values can therefore be copied between the two
        ''' slots by plain assignment, without conversion.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property m_ComPortAutomatic() As Integer
            Get
                Return CType(Me("m_ComPortAutomatic"),Integer)
            End Get
            Set
                ' Changing this does not touch m_ComPort: the two slots are stored under different
                ' names and never share a value.
                Me("m_ComPortAutomatic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_InterfaceTypeAutomatic() As Integer
            Get
                Return CType(Me("m_InterfaceTypeAutomatic"),Integer)
            End Get
            Set
                Me("m_InterfaceTypeAutomatic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9600")>  _
        Public Property m_BaudRateAutomatic() As Integer
            Get
                Return CType(Me("m_BaudRateAutomatic"),Integer)
            End Get
            Set
                Me("m_BaudRateAutomatic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_SelNetworkAddAutomatic() As Integer
            Get
                ' Integer with default 0, mirroring m_SelNetworkAdd.
                Return CType(Me("m_SelNetworkAddAutomatic"),Integer)
            End Get
            Set
                Me("m_SelNetworkAddAutomatic") = value
            End Set
        End Property

        ''' <summary>
        ''' Short like m_NetworkAdd, so an Integer coming from a control must be narrowed before it
        ''' is assigned here.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property m_NetworkAddAutomatic() As Short
            Get
                Return CType(Me("m_NetworkAddAutomatic"),Short)
            End Get
            Set
                Me("m_NetworkAddAutomatic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property m_NetworkAddFromAutomatic() As Short
            Get
                ' Default 1, so the fresh automatic range is 1..2, like the Manual one.
                Return CType(Me("m_NetworkAddFromAutomatic"),Short)
            End Get
            Set
                Me("m_NetworkAddFromAutomatic") = value
            End Set
        End Property

        ''' <summary>
        ''' Default 2, against the default 1 of m_NetworkAddFromAutomatic, as in the Manual slot.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property m_NetworkAddToAutomatic() As Short
            Get
                Return CType(Me("m_NetworkAddToAutomatic"),Short)
            End Get
            Set
                Me("m_NetworkAddToAutomatic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_VerifyModuleAutomatic() As Integer
            Get
                Return CType(Me("m_VerifyModuleAutomatic"),Integer)
            End Get
            Set
                Me("m_VerifyModuleAutomatic") = value
            End Set
        End Property

        ''' <summary>
        ''' Integer with default 0, the same as m_UpdateTheftParameter.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_UpdateTheftParameterAutomatic() As Integer
            Get
                Return CType(Me("m_UpdateTheftParameterAutomatic"),Integer)
            End Get
            Set
                Me("m_UpdateTheftParameterAutomatic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_SelectGruppiAutomatic() As Integer
            Get
                ' Distinct from m_SelectGruppoAutomatic further below, despite the nearly
                ' identical name.
                Return CType(Me("m_SelectGruppiAutomatic"),Integer)
            End Get
            Set
                Me("m_SelectGruppiAutomatic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property m_GroupNetworkAddFromAutomatic() As Short
            Get
                Return CType(Me("m_GroupNetworkAddFromAutomatic"),Short)
            End Get
            Set
                Me("m_GroupNetworkAddFromAutomatic") = value
            End Set
        End Property

        ''' <summary>
        ''' Default 247 as the upper end of the automatic group range, matching m_GroupNetworkAddTo.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("247")>  _
        Public Property m_GroupNetworkAddToAutomatic() As Short
            Get
                Return CType(Me("m_GroupNetworkAddToAutomatic"),Short)
            End Get
            Set
                Me("m_GroupNetworkAddToAutomatic") = value
            End Set
        End Property

        ''' <summary>
        ''' Default 1, matching m_IDImpianto, so a fresh profile points both slots at the same
        ''' value.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property m_IDImpiantoAutomatic() As Integer
            Get
                Return CType(Me("m_IDImpiantoAutomatic"),Integer)
            End Get
            Set
                Me("m_IDImpiantoAutomatic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_IDGruppoAutomatic() As Integer
            Get
                ' Default 0, the same as m_IDGruppo.
                Return CType(Me("m_IDGruppoAutomatic"),Integer)
            End Get
            Set
                Me("m_IDGruppoAutomatic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property m_NomeImpiantoAutomatic() As String
            Get
                ' May return Nothing if Nothing was assigned, like m_NomeImpianto.
                Return CType(Me("m_NomeImpiantoAutomatic"),String)
            End Get
            Set
                Me("m_NomeImpiantoAutomatic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property m_SelectGruppoAutomatic() As Integer
            Get
                ' Last property of the Automatic slot; the properties after it have no Manual
                ' counterpart.
                Return CType(Me("m_SelectGruppoAutomatic"),Integer)
            End Get
            Set
                Me("m_SelectGruppoAutomatic") = value
            End Set
        End Property

        ''' <summary>
        ''' Default -1, the only negative default in this class; a fresh profile reads -1 here until
        ''' a period is assigned.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property m_PeriodEvent() As Integer
            Get
                Return CType(Me("m_PeriodEvent"),Integer)
            End Get
            Set
                Me("m_PeriodEvent") = value
            End Set
        End Property

        ''' <summary>
        ''' The default text parses to Date.MinValue, as for m_AtHour and
        ''' m_NextDateTimeAutomaticDownload. A stored Date.MinValue therefore cannot be told apart
        ''' from a value that was never assigned.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("01/01/0001 00:00:00")>  _
        Public Property m_DailyStartEvent() As Date
            Get
                ' Date is a value type, so the getter always yields a Date, never Nothing.
                Return CType(Me("m_DailyStartEvent"),Date)
            End Get
            Set
                Me("m_DailyStartEvent") = value
            End Set
        End Property

        ''' <summary>
        ''' Default 1 rather than 0, so a fresh profile never reads 0 here.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property m_EveryDays() As Integer
            Get
                Return CType(Me("m_EveryDays"),Integer)
            End Get
            Set
                Me("m_EveryDays") = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as a full Date, date part included; with the default, the date part is
        ''' 01/01/0001.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("01/01/0001 00:00:00")>  _
        Public Property m_AtHour() As Date
            Get
                Return CType(Me("m_AtHour"),Date)
            End Get
            Set
                Me("m_AtHour") = value
            End Set
        End Property

        ''' <summary>
        ''' The Booleans default to False, parsed from the text False; this one and the three after
        ''' it start off until they are set.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property m_RequestConfirm() As Boolean
            Get
                Return CType(Me("m_RequestConfirm"),Boolean)
            End Get
            Set
                Me("m_RequestConfirm") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property m_DisableAutomaticControlIfError() As Boolean
            Get
                ' CType unboxes the stored Boolean. There is no third state, so an unset value and
                ' False read the same.
                Return CType(Me("m_DisableAutomaticControlIfError"),Boolean)
            End Get
            Set
                Me("m_DisableAutomaticControlIfError") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property m_StartAutomaticControl() As Boolean
            Get
                Return CType(Me("m_StartAutomaticControl"),Boolean)
            End Get
            Set
                Me("m_StartAutomaticControl") = value
            End Set
        End Property

        ''' <summary>
        ''' m_ScheduleAutoStart is separate from m_StartAutomaticControl; setting one leaves the
        ''' other as stored.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property m_ScheduleAutoStart() As Boolean
            Get
                Return CType(Me("m_ScheduleAutoStart"),Boolean)
            End Get
            Set
                Me("m_ScheduleAutoStart") = value
            End Set
        End Property

        ''' <summary>
        ''' Last setting of the class, with default Date.MinValue like the other Date settings.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("01/01/0001 00:00:00")>  _
        Public Property m_NextDateTimeAutomaticDownload() As Date
            Get
                Return CType(Me("m_NextDateTimeAutomaticDownload"),Date)
            End Get
            Set
                ' Only the value in memory changes here. A caller must call Save for the next run
                ' to see it, and the SettingsSaving handler then writes it along with the rest.
                Me("m_NextDateTimeAutomaticDownload") = value
            End Set
        End Property

    End Class
End Namespace
