''' <summary>
''' Checks the byte, word and bit helpers of CTortalorClassGlobal and its zero-terminated string
''' conversion. Each value is built from its parts, then split back into them.
''' </summary>
Public Class GlobalTests

    <Fact>
    Public Sub WordsAreBuiltLowByteFirstAndKeepTheirSign()
        ' &HFE as the low byte and &HFF as the high byte make &HFFFE, which is -2 as a signed
        ' Short.
        Assert.Equal(CShort(-2), CTortalorClassGlobal.MakeShort(&HFE, &HFF))
        Assert.Equal(&H1234S, CTortalorClassGlobal.MakeShort(&H34, &H12))
        Assert.Equal(&HF1FFUS, CTortalorClassGlobal.MakeUShort(&HFF, &HF1))
        Assert.Equal(CByte(&HFE), CTortalorClassGlobal.LoByte(-2S))
        Assert.Equal(CByte(&HFF), CTortalorClassGlobal.HiByte(-2S))
        Dim area As Integer = 100000
        Assert.Equal(area, CTortalorClassGlobal.MakeDWord(CTortalorClassGlobal.LoWord(area), CTortalorClassGlobal.HiWord(area)))
        ' 100000 is &H000186A0, so its low word &H86A0 is 34464, and 34464 - 65536 gives -31072 as
        ' a signed Short.
        Assert.Equal(CShort(-31072), CTortalorClassGlobal.LoWord(area))
    End Sub

    <Fact>
    Public Sub BitsAreTestedSetAndCopied()
        Assert.True(CTortalorClassGlobal.BitTest(&H8000, 15))
        Assert.False(CTortalorClassGlobal.BitTest(&H8000, 14))
        Assert.Equal(CShort(-32768), CTortalorClassGlobal.BitSet(0S, 15))
        Assert.Equal(0S, CTortalorClassGlobal.BitClear(CShort(-32768), 15))
        ' Copying True into bit 0 of 4 gives 5, and copying False into bit 0 of 5 gives 4.
        Assert.Equal(5, CTortalorClassGlobal.BitCopy(4, 0, True))
        Assert.Equal(4, CTortalorClassGlobal.BitCopy(5, 0, False))
    End Sub

    <Fact>
    Public Sub NamesAreStoredAsZeroTerminatedBytes()
        Dim ab(15) As Byte
        Dim name() As Byte = CTortalorClassGlobal.StringToByteArray("Impianto")
        Array.Copy(name, 0, ab, 4, name.Length)
        Assert.Equal("Impianto", CTortalorClassGlobal.ByteArraySZToString(ab, 4))
        Assert.Equal("", CTortalorClassGlobal.ByteArraySZToString(ab, 0))
    End Sub

End Class
