' Sizes and checks a photovoltaic string fuse. Module, installation and fuse data share one
' 55-slot Single table, m_Table, addressed by fixed indices. EvaluateFuse runs the checks for one
' database fuse row and EvaluateCustomFuse runs them for the user-entered custom fuse; both
' overwrite the derived slots with voltages, temperatures, currents and pass/fail flags.
' SelectedFuse and FindValidFuseForEachProduttore call EvaluateFuse for one fuse or for every fuse
' of every manufacturer, so the table holds the results of the last fuse evaluated. Progress goes
' out through the TraceMsg event. Inputs are saved to a profile or to two database tables per
' group, and the check flags drive GetTableToPrint and GetToolTipText.
Partial Public Class CCalcolaFuse
    Inherits CDataWizardBaseLinkAlarm
    Implements MelroNex.IMemoryMap

    ''' <summary>
    ''' Row of a temperature-band derating table: a band from m_TFuseFrom to m_TFuseTo with the
    ''' coefficient m_Kth.
    ''' </summary>
    Private Structure CoeffDeratingFromTo
        Dim m_TFuseFrom As Single
        Dim m_TFuseTo As Single
        Dim m_Kth As Single

        Public Sub New(ByVal TFuseFrom As Single, ByVal TFuseTo As Single, ByVal Kth As Single)
            m_TFuseFrom = TFuseFrom
            m_TFuseTo = TFuseTo
            m_Kth = Kth
        End Sub
    End Structure

    ''' <summary>
    ''' Raised by DoTraceMsg for every progress and check message of the evaluations: Blue for
    ''' per-fuse start and end lines, Red for failed checks and exceptions, Black otherwise.
    ''' </summary>
    Public Event TraceMsg(ByVal Color As Drawing.Color, ByVal msg As String)

    ''' <summary>
    ''' Reference irradiance; the evaluations divide the temperature-corrected module current in
    ''' m_Table(36) by it.
    ''' </summary>
    Private Const ConStdIrr As Single = 1000.0
    ''' <summary>
    ''' Reference temperature in degrees Celsius, stored in m_Table(13) by both evaluations; the Tb
    ''' formula also uses it as the multiplier of PWImpp.
    ''' </summary>
    Private Const CondStdTemp As Single = 25.0
    Private Const CondStdAM As Single = 1.5

    ''' <summary>
    ''' A2, Kzs and Krev are fixed at these values for the custom fuse, where EvaluateFuse takes
    ''' them from the fuse row.
    ''' </summary>
    Private Const A2_CustomFuse As Single = 0.9

    Private Const Kzs_CustomFuse As Single = 1.0

    Private Const Krev_CustomFuse As Single = 1.0

    'Default values
    Private Const DEFAULT_Impp As Single = 7.9
    ''' <summary>
    ''' These defaults are loaded by CaricaDefaultValueForDatiInput at construction and serve as
    ''' fallbacks in LoadData; temperatures are in degrees Celsius.
    ''' </summary>
    Private Const DEFAULT_Isc_stc As Single = 8.7
    Private Const DEFAULT_CalcutateIr As Boolean = True
    Private Const DEFAULT_Imod_reverse As Single = 17.4
    Private Const DEFAULT_Voc As Single = 36.4
    Private Const DEFAULT_Vmpp As Single = 29.2
    ''' <summary>
    ''' Alfa_Isc and Beta_Voc defaults are percentages per degree; their properties divide by 100,
    ''' so m_Table(5) holds 0.00065 and m_Table(6) holds -0.0036.
    ''' </summary>
    Private Const DEFAULT_Alfa_Isc As Single = 0.065
    Private Const DEFAULT_Beta_Voc As Single = -0.36
    ''' <summary>
    ''' Also a band boundary in m_CoeffDeratingTableDefault, and the value the UnitaIngFormat setter
    ''' treats as still untouched.
    ''' </summary>
    Private Const DEFAULT_Tmax_Cell As Single = 70.0
    Private Const DEFAULT_m As Single = 22
    Private Const DEFAULT_n As Single = 15
    Private Const DEFAULT_Tamb_est_max As Single = 45.0
    ''' <summary>
    ''' -25 °C; the UnitaIngFormat setter rewrites it to -13 when switching to mode 1.
    ''' </summary>
    Private Const DEFAULT_Tmin_mod As Single = (-23) - 2
    ''' <summary>
    ''' 1200; also the divisor for KIrr, so the default irradiance gives KIrr = 1.
    ''' </summary>
    Private Const DEFAULT_Irr As Single = 800 + 400
    ''' <summary>
    ''' Added to the Celsius ambient temperature to give Ts_prog in m_Table(19).
    ''' </summary>
    Private Const DEFAULT_TBox_max As Single = 15

    ''' <summary>
    ''' Starting values of the custom-fuse inputs; EvaluateCustomFuse copies them into the table in
    ''' place of a database fuse row.
    ''' </summary>
    Private Const DEFAULT_PWImppCustomFuse As Single = 0.5
    Private Const DEFAULT_KthCustomFuse As Single = 1.0
    Private Const DEFAULT_In_Chosen_CustomFuse As Single = 16.0
    Private Const DEFAULT_UpminCustomFuse As Single = 1000.0

    ''' <summary>
    ''' Six contiguous bands from 0 to 200 with falling coefficients; each row's upper bound is the
    ''' next row's lower bound.
    ''' </summary>
    Private m_CoeffDeratingTableDefault() As CoeffDeratingFromTo = { _
New CoeffDeratingFromTo(0, 40, 1.0), _
New CoeffDeratingFromTo(40, 50, 0.92), _
New CoeffDeratingFromTo(50, 60, 0.87), _
New CoeffDeratingFromTo(60, DEFAULT_Tmax_Cell, 0.82), _
New CoeffDeratingFromTo(DEFAULT_Tmax_Cell, 80, 0.76), _
New CoeffDeratingFromTo(80, 200, 0.69)}
    ''' <summary>
    ''' Shared store of inputs and results, indices 0 to 54. Every property below, both evaluations,
    ''' persistence and the trace dump address it by fixed index. Slots 13 (reference temperature),
    ''' 53 (corrected string Voc) and 54 (check-05 flag) are reached only through the Table indexer.
    ''' </summary>
    Private m_Table(54) As Single 'qui vengono memorizzati in unita' SI
    Private m_CalcutateIr As Boolean = DEFAULT_CalcutateIr
    ''' <summary>
    ''' GetTableToPrint prints fuse details only for 1 with IDFuse not -1, or for 2.
    ''' </summary>
    Private m_FindTestFuseType As Integer = 0 '0 = non verificare fusibile 1 = verifica quello che sta nella Lista 2 = verifica quello custom
    ''' <summary>
    ''' -1 means no list fuse is selected; LoadData falls back to it.
    ''' </summary>
    Private m_IDFuse As Integer = -1

    ''' <summary>
    ''' Display name of the chosen fuse; always printed by GetTableToPrint and saved with the fuse
    ''' data.
    ''' </summary>
    Private m_DenominazioneFuse As String = ""
    Private m_PWImppCustomFuse As Single = DEFAULT_PWImppCustomFuse
    Private m_KthCustomFuse As Single = DEFAULT_KthCustomFuse
    Private m_In_Chosen_CustomFuse As Single = DEFAULT_In_Chosen_CustomFuse
    Private m_UpminCustomFuse As Single = DEFAULT_UpminCustomFuse
    ''' <summary>
    ''' 0 keeps values as entered. Any nonzero value makes ConvertTempToCelsius and ConvertIrrToWm2
    ''' convert, but only 1 triggers the default rewrite in the setter and the 77 reference
    ''' temperature.
    ''' </summary>
    Private m_UnitaIngFormat As Short = 0
    ''' <summary>
    ''' Set only by the constructor and exposed read-only.
    ''' </summary>
    Private m_ViewCalcolaFuse As Boolean = False
    Public ReadOnly Property ViewCalcolaFuse() As Boolean
        Get
            Return m_ViewCalcolaFuse
        End Get
    End Property

    ''' <summary>
    ''' Every constructor passes a class name to the base and then runs InitClass; the forms with a
    ''' Boolean also set ViewCalcolaFuse.
    ''' </summary>
    Public Sub New()
        MyBase.New("CCalcolaFuse")
        InitClass(False)
    End Sub
    Public Sub New(ByVal ViewCalcolaFuse As Boolean)
        MyBase.New("CCalcolaFuse")
        InitClass(ViewCalcolaFuse)
    End Sub
    Public Sub New(ByVal className As String)
        MyBase.New(className)
        InitClass(False)
    End Sub
    Public Sub New(ByVal className As String, ByVal ViewCalcolaFuse As Boolean)
        MyBase.New(className)
        InitClass(ViewCalcolaFuse)
    End Sub

    ''' <summary>
    ''' Fills the shared ProduttoriFusibili table, which FindValidFuseForEachProduttore iterates
    ''' without reloading, and then writes the default inputs into m_Table.
    ''' </summary>
    Private Sub InitClass(ByVal ViewCalcolaFuse As Boolean)

        m_ViewCalcolaFuse = ViewCalcolaFuse
        ' Runs on every construction, so each new instance reloads the manufacturer list from the
        ' database.
        My.DataBase.DBInstrConfig.AdapterManager.ProduttoriFusibiliTableAdapter.Fill(My.DataBase.DBInstrConfig.ProduttoriFusibili)
        CaricaDefaultValueForDatiInput()
    End Sub

