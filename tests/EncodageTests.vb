''' <summary>
''' Drives the slip-encoding path: the client chooser, then the date and AWB prompts, then the
''' Encodage form where lines are picked, then SuiteEncodage where they are summed and saved. Prompt
''' answers are set up in the order the forms ask for them, and the encoding menu click then runs
''' the whole chain. Saved slips are read back from the client's .enc file with Enregistrements.
''' </summary>
Public Class EncodageTests
    Inherits Scenario

    <Fact>
    Public Sub UnBordereauSauveDevientUnEnregistrement()
        Dim P = Lancer()
        CreerClients(P, "Alpha")
        CreerArticle(P, "ART1", "Transport express", "12.5")
        Dim Jour = Date.Today.AddDays(-3)
        Sur(Of ChoixClientEncodage)(Sub(F) F.CbClients.SelectedItem = "Alpha")
        ' The date three days back is accepted, and the AWB is the second answer.
        Repondre(Jour.ToString("d"), "AWB-001")
        Sur(Of Encodage)(
            Sub(F)
                F.ButLigne1.PerformClick()
                F.LBTg.SelectedItem = "ART1"
                F.BtUtiliser.PerformClick()
                F.Button3.PerformClick()
            End Sub)
        Repondre("M1", "Main d'oeuvre", "2", "40.25", "3", "ART1", "Transport express")
        Sur(Of SuiteEncodage)(
            Sub(F)
                ' 80.5 + 37.5 = 118, shown with a comma and two decimals.
                Assert.Equal("Total : 118,00 €", F.LabelTotal.Text)
                Assert.Equal(2, F.ListLignes.Items.Count)
                F.BtSauver.PerformClick()
            End Sub)
        Repondre("Non", "Oui")
        P.EncodageDePrestationsToolStripMenuItem.PerformClick()

        Dim Enr = Assert.Single(Enregistrements("Alpha"))
        ' NumFacture stays blank until the slip is invoiced.
        Assert.Equal({"AWB-001", "Alpha", ""}, {Net(Enr.AWB), Net(Enr.NomClient), Net(Enr.NumFacture)})
        Assert.Equal(Jour, Enr.DateOperation)
        Assert.Equal(2, Enr.NbreLigneUtilisee)
        ' Unused lines read as empty once Net strips the padding.
        Assert.Equal({"M1", "Main d'oeuvre", "ART1", "Transport express", ""}, {Net(Enr.Ligne1.Reference), Net(Enr.Ligne1.Description), Net(Enr.Ligne2.Reference), Net(Enr.Ligne2.Description), Net(Enr.Ligne3.Description)})
        Assert.Equal({2, 40.25, 80.5, 3, 12.5, 37.5}, {Enr.Ligne1.Quantite, Enr.Ligne1.PU, Enr.Ligne1.Total, Enr.Ligne2.Quantite, Enr.Ligne2.PU, Enr.Ligne2.Total})
        Assert.EndsWith("Encodage du bordereau : AWB-001", Lignes("Clients\Alpha.arc").Last())
    End Sub

    <Fact>
    Public Sub UnSecondBordereauSAjouteApresLePremier()
        Dim P = Lancer()
        CreerClients(P, "Alpha")
        Encoder(P, "Alpha", "AWB-1", "Colis", "1", "10")
        ' The second call appends a record after the first instead of replacing it: 2 × 30 = 60
        ' and 1 × 5 = 5.
        Encoder(P, "Alpha", "AWB-2", "Palette", "2", "30", "Attente", "1", "5")
        Dim Liste = Enregistrements("Alpha")
        Assert.Equal(2, Liste.Count)
        Assert.Equal({"AWB-1", "Colis", "AWB-2", "Palette", "Attente"}, {Net(Liste(0).AWB), Net(Liste(0).Ligne1.Description), Net(Liste(1).AWB), Net(Liste(1).Ligne1.Description), Net(Liste(1).Ligne2.Description)})
        Assert.Equal({10.0, 60.0, 5.0}, {Liste(0).Ligne1.Total, Liste(1).Ligne1.Total, Liste(1).Ligne2.Total})
    End Sub

    <Fact>
    Public Sub UneDateFutureEstRedemandeeEtUnTarifVideLeDit()
        Dim P = Lancer()
        CreerClients(P, "Alpha")
        Sur(Of ChoixClientEncodage)(Sub(F) F.CbClients.SelectedItem = "Alpha")
        ' A date two days ahead is refused, then text that is not a date, and the prompt is asked
        ' again until today is given.
        Repondre(Date.Today.AddDays(2).ToString("d"), "pas une date", Date.Today.ToString("d"), "AWB-3")
        Sur(Of Encodage)(
            Sub(F)
                Assert.Equal(Date.Today, CDate(F.TxtDate.Text))
                ' With both tariffs empty, each list holds a single placeholder line and the
                ' general-tariff group is disabled.
                Assert.Equal({"Le tarif général est vide."}, F.LBTg.Items.Cast(Of String)())
                Assert.Equal({"Le tarif particulier est vide."}, F.LBTp.Items.Cast(Of String)())
                Assert.False(F.GBTg.Enabled)
                F.Button2.PerformClick()
            End Sub)
        Repondre("Non", "Oui")
        P.EncodageDePrestationsToolStripMenuItem.PerformClick()
        Assert.Contains("Date non valide, vous ne pouvez pas encoder une prestation future.", Textes)
        Assert.Contains("Date invalide.", Textes)
    End Sub

    <Fact>
    Public Sub ModifierNEcritRienEtGardeLesLignes()
        Dim P = Lancer()
        CreerClients(P, "Alpha")
        Sur(Of ChoixClientEncodage)(Sub(F) F.CbClients.SelectedItem = "Alpha")
        Repondre(Date.Today.ToString("d"), "AWB-4")
        Sur(Of Encodage)(
            Sub(F)
                F.ButLigne1.PerformClick()
                F.Button3.PerformClick()
                Assert.True(F.Visible)
                Assert.Equal("Colis", F.TBDes1.Text)
                Assert.Equal(0, New FileInfo(Path.Combine(Dossier, "Encodages", "Alpha.enc")).Length)
                F.Button2.PerformClick()
            End Sub)
        Repondre("R1", "Colis", "1", "10")
        Sur(Of SuiteEncodage)(Sub(F) F.BtModifier.PerformClick())
        Repondre("Non", "Oui")
        P.EncodageDePrestationsToolStripMenuItem.PerformClick()
        ' The archive holds only the creation line, so no encoding entry was logged.
        Assert.Single(Lignes("Clients\Alpha.arc"))
    End Sub
End Class
