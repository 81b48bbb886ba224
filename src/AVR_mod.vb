Option Explicit On
' Talks to the unit through the FTDI adapter with FTDI's D2XX library (FTD2XX.DLL).
'
' The link runs at 38400 baud, 8 data bits, no parity, 1 stop bit. The program sends a command
' byte, followed by its argument bytes if it has any. The unit answers ACK (&H06) and then the
' data bytes of that command. It answers a command it cannot carry out with NAK (&H15) alone.
'
'   command        sent                      answer
'   test           "T"                       ACK
'   ident          "I"                       ACK, code high, code low, version major, minor
'   set address    "A", address high, low    ACK (NAK for an address above 1023)
'   read EEPROM    "R"                       ACK, EEPROM byte at the pointer
'   write EEPROM   "W", byte                 ACK once the byte is stored at the pointer
'   read data      "D"                       ACK, live-data byte at the pointer
'   apply          "S"                       ACK once the unit has taken the new calibration
'                                            from its EEPROM
'   command        "C", n                    ACK (NAK for an unknown n); n = 0 is the ignition
'                                            test
'
' EEPROM and live data are two separate memories of 1024 bytes each, with one address pointer.
' "R", "W" and "D" each move the pointer on by one, from 1023 back to 0.
Module AVR_mod

    Declare Function FT_Open Lib "FTD2XX.DLL" (ByVal deviceNumber As Integer, ByRef handle As IntPtr) As Integer
    Declare Function FT_Close Lib "FTD2XX.DLL" (ByVal handle As IntPtr) As Integer
    Declare Function FT_SetBaudRate Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByVal baudRate As Integer) As Integer
    Declare Function FT_SetTimeouts Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByVal readTimeout As Integer, ByVal writeTimeout As Integer) As Integer
    Declare Function FT_Purge Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByVal mask As Integer) As Integer
    Declare Function FT_Write Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByVal buffer() As Byte, ByVal bytesToWrite As Integer, ByRef bytesWritten As Integer) As Integer
    Declare Function FT_Read Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByVal buffer() As Byte, ByVal bytesToRead As Integer, ByRef bytesReturned As Integer) As Integer
    Declare Function FT_GetStatus Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByRef rxBytes As Integer, ByRef txBytes As Integer, ByRef eventStatus As Integer) As Integer

    Private Const FT_OK As Integer = 0
    ' FT_Purge mask: 1 clears the receive queue, 2 the transmit queue.
    Private Const FT_PURGE_RX_TX As Integer = 3

    Private Const AVR_BAUD_RATE As Integer = 38400
    ' Milliseconds. A read that is still short of bytes after this counts as no answer.
    Private Const AVR_TIMEOUT As Integer = 200
    Private Const AVR_LAST_ADDR As Integer = 1023
    Private Const ACK As Byte = &H6

    Private Const CMD_TEST As Byte = &H54         ' "T"
    Private Const CMD_IDENT As Byte = &H49        ' "I"
    Private Const CMD_SET_ADDRESS As Byte = &H41  ' "A"
    Private Const CMD_READ_EEPROM As Byte = &H52  ' "R"
    Private Const CMD_WRITE_EEPROM As Byte = &H57 ' "W"
    Private Const CMD_READ_DATA As Byte = &H44    ' "D"
    Private Const CMD_APPLY As Byte = &H53        ' "S"
    Private Const CMD_COMMAND As Byte = &H43      ' "C"

    Public Enum comResult
        OK = 0
        ERR = 1
    End Enum

    Public comErr As comResult
    Public ftConnectStatus As Byte
    Public avrConnectStatus As Byte
    Public ftHandle As IntPtr
    ' The three FT_GetStatus results: bytes waiting to be read, bytes waiting to be sent, events.
    Public rxSize As Integer
    Public txSize As Integer
    Public eventStatus As Integer
    ' cnt is the byte count of the last FT_Read, and rxData holds those bytes, ACK first.
    Public cnt As Integer
    Public rxData(256) As Byte
    Public counter As Integer
    Public AvrDeviceVerTxt As String = ""
    Public AvrSoftwareVer As String = ""

    ''' <summary>
    ''' A handle left open from an adapter that was lost is closed first, so the adapter can be
    ''' opened again.
    ''' </summary>
    Sub AVR_FT_Connect()
        ftConnectStatus = 0
        comErr = comResult.ERR

        If ftHandle <> IntPtr.Zero Then
            FT_Close(ftHandle)
            ftHandle = IntPtr.Zero
        End If

        If FT_Open(0, ftHandle) <> FT_OK Then
            ftHandle = IntPtr.Zero
            Exit Sub
        End If

        If (FT_SetBaudRate(ftHandle, AVR_BAUD_RATE) <> FT_OK) _
            OrElse (FT_SetTimeouts(ftHandle, AVR_TIMEOUT, AVR_TIMEOUT) <> FT_OK) _
            OrElse (FT_Purge(ftHandle, FT_PURGE_RX_TX) <> FT_OK) Then
            FT_Close(ftHandle)
            ftHandle = IntPtr.Zero
            Exit Sub
        End If

        ftConnectStatus = 1
        comErr = comResult.OK
    End Sub

    ''' <summary>
    ''' Sends one command and reads the answer into rxData: ACK at index 0, then dataCount data
    ''' bytes from index 1. comErr is OK only when all of them came and the first is ACK.
    ''' </summary>
    Private Sub AvrExchange(ByVal command() As Byte, ByVal dataCount As Integer)
        Dim written As Integer

        comErr = comResult.ERR
        cnt = 0

        If ftConnectStatus = 0 Then Exit Sub

        ' Bytes left over from an earlier exchange that timed out would be taken as this answer.
        If FT_Purge(ftHandle, FT_PURGE_RX_TX) <> FT_OK Then Exit Sub

        If FT_Write(ftHandle, command, command.Length, written) <> FT_OK Then Exit Sub
        If written <> command.Length Then Exit Sub

        If FT_Read(ftHandle, rxData, 1 + dataCount, cnt) <> FT_OK Then Exit Sub
        If cnt <> 1 + dataCount Then Exit Sub
        If rxData(0) <> ACK Then Exit Sub

        comErr = comResult.OK
    End Sub

    Sub AVR_TestCom()
        AvrExchange(New Byte() {CMD_TEST}, 0)
    End Sub

    ''' <summary>
    ''' The two strings are changed only when the unit answers.
    ''' </summary>
    Sub AVR_ReadDeviceIdent()
        AvrExchange(New Byte() {CMD_IDENT}, 4)
        If comErr = comResult.ERR Then Exit Sub

        AvrDeviceVerTxt = GetDeviceName(CUInt(rxData(1) * 256 + rxData(2)))
        ' For example, major 1 and minor 3 give "1.3".
        AvrSoftwareVer = CStr(rxData(3)) & "." & CStr(rxData(4))
    End Sub

    Sub AVR_SetAddress(ByVal address As Integer)
        If (address < 0) Or (address > AVR_LAST_ADDR) Then
            comErr = comResult.ERR
            Exit Sub
        End If

        AvrExchange(New Byte() {CMD_SET_ADDRESS, CByte(address \ 256), CByte(address And &HFF)}, 0)
    End Sub

    ''' <summary>
    ''' Returns 0 when the unit does not answer.
    ''' </summary>
    Function AVR_ReadEeprom() As Byte
        AVR_ReadEeprom = 0

        AvrExchange(New Byte() {CMD_READ_EEPROM}, 1)
        If comErr = comResult.ERR Then Exit Function

        AVR_ReadEeprom = rxData(1)
    End Function

    Sub AVR_WriteEeprom(ByVal b As Byte)
        AvrExchange(New Byte() {CMD_WRITE_EEPROM, b}, 0)
    End Sub

    ''' <summary>
    ''' Returns the byte as two hex characters, for example "0A", or "" when the unit does not
    ''' answer.
    ''' </summary>
    Function Avr_ReadData() As String
        Avr_ReadData = ""

        AvrExchange(New Byte() {CMD_READ_DATA}, 1)
        If comErr = comResult.ERR Then Exit Function

        Avr_ReadData = ConvertDecToStr(rxData(1))
    End Function

    Sub AVR_ApplyNewSettings()
        AvrExchange(New Byte() {CMD_APPLY}, 0)
    End Sub

    Sub AVR_SendCommand(ByVal n As Byte)
        AvrExchange(New Byte() {CMD_COMMAND, n}, 0)
    End Sub

End Module
