''' <summary>
''' Checks the first start: the folders and files the main form creates, the defaults in Data.tsf,
''' the VAT-rate prompt and the value typed into it, and the help menu.
''' </summary>
Public Class DemarrageTests
    Inherits Scenario

    <Fact>
    Public Sub PremierDemarrageCreeLesDossiersEtLesFichiers()
        Dim P = Lancer()
        For Each Nom In {"Clients", "Backup", "Tarifs", "Encodages", "Default", "Facture"}
            Assert.True(Directory.Exists(Path.Combine(Dossier, Nom)), Nom)
        Next
        For Each Nom In {"Default\LicLic.tsf", "Clients\ListCli.tsf", "Tarifs\TarifGen.tsf", "Default\Coor.tsf"}
            Assert.True(File.Exists(Path.Combine(Dossier, Nom.Replace("\", "/"))), Nom)
        Next
        Assert.Equal({"21", "20", "(Vide)", "1.2"}, Lignes("Default\Data.tsf"))
        Assert.Contains("Le taux de TVA par défaut est fixé à 21%, désirez-vous le modifier?", Textes)
        Assert.Contains("Coordonnés sauvées.", Textes)
        Assert.EndsWith("(Version de démonstration).", P.Text)
        Assert.True(P.Visible)
    End Sub

    <Fact>
    Public Sub LeTauxTapeAuPremierDemarrageEstEcrit()
        Repondre("Oui", "6.5")
        Sur(Of Coor)(Sub(F) Remplir(F, "Ma Société", "Rue Haute 1", "1000 Bruxelles", "Belgique"))
        Dim P As New Principale
        P.Show()
        ' A rate typed with a dot, 6.5, is stored with a comma and read back as 6.5.
        Assert.Equal({"6,5", "20", "(Vide)", "1.2"}, Lignes("Default\Data.tsf"))
        Assert.Equal(6.5, TVA)
    End Sub

    <Fact>
    Public Sub LeMenuAidesOuvreLAide()
        Dim P = Lancer()
        Sur(Of Aide)(
            Sub(F)
                ' The help address is set before the Aide form is shown, so the handler can check
                ' it.
                Assert.Equal("http://www.fictisoft.example/gf/aide/aide.html", AidePos)
                F.Close()
            End Sub)
        P.AideToolStripMenuItem.PerformClick()
    End Sub
End Class
