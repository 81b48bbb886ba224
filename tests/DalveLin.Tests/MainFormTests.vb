Imports DalveLin

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test shares Form1's default instance, which is why the assembly attribute above runs the
''' tests one at a time.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub MainFormLoadsItsRowsAndCharts()
        Dim f = MainForm()
        For Each row In {f.Ign1Rpm, f.Ign2Rpm}
            Assert.Equal(20, row.Rpm.Count)
        Next
        For Each row In {f.Ign1AngleCh1, f.Ign1AngleCh2, f.Ign1AngleCh3, f.Ign2AngleCh1, f.Ign2AngleCh2, f.Ign2AngleCh3}
            Assert.Equal(20, row.Angle.Count)
        Next
        Assert.Equal(3, f.ChartMap1.Series.Count)
        ' Twenty RPM boxes but 22 chart points: the check at index 20 relies on point n carrying
        ' RPM box n.
        Assert.Equal(22, f.ChartMap2.Series(2).Points.Count)
        Assert.Equal(CDbl(DirectCast(f.Ign2Rpm.Rpm(20), NumericUpDown).Value), f.ChartMap2.Series(2).Points(20).XValue)
    End Sub

    <Fact>
    Public Sub MiscTabHandlersFollowTheirControls()
        Dim f = MainForm()
        f.MapSwitch.Checked = True
        Assert.False(f.IgnitionMap.Enabled)
        f.MapSwitch.Checked = False
        Assert.True(f.IgnitionMap.Enabled)

        f.GpoType.SelectedIndex = 1
        Assert.True(f.PanelPJ2.Enabled)
        f.GpoType.SelectedIndex = 0
        Assert.False(f.PanelPJ2.Enabled)

        f.GpoInvert.Checked = True
        Assert.Equal({"ON", "OFF", "ON"}, {f.LabelGpoLeft.Text, f.LabelGpoCenter.Text, f.LabelGpoRight.Text})
        f.GpoInvert.Checked = False
        Assert.Equal({"OFF", "ON", "OFF"}, {f.LabelGpoLeft.Text, f.LabelGpoCenter.Text, f.LabelGpoRight.Text})
    End Sub

    <Fact>
    Public Sub ConfirmedDescriptionStartsTheCalibration()
        Dim f = MainForm()
        ' The description dialog's OK copies its text to the main form's label and into the start
        ' of the calibration.
        Dim d = DalveLin.My.MyProject.Forms.FormDescription
        d.Show()
        d.TextBoxDescription.Text = "Engine 2"
        d.ButtonOK.PerformClick()
        Assert.Equal("Engine 2", f.LabelDescription.Text)
        ' The calibration begins with the description as hex, two digits per character, filling a
        ' field of 16 characters.
        Assert.StartsWith("456E67696E6520322020202020202020", CollectCalibration())
    End Sub

    <Fact>
    Public Sub PrintingAMapWithoutPageSetupSendsAPageToThePrinter()
        Dim f = MainForm()
        ' Success is judged by a new PDF appearing in the PDF folder under HOME, so the printer
        ' must write its output there.
        Dim folder = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim pdfs = Function() If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, "*.pdf").Length, 0)
        Dim before = pdfs()
        ' Without a path, DialogAnswer only accepts the Print dialog and closes message boxes.
        Using New DialogAnswer()
            f.PrintIgnitionMap2ToolStripMenuItem.PerformClick()
        End Using
        Assert.Same(f.TabIgnMap2, f.TabControl.SelectedTab)
        ' The PDF may only appear later, so the message loop is pumped for up to a minute.
        Assert.True(PumpUntil(Function() pdfs() > before, 60000))
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Dim a = DalveLin.My.MyProject.Forms.FormAbout
        a.Show()
        Assert.Matches("^Version \d+\.\d+\.\d+\.\d+$", a.LabelVersion.Text)
        a.ButtonClose.PerformClick()
    End Sub

End Class
