' Main window of a configuration tool for a device reached over a USB link (queried with
' FT_GetStatus) through AVR command routines. It lays out two ignition maps, each with one rpm row
' and three angle rows, and lets the user edit, copy, save, load, print, read and program those
' values. Calibration data moves as one text string: device_mod.CollectCalibration builds it from
' the controls for saving or programming, and device_mod.ShowCalibration loads a string from a
' file or from the device back into them. A timer polls the link on every tick, keeps
' ftConnectStatus and avrConnectStatus up to date, and enables Read and Program only when the
' reported device name equals DEVICE_NAME. Program and Read stop that timer and lock the menus
' while they run, then restore both.
Imports System.Math
Imports System.IO.Ports
Imports System
Imports System.Collections.Generic
Imports OfficeOpenXml

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows of map editors for the two ignition maps, one rpm row and three angle rows per map.
    ''' Form1_Load creates them, MapControlMod uses them for increment, decrement and copy, and the
    ''' RPM checks read their Rpm values.
    ''' </summary>
    Friend Ign1Rpm As ClassDrawIgnMap
    Friend Ign1AngleCh1 As ClassDrawIgnMap
    Friend Ign1AngleCh2 As ClassDrawIgnMap
    Friend Ign1AngleCh3 As ClassDrawIgnMap
    Friend Ign2Rpm As ClassDrawIgnMap
    Friend Ign2AngleCh1 As ClassDrawIgnMap
    Friend Ign2AngleCh2 As ClassDrawIgnMap
    Friend Ign2AngleCh3 As ClassDrawIgnMap
    ''' <summary>
    ''' Declared WithEvents so that printDocument1_PrintPage is attached through its Handles clause.
    ''' </summary>
    Private WithEvents printDocument1 As New Printing.PrintDocument
    ''' <summary>
    ''' Holds the margins that printExecute copies into the print job. initPageSetupDialog gives it
    ''' settings at construction, so those margins exist before Page Setup is ever opened.
    ''' </summary>
    Dim pageSetupDialog1 As New PageSetupDialog()
    ''' <summary>
    ''' Path of the last file saved or opened. Its file-name part is shown in LabelFileName, which a
    ''' successful device read clears.
    ''' </summary>
    Dim strFilename As String = ""

    ''' <summary>
    ''' Sets the shared receive state before InitializeComponent builds the controls. New Byte(256)
    ''' gives 257 elements, indexes 0 through 256.
    ''' </summary>
    Public Sub New()
        cnt = 0
        rxData = New Byte(256) {}
        InitializeComponent()
        initPageSetupDialog()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Px, Py As Integer
        Dim label As New ClassDrawIgnMap

        ' Px and Py place the first rpm field. The angle rows sit 20, 38 and 56 pixels below it,
        ' and the point labels sit 18 pixels above and 3 to the left.
        Px = 38
        Py = 60

        label.DrawPointLabel(Me.GroupBoxIgnMap1, Px - 3, Py - 18, NrOfControls)

        Ign1Rpm = MapControlMod.CreateMapLine("rpm", Me.GroupBoxIgnMap1, Px, Py, NrOfControls)
        Ign1AngleCh1 = MapControlMod.CreateMapLine("angle", Me.GroupBoxIgnMap1, Px, Py + 18 + 2, NrOfControls)
        Ign1AngleCh2 = MapControlMod.CreateMapLine("angle", Me.GroupBoxIgnMap1, Px, Py + 36 + 2, NrOfControls)
        Ign1AngleCh3 = MapControlMod.CreateMapLine("angle", Me.GroupBoxIgnMap1, Px, Py + 54 + 2, NrOfControls)

        label.DrawPointLabel(Me.GroupBoxIgnMap2, Px - 3, Py - 18, NrOfControls)

        Ign2Rpm = MapControlMod.CreateMapLine("rpm", Me.GroupBoxIgnMap2, Px, Py, NrOfControls)
        Ign2AngleCh1 = MapControlMod.CreateMapLine("angle", Me.GroupBoxIgnMap2, Px, Py + 18 + 2, NrOfControls)
        Ign2AngleCh2 = MapControlMod.CreateMapLine("angle", Me.GroupBoxIgnMap2, Px, Py + 36 + 2, NrOfControls)
        Ign2AngleCh3 = MapControlMod.CreateMapLine("angle", Me.GroupBoxIgnMap2, Px, Py + 54 + 2, NrOfControls)

        ' Choosing the first GPO type raises GpoType_SelectedIndexChanged, which disables
        ' PanelPJ2.
        Me.GpoType.SelectedIndex = 0

        ' The chart is set up and drawn only after all map rows exist.
        ChartMod.ChartInit()
        ChartMod.DrawChart()

        ' Only controls placed directly on the form get this click handler. Controls inside group
        ' boxes or tabs belong to those containers and are not in Me.Controls.
        For Each ctrl As Control In Me.Controls
            AddHandler ctrl.MouseClick, AddressOf ClickHandler
        Next

    End Sub

    ''' <summary>
    ''' Saves as text in the form DEVICE_NAME;softwareVersion:calibration, which
    ''' OpenToolStripMenuItem_Click parses back. Both RPM rows must pass the strictly-increasing
    ''' check first, or nothing is written.
    ''' </summary>
    Private Sub SaveToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem1.Click

        Dim rd_text As String

        If ControlRpmPointsMap1() = 1 Then
            MsgBox("Check RPM points in ignition map #1!", MsgBoxStyle.OkOnly, "Error!")
            Exit Sub
        End If

        If ControlRpmPointsMap2() = 1 Then
            MsgBox("Check RPM points in ignition map #2!", MsgBoxStyle.OkOnly, "Error!")
            Exit Sub
        End If

        ' The ';' ends the device name and the ':' ends the version text. The loader splits the
        ' text at the first of each.
        rd_text = DEVICE_NAME + ";" + Me.LabelSoftwareVer.Text + ":"
        rd_text += device_mod.CollectCalibration()

        If rd_text = Nothing Then
            MsgBox("Nothing to save!", MsgBoxStyle.OkOnly, "Error!")
            Exit Sub
        End If

        ' OverwritePrompt asks before replacing an existing file. RestoreDirectory puts the
        ' working directory back after the dialog closes.
        With Me.SaveFileDialog1
            .DefaultExt = "zee"
            .FileName = "*.zee"
            .Filter = "*.zee|*.zee"
            .FilterIndex = 1
            .InitialDirectory = ""
            .OverwritePrompt = True
            .Title = "Save .zee File"
            .RestoreDirectory = True
        End With

        If Me.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strFilename = Me.SaveFileDialog1.FileName
            LabelFileName.Text = IO.Path.GetFileName(strFilename)
            ' False as the second argument overwrites the file rather than appending to it.
            Dim sWriter As New IO.StreamWriter(strFilename, False)
            sWriter.Write(rd_text)
            sWriter.Close()
            sWriter = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Loads a .zee file. The text before the first ';' is the device name, and the file is refused
    ''' unless that name equals DEVICE_NAME. Everything up to and including the first ':' is then
    ''' dropped, and the rest goes to ShowCalibration. The version text between the two is not
    ''' checked. For "NAME;V1:0A1B", the name is "NAME" and "0A1B" is shown.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        Dim wr_text As String = ""
        Dim ii As UInt32
        Dim ReadDeviceName As String
        Me.OpenFileDialog1.FileName = "*.zee"

        With Me.OpenFileDialog1
            .Filter = "*.zee|*.zee"
            .FilterIndex = 1
            .InitialDirectory = ""
            .Title = "Open .zee File"
            .RestoreDirectory = True
        End With

        If Me.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strFilename = Me.OpenFileDialog1.FileName
            LabelFileName.Text = IO.Path.GetFileName(strFilename)
            Dim sRead As New IO.StreamReader(strFilename)
            wr_text = sRead.ReadToEnd()
            sRead.Close()
            sRead = Nothing
        End If

        ' A cancelled dialog leaves wr_text empty, which ends the handler here.
        If wr_text.Length = 0 Then
            Exit Sub
        End If

        ' If the scan runs past the end, Substring throws. A file without ';' therefore lands in
        ' the Catch and is reported as incompatible.
        Try
            ii = 0
            While wr_text.Substring(ii, 1) <> ";"
                ii += 1
            End While
        Catch
            MsgBox("Incompatible data!", MsgBoxStyle.OkOnly, "Error!")
            Exit Sub
        End Try

        ReadDeviceName = wr_text.Substring(0, ii)

        If ReadDeviceName <> DEVICE_NAME Then
            MsgBox("Incompatible data!", MsgBoxStyle.OkOnly, "Error!")
            Exit Sub
        End If

        ' The ':' search restarts from the beginning, so it finds the first ':' in the whole text,
        ' not the first ':' after the ';'.
        ii = 0

        Try
            While Not (wr_text.Substring(ii, 1) = ":")
                ii += 1
            End While
        Catch
            MsgBox("Incompatible data!", MsgBoxStyle.OkOnly, "Error!")
            Exit Sub
        End Try

        ' Keeps everything after the ':'. If ':' is the last character, the result is an empty
        ' string.
        wr_text = wr_text.Substring(ii + 1, wr_text.Length - (ii + 1))
        device_mod.ShowCalibration(wr_text)

    End Sub

    ''' <summary>
    ''' Writes the calibration to the device EEPROM one byte at a time. It then reads the EEPROM
    ''' back and applies the settings only if the read-back text equals what was sent. The timer
    ''' stays stopped throughout, because Application.DoEvents inside the loop would otherwise let
    ''' Timer1_Tick run its link test between writes.
    ''' </summary>
    Private Sub ButtonProgram_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonProgram.Click

        Dim writeByteAddress As UInt32
        Dim verify As Byte
        Dim tmpData As UInt32
        Dim s_text As String = ""
        Dim eepromdata(256 * 8) As Byte

        ' With no open link, control jumps straight to restoring the progress bar and timer, and
        ' the status labels stay untouched.
        If (ftConnectStatus = 0) Then
            GoTo programExit
        End If

        LabelRead.Text = "---"
        LabelRead.BackColor = Color.Gainsboro
        Me.Timer1.Enabled = False

        Me.EnableAllFunctions(False)
        ProgressBar.Value = 0
        ProgressBar.Visible = True

        verify = 0

        ' The calibration string encodes one byte per two characters.
        s_text = device_mod.CollectCalibration()

        ' After the loop, tmpData is one past the last index, so it equals the byte count. For an
        ' 8-character string, the loop fills indexes 0 to 3 and leaves tmpData at 4, which the
        ' write loop then uses as its end.
        For tmpData = 0 To CUInt(s_text.Length / 2 - 1)
            eepromdata(tmpData) = Func_mod.ConvertStrToDec(s_text.Substring(tmpData * 2, 2))
        Next

        LabelProgram.BackColor = Color.Khaki
        LabelProgram.Text = "programming"
        Application.DoEvents()

        ' The address is set only here and after a failed write. Each successful AVR_WriteEeprom
        ' is therefore followed by the next byte without a new address.
        Call AVR_SetAddress(0)

        writeByteAddress = 0

        While (writeByteAddress < tmpData)

            Call AVR_WriteEeprom(eepromdata(writeByteAddress))

            If comErr = comResult.OK Then
                writeByteAddress += 1
                verify = 0
            Else

                ' verify counts consecutive failures on one byte and is reset by each success. The
                ' third failure in a row ends the loop with comErr set to ERR.
                Call AVR_SetAddress(writeByteAddress)
                verify += 1

                If verify = 3 Then
                    comErr = comResult.ERR
                    Exit While
                End If

            End If

            ' Percentage of bytes written: after 2 of 4 bytes, 2 / 4 * 100 = 50.
            ProgressBar.Value = writeByteAddress / tmpData * 100
            Application.DoEvents()

        End While

        If comErr = comResult.ERR Then
            GoTo programResult
        End If

        LabelProgram.BackColor = Color.Gold
        LabelProgram.Text = "verifying"
        Application.DoEvents()

        ' The read-back must equal s_text character for character. Any difference, including in
        ' length, marks the run as failed, and AVR_ApplyNewSettings is not called.
        If s_text = Func_mod.ReadAllEep(LAST_AVR_ADDR) Then
            Call AVR_ApplyNewSettings()
        Else
            comErr = comResult.ERR
        End If

