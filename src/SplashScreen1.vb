''' <summary>
''' Fades the form in by 0.01 opacity per timer tick until it is fully opaque, then sets lim to
''' switch phase. After a 1500 ms pause it fades out by 0.01 every 5 ms, then shows Main and closes
''' itself.
''' </summary>
Public NotInheritable Class SplashScreen1
    Dim lim As Integer = 0

    Private Sub SplashScreen1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If lim = 0 Then
            If Me.Opacity = 1 Then
                Timer1.Interval = 1500
                lim = 1
            Else
                Me.Opacity = Me.Opacity + 0.01
            End If
        Else
            Timer1.Interval = 5
            If Me.Opacity > 0 Then
                Me.Opacity = Me.Opacity - 0.01
            Else
                Main.Show()
                Me.Close()
                Timer1.Stop()
            End If
        End If
    End Sub
End Class
