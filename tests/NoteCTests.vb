''' <summary>
''' Checks credit notes. A note needs a client and at least one line, and its lines come from
''' prompts that repeat until valid. Notes share the invoice numbering, so after invoice 1 the note
''' is number 2.
''' </summary>
Public Class NoteCTests
    Inherits Scenario

    <Fact>
    Public Sub UneNoteDeCreditSuitLaDerniereFacture()
        Dim P = Lancer()
        CreerClients(P, "Alpha")
        Encoder(P, "Alpha", "AWB-1", "Colis", "1", "10")
        Facturer(P, "Alpha")

        Sur(Of NoteC)(
            Sub(F)
                F.BtSauver.PerformClick()
                Assert.Equal("Choisissez d'abord le client de la note de crédit.", Dernier())
                F.CbClients.SelectedItem = "Alpha"
                F.BtSauver.PerformClick()
                Assert.Equal("La note de crédit ne contient aucune ligne.", Dernier())
                Assert.Empty(Directory.GetFiles(Path.Combine(Dossier, "Facture"), "*.ndc"))
                F.BtAjouter.PerformClick()
                ' The empty description and the price abc are each refused and asked again, so NC1
                ' ends as Remise, 1 × 15.
                Assert.Contains("La description doit contenir une information.", Textes)
                Assert.Contains("Le prix unitaire est invalide.", Textes)
                F.BtAjouter.PerformClick()
                F.BtAjouter.PerformClick()
                F.ListLignes.SelectedIndex = 1
                ' Removing the second line drops NC2, the one at 100.
                F.BtEffacer.PerformClick()
                Assert.Equal(2, F.ListLignes.Items.Count)
                ' 15 + 2.5 × 2.4 = 21, plus VAT of 4.41 at 21%, for 25.41 in all.
                Assert.Equal("Total TVAC : 25,41 €", F.LabelTTC.Text)
                F.BtSauver.PerformClick()
                Assert.Equal("Note de crédit n° 2 créée.", Dernier())
                F.BtQuitter.PerformClick()
            End Sub)
        Repondre("NC1", "", "Remise", "1", "abc", "15")
        Repondre("NC2", "Retour", "1", "100")
        Repondre("NC3", "Erreur", "2.5", "2.4")
        P.NotesDeCréditToolStripMenuItem.PerformClick()

        Dim Doc = Lignes("Facture\2.ndc")
        Assert.Equal({"Alpha", "Ma Société", "Alpha SA", "BE Alpha", "2"}, {Doc(1), Doc(2), Doc(13), Doc(19), Doc(20)})
        Assert.Equal({"21", "4,41", "25,41", "21", "25,41", "2"}, Doc.Skip(27).Take(6))
        Assert.Equal({"NC1", "Remise", "1", "15", "15", "NC3", "Erreur", "2,5", "2,4", "6"}, Doc.Skip(33))
        Assert.Equal("2", Lignes("Default\Data.tsf")(2))
        Assert.EndsWith("Note de crédit n° 2", Lignes("Clients\Alpha.arc").Last())
    End Sub
End Class
