Imports DalveLin.My

Public Class FileTests

    <Fact>
    Public Sub SaveThenOpenGivesBackTheFields()
        Dim f = MyProject.Forms.Form1
        f.Show()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "dalvelin-test.zee")
        IO.File.Delete(file)
        DirectCast(f.Ign1AngleCh2.Angle(5), NumericUpDown).Value = 33.3D
        Using answer As New DialogAnswer(file)
            f.SaveToolStripMenuItem1.PerformClick()
        End Using
        Assert.True(IO.File.Exists(file))
        DirectCast(f.Ign1AngleCh2.Angle(5), NumericUpDown).Value = 1D
        Using answer As New DialogAnswer(file)
            f.OpenToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal(33.3D, DirectCast(f.Ign1AngleCh2.Angle(5), NumericUpDown).Value)
    End Sub

End Class
