Public Class ProcedureActivationvb

    ''' <summary>
    ''' Shown when the demonstration is over. Its only ways out end the program: a code that
    ''' VerifLic accepts, Quitter, or a close by any other means.
    ''' </summary>
    Private Sub ProcedureActivationvb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Version & " - Activation."
    End Sub

    Private Sub ProcedureActivationvb_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub

    Private Sub BtQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQuitter.Click
        End
    End Sub

    Private Sub BtEnLigne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtEnLigne.Click
        Dim Fiche As New PaiementEnLigne
        Fiche.ShowDialog()
    End Sub

    Private Sub BtVirement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtVirement.Click
        Dim Fiche As New PaiementParVirement
        Fiche.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes LicLic.tsf as PaiementEnLigne does, only for a name and code that VerifLic accepts.
    ''' </summary>
    Private Sub BtCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCode.Click
        Dim Nom As String
        Dim CodeAcces As String

        Nom = InputBox("Votre nom d'utilisateur : ", Version)
        CodeAcces = InputBox("Votre code d'accès : ", Version)
        If Not VerifLic(Nom, CodeAcces) Then
            MsgBox("Ce nom d'utilisateur et ce code d'accès ne correspondent pas, veuillez les vérifier.", MsgBoxStyle.Exclamation, Version)
            Exit Sub
        End If

        FileClose()
        FileOpen(1, FileLic, OpenMode.Output, OpenAccess.Write)
        PrintLine(1, Nom)
        PrintLine(1, CodeAcces)
        FileClose(1)
        TypeDeVersion = "actif"
        MsgBox("Votre code d'accès est accepté, le logiciel va se fermer, vous devez le relancer.", MsgBoxStyle.Information, Version)
        End
    End Sub

End Class
