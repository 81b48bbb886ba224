''' <summary>
''' Polls a device over the serial link on each timer tick, reading fixed addresses and showing RPM,
''' three ignition angles, the map number, the GPO state and a rev-limit flag. While the form is
''' open, Form1 is disabled and its timer is stopped. Load disables Form1, each tick stops both
''' timers during its reads, and both exit paths re-enable Form1 and its timer before closing.
''' ExitButton is shared between the exit click and the tick, so a click during a read is handled
''' when the tick finishes.
''' </summary>
Public Class FormMonitor
    'Monitor
    Public ExitButton As Byte

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim line1 As String
        Dim temp As Decimal
        Dim linenum As String
        Dim iloscproba As Byte = 0

        ' Both timers are stopped so this tick cannot re-enter and Form1's polling cannot
        ' interleave with these reads.
        Timer1.Enabled = False
        Form1.Timer1.Enabled = False

Repeat1:
        ' Two reads after one AVR_SetAddress are concatenated into one string for
        ' Convert16StrToDec.
        AVR_SetAddress(0)

        ' Any comErr jumps to ComError1, which restarts the whole sequence from Repeat1.
        If comErr = comResult.ERR Then
            GoTo ComError1
        End If

        line1 = Avr_ReadData()

        If comErr = comResult.ERR Then
            GoTo ComError1
        End If
        line1 = line1 + Avr_ReadData()
        If comErr = comResult.ERR Then
            GoTo ComError1
        End If
        LabelRpm.Text = Convert16StrToDec(line1)

        AVR_SetAddress(2)

        line1 = Avr_ReadData()

        If comErr = comResult.ERR Then
            GoTo ComError1
        End If
        line1 = line1 + Avr_ReadData()
        If comErr = comResult.ERR Then
            GoTo ComError1
        End If
        ' The angle is held in tenths, so a raw 125 is shown as "12.5".
        temp = Convert16StrToDec(line1) / 10
        LabelIgnAngle1.Text = Format(temp, "0.0")

        'Ignition Map
        AVR_SetAddress(6)
        line1 = Avr_ReadData()

        If comErr = comResult.ERR Then
            GoTo ComError1
        End If
        linenum = ConvertStrToDec(line1)

        LabelIgnMap.Text = "#" & linenum

        ' The GPO 1 labels appear only when Form1's GpoType has index 1 selected.
        If Form1.GpoType.SelectedIndex = 1 Then
            LabelGpo1.Visible = True
            Label7.Visible = True
        Else
            LabelGpo1.Visible = False
            Label7.Visible = False
        End If

        'GPO 1 monitor
        'adres 9: nieuzyte
        AVR_SetAddress(10)
        line1 = Avr_ReadData()

        If comErr = comResult.ERR Then
            GoTo ComError1
        End If
        linenum = ConvertStrToDec(line1)
        ' A value other than 0 or 1 leaves the previous text in place.
        If linenum = 0 Then
            LabelGpo1.Text = "OFF"
        End If
        If linenum = 1 Then
            LabelGpo1.Text = "ON"
        End If

        AVR_SetAddress(11)
        line1 = Avr_ReadData()

        If comErr = comResult.ERR Then
            GoTo ComError1
        End If
        linenum = ConvertStrToDec(line1)
        If linenum = 0 Then
        End If
        If linenum = 1 Then
        End If

        AVR_SetAddress(13)
        line1 = Avr_ReadData()

        If comErr = comResult.ERR Then
            GoTo ComError1
        End If

        linenum = ConvertStrToDec(line1)
        If linenum = 0 Then     'REV LIMIT
            LabelRevLimit.Text = ""
        End If
        If linenum = 1 Then     'REV LIMIT
            LabelRevLimit.Text = "REV LIMIT"
        End If


        'Ignition angles channel 2
        AVR_SetAddress(17)

        line1 = Avr_ReadData()

        If comErr = comResult.ERR Then
            GoTo ComError1
        End If
        line1 = line1 + Avr_ReadData()
        If comErr = comResult.ERR Then
            GoTo ComError1
        End If
        temp = Convert16StrToDec(line1) / 10
        LabelIgnAngle2.Text = Format(temp, "0.0")

        'Ignition angles channel 3
        AVR_SetAddress(19)

        line1 = Avr_ReadData()

        If comErr = comResult.ERR Then
            GoTo ComError1
        End If
        line1 = line1 + Avr_ReadData()
        If comErr = comResult.ERR Then
            GoTo ComError1
        End If
        temp = Convert16StrToDec(line1) / 10
        LabelIgnAngle3.Text = Format(temp, "0.0")

        ' Exit was clicked while this tick had the timer disabled, so the click handler returned
        ' early and closing happens here.
        If ExitButton = 1 Then
            GoTo ComError
        End If

        ' The timer is re-armed only after a complete pass with no errors.
        Timer1.Enabled = True

        Exit Sub

ComError1:
        ' iloscproba is not reset between retries, so the tenth consecutive failure closes the
        ' form.
        iloscproba += 1
        If iloscproba >= 10 Then
            GoTo ComError
        End If
        GoTo Repeat1

ComError:
        Timer1.Enabled = False
        Form1.Enabled = True
        Form1.Timer1.Enabled = True
        Me.Close()

    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ExitButton = 1
        ' A disabled timer means a tick is mid-read, so only the flag is set and the tick closes
        ' the form.
        If Timer1.Enabled = False Then Exit Sub

        FT_Purge(ftHandle, 1)
        Timer1.Enabled = False
        Form1.Enabled = True
        Form1.Timer1.Enabled = True
        Me.Close()
    End Sub

    Private Sub FormMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag is cleared on every load so an earlier exit does not close the form right away.
        ExitButton = 0
        Form1.Enabled = False
    End Sub
End Class