' Reached both when the write loop gives up and after verification. The label shows the final
' comErr.
programResult:

        If comErr = comResult.OK Then
            LabelProgram.BackColor = Color.LightGreen
            LabelProgram.Text = "ok"
        End If

        If comErr = comResult.ERR Then
            LabelProgram.BackColor = Color.Salmon
            LabelProgram.Text = "error"
        End If

        ' This re-enables Read and Program for any device. The next Timer1_Tick disables them
        ' again if the device name does not match.
        Me.EnableAllFunctions(True)

' Both normal and early exits restart the timer here.
programExit:

        ProgressBar.Visible = False
        Me.Timer1.Enabled = True

    End Sub 'end of ButtonProgram_Click

    ''' <summary>
    ''' Reads the EEPROM twice and treats any difference between the two reads as a failure, then
    ''' loads the first read into the controls.
    ''' </summary>
    Private Sub ButtonRead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRead.Click

        Dim sV As String = ""

        If (ftConnectStatus = 0) Then
            GoTo readExit
        End If

        LabelProgram.Text = "---"
        LabelProgram.BackColor = Color.Gainsboro
        Me.Timer1.Enabled = False

        Me.EnableAllFunctions(False)
        ProgressBar.Value = 0
        ProgressBar.Visible = True

        LabelRead.BackColor = Color.Khaki
        LabelRead.Text = "reading"
        Application.DoEvents()

        sV = Func_mod.ReadAllEep(LAST_AVR_ADDR)

        If comErr = comResult.ERR Then
            GoTo ftreaderror
        End If

        LabelRead.BackColor = Color.Gold
        LabelRead.Text = "verifying"
        Application.DoEvents()

        If Not sV = Func_mod.ReadAllEep(LAST_AVR_ADDR) Then
            comErr = comResult.ERR
        End If

        If comErr = comResult.ERR Then
            GoTo ftreaderror
        End If

        ' LabelFileName is cleared because the shown values now come from the device, not from a
        ' file.
        LabelDescription.Text = device_mod.ReadDescriptionFromAvr()
        LabelRead.BackColor = Color.LightGreen
        LabelRead.Text = "ok"

        LabelFileName.Text = ""

        GoTo readOK

