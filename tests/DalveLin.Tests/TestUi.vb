''' <summary>
''' Answers the modal dialogs that the program opens while a test runs: a file dialog gets the
''' path typed into its name box and its Open or Save button pressed, the print dialog gets OK,
''' and a message box is counted and closed.
''' </summary>
Friend Class DialogAnswer
    Implements IDisposable

    Private WithEvents ticker As New Timer With {.Interval = 50}
    Private ReadOnly path As String
    Public Messages As Integer

    Public Sub New(Optional ByVal filePath As String = Nothing)
        path = filePath
        ticker.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Messages += 1
                f.Close()
            ElseIf f.Text = "Print" AndAlso f.AcceptButton IsNot Nothing Then
                f.AcceptButton.PerformClick()
            ElseIf path IsNot Nothing Then
                Dim name = FindControls(f).OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                Dim button = FindControls(f).OfType(Of Button).FirstOrDefault(Function(b) b.Text = "Open" OrElse b.Text = "Save" OrElse b.Text = "&Open" OrElse b.Text = "&Save")
                If name IsNot Nothing AndAlso button IsNot Nothing Then
                    name.Text = path
                    button.PerformClick()
                End If
            End If
        Next
    End Sub

    Private Shared Function FindControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(FindControls(c)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
    End Sub
End Class

Friend Module TestUi

    ''' <summary>
    ''' The program's main window, Form1's default instance that the modules use, shown once.
    ''' </summary>
    Friend Function MainForm() As DalveLin.Form1
        MainForm = DalveLin.My.MyProject.Forms.Form1
        MainForm.Show()
    End Function

    ''' <summary>
    ''' Angle box point, 1 to 20, of a map row.
    ''' </summary>
    Friend Function Angle(ByVal row As DalveLin.ClassDrawIgnMap, ByVal point As Integer) As NumericUpDown
        Return DirectCast(row.Angle(point), NumericUpDown)
    End Function

    ''' <summary>
    ''' Runs the message loop, and with it the program's timers, until cond holds or ms pass.
    ''' </summary>
    Friend Function PumpUntil(ByVal cond As Func(Of Boolean), Optional ByVal ms As Integer = 5000) As Boolean
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Do Until cond() OrElse watch.ElapsedMilliseconds > ms
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return cond()
    End Function
End Module
