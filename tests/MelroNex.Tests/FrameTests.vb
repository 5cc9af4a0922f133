Public Class FrameTests

    <Fact>
    Public Sub SerialReadRequestHasCrcLowByteFirst()
        Dim f As New CFrameModbus(CommType.Rs232)
        f.ReadMultipleWord(1, &H100, 10)
        ' 01 04 01 00 00 0A and the Modbus CRC of those six bytes, low byte first.
        Assert.Equal(New Byte() {1, 4, 1, 0, 0, 10, &H71, &HF1}, f.SendingFrame)
        Assert.Equal(10 * 2 + 3 + 2, f.BytesToReceive)
        Assert.True(CFrameModbus.Verifico_CRC(f.SendingFrame))
    End Sub

End Class
