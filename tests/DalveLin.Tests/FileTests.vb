Imports DalveLin

Public Class FileTests

    ''' <summary>
    ''' One temp file shared by every test here; DialogAnswer types this path into whichever file
    ''' dialog Save or Open brings up.
    ''' </summary>
    Private ReadOnly file As String = IO.Path.Combine(IO.Path.GetTempPath(), "dalvelin-test.zee")

    <Fact>
    Public Sub SaveThenOpenGivesBackTheFields()
        Dim f = MainForm()
        ' Deleted first so the header check below reads the file this run writes, not one left
        ' behind by another test.
        IO.File.Delete(file)
        Angle(f.Ign1AngleCh2, 5).Value = 33.3D
        f.GpoRpm2.Value = f.GpoRpm2.Maximum
        ' Snapshot of the whole calibration before saving; after the fields are changed and the
        ' file reopened, the text must match it again.
        Dim saved = CollectCalibration()
        Using answer As New DialogAnswer(file)
            f.SaveToolStripMenuItem1.PerformClick()
        End Using
        Assert.StartsWith("PDCIS-32T;", IO.File.ReadAllText(file))

        Angle(f.Ign1AngleCh2, 5).Value = 1D
        f.GpoRpm2.Value = f.GpoRpm2.Minimum
        Using answer As New DialogAnswer(file)
            f.OpenToolStripMenuItem.PerformClick()
            ' A valid file of this device opens without any message box.
            Assert.Equal(0, answer.Messages)
        End Using
        Assert.Equal(33.3D, Angle(f.Ign1AngleCh2, 5).Value)
        Assert.Equal(saved, CollectCalibration())
    End Sub

    <Fact>
    Public Sub SaveIsRefusedWhileRpmPointsDoNotRise()
        Dim f = MainForm()
        IO.File.Delete(file)
        Dim second = DirectCast(f.Ign2Rpm.Rpm(2), NumericUpDown)
        Dim kept = second.Value
        ' Making RPM point 2 equal point 1 breaks the rising order, so Save shows one message and
        ' writes no file.
        second.Value = DirectCast(f.Ign2Rpm.Rpm(1), NumericUpDown).Value
        Using answer As New DialogAnswer(file)
            f.SaveToolStripMenuItem1.PerformClick()
            Assert.Equal(1, answer.Messages)
        End Using
        ' Restored because the form lives on across tests, and any later save would otherwise be
        ' refused as well.
        second.Value = kept
        Assert.False(IO.File.Exists(file))
    End Sub

    <Fact>
    Public Sub OpenRefusesAnotherDeviceAndReportsFieldsOverLimits()
        Dim f = MainForm()
        Dim text = CollectCalibration()
        f.StaticAngle.Value = 3D
        ' The same calibration text under another device's header is refused with one message, so
        ' the static angle keeps the 3 set above.
        IO.File.WriteAllText(file, "PDCIS-16;1.0:" & text)
        Using answer As New DialogAnswer(file)
            f.OpenToolStripMenuItem.PerformClick()
            Assert.Equal(1, answer.Messages)
        End Using
        Assert.Equal(3D, f.StaticAngle.Value)

        ' The first angle of map 1 becomes FFFF, 6553.5 degrees; the static angle before it is read.
        Dim over = text.Substring(0, 32) & "0064" & text.Substring(36, 8) & "FFFF" & text.Substring(48)
        ' Hex 0064 is 100 and reads back as a static angle of 10, so that angle is kept in tenths;
        ' the 32 digits before it are left unchanged.
        IO.File.WriteAllText(file, "PDCIS-32T;1.3:" & over)
        Using answer As New DialogAnswer(file)
            f.OpenToolStripMenuItem.PerformClick()
            Assert.Equal(1, answer.Messages)
        End Using
        Assert.Equal(10D, f.StaticAngle.Value)
    End Sub

    <Fact>
    Public Sub HexConversionsHoldAtTheirEdges()
        ' Conversions are upper-case and zero-padded to two or four digits; for example, 10 gives
        ' 0A and 3000 gives 0BB8.
        Assert.Equal(0, ConvertStrToDec("00"))
        Assert.Equal(255, ConvertStrToDec("FF"))
        Assert.Equal(0, Convert16StrToDec("0000"))
        Assert.Equal(65535, Convert16StrToDec("FFFF"))
        Assert.Equal(3000, Convert16StrToDec("0BB8"))
        Assert.Equal("00", ConvertDecToStr(0))
        Assert.Equal("FF", ConvertDecToStr(255))
        Assert.Equal("0A", ConvertDecToStr(10))
        Assert.Equal("0000", Convert16DecToStr(0))
        Assert.Equal("FFFF", Convert16DecToStr(65535))
        Assert.Equal("0BB8", Convert16DecToStr(3000))
    End Sub

End Class
