''' <summary>
''' Converts a Single into a Short plus an index into an 18-entry scale table, so that a value can
''' be carried as two 16-bit numbers and later shown with the right decimals and unit prefix. CScale
''' holds the table, which it fills on first read, and turns it into list items.
''' CFloatToShortDPScale picks the scale that keeps the Short's magnitude under 10000, and it
''' rebuilds text or a float from that pair. CFloatToShortDPSameScale converts two values this way
''' and then moves both onto the coarser of their two scales so they share one index. For every
''' entry, the real value is the Short times MoltiplicatoreTotale.
''' </summary>
Public Class CScale

    ''' <summary>
    ''' There are eighteen entries, indices 0 to 17, and the index is the scale number that travels
    ''' with a value. In each entry, MoltiplicatoreTotale equals Moltiplicatore times the unit
    ''' prefix; for example, entry 6 is 0.01 × 1000 = 10.
    ''' </summary>
    Private Shared m_Scale(17) As ScaleType
    ''' <summary>
    ''' Moltiplicatore turns the Short into the number shown before UnitaMisura, and Formato sets
    ''' the decimals shown. Testo is the label used in selection lists, and MoltiplicatoreTotale
    ''' gives the real value.
    ''' </summary>
    Private Shared Sub SetScale()
        m_Scale(0).Moltiplicatore = 1.0E-02
        m_Scale(1).Moltiplicatore = 1.0E-01
        m_Scale(2).Moltiplicatore = 1.0E-03
        m_Scale(3).Moltiplicatore = 1.0E-02
        m_Scale(4).Moltiplicatore = 1.0E-01
        m_Scale(5).Moltiplicatore = 1.0E+00
        m_Scale(6).Moltiplicatore = 1.0E-02
        m_Scale(7).Moltiplicatore = 1.0E-01
        m_Scale(8).Moltiplicatore = 1.0E+00
        m_Scale(9).Moltiplicatore = 1.0E-02
        m_Scale(10).Moltiplicatore = 1.0E-01
        m_Scale(11).Moltiplicatore = 1.0E+00
        m_Scale(12).Moltiplicatore = 1.0E-02
        m_Scale(13).Moltiplicatore = 1.0E-01
        m_Scale(14).Moltiplicatore = 1.0E+00
        m_Scale(15).Moltiplicatore = 1.0E-02
        m_Scale(16).Moltiplicatore = 1.0E-01
        m_Scale(17).Moltiplicatore = 1.0E+00

        m_Scale(0).Testo = "11.11m"
        m_Scale(1).Testo = "111.1m"
        m_Scale(2).Testo = "1.111"
        m_Scale(3).Testo = "11.11"
        m_Scale(4).Testo = "111.1"
        m_Scale(5).Testo = "1111"
        m_Scale(6).Testo = "11.11K"
        m_Scale(7).Testo = "111.1K"
        m_Scale(8).Testo = "1111K"
        m_Scale(9).Testo = "11.11M"
        m_Scale(10).Testo = "111.1M"
        m_Scale(11).Testo = "1111M"
        m_Scale(12).Testo = "11.11G"
        m_Scale(13).Testo = "111.1G"
        m_Scale(14).Testo = "1111G"
        m_Scale(15).Testo = "11.11T"
        m_Scale(16).Testo = "111.1T"
        m_Scale(17).Testo = "1111T"

        m_Scale(0).UnitaMisura = "m"
        m_Scale(1).UnitaMisura = "m"
        m_Scale(2).UnitaMisura = ""
        m_Scale(3).UnitaMisura = ""
        m_Scale(4).UnitaMisura = ""
        m_Scale(5).UnitaMisura = ""
        m_Scale(6).UnitaMisura = "K"
        m_Scale(7).UnitaMisura = "K"
        m_Scale(8).UnitaMisura = "K"
        m_Scale(9).UnitaMisura = "M"
        m_Scale(10).UnitaMisura = "M"
        m_Scale(11).UnitaMisura = "M"
        m_Scale(12).UnitaMisura = "G"
        m_Scale(13).UnitaMisura = "G"
        m_Scale(14).UnitaMisura = "G"
        m_Scale(15).UnitaMisura = "T"
        m_Scale(16).UnitaMisura = "T"
        m_Scale(17).UnitaMisura = "T"

        m_Scale(0).Formato = "#0.00"
        m_Scale(1).Formato = "##0.0"
        m_Scale(2).Formato = "0.000"
        m_Scale(3).Formato = "#0.00"
        m_Scale(4).Formato = "##0.0"
        m_Scale(5).Formato = "###0"
        m_Scale(6).Formato = "#0.00"
        m_Scale(7).Formato = "##0.0"
        m_Scale(8).Formato = "###0"
        m_Scale(9).Formato = "#0.00"
        m_Scale(10).Formato = "##0.0"
        m_Scale(11).Formato = "###0"
        m_Scale(12).Formato = "#0.00"
        m_Scale(13).Formato = "##0.0"
        m_Scale(14).Formato = "###0"
        m_Scale(15).Formato = "#0.00"
        m_Scale(16).Formato = "##0.0"
        m_Scale(17).Formato = "###0"

        ' Each step up the table multiplies by ten, so at index 5, whose total is 1, the Short
        ' equals the value itself.
        m_Scale(0).MoltiplicatoreTotale = 1.0E-05
        m_Scale(1).MoltiplicatoreTotale = 0.0001
        m_Scale(2).MoltiplicatoreTotale = 0.001
        m_Scale(3).MoltiplicatoreTotale = 0.01
        m_Scale(4).MoltiplicatoreTotale = 0.1
        m_Scale(5).MoltiplicatoreTotale = 1.0F
        m_Scale(6).MoltiplicatoreTotale = 10.0F
        m_Scale(7).MoltiplicatoreTotale = 100.0F
        m_Scale(8).MoltiplicatoreTotale = 1000.0F
        m_Scale(9).MoltiplicatoreTotale = 10000.0F
        m_Scale(10).MoltiplicatoreTotale = 100000.0F
        m_Scale(11).MoltiplicatoreTotale = 1000000.0F
        m_Scale(12).MoltiplicatoreTotale = 10000000.0F
        m_Scale(13).MoltiplicatoreTotale = 100000000.0F
        m_Scale(14).MoltiplicatoreTotale = 1000000000.0F
        m_Scale(15).MoltiplicatoreTotale = 10000000000.0F
        m_Scale(16).MoltiplicatoreTotale = 100000000000.0F
        m_Scale(17).MoltiplicatoreTotale = 1000000000000.0F

    End Sub

    Public Shared ReadOnly Property Scale(ByVal index As Integer) As ScaleType
        Get
            ' Formato of entry 0 stays Nothing until SetScale runs, so this check fills the table
            ' on the first read only. An index outside 0 to 17 raises an exception from the array.
            If m_Scale(0).Formato Is Nothing Then
                SetScale()
            End If
            Return m_Scale(index)
        End Get
    End Property

    ''' <summary>
    ''' Index 5 is the scale whose total multiplier is 1, and ConvertFloatToDPScale starts its
    ''' upward search from it.
    ''' </summary>
    Public Shared ReadOnly Property IndexScalaUnita() As Integer
        Get
            Dim m_IndexScalaUnita As Integer = 5
            Return m_IndexScalaUnita
        End Get
    End Property

    ''' <summary>
    ''' Converte una array di DecimalPointScaleType nell'equivalente CListControlItemType, dove il testo dell'item è il sting 
    '''generato DPScaleType e il valore l'indice del valore
    ''' </summary>
    ''' <param name="startIndexDPScale">Indice iniziale del sottoinsieme</param>
    ''' <param name="endIndexDPScale">Indice finale del sottoinsieme</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ScaleToControlItem(ByVal startIndexDPScale As Integer, ByVal endIndexDPScale As Integer) As CListControlItem()

        ' The array holds endIndex − startIndex + 1 items. Each item shows Testo and carries the
        ' scale index as its value.
        Dim arr(endIndexDPScale - startIndexDPScale) As CListControlItem

        For i As Integer = startIndexDPScale To endIndexDPScale
            arr(i - startIndexDPScale) = New CListControlItem(CScale.Scale(i).Testo, i)
        Next

        Return arr

    End Function

    ''' <summary>
    ''' Converte la tabella delle scale di misura in un array di ControlItem
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ScaleToControlItem() As CListControlItem()

        ' Entries 0 and 1, the milli scales, are left out, so the list has 16 items for scales 2
        ' to 17.
        Const liminf As Short = 2
        Const limsup As Short = 17
        Dim arr(limsup - liminf) As CListControlItem

        For i As Integer = liminf To limsup
            arr(i - liminf) = New CListControlItem(CScale.Scale(i).Testo, i)
        Next

        Return arr
    End Function

End Class


''' <summary>
''' Holds one value as a Single together with its Short and scale index, and each constructor fills
''' all three.
''' </summary>
Public Class CFloatToShortDPScale

    ' Valore float di origine
    Private m_Float As Single

    ' Valore short da impostare sulla periferica
    Private m_Value As Short

    ' Valore tortalor scale da impostare sulla periferica
    Private m_DPScale As Short

    ' Super precisione
    Private m_SuperPrecision As Boolean = False

    Public Sub New(ByVal floatValue As Single)
        m_Float = floatValue
        ConvertFloatToDPScale()
    End Sub

    ''' <summary>
    ''' The converted scale is kept unless it is below dpScaleMin. In that case the Short is divided
    ''' by ten once per step and rounded each time, while m_Float stays as given. For example, 3.5
    ''' gives 3500 at scale 2; with dpScaleMin 4 it becomes 350 and then 35 at scale 4, which still
    ''' reads 3.5 (35 × 0.1).
    ''' </summary>
    Public Sub New(ByVal floatValue As Single, ByVal dpScaleMin As Short)
        m_Float = floatValue
        ConvertFloatToDPScale()
        If m_DPScale < dpScaleMin Then
            For i As Integer = m_DPScale To dpScaleMin - 1
                m_Value = CShort(m_Value / 10)
            Next
            m_DPScale = dpScaleMin
        End If
    End Sub

    ''' <summary>
    ''' dpScale must lie in 0 to 17, and the float is rebuilt as the Short times
    ''' MoltiplicatoreTotale. For example, 1235 at scale 7 gives 123500.
    ''' </summary>
    Public Sub New(ByVal shortValue As Short, ByVal dpScale As Short)
        m_Value = shortValue
        m_DPScale = dpScale
        m_Float = m_Value * CScale.Scale(m_DPScale).MoltiplicatoreTotale
    End Sub

    Public ReadOnly Property FloatValue() As Single
        Get
            Return m_Float
        End Get
    End Property
    Public ReadOnly Property ShortValue() As Short
        Get
            Return m_Value
        End Get
    End Property
    Public ReadOnly Property DPScale() As Short
        Get
            Return m_DPScale
        End Get
    End Property

    ''' <summary>
    ''' Values are multiplied or divided by powers of ten until their magnitude is under 10000, so
    ''' the Short keeps up to four significant digits. The sign survives because only the range
    ''' tests use Math.Abs.
    ''' </summary>
    Private Sub ConvertFloatToDPScale()
        Try
            Dim index As Integer = CScale.IndexScalaUnita
            Dim f As Single = m_Float
            ' Magnitudes under 0.001 are sent as 0 at scale 2, which is the finest scale chosen
            ' here while m_SuperPrecision is False.
            If Math.Abs(f) >= 0.0 And Math.Abs(f) < 0.001 Then
                f = 0.0F
                index = 2
            ElseIf Math.Abs(f) >= 0.001 And Math.Abs(f) < 10.0 Then
                ' Scale 2 has a total of 0.001, so 3.5 becomes 3500 and is shown as "3.500".
                f *= 1000.0F
                index = 2
                If m_SuperPrecision Then
                    If Math.Abs(f) >= 0.001 And Math.Abs(f) < 1.0 Then
                        f *= 10000.0F
                        index = 1
                    End If
                End If
            ElseIf Math.Abs(f) >= 10.0F And Math.Abs(f) < 100.0F Then
                ' Scales 3 and 4 work the same way: 45.67 × 100 = 4567 at a total of 0.01, and
                ' 456.7 × 10 = 4567 at a total of 0.1.
                f *= 100.0F
                index = 3
            ElseIf Math.Abs(f) >= 100.0F And Math.Abs(f) < 1000.0F Then
                f *= 10.0F
                index = 4
            ElseIf Math.Abs(f) >= 1000.0F And Math.Abs(f) < 10000.0F Then
                index = 5
            ElseIf Math.Abs(f) >= 10000.0F Then
                ' Infinity can never be divided below 10000, so it is sent as 0 at scale 2 instead
                ' of entering the loop.
                If Single.IsInfinity(f) Then
                    f = 0.0F
                    index = 2
                Else
                    ' Each division by ten moves one scale up from 5. For example, 123456 becomes
                    ' 12345.6 and then 1234.56, ending at scale 7, whose total is 100.
                    Do While Math.Abs(f) >= 10000.0F
                        f = f / 10.0F
                        index += 1
                    Loop
                    ' Beyond the last scale the value is sent as 0 at scale 2.
                    If index > 17 Then
                        f = 0.0F
                        index = 2
                    End If
                End If
            End If
            ' CShort rounds to the nearest integer with ties to even, so 1234.56 becomes 1235.
            m_Value = CShort(f)
            m_DPScale = CShort(index)
        Catch ex As Exception
            ' Any exception during conversion leaves 0 at scale 2, the same result a zero input
            ' gives.
            m_Value = 0
            m_DPScale = 2
        End Try
    End Sub

    Public Overrides Function ToString() As String
        ' Shows the Short times Moltiplicatore in the entry's Formato, followed by a space and the
        ' prefix; for example, 1235 at scale 7 gives "123.5 K". Scales 2 to 5 end with just the
        ' space because their prefix is empty.
        Return String.Format("{0} {1}", (CSng(m_Value) * CScale.Scale(m_DPScale).Moltiplicatore).ToString(CScale.Scale(m_DPScale).Formato), CScale.Scale(m_DPScale).UnitaMisura)
    End Function

