''' <summary>
''' Polls the title of the page shown in WebBrowser1 on each timer tick once the form loads. A title
''' of "no" reports an invalid ticket and reloads the payment page. A title of "ok" asks for a user
''' name, derives an access code from it with Calcul, writes both to the FileLic file and ends the
''' application.
''' </summary>
Public Class PaiementEnLigne

    Private Sub PaiementEnLigne_Load(sender As Object, e As EventArgs) Handles Me.Load
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Any other title, including "allopass", does nothing, so polling continues on the next
        ' tick.
        If WebBrowser1.DocumentTitle = "allopass" Then
        ElseIf WebBrowser1.DocumentTitle = "no" Then

            ' The timer is stopped because ticks keep firing while a modal box is open, which
            ' would repeat the message.
            Timer1.Stop()
            MsgBox("Votre accès n'est pas valide, veuillez bien encoder le ticket que le système allopass vous a donné, attention ce ticket n'est valable que une seule fois.", MsgBoxStyle.Exclamation, Version)
            WebBrowser1.Navigate("http://www.paiement.example/gf/allopass.html")
            Timer1.Start()

        ElseIf WebBrowser1.DocumentTitle = "ok" Then

            Timer1.Stop()
            MsgBox("Votre accès a été validé, Global Fact va vous demander le nom d'utilisateur que vous désirez utiliser (min 5 caractères, max 20).", MsgBoxStyle.Information, Version)

            Dim NomUtilisateur As String = ""
            Dim CodeAcces As String

            ' A cancelled or empty answer fails the length test, so the prompt repeats until the
            ' name has 5 to 20 characters.
            Do
                NomUtilisateur = ""
                NomUtilisateur = InputBox("Votre nom d'utilisateur : ", Version)
            Loop Until NomUtilisateur.Length >= 5 And NomUtilisateur.Length < 21

            CodeAcces = ""
            CodeAcces = Calcul(NomUtilisateur)

            MsgBox("Votre nom d'utilisateur est : " & NomUtilisateur & vbCr & "Votre code d'accès est : " & CodeAcces & vbCr & vbCr & "Notez bien ces informations, Global Fact va les insérer directement dans le logiciel, vous devrez ensuite le relancer. Merci.", MsgBoxStyle.Information, Version)

            FileClose()
            ' Création du fichier
            FileOpen(1, FileLic, OpenMode.Output, OpenAccess.Write)

            PrintLine(1, NomUtilisateur)
            PrintLine(1, CodeAcces)

            FileClose(1)

            ' End follows at once, so the user must restart, as the message says.
            TypeDeVersion = "actif"

            End

        End If
    End Sub

    ''' <summary>
    ''' For "abcde": G(1)=(97+101)*4-3=789, G(2)=789+101*3=1092, G(3)=(1092+99+100)*2=2582, giving
    ''' "789-1092-2582".
    ''' </summary>
    Private Function Calcul(NomUtili As String) As String
        Dim G(3) As Double, C(5) As Integer

        If NomUtili.Length < 5 Then Return "ERROR"

        C(1) = Asc(Mid(NomUtili, 1, 1))
        C(2) = Asc(Mid(NomUtili, 2, 1))
        C(3) = Asc(Mid(NomUtili, 3, 1))
        C(4) = Asc(Mid(NomUtili, 4, 1))
        C(5) = Asc(Mid(NomUtili, 5, 1))

        G(1) = (C(1) + C(5)) * 4 - 3
        G(2) = G(1) + C(5) * 3
        G(3) = (G(2) + C(3) + C(4)) * 2

        Return (G(1) & "-" & G(2) & "-" & G(3))
    End Function

End Class
