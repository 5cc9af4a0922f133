''' <summary>
''' Builds Modbus request frames for a serial link (CRC appended) or a network link (6-byte
''' header prepended), and splits received frames back into the bare response. Each request
''' method replaces the previous request and clears the last reply.
''' </summary>
Public Class CFrameModbus

    ''' <summary>
    ''' The Kind of Communication Port used: RS 232 o TCP/IP
    ''' </summary>
    ''' <remarks></remarks>
    Dim m_CommType As CommType

    ''' <summary>
    ''' Request Frame (not used for direct address)
    ''' </summary>
    ''' <remarks></remarks>
    Dim m_RequestFrame() As Byte

    ''' <summary>
    ''' Frame to send
    ''' </summary>
    ''' <remarks></remarks>
    Dim m_SendingFrame() As Byte

    ''' <summary>
    ''' Frame received
    ''' </summary>
    ''' <remarks></remarks>
    Dim m_ReceivedFrame() As Byte

    ''' <summary>
    ''' Response Frame
    ''' </summary>
    ''' <remarks></remarks>
    Dim m_ResponseFrame() As Byte

    ''' <summary>
    ''' Bytes to send
    ''' </summary>
    ''' <remarks></remarks>
    Dim m_BytesToSend As Integer

    ''' <summary>
    ''' Bytes to receive
    ''' </summary>
    ''' <remarks></remarks>
    Dim m_BytesToReceive As Integer


    Public Sub New(ByVal communicationType As CommType)
        m_CommType = communicationType

        ' Every frame starts as an empty array rather than Nothing, so the frame properties
        ' can be read before any request is built.
        ReDim m_RequestFrame(-1)
        ReDim m_SendingFrame(-1)
        ReDim m_ReceivedFrame(-1)
        ReDim m_ResponseFrame(-1)
    End Sub

    ''' <summary>
    ''' Reads a number of words starting at an address
    ''' </summary>
    ''' <param name="networkAdd">The address of the slave to interrogate</param>
    ''' <param name="Addr">The address of reading</param>
    ''' <param name="nWord">The number of words to read</param>
    ''' <remarks></remarks>
    Public Sub ReadMultipleWord(ByVal networkAdd As Short, ByVal Addr As Short, ByVal nWord As Short)

        ReDim m_RequestFrame(5)
        m_RequestFrame(0) = CTortalorClassGlobal.LoByte(networkAdd)
        ' Function code 4. The expected reply is address, function code, byte count, then two
        ' bytes per word: 10 words give 10 * 2 + 3 = 23 bytes before the link adds its own
        ' bytes.
        m_RequestFrame(1) = 4
        m_RequestFrame(2) = CTortalorClassGlobal.HiByte(Addr)
        m_RequestFrame(3) = CTortalorClassGlobal.LoByte(Addr)
        m_RequestFrame(4) = CTortalorClassGlobal.HiByte(nWord)
        m_RequestFrame(5) = CTortalorClassGlobal.LoByte(nWord)

        PrepareSendingFrame(CType(nWord * 2 + 3, Short))

    End Sub

    ''' <summary>
    ''' Reads a single word
    ''' </summary>
    ''' <param name="networkAdd">The address of the slave to interrogate</param>
    ''' <param name="Addr">The address of reading</param>
    ''' <remarks></remarks>
    Public Sub ReadWord(ByVal networkAdd As Short, ByVal Addr As Short)

        ReDim m_RequestFrame(5)
        m_RequestFrame(0) = CTortalorClassGlobal.LoByte(networkAdd)
        ' Function code 3 with the quantity fixed at one word. The reply is address, function
        ' code, byte count and one word, hence 5 bytes.
        m_RequestFrame(1) = 3
        m_RequestFrame(2) = CTortalorClassGlobal.HiByte(Addr)
        m_RequestFrame(3) = CTortalorClassGlobal.LoByte(Addr)
        m_RequestFrame(4) = 0
        m_RequestFrame(5) = 1

        PrepareSendingFrame(CType(5, Short))

    End Sub

    ''' <summary>
    ''' Writes a number of words starting at an address
    ''' </summary>
    ''' <param name="networkAdd">The address of the slave to interrogate</param>
    ''' <param name="Addr">The address of writing</param>
    ''' <param name="nWord">The number of words to write</param>
    ''' <param name="ab">The array of bytes to send</param>
    ''' <remarks></remarks>
    Public Sub WriteMultipleWord(ByVal networkAdd As Short, ByVal Addr As Short, ByVal nWord As Short, ByRef ab() As Byte)

        ' An upper bound of nWord * 2 + 6 gives 7 header bytes plus the data, so 2 words make
        ' an 11-byte request.
        ReDim m_RequestFrame(nWord * 2 + 6)
        m_RequestFrame(0) = CTortalorClassGlobal.LoByte(networkAdd)
        m_RequestFrame(1) = 16
        m_RequestFrame(2) = CTortalorClassGlobal.HiByte(Addr)
        m_RequestFrame(3) = CTortalorClassGlobal.LoByte(Addr)
        m_RequestFrame(4) = CTortalorClassGlobal.HiByte(nWord)
        m_RequestFrame(5) = CTortalorClassGlobal.LoByte(nWord)
        m_RequestFrame(6) = CTortalorClassGlobal.LoByte(nWord * 2)

        ' ab must hold at least nWord * 2 bytes, otherwise Array.Copy throws.
        Array.Copy(ab, 0, m_RequestFrame, 7, nWord * 2)

        ' The reply to function 16 echoes address, function code, start address and quantity,
        ' which is 6 bytes.
        PrepareSendingFrame(CType(6, Short))

    End Sub

    ''' <summary>
    ''' Writes a single word
    ''' </summary>
    ''' <param name="networkAdd">The address of the slave to interrogate</param>
    ''' <param name="Addr">The address of writing</param>
    ''' <param name="value">The value to write</param>
    ''' <remarks></remarks>
    Public Sub WriteWord(ByVal networkAdd As Short, ByVal Addr As Short, ByVal value As Short)

        ReDim m_RequestFrame(5)
        m_RequestFrame(0) = CTortalorClassGlobal.LoByte(networkAdd)
        m_RequestFrame(1) = 6
        m_RequestFrame(2) = CTortalorClassGlobal.HiByte(Addr)
        m_RequestFrame(3) = CTortalorClassGlobal.LoByte(Addr)
        m_RequestFrame(4) = CTortalorClassGlobal.HiByte(value)
        m_RequestFrame(5) = CTortalorClassGlobal.LoByte(value)

        ' The reply to function 6 echoes the whole 6-byte request.
        PrepareSendingFrame(CType(6, Short))

    End Sub

    ''' <summary>
    ''' Read a record file
    ''' </summary>
    ''' <param name="networkAdd"></param>
    ''' <param name="FileNum"></param>
    ''' <param name="RecNum"></param>
    ''' <param name="NumWordPerRecord"></param>
    ''' <remarks></remarks>
    Public Sub ReadRecordFile(ByVal networkAdd As Short, ByVal FileNum As Short, ByVal RecNum As Short, ByVal NumWordPerRecord As Short)

        ReDim m_RequestFrame(9)

        m_RequestFrame(0) = CTortalorClassGlobal.LoByte(networkAdd)
        m_RequestFrame(1) = 20
        ' Function 20 sub-request: byte count 7 covers reference type, file number, record
        ' number and record length (1 + 2 + 2 + 2), and the reference type is always 6.
        m_RequestFrame(2) = 7
        m_RequestFrame(3) = 6
        m_RequestFrame(4) = CTortalorClassGlobal.HiByte(FileNum)
        m_RequestFrame(5) = CTortalorClassGlobal.LoByte(FileNum)
        m_RequestFrame(6) = CTortalorClassGlobal.HiByte(RecNum)
        m_RequestFrame(7) = CTortalorClassGlobal.LoByte(RecNum)
        m_RequestFrame(8) = CTortalorClassGlobal.HiByte(NumWordPerRecord)
        m_RequestFrame(9) = CTortalorClassGlobal.LoByte(NumWordPerRecord)

        ' The reply is address, function code, data length, sub-response length and reference
        ' type, then the record words. 4 words give 5 + 8 = 13 bytes.
        PrepareSendingFrame(CType(5 + NumWordPerRecord * 2, Short))

    End Sub

    ''' <summary>
    ''' Direct RequestFrame (not a Modbus address)
    ''' </summary>
    ''' <param name="RequestFrame">The frame array to send</param>
    ''' <param name="nBytesToReceive">The number of bytes to receive with the response</param>
    ''' <remarks></remarks>
    Public Sub DirectRequestFrame(ByVal RequestFrame() As Byte, ByVal nBytesToReceive As Short)

        ReDim m_RequestFrame(RequestFrame.Length - 1)
        ' The caller's array is copied, so changing it later does not alter the frame.
        ' nBytesToReceive excludes the CRC or header, which are added below.
        System.Array.Copy(RequestFrame, m_RequestFrame, RequestFrame.Length)

        PrepareSendingFrame(nBytesToReceive)

    End Sub

    ''' <summary>
    ''' Verifica il CRC del buffer indicato. La funzione restituisce un valore <c>true</c> se il CRC calcolato
    ''' coincide con quello trasmesso, <c>false</c> in caso contrario.
    ''' </summary>
    ''' <param name="buffer">Array contenente i dati su cui calcolare il CRC.</param>
    ''' <returns>Esito del controllo.</returns>
    Public Shared Function Verifico_CRC(ByVal buffer() As Byte) As Boolean
        Dim CRC_Ricevuto As UInt16, CRC_Calcolato As UInt16, Uguali As Boolean

        ' The last two bytes are the transmitted CRC and the rest is what it covers, so this
        ' applies to serial frames only. A buffer shorter than two bytes makes the index
        ' negative and throws.
        CRC_Ricevuto = CTortalorClassGlobal.MakeUShort(buffer(buffer.Length - 2), buffer(buffer.Length - 1))

        CRC_Calcolato = Calcolo_CRC(buffer, buffer.Length - 2)

        Uguali = (CRC_Ricevuto = CRC_Calcolato)

        Return Uguali

    End Function

    ''' <summary>
    ''' Calcola il CRC secondo MODBUS en UNELCO (metodologia identica)
    ''' </summary>
    ''' <param name="buffer">Array di bytes di cui è da calcolare il CRC. Deve essere di almeno NBytes byte.</param>
    ''' <param name="NBytes">Numero dei byte su cui calcolare il CRC.</param>
    ''' <returns></returns>
    Public Shared Function Calcolo_CRC(ByVal buffer() As Byte, ByVal NBytes As Integer) As UInt16
        ' Standard Modbus CRC-16: reflected polynomial A001 (8005 bit-reversed), start value
        ' FFFF, bits consumed least significant first, no final XOR. NBytes of 0 returns FFFF,
        ' and NBytes beyond the buffer throws.
        Const CRC16 As UInt16 = &HA001US
        Dim CRC_Calcolo As UInt16, nextbyte As UInt16, nbitleggi As Integer, CRC_Calcolo_Shiftato As Boolean

        CRC_Calcolo = &HFFFFUS

        For i As Integer = 0 To NBytes - 1

            nextbyte = buffer(i)

            CRC_Calcolo = CType(CRC_Calcolo Xor nextbyte, UInt16)

            'Muoviamo un bit alla volta
            For nbitleggi = 0 To 7

                CRC_Calcolo_Shiftato = ((CRC_Calcolo And 1) = 1)

                CRC_Calcolo = CType(CRC_Calcolo >> 1, UInt16)

                If CRC_Calcolo_Shiftato Then
                    CRC_Calcolo = CType(CRC_Calcolo Xor CRC16, UInt16)
                End If

            Next

        Next

        Return CRC_Calcolo
    End Function

#Region " Private helper"

    ' The request message must be passed to the communication protocol 
    ' to be forwarded in a forging according to protocol used
    Private Sub PrepareSendingFrame(ByVal nBytesReceive As Short)

        ' Drop the previous reply so it cannot be read as the answer to the new request.
        ReDim m_ReceivedFrame(-1)
        ReDim m_ResponseFrame(-1)

        If m_CommType = CommType.Rs232 Then

            ReDim m_SendingFrame(m_RequestFrame.Length + 1)
            Dim crc As UShort = Calcolo_CRC(m_RequestFrame, m_RequestFrame.Length)
            Array.Copy(m_RequestFrame, 0, m_SendingFrame, 0, m_RequestFrame.Length)
            ' The CRC goes low byte first, the order Modbus RTU uses on the line.
            m_SendingFrame(m_SendingFrame.Length - 2) = CTortalorClassGlobal.LoByte(crc)
            m_SendingFrame(m_SendingFrame.Length - 1) = CTortalorClassGlobal.HiByte(crc)

            m_BytesToSend = m_SendingFrame.Length
            ' The reply carries its own 2-byte CRC.
            m_BytesToReceive = nBytesReceive + 2

        Else

            ' Network frame: a 6-byte header, then the request, whose address byte serves as
            ' unit identifier.
            ReDim m_SendingFrame(m_RequestFrame.Length + 5)
            m_SendingFrame(0) = 0
            ' Transaction identifier, fixed at 1 for every request.
            m_SendingFrame(1) = 1
            ' Protocol identifier 0.
            m_SendingFrame(2) = 0
            m_SendingFrame(3) = 0
            ' The length field counts the bytes after the header, i.e. the whole request. A
            ' 6-byte ReadWord request gives length 6 and a 12-byte frame.
            m_SendingFrame(4) = CTortalorClassGlobal.HiByte(m_RequestFrame.Length)
            m_SendingFrame(5) = CTortalorClassGlobal.LoByte(m_RequestFrame.Length)
            Array.Copy(m_RequestFrame, 0, m_SendingFrame, 6, m_RequestFrame.Length)

            m_BytesToSend = m_SendingFrame.Length
            ' The reply is preceded by the same 6-byte header, so ReadWord expects 5 + 6 = 11
            ' bytes.
            m_BytesToReceive = nBytesReceive + 6

        End If

    End Sub

#End Region

#Region " Properties"

    Public ReadOnly Property CommunicationType() As CommType
        Get
            Return m_CommType
        End Get
    End Property

    ''' <summary>
    ''' Arrays are returned as they are, so a caller modifying them changes this object's
    ''' frames.
    ''' </summary>
    Public ReadOnly Property RequestFrame() As Byte()
        Get
            Return m_RequestFrame
        End Get
    End Property

    Public ReadOnly Property SendingFrame() As Byte()
        Get
            Return m_SendingFrame
        End Get
    End Property

    ''' <summary>
    ''' Frame received
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>Read/Write</remarks>
    Public Property ReceivedFrame() As Byte()
        Get
            Return m_ReceivedFrame
        End Get
        Set(ByVal value() As Byte)
            ' Nothing or empty clears ReceivedFrame only. ResponseFrame keeps whatever it
            ' held, which after PrepareSendingFrame is empty.
            If value Is Nothing OrElse value.Length = 0 Then

                ReDim m_ReceivedFrame(-1)

            Else

                ' The value is copied so the caller may reuse its buffer.
                ReDim m_ReceivedFrame(value.Length - 1)
                Array.Copy(value, m_ReceivedFrame, value.Length)

                If m_CommType = CommType.Rs232 Then
                    ' Strips the trailing CRC without checking it; Verifico_CRC can be applied
                    ' to ReceivedFrame. A frame shorter than 2 bytes throws here.
                    ReDim m_ResponseFrame(value.Length - 3)
                    Array.Copy(m_ReceivedFrame, m_ResponseFrame, value.Length - 2)
                Else
                    ' Strips the 6-byte network header. A frame shorter than 6 bytes throws
                    ' here.
                    ReDim m_ResponseFrame(value.Length - 7)
                    Array.Copy(m_ReceivedFrame, 6, m_ResponseFrame, 0, value.Length - 6)
                End If

            End If
        End Set
    End Property

    Public ReadOnly Property ResponseFrame() As Byte()
        Get
            Return m_ResponseFrame
        End Get
    End Property

    Public ReadOnly Property BytesToSend() As Integer
        Get
            Return m_BytesToSend
        End Get
    End Property

    Public ReadOnly Property BytesToReceive() As Integer
        Get
            Return m_BytesToReceive
        End Get
    End Property

#End Region

End Class
