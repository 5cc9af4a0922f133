Imports System.IO.Ports

''' <summary>
''' Outcome of the last request of a CModbusConnect. UARTError covers a port failure and a reply
''' that is not the one asked for (another unit or function, a Modbus exception, a wrong length).
''' </summary>
Public Enum eSerialError
    Success = 0
    TimeOut
    UARTError
    CRCError
    KillProcess
    InvalidRecord
End Enum

''' <summary>
''' Modbus RTU master on the serial port COM(ComPort + 1), 8N1 at the given baud rate. Buffers hold
''' each word low byte first; the line carries it high byte first. While it waits for a reply it
''' keeps the window responsive, so that CancelTxRx (Cancel, closing) can stop the transfer.
''' </summary>
Public Class CModbusConnect
    Private Const MAX_READ_WORD As Integer = 125
    Private Const MAX_WRITE_WORD As Integer = 123
    ''' <summary>
    ''' Time allowed for a reply to start coming, in ms, on top of its transfer time.
    ''' </summary>
    Private Const REPLY_TIMEOUT As Integer = 1000

    Private m_CommConfig As CCommConfig
    Private m_Port As SerialPort = Nothing
    Private m_Frame As New CFrameModbus(CommType.Rs232)
    Private m_Status As eSerialError = eSerialError.Success
    Private m_Cancel As Boolean = False
    Private m_TestValidRecord As Boolean = True

    Public Sub New(ByVal commConfig As CCommConfig)
        m_CommConfig = commConfig
    End Sub

    ''' <summary>
    ''' The settings given to New, the same instance: callers change it before opening.
    ''' </summary>
    Public ReadOnly Property CommConfig() As CCommConfig
        Get
            Return m_CommConfig
        End Get
    End Property

    Public ReadOnly Property CommunicationStatus() As eSerialError
        Get
            Return m_Status
        End Get
    End Property

    ''' <summary>
    ''' When True, a record whose header is no valid date fails with InvalidRecord.
    ''' </summary>
    Public Property TestValidRecord() As Boolean
        Get
            Return m_TestValidRecord
        End Get
        Set(ByVal value As Boolean)
            m_TestValidRecord = value
        End Set
    End Property

    ''' <summary>
    ''' Opening is one step (no baud-rate search), so there is no progress to report.
    ''' </summary>
    Public Sub SetOperationCallBack(ByVal OperationTotalStep As OperationTotalStepCallBack, ByVal OperationCurrentStep As OperationCurrentStepCallBack)
    End Sub

    Public Function OpenConnection() As ConnectStatus
        Return OpenConnection(m_CommConfig.ComPort, m_CommConfig.BaudRate)
    End Function

    ''' <summary>
    ''' comPort 0 is COM1. Clears an earlier CancelTxRx.
    ''' </summary>
    Public Function OpenConnection(ByVal comPort As Integer, ByVal baudRate As Integer) As ConnectStatus
        CloseConnection()
        m_Cancel = False
        m_Status = eSerialError.Success
        Try
            m_Port = New SerialPort("COM" & (comPort + 1).ToString, baudRate, Parity.None, 8, StopBits.One)
            m_Port.WriteTimeout = REPLY_TIMEOUT
            m_Port.Open()
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            m_Port = Nothing
            Return ConnectStatus.ComPortNotPresentOrBusy
        End Try
        Return ConnectStatus.OK
    End Function

    Public Sub CloseConnection()
        If m_Port Is Nothing Then Exit Sub
        Try
            m_Port.Close()
        Catch ex As IO.IOException
            Trace.WriteLine(ex.Message)
        End Try
        m_Port = Nothing
    End Sub

    ''' <summary>
    ''' Stops the request in flight; every later request fails with KillProcess until the next
    ''' OpenConnection.
    ''' </summary>
    Public Sub CancelTxRx()
        m_Cancel = True
    End Sub

    ''' <summary>
    ''' One read of the model register: True when the unit answers.
    ''' </summary>
    Public Function CommunicationTest(ByVal networkAdd As Short) As Boolean
        m_Frame.ReadWord(networkAdd, &HB)
        Return TxRx(networkAdd)
    End Function

    ''' <summary>
    ''' Reads numWord registers (function 4) into buffer, in requests of at most 125 words.
    ''' </summary>
    Public Function ReadMemory(ByVal networkAdd As Short, ByVal address As Short, ByVal numWord As Short, ByVal buffer() As Byte) As Boolean
        For first As Integer = 0 To numWord - 1 Step MAX_READ_WORD
            Dim n As Integer = Math.Min(MAX_READ_WORD, numWord - first)
            m_Frame.ReadMultipleWord(networkAdd, CShort(address + first), CShort(n))
            If Not TxRx(networkAdd) Then Return False
            If m_Frame.ResponseFrame(2) <> n * 2 Then Return Fail(eSerialError.UARTError)
            SwapWords(m_Frame.ResponseFrame, 3, buffer, first * 2, n)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Writes numWord registers from buffer (function 16), in requests of at most 123 words.
    ''' </summary>
    Public Function WriteMemory(ByVal networkAdd As Short, ByVal address As Short, ByVal numWord As Short, ByVal buffer() As Byte) As Boolean
        For first As Integer = 0 To numWord - 1 Step MAX_WRITE_WORD
            Dim n As Integer = Math.Min(MAX_WRITE_WORD, numWord - first)
            Dim ab(n * 2 - 1) As Byte
            SwapWords(buffer, first * 2, ab, 0, n)
            m_Frame.WriteMultipleWord(networkAdd, CShort(address + first), CShort(n), ab)
            If Not TxRx(networkAdd) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Reads record recNumber (recLen words) of file idFile (function 20, reference type 6).
    ''' </summary>
    Public Function ReadRecordFile(ByVal networkAdd As Short, ByVal idFile As Short, ByVal recNumber As Short, ByVal recLen As Short, ByVal buffer() As Byte) As Boolean
        m_Frame.ReadRecordFile(networkAdd, idFile, recNumber, recLen)
        If Not TxRx(networkAdd) Then Return False
        Dim r() As Byte = m_Frame.ResponseFrame
        If r(3) <> recLen * 2 + 1 OrElse r(4) <> 6 Then Return Fail(eSerialError.UARTError)
        SwapWords(r, 5, buffer, 0, recLen)
        If m_TestValidRecord AndAlso New CDateTimeHeader(buffer).DataRecord.Length = 0 Then Return Fail(eSerialError.InvalidRecord)
        Return True
    End Function

    ''' <summary>
    ''' Sends the request m_Frame holds and waits for the reply, pumping the window's messages; True
    ''' when a reply of the expected length, CRC, unit and function has come.
    ''' </summary>
    Private Function TxRx(ByVal networkAdd As Short) As Boolean
        If m_Cancel Then Return Fail(eSerialError.KillProcess)
        If m_Port Is Nothing Then Return Fail(eSerialError.UARTError)
        Dim rx(m_Frame.BytesToReceive - 1) As Byte
        Dim n As Integer = 0
        Try
            m_Port.DiscardInBuffer()
            m_Port.Write(m_Frame.SendingFrame, 0, m_Frame.BytesToSend)
            Dim limit As Long = REPLY_TIMEOUT + CLng(rx.Length) * 11000 \ m_Port.BaudRate
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do While n < rx.Length
                If m_Port.BytesToRead > 0 Then
                    n += m_Port.Read(rx, n, Math.Min(m_Port.BytesToRead, rx.Length - n))
                    ' An exception reply (function code with bit 7 set) is 5 bytes long.
                    If n >= 5 AndAlso (rx(1) And &H80) <> 0 Then ReDim Preserve rx(4) : Exit Do
                Else
                    Application.DoEvents()
                    If m_Cancel Then Return Fail(eSerialError.KillProcess)
                    If sw.ElapsedMilliseconds > limit Then Return Fail(eSerialError.TimeOut)
                    Threading.Thread.Sleep(1)
                End If
            Loop
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is TimeoutException
            Trace.WriteLine(ex.Message)
            Return Fail(eSerialError.UARTError)
        End Try
        If Not CFrameModbus.Verifico_CRC(rx) Then Return Fail(eSerialError.CRCError)
        m_Frame.ReceivedFrame = rx
        If rx(0) <> CTortalorClassGlobal.LoByte(networkAdd) OrElse rx(1) <> m_Frame.RequestFrame(1) Then Return Fail(eSerialError.UARTError)
        m_Status = eSerialError.Success
        Return True
    End Function

    Private Function Fail(ByVal err As eSerialError) As Boolean
        m_Status = err
        Return False
    End Function

    ''' <summary>
    ''' Copies n words from src to dst swapping the two bytes of each (line order to buffer order
    ''' and back).
    ''' </summary>
    Private Shared Sub SwapWords(ByVal src() As Byte, ByVal srcIndex As Integer, ByVal dst() As Byte, ByVal dstIndex As Integer, ByVal n As Integer)
        For k As Integer = 0 To n * 2 - 1 Step 2
            dst(dstIndex + k) = src(srcIndex + k + 1)
            dst(dstIndex + k + 1) = src(srcIndex + k)
        Next
    End Sub
End Class
