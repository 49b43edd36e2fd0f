Imports System.Linq
Imports System.Reflection

''' <summary>
''' Plays the user while a test runs: a timer, ticking inside the program's modal loops, answers
''' its dialogs from a queue and records what they said. A MsgBox with one button is clicked; one
''' with two takes the next answer ("Oui" clicks the first button, "Non" the second); an InputBox
''' takes the next answer as its text. An action queued with Sur runs on the next form of its type
''' that the program shows.
''' </summary>
Public Module Ui
    Public ReadOnly Textes As New List(Of String)
    Private ReadOnly Attente As New Queue(Of Object)
    Private ReadOnly Repondus As New HashSet(Of Form)
    Private ReadOnly Occupes As New HashSet(Of Form)
    Private ReadOnly Erreurs As New List(Of Exception)
    Private WithEvents Pulse As Timer
    Private Imprevus As Integer
    Private Attendu As Integer
    Private Abandon As Boolean

    Public Sub Repondre(ParamArray Valeurs As String())
        For Each V In Valeurs
            Attente.Enqueue(V)
        Next
    End Sub

    Public Sub Sur(Of T As Form)(Action As Action(Of T))
        Attente.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(F) Action(DirectCast(F, T))))
    End Sub

    Public Sub Demarrer()
        Textes.Clear() : Attente.Clear() : Repondus.Clear() : Occupes.Clear() : Erreurs.Clear()
        Imprevus = 0 : Attendu = 0 : Abandon = False
        Pulse = New Timer With {.Interval = 25}
        Pulse.Start()
    End Sub

    ''' <summary>Fails the test on an error met inside an action, a dialog nobody expected or an answer left over.</summary>
    Public Sub Terminer()
        Pulse.Stop()
        Pulse.Dispose()
        For Each F In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            F.Dispose()
        Next
        If Erreurs.Count > 0 Then Throw New Exception("Erreur dans une action", Erreurs(0))
        Assert.DoesNotContain(Textes, Function(T) T.StartsWith("?"))
        Assert.Empty(Attente)
    End Sub

    Public Function Dernier() As String
        Return Textes(Textes.Count - 1)
    End Function

    Private Sub Pulse_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Pulse.Tick
        Dim Dessus As Form = Nothing
        For Each F As Form In Application.OpenForms
            If F.Visible AndAlso Not Repondus.Contains(F) Then Dessus = F
        Next
        If Dessus Is Nothing Then Exit Sub
        Attendu += 1
        If TypeOf Dessus Is Splash OrElse (Abandon AndAlso Not Occupes.Contains(Dessus) AndAlso Dessus.GetType().Assembly Is GetType(Splash).Assembly) Then
            Dessus.Close()
        ElseIf Dessus.GetType().Name = "MessageBoxForm" Then
            Dim Boutons = Dessus.Controls.OfType(Of Button)().OrderBy(Function(B) B.Left).ToList()
            If Boutons.Count = 0 Then Exit Sub
            Dim Texte As String = Dessus.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Dessus)
            Dim Choix = 0
            If Boutons.Count > 1 Then
                Dim Reponse = Suivante(Texte)
                If Reponse Is Nothing OrElse Reponse = "Non" Then Choix = Boutons.Count - 1
            Else
                Textes.Add(Texte)
            End If
            Repondus.Add(Dessus)
            Boutons(Choix).PerformClick()
        ElseIf Dessus.GetType() Is GetType(Form) Then
            Dim Zone = Dessus.Controls.OfType(Of TextBox)().FirstOrDefault()
            If Zone Is Nothing Then Exit Sub
            Dim Reponse = Suivante(Dessus.Controls.OfType(Of Label)().First().Text)
            Repondus.Add(Dessus)
            If Reponse Is Nothing Then
                Dessus.Controls.OfType(Of Button)().First(Function(B) B.Text <> "OK").PerformClick()
            Else
                Zone.Text = Reponse
                Dessus.Controls.OfType(Of Button)().First(Function(B) B.Text = "OK").PerformClick()
            End If
        ElseIf Attente.Count > 0 AndAlso TypeOf Attente.Peek() Is KeyValuePair(Of Type, Action(Of Form)) AndAlso Not Occupes.Contains(Dessus) Then
            Dim Etape = DirectCast(Attente.Peek(), KeyValuePair(Of Type, Action(Of Form)))
            If Etape.Key IsNot Dessus.GetType() Then Exit Sub
            Attente.Dequeue()
            Attendu = 0
            Occupes.Add(Dessus)
            Dessus.BeginInvoke(New MethodInvoker(
                Sub()
                    Try
                        Etape.Value.Invoke(Dessus)
                    Catch Ex As Exception
                        Erreurs.Add(Ex)
                        Abandon = True
                    Finally
                        Occupes.Remove(Dessus)
                    End Try
                End Sub))
        ElseIf Dessus.Modal AndAlso Not Occupes.Contains(Dessus) AndAlso Attendu > 400 Then
            ' A window of the program waits for an action that no one queued: the test gives up.
            Textes.Add("?Fenêtre sans action : " & Dessus.Name)
            Abandon = True
        End If
    End Sub

    ''' <summary>
    ''' The next answer for a dialog, its text recorded. With none queued the text is recorded
    ''' with "?" in front and Nothing returned (No or Cancel); a program that keeps asking is ended.
    ''' Once a test has failed every dialog gets that answer and every window is closed.
    ''' </summary>
    Private Function Suivante(ByVal Texte As String) As String
        Attendu = 0
        If Not Abandon AndAlso Attente.Count > 0 AndAlso TypeOf Attente.Peek() Is String Then
            Textes.Add(Texte)
            Return Attente.Dequeue()
        End If
        Textes.Add("?" & Texte)
        Imprevus += 1
        If Imprevus > 20 Then
            Console.Error.WriteLine("Dialogue sans réponse, sans fin : " & Texte)
            Environment.Exit(2)
        End If
        Return Nothing
    End Function
End Module
