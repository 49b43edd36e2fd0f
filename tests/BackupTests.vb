''' <summary>
''' Checks the backup made when the program ends. Quitter must copy each data file, empty ones and
''' any extension included, byte for byte into Backup, mark all five folders OK and leave a last
''' button that closes with no new message. Closing the window instead must mark a folder NO when a
''' source file is missing or a target is locked, report each one, and prune a long client archive
''' after its full copy is made.
''' </summary>
Public Class BackupTests
    Inherits Scenario

    <Fact>
    Public Sub QuitterCopieChaqueFichierUneSeuleFois()
        Dim P = Lancer()
        CreerClients(P, "Alpha")
        CreerArticle(P, "ART1", "Transport", "12.5")
        Encoder(P, "Alpha", "AWB-1", "Colis", "1", "10")
        Facturer(P, "Alpha")
        ' Empty files with other extensions check that the Facture folder is copied whole.
        File.WriteAllText(Path.Combine(Dossier, "Facture", "2.ndc"), "")
        File.WriteAllText(Path.Combine(Dossier, "Facture", "1.sui"), "")

        P.QuitterToolStripMenuItem.PerformClick()
        For Each Nom In {"Clients\ListCli.tsf", "Clients\Alpha.cli", "Clients\Alpha.arc", "Tarifs\Alpha.trf", "Tarifs\TarifGen.tsf", "Encodages\Alpha.enc",
                         "Default\Data.tsf", "Default\Coor.tsf", "Facture\1.fac", "Facture\2.ndc", "Facture\1.sui"}
            Assert.Equal(File.ReadAllBytes(Path.Combine(Dossier, Nom.Replace("\", "/"))), File.ReadAllBytes(Path.Combine(Dossier, "Backup", Nom.Replace("\", "/"))))
        Next
        Assert.Equal({"OK", "OK", "OK", "OK", "OK"}, {P.LabelOkClients.Text, P.LabelOkTarifs.Text, P.LabelOkEncodages.Text, P.LabelOkDefault.Text, P.LabelOkFacture.Text})
        Assert.True(P.BtQuitterApp.Visible)
        ' Counted before the click to show that it adds no message.
        Dim Avant = Textes.Count
        P.BtQuitterApp.PerformClick()
        Assert.False(P.Visible)
        Assert.Equal(Avant, Textes.Count)
    End Sub

    <Fact>
    Public Sub FermerLaFenetreSignaleUnFichierManquantEtEpureLesArchives()
        Dim P = Lancer()
        CreerClients(P, "Alpha", "Beta")
        Dim Archive = Path.Combine(Dossier, "Clients", "Alpha.arc")
        ' A 1200-line archive, which the backup copies in full before pruning it.
        File.WriteAllLines(Archive, Enumerable.Range(1, 1200).Select(Function(I) "ligne " & I))
        File.Delete(Path.Combine(Dossier, "Encodages", "Beta.enc"))
        File.WriteAllText(Path.Combine(Dossier, "Facture", "1.fac"), "")
        Directory.CreateDirectory(Path.Combine(Dossier, "Backup", "Facture"))

        ' FileShare.None keeps the target locked during Close, so the Facture copy fails.
        Using Verrou As New FileStream(Path.Combine(Dossier, "Backup", "Facture", "1.fac"), FileMode.Create, FileAccess.Write, FileShare.None)
            P.Close()
        End Using
        Assert.Equal({"OK", "OK", "NO", "OK", "NO"}, {P.LabelOkClients.Text, P.LabelOkTarifs.Text, P.LabelOkEncodages.Text, P.LabelOkDefault.Text, P.LabelOkFacture.Text})
        Assert.Equal({"Problème lors de la copie de backup des fichiers, le dossier Encodages", "Problème lors de la copie de backup des fichiers, le dossier Facture"},
                     Textes.Where(Function(T) T.StartsWith("Problème")).Select(Function(T) T.Substring(0, T.IndexOf(" peut comporter des erreurs"))))
        Assert.Equal("Backup effectué, évitez de sortir de cette manière afin de pouvoir consulter les messages d'erreurs pouvant survenir lors du backup.", Dernier())
        Assert.Equal(1200, Lignes("Backup\Clients\Alpha.arc").Length)
        Dim Reste = Lignes("Clients\Alpha.arc")
        ' 1200 − 450 leaves 750 lines, starting at ligne 451, plus one line recording the pruning.
        Assert.Equal(751, Reste.Length)
        Assert.Equal({"ligne 451", "ligne 1200"}, {Reste(0), Reste(749)})
        Assert.EndsWith("Epuration du fichier d'archive, suppression de 450 éléments.", Reste(750))
        ' Beta's short archive is not pruned and keeps its single line.
        Assert.Single(Lignes("Clients\Beta.arc"))
    End Sub
End Class