ftreaderror:

        If comErr = comResult.ERR Then
            LabelRead.BackColor = Color.Salmon
            LabelRead.Text = "error"
        End If

' The error path also falls through to here, so ShowCalibration receives sV even after a failed
' read.
readOK:

        device_mod.ShowCalibration(sV)
        Me.EnableAllFunctions(True)

readExit:

        ProgressBar.Visible = False
        Me.Timer1.Enabled = True

    End Sub 'end of ButtonRead_Click

    ''' <summary>
    ''' Runs the connection state machine on every tick. When ftConnectStatus is 0 there is no open
    ''' link, so it tries AVR_FT_Connect. Otherwise, a non-zero FT_GetStatus result marks both the
    ''' link and the device as lost. While the link is open and no device is known, AVR_TestCom and
    ''' AVR_ReadDeviceIdent must both succeed before avrConnectStatus becomes 1. A final AVR_TestCom
    ''' runs on each tick that gets past those steps and sets avrConnectStatus from its result. The
    ''' labels and buttons are then refreshed from the two flags.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' counter advances while either result label is coloured. At 10 ticks both labels reset to
        ' the neutral "---" state, so a result stays visible for ten timer intervals.
        If (LabelRead.BackColor <> Color.Gainsboro) Or (LabelProgram.BackColor <> Color.Gainsboro) Then
            counter += 1
        End If

        If counter >= 10 Then
            LabelRead.Text = "---"
            LabelRead.BackColor = Color.Gainsboro
            LabelProgram.Text = "---"
            LabelProgram.BackColor = Color.Gainsboro
            counter = 0
        End If

        If ftConnectStatus = 0 Then

            Call AVR_FT_Connect()

            If comErr = comResult.ERR Then
                GoTo updateStatus
            End If

        Else

            If (FT_GetStatus(ftHandle, rxSize, txSize, eventStatus) <> 0) Then
                ftConnectStatus = 0
                avrConnectStatus = 0
                GoTo updateStatus
            End If

        End If

        ' Identification runs only while avrConnectStatus is 0, so it repeats after every
        ' disconnect rather than on each tick.
        If (ftConnectStatus = 1) And (avrConnectStatus = 0) Then

            Call AVR_TestCom()

            If (comErr = comResult.OK) Then
                avrConnectStatus = 1
            Else
                avrConnectStatus = 0
                GoTo updateStatus
            End If

            Call AVR_ReadDeviceIdent()

            If (comErr = comResult.OK) Then
                avrConnectStatus = 1
            Else
                avrConnectStatus = 0
                GoTo updateStatus
            End If

        End If

        Call AVR_TestCom()

        If comErr = comResult.OK Then
            avrConnectStatus = 1
        Else
            avrConnectStatus = 0
        End If

updateStatus:

        If (ftConnectStatus = 0) Then
            Me.FileToolStripMenuItem.Enabled = False
            Me.LabelFTconnect.BackColor = Color.Salmon
            Me.LabelFTconnect.Text = "not connected"
        End If

        If (ftConnectStatus = 1) Then
            Me.FileToolStripMenuItem.Enabled = True
            Me.LabelFTconnect.BackColor = Color.LightGreen
            Me.LabelFTconnect.Text = "connected"
        End If

        ' On loss of the device, the cached device name and software version are cleared along
        ' with the labels, and Read and Program are disabled.
        If (avrConnectStatus = 0) Then
            Me.LabelAVRconnect.BackColor = Color.Salmon
            Me.LabelAVRconnect.Text = "not connected"
            Me.LabelSoftwareVer.BackColor = Color.Gainsboro
            Me.LabelSoftwareVer.Text = ""
            Me.ButtonRead.Enabled = False
            Me.ButtonProgram.Enabled = False
            AvrDeviceVerTxt = ""
            AvrSoftwareVer = ""
            Me.LabelProgram.Text = ""
            Me.LabelRead.Text = ""
            Me.LabelProgram.BackColor = Color.Gainsboro
            Me.LabelRead.BackColor = Color.Gainsboro
        End If

        If (avrConnectStatus = 1) Then
            Me.LabelAVRconnect.BackColor = Color.SkyBlue
            ' Read and Program are enabled only for a device whose reported name equals
            ' DEVICE_NAME. Any other device is shown as not supported.
            If AvrDeviceVerTxt = DEVICE_NAME Then
                Me.LabelAVRconnect.Text = AvrDeviceVerTxt
                Me.ButtonRead.Enabled = True
                Me.ButtonProgram.Enabled = True
            End If

            If Not (AvrDeviceVerTxt = DEVICE_NAME) Then
                Me.LabelAVRconnect.Text = "not supported"
                Me.ButtonRead.Enabled = False
                Me.ButtonProgram.Enabled = False
            End If

            Me.LabelSoftwareVer.BackColor = Color.SkyBlue
            Me.LabelSoftwareVer.Text = AvrSoftwareVer
        End If

    End Sub 'end of Timer1_Tick

    ''' <summary>
    ''' Locks or unlocks the actions that could start another transfer, or open other windows, while
    ''' Program or Read runs.
    ''' </summary>
    Sub EnableAllFunctions(ByVal _Enable As Boolean)

        If _Enable = False Then
            ButtonProgram.Enabled = False
            ButtonRead.Enabled = False
            FileToolStripMenuItem.Enabled = False
            AboutToolStripMenuItem.Enabled = False
        End If

        If _Enable = True Then
            ButtonProgram.Enabled = True
            ButtonRead.Enabled = True
            FileToolStripMenuItem.Enabled = True
            AboutToolStripMenuItem.Enabled = True
        End If

    End Sub

    Private Sub ConnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormMonitor.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        FormAbout.Show()
    End Sub

    Private Sub ButtonTestPvClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormPvClose.Show()
    End Sub

    Private Sub ButtonTestPvOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormPvOpen.Show()
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        FormDescription.Show()
    End Sub

    Private Sub MonitorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonitorToolStripMenuItem.Click
        FormMonitor.Show()
    End Sub

    ''' <summary>
    ''' Checking MapSwitch disables the IgnitionMap control group, and unchecking it enables the
    ''' group again.
    ''' </summary>
    Private Sub MapSwitch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapSwitch.CheckedChanged
        If MapSwitch.Checked Then
            IgnitionMap.Enabled = False
        Else
            IgnitionMap.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows PanelPJ2 only when the second GPO type is selected.
    ''' </summary>
    Private Sub ComboGPO1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If GpoType.SelectedIndex = 1 Then
            PanelPJ2.Visible = True
        Else
            PanelPJ2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sends device command 0 through AVR_SendCommand.
    ''' </summary>
    Private Sub IgnitionTestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IgnitionTestToolStripMenuItem.Click
        Call AVR_SendCommand(0)
    End Sub

    ''' <summary>
    ''' Marks the character as handled, then redraws the chart on every key press that reaches the
    ''' form.
    ''' </summary>
    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        e.Handled = True
        ChartMod.DrawChart()
    End Sub

    Private Sub ClickHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        ChartMod.DrawChart()
    End Sub

    ''' <summary>
    ''' Enter shows a message box before the chart is redrawn.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            MsgBox("enter key pressd ")
        End If
        ChartMod.DrawChart()
    End Sub

    ''' <summary>
    ''' Shifts all three angle rows of map 1 together. Every increment in this file passes 85 as the
    ''' third argument to MapControlMod, and every decrement passes 0.
    ''' </summary>
    Private Sub ButtonIgn1Plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIgn1Plus.Click
        MapControlMod.AngleLineInc(Me.Ign1AngleCh1, NrOfControls, 85)
        MapControlMod.AngleLineInc(Me.Ign1AngleCh2, NrOfControls, 85)
        MapControlMod.AngleLineInc(Me.Ign1AngleCh3, NrOfControls, 85)
    End Sub

    Private Sub ButtonIgn1Minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIgn1Minus.Click
        MapControlMod.AngleLineDec(Me.Ign1AngleCh1, NrOfControls, 0)
        MapControlMod.AngleLineDec(Me.Ign1AngleCh2, NrOfControls, 0)
        MapControlMod.AngleLineDec(Me.Ign1AngleCh3, NrOfControls, 0)
    End Sub

    ''' <summary>
    ''' Button2 and Button1 adjust angle row 1 of map 1, Button4 and Button3 adjust row 2, and
    ''' Button6 and Button5 adjust row 3. The even number increments and the odd number decrements.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MapControlMod.AngleLineInc(Me.Ign1AngleCh1, NrOfControls, 85)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MapControlMod.AngleLineDec(Me.Ign1AngleCh1, NrOfControls, 0)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MapControlMod.AngleLineInc(Me.Ign1AngleCh2, NrOfControls, 85)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MapControlMod.AngleLineDec(Me.Ign1AngleCh2, NrOfControls, 0)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MapControlMod.AngleLineInc(Me.Ign1AngleCh3, NrOfControls, 85)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MapControlMod.AngleLineDec(Me.Ign1AngleCh3, NrOfControls, 0)
    End Sub

    ''' <summary>
    ''' Copy buttons move one angle row to its neighbour within map 1. The first argument is the
    ''' source and the second is the destination.
    ''' </summary>
    Private Sub CopyDownMap1_1to2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyDownMap1_1to2.Click
        MapControlMod.AngleLineCopy(Me.Ign1AngleCh1, Me.Ign1AngleCh2, NrOfControls)
    End Sub

    Private Sub CopyDownMap1_2to3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyDownMap1_2to3.Click
        MapControlMod.AngleLineCopy(Me.Ign1AngleCh2, Me.Ign1AngleCh3, NrOfControls)
    End Sub

    Private Sub CopyUpMap1_3to2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyUpMap1_3to2.Click
        MapControlMod.AngleLineCopy(Me.Ign1AngleCh3, Me.Ign1AngleCh2, NrOfControls)
    End Sub

    Private Sub CopyUpMap1_2to1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyUpMap1_2to1.Click
        MapControlMod.AngleLineCopy(Me.Ign1AngleCh2, Me.Ign1AngleCh1, NrOfControls)
    End Sub

    ''' <summary>
    ''' Copies all of map 1 into map 2: the rpm row and all three angle rows.
    ''' </summary>
    Private Sub CopyMap1ToMap2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyMap1ToMap2.Click
        MapControlMod.RpmLineCopy(Me.Ign1Rpm, Me.Ign2Rpm, NrOfControls)
        MapControlMod.AngleLineCopy(Me.Ign1AngleCh1, Me.Ign2AngleCh1, NrOfControls)
        MapControlMod.AngleLineCopy(Me.Ign1AngleCh2, Me.Ign2AngleCh2, NrOfControls)
        MapControlMod.AngleLineCopy(Me.Ign1AngleCh3, Me.Ign2AngleCh3, NrOfControls)
    End Sub

    Private Sub ButtonIgn2Plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIgn2Plus.Click
        MapControlMod.AngleLineInc(Me.Ign2AngleCh1, NrOfControls, 85)
        MapControlMod.AngleLineInc(Me.Ign2AngleCh2, NrOfControls, 85)
        MapControlMod.AngleLineInc(Me.Ign2AngleCh3, NrOfControls, 85)
    End Sub

    Private Sub ButtonIgn2Minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIgn2Minus.Click
        MapControlMod.AngleLineDec(Me.Ign2AngleCh1, NrOfControls, 0)
        MapControlMod.AngleLineDec(Me.Ign2AngleCh2, NrOfControls, 0)
        MapControlMod.AngleLineDec(Me.Ign2AngleCh3, NrOfControls, 0)
    End Sub

    ''' <summary>
    ''' For map 2 the numbering runs the other way. Button12 and Button11 adjust angle row 1,
    ''' Button10 and Button9 row 2, and Button8 and Button7 row 3, with the higher number
    ''' incrementing.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        MapControlMod.AngleLineInc(Me.Ign2AngleCh1, NrOfControls, 85)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        MapControlMod.AngleLineDec(Me.Ign2AngleCh1, NrOfControls, 0)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        MapControlMod.AngleLineInc(Me.Ign2AngleCh2, NrOfControls, 85)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        MapControlMod.AngleLineDec(Me.Ign2AngleCh2, NrOfControls, 0)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        MapControlMod.AngleLineInc(Me.Ign2AngleCh3, NrOfControls, 85)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        MapControlMod.AngleLineDec(Me.Ign2AngleCh3, NrOfControls, 0)
    End Sub

    Private Sub CopyDownMap2_1to2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyDownMap2_1to2.Click
        MapControlMod.AngleLineCopy(Me.Ign2AngleCh1, Me.Ign2AngleCh2, NrOfControls)
    End Sub

    Private Sub CopyDownMap2_2to3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyDownMap2_2to3.Click
        MapControlMod.AngleLineCopy(Me.Ign2AngleCh2, Me.Ign2AngleCh3, NrOfControls)
    End Sub

    Private Sub CopyUpMap2_3to2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyUpMap2_3to2.Click
        MapControlMod.AngleLineCopy(Me.Ign2AngleCh3, Me.Ign2AngleCh2, NrOfControls)
    End Sub

    Private Sub CopyUpMap2_2to1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyUpMap2_2to1.Click
        MapControlMod.AngleLineCopy(Me.Ign2AngleCh2, Me.Ign2AngleCh1, NrOfControls)
    End Sub

    Private Sub CopyMap2ToMap1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyMap2ToMap1.Click
        MapControlMod.RpmLineCopy(Me.Ign2Rpm, Me.Ign1Rpm, NrOfControls)
        MapControlMod.AngleLineCopy(Me.Ign2AngleCh1, Me.Ign1AngleCh1, NrOfControls)
        MapControlMod.AngleLineCopy(Me.Ign2AngleCh2, Me.Ign1AngleCh2, NrOfControls)
        MapControlMod.AngleLineCopy(Me.Ign2AngleCh3, Me.Ign1AngleCh3, NrOfControls)
    End Sub

    ''' <summary>
    ''' Index 0 disables PanelPJ2 and index 1 enables it. Any other index leaves the panel as it
    ''' was.
    ''' </summary>
    Private Sub GpoType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GpoType.SelectedIndexChanged
        If GpoType.SelectedIndex = 0 Then
            PanelPJ2.Enabled = False
        End If

        If GpoType.SelectedIndex = 1 Then
            PanelPJ2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns 1 when rpm points 1 to 20 of map 1 are not strictly increasing, and 0 otherwise. The
    ''' first offending pair stops the scan. With Rpm(3) = 2000 and Rpm(4) = 2000, the check at i =
    ''' 3 finds 2000 &gt;= 2000 and returns 1. Because it has no As clause, the function returns
    ''' Object, which the caller compares with 1.
    ''' </summary>
    Function ControlRpmPointsMap1()

        Dim ign As ClassDrawIgnMap
        Dim x As NumericUpDown
        Dim value, next_value As Integer
        Dim icnt As Byte = 0

        ign = Ign1Rpm

        For i As Byte = 1 To 19
            x = ign.Rpm(i)
            value = Convert.ToInt32(x.Value)
            x = ign.Rpm(i + 1)
            next_value = Convert.ToInt32(x.Value)
            If (value >= next_value) Then
                icnt = 1
                Exit For
            End If
        Next i

        Return (icnt)

    End Function

    ''' <summary>
    ''' Same check as ControlRpmPointsMap1, run on the rpm row of map 2.
    ''' </summary>
    Function ControlRpmPointsMap2()

        Dim ign As ClassDrawIgnMap
        Dim x As NumericUpDown
        Dim value, next_value As Integer
        Dim icnt As Byte = 0

        ign = Ign2Rpm

        For i As Byte = 1 To 19
            x = ign.Rpm(i)
            value = Convert.ToInt32(x.Value)
            x = ign.Rpm(i + 1)
            next_value = Convert.ToInt32(x.Value)
            If (value >= next_value) Then
                icnt = 1
                Exit For
            End If
        Next i

        Return (icnt)

    End Function

    ''' <summary>
    ''' Inverting swaps the three panels. Normal shows OFF-ON-OFF and inverted shows ON-OFF-ON, with
    ''' SkyBlue for OFF and Salmon for ON.
    ''' </summary>
    Private Sub GpoInvert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GpoInvert.CheckedChanged
        If GpoInvert.Checked Then
            PanelGpoLeft.BackColor = Color.Salmon
            PanelGpoCenter.BackColor = Color.SkyBlue
            PanelGpoRight.BackColor = Color.Salmon

            LabelGpoLeft.Text = "ON"
            LabelGpoCenter.Text = "OFF"
            LabelGpoRight.Text = "ON"

        Else
            PanelGpoLeft.BackColor = Color.SkyBlue
            PanelGpoCenter.BackColor = Color.Salmon
            PanelGpoRight.BackColor = Color.SkyBlue

            LabelGpoLeft.Text = "OFF"
            LabelGpoCenter.Text = "ON"
            LabelGpoRight.Text = "OFF"
        End If
    End Sub

