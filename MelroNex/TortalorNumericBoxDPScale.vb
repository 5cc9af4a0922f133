''' <summary>
''' A text box for a number kept as an integer Value on a decimal-point scale (CScale):
''' ValueSingle = Value * Scale(DPScale).MoltiplicatoreTotale, shown with UnitaIngegneristica.
''' A typed number is read when the box loses focus and kept within Min..Max (in Value units).
''' </summary>
Public Class TortalorNumericBoxDPScale
    Inherits TextBox

    Private m_Value As Integer
    ''' <summary>
    ''' Index into CScale.Scale. The ValueSingle setter keeps it within m_DPScaleMin..m_DPScaleMax,
    ''' but DPScale and DPScaleFixed assign it as given.
    ''' </summary>
    Private m_DPScale As Integer = CScale.IndexScalaUnita
    Private m_DPScaleMin As Integer = 0
    Private m_DPScaleMax As Integer = 17
    ''' <summary>
    ''' Min and Max default to the Short range, which is also the range ShowValue can display.
    ''' </summary>
    Private m_Min As Integer = Short.MinValue
    Private m_Max As Integer = Short.MaxValue
    Private m_UnitaIngegneristica As String = ""
    Private m_StopRaiseEvent As Boolean

    Public Property Value() As Integer
        Get
            Return m_Value
        End Get
        Set(ByVal value As Integer)
            m_Value = value
            ShowValue()
        End Set
    End Property

    Public Property ValueSingle() As Single
        Get
            Return m_Value * CScale.Scale(m_DPScale).MoltiplicatoreTotale
        End Get
        Set(ByVal value As Single)
            ' The scale of the number (as CFloatToShortDPScale picks it) kept within DPScaleMin..DPScaleMax.
            m_DPScale = Math.Max(m_DPScaleMin, Math.Min(m_DPScaleMax, CInt(New CFloatToShortDPScale(value, CShort(m_DPScaleMin)).DPScale)))
            ' Math.Round rounds halves to even, so a value exactly between two steps goes to the
            ' even one; assigning Value then redraws the text.
            Me.Value = CInt(Math.Round(value / CScale.Scale(m_DPScale).MoltiplicatoreTotale))
        End Set
    End Property

    Public Property DPScale() As Integer
        Get
            Return m_DPScale
        End Get
        Set(ByVal value As Integer)
            m_DPScale = value
            ShowValue()
        End Set
    End Property

    Public Property DPScaleMin() As Integer
        Get
            Return m_DPScaleMin
        End Get
        Set(ByVal value As Integer)
            m_DPScaleMin = value
        End Set
    End Property

    Public Property DPScaleMax() As Integer
        Get
            Return m_DPScaleMax
        End Get
        Set(ByVal value As Integer)
            m_DPScaleMax = value
        End Set
    End Property

    ''' <summary>Pins the scale: DPScale, DPScaleMin and DPScaleMax all become value.</summary>
    Public Property DPScaleFixed() As Integer
        Get
            Return m_DPScale
        End Get
        Set(ByVal value As Integer)
            m_DPScaleMin = value
            m_DPScaleMax = value
            DPScale = value
        End Set
    End Property

    Public Property Min() As Integer
        Get
            Return m_Min
        End Get
        Set(ByVal value As Integer)
            m_Min = value
        End Set
    End Property

    Public Property Max() As Integer
        Get
            Return m_Max
        End Get
        Set(ByVal value As Integer)
            m_Max = value
        End Set
    End Property

    Public Property UnitaIngegneristica() As String
        Get
            Return m_UnitaIngegneristica
        End Get
        Set(ByVal value As String)
            m_UnitaIngegneristica = value
            ShowValue()
        End Set
    End Property

    Public Property StopRaiseEvent() As Boolean
        Get
            Return m_StopRaiseEvent
        End Get
        Set(ByVal value As Boolean)
            m_StopRaiseEvent = value
        End Set
    End Property

    Private Sub ShowValue()
        ' m_Value is clamped to the Short range only for display, because CFloatToShortDPScale
        ' takes a Short; m_Value itself is left unchanged.
        Text = New CFloatToShortDPScale(CShort(Math.Max(Short.MinValue, Math.Min(Short.MaxValue, m_Value))), CShort(m_DPScale)).ToString() & m_UnitaIngegneristica
        ' Clearing Modified marks text set by code as unedited, so OnLostFocus parses only what
        ' the user typed.
        Modified = False
    End Sub

    ''' <summary>Reads the typed number (in the units shown, prefix included) before LostFocus is raised.</summary>
    Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
        If Modified Then
            Dim typed As String = Text.Trim
            ' Stripping the unit first lets the match below find the number even when the user
            ' typed the unit back; a prefix letter left after the number is dropped by that match.
            If m_UnitaIngegneristica <> "" AndAlso typed.EndsWith(m_UnitaIngegneristica) Then typed = typed.Substring(0, typed.Length - m_UnitaIngegneristica.Length)
            ' Only a leading number is kept, with either comma or point as the decimal mark: 1,5
            ' abc gives 1.5. Text with no digits fails TryParse, and the old value is shown again.
            Dim number As String = System.Text.RegularExpressions.Regex.Match(typed, "^\s*[-+]?\d*([.,]\d*)?").Value.Trim.Replace(",", ".")
            Dim f As Single
            If Single.TryParse(number, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, f) Then
                ' The typed number is in displayed units: dividing by Moltiplicatore gives short
                ' units, and multiplying by MoltiplicatoreTotale gives the real value. With, say,
                ' 0.1 and 0.0001, typing 12.5 gives 125 and then 0.0125, after which ValueSingle
                ' may pick another scale.
                ValueSingle = f / CScale.Scale(m_DPScale).Moltiplicatore * CScale.Scale(m_DPScale).MoltiplicatoreTotale
                ' Min and Max are applied after ValueSingle has chosen the scale, so they bound
                ' the integer on that new scale.
                Value = Math.Max(m_Min, Math.Min(m_Max, m_Value))
            Else
                ShowValue()
            End If
        End If
        ' The base call comes last, so LostFocus handlers already see the parsed Value.
        MyBase.OnLostFocus(e)
    End Sub

End Class
