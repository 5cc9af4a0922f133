''' <summary>
''' The link to the instruments: a serial line (RS232, or RS485 through a converter), with the
''' CRC at the end of each frame, or a network link, with a 6-byte header.
''' </summary>
Public Enum CommType
    Rs232
    TcpIp
End Enum