#Region "Print Sub"

    ''' <summary>
    ''' Latest capture of the form, kept until the next capture so that PrintPage can draw it. The
    ''' previous bitmap is disposed before a new one replaces it.
    ''' </summary>
    Private memoryImage As Bitmap

    ''' <summary>
    ''' Copies the screen area under the form, starting at its top-left corner and using the form's
    ''' full size. Whatever is visible there, including the title bar, ends up in the bitmap.
    ''' </summary>
    Private Sub CaptureScreen()

        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    ''' <summary>
    ''' The capture is stretched to fill the page inside the margins, so its aspect ratio changes
    ''' with the paper size and margins.
    ''' </summary>
    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles printDocument1.PrintPage
        e.Graphics.DrawImage(memoryImage, e.PageSettings.Margins.Left, e.PageSettings.Margins.Top, _
            e.PageBounds.Width - e.PageSettings.Margins.Left - e.PageSettings.Margins.Right, _
            e.PageBounds.Height - e.PageSettings.Margins.Top - e.PageSettings.Margins.Bottom)
    End Sub

    Private Sub initPageSetupDialog()
        pageSetupDialog1.PageSettings = New Printing.PageSettings()
    End Sub

    ''' <summary>
    ''' Refresh repaints the form before the capture, because CaptureScreen copies pixels from the
    ''' screen rather than rendering the controls.
    ''' </summary>
    Private Sub printExecute()

        MapSwitch.Focus() 'leave focus from last entered control
        Me.Refresh()
        CaptureScreen()

        If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            printDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Every print is landscape and takes its margins from pageSetupDialog1, whatever the
            ' print dialog set.
            printDocument1.DefaultPageSettings.Landscape = True
            printDocument1.DefaultPageSettings.Margins = Me.pageSetupDialog1.PageSettings.Margins

            printDocument1.Print()
        End If
    End Sub 'end printExecute()

    ''' <summary>
    ''' Each opening starts from fresh default settings in landscape with orientation locked. Of
    ''' what is chosen here, printExecute uses only the margins.
    ''' </summary>
    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click
        pageSetupDialog1.PageSettings = New Printing.PageSettings()
        pageSetupDialog1.PageSettings.Landscape = True
        pageSetupDialog1.AllowOrientation = False
        pageSetupDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Switching the tab first puts the wanted page on screen for the capture.
    ''' </summary>
    Private Sub PrintIgnitionMap1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintIgnitionMap1ToolStripMenuItem.Click
        Me.TabControl.SelectedTab = TabIgnMap1
        Call printExecute()
    End Sub

    Private Sub PrintIgnitionMap2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintIgnitionMap2ToolStripMenuItem.Click
        Me.TabControl.SelectedTab = TabIgnMap2
        Call printExecute()
    End Sub

    Private Sub PrintMiscToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintMiscToolStripMenuItem.Click
        Me.TabControl.SelectedTab = Misc
        Call printExecute()
    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components holds designer-created items and is disposed only on an explicit Dispose. The
        ' Finally block still disposes the base class if that step throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
