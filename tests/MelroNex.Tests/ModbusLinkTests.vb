Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Starts the VMU stand-in as COM9 in the tests' folder: the trial VMU-M at addresses 1 and 3
''' (3 is the one the tests write to). The serial port needs LD_PRELOAD=stubs/ptyfix/libptyfix.so.
''' </summary>
Public Class VmuSimFixture
    Implements IDisposable

    ''' <summary>
    ''' Found once per process by climbing from the test binaries' folder to the first folder that
    ''' holds stubs/vmu-sim.sh.
    ''' </summary>
    Public Shared ReadOnly Root As String = FindRoot(AppDomain.CurrentDomain.BaseDirectory)

    Public Sub New()
        ' This prefix is shared by three data files, and each address is given the comma-separated
        ' mem, mis and evt files.
        Dim d As String = Path.Combine(Root, "stubs", "VmuSim", "data", "vmum.")
        Dim files As String = d & "mem," & d & "mis," & d & "evt"
        ' Starts the simulator on COM9 with a free loopback port and the same files for addresses
        ' 1 and 3; Sh fails the test if the script exits non-zero.
        Sh("start", Environment.CurrentDirectory, "COM9", FreePort.ToString, "1=" & files, "3=" & files)
    End Sub

    ''' <summary>
    ''' A TCP port of the loopback free at the time of the call.
    ''' </summary>
    Friend Shared Function FreePort() As Integer
        ' Binding to port 0 lets the operating system choose a free port, which is then read back
        ' from the local endpoint.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stops the COM9 simulator when the collection's tests are done.
        Sh("stop", Environment.CurrentDirectory, "COM9")
    End Sub

    ''' <summary>
    ''' Runs stubs/vmu-sim.sh with args and asserts that it succeeded.
    ''' </summary>
    Friend Shared Sub Sh(ParamArray args() As String)
        ' Each argument, the script path included, is wrapped in double quotes and joined with
        ' spaces into a single bash command line.
        Dim psi As New ProcessStartInfo("bash", String.Join(" ", {Path.Combine(Root, "stubs", "vmu-sim.sh")}.Concat(args).Select(Function(a) """" & a & """")))
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        Using p As Process = Process.Start(psi)
            ' Standard output is read to the end before WaitForExit, so a full pipe cannot keep
            ' the script from exiting.
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub

    Private Shared Function FindRoot(ByVal dir As String) As String
        ' Climbs one folder at a time; TrimEnd removes a trailing separator so that
        ' GetDirectoryName returns the parent and not the same folder.
        Do Until File.Exists(Path.Combine(dir, "stubs", "vmu-sim.sh"))
            dir = Path.GetDirectoryName(dir.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Return dir
    End Function
End Class

''' <summary>
''' Every test class marked with this collection shares one VmuSimFixture, so the simulator starts
''' once and these tests run one after another.
''' </summary>
<CollectionDefinition("VMU stand-in")>
Public Class VmuSimCollection
    Implements ICollectionFixture(Of VmuSimFixture)
End Class

<Collection("VMU stand-in")>
Public Class ModbusLinkTests

    Friend Shared Function Open() As CModbusConnect
        Dim c As New CModbusConnect(New CCommConfig With {.ComPort = 8, .BaudRate = 9600})
        ' Fails the calling test unless the connection opens with status OK.
        Assert.Equal(ConnectStatus.OK, c.OpenConnection())
        Return c
    End Function

    <Fact>
    Public Sub MemoryMapIsWrittenAndReadBack()
        Dim c As CModbusConnect = Open()
        ' &H80 is 128 words at &H500, filled with the pattern (i × 7) mod 256 so that a block
        ' written to the wrong place shows up in the comparison.
        Dim w As New CMemoryMap(&H500, &H80, MemoryMapReadWrite.ReadWrite)
        For i As Integer = 0 To w.MemoryMap.Length - 1
            w.MemoryMap(i) = CByte((i * 7) And &HFF)
        Next
        ' 128 words: over the Modbus limits, so both go in two requests.
        Assert.True(c.WriteMemory(3, w.Address, w.NumWord, w.MemoryMap))
        Dim r As New CMemoryMap(&H500, &H80, MemoryMapReadWrite.Read)
        ' A fresh map is used for the read, so the comparison sees only the bytes that came back
        ' from address 3.
        Assert.True(c.ReadMemory(3, r.Address, r.NumWord, r.MemoryMap))
        c.CloseConnection()
        Assert.Equal(w.MemoryMap, r.MemoryMap)
    End Sub

    <Fact>
    Public Sub RecordsOfTheDBPointersAreReadByNumber()
        Dim c As CModbusConnect = Open()
        Dim db As New CDBInfo("Gruppo 1", 1)
        Dim maps As New List(Of CMemoryMap)
        ' CDBInfo lists the maps it needs, and each is read from address 1 before GetMap decodes
        ' the file pointers.
        db.Add(maps, Nothing, MemoryMapReadWrite.Read)
        For Each m As CMemoryMap In maps
            Assert.True(c.ReadMemory(1, m.Address, m.NumWord, m.MemoryMap))
        Next
        db.GetMap()
        Dim ev As CFileInfo = db.FileInfoEvent, mis As CFileInfo = db.FileInfoData
        Assert.Equal({1S, 4S, 1S, 3S}, {ev.RecStart, ev.RecEnd, mis.RecStart, mis.RecEnd})
        ' Each buffer is RecLen words long, at two bytes per word.
        Dim e(ev.RecLen * 2 - 1) As Byte, m3(mis.RecLen * 2 - 1) As Byte
        ' Records are read by number: the last event record and the first measure record.
        Assert.True(c.ReadRecordFile(1, ev.IDFile, ev.RecEnd, ev.RecLen, e))
        Assert.True(c.ReadRecordFile(1, mis.IDFile, mis.RecStart, mis.RecLen, m3))
        c.CloseConnection()
        Dim h As New CDateTimeHeader(e)
        ' Each record starts with a date and time header, and its two strings parse back into a
        ' single Date.
        Assert.Equal(New Date(2024, 3, 22, 12, 0, 0), CDate(h.DataRecord & " " & h.TimeRecord))
        ' These are little-endian Shorts at byte offsets 8 and 12 of the event record.
        Assert.Equal({3S, 12288S}, {BitConverter.ToInt16(e, 8), BitConverter.ToInt16(e, 12)})
        Assert.Equal(New Date(2024, 3, 21).ToShortDateString, New CDateTimeHeader(m3).DataRecord)
        ' This is a little-endian Integer at byte offset 18 of the measure record.
        Assert.Equal(123456, BitConverter.ToInt32(m3, 18))
    End Sub

    <Fact>
    Public Sub SilentAddressBadCrcAndCancelEndInTheirStatus()
        Dim buf(1) As Byte
        Dim c As CModbusConnect = Open()
        ' Nothing answers at address 2, so the read ends in TimeOut.
        Assert.False(c.ReadMemory(2, &HB, 1, buf))
        Assert.Equal(eSerialError.TimeOut, c.CommunicationStatus)
        ' After CancelTxRx, the next transfer ends with KillProcess even though address 1 answers.
        c.CancelTxRx()
        Assert.False(c.ReadMemory(1, &HB, 1, buf))
        Assert.Equal(eSerialError.KillProcess, c.CommunicationStatus)
        c.CloseConnection()

        ' A line of its own (COM8), whose far end answers with a wrong CRC.
        File.Delete("COM8")
        File.Delete("COM8peer")
        Dim line As Process = Process.Start("socat", "pty,link=COM8,raw,echo=0 pty,link=COM8peer,raw,echo=0")
        Try
            ' Waits until socat has made both links; the old ones were deleted above, so only the
            ' new ones can end this wait.
            Do Until File.Exists("COM8") AndAlso File.Exists("COM8peer")
                Threading.Thread.Sleep(50)
            Loop
            ' The test plays the instrument on COM8peer, and the read timeout limits how long it
            ' waits for the request.
            Using peer As New IO.Ports.SerialPort(Path.GetFullPath("COM8peer"))
                peer.ReadTimeout = 5000
                peer.Open()
                Dim answer = Threading.Tasks.Task.Run(Sub()
                                                          ' The read request is eight bytes, six of request
                                                          ' and two of CRC; Read may return fewer, so it loops
                                                          ' until all eight have arrived.
                                                          Dim req(7) As Byte, n As Integer = 0
                                                          Do While n < 8
                                                              n += peer.Read(req, n, 8 - n)
                                                          Loop
                                                          ' Answers as address 1 with function 4 and two data
                                                          ' bytes; the test expects the two trailing zero
                                                          ' bytes to fail the CRC check.
                                                          peer.Write({1, 4, 2, 0, 1, 0, 0}, 0, 7)
                                                      End Sub)
                ' The same object reopens on port 7 at 9600 baud, which now faces the socat line.
                Assert.Equal(ConnectStatus.OK, c.OpenConnection(7, 9600))
                Assert.False(c.ReadMemory(1, &HB, 1, buf))
                Assert.Equal(eSerialError.CRCError, c.CommunicationStatus)
                c.CloseConnection()
                ' Waits for the peer task, so any exception it raised reaches the test before the
                ' port is disposed.
                answer.Wait()
            End Using
        Finally
            ' The socat process is killed and its links removed even when an assertion has failed.
            line.Kill()
            File.Delete("COM8")
            File.Delete("COM8peer")
        End Try
    End Sub
End Class

Public Class DateSearchTests

    <Fact>
    Public Sub DateSearchGivesTheKeyRangeOrThePositionBeforeIt()
        ' Positions 10 to 15 map to days(pos - 10), so the sorted list starts at position 10.
        Dim days() As Integer = {20, 21, 21, 21, 22, 25}
        Dim f As New CBinaryFind(False)
        ' The handler sets minor when the key is below the element at pos and equal when it
        ' matches; stopIt is left False.
        AddHandler f.CompareKeyWithElement,
            Sub(pos As Short, ByRef minor As Boolean, ByRef equal As Boolean, ByRef stopIt As Boolean, key As Object, obj As Object)
                minor = CInt(key) < days(pos - 10)
                equal = CInt(key) = days(pos - 10)
            End Sub
        ' Key 21 sits at positions 11, 12 and 13, so the range found is 11 to 13.
        f.StartFind(10, 15, 21, Nothing)
        Assert.Equal({11S, 13S}, {f.FirstElement, f.LastElement})
        ' 23 is not in the list, so FirstElement is Short.MinValue and NotFoundFirstElement is 14,
        ' the position of 22, the last element below the key.
        f.StartFind(10, 15, 23, Nothing)
        Assert.Equal({Short.MinValue, 14S}, {f.FirstElement, f.NotFoundFirstElement})
        ' 1 is below every element, so the position before the range is 9, one under the start.
        f.StartFind(10, 15, 1, Nothing)
        Assert.Equal({Short.MinValue, 9S}, {f.FirstElement, f.NotFoundFirstElement})
    End Sub
End Class
