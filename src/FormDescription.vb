Public Class FormDescription

    ''' <summary>
    ''' The text, at most 16 characters, becomes the description that CollectCalibration writes
    ''' from address 0.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Form1.LabelDescription.Text = TextBoxDescription.Text
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub
End Class
