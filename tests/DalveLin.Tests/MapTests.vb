Imports DalveLin

Public Class MapTests

    ''' <summary>
    ''' Sets all 20 angle boxes of a row, with points numbered from 1.
    ''' </summary>
    Private Shared Sub Fill(ByVal row As ClassDrawIgnMap, ByVal value As Decimal)
        For i = 1 To 20
            Angle(row, i).Value = value
        Next
    End Sub

    <Fact>
    Public Sub PlusAndMinusMoveRowsAndTheChartFollows()
        Dim f = MainForm()
        f.TabControl.SelectedTab = f.TabIgnMap1
        Fill(f.Ign1AngleCh1, 20D)
        Fill(f.Ign1AngleCh3, 20D)
        ' Button2 raises only the channel 1 row by 0.1, while ButtonIgn1Minus lowers both rows,
        ' channel 3 included, by 0.1.
        f.Button2.PerformClick()
        Assert.Equal(20.1D, Angle(f.Ign1AngleCh1, 7).Value)
        Assert.Equal(20D, Angle(f.Ign1AngleCh3, 7).Value)
        ' Chart series 0 follows channel 1 and series 2 follows channel 3, with point 7 matching
        ' box 7.
        Assert.Equal(20.1R, f.ChartMap1.Series(0).Points(7).YValues(0))
        f.ButtonIgn1Minus.PerformClick()
        Assert.Equal(20D, Angle(f.Ign1AngleCh1, 7).Value)
        Assert.Equal(19.9D, Angle(f.Ign1AngleCh3, 7).Value)
        Assert.Equal(19.9R, f.ChartMap1.Series(2).Points(7).YValues(0))
    End Sub

    <Fact>
    Public Sub PlusAndMinusStopAtTheirBounds()
        Dim f = MainForm()
        f.TabControl.SelectedTab = f.TabIgnMap2
        Fill(f.Ign2AngleCh1, 85D)
        ' Adding the 0.1 step to 84.95 would give 85.05; the assertion expects the value held at
        ' 85.
        Angle(f.Ign2AngleCh1, 3).Value = 84.95D
        Fill(f.Ign2AngleCh3, 0D)
        f.ButtonIgn2Plus.PerformClick()
        Assert.Equal(85D, Angle(f.Ign2AngleCh1, 1).Value)
        Assert.Equal(85D, Angle(f.Ign2AngleCh1, 3).Value)
        ' Button7 on the map 2 tab leaves a row of zeros at 0, its lower bound.
        f.Button7.PerformClick()
        Assert.Equal(0D, Angle(f.Ign2AngleCh3, 1).Value)
    End Sub

    <Fact>
    Public Sub CopiesMoveRowsAndMapsAndTheChartFollows()
        Dim f = MainForm()
        f.TabControl.SelectedTab = f.TabIgnMap1
        Fill(f.Ign1AngleCh1, 11D)
        Fill(f.Ign1AngleCh2, 22D)
        Fill(f.Ign1AngleCh3, 33D)
        ' Copy up puts channel 3 into channel 2; copy down then puts channel 1 into channel 2.
        f.CopyUpMap1_3to2.PerformClick()
        Assert.Equal(33D, Angle(f.Ign1AngleCh2, 20).Value)
        f.CopyDownMap1_1to2.PerformClick()
        Assert.Equal(11D, Angle(f.Ign1AngleCh2, 20).Value)

        DirectCast(f.Ign1Rpm.Rpm(20), NumericUpDown).Value = 19500D
        ' Copying map 1 to map 2 carries over the RPM points and angle rows, and map 2's chart is
        ' redrawn from them.
        f.CopyMap1ToMap2.PerformClick()
        Assert.Equal(19500D, DirectCast(f.Ign2Rpm.Rpm(20), NumericUpDown).Value)
        Assert.Equal(33D, Angle(f.Ign2AngleCh3, 1).Value)
        Assert.Equal(19500R, f.ChartMap2.Series(0).Points(20).XValue)
        Assert.Equal(33R, f.ChartMap2.Series(2).Points(1).YValues(0))

        f.TabControl.SelectedTab = f.TabIgnMap2
        Fill(f.Ign2AngleCh1, 44D)
        f.CopyMap2ToMap1.PerformClick()
        Assert.Equal(44D, Angle(f.Ign1AngleCh1, 10).Value)
    End Sub

End Class
