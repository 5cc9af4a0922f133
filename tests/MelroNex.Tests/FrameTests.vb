''' <summary>
''' Checks that CFrameModbus builds Modbus requests and splits replies for serial and TCP links.
''' Each test calls a request method and compares the request bytes and the expected reply length in
''' BytesToReceive. For replies it sets ReceivedFrame and reads back ResponseFrame.
''' </summary>
Public Class FrameTests

    <Fact>
    Public Sub SerialReadRequestHasCrcLowByteFirst()
        Dim f As New CFrameModbus(CommType.Rs232)
        f.ReadMultipleWord(1, &H100, 10)
        ' 01 04 01 00 00 0A and the Modbus CRC of those six bytes, low byte first.
        Assert.Equal(New Byte() {1, 4, 1, 0, 0, 10, &H71, &HF1}, f.SendingFrame)
        ' The reply holds address, function and byte count, then 20 data bytes for 10 words, then
        ' two CRC bytes.
        Assert.Equal(10 * 2 + 3 + 2, f.BytesToReceive)
        Assert.True(CFrameModbus.Verifico_CRC(f.SendingFrame))
    End Sub

    <Fact>
    Public Sub WriteAndRecordRequestsCarryTheirFields()
        Dim f As New CFrameModbus(CommType.Rs232)
        f.WriteMultipleWord(2, &H500, 2, New Byte() {&H12, &H34, &H56, &H78})
        Assert.Equal(New Byte() {2, 16, 5, 0, 0, 2, 4, &H12, &H34, &H56, &H78}, f.RequestFrame)
        Assert.Equal(6 + 2, f.BytesToReceive)
        f.ReadRecordFile(3, 1, 300, 16)
        ' Record 300 is sent high byte first as 1, 44 (256 + 44), and 16 is the record length in
        ' words.
        Assert.Equal(New Byte() {3, 20, 7, 6, 0, 1, 1, 44, 0, 16}, f.RequestFrame)
        Assert.Equal(5 + 32 + 2, f.BytesToReceive)
    End Sub

    <Fact>
    Public Sub ReceivedFrameIsSplitFromItsCrcOrHeader()
        Dim f As New CFrameModbus(CommType.Rs232)
        f.ReadWord(1, 0)
        Dim reply() As Byte = {1, 3, 2, &HAB, &HCD, 0, 0}
        Dim crc As UShort = CFrameModbus.Calcolo_CRC(reply, 5)
        reply(5) = CTortalorClassGlobal.LoByte(crc)
        reply(6) = CTortalorClassGlobal.HiByte(crc)
        f.ReceivedFrame = reply
        Assert.Equal(New Byte() {1, 3, 2, &HAB, &HCD}, f.ResponseFrame)
        Assert.True(CFrameModbus.Verifico_CRC(f.ReceivedFrame))
        reply(3) = 0
        Assert.False(CFrameModbus.Verifico_CRC(reply))

        Dim n As New CFrameModbus(CommType.TcpIp)
        n.ReadWord(1, 0)
        ' The TCP frame starts with a six-byte header whose last field, 6, counts the bytes after
        ' it, and no CRC follows.
        Assert.Equal(New Byte() {0, 1, 0, 0, 0, 6, 1, 3, 0, 0, 0, 1}, n.SendingFrame)
        n.ReceivedFrame = New Byte() {0, 1, 0, 0, 0, 5, 1, 3, 2, 0, 7}
        Assert.Equal(New Byte() {1, 3, 2, 0, 7}, n.ResponseFrame)
    End Sub

End Class
