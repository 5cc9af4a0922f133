' Collects the live readings of one group of modules and turns them into group totals and display
' text. Its inputs are a master-module variable object, a P-module variable object and a 16-slot
' table of per-module rows. The constructor loads the group's configuration from the database and
' lays out the rows once, so the row order is fixed for the object's lifetime. Each received byte
' buffer goes through ProcessDataVariable. That call passes the buffer to every variable object,
' recomputes the totals and the error/alarm counts (raising events when they change), and rebuilds
' the text columns. Sentinels 0x7FFF, 0x7FFE and 0x7FFD mark not-present, over-range and
' under-range values, and 0x7FFF7FFF marks missing energy.
Imports MelroNex.CVmuMMainParameter

''' <summary>
''' Shared sentinels and display prefixes; each display string is a "#;BC=...;FC=...;#" style prefix
''' followed by the value text.
''' </summary>
Friend Class ViewVariableConst
    Public Shared N_BYTE_PER_MODULO As Integer = 16
    Public Shared VALUE_NOT_PRESENT As Short = &H7FFF
    Public Shared VALUE_OVER_RANGE As Short = &H7FFE
    Public Shared VALUE_UNDER_RANGE As Short = &H7FFD
    Public Shared ENERGY_VALUE_NOT_PRESENT As Integer = &H7FFF7FFF
    Public Shared VARIABLE_DEFAULT As String = "#;BC=Default;FC=Black;#"
    Public Shared VARIABLE_NORMAL As String = "#;BC=White;FC=Black;#"
    Public Shared VARIABLE_ALARM As String = "#;BC=Red;FC=White;#"
    Public Shared TEXT_NO_VALUE As String = "-------"
    Public Shared TEXT_OVER_RANGE As String = "O.R."
    Public Shared TEXT_UNDER_RANGE As String = "U.R."
End Class

