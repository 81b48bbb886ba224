Option Explicit On
''' <summary>
''' The conversions between values and the hex text that device_mod keeps the unit's data in, two
''' characters per byte, and the read of the unit's EEPROM into that text.
''' </summary>
Module Func_mod

    ''' <summary>
    ''' Two hex characters to their value, e.g. "FF" gives 255.
    ''' </summary>
    Public Function ConvertStrToDec(ByVal s As String) As Byte
        ConvertStrToDec = Convert.ToByte(s, 16)
    End Function

    ''' <summary>
    ''' Four hex characters to their value, the first byte high, e.g. "0BB8" gives 3000.
    ''' </summary>
    Public Function Convert16StrToDec(ByVal s As String) As UInt16
        Convert16StrToDec = Convert.ToUInt16(s, 16)
    End Function

    ''' <summary>
    ''' A value of 0 to 255 as two hex characters, the inverse of ConvertStrToDec.
    ''' </summary>
    Public Function ConvertDecToStr(ByVal v As Byte) As String
        ConvertDecToStr = v.ToString("X2")
    End Function

    ''' <summary>
    ''' A value of 0 to 65535 as four hex characters, high byte first, the inverse of
    ''' Convert16StrToDec.
    ''' </summary>
    Public Function Convert16DecToStr(ByVal v As UInt16) As String
        Convert16DecToStr = v.ToString("X4")
    End Function

    ''' <summary>
    ''' Reads count bytes of the EEPROM from address 0 and returns them as hex text. The reading
    ''' stops at the first failed exchange, with comErr set, and returns the bytes read so far.
    ''' </summary>
    Public Function ReadAllEep(ByVal count As Integer) As String
        Dim b As Byte
        Dim eepStr As String = ""

        AVR_SetAddress(0)

        If comErr = comResult.ERR Then GoTo exiting

        For i As Integer = 1 To count
            b = AVR_ReadEeprom()
            If comErr = comResult.ERR Then GoTo exiting
            eepStr = eepStr & ConvertDecToStr(b)
            Form1.ProgressBar.Value = i * 100 \ count
            Application.DoEvents()
        Next

exiting:
        ReadAllEep = eepStr
    End Function

End Module
