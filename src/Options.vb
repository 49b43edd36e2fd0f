Public Class Options

    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Options. (ver" & NumVer & ")"
        LabelTva.Text = "Taux de TVA actuel : " & TVA & "%"
    End Sub

    Private Sub BtQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQuitter.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Converts the rate as the first start does (a dot becomes a comma, then CDbl). Text that is
    ''' not a number leaves the rate as it was; else Data.tsf is rewritten with its four current
    ''' values, the last invoice number among them.
    ''' </summary>
    Private Sub BtTva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtTva.Click
        Dim NewTVA As String

        NewTVA = InputBox("Nouveau taux de TVA : ", Version, TVA)
        NewTVA = Replace(NewTVA, ".", ",")
        Try
            TVA = CDbl(NewTVA)
        Catch ex As Exception
            MsgBox("Les informations mentionnées ne sont pas des chiffres, le taux de TVA n'a pas été modifié.", MsgBoxStyle.Critical, Version)
            Exit Sub
        End Try
        Try
            EcrireData()
        Catch ex As Exception
            MsgBox("Sauvegarde du fichier Data.tsf en erreure : " & Err.Description, MsgBoxStyle.Critical, Version)
            FileClose(1)
        End Try
        LabelTva.Text = "Taux de TVA actuel : " & TVA & "%"
    End Sub

    Private Sub BtCoor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCoor.Click
        Dim Fiche As New Coor
        Fiche.ShowDialog()
        Fiche.Dispose()
    End Sub

    ''' <summary>
    ''' Copies each folder of the backup back over its data folder; the program then has to be
    ''' started again, so it ends.
    ''' </summary>
    Private Sub BtRestaurer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtRestaurer.Click
        If MsgBox("Les fichiers de la sauvegarde vont remplacer vos données actuelles, désirez-vous poursuivre?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, Version) <> MsgBoxResult.Yes Then Exit Sub
        Try
            For Each Nom In {"Clients", "Tarifs", "Encodages", "Default", "Facture"}
                If IO.Directory.Exists(DossierBackup & "\" & Nom) Then
                    For Each Fichier In IO.Directory.GetFiles(DossierBackup & "\" & Nom)
                        FileCopy(Fichier, DossierApp & "\" & Nom & "\" & IO.Path.GetFileName(Fichier))
                    Next
                End If
            Next
        Catch ex As Exception
            MsgBox("Problème lors de la restauration de la sauvegarde : " & Err.Description, MsgBoxStyle.Critical, Version)
            Exit Sub
        End Try
        MsgBox("La sauvegarde a été restaurée, le programme va se fermer, vous devez le relancer.", MsgBoxStyle.Information, Version)
        End
    End Sub

End Class
