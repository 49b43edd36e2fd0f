''' <summary>
''' Loads the help page at AidePos into the browser as the form opens.
''' </summary>
Public Class Aide

    Private Sub Aide_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate(AidePos)
    End Sub

End Class
