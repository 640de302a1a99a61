Namespace My

    ''' <summary>
    ''' The start: SplashScreen1 is the first form, and its timer opens Main. The program ends
    ''' when the last open form closes, not when the splash does.
    ''' </summary>
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Viral.SplashScreen1
        End Sub
    End Class
End Namespace
