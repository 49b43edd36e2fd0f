Public Class Splash

    ''' <summary>
    ''' Shows the version, then closes itself after two seconds or on a click.
    ''' </summary>
    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelVersion.Text = Version
        Timer1.Start()
    End Sub

    Private Sub Fermer(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick, LabelVersion.Click
        Timer1.Stop()
        Me.Close()
    End Sub

End Class
