Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.JIVE.Principale
        End Sub

    End Class

End Namespace
