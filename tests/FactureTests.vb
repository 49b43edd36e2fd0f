Public Class FactureTests
    Inherits Scenario

    <Fact>
    Public Sub DeuxBordereauxFontLaFactureUn()
        Dim P = Lancer()
        P.FacturationToolStripMenuItem.PerformClick()
        ' With no client yet, the menu gives a message instead of opening the form.
        Assert.Equal("Vous n'avez encore aucun client créé, il n'est pas possible d'établir de facture.", Dernier())

        CreerClients(P, "Alpha", "Beta")
        Encoder(P, "Alpha", "AWB-1", "Colis", "1", "10")
        Encoder(P, "Alpha", "AWB-2", "Palette", "2", "30.5")
        Encoder(P, "Beta", "AWB-3", "Colis", "3", "7")
        Sur(Of Facture)(
            Sub(F)
                F.CbClients.SelectedItem = "Alpha"
                Assert.Equal(2, F.ListLignes.Items.Count)
                ' 10 + 2 × 30.5 = 71 before tax; 21% adds 14.91, for 85.91 in all.
                Assert.Equal("Total TVAC : 85,91 €", F.LabelTTC.Text)
                F.BtFacturer.PerformClick()
                Assert.Equal("Facture n° 1 créée.", Dernier())
                F.CbClients.SelectedItem = "Alpha"
                ' Reselecting Alpha after invoicing finds no slip left, and the invoice button
                ' stays disabled.
                Assert.Equal("Il n'y a aucune prestation à facturer pour ce client.", Dernier())
                Assert.False(F.BtFacturer.Enabled)
                F.CbClients.SelectedItem = "Beta"
                F.BtFacturer.PerformClick()
                Assert.Equal("Facture n° 2 créée.", Dernier())
                F.BtQuitter.PerformClick()
            End Sub)
        P.FacturationToolStripMenuItem.PerformClick()

        Dim Doc = Lignes("Facture\1.fac")
        ' The file has 33 header lines, then five per invoice line: reference, description,
        ' quantity, unit price and line total.
        Assert.Equal(33 + 2 * 5, Doc.Length)
        Assert.Equal({"S", "Alpha", "Ma Société", "Rue Haute 1", "BE 0123.456.789"}, {Doc(0), Doc(1), Doc(2), Doc(5), Doc(10)})
        Assert.Equal({"Alpha SA", "Rue Alpha", "Belgique", "BE Alpha", "1"}, {Doc(13), Doc(16), Doc(18), Doc(19), Doc(20)})
        Assert.Equal({"71", "14,91", "85,91", "21", "85,91", "2"}, Doc.Skip(27).Take(6))
        ' Each Encoder call numbers its lines from R1, so both lines carry R1.
        Assert.Equal({"R1", "Colis", "1", "10", "10", "R1", "Palette", "2", "30,5", "61"}, Doc.Skip(33))
        Assert.All(Enregistrements("Alpha"), Sub(E) Assert.Equal("1", Net(E.NumFacture)))
        Assert.EndsWith("Facture n° 1", Lignes("Clients\Alpha.arc").Last())
        Assert.Equal("2", Lignes("Facture\2.fac")(20))

        P.Dispose()
        P = New Principale
        P.Show()
        Assert.Equal("2", Lignes("Default\Data.tsf")(2))
        Assert.Equal("2", DerNumFact)
    End Sub

    <Fact>
    Public Sub SeulsDesBordereauxEntiersTiennentDansLaLimite()
        Repondre("Oui", "6")
        Sur(Of Coor)(Sub(F) Remplir(F, "Ma Société", "Rue Haute 1", "1000 Bruxelles", "Belgique"))
        Dim P As New Principale
        P.Show()
        CreerClients(P, "Alpha")
        ' Four lines of 1 × 1 each.
        Dim Quatre = {"A", "1", "1", "B", "1", "1", "C", "1", "1", "D", "1", "1"}
        For I = 1 To 4
            Encoder(P, "Alpha", "AWB-" & I, Quatre)
        Next
        Encoder(P, "Alpha", "AWB-5", Quatre.Take(9).ToArray())
        Encoder(P, "Alpha", "AWB-6", Quatre.Take(6).ToArray())
        ' Four slips of four lines, one of three and one of two make 21 lines. The list takes 19,
        ' which is the first five whole slips, and leaves AWB-6 for later.
        Sur(Of Facture)(
            Sub(F)
                F.CbClients.SelectedItem = "Alpha"
                Assert.Equal(19, F.ListLignes.Items.Count)
                F.BtFacturer.PerformClick()
                F.CbClients.SelectedItem = "Alpha"
                Assert.Equal(2, F.ListLignes.Items.Count)
                F.BtQuitter.PerformClick()
            End Sub)
        P.FacturationToolStripMenuItem.PerformClick()
        ' 19 at 6% gives 1.14 VAT and 20.14 in all.
        Assert.Equal({"19", "1,14", "20,14", "6"}, Lignes("Facture\1.fac").Skip(27).Take(4))
        ' Only the sixth slip stays without an invoice number.
        Assert.Equal({"1", "1", "1", "1", "1", ""}, Enregistrements("Alpha").Select(Function(E) Net(E.NumFacture)))
    End Sub
End Class
