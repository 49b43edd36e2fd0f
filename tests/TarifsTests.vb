''' <summary>
''' Checks the tariff form on general items in TarifGen.tsf and client items in the client's .trf
''' file: creating items, refusing bad prices and duplicate names, modifying and destroying. Each
''' item takes six lines: internal name, text, price, a True/False flag, stock and the
''' ArticleRupture value. Article fills the three entry fields and saves, and the mode buttons are
''' clicked again before each new item.
''' </summary>
Public Class TarifsTests
    Inherits Scenario

    ''' <summary>
    ''' The caller picks the mode beforehand and, for a client tariff, the client as well.
    ''' </summary>
    Private Shared Sub Article(ByVal F As Tarifs, ByVal LibInt As String, ByVal Texte As String, ByVal Prix As String)
        F.LibIntTarif.Text = LibInt
        F.ArticleTarif.Text = Texte
        F.PrixArticleTarif.Text = Prix
        F.BtSauver.PerformClick()
    End Sub

    <Fact>
    Public Sub LeTarifGeneralGardeUnArticleEtRefuseLesErreurs()
        Dim P = Lancer()
        Sur(Of Tarifs)(
            Sub(F)
                F.BtTarifsGen.PerformClick()
                F.BtExistGen.PerformClick()
                ' With the general tariff empty, BtExistGen gives a message instead of a list.
                Assert.Equal("Le tarif général est vide.", Dernier())
                F.BtTarifsGen.PerformClick()
                F.BtNouveauGen.PerformClick()
                ' 12.5 is accepted with a dot and stored as 12,50.
                Article(F, "ART1", "Transport", "12.5")
                Assert.Equal("Article sauvé dans le tarif.", Dernier())
                F.BtTarifsGen.PerformClick()
                F.BtNouveauGen.PerformClick()
                Article(F, "ART2", "Emballage", "")
                Assert.Equal("Le prix unitaire ne peut-être inexistant.", Dernier())
                Article(F, "ART2", "Emballage", "abc")
                Assert.Equal("Le prix unitaire est invalide.", Dernier())
                ' This refusal comes from the name, since ART1 is already taken.
                Article(F, "ART1", "Emballage", "3")
                Assert.Equal("Cette dénomination interne existe déjà, veuillez la modifier.", Dernier())
                F.BtQuitter.PerformClick()
            End Sub)
        P.TarifsToolStripMenuItem.PerformClick()
        ' Only ART1 was written, flagged True, with zeros in the last two lines.
        Assert.Equal({"ART1", "Transport", "12,50", "True", "0", "0"}, Lignes("Tarifs\TarifGen.tsf"))
    End Sub

    <Fact>
    Public Sub ModifierEtDetruireUnArticleGeneral()
        Dim P = Lancer()
        CreerArticle(P, "ART1", "Transport", "12.5")
        CreerArticle(P, "ART2", "Emballage", "3")
        Sur(Of Tarifs)(
            Sub(F)
                F.BtTarifsGen.PerformClick()
                F.BtExistGen.PerformClick()
                Assert.Equal({"ART1", "ART2"}, F.ListTarifs.Items.Cast(Of String)())
                F.ListTarifs.SelectedItem = "ART1"
                ' Selecting an item loads its fields and locks the internal name.
                Assert.Equal({"ART1", "Transport", "12,50"}, {F.LibIntTarif.Text, F.ArticleTarif.Text, F.PrixArticleTarif.Text})
                Assert.False(F.LibIntTarif.Enabled)
                F.ArticleTarif.Text = "Transport urgent"
                F.PrixArticleTarif.Text = "15"
                F.ArticleStock.Text = "4"
                F.ArticleRupture.Text = "1"
                F.BtModifier.PerformClick()
                ' After Modifier, both mode buttons are enabled again; Détruire below does the
                ' same.
                Assert.Equal({True, True}, {F.BtTarifsGen.Enabled, F.BtTarifsPart.Enabled})
                F.BtTarifsGen.PerformClick()
                F.BtExistGen.PerformClick()
                F.ListTarifs.SelectedItem = "ART2"
                F.BtDetruire.PerformClick()
                Assert.Equal({"ART1"}, F.ListTarifs.Items.Cast(Of String)())
                Assert.Equal({True, True}, {F.BtTarifsGen.Enabled, F.BtTarifsPart.Enabled})
                F.BtQuitter.PerformClick()
            End Sub)
        P.TarifsToolStripMenuItem.PerformClick()
        Sur(Of Tarifs)(
            Sub(F)
                F.BtTarifsGen.PerformClick()
                F.BtNouveauGen.PerformClick()
                Article(F, "ART2", "Emballage", "3")
                ' The destroyed ART2 still reserves its name, because its record stays in the file
                ' flagged False.
                Assert.Equal("Cette dénomination interne existe déjà, veuillez la modifier.", Dernier())
                F.BtQuitter.PerformClick()
            End Sub)
        P.TarifsToolStripMenuItem.PerformClick()
        ' Modifier and Détruire rewrite every price through a number, so the prices are compared as numbers.
        Dim T = Lignes("Tarifs\TarifGen.tsf")
        ' Dropping the indices where I Mod 6 is 2 leaves every field but the price: ART1 as
        ' modified with 4 and 1, and ART2 kept but flagged False.
        Assert.Equal({"ART1", "Transport urgent", "True", "4", "1", "ART2", "Emballage", "False", "0", "0"}, T.Where(Function(L, I) I Mod 6 <> 2))
        Assert.Equal({15.0, 3.0}, {CDbl(T(2)), CDbl(T(8))})
    End Sub

    <Fact>
    Public Sub LeTarifParticulierVaDansLeFichierDuClientEtSeJournalise()
        Dim P = Lancer()
        Sur(Of Tarifs)(
            Sub(F)
                F.BtTarifsPart.PerformClick()
                ' Without clients, the client-tariff mode gives a message.
                Assert.Equal("Impossible de travailler sur les tarifs particuliers, vous n'avez pas encore encodés de clients.", Dernier())
                F.BtQuitter.PerformClick()
            End Sub)
        P.TarifsToolStripMenuItem.PerformClick()
        CreerClients(P, "Alpha", "Beta")
        Sur(Of Tarifs)(
            Sub(F)
                ' Each pass picks the client-tariff mode, a new item and Alpha, then saves at 20.
                For Each Nom In {"P1", "P2"}
                    F.BtTarifsPart.PerformClick()
                    F.BtNouveauPart.PerformClick()
                    F.CB.SelectedItem = "Alpha"
                    Article(F, Nom, "Tarif " & Nom, "20")
                Next
                F.BtTarifsPart.PerformClick()
                F.BtExistPart.PerformClick()
                F.CB.SelectedItem = "Alpha"
                F.ListTarifs.SelectedItem = "P1"
                F.PrixArticleTarif.Text = "18"
                F.BtModifier.PerformClick()
                F.ListTarifs.SelectedItem = "P2"
                F.BtDetruire.PerformClick()
                ' After Détruire, the list of Alpha's items stays shown, holding P1 only.
                Assert.Equal({"P1"}, F.ListTarifs.Items.Cast(Of String)())
                Assert.True(F.GBListe.Visible)
                F.BtQuitter.PerformClick()
            End Sub)
        P.TarifsToolStripMenuItem.PerformClick()
        Dim T = Lignes("Tarifs\Alpha.trf")
        ' P2 stays in Alpha.trf flagged False, while P1 keeps True.
        Assert.Equal({"P1", "Tarif P1", "True", "0", "0", "P2", "Tarif P2", "False", "0", "0"}, T.Where(Function(L, I) I Mod 6 <> 2))
        ' P1 is now 18 and P2 is still 20.
        Assert.Equal({18.0, 20.0}, {CDbl(T(2)), CDbl(T(8))})
        ' Client items go to the client's file only, so TarifGen.tsf stays empty.
        Assert.Equal(0, New FileInfo(Path.Combine(Dossier, "Tarifs", "TarifGen.tsf")).Length)
        Dim Archive = Lignes("Clients\Alpha.arc")
        ' Each archive line has a prefix up to its first space. After that prefix, Alpha's log
        ' holds the four tariff actions in order, following the creation line.
        Assert.Equal({"Création du tarif : P1", "Création du tarif : P2", "Modification du tarif : P1", "Suppression du tarif : P2"}, Archive.Skip(1).Select(Function(L) L.Substring(L.IndexOf(" ") + 1)))
        ' Beta's archive holds only its creation line, so tariff entries are logged for the chosen
        ' client alone.
        Assert.Single(Lignes("Clients\Beta.arc"))
    End Sub
End Class
