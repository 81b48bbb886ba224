Imports DalveLin

''' <summary>
''' The unit is reached through an adapter the form checks on its timer, so these tests wait with
''' PumpUntil rather than checking at once.
''' </summary>
Public Class UnitTests

    ''' <summary>
    ''' Lets the adapter be opened again by the next tick, as after it was unplugged, so the
    ''' stand-in takes up its environment anew.
    ''' </summary>
    Private Shared Function Reconnect(ByVal f As Form1) As Boolean
        ' Zeroing both statuses makes the next tick open the adapter and query the unit afresh;
        ' success means status 1 with the unit's name shown.
        ftConnectStatus = 0
        avrConnectStatus = 0
        Return PumpUntil(Function() avrConnectStatus = 1 AndAlso f.LabelAVRconnect.Text = "PDCIS-32T")
    End Function

    <Fact>
    Public Sub StatusShowsTheConnectedUnitOrNoAdapter()
        Dim f = MainForm()
        Assert.True(PumpUntil(Function() f.LabelAVRconnect.Text = "PDCIS-32T"))
        Assert.Equal("connected", f.LabelFTconnect.Text)
        Assert.Equal("1.3", f.LabelSoftwareVer.Text)
        Assert.True(f.ButtonRead.Enabled AndAlso f.ButtonProgram.Enabled AndAlso f.FileToolStripMenuItem.Enabled)

        ' While this variable is set, the adapter reads as absent, and every unit and file action
        ' must be disabled.
        Environment.SetEnvironmentVariable("FTD2XX_STUB_ABSENT", "1")
        Try
            Assert.True(PumpUntil(Function() f.LabelFTconnect.Text = "not connected"))
            Assert.Equal("not connected", f.LabelAVRconnect.Text)
            Assert.False(f.ButtonRead.Enabled OrElse f.ButtonProgram.Enabled OrElse f.FileToolStripMenuItem.Enabled)
        Finally
            ' Cleared in Finally so that later tests find the adapter even if an assertion fails.
            Environment.SetEnvironmentVariable("FTD2XX_STUB_ABSENT", Nothing)
        End Try
        Assert.True(Reconnect(f))
    End Sub

    <Fact>
    Public Sub ProgramThenReadGivesBackTheCalibration()
        Dim f = MainForm()
        Assert.True(PumpUntil(Function() f.ButtonProgram.Enabled))
        f.LabelDescription.Text = "bench unit"
        f.StaticAngle.Value = 12.5D
        Angle(f.Ign2AngleCh3, 20).Value = 42.4D
        Dim written = CollectCalibration()
        ' Program writes the current calibration to the unit; the fields are then changed so that
        ' only Read can bring them back.
        f.ButtonProgram.PerformClick()
        Assert.Equal("ok", f.LabelProgram.Text)

        f.LabelDescription.Text = ""
        f.StaticAngle.Value = 1D
        Angle(f.Ign2AngleCh3, 20).Value = 1D
        f.ButtonRead.PerformClick()
        Assert.Equal("ok", f.LabelRead.Text)
        ' The description comes back padded with spaces to 16 characters.
        Assert.Equal("bench unit      ", f.LabelDescription.Text)
        Assert.Equal(written, CollectCalibration())
    End Sub

    <Fact>
    Public Sub ReadOfAnErasedUnitReportsFieldsOverLimits()
        Dim f = MainForm()
        ' Reconnecting first makes the unit be taken up anew before the read.
        Assert.True(Reconnect(f))
        Using answer As New DialogAnswer()
            f.ButtonRead.PerformClick()
            ' The transfer itself succeeds, but one message reports fields over their limits.
            Assert.Equal(1, answer.Messages)
        End Using
        Assert.Equal("ok", f.LabelRead.Text)
    End Sub

    <Fact>
    Public Sub MonitorShowsTheLiveDataAndGivesTheWindowBack()
        Dim f = MainForm()
        ' RPM 3000, angle 1 25.0, map 2, GPO on, rev limit, angle 2 10.0, angle 3 5.0.
        Environment.SetEnvironmentVariable("FTD2XX_STUB_DATA", "0BB800FA000002000000010000010000000064" & "0032")
        ' The data variable is needed only while reconnecting, when it is taken up; it is cleared
        ' afterwards so later tests connect without it.
        Try
            Assert.True(Reconnect(f))
        Finally
            Environment.SetEnvironmentVariable("FTD2XX_STUB_DATA", Nothing)
        End Try
        f.GpoType.SelectedIndex = 1
        f.MonitorToolStripMenuItem.PerformClick()
        Dim m = DalveLin.My.MyProject.Forms.FormMonitor
        ' Opening the monitor disables the main form until Exit re-enables it along with its
        ' Timer1.
        Assert.False(f.Enabled)
        Assert.True(PumpUntil(Function() m.LabelRpm.Text = "3000"))
        Assert.Equal({"25.0", "10.0", "5.0"}, {m.LabelIgnAngle1.Text, m.LabelIgnAngle2.Text, m.LabelIgnAngle3.Text})
        Assert.Equal("#2", m.LabelIgnMap.Text)
        Assert.Equal("ON", m.LabelGpo1.Text)
        Assert.Equal("REV LIMIT", m.LabelRevLimit.Text)
        m.Button_Exit.PerformClick()
        Assert.True(f.Enabled)
        Assert.True(f.Timer1.Enabled)
        f.GpoType.SelectedIndex = 0
    End Sub

    <Fact>
    Public Sub IgnitionTestReachesTheUnit()
        Dim f = MainForm()
        Assert.True(PumpUntil(Function() f.ButtonProgram.Enabled))
        ' Preset to ERR so that only the ignition test's own exchange can set it to OK.
        comErr = comResult.ERR
        f.IgnitionTestToolStripMenuItem.PerformClick()
        Assert.Equal(comResult.OK, comErr)
    End Sub

End Class
