''' <summary>
''' One entry of the decimal-point scale table of CScale.
''' </summary>
Public Structure ScaleType
    ''' <summary>Multiplier of the short value for display with the unit prefix.</summary>
    Public Moltiplicatore As Single
    ''' <summary>Widest four-digit pattern of the scale, used as list text.</summary>
    Public Testo As String
    ''' <summary>Unit prefix (m, K, M, G, T or empty).</summary>
    Public UnitaMisura As String
    ''' <summary>Number format of the displayed value.</summary>
    Public Formato As String
    ''' <summary>Multiplier of the short value giving the real value.</summary>
    Public MoltiplicatoreTotale As Single
End Structure