End Class

''' <summary>
''' Expresses two values as two Shorts that share one scale index.
''' </summary>
Public Class CFloatToShortDPSameScale

    ' Valori short da impostare sulla periferica
    Private m_FirstValue As Short
    Private m_SecondValue As Short

    ' Valore tortalor scale da impostare sulla periferica
    Private m_DPScale As Short

    Public Sub New(ByVal firstFloatValue As Single, ByVal secondFloatValue As Single)
        Dim floatToShortDPScaleValue1 As New CFloatToShortDPScale(firstFloatValue)
        Dim floatToShortDPScaleValue2 As New CFloatToShortDPScale(secondFloatValue)
        Dim firstValue As Short = floatToShortDPScaleValue1.ShortValue
        Dim scale As Short
        Dim secondValue As Short = floatToShortDPScaleValue2.ShortValue
        ' Only the value at the finer scale changes. It is divided by ten once per step up to the
        ' coarser scale and rounded each time, so a small value can drop to 0. For example, 3.5
        ' (3500 at scale 2) beside 123456 (1235 at scale 7) goes 350, 35, 4, 0, 0.
        If floatToShortDPScaleValue1.DPScale = floatToShortDPScaleValue2.DPScale Then
            'Dello stesso ordine di grandezza, non occorre l'allineamento
            scale = floatToShortDPScaleValue1.DPScale
        ElseIf floatToShortDPScaleValue1.DPScale > floatToShortDPScaleValue2.DPScale Then
            'Il secondo ha un fattore di scala inferiore. Si adegua il fattore di scala del secondo a quello del primo
            For i As Integer = floatToShortDPScaleValue2.DPScale To floatToShortDPScaleValue1.DPScale - 1
                secondValue = CShort(secondValue / 10.0)
            Next
            scale = floatToShortDPScaleValue1.DPScale
        Else
            'Il primo ha un fattore di scala inferiore. Si adegua il fattore di scala del primo a quello del secondo
            For i As Integer = floatToShortDPScaleValue1.DPScale To floatToShortDPScaleValue2.DPScale - 1
                firstValue = CShort(firstValue / 10.0)
            Next
            scale = floatToShortDPScaleValue2.DPScale
        End If
        m_FirstValue = firstValue
        m_SecondValue = secondValue
        m_DPScale = scale
    End Sub

    Public ReadOnly Property ValueFirst() As Short
        Get
            Return m_FirstValue
        End Get
    End Property
    Public ReadOnly Property ValueSecond() As Short
        Get
            Return m_SecondValue
        End Get
    End Property
    Public ReadOnly Property DPScale() As Short
        Get
            Return m_DPScale
        End Get
    End Property

End Class
