Public Class SuiteEncodage

    ''' <summary>
    ''' Shows the slip that Encodage left in EncodageTrv: its client, date, AWB and the lines that
    ''' have a description, with the sum of their totals.
    ''' </summary>
    Private Sub SuiteEncodage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Somme As Double = 0

        Retour = ""
        LabelClient.Text = "Client : " & NameCliChoisi
        LabelDate.Text = "Date de l'opération : " & EncodageTrv.DateOperation
        LabelAwb.Text = "N° de bordereau : " & EncodageTrv.AWB
        ListLignes.Items.Clear()
        For Each Ligne In {EncodageTrv.Ligne1, EncodageTrv.Ligne2, EncodageTrv.Ligne3, EncodageTrv.Ligne4}
            If Trim(Ligne.Description) <> "" Then
                ListLignes.Items.Add(TexteLigne(Ligne))
                Somme = Somme + Ligne.Total
            End If
        Next
        LabelTotal.Text = "Total : " & FormatNumber(Somme, 2) & " €"
    End Sub

    Private Sub BtSauver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSauver.Click
        EncodageTrv.NbreLigneUtilisee = ListLignes.Items.Count
        Try
            FileOpen(1, EncodageFile, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Default, TailleRecEncodage)
            ' FilePut writes the last record one byte short, so the length is rounded up to whole
            ' records; the new slip goes after the last one.
            LastRecord = (LOF(1) + TailleRecEncodage - 1) \ TailleRecEncodage
            FilePut(1, EncodageTrv, LastRecord + 1)
            FileClose(1)
            Archiver(NameCliChoisi, "Encodage du bordereau : " & EncodageTrv.AWB)
        Catch ex As Exception
            MsgBox("Erreur, l'encodage n'a pas pu être sauvé : " & Err.Description, MsgBoxStyle.Critical, Version)
            FileClose(1)
            Exit Sub
        End Try
        Retour = "Ann"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Goes back to Encodage with its lines still on screen.
    ''' </summary>
    Private Sub BtModifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModifier.Click
        Retour = ""
        Me.Close()
    End Sub

    Private Sub BtAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtAnnuler.Click
        Retour = "Ann"
        Me.Close()
    End Sub

End Class