#Region "Proprieta'"
    ''' <summary>
    ''' Raw access to m_Table. Slots 5 and 6 come back as fractions rather than the percentages that
    ''' Alfa_Isc and Beta_Voc show. An index outside 0 to 54 throws IndexOutOfRangeException.
    ''' </summary>
    Default Public Property Table(ByVal index As Integer) As Single
        Get
            Return m_Table(index)
        End Get
        Set(ByVal value As Single)
            m_Table(index) = value
        End Set
    End Property
    Public Property CalcutateIr() As Boolean
        Get
            Return m_CalcutateIr
        End Get
        Set(ByVal value As Boolean)
            m_CalcutateIr = value
        End Set
    End Property

    Public Property FindTestFuseType() As Integer
        Get
            Return m_FindTestFuseType
        End Get
        Set(ByVal value As Integer)
            m_FindTestFuseType = value
        End Set
    End Property
    Public Property DenominazioneFuse() As String
        Get
            Return m_DenominazioneFuse
        End Get
        Set(ByVal value As String)
            m_DenominazioneFuse = value
        End Set
    End Property

    Public Property IDFuse() As Integer
        Get
            Return m_IDFuse
        End Get
        Set(ByVal value As Integer)
            m_IDFuse = value
        End Set
    End Property

#Region "Gruppi dei dati di input"
#Region "Scheda Info PV"
    ''' <summary>
    ''' Impp feeds Ipm_in (Impp / In_Chosen), the thermal terms Impp²/10.4, Impp²/13.3 and
    ''' Impp²/7.9, and In_Calc in calculation mode 1.
    ''' </summary>
    Public Property Impp() As Single
        Get
            Return m_Table(0)
        End Get
        Set(ByVal value As Single)
            m_Table(0) = value
        End Set
    End Property

    Public Property Isc_stc() As Single
        Get
            Return m_Table(1)
        End Get
        Set(ByVal value As Single)
            m_Table(1) = value
        End Set
    End Property
    ''' <summary>
    ''' Check-02 compares this value, multiplied by Krev, against In_Chosen.
    ''' </summary>
    Public Property Imod_reverse() As Single
        Get
            Return m_Table(2)
        End Get
        Set(ByVal value As Single)
            m_Table(2) = value
        End Set
    End Property
    ''' <summary>
    ''' Multiplied by m to give the string Voc in m_Table(9).
    ''' </summary>
    Public Property Voc() As Single
        Get
            Return m_Table(3)
        End Get
        Set(ByVal value As Single)
            m_Table(3) = value
        End Set
    End Property
    Public Property Vmpp() As Single
        Get
            Return m_Table(4)
        End Get
        Set(ByVal value As Single)
            m_Table(4) = value
        End Set
    End Property

    ''' <summary>
    ''' Exposed in percent and stored as a fraction: setting 0.065 stores 0.00065, which the
    ''' check-00 current correction multiplies by the ambient-minus-reference temperature
    ''' difference.
    ''' </summary>
    Public Property Alfa_Isc() As Single
        Get
            Return m_Table(5) * 100
        End Get
        Set(ByVal value As Single)
            m_Table(5) = value / 100.0 'da % ad assoluto
        End Set
    End Property

    ''' <summary>
    ''' Same percent-to-fraction scaling as Alfa_Isc; check-05 takes its absolute value, so the sign
    ''' does not change that check.
    ''' </summary>
    Public Property Beta_Voc() As Single
        Get
            Return m_Table(6) * 100
        End Get
        Set(ByVal value As Single)
            m_Table(6) = value / 100.0 'da % ad assoluto
        End Set
    End Property

    ''' <summary>
    ''' The UnitaIngFormat setter converts this value to Fahrenheit only while it still equals
    ''' DEFAULT_Tmax_Cell.
    ''' </summary>
    Public Property Tmax_Cell() As Single
        Get
            Return m_Table(7)
        End Get
        Set(ByVal value As Single)
            m_Table(7) = value
        End Set
    End Property
#End Region

#Region "Scheda Info installazione"
    ''' <summary>
    ''' Multiplies module Voc and Vmpp to give the string values; stored in the database column
    ''' m_N_Pannelli_Serie.
    ''' </summary>
    Public Property m() As Single
        Get
            Return m_Table(8)
        End Get
        Set(ByVal value As Single)
            m_Table(8) = value
        End Set
    End Property

    ''' <summary>
    ''' Slot 11, stored in the database column m_N_Stringhe.
    ''' </summary>
    Public Property n() As Single
        Get
            Return m_Table(11)
        End Get
        Set(ByVal value As Single)
            m_Table(11) = value
        End Set
    End Property

    ''' <summary>
    ''' Both evaluations convert this to Celsius on each read; it is the base of Ts_bottom, Ts_top,
    ''' Ts_prog and the check-00 current correction.
    ''' </summary>
    Public Property Tamb_est_max() As Single
        Get
            Return m_Table(12)
        End Get
        Set(ByVal value As Single)
            m_Table(12) = value
        End Set
    End Property
    ''' <summary>
    ''' Read only by the check-05 Voc correction, where a lower value gives a higher corrected Voc.
    ''' </summary>
    Public Property Tmin_mod() As Single
        Get
            Return m_Table(14)
        End Get
        Set(ByVal value As Single)
            m_Table(14) = value
        End Set
    End Property
    ''' <summary>
    ''' Passed through ConvertIrrToWm2 before use, so in mode 1 a stored 111.48 becomes about 1200.
    ''' </summary>
    Public Property Irr() As Single
        Get
            Return m_Table(15)
        End Get
        Set(ByVal value As Single)
            m_Table(15) = value
        End Set
    End Property
    ''' <summary>
    ''' Added to the ambient temperature for Ts_prog. It also goes through ConvertTempToCelsius, so
    ''' in mode 1 a stored 59 becomes 15.
    ''' </summary>
    Public Property TBox_max() As Single
        Get
            Return m_Table(16)
        End Get
        Set(ByVal value As Single)
            m_Table(16) = value
        End Set
    End Property
#End Region

#Region "Scheda Info fusibile"
    ''' <summary>
    ''' Custom-fuse inputs live outside m_Table. EvaluateCustomFuse copies PWImppCustomFuse into
    ''' slots 43 and 45, KthCustomFuse into 22, In_Chosen_CustomFuse into 33 and UpminCustomFuse
    ''' into 52.
    ''' </summary>
    Public Property PWImppCustomFuse() As Single
        Get
            Return m_PWImppCustomFuse
        End Get
        Set(ByVal value As Single)
            m_PWImppCustomFuse = value
        End Set
    End Property
    Public Property KthCustomFuse() As Single
        Get
            Return m_KthCustomFuse
        End Get
        Set(ByVal value As Single)
            m_KthCustomFuse = value
        End Set
    End Property
    Public Property In_Chosen_CustomFuse() As Single
        Get
            Return m_In_Chosen_CustomFuse
        End Get
        Set(ByVal value As Single)
            m_In_Chosen_CustomFuse = value
        End Set
    End Property
    Public Property UpminCustomFuse() As Single
        Get
            Return m_UpminCustomFuse
        End Get
        Set(ByVal value As Single)
            m_UpminCustomFuse = value
        End Set
    End Property
#End Region

#End Region

#Region "Gruppi dei dati di output"
#Region "Scheda dati elettrici"
    ''' <summary>
    ''' Written by both evaluations as Voc × m; with the defaults 36.4 × 22 = 800.8.
    ''' </summary>
    Public ReadOnly Property VocStringa() As Single
        Get
            Return m_Table(9)
        End Get
    End Property
    ''' <summary>
    ''' Vmpp × m; with the defaults 29.2 × 22 = 642.4, whose square enters the Tf_, Ta and Tb
    ''' formulas.
    ''' </summary>
    Public ReadOnly Property VmppString() As Single
        Get
            Return m_Table(10)
        End Get
    End Property
#End Region