Public Class CGruppoMasterVariable

    ''' <summary>
    ''' Raised only from ProcessDataVariable, and only when the recomputed total differs from the
    ''' previous one; Indice is the index passed to the constructor.
    ''' </summary>
    Event AlarmChanged(ByVal Indice As Integer, ByVal OldTotalAlarm As Integer, ByVal NewTotalAlarm As Integer)
    Event ErrorChanged(ByVal Indice As Integer, ByVal OldTotalError As Integer, ByVal NewTotalError As Integer)

    Private m_GruppoMaster As CGruppoMaster
    Private m_VmuMMainParameter As CVmuMMainParameter
    Private m_VmuMTempParameter As CVmuMTempParameter
    ''' <summary>
    ''' Both module variable objects are created with the class and receive every buffer before the
    ''' rows do.
    ''' </summary>
    Private WithEvents m_VMU_MVariable As New CVMU_MVariable
    Private WithEvents m_VMU_PVariable As New CVMU_PVariable
    ''' <summary>
    ''' Points at the row being processed only while ProcessDataVariable runs; it is Nothing at all
    ''' other times.
    ''' </summary>
    Private WithEvents m_CurrentRowVariable As CRowVariable
    ''' <summary>
    ''' Sixteen slots (0 to 15); ConfigureRow fills every slot it reaches, so the other methods
    ''' index the rows without checking for Nothing.
    ''' </summary>
    Private m_RowVariable(15) As CRowVariable
    Private m_LinkAlarm As New CLinkAlarm()
    Private m_Indice As Integer
    'Total Value
    Private m_EnergiaDCTotale As Integer
    Private m_ControlloStringaTotale As Integer
    Private m_EfficienzaStringaTotale As Single
    Private m_PotenzaTotale, m_CurrentTotale, m_VoltageTotale As Single
    Private m_TotalError As Integer = 0
    Private m_TotalAlarm As Integer = 0
    ''' <summary>
    ''' Eight display columns: 0 is the localized label, 1 to 6 are energy, string control,
    ''' efficiency, power, current and voltage, and 7 holds only a style prefix.
    ''' </summary>
    Private m_TextCol(7) As String
    ''' <summary>
    ''' Byte.MaxValue means the version was never set; FirmwareVersion then shows "**".
    ''' </summary>
    Private m_VersionLetterFirmware As Byte = Byte.MaxValue
    Private m_RevisionNumberFirmware As Byte = Byte.MaxValue
    ''' <summary>
    ''' Columns start with the normal style and the no-value text so the view has something to show
    ''' before the first buffer arrives.
    ''' </summary>
    Sub New(ByVal IDGruppo As Integer, ByVal Indice As Integer)
        m_TextCol(0) = CTortalorClassGlobal.ResourcesString("tmTotalVMU_S")
        m_TextCol(1) = ViewVariableConst.VARIABLE_NORMAL + ViewVariableConst.TEXT_NO_VALUE
        m_TextCol(2) = ViewVariableConst.VARIABLE_NORMAL + ViewVariableConst.TEXT_NO_VALUE
        m_TextCol(3) = ViewVariableConst.VARIABLE_NORMAL + ViewVariableConst.TEXT_NO_VALUE
        m_TextCol(4) = ViewVariableConst.VARIABLE_NORMAL + ViewVariableConst.TEXT_NO_VALUE
        m_TextCol(5) = ViewVariableConst.VARIABLE_NORMAL + ViewVariableConst.TEXT_NO_VALUE
        m_TextCol(6) = ViewVariableConst.VARIABLE_NORMAL + ViewVariableConst.TEXT_NO_VALUE
        m_TextCol(7) = ViewVariableConst.VARIABLE_NORMAL
        Trace.WriteLine(String.Format("CGruppoMasterVariable::Create({0},{1})", IDGruppo, Indice))
        m_Indice = Indice
        m_GruppoMaster = New CGruppoMaster
        ' The order matters: the main parameters are built from the loaded group, and ConfigureRow
        ' needs both the group and the main parameters' StringControlFunction.
        m_GruppoMaster.LoadDataFromDBInstr(IDGruppo)

        m_VmuMMainParameter = New CVmuMMainParameter(m_GruppoMaster)
        m_VmuMMainParameter.LoadDataFromDBInstr(IDGruppo)
        m_VmuMTempParameter = New CVmuMTempParameter()
        m_VmuMTempParameter.LoadDataFromDBInstr(IDGruppo)

        m_VMU_MVariable.UnitaIngFormat = m_VmuMMainParameter.UnitaIngFormat
        m_VMU_PVariable.UnitaIngFormat = m_VmuMMainParameter.UnitaIngFormat

        ConfigureRow(m_GruppoMaster)

        Trace.WriteLine("Fine CGruppoMasterVariable::Craete()")
    End Sub
    ''' <summary>
    ''' Resets the module objects, text, error/alarm totals and every row, and reapplies
    ''' StringControlFunction to each row. Columns 1 to 6 get the bare no-value text without a style
    ''' prefix, and column 7 becomes empty. The numeric totals are not cleared; they change only at
    ''' the next ProcessDataVariable.
    ''' </summary>
    Public Sub AzzeraVariable()
        m_VMU_MVariable.AzzeraValoriModulo()
        m_VMU_PVariable.AzzeraValoriModulo()
        'Text labels
        m_TextCol(0) = CTortalorClassGlobal.ResourcesString("tmTotalVMU_S")
        m_TextCol(1) = ViewVariableConst.TEXT_NO_VALUE
        m_TextCol(2) = ViewVariableConst.TEXT_NO_VALUE
        m_TextCol(3) = ViewVariableConst.TEXT_NO_VALUE
        m_TextCol(4) = ViewVariableConst.TEXT_NO_VALUE
        m_TextCol(5) = ViewVariableConst.TEXT_NO_VALUE
        m_TextCol(6) = ViewVariableConst.TEXT_NO_VALUE
        m_TextCol(7) = ""
        'totale alarm
        m_TotalError = 0
        m_TotalAlarm = 0
        Dim i As Integer = 0
        ' Walks all 16 slots directly, relying on ConfigureRow having filled each one.
        While (i <= 15)
            m_RowVariable(i).AzzeraValoriModulo()
            m_RowVariable(i).StringControlFunction = m_VmuMMainParameter.StringControlFunction
            i += 1
        End While
    End Sub
    ''' <summary>
    ''' Lays out the rows in three passes over the group: S modules first, then O modules behind one
    ''' header row, then empty rows. Example: S modules at positions 0, 2 and 5 and O modules at 7
    ''' and 8 give rows 0 to 2 for the S modules (module numbers 1, 3, 6), row 3 as the O header,
    ''' rows 4 and 5 for the O modules (numbers 8, 9), and rows 6 onward as empty rows.
    ''' </summary>
    Private Sub ConfigureRow(ByVal Gruppo As CGruppoMaster)
        Dim i As Short
        Dim indexVMU_S As Short = 0
        Dim indexVMU_O As Short = 0, indexVMU_P As Short = -1
        Trace.WriteLine("ConfigureRow->Prima tutti i VMU-S")
        For i = 0 To CVmuXModule.MAX_REAL_MODULE - 1
            If CVmuXModule.IsVMU_S(Gruppo(i)) Then
                ' Module numbers are 1-based (i + 1), while the row index counts only S modules
                ' found so far.
                m_RowVariable(indexVMU_S) = New CRowVariable(Gruppo(i), i + 1)
                m_RowVariable(indexVMU_S).StringControlFunction = m_VmuMMainParameter.StringControlFunction
                indexVMU_S += 1
            ElseIf CVmuXModule.IsVMU_P(Gruppo(i)) Then
                ' If the group has several P modules, the last one found wins; with none, the
                ' position stays -1.
                indexVMU_P = (i + 1)
            End If
        Next
        m_VMU_PVariable.ModulePos = indexVMU_P
        indexVMU_O = 0
        Trace.WriteLine("ConfigureRow->Ora tutti i VMU-O")
        For i = 0 To CVmuXModule.MAX_REAL_MODULE - 1
            If CVmuXModule.IsVMU_O(Gruppo(i)) Then
                ' The header row is created once, when the first O module is found, at the slot
                ' right after the last S row.
                If indexVMU_O = 0 Then
                    m_RowVariable(indexVMU_S) = New CRowVariable(eModuleType.VMU__O, -1)
                End If
                indexVMU_O += 1
                ' indexVMU_O is incremented before use, so O rows start one slot after the header.
                m_RowVariable(indexVMU_S + indexVMU_O) = New CRowVariable(Gruppo(i), i + 1, m_VmuMMainParameter.LinkAlarm)
            End If
        Next
        Trace.WriteLine("ConfigureRow->Il resto a trNoModule")
        ' Without O modules the empty rows start right after the S rows. Otherwise they start
        ' after the header and the O rows, hence the extra + 1.
        If indexVMU_O = 0 Then
            i = indexVMU_S
            While i <= (CVmuXModule.MAX_MODULE - 1)
                m_RowVariable(i) = New CRowVariable(0, -1)
                i += 1
            End While
        Else
            i = (indexVMU_S + indexVMU_O) + 1
            While i <= (CVmuXModule.MAX_MODULE - 1)
                m_RowVariable(i) = New CRowVariable(0, -1)
                i += 1
            End While
        End If
    End Sub
    'Proprieta
    ReadOnly Property GruppoMaster() As CGruppoMaster
        Get
            Return (m_GruppoMaster)
        End Get
    End Property
    Public ReadOnly Property VmuMMainParameter() As CVmuMMainParameter
        Get
            Return (m_VmuMMainParameter)
        End Get
    End Property
    'Funzione della variabile di ingresso 
    Public ReadOnly Property FunctInputChannel() As Short
        Get
            Return (m_VmuMTempParameter.FunctInputChannel)
        End Get
    End Property
    'Singola Variabile 
    Public ReadOnly Property VMU_MVariable() As CVMU_MVariable
        Get
            Return m_VMU_MVariable
        End Get
    End Property
    Public ReadOnly Property VMU_PVariable() As CVMU_PVariable
        Get
            Return m_VMU_PVariable
        End Get
    End Property
    'Riga
    Default Public ReadOnly Property RowVariable(ByVal row As Integer) As CRowVariable
        Get
            Return m_RowVariable(row)
        End Get
    End Property
    'Total Value
    Public ReadOnly Property EnergiaDCTotale() As Integer
        Get
            ' Hides the energy sentinel from callers by returning 0 instead.
            If m_EnergiaDCTotale = ViewVariableConst.ENERGY_VALUE_NOT_PRESENT Then
                Return 0
            Else
                Return m_EnergiaDCTotale
            End If
        End Get
    End Property
    Public ReadOnly Property EfficienzaStringaTotale() As Single
        Get
            Return m_EfficienzaStringaTotale
        End Get
    End Property
    Public ReadOnly Property PotenzaTotale() As Single
        Get
            Return (m_PotenzaTotale)
        End Get
    End Property
    Public ReadOnly Property CurrentTotale() As Single
        Get
            Return (m_CurrentTotale)
        End Get
    End Property
    Public ReadOnly Property VoltageTotale() As Single
        Get
            Return (m_VoltageTotale)
        End Get
    End Property

    Public WriteOnly Property VersionLetterFirmware() As Byte
        Set(ByVal Value As Byte)
            m_VersionLetterFirmware = Value
        End Set
    End Property
    Public WriteOnly Property RevisionNumberFirmware() As Byte
        Set(ByVal Value As Byte)
            m_RevisionNumberFirmware = Value
        End Set
    End Property
    ''' <summary>
    ''' Builds the version from the character code of the letter plus the revision number; for
    ''' example, letter 65 and revision 3 give "A3".
    ''' </summary>
    Public ReadOnly Property FirmwareVersion() As String
        Get
            If (m_VersionLetterFirmware = Byte.MaxValue) Then
                Return ("**")
            Else
                Return (Chr(m_VersionLetterFirmware) + m_RevisionNumberFirmware.ToString)
            End If

        End Get
    End Property

    Public Overloads ReadOnly Property TextCol(ByVal col As Integer) As String
        Get
            Return (m_TextCol(col))
        End Get
    End Property
    '--------------------------------------------------------------------------------------------------------
    ' Evento chiamato da Serial Driver alla ricezione dei dati delle variabili
    '--------------------------------------------------------------------------------------------------------
    Public Sub ProcessDataVariable(ByVal ab() As Byte)
        Dim i As Integer

        Dim totErr As Integer
        Dim totAlarm As Integer

        'aggiorno l'oggetto variabile del VMU-M
        m_VMU_MVariable.ProcessDataVariable(ab)
        'aggiorno l'oggetto variabile del VMU-P
        m_VMU_PVariable.ProcessDataVariable(ab)
        'Aggiorna le variabile
        For i = 0 To CVmuXModule.MAX_MODULE - 1
            ' Each row is assigned to the WithEvents field before it processes the buffer, so it
            ' is the attached row while it runs; the field is cleared after the loop.
            m_CurrentRowVariable = m_RowVariable(i)
            m_CurrentRowVariable.ProcessDataVariable(ab)
        Next
        m_CurrentRowVariable = Nothing
        'Ricalcola le variabili totali
        m_EnergiaDCTotale = CalcolaTotaleEnergiaDC()
        m_PotenzaTotale = CalcolaTotale(0)
        m_CurrentTotale = CalcolaTotale(1)
        m_VoltageTotale = CalcolaTotale(2)
        m_ControlloStringaTotale = CalcolaTotaleControlloStringa()
        ' Efficiency stays as not-present unless PVEfficiencyEnable is 1; column 3 then shows the
        ' no-value text.
        m_EfficienzaStringaTotale = ViewVariableConst.VALUE_NOT_PRESENT
        If m_VmuMMainParameter.PVEfficiencyEnable = 1 Then
            m_EfficienzaStringaTotale = CalcolaTotaleEfficienzaStringa()
        End If
        ' The previous totals are saved first so the events can report the old and new values.
        totErr = m_TotalError
        totAlarm = m_TotalAlarm
        ' The error and alarm totals are rebuilt from scratch on every buffer: the master and P
        ' counts plus every row, the empty rows included.
        m_TotalError = m_VMU_MVariable.TotalError + m_VMU_PVariable.TotalError
        m_TotalAlarm = m_VMU_MVariable.TotalAlarm + m_VMU_PVariable.TotalAlarm

        For i = 0 To CVmuXModule.MAX_MODULE - 1
            m_TotalError += m_RowVariable(i).TotalError
            m_TotalAlarm += m_RowVariable(i).TotalAlarm
        Next
        If (m_TotalError <> totErr) Then
            RaiseEvent ErrorChanged(m_Indice, totErr, m_TotalError)
        End If
        If (m_TotalAlarm <> totAlarm) Then
            RaiseEvent AlarmChanged(m_Indice, totAlarm, m_TotalAlarm)
        End If
        'Aggiorna il testo delle variabili totali
        UpdateTextVariable()
    End Sub
    ''' <summary>
    ''' Fills columns 1 to 6 from the current totals; columns 0 and 7 are left as they are.
    ''' </summary>
    Private Sub UpdateTextVariable()
        Trace.WriteLine("Start->UpdateTextVariable()")
        m_TextCol(6) = CodificaTestoValore(m_VoltageTotale, False, "###0.0")
        m_TextCol(5) = CodificaTestoValore(m_CurrentTotale, False, "#0.00")
        m_TextCol(4) = CodificaTestoValore(m_PotenzaTotale, False, "#0.00")
        m_TextCol(3) = CodificaTestoValore(m_EfficienzaStringaTotale, False, "##0.0")
        m_TextCol(2) = ViewVariableConst.VARIABLE_NORMAL + ViewVariableConst.TEXT_NO_VALUE
        ' Column 2 reports a string-control status only when the function is enabled and at least
        ' one S row reported; any positive sum means alarm.
        If (m_VmuMMainParameter.StringControlFunction <> eStringControlFunction.StringControlDisabled) And (m_ControlloStringaTotale <> ViewVariableConst.VALUE_NOT_PRESENT) Then
            If (m_ControlloStringaTotale > 0) Then
                m_TextCol(2) = ViewVariableConst.VARIABLE_ALARM + CTortalorClassGlobal.ResourcesString("tmStringControlStatusAlarm")
            Else
                m_TextCol(2) = ViewVariableConst.VARIABLE_NORMAL + CTortalorClassGlobal.ResourcesString("tmStringControlStatusOK")
            End If
        End If
        m_TextCol(1) = ViewVariableConst.VARIABLE_NORMAL
        If (m_EnergiaDCTotale = ViewVariableConst.ENERGY_VALUE_NOT_PRESENT) Then
            m_TextCol(1) += ViewVariableConst.TEXT_NO_VALUE
        Else
            ' Energy is held in tenths, so 12345 is shown as "12345 * 0.1" formatted, i.e.
            ' "1234.5".
            m_TextCol(1) += (m_EnergiaDCTotale * 0.1).ToString("####0.0")
        End If
        Trace.WriteLine("End->UpdateTextVariable()")
    End Sub
    'Total Error
    Public ReadOnly Property TotalError() As Integer
        Get
            Return (m_TotalError)
        End Get
    End Property
    'Total Alarm
    Public ReadOnly Property TotalAlarm() As Integer
        Get
            Return (m_TotalAlarm)
        End Get
    End Property
    '=====================================================================================================================================
    '   TITLE       
    '           CodificaTestoValore
    '   DESCRIPTION 
    '           Ritorna una stringa di testo da inviare all'etichetta del valore totale muslato in base ai parametri passati
    '   PARAMETER
    '           ByVal Valore As Single          =Valore da visualizzare sul testi
    '           ByVal AlarmStatus As Boolean    =Indica se abbiamo uno stato di allarme
    '           ByVal StringFormat As String    =Formato del valore numerico
    '   CHANGE LOG
    '           17/06/2006  Inizio Stesura
    '   NOTE    
    '           Ho portato qui la logica che prima era all'interno del controllo REALTIME. Questo perchè deve servire anche alla
    '           versione LITE del prodotto. Stessa utilità del CRowVariable.ConvertiValoreTesto (Doppioni di funzionalità, necessito
    '           dia cercare una soluzione migliore)
    '=====================================================================================================================================
    Private Function CodificaTestoValore(ByVal Valore As Single, ByVal AlarmStatus As Boolean, ByVal StringFormat As String) As String
        Trace.WriteLine(String.Format("CodificaTestoValore({0},{1},{2})", Valore, AlarmStatus, StringFormat))

        If (Valore = ViewVariableConst.VALUE_NOT_PRESENT) Then
            Return (ViewVariableConst.VARIABLE_NORMAL + ViewVariableConst.TEXT_NO_VALUE)
        ElseIf (Valore = ViewVariableConst.VALUE_OVER_RANGE) Then
            Return (ViewVariableConst.VARIABLE_NORMAL + ViewVariableConst.TEXT_OVER_RANGE)
        ElseIf (Valore = ViewVariableConst.VALUE_UNDER_RANGE) Then
            Return (ViewVariableConst.VARIABLE_NORMAL + ViewVariableConst.TEXT_UNDER_RANGE)
        Else
            If (AlarmStatus) Then
                Return (ViewVariableConst.VARIABLE_ALARM + Valore.ToString(StringFormat))
            Else
                Return (ViewVariableConst.VARIABLE_NORMAL + Valore.ToString(StringFormat))
            End If
        End If
    End Function

    ''' <summary>
    ''' Only S rows with a present value count. The total starts as the sentinel and switches to 0
    ''' at the first valid row, so a group with no reporting S rows keeps the sentinel. Example: S
    ''' rows with 100, not present and 250 give 350.
    ''' </summary>
    Private Function CalcolaTotaleEnergiaDC() As Integer
        Trace.WriteLine("Function CalcolaTotaleEnergiaDC()")
        Dim TotEnerDC As Integer = ViewVariableConst.ENERGY_VALUE_NOT_PRESENT
        Dim i As Integer
        For i = 0 To CVmuXModule.MAX_MODULE - 1
            ' AndAlso keeps EnergiaDC from being read on rows that are not S rows.
            If (CVmuXModule.IsVMU_S(m_RowVariable(i).ModuleType)) AndAlso (m_RowVariable(i).EnergiaDC <> ViewVariableConst.ENERGY_VALUE_NOT_PRESENT) Then
                If (TotEnerDC = ViewVariableConst.ENERGY_VALUE_NOT_PRESENT) Then
                    TotEnerDC = 0
                End If
                TotEnerDC += m_RowVariable(i).EnergiaDC
            End If
        Next
        Return (TotEnerDC)
    End Function

    '===============================================================================
    '   TYPE:
    '           Function
    '   TITLE:
    '           CalcolaTotale
    '   DESCRIPTION:
    '           Calcola la somma di un valore presente nella riga varibile di ogni singolo modulo
    '           I modului presi in considerazione sono solo quelli di tipo VMU - S
    '           (per la tensione viene restituita la media)
    '   INPUT PARAMETER:
    '           TypeValue 0->Potenza
    '                     1->Current
    '                     2->Voltage
    '   OUTPUT PARAMETER:
    '           EVal =Il valore, oppure VALUE_NOT_PRESENT se nessun modulo ha un valore valido
    '   NOTE:
    '           E' stata aggiunta una condizione che evita di effettuare il calcolo se il valore che viene analizzato è
    '           VALUE_NOT_PRESENT, che indica che il dato relativo alla variabile non è ancora pervenuto, oppure fuori scala.
    '====================================================================================================================================
    Private Function CalcolaTotale(ByVal TypeValue As Integer) As Single
        Trace.WriteLine(String.Format("Function CalcolaTotale({0})", TypeValue))
        Dim i As Integer, NumeroElementi As Integer = 0
        Dim EVal As Single = ViewVariableConst.VALUE_NOT_PRESENT
        Dim EValSing As Single
        For i = 0 To CVmuXModule.MAX_MODULE - 1
            If (CVmuXModule.IsVMU_S(m_RowVariable(i).ModuleType)) Then
                Select Case TypeValue
                    Case 0
                        EValSing = m_RowVariable(i).Potenza
                    Case 1
                        EValSing = m_RowVariable(i).Current
                    Case 2
                        EValSing = m_RowVariable(i).Voltage
                End Select

                If (EValSing <> ViewVariableConst.VALUE_NOT_PRESENT) And (EValSing <> ViewVariableConst.VALUE_OVER_RANGE) And (EValSing <> ViewVariableConst.VALUE_UNDER_RANGE) Then
                    If (EVal = ViewVariableConst.VALUE_NOT_PRESENT) Then
                        EVal = 0
                    End If
                    EVal += EValSing
                    NumeroElementi += 1
                End If

            End If
        Next
        ' The sentinel result is never divided, because NumeroElementi is 0 in that case.
        If (TypeValue = 2) And (NumeroElementi <> 0) Then
            EVal /= NumeroElementi
        End If
        Return (EVal)
    End Function

    ''' <summary>
    ''' Sums the string-control values of S rows. Only the not-present sentinel is excluded here,
    ''' unlike in CalcolaTotale, and the result stays not-present when no S row reports.
    ''' </summary>
    Private Function CalcolaTotaleControlloStringa() As Integer
        Trace.WriteLine("Function CalcolaTotaleControlloStringa()")
        Dim i As Integer
        Dim ECSTot As Integer = ViewVariableConst.VALUE_NOT_PRESENT
        For i = 0 To CVmuXModule.MAX_MODULE - 1
            If (CVmuXModule.IsVMU_S(m_RowVariable(i).ModuleType)) AndAlso (m_RowVariable(i).ControlloStringa <> ViewVariableConst.VALUE_NOT_PRESENT) Then
                If (ECSTot = ViewVariableConst.VALUE_NOT_PRESENT) Then
                    ECSTot = 0
                End If
                ECSTot += m_RowVariable(i).ControlloStringa
            End If
        Next
        Return (ECSTot)
    End Function
    ''' <summary>
    ''' Averages the efficiency of S rows whose value is not a sentinel. Example: 95.0, 97.0 and
    ''' under-range give 96.0. With no valid row, the not-present sentinel is returned.
    ''' </summary>
    Private Function CalcolaTotaleEfficienzaStringa() As Single
        Trace.WriteLine("Function CalcolaTotaleEfficienzaStringa()")
        Dim i As Integer, NumeroElementi As Integer = 0
        Dim EVal As Single = ViewVariableConst.VALUE_NOT_PRESENT
        For i = 0 To CVmuXModule.MAX_MODULE - 1
            If (CVmuXModule.IsVMU_S(m_RowVariable(i).ModuleType)) Then
                If (m_RowVariable(i).EfficienzaStringa <> ViewVariableConst.VALUE_NOT_PRESENT) And (m_RowVariable(i).EfficienzaStringa <> ViewVariableConst.VALUE_OVER_RANGE) And (m_RowVariable(i).EfficienzaStringa <> ViewVariableConst.VALUE_UNDER_RANGE) Then
                    If (EVal = ViewVariableConst.VALUE_NOT_PRESENT) Then
                        EVal = 0
                    End If
                    EVal += m_RowVariable(i).EfficienzaStringa
                    NumeroElementi += 1
                End If
            End If
        Next
        If (NumeroElementi <> 0) Then
            EVal /= NumeroElementi
        End If
        Return (EVal)
    End Function
    '=====================================================================================================================================================
    '   TYPE
    '           SUB
    '   TITLE
    '           AzzeraVariableMemory
    '   DESCRIPTION
    '           Azzera il contenuto dei blocchi di memoria variabile associati alla LOGICA
    '   PARAMETER
    '           ByVal ab() As Byte  =Zona di memorizzare 
    '   CHANGE LOG
    '           14/06/2006  Inizio Stesura
    '           Utilizzato per mettere a ZERO tutte le variabili associati alla LOGICA che per qualche motivo non sono state aggirare 
    '   NOTE
    '           La funzione viene chiamato nel momento in cui arriva la comunicazione dell'aggiornamento delle USER variabili, e sta
    '           ad indicate che per qualche motivo non sono stati letti dati relativi al Gruppo.
    '=====================================================================================================================================================
    Public Sub AzzeraVariableMemory(ByVal ab() As Byte)
        Dim i As Integer
        m_VMU_MVariable.AzzeraVariableMemory(ab)
        m_VMU_PVariable.AzzeraVariableMemory(ab)
        For i = 0 To CVmuXModule.MAX_MODULE - 1
            m_RowVariable(i).AzzeraVariableMemory(ab)
        Next
    End Sub

End Class
