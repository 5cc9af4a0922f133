Partial Public Class CScale

    ''' <summary>
    ''' A value held at a fixed scale as text with its unit: 1234 at scale 3 with "V" is "12.34 V".
    ''' </summary>
    Public Shared Function ConvValueToString(ByVal value As Integer, ByVal fixedDecimal As Integer, ByVal unit As String) As String
        Return New CFloatToShortDPScale(CShort(value), CShort(fixedDecimal)).ToString & unit
    End Function

End Class
