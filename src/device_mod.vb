' Maps the device's EEPROM byte layout onto the calibration controls of Form1 and back again.
' ShowCalibration reads a string in which each EEPROM byte takes two characters and fills the form
' from it. CollectCalibration walks the form in the same address order and builds a string in the
' same encoding, starting with the 16-byte description. ReadDescriptionFromAvr reads the
' description straight from the device through the AVR calls and checks the shared comErr flag
' after each one. GetDeviceName turns a device code into its display name.
Option Explicit On
Module device_mod

    Public Const DEVICE_NAME As String = "PDCIS-32T"

    Public Const DEVICE_CODE As Short = &H1B2

    ''' <summary>
    ''' Byte offsets in the device EEPROM. Each constant is the previous one plus that field's
    ''' width. The six ignition curves of 20 two-byte entries fill bytes 22 to 261, and
    ''' IGN_CURVE_STEP of 40 moves from one curve to the next.
    ''' </summary>
    Public Const DESCRIPTION_ADDR As Short = &H0
    Public Const STATIC_ANGLE_ADDR As Short = 16
    Public Const REV_LIMIT_ADDR As Short = 18
    Public Const DELAY_COMP_ADDR As Short = 20
    Public Const SELECTED_IGN_MAP_ADDR As Short = 21
    Public Const IGN_MAP_ADDR As Short = 22
    Public Const IGN_CURVE_STEP As Short = 40
    Public Const IGN_RPM_1_ADDR As Short = 262
    Public Const IGN_RPM_2_ADDR As Short = 302
    Public Const IGN_MAP_SW_ADDR As Short = 342
    Public Const GPO_INVERT_ADDR As Short = 343
    Public Const GPO_RPM_ADDR As Short = 344
    Public Const GPO_TYPE_ADDR As Short = 348

    ''' <summary>
    ''' One past the last used byte: GPO_TYPE_ADDR is the final single-byte field, so this is 349.
    ''' </summary>
    Public Const LAST_AVR_ADDR As Short = GPO_TYPE_ADDR + 1

    ''' <summary>
    ''' A Visual Basic array bound is the highest index, so this holds 2049 bytes, indexed 0 to
    ''' 2048.
    ''' </summary>
    Public dataArray(2048) As Byte
    Public avrEepDataString As String
    Public avrDataString As String
    Public dataArraySize As UInteger

    Public Function ReadDescriptionFromAvr() As String
        Dim b As Byte
        Dim i As Byte
        Dim descStr As String = ""

        ' The address is set once, before the loop, and the loop then calls AVR_ReadEeprom sixteen
        ' times without setting it again.
        AVR_SetAddress(DESCRIPTION_ADDR)

        ' comErr is shared state updated by the AVR calls. On error the function returns the
        ' characters read so far, which is empty if setting the address failed.
        If comErr = comResult.ERR Then GoTo exiting

        For i = 0 To 15
            b = AVR_ReadEeprom()
            If comErr = comResult.ERR Then GoTo exiting
            descStr = descStr & Chr(b)
        Next

