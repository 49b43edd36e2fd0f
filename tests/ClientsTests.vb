''' <summary>
''' Exercises client creation, validation, editing and deletion through the client form, then checks
''' the files the program leaves in its data folder. Each test starts the program with Lancer. The
''' form's clicks are set up with Sur before the menu click that shows the form. Afterwards the test
''' inspects ListCli.tsf, each client's .cli and .arc files, and the .trf and .enc files.
''' ListCli.tsf holds four lines per client: name, number, creation date and a True/False flag.
''' </summary>
Public Class ClientsTests
    Inherits Scenario

    <Fact>
    Public Sub DeuxClientsCreesOntLeursFichiers()
        Dim P = Lancer()
        CreerClients(P, "Alpha", "Beta")
        Dim Jour = CStr(Date.Today)
        ' Alpha gets number 1 and Beta number 2; both are dated today and flagged True.
        Assert.Equal({"Alpha", "1", Jour, "True", "Beta", "2", Jour, "True"}, Lignes("Clients\ListCli.tsf"))
        For Each Nom In {"Alpha", "Beta"}
            ' RDataUC returns an empty string for a client it loads and leaves that client's
            ' details in the Fact fields checked on the next line.
            Assert.Equal("", RDataUC(Nom))
            Assert.Equal({Nom & " SA", "Rue " & Nom, "Belgique", "BE " & Nom}, {Fact.CDenSoc, Fact.CAdresse1, Fact.CPays, Fact.CTVA})
            ' The tariff and encoding files exist from the moment of creation but stay at zero
            ' bytes until something is written to them.
            Assert.Equal(0, New FileInfo(Path.Combine(Dossier, "Tarifs", Nom & ".trf")).Length)
            Assert.Equal(0, New FileInfo(Path.Combine(Dossier, "Encodages", Nom & ".enc")).Length)
            ' The archive holds a single line, the creation entry, after a prefix.
            Assert.EndsWith("Création du client : " & Nom, Assert.Single(Lignes("Clients\" & Nom & ".arc")))
        Next
        Assert.Equal("2", Lignes("Clients\Beta.cli")(17))
    End Sub

    <Fact>
    Public Sub UnNomPrisOuUnChampVideEstRefuse()
        Dim P = Lancer()
        CreerClients(P, "Alpha")
        Sur(Of ClientsForm)(
            Sub(F)
                F.BtNouveau.PerformClick()
                Saisir(F, "")
                F.BtSauver.PerformClick()
                Assert.Equal("Vous devez donner à ce client une dénomination interne.", Dernier())
                ' A duplicate name is refused even when another field differs, so the Autre rue
                ' text is never written; Alpha.cli still shows Rue Alpha further down.
                Saisir(F, "Alpha")
                F.TAdresse1.Text = "Autre rue"
                F.BtSauver.PerformClick()
                Assert.Equal("Cette dénomination interne existe déjà, veuillez la modifier.", Dernier())
                Saisir(F, "Beta")
                ' With only the country emptied, the address message comes back, so the country
                ' counts as part of the full address.
                F.TPays.Text = ""
                F.BtSauver.PerformClick()
                Assert.Equal("L'adresse complète est obligatoire.", Dernier())
                F.BtQuitter.PerformClick()
            End Sub)
        P.ClientToolStripMenuItem.PerformClick()
        ' Four lines means Alpha alone: none of the three refused saves added a record.
        Assert.Equal(4, Lignes("Clients\ListCli.tsf").Length)
        Assert.Equal("Rue Alpha", Lignes("Clients\Alpha.cli")(4))
        Assert.False(File.Exists(Path.Combine(Dossier, "Clients", "Beta.cli")))
    End Sub

    <Fact>
    Public Sub ModifierReecritLaFiche()
        Dim P = Lancer()
        CreerClients(P, "Alpha")
        Sur(Of ClientsForm)(
            Sub(F)
                F.ListClients.SelectedItem = "Alpha"
                ' Selecting a client loads its details and locks the internal name, so Modifier
                ' can change only the other fields.
                Assert.False(F.TLibInt.Enabled)
                Assert.Equal("BE Alpha", F.TTVA.Text)
                F.TTel.Text = "02 123 45 67"
                F.TAdresse2.Text = ""
                F.BtModifier.PerformClick()
                ' Modifier applies the same full-address rule as saving a new client.
                Assert.Equal("L'adresse complète est obligatoire.", Dernier())
                F.TAdresse2.Text = "4000 Liège"
                F.BtModifier.PerformClick()
                F.BtQuitter.PerformClick()
            End Sub)
        P.ClientToolStripMenuItem.PerformClick()
        Dim Fiche = Lignes("Clients\Alpha.cli")
        Assert.Equal({"Alpha", "4000 Liège", "02 123 45 67", "BE Alpha", "1"}, {Fiche(0), Fiche(5), Fiche(7), Fiche(12), Fiche(17)})
        Assert.EndsWith("Modification du client : Alpha", Lignes("Clients\Alpha.arc")(1))
    End Sub

    <Fact>
    Public Sub UnClientDetruitQuitteLesListesEtGardeSesFichiers()
        Dim P = Lancer()
        CreerClients(P, "Alpha", "Beta")
        Sur(Of ClientsForm)(
            Sub(F)
                F.ListClients.SelectedItem = "Alpha"
                F.BtDetruire.PerformClick()
                ' Détruire removes Alpha from the form's list at once.
                Assert.Equal({"Beta"}, F.ListClients.Items.Cast(Of String)())
                F.BtNouveau.PerformClick()
                Saisir(F, "Alpha")
                F.BtSauver.PerformClick()
                ' The destroyed client's name stays taken, since its record remains in
                ' ListCli.tsf.
                Assert.Equal("Cette dénomination interne existe déjà, veuillez la modifier.", Dernier())
                F.BtQuitter.PerformClick()
            End Sub)
        ' The Oui answer is set up before the menu click, together with the form's clicks, and
        ' goes to the deletion.
        Repondre("Oui")
        P.ClientToolStripMenuItem.PerformClick()
        ' Alpha's record is kept, with its flag turned to False instead of being removed.
        Assert.Equal({"Alpha", "1", CStr(Date.Today), "False"}, Lignes("Clients\ListCli.tsf").Take(4))
        Assert.EndsWith("Suppression du client : Alpha", Lignes("Clients\Alpha.arc").Last())
        For Each Nom In {"Clients\Alpha.cli", "Tarifs\Alpha.trf", "Encodages\Alpha.enc"}
            ' Destroying a client keeps its .cli, .trf and .enc files.
            Assert.True(File.Exists(Path.Combine(Dossier, Nom.Replace("\", "/"))), Nom)
        Next

        Sur(Of ChoixClientEncodage)(
            Sub(F)
                ' The encoding client chooser, and the particular-tariff chooser below, list only
                ' active clients, here Beta.
                Assert.Equal({"Beta"}, F.CbClients.Items.Cast(Of String)())
                F.Close()
            End Sub)
        P.EncodageDePrestationsToolStripMenuItem.PerformClick()
        Sur(Of Tarifs)(
            Sub(F)
                F.BtTarifsPart.PerformClick()
                F.BtExistPart.PerformClick()
                Assert.Equal({"Beta"}, F.CB.Items.Cast(Of String)())
                F.BtQuitter.PerformClick()
            End Sub)
        P.TarifsToolStripMenuItem.PerformClick()
    End Sub
End Class
