Imports DalveLin.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub MainFormLoadsItsRowsAndCharts()
        Dim f = MyProject.Forms.Form1
        f.Show()
        Assert.Equal(20, f.Ign1Rpm.Rpm.Count)
        Assert.Equal(20, f.Ign2AngleCh3.Angle.Count)
        Assert.Equal(3, f.ChartMap1.Series.Count)
        Assert.Equal(22, f.ChartMap2.Series(2).Points.Count)
    End Sub

End Class
