''' <summary>
''' Reads the instrument information block from address 1 of the simulator and checks how it is
''' decoded. CInstrInfo.Add lists the maps to read, and CModbusConnect.ReadMemory fills each one.
''' GetMap then turns them into the model, firmware version, password and group data.
''' </summary>
<Collection("VMU stand-in")>
Public Class InstrInfoLinkTests

    <Fact>
    Public Sub InstrumentInfoBlockIsReadAndDecoded()
        Dim c As CModbusConnect = ModbusLinkTests.Open()
        Dim info As New CInstrInfo(1)
        Dim maps As New List(Of CMemoryMap)
        info.Add(maps, Nothing, MemoryMapReadWrite.Read)
        For Each m As CMemoryMap In maps
            Assert.True(c.ReadMemory(1, m.Address, m.NumWord, m.MemoryMap))
        Next
        c.CloseConnection()
        info.GetMap()
        Assert.Equal(CShort(CInstrBaseInfo.VMUM_Type.VMUm), info.InstrModel)
        Assert.Equal(&H410CS, info.FWVersion)
        Assert.Equal(0S, info.PasswordSetupCfg)
        Assert.Equal({2S, 5S, 3S, 4S, 0S}, Enumerable.Range(0, 5).Select(Function(i) info.GruppoMaster(i)))
        Assert.True(info.GruppoMaster.RealModule(2))
        Assert.Equal("Impianto Prova", info.GruppoMaster.NomeImpianto)
        Assert.Equal("Gruppo 1", info.GruppoMaster.NomeGruppo)
    End Sub
End Class