#Region "Scheda dati termici"
    ''' <summary>
    ''' Ambient temperature in Celsius plus 12.
    ''' </summary>
    Public ReadOnly Property T_Stringbox_bottom() As Single
        Get
            Return m_Table(17)
        End Get
    End Property
    Public ReadOnly Property T_Stringbox_top() As Single
        Get
            Return m_Table(18)
        End Get
    End Property
    ''' <summary>
    ''' Ambient plus TBox_max, both in Celsius: 45 + 15 = 60 with the defaults. Check-03 requires
    ''' TAmb_Max to exceed it.
    ''' </summary>
    Public ReadOnly Property T_Stringbox_Progetto() As Single
        Get
            Return m_Table(19)
        End Get
    End Property
    ''' <summary>
    ''' Ts_bottom plus 25.
    ''' </summary>
    Public Property TFuse_Stimata() As Single
        Get
            Return m_Table(20)
        End Get
        Set(ByVal value As Single)
            m_Table(20) = value
        End Set
    End Property
    ''' <summary>
    ''' Copy of Tfuse, set by the evaluations; EvaluateFuse passes this slot to GetDerating.
    ''' </summary>
    Public Property TFase_Calcolata() As Single '15/07/2014 aggiunto Set
        Get
            Return m_Table(21)
        End Get
        Set(ByVal value As Single)
            m_Table(21) = value
        End Set
    End Property
    ''' <summary>
    ''' Derating coefficient: GetDerating's result in EvaluateFuse, KthCustomFuse in
    ''' EvaluateCustomFuse. It scales In_red and, in both calculation modes, K.
    ''' </summary>
    Public Property Kth() As Single
        Get
            Return m_Table(22)
        End Get
        Set(ByVal value As Single)
            m_Table(22) = value
        End Set
    End Property

#End Region

#Region "Scheda calcoli"
    ''' <summary>
    ''' A2 comes from the fuse row, or is 0.9 for the custom fuse; Kzs follows the same pattern with
    ''' 1.
    ''' </summary>
    Public ReadOnly Property A2() As Single
        Get
            Return m_Table(23)
        End Get
    End Property
    Public ReadOnly Property Kzs() As Single
        Get
            Return m_Table(24)
        End Get
    End Property
    ''' <summary>
    ''' Converted irradiance divided by 1200, so the default irradiance gives 1.
    ''' </summary>
    Public Property KIrr() As Single
        Get
            Return m_Table(25)
        End Get
        Set(ByVal value As Single)
            m_Table(25) = value
        End Set
    End Property
    ''' <summary>
    ''' Isc_stc × KIrr; the base current for In_Calc in calculation mode 0.
    ''' </summary>
    Public Property Isc_Mod2() As Single '15/07/2014 aggiunto Set
        Get
            Return m_Table(26)
        End Get
        Set(ByVal value As Single)
            m_Table(26) = value
        End Set
    End Property
    Public ReadOnly Property Isc_Reverse() As Single
        Get
            Return m_Table(27)
        End Get
    End Property
    ''' <summary>
    ''' Taken from the fuse row by EvaluateFuse; EvaluateCustomFuse does not set it, so there it
    ''' keeps its last value.
    ''' </summary>
    Public ReadOnly Property A1_45() As Single
        Get
            Return m_Table(28)
        End Get
    End Property
    ''' <summary>
    ''' Set by EvaluateFuse according to the fuse row's calculation mode.
    ''' </summary>
    Public Property K() As Single '15/07/2014 aggiunto Set. rinominato da Ka1
        Get
            Return m_Table(29)
        End Get
        Set(ByVal value As Single)
            m_Table(29) = value
        End Set
    End Property
    Public ReadOnly Property Krev() As Single
        Get
            Return m_Table(30)
        End Get
    End Property
    Public ReadOnly Property Kuoc() As Single
        Get
            Return m_Table(31)
        End Get
    End Property
    ''' <summary>
    ''' K × Isc_Mod2 in mode 0, K × Impp in mode 1; EvaluateCustomFuse leaves it unchanged.
    ''' </summary>
    Public Property In_Calc() As Single
        Get
            Return m_Table(32)
        End Get
        Set(ByVal value As Single)
            m_Table(32) = value
        End Set
    End Property

    ''' <summary>
    ''' Taken from the fuse row or from UpminCustomFuse; check-05 requires it to exceed the
    ''' corrected string Voc.
    ''' </summary>
    Public Property Upmin() As Single
        Get
            Return m_Table(52)
        End Get
        Set(ByVal value As Single)
            m_Table(52) = value
        End Set
    End Property
    ''' <summary>
    ''' Rating of the fuse under evaluation, in amperes.
    ''' </summary>
    Public Property In_Chosen() As Single
        Get
            Return m_Table(33)
        End Get
        Set(ByVal value As Single)
            m_Table(33) = value
        End Set
    End Property
    ''' <summary>
    ''' In_Chosen × Kth × A2 × Kzs; check-00 compares 1.15 times this value with the module current
    ''' at maximum ambient and irradiance.
    ''' </summary>
    Public ReadOnly Property In_red() As Single
        Get
            Return m_Table(34)
        End Get
    End Property

    ''' <summary>
    ''' Isc_stc corrected by Alfa_Isc for ambient minus reference temperature: 8.7 × (1 + 20 ×
    ''' 0.00065) = 8.8131 with the defaults.
    ''' </summary>
    Public ReadOnly Property Isc_mod1_actual_case() As Single
        Get
            Return m_Table(35)
        End Get
    End Property

    ''' <summary>
    ''' The previous value times irradiance / 1000: 8.8131 × 1.2 ≈ 10.576 with the defaults.
    ''' </summary>
    Public ReadOnly Property Isc_mod2_actual_case() As Single
        Get
            Return m_Table(36)
        End Get
    End Property

    Public ReadOnly Property Isc_mod1_Worst_case() As Single
        Get
            Return m_Table(37)
        End Get
    End Property

    Public ReadOnly Property Isc_mod2_Worst_case() As Single
        Get
            Return m_Table(38)
        End Get
    End Property
#End Region

#Region "Scheda verifica"
    ''' <summary>
    ''' Check flags hold 1 for pass and 0 for fail. Check-00 sets its flag but, unlike checks 02 to
    ''' 05, never makes the evaluation return False.
    ''' </summary>
    Public ReadOnly Property Check00() As Single
        Get
            Return m_Table(39)
        End Get
    End Property
    ''' <summary>
    ''' Neither GetTableToPrint nor GetToolTipText reads this flag.
    ''' </summary>
    Public ReadOnly Property Check01() As Single 'NC
        Get
            Return m_Table(40)
        End Get
    End Property
    Public ReadOnly Property Check02() As Single
        Get
            Return m_Table(41)
        End Get
    End Property

    ''' <summary>
    ''' Impp / In_Chosen; with Impp 7.9 and a 16 A fuse it is 0.49375.
    ''' </summary>
    Public ReadOnly Property Ipm_In() As Single
        Get
            Return m_Table(42)
        End Get
    End Property

    ''' <summary>
    ''' The fuse row's declared loss value, or PWImppCustomFuse for the custom fuse.
    ''' </summary>
    Public Property PW100() As Single
        Get
            Return m_Table(43)
        End Get
        Set(ByVal value As Single)
            m_Table(43) = value
        End Set
    End Property
    Public ReadOnly Property PW70() As Single
        Get
            Return m_Table(44)
        End Get
    End Property

    ''' <summary>
    ''' EvaluateFuse derives it as Ipm_in² × PW100 (equation 8); EvaluateCustomFuse uses
    ''' PWImppCustomFuse directly.
    ''' </summary>
    Public Property PWImpp() As Single
        Get
            Return m_Table(45)
        End Get
        Set(ByVal value As Single)
            m_Table(45) = value
        End Set
    End Property

    ''' <summary>
    ''' Ta = 78.1 − 9.1·PWImpp − VmppString²/66000 − Impp²/13.3.
    ''' </summary>
    Public ReadOnly Property Ta() As Single
        Get
            Return m_Table(46)
        End Get
    End Property
    ''' <summary>
    ''' Tb = 101.3 − 25·PWImpp − VmppString²/246000 − Impp²/7.9.
    ''' </summary>
    Public ReadOnly Property Tb() As Single
        Get
            Return m_Table(47)
        End Get
    End Property
    ''' <summary>
    ''' The smaller of Ta and Tb.
    ''' </summary>
    Public ReadOnly Property TAmb_Max() As Single
        Get
            Return m_Table(48)
        End Get
    End Property
    Public ReadOnly Property Check03() As Single
        Get
            Return m_Table(49)
        End Get
    End Property
    ''' <summary>
    ''' Tf_ = Ts_prog + 1.9 + 19.6·PWImpp + VmppString²/367470 + Impp²/10.4; check-04 requires it to
    ''' stay below 85.
    ''' </summary>
    Public ReadOnly Property Tfuse() As Single
        Get
            Return m_Table(50)
        End Get
    End Property

    Public ReadOnly Property Check04() As Single

        Get
            Return m_Table(51)
        End Get
    End Property

    ''' <summary>
    ''' Setting 1 converts each temperature input still equal to its Celsius default into Fahrenheit
    ''' (70 → 158, 45 → 113, -25 → -13, 15 → 59) and divides a default irradiance by 10.7638 (1200 →
    ''' about 111.48). Setting 0 converts nothing back.
    ''' </summary>
    Public Property UnitaIngFormat() As Short
        Get
            Return m_UnitaIngFormat
        End Get
        Set(ByVal value As Short)
            m_UnitaIngFormat = value
            If m_UnitaIngFormat = 1 Then
                ' Equality with the default is the only test of whether a value is untouched, so a
                ' user value that happens to equal the default is converted as well.
                If Tmax_Cell = DEFAULT_Tmax_Cell Then
                    Tmax_Cell = 70 * 1.8 + 32
                End If

                If Tamb_est_max = DEFAULT_Tamb_est_max Then
                    Tamb_est_max = 45 * 1.8 + 32
                End If

                If Tmin_mod = DEFAULT_Tmin_mod Then
                    Tmin_mod = -(23 + 2) * 1.8 + 32
                End If

                If TBox_max = DEFAULT_TBox_max Then
                    TBox_max = 15 * 1.8 + 32
                End If

                If Irr = DEFAULT_Irr Then
                    Irr = DEFAULT_Irr / 10.7638
                End If
            End If

        End Set
    End Property

#End Region
#End Region 'Gruppi dei dati di output
#End Region

    ''' <summary>
    ''' Copies the base data, all 55 table slots, the fuse selection and the custom-fuse inputs into
    ''' obj. obj must be a CCalcolaFuse, or the CType throws InvalidCastException.
    ''' </summary>
    Public Overrides Sub CopyTo(ByVal obj As MelroNex.CDataWizardBase)
        MyBase.CopyTo(obj)
        With CType(obj, CCalcolaFuse)
            For i As Integer = 0 To 54
                .Table(i) = Me.Table(i)
            Next
            .CalcutateIr = Me.CalcutateIr

            .FindTestFuseType = Me.FindTestFuseType
            .IDFuse = Me.IDFuse

            .DenominazioneFuse = Me.DenominazioneFuse
            .PWImppCustomFuse = Me.PWImppCustomFuse
            .KthCustomFuse = Me.KthCustomFuse
            .In_Chosen_CustomFuse = Me.In_Chosen_CustomFuse
            .UpminCustomFuse = Me.UpminCustomFuse
            ' Assigned to the field rather than the property, so the setter's default conversion
            ' does not run on the already-copied table.
            .m_UnitaIngFormat = Me.m_UnitaIngFormat
        End With
    End Sub

    ''' <summary>
    ''' Writes inputs, fuse selection, selected results and check flags to the profile under
    ''' ClassName. Alfa_Isc and Beta_Voc are written as stored fractions, whereas the database save
    ''' writes percentages.
    ''' </summary>
    Public Overrides Sub SaveData(ByVal ProfileFile As MelroNex.Profile)
        MyBase.SaveData(ProfileFile)
        With ProfileFile
            .SetValue(ClassName, "m_Impp", m_Table(0))
            .SetValue(ClassName, "m_Isc_stc", m_Table(1))
            .SetValue(ClassName, "m_CalcutateIr", m_CalcutateIr)

            .SetValue(ClassName, "m_Imod_reverse", m_Table(2))
            .SetValue(ClassName, "m_Voc", m_Table(3))
            .SetValue(ClassName, "m_Vmpp", m_Table(4))
            .SetValue(ClassName, "m_Alfa_Isc", m_Table(5))
            .SetValue(ClassName, "m_Beta_Voc", m_Table(6))

            .SetValue(ClassName, "m_Tmax_Cell", m_Table(7))

            .SetValue(ClassName, "m_m", m_Table(8))
            .SetValue(ClassName, "m_n", m_Table(11))
            .SetValue(ClassName, "m_Tamb_est_max", m_Table(12))
            .SetValue(ClassName, "m_Tmin_mod", m_Table(14))
            .SetValue(ClassName, "m_Irr", m_Table(15))
            .SetValue(ClassName, "m_TBox_max", m_Table(16))

            .SetValue(ClassName, "m_FindTestFuseType", m_FindTestFuseType)
            .SetValue(ClassName, "m_IDFuse", m_IDFuse)
            .SetValue(ClassName, "m_DenominazioneFuse", m_DenominazioneFuse)

            .SetValue(ClassName, "m_In_Chosen", m_Table(33))
            .SetValue(ClassName, "m_PW100", m_Table(43))
            .SetValue(ClassName, "m_PWImpp", m_Table(45))

            .SetValue(ClassName, "m_Kth", m_Table(22))
            .SetValue(ClassName, "m_In_calc", m_Table(32))

            .SetValue(ClassName, "m_Check00", m_Table(39))
            .SetValue(ClassName, "m_Check01", m_Table(40))
            .SetValue(ClassName, "m_Check02", m_Table(41))
            .SetValue(ClassName, "m_Check03", m_Table(49))
            .SetValue(ClassName, "m_Check04", m_Table(51))
            .SetValue(ClassName, "m_Upmin", m_Table(52))
            .SetValue(ClassName, "m_Check05", m_Table(54))

            .SetValue(ClassName, "m_UnitaIngFormat", UnitaIngFormat)

            .SetValue(ClassName, "m_PWImppCustomFuse", m_PWImppCustomFuse)
            .SetValue(ClassName, "m_KthCustomFuse", m_KthCustomFuse)
            .SetValue(ClassName, "m_In_Chosen_CustomFuse", m_In_Chosen_CustomFuse)
            .SetValue(ClassName, "m_UpminCustomFuse", m_UpminCustomFuse)
        End With
    End Sub

    ''' <summary>
    ''' Reads back the values SaveData writes, each with a fallback default. The fields are assigned
    ''' directly, so no unit conversion or percent scaling runs.
    ''' </summary>
    Public Overrides Sub LoadData(ByVal ProfileFile As MelroNex.Profile)
        MyBase.LoadData(ProfileFile)
        With ProfileFile
            m_Table(0) = .GetValue(ClassName, "m_Impp", DEFAULT_Impp)
            m_Table(1) = .GetValue(ClassName, "m_Isc_stc", DEFAULT_Isc_stc)
            m_CalcutateIr = .GetValue(ClassName, "m_CalcutateIr", DEFAULT_CalcutateIr)

            m_Table(2) = .GetValue(ClassName, "m_Imod_reverse", DEFAULT_Imod_reverse)
            m_Table(3) = .GetValue(ClassName, "m_Voc", DEFAULT_Voc)
            m_Table(4) = .GetValue(ClassName, "m_Vmpp", DEFAULT_Vmpp)
            ' The fallback is divided by 100 because the profile holds the fraction, not the
            ' percentage.
            m_Table(5) = .GetValue(ClassName, "m_Alfa_Isc", CSng(DEFAULT_Alfa_Isc / 100.0))
            m_Table(6) = .GetValue(ClassName, "m_Beta_Voc", CSng(DEFAULT_Beta_Voc / 100.0))

            m_Table(7) = .GetValue(ClassName, "m_Tmax_Cell", DEFAULT_Tmax_Cell)

            m_Table(8) = .GetValue(ClassName, "m_m", DEFAULT_m)
            m_Table(11) = .GetValue(ClassName, "m_n", DEFAULT_n)
            m_Table(12) = .GetValue(ClassName, "m_Tamb_est_max", DEFAULT_Tamb_est_max)
            m_Table(14) = .GetValue(ClassName, "m_Tmin_mod", DEFAULT_Tmin_mod)
            m_Table(15) = .GetValue(ClassName, "m_Irr", DEFAULT_Irr)
            m_Table(16) = .GetValue(ClassName, "m_TBox_max", DEFAULT_TBox_max)

            ' Integer fields get Short fallbacks (0 and -1), and the check flags default to 1, so
            ' a profile without results reads as all checks passed.
            m_FindTestFuseType = .GetValue(ClassName, "m_FindTestFuseType", CShort(0))
            m_IDFuse = .GetValue(ClassName, "m_IDFuse", CShort(-1))
            ' When no fuse name is saved, a resource string serves as the name.
            m_DenominazioneFuse = .GetValue(ClassName, "m_DenominazioneFuse", MelroNex.CTortalorClassGlobal.ResourcesString("optSelectFuseListDB"))
            m_Table(33) = .GetValue(ClassName, "m_In_Chosen", CSng(12))
            m_Table(43) = .GetValue(ClassName, "m_PW100", CSng(2.5))
            m_Table(45) = .GetValue(ClassName, "m_PWImpp", CSng(0.25))
            m_Table(22) = .GetValue(ClassName, "m_Kth", CSng(0))
            m_Table(32) = .GetValue(ClassName, "m_In_calc", CSng(0))
            m_Table(39) = .GetValue(ClassName, "m_Check00", CShort(1))
            m_Table(40) = .GetValue(ClassName, "m_Check01", CShort(1))
            m_Table(41) = .GetValue(ClassName, "m_Check02", CShort(1))
            m_Table(49) = .GetValue(ClassName, "m_Check03", CShort(1))
            m_Table(51) = .GetValue(ClassName, "m_Check04", CShort(1))
            m_Table(52) = .GetValue(ClassName, "m_Upmin", CSng(1))
            m_Table(54) = .GetValue(ClassName, "m_Check05", CShort(1))

            m_PWImppCustomFuse = .GetValue(ClassName, "m_PWImppCustomFuse", DEFAULT_PWImppCustomFuse)
            m_KthCustomFuse = .GetValue(ClassName, "m_KthCustomFuse", DEFAULT_KthCustomFuse)
            m_In_Chosen_CustomFuse = .GetValue(ClassName, "m_In_Chosen_CustomFuse", DEFAULT_In_Chosen_CustomFuse)
            m_UpminCustomFuse = .GetValue(ClassName, "m_UpminCustomFuse", DEFAULT_UpminCustomFuse)
        End With
    End Sub
    ''' <summary>
    ''' Reads the group's rows from CFuseDatiInput and CFusibileGruppo. Each table needs at least
    ''' one row for IDGruppo, because Rows(0) is read without a count check. Values go through the
    ''' properties, so percentages become fractions.
    ''' </summary>
    Public Overrides Sub LoadDataFromDBInstr(ByVal IDGruppo As Integer)
        MyBase.LoadDataFromDBInstr(IDGruppo)

        With CType(My.DataBase.DBInstrConfig.AdapterManager.CFuseDatiInputTableAdapter.GetDataByIDGruppo(IDGruppo).Rows(0), MelroNex.InstrProgramDataSet.CFuseDatiInputRow)
            Me.Impp = .m_Impp
            Me.Isc_stc = .m_Isc_stc
            Me.CalcutateIr = .m_CalcutateIr

            Me.Imod_reverse = .m_Imod_reverse
            Me.Voc = .m_Voc
            Me.Vmpp = .m_Vmpp
            Me.Alfa_Isc = .m_Alfa_Isc
            Me.Beta_Voc = .m_Beta_Voc
            Me.Tmax_Cell = .m_Tmax_cell
            Me.m = .m_N_Pannelli_Serie
            Me.n = .m_N_Stringhe
            Me.Tamb_est_max = .m_Tamb_ext_max
            Me.Tmin_mod = .m_Tmin_mod
            Me.Irr = .m_Irr
            Me.TBox_max = .m_TBox_max
        End With
        With CType(My.DataBase.DBInstrConfig.AdapterManager.CFusibileGruppoTableAdapter.GetDataByIDGruppo(IDGruppo).Rows(0), MelroNex.InstrProgramDataSet.CFusibileGruppoRow)
            Me.FindTestFuseType = .m_FindTestFuseType

            Me.IDFuse = .m_IDFuse
            Me.DenominazioneFuse = .m_DenominazioneFuse

            Me.In_Chosen = .m_In_Chosen
            Me.PW100 = .m_PW100

            Me.PWImpp = .m_PWImpp
            Me.Kth = .m_Kth
            Me.In_Calc = .m_In_calc
            Me.Upmin = .m_Upmin
            ' The check flags are written to m_Table directly, because Check00 to Check04 are
            ' read-only and Check05 has no property.
            m_Table(39) = .m_Check00
            m_Table(40) = .m_Check01
            m_Table(41) = .m_Check02
            m_Table(49) = .m_Check03
            m_Table(51) = .m_Check04
            m_Table(54) = .m_Check05

            Me.PWImppCustomFuse = .m_PWImppCustomFuse
            Me.KthCustomFuse = .m_KthCustomFuse
            Me.In_Chosen_CustomFuse = .m_In_Chosen_CustomFuse
            Me.UpminCustomFuse = .m_UpminCustomFuse
        End With
    End Sub
    ''' <summary>
    ''' With create True, a new row for IDGruppo is built in a cleared in-memory table, so Update
    ''' inserts only that row. Otherwise the group's existing row is filled and edited in place,
    ''' which requires the row to exist.
    ''' </summary>
    Public Overrides Sub SaveDataToDBInstr(ByVal IDGruppo As Integer, ByVal create As Boolean)
        MyBase.SaveDataToDBInstr(IDGruppo, create)

        Dim rowGruppoDatiInput As InstrProgramDataSet.CFuseDatiInputRow

        If create = True Then
            rowGruppoDatiInput = My.DataBase.DBInstrConfig.CFuseDatiInput.NewCFuseDatiInputRow
            ' Clear runs after NewCFuseDatiInputRow but before AddCFuseDatiInputRow, so the new
            ' row is the only one in the table when Update runs.
            My.DataBase.DBInstrConfig.CFuseDatiInput.Clear()
            rowGruppoDatiInput.IDGruppo = IDGruppo
            My.DataBase.DBInstrConfig.CFuseDatiInput.AddCFuseDatiInputRow(rowGruppoDatiInput)
        Else
            My.DataBase.DBInstrConfig.AdapterManager.CFuseDatiInputTableAdapter.FillByIDGruppo(My.DataBase.DBInstrConfig.CFuseDatiInput, IDGruppo)
            rowGruppoDatiInput = CType(My.DataBase.DBInstrConfig.CFuseDatiInput.Rows(0), InstrProgramDataSet.CFuseDatiInputRow)
        End If
        With rowGruppoDatiInput
            .m_Impp = Me.Impp
            .m_Isc_stc = Me.Isc_stc
            .m_CalcutateIr = Me.CalcutateIr

            .m_Imod_reverse = Me.Imod_reverse
            .m_Voc = Me.Voc
            .m_Vmpp = Me.Vmpp
            ' Written in percent through the property, while the profile holds fractions.
            .m_Alfa_Isc = Me.Alfa_Isc
            .m_Beta_Voc = Me.Beta_Voc
            .m_Tmax_cell = Me.Tmax_Cell
            .m_N_Pannelli_Serie = Me.m
            .m_N_Stringhe = Me.n
            .m_Tamb_ext_max = Me.Tamb_est_max
            .m_Tmin_mod = Me.Tmin_mod
            .m_Irr = Me.Irr
            .m_TBox_max = Me.TBox_max
            .m_UnitaIngFormat = Me.UnitaIngFormat
        End With


        ' Commits the input row before the fuse row is built; if this Update throws,
        ' CFusibileGruppo is not touched.
        My.DataBase.DBInstrConfig.AdapterManager.CFuseDatiInputTableAdapter.Update(My.DataBase.DBInstrConfig.CFuseDatiInput)

        Dim RowData As InstrProgramDataSet.CFusibileGruppoRow
        ' Same create-or-fill pattern as the input row, applied to the fuse selection, results and
        ' check flags.
        If create = True Then
            RowData = My.DataBase.DBInstrConfig.CFusibileGruppo.NewCFusibileGruppoRow
            My.DataBase.DBInstrConfig.CFusibileGruppo.Clear()
            RowData.IDGruppo = IDGruppo
            My.DataBase.DBInstrConfig.CFusibileGruppo.AddCFusibileGruppoRow(RowData)
        Else
            My.DataBase.DBInstrConfig.AdapterManager.CFusibileGruppoTableAdapter.FillByIDGruppo(My.DataBase.DBInstrConfig.CFusibileGruppo, IDGruppo)
            RowData = CType(My.DataBase.DBInstrConfig.CFusibileGruppo.Rows(0), InstrProgramDataSet.CFusibileGruppoRow)
        End If

        With RowData
            .m_FindTestFuseType = Me.FindTestFuseType
            .m_IDFuse = Me.IDFuse
            .m_DenominazioneFuse = Me.DenominazioneFuse
            .m_In_Chosen = Me.In_Chosen
            .m_PW100 = Me.PW100
            .m_PWImpp = Me.PWImpp
            .m_Kth = Me.Kth
            .m_In_calc = Me.In_Calc
            .m_Upmin = Me.Upmin
            .m_Check00 = m_Table(39)
            .m_Check01 = m_Table(40)
            .m_Check02 = m_Table(41)
            .m_Check03 = m_Table(49)
            .m_Check04 = m_Table(51)
            .m_Check05 = m_Table(54)
            .m_PWImppCustomFuse = Me.PWImppCustomFuse
            .m_KthCustomFuse = Me.KthCustomFuse
            .m_In_Chosen_CustomFuse = Me.In_Chosen_CustomFuse
            .m_UpminCustomFuse = Me.UpminCustomFuse
        End With

        My.DataBase.DBInstrConfig.AdapterManager.CFusibileGruppoTableAdapter.Update(My.DataBase.DBInstrConfig.CFusibileGruppo)

    End Sub

#Region "IMemoryMap"
    Public Sub Add(ByVal ListMemoryMap As System.Collections.Generic.List(Of MelroNex.CMemoryMap), ByVal ibi As MelroNex.CInstrBaseInfo, ByVal ReadWriteMode As MelroNex.MemoryMapReadWrite) Implements MelroNex.IMemoryMap.Add

    End Sub

    Public Sub FillMap() Implements MelroNex.IMemoryMap.FillMap

    End Sub

    Public Sub GetMap() Implements MelroNex.IMemoryMap.GetMap

    End Sub

#End Region

    ''' <summary>
    ''' Appends this class's rows after the base rows: a title, two column headers, then label/value
    ''' pairs starting with the fuse name.
    ''' </summary>
    Public Overrides Function GetTableToPrint() As System.Collections.Generic.List(Of String)
        Dim ltK As List(Of String) = MyBase.GetTableToPrint()
        With ltK
            .Add(MelroNex.CTortalorClassGlobal.ResourcesString("FWFuse.Title.Print"))
            .Add(MelroNex.CTortalorClassGlobal.ResourcesString("tmPrintTableCol0"))
            .Add(MelroNex.CTortalorClassGlobal.ResourcesString("tmPrintTableCol1"))
            .Add(MelroNex.CTortalorClassGlobal.ResourcesString("FWFuse.Label29.Text"))
            .Add(DenominazioneFuse)
            ' Details are printed for a selected list fuse (type 1 with IDFuse not -1) or for the
            ' custom fuse (type 2); otherwise only the name is printed.
            If (FindTestFuseType = 1 And Not IDFuse = -1) Or (FindTestFuseType = 2) Then
                If FindTestFuseType = 1 Then
                    .Add(MelroNex.CTortalorClassGlobal.ResourcesString("FWFuse.Label25.Text"))
                    .Add(Table(33).ToString("0.00") + " A")
                    .Add(MelroNex.CTortalorClassGlobal.ResourcesString("FWFuse.Label26.Text"))
                    .Add(Table(45).ToString("0.00") + " W")
                    .Add(MelroNex.CTortalorClassGlobal.ResourcesString("FWFuse.Label22.Text"))
                    .Add(Table(22).ToString("0.00"))
                    .Add(MelroNex.CTortalorClassGlobal.ResourcesString("FWFuse.Label24.Text"))
                    .Add(Table(43).ToString("0.00") + " W")
                    .Add(MelroNex.CTortalorClassGlobal.ResourcesString("FWFuse.Label31.Text"))
                    ' Upmin is printed without decimals; the other values are printed with two.
                    .Add(Table(52).ToString("###0") + " V")
                    .Add(MelroNex.CTortalorClassGlobal.ResourcesString("FWFuse.Label18.Text"))
                    .Add(Table(32).ToString("0.00") + " A")
                Else
                    .Add(MelroNex.CTortalorClassGlobal.ResourcesString("FWFuse.Label25.Text"))
                    .Add(In_Chosen_CustomFuse.ToString("0.00") + " A")
                    .Add(MelroNex.CTortalorClassGlobal.ResourcesString("FWFuse.Label26.Text"))
                    .Add(PWImppCustomFuse.ToString("0.00") + " W")
                    .Add(MelroNex.CTortalorClassGlobal.ResourcesString("FWFuse.Label22.Text"))
                    .Add(KthCustomFuse.ToString("0.00"))
                    .Add(MelroNex.CTortalorClassGlobal.ResourcesString("FWFuse.Label31.Text"))
                    .Add(UpminCustomFuse.ToString("###0") + " V")
                End If
                .Add(MelroNex.CTortalorClassGlobal.ResourcesString("FWFuse.Label27.Text"))
                ' The verdict is OK only when checks 00, 02, 03, 04 and 05 all hold 1; check-01 is
                ' not considered.
                If Table(39) = 1 And Table(41) = 1 And Table(49) = 1 And Table(51) = 1 And Table(54) = 1 Then
                    .Add(MelroNex.CTortalorClassGlobal.ResourcesString("tmFuseOK"))
                Else
                    .Add(MelroNex.CTortalorClassGlobal.ResourcesString("tmFuseNO_OK"))
                End If
            End If
        End With

        Return ltK
    End Function

    ''' <summary>
    ''' Evaluates one database fuse and leaves its results in m_Table for the properties.
    ''' EvaluateFuse's Boolean is discarded, so callers read the check flags instead.
    ''' </summary>
    Public Sub SelectedFuse(ByVal IDFuse As Integer)
        Dim codiceFuse As MelroNex.InstrProgramDataSet.CodiceInfoFusibiliDataTable = My.DataBase.DBInstrConfig.AdapterManager.CodiceInfoFusibiliTableAdapter.GetDataByIDFuse(IDFuse)
        ' Expects exactly one fuse row for the ID.
        Trace.Assert(codiceFuse.Count = 1, "Nel DB non trovato il record del fusibile con ID=" & IDFuse.ToString)
        Dim rowCodiceFuse As InstrProgramDataSet.CodiceInfoFusibiliRow = CType(codiceFuse.Rows(0), MelroNex.InstrProgramDataSet.CodiceInfoFusibiliRow)

        ' The manufacturer lookup serves only the trace messages; its first row supplies the name.
        Dim ProduttoriFuse As MelroNex.InstrProgramDataSet.ProduttoriFusibiliDataTable = My.DataBase.DBInstrConfig.AdapterManager.ProduttoriFusibiliTableAdapter.GetDataByIDProduttore(rowCodiceFuse.IDProduttoreFuse)
        Dim NomeProduttore As String = ProduttoriFuse.Item(0).NomeProduttore

        DoTraceMsg(Drawing.Color.Blue, "Verifica fusibile " + NomeProduttore + " " + rowCodiceFuse.m_FuseCode + " Stazza:" + rowCodiceFuse.m_In_Chosen.ToString)
        EvaluateFuse(rowCodiceFuse)
        DoTraceMsg(Drawing.Color.Blue, "Fine verifica fusibile " + NomeProduttore + " " + rowCodiceFuse.m_FuseCode + " Stazza:" + rowCodiceFuse.m_In_Chosen.ToString)
        Return
    End Sub
    ''' <summary>
    ''' Runs EvaluateFuse on each fuse of each manufacturer loaded by InitClass and returns items
    ''' (text "manufacturer code", value IDFuse) for the fuses that return True. A fuse passes when
    ''' checks 02 to 05 hold and no exception occurs; check-00 does not filter. m_Table ends up
    ''' holding the last fuse's results.
    ''' </summary>
    Public Function FindValidFuseForEachProduttore() As MelroNex.CListControlItem()
        Dim rList As New List(Of MelroNex.CListControlItem)
        For Each prodFuse As InstrProgramDataSet.ProduttoriFusibiliRow In My.DataBase.DBInstrConfig.ProduttoriFusibili
            DoTraceMsg("Inizio analisi fusibili marca " & prodFuse.NomeProduttore)
            Dim fusibile As InstrProgramDataSet.CodiceInfoFusibiliDataTable = My.DataBase.DBInstrConfig.AdapterManager.CodiceInfoFusibiliTableAdapter.GetDataByIDProduttoreFuse(prodFuse.IDProduttoreFuse)
            For Each rr As InstrProgramDataSet.CodiceInfoFusibiliRow In fusibile
                DoTraceMsg(Drawing.Color.Blue, "Verifica fusibile " + prodFuse.NomeProduttore + " " + rr.m_FuseCode + " Stazza:" + rr.m_In_Chosen.ToString)
                If EvaluateFuse(rr) Then
                    rList.Add(New MelroNex.CListControlItem(prodFuse.NomeProduttore + " " + rr.m_FuseCode, rr.IDFuse))
                End If
                DoTraceMsg(Drawing.Color.Blue, "Fine verifica fusibile " + prodFuse.NomeProduttore + " " + rr.m_FuseCode + " Stazza:" + rr.m_In_Chosen.ToString)
            Next
            DoTraceMsg("Fine analisi fusibili marca " & prodFuse.NomeProduttore)
        Next

        ' An empty array when no fuse passes or no manufacturer is loaded.
        Return rList.ToArray
    End Function
    ''' <summary>
    ''' Builds a tooltip from the failed checks, one message per line separated by a carriage
    ''' return. Returns an empty string when every check it reports has passed.
    ''' </summary>
    Public Function GetToolTipText() As String
        Dim tmText As String = ""

        'check-00
        If m_Table(39) = 0 Then
            tmText = MelroNex.CTortalorClassGlobal.ResourcesString("tmToolTipCheck00")
        End If
        'check-02
        If m_Table(41) = 0 Then
            If Not (tmText = "") Then tmText = tmText + ControlChars.Cr
            tmText = tmText + MelroNex.CTortalorClassGlobal.ResourcesString("tmToolTipCheck02")
        End If
        'check-03
        If m_Table(49) = 0 Then
            If Not (tmText = "") Then tmText = tmText + ControlChars.Cr
            tmText = tmText + MelroNex.CTortalorClassGlobal.ResourcesString("tmToolTipCheck03")
        End If
        'check-04
        If (m_Table(49) = 1 And m_Table(51) = 0) Then
            ' Reached only when check-03 passed, so a failed check-03 hides a failed check-04.
            If Not (tmText = "") Then tmText = tmText + ControlChars.Cr
            tmText = tmText + MelroNex.CTortalorClassGlobal.ResourcesString("tmToolTipCheck04")
        End If
        'check-05
        If m_Table(54) = 0 Then
            If Not (tmText = "") Then tmText = tmText + ControlChars.Cr
            tmText = tmText + MelroNex.CTortalorClassGlobal.ResourcesString("tmToolTipCheck05")
        End If

        Return tmText
    End Function
    ''' <summary>
    ''' Runs the same checks as EvaluateFuse for the custom fuse. It uses fixed A2 0.9, Kzs 1 and
    ''' Krev 1 and the four custom inputs instead of a fuse row, and does not compute K or In_Calc.
    ''' Returns False when any of checks 02 to 05 fails or an exception occurs; flags and
    ''' intermediate values stay in m_Table.
    ''' </summary>
    Public Function EvaluateCustomFuse() As Boolean
        'setta variabili
        Dim bRet As Boolean = True

        Trace.WriteLine("Inizio di EvaluateCustomFuse(...)")

        'setta variabili
        Try
            m_Table(9) = m_Table(3) * m_Table(8) 'Voc stringa
            m_Table(10) = m_Table(4) * m_Table(8) 'Vmpp stringa
            ' In mode 1 the reference 77 converts back to 25 °C in the check-00 correction: (77 −
            ' 32) × 5/9 = 25.
            m_Table(13) = CondStdTemp
            If (UnitaIngFormat = 1) Then
                m_Table(13) = 77
            End If
            m_Table(23) = A2_CustomFuse
            m_Table(24) = Kzs_CustomFuse
            m_Table(30) = Krev_CustomFuse

            m_Table(33) = In_Chosen_CustomFuse

            ' A zero custom rating gives Infinity in Single division rather than an exception.
            m_Table(42) = m_Table(0) / m_Table(33) 'Ipm_in

            'potenza persa
            m_Table(43) = m_PWImppCustomFuse 'Pw100

            ' Both PW100 and PWImpp take the custom loss directly, with no Ipm_in² scaling.
            m_Table(45) = m_PWImppCustomFuse 'PWImpp 'equazione (8)

            'temperature fusibile
            'Ts_bottom
            m_Table(17) = ConvertTempToCelsius(m_Table(12), UnitaIngFormat) + 12
            'Ts_top
            m_Table(18) = ConvertTempToCelsius(m_Table(12), UnitaIngFormat) + DEFAULT_In_Chosen_CustomFuse
            'Ts_prog
            m_Table(19) = ConvertTempToCelsius(m_Table(12), UnitaIngFormat) + ConvertTempToCelsius(m_Table(16), UnitaIngFormat)
            'Tf_iniziale
            m_Table(20) = m_Table(17) + CondStdTemp 'chi la usa???? ricalcolare PW70 se lo vogliamo usare?

            'Tf_
            Dim Tf_ As Double = m_Table(19) + 1.9 + 19.6 * m_Table(45) + m_Table(10) * m_Table(10) / 367470 + (m_Table(0) * m_Table(0) / 10.4)

            ' With the defaults and the custom fuse: 60 + 1.9 + 19.6 × 0.5 + 642.4²/367470 +
            ' 7.9²/10.4 ≈ 78.82.
            m_Table(50) = Tf_ 'effettua dei test range xxx°
            m_Table(21) = m_Table(50)

            'Definisci il derating in base alla temperatura del sensore in
            m_Table(22) = m_KthCustomFuse

            ' Converted irradiance over 1200, which is 1 at the default irradiance.
            m_Table(25) = ConvertIrrToWm2(m_Table(15), UnitaIngFormat) / DEFAULT_Irr
            m_Table(26) = m_Table(1) * m_Table(25)

            'installazione tetto inclinato: prendo per valido la tensione vuota del custom, cosi in caso di fusibile custom
            'aggiorno ugualmente UPMIN
            m_Table(52) = m_UpminCustomFuse

            ' With the defaults: 16 × 1 × 0.9 × 1 = 14.4.
            m_Table(34) = m_Table(33) * m_Table(22) * m_Table(23) * m_Table(24)
            m_Table(35) = (m_Table(1)) * (1 + (ConvertTempToCelsius(m_Table(12), UnitaIngFormat) - ConvertTempToCelsius(m_Table(13), UnitaIngFormat)) * m_Table(5))
            ' Divides by 1000 rather than the 1200 used for KIrr, so the default irradiance gives
            ' a factor of 1.2.
            m_Table(36) = m_Table(35) * ConvertIrrToWm2(m_Table(15), UnitaIngFormat) / ConStdIrr

            '------------------------------------------------------------------------
            'equazione 7)
            DoTraceMsg("check-00 " + (m_Table(34) * 1.15).ToString("#0.00") + "" + ">" + m_Table(36).ToString("#0.00"))

            ' Strict comparison with a 15 % margin: 14.4 × 1.15 = 16.56 > 10.58 passes with the
            ' defaults. A failure only clears the flag; bRet is left unchanged.
            If m_Table(34) * 1.15 > m_Table(36) Then
                DoTraceMsg("check-00 ---> OK")
                m_Table(39) = 1 'ok
            Else
                DoTraceMsg(Drawing.Color.Red, "check-00 ---> NOOK")
                m_Table(39) = 0 'notok
            End If

            '------------------------------------------------------------------------
            DoTraceMsg("check-02 " + (m_Table(2) * m_Table(30)).ToString("#0.00") + ">=" + m_Table(33).ToString("#0.00")) 'check 02
            ' With the defaults 17.4 × 1 ≥ 16 passes; equality also passes.
            If m_Table(2) * m_Table(30) >= m_Table(33) Then
                DoTraceMsg("check-02 ---> OK")
                m_Table(41) = 1 'ok
            Else
                DoTraceMsg(Drawing.Color.Red, "check-02 ---> NOOK")
                m_Table(41) = 0 'not OK!
                bRet = False
            End If

            '------------------------------------------------------------------------
            m_Table(46) = 78.1 - (m_Table(45) * 9.1) - ((m_Table(10) * m_Table(10)) / 66000) - ((m_Table(0) * m_Table(0)) / 13.3)
            ' With the custom defaults Ta ≈ 78.1 − 4.55 − 6.25 − 4.69 = 62.6 and Tb ≈ 101.3 − 12.5
            ' − 1.68 − 7.9 = 79.2.
            m_Table(47) = 101.3 - (m_Table(45) * CondStdTemp) - ((m_Table(10) * m_Table(10)) / 246000) - ((m_Table(0) * m_Table(0)) / 7.9)
            m_Table(48) = m_Table(47)
            ' TAmb_Max keeps the smaller value, here 62.6.
            If m_Table(47) > m_Table(46) Then m_Table(48) = m_Table(46)

            '------------------------------------------------------------------------
            'new check 03
            '02/05/2013 rimosso uguale poiche' non comprendo il senso di avere temperatura ambiente massima ammissibile >= a temp. box, all'uguale la temp. ambiente e' troppo alta
            DoTraceMsg("check-03 " + m_Table(48).ToString("#0.00") + ">" + m_Table(19).ToString("#0.00"))
            ' 62.6 > 60 passes with the defaults; equal values fail.
            If m_Table(48) > m_Table(19) Then
                DoTraceMsg("check-03 ---> OK")
                m_Table(49) = 1 'ok
            Else
                DoTraceMsg(Drawing.Color.Red, "check-03 ---> NOOK")
                m_Table(49) = 0 ' not ok!
                bRet = False
            End If

            '------------------------------------------------------------------------
            'new check 04
            DoTraceMsg("check-04 " + (m_Table(50) - 85).ToString("#0.00") + "<0")
            ' 78.82 − 85 < 0 passes with the defaults; exactly 85 fails.
            If m_Table(50) - 85 < 0 Then
                DoTraceMsg("check-04 ---> OK")
                m_Table(51) = 1 'ok
            Else
                DoTraceMsg(Drawing.Color.Red, "check-04 ---> NOOK")
                m_Table(51) = 0 ' not ok!
                bRet = False
            End If

            'check 05
            m_Table(53) = m_Table(9) * (1 + (CondStdTemp - ConvertTempToCelsius(m_Table(14), UnitaIngFormat)) * Math.Abs(m_Table(6)))
            ' With the defaults the corrected Voc is 800.8 × (1 + 50 × 0.0036) ≈ 944.94, so the
            ' custom Upmin of 1000 passes.
            DoTraceMsg("check-05 " + m_Table(52).ToString("#0.00") + ">" + m_Table(53).ToString("#0.00"))
            ' The minimum voltage Upmin must strictly exceed the corrected string Voc in
            ' m_Table(53). That value is the string Voc scaled by (1 + (25 − Tmin_mod) × |Beta|
            ' fraction).
            If m_Table(52) > m_Table(53) Then
                DoTraceMsg("check-05 ---> OK")
                m_Table(54) = 1 'ok
            Else
                DoTraceMsg(Drawing.Color.Red, "check-05 ---> NOOK")
                m_Table(54) = 0 'not OK!
                bRet = False
            End If
        Catch ex As Exception
            ' Any exception ends the evaluation with False, leaves m_Table partly updated and
            ' skips the trace dump.
            DoTraceMsg(Drawing.Color.Red, "********************* Eccezione nei calcoli")
            Return False
        End Try

        ' Dumps all 55 slots to Trace, each labelled with its index plus 7.
        For i As Integer = 0 To 54
            Trace.WriteLine(String.Format("Riga {0} --> {1}", 7 + i, m_Table(i).ToString))
        Next


        Return bRet
    End Function
    ''' <summary>
    ''' Copies the fuse row's coefficients into m_Table and derives string voltages, loss,
    ''' temperatures, derating and currents. It then runs checks 00, 02, 03, 04 and 05, setting each
    ''' flag to 1 or 0. Returns False when check-02, 03, 04 or 05 fails or an exception occurs.
    ''' </summary>
    Private Function EvaluateFuse(ByVal fuse As MelroNex.InstrProgramDataSet.CodiceInfoFusibiliRow) As Boolean
        'setta variabili
        Dim bRet As Boolean = True

        Trace.WriteLine("Inizio di EvaluateFuse(...)")

        'setta variabili
        Try
            m_Table(9) = m_Table(3) * m_Table(8) 'Voc stringa
            m_Table(10) = m_Table(4) * m_Table(8) 'Vmpp stringa

            m_Table(13) = CondStdTemp
            If (UnitaIngFormat = 1) Then
                m_Table(13) = 77
            End If

            ' Per-fuse coefficients replace the fixed values that EvaluateCustomFuse uses.
            m_Table(23) = fuse.m_A2
            m_Table(24) = fuse.m_Kzs

            m_Table(28) = fuse.m_A1_45_Gradi
            m_Table(30) = fuse.m_Krev
            m_Table(31) = fuse.m_Kuoc

            'fuse.m_In_chosen è in Ampere.
            m_Table(33) = fuse.m_In_Chosen

            ' A row with a zero rating gives Infinity here rather than an exception.
            m_Table(42) = m_Table(0) / m_Table(33) 'Ipm_in

            'potenza persa
            m_Table(43) = fuse.m_WattLossDichiarati100x100InChosen 'abbiamo la potenza dichiarata tortalor stazza che stiamo valutando
            ' Loss scales with the square of the load ratio: Impp 7.9 on a 12 A fuse with 2.5 W
            ' gives 0.6583² × 2.5 ≈ 1.083 W.
            m_Table(45) = m_Table(42) * m_Table(42) * m_Table(43) 'equazione (8)

            'temperature fusibile
            'Ts_bottom
            m_Table(17) = ConvertTempToCelsius(m_Table(12), UnitaIngFormat) + 12
            'Ts_top
            m_Table(18) = ConvertTempToCelsius(m_Table(12), UnitaIngFormat) + DEFAULT_In_Chosen_CustomFuse
            'Ts_prog
            m_Table(19) = ConvertTempToCelsius(m_Table(12), UnitaIngFormat) + ConvertTempToCelsius(m_Table(16), UnitaIngFormat)
            'Tf_iniziale
            m_Table(20) = m_Table(17) + CondStdTemp 'chi la usa???? ricalcolare PW70 se lo vogliamo usare?

            'Tf_
            Dim Tf_ As Double = m_Table(19) + 1.9 + 19.6 * m_Table(45) + m_Table(10) * m_Table(10) / 367470 + (m_Table(0) * m_Table(0) / 10.4)

            ' Tf_ is stored before the derating lookup, because GetDerating receives it through
            ' m_Table(21).
            m_Table(50) = Tf_ 'effettua dei test range xxx°
            m_Table(21) = m_Table(50)

            'Definisci il derating in base alla temperatura del sensore in
            m_Table(22) = GetDerating(m_Table(21), fuse.IDFuse)

            m_Table(25) = ConvertIrrToWm2(m_Table(15), UnitaIngFormat) / DEFAULT_Irr
            m_Table(26) = m_Table(1) * m_Table(25)

            'se presente in tabella va in override
            m_Table(52) = fuse.m_Upmin

            'analogamente a quando fatto per il misuratore elettrico
            'si inroduce selezione del modo di calcolo
            Select Case fuse.m_SelezioneModoCalcolo

                'Modo 1
                Case 0
                    ' Mode 0: K = KA1_45 / Kth × A1_45, evaluated left to right and applied to
                    ' Isc_Mod2. Any mode value other than 0 or 1 leaves K and In_Calc from the
                    ' previous evaluation.
                    m_Table(29) = fuse.m_KA1_45_Gradi / m_Table(22) * m_Table(28)

                    m_Table(32) = m_Table(29) * m_Table(26)

                'Modo 2
                Case 1
                    ' Mode 1: K = 1 / (Kth × A2 × Kzs). Kth 0.92, A2 0.9 and Kzs 1 give K ≈ 1.208
                    ' and In_Calc ≈ 9.54 for Impp 7.9.
                    m_Table(29) = 1 / (m_Table(22) * m_Table(23) * m_Table(24))
                    m_Table(32) = m_Table(29) * m_Table(0)
            End Select

            'In_Calc Case 1 and 3
            m_Table(34) = m_Table(33) * m_Table(22) * m_Table(23) * m_Table(24)

            ' Module current at maximum ambient temperature and irradiance, computed as in the
            ' custom path.
            m_Table(35) = (m_Table(1)) * (1 + (ConvertTempToCelsius(m_Table(12), UnitaIngFormat) - ConvertTempToCelsius(m_Table(13), UnitaIngFormat)) * m_Table(5))
            m_Table(36) = m_Table(35) * ConvertIrrToWm2(m_Table(15), UnitaIngFormat) / ConStdIrr

            '------------------------------------------------------------------------
            'equazione 7)
            DoTraceMsg("check-00 " + (m_Table(34) * 1.15).ToString("#0.00") + "" + ">" + m_Table(36).ToString("#0.00"))
            ' As in the custom path, a failure only clears the flag and leaves bRet unchanged.
            If m_Table(34) * 1.15 > m_Table(36) Then
                DoTraceMsg("check-00 ---> OK")
                m_Table(39) = 1 'ok
            Else
                DoTraceMsg(Drawing.Color.Red, "check-00 ---> NOOK")
                m_Table(39) = 0 'notok
            End If

            '------------------------------------------------------------------------
            DoTraceMsg("check-02 " + (m_Table(2) * m_Table(30)).ToString("#0.00") + ">=" + m_Table(33).ToString("#0.00")) 'check 02
            If m_Table(2) * m_Table(30) >= m_Table(33) Then
                DoTraceMsg("check-02 ---> OK")
                m_Table(41) = 1 'ok
            Else
                DoTraceMsg(Drawing.Color.Red, "check-02 ---> NOOK")
                m_Table(41) = 0 'not OK!
                bRet = False
            End If

            '------------------------------------------------------------------------
            m_Table(46) = 78.1 - (m_Table(45) * 9.1) - ((m_Table(10) * m_Table(10)) / 66000) - ((m_Table(0) * m_Table(0)) / 13.3)
            m_Table(47) = 101.3 - (m_Table(45) * CondStdTemp) - ((m_Table(10) * m_Table(10)) / 246000) - ((m_Table(0) * m_Table(0)) / 7.9)
            m_Table(48) = m_Table(47)
            If m_Table(47) > m_Table(46) Then m_Table(48) = m_Table(46)

            '------------------------------------------------------------------------
            'new check 03
            '02/05/2013 rimosso uguale poiche' non comprendo il senso di avere temperatura ambiente massima ammissibile >= a temp. box, all'uguale la temp. ambiente e' troppo alta
            DoTraceMsg("check-03 " + m_Table(48).ToString("#0.00") + ">" + m_Table(19).ToString("#0.00"))
            If m_Table(48) > m_Table(19) Then
                DoTraceMsg("check-03 ---> OK")
                m_Table(49) = 1 'ok
            Else
                DoTraceMsg(Drawing.Color.Red, "check-03 ---> NOOK")
                m_Table(49) = 0 ' not ok!
                bRet = False
            End If

            '------------------------------------------------------------------------
            'new check 04
            DoTraceMsg("check-04 " + (m_Table(50) - 85).ToString("#0.00") + "<0")
            ' 85! is a Single literal; the limit is the same 85 as in the custom path.
            If m_Table(50) - 85! < 0 Then
                DoTraceMsg("check-04 ---> OK")
                m_Table(51) = 1 'ok
            Else
                DoTraceMsg(Drawing.Color.Red, "check-04 ---> NOOK")
                m_Table(51) = 0 ' not ok!
                bRet = False
            End If

            'check 05
            m_Table(53) = m_Table(9) * (1 + (CondStdTemp - ConvertTempToCelsius(m_Table(14), UnitaIngFormat)) * Math.Abs(m_Table(6)))
            DoTraceMsg("check-05 " + m_Table(52).ToString("#0.00") + ">" + m_Table(53).ToString("#0.00"))
            ' Upmin from the fuse row must strictly exceed the corrected string Voc computed just
            ' above.
            If m_Table(52) > m_Table(53) Then
                DoTraceMsg("check-05 ---> OK")
                m_Table(54) = 1 'ok
            Else
                DoTraceMsg(Drawing.Color.Red, "check-05 ---> NOOK")
                m_Table(54) = 0 'not OK!
                bRet = False
            End If

        Catch ex As Exception
            DoTraceMsg(Drawing.Color.Red, "********************* Eccezione nei calcoli")
            Return False
        End Try

        For i As Integer = 0 To 54
            Trace.WriteLine(String.Format("Riga {0} --> {1}", 7 + i, m_Table(i).ToString))
        Next

        Return bRet
    End Function

    ''' <summary>
    ''' The single-argument overload traces in black.
    ''' </summary>
    Private Overloads Sub DoTraceMsg(ByVal MsgBox As String)
        RaiseEvent TraceMsg(Drawing.Color.Black, MsgBox)
    End Sub
    Private Overloads Sub DoTraceMsg(ByVal Color As Drawing.Color, ByVal MsgBox As String)
        RaiseEvent TraceMsg(Color, MsgBox)
    End Sub
    ''' <summary>
    ''' Writes the defaults through the properties, so the percent defaults become fractions in
    ''' m_Table; the custom-fuse fields are set directly. Result and check slots are not touched and
    ''' stay 0 on a new instance.
    ''' </summary>
    Private Sub CaricaDefaultValueForDatiInput()

        ' Scheda Info PV
        Impp = DEFAULT_Impp
        Isc_stc = DEFAULT_Isc_stc
        CalcutateIr = DEFAULT_CalcutateIr

        Imod_reverse = DEFAULT_Imod_reverse
        Voc = DEFAULT_Voc
        Vmpp = DEFAULT_Vmpp
        Alfa_Isc = DEFAULT_Alfa_Isc
        Beta_Voc = DEFAULT_Beta_Voc

        Tmax_Cell = DEFAULT_Tmax_Cell
        ' Scheda Info installazione
        m = DEFAULT_m
        n = DEFAULT_n
        Tamb_est_max = DEFAULT_Tamb_est_max
        Tmin_mod = DEFAULT_Tmin_mod
        Irr = DEFAULT_Irr
        TBox_max = DEFAULT_TBox_max

        ' Scheda Info fusibile
        m_UpminCustomFuse = DEFAULT_UpminCustomFuse
        m_PWImppCustomFuse = DEFAULT_PWImppCustomFuse
        m_KthCustomFuse = DEFAULT_KthCustomFuse
        m_In_Chosen_CustomFuse = DEFAULT_In_Chosen_CustomFuse
    End Sub

    ''' <summary>
    ''' Mode 0 returns the value unchanged; any other mode treats it as Fahrenheit, so 113 → 45 and
    ''' 77 → 25.
    ''' </summary>
    Private Function ConvertTempToCelsius(ByVal temp As Single, ByVal ui As Int16) As Single
        If (ui = 0) Then Return temp
        Return 5 / 9 * (temp - 32)
    End Function
    ''' <summary>
    ''' Mode 0 returns the value unchanged; otherwise multiplies by 10.7638, undoing the setter's
    ''' division, so 111.48 → about 1200.
    ''' </summary>
    Private Function ConvertIrrToWm2(ByVal irr As Single, ByVal ui As Int16) As Single
        If (ui = 0) Then Return irr
        Return irr * 10.7638
    End Function

End Class