exiting:
        ReadDescriptionFromAvr = descStr
    End Function

    Sub ShowCalibration(ByVal dataString As String)
        Try
            With Form1
                ' Each byte takes two characters, so a field at byte address A starts at character
                ' A*2, and a two-byte field spans four characters. The static angle at byte 16 is
                ' read from characters 32 to 35. Its stored value is ten times the shown one, so
                ' 125 displays as 12.5.
                .StaticAngle.Text = Convert16StrToDec(dataString.Substring(STATIC_ANGLE_ADDR * 2, 4)) / 10
                .RevLimit.Text = Convert16StrToDec(dataString.Substring(REV_LIMIT_ADDR * 2, 4))
                .DelayComp.Text = ConvertStrToDec(dataString.Substring(DELAY_COMP_ADDR * 2, 2))
                .IgnitionMap.Text = ConvertStrToDec(dataString.Substring(SELECTED_IGN_MAP_ADDR * 2, 2))

                Dim inp_ctrl As ClassDrawIgnMap

                inp_ctrl = .Ign1AngleCh1
                For i As Byte = 0 To 19
                    ' Curve entries are two bytes apart, so entry i of this first curve sits at
                    ' byte 22 + 2i. For i = 19 that is byte 60, read from character 120.
                    DirectCast(inp_ctrl.Angle(i + 1), NumericUpDown).Value = Convert16StrToDec(dataString.Substring((IGN_MAP_ADDR + i * 2) * 2, 4)) / 10
                Next

                inp_ctrl = .Ign1AngleCh2
                For i As Byte = 0 To 19
                    DirectCast(inp_ctrl.Angle(i + 1), NumericUpDown).Value = Convert16StrToDec(dataString.Substring((IGN_MAP_ADDR + IGN_CURVE_STEP + i * 2) * 2, 4)) / 10
                Next

                inp_ctrl = .Ign1AngleCh3
                For i As Byte = 0 To 19
                    ' The third curve starts 80 bytes past IGN_MAP_ADDR. Entry i = 5 lands at byte
                    ' 22 + 80 + 10 = 112, which is character 224.
                    DirectCast(inp_ctrl.Angle(i + 1), NumericUpDown).Value = Convert16StrToDec(dataString.Substring((IGN_MAP_ADDR + IGN_CURVE_STEP * 2 + i * 2) * 2, 4)) / 10
                Next

                inp_ctrl = .Ign2AngleCh1
                For i As Byte = 0 To 19
                    DirectCast(inp_ctrl.Angle(i + 1), NumericUpDown).Value = Convert16StrToDec(dataString.Substring((IGN_MAP_ADDR + IGN_CURVE_STEP * 3 + i * 2) * 2, 4)) / 10
                Next

                inp_ctrl = .Ign2AngleCh2
                For i As Byte = 0 To 19
                    DirectCast(inp_ctrl.Angle(i + 1), NumericUpDown).Value = Convert16StrToDec(dataString.Substring((IGN_MAP_ADDR + IGN_CURVE_STEP * 4 + i * 2) * 2, 4)) / 10
                Next

                inp_ctrl = .Ign2AngleCh3
                For i As Byte = 0 To 19
                    DirectCast(inp_ctrl.Angle(i + 1), NumericUpDown).Value = Convert16StrToDec(dataString.Substring((IGN_MAP_ADDR + IGN_CURVE_STEP * 5 + i * 2) * 2, 4)) / 10
                Next

                inp_ctrl = .Ign1Rpm
                For i As Byte = 0 To 19
                    ' RPM breakpoints are stored unscaled, unlike the angles, so no division by 10
                    ' is applied.
                    DirectCast(inp_ctrl.Rpm(i + 1), NumericUpDown).Value = Convert16StrToDec(dataString.Substring((IGN_RPM_1_ADDR + i * 2) * 2, 4))
                Next

                inp_ctrl = .Ign2Rpm
                For i As Byte = 0 To 19
                    DirectCast(inp_ctrl.Rpm(i + 1), NumericUpDown).Value = Convert16StrToDec(dataString.Substring((IGN_RPM_2_ADDR + i * 2) * 2, 4))
                Next

                .MapSwitch.Checked = ConvertStrToDec(dataString.Substring(IGN_MAP_SW_ADDR * 2, 2))
                .GpoInvert.Checked = ConvertStrToDec(dataString.Substring(GPO_INVERT_ADDR * 2, 2))

                .GpoRpm1.Value = Convert16StrToDec(dataString.Substring(GPO_RPM_ADDR * 2, 4))
                ' The second GPO RPM value sits two bytes after the first, at byte 346, so it is
                ' read from character 692.
                .GpoRpm2.Value = Convert16StrToDec(dataString.Substring((GPO_RPM_ADDR + 2) * 2, 4))
                .GpoType.SelectedIndex = ConvertStrToDec(dataString.Substring(GPO_TYPE_ADDR * 2, 2))
            End With
        Catch
            ' Any failure in the block ends up here, such as a string too short for a Substring
            ' call or a value outside a NumericUpDown's Minimum or Maximum. Controls set before
            ' the failing one keep their new values.
            MsgBox("Some data points exceed limits.", MsgBoxStyle.OkOnly, "Error!")
        End Try
    End Sub

    Function CollectCalibration() As String
        Dim outStr As String = ""
        With Form1
            Dim tmpStr As String = .LabelDescription.Text
            ' The description is padded with spaces to exactly 16 characters. A longer one is cut,
            ' because only its first 16 characters are encoded below.
            If tmpStr.Length < 16 Then
                Dim j As Byte
                For j = tmpStr.Length To 15 Step 1
                    tmpStr = tmpStr & " "
                Next
            End If
            For i As Byte = 0 To 15 Step 1
                ' Each character becomes one byte from its Asc code, matching the 16 bytes at
                ' DESCRIPTION_ADDR.
                Dim tmpAsc As Integer = Asc(tmpStr.Substring(i, 1))
                outStr = outStr & ConvertDecToStr(tmpAsc)
            Next

            ' Fields are appended in EEPROM address order, so each lands at the offset
            ' ShowCalibration reads. The angle is multiplied by 10 to undo its display scaling, so
            ' 12.5 becomes 125.
            outStr = outStr & Convert16DecToStr(.StaticAngle.Value * 10)
            outStr = outStr & Convert16DecToStr(.RevLimit.Value)
            outStr = outStr & ConvertDecToStr(.DelayComp.Value)
            outStr = outStr & ConvertDecToStr(.IgnitionMap.Value)

            Dim inp_ctrl As ClassDrawIgnMap
            Dim tmp_ctrl As NumericUpDown

            inp_ctrl = .Ign1AngleCh1
            For i As Byte = 0 To 19
                tmp_ctrl = inp_ctrl.Angle(i + 1)
                ' Each curve adds 20 two-byte entries, the 40 bytes that IGN_CURVE_STEP expects
                ' between curves.
                outStr = outStr & Convert16DecToStr(tmp_ctrl.Value * 10)
            Next

            inp_ctrl = .Ign1AngleCh2
            For i As Byte = 0 To 19
                tmp_ctrl = inp_ctrl.Angle(i + 1)
                outStr = outStr & Convert16DecToStr(tmp_ctrl.Value * 10)
            Next

            inp_ctrl = .Ign1AngleCh3
            For i As Byte = 0 To 19
                tmp_ctrl = inp_ctrl.Angle(i + 1)
                outStr = outStr & Convert16DecToStr(tmp_ctrl.Value * 10)
            Next

            inp_ctrl = .Ign2AngleCh1
            For i As Byte = 0 To 19
                tmp_ctrl = inp_ctrl.Angle(i + 1)
                outStr = outStr & Convert16DecToStr(tmp_ctrl.Value * 10)
            Next

            inp_ctrl = .Ign2AngleCh2
            For i As Byte = 0 To 19
                tmp_ctrl = inp_ctrl.Angle(i + 1)
                outStr = outStr & Convert16DecToStr(tmp_ctrl.Value * 10)
            Next

            inp_ctrl = .Ign2AngleCh3
            For i As Byte = 0 To 19
                tmp_ctrl = inp_ctrl.Angle(i + 1)
                outStr = outStr & Convert16DecToStr(tmp_ctrl.Value * 10)
            Next

            inp_ctrl = .Ign1Rpm
            For i As Byte = 0 To 19
                tmp_ctrl = inp_ctrl.Rpm(i + 1)
                outStr = outStr & Convert16DecToStr(tmp_ctrl.Value)
            Next

            inp_ctrl = .Ign2Rpm
            For i As Byte = 0 To 19
                tmp_ctrl = inp_ctrl.Rpm(i + 1)
                outStr = outStr & Convert16DecToStr(tmp_ctrl.Value)
            Next

            ' CInt(True) is -1 in Visual Basic, so And &H1 turns a checked box into 1 and an
            ' unchecked one into 0.
            outStr = outStr & ConvertDecToStr(CInt(.MapSwitch.Checked) And &H1)
            outStr = outStr & ConvertDecToStr(CInt(.GpoInvert.Checked) And &H1)

            outStr = outStr & Convert16DecToStr(.GpoRpm1.Value)
            outStr = outStr & Convert16DecToStr(.GpoRpm2.Value)
            outStr = outStr & ConvertDecToStr(.GpoType.SelectedIndex)

        End With
        CollectCalibration = outStr
    End Function

    ''' <summary>
    ''' Only DEVICE_CODE maps to DEVICE_NAME. Every other code returns the placeholder "****".
    ''' </summary>
    Function GetDeviceName(ByVal Device As UInteger) As String
        Select Case Device
            Case DEVICE_CODE
                GetDeviceName = DEVICE_NAME
                Exit Function
            Case Else
                GetDeviceName = "****"
                Exit Function
        End Select
    End Function


End Module
