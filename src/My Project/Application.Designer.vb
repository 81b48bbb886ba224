Namespace My

    ''' <summary>
    ''' The program's start: the compiler's My template gives this class its Main, and the
    ''' application shows Form1's default instance, the one that ChartMod and device_mod use.
    ''' </summary>
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DalveLin.Form1
        End Sub
    End Class
End Namespace
