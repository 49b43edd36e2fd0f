''' <summary>
''' Checks the Options form. The VAT button replaces the rate in Data.tsf and in the global TVA, and
''' later invoices use it. The details button reopens the details form. Details and tariff forms are
''' disposed once closed.
''' </summary>
Public Class OptionsTests
    Inherits Scenario

    <Fact>
    Public Sub LeNouveauTauxEstGardeEtSertALaFactureSuivante()
        Dim P = Lancer()
        CreerClients(P, "Alpha")
        Encoder(P, "Alpha", "AWB-1", "Colis", "1", "10")
        Facturer(P, "Alpha")

        Sur(Of Options)(
            Sub(F)
                F.BtTva.PerformClick()
                Assert.Equal({"6,5", "20", "1", "1.2"}, Lignes("Default\Data.tsf"))
                F.BtTva.PerformClick()
                Assert.Equal({"6,5", "20", "1", "1.2"}, Lignes("Default\Data.tsf"))
                F.BtTva.PerformClick()
                ' The third answer, abc, is refused with a message, and the rate stays 6,5.
                Assert.Equal("Les informations mentionnées ne sont pas des chiffres, le taux de TVA n'a pas été modifié.", Dernier())
                Assert.Equal("6,5", Lignes("Default\Data.tsf")(0))
                F.BtQuitter.PerformClick()
            End Sub)
        Repondre("6.5", "6,5", "abc")
        P.OptionsToolStripMenuItem.PerformClick()
        Assert.Equal(6.5, TVA)

        Encoder(P, "Alpha", "AWB-2", "Colis", "1", "100")
        Facturer(P, "Alpha")
        ' Invoice 2: 100 at 6.5% gives 6.5 VAT and 106.5 in all.
        Assert.Equal({"100", "6,5", "106,5", "6,5"}, Lignes("Facture\2.fac").Skip(27).Take(4))
    End Sub

    <Fact>
    Public Sub CoordonneesChangeCoorTsf()
        Dim P = Lancer()
        Sur(Of Options)(Sub(F) F.BtCoor.PerformClick())
        Sur(Of Coor)(
            Sub(F)
                ' The details form opens filled with the current values.
                Assert.Equal("Ma Société", F.TDenSoc.Text)
                F.TDenSoc.Text = "Nouvelle Société"
                F.Button1.PerformClick()
            End Sub)
        Sur(Of Options)(Sub(F) F.BtQuitter.PerformClick())
        P.OptionsToolStripMenuItem.PerformClick()
        ' Empty lines are skipped because Lancer fills only some fields; the first two filled
        ' lines are the name and the first address line.
        Assert.Equal({"Nouvelle Société", "Rue Haute 1"}, Lignes("Default\Coor.tsf").Where(Function(L) L <> "").Take(2))
        Assert.Equal("Nouvelle Société", Utili.DenSoc)
    End Sub

    <Fact>
    Public Sub CoorEtTarifsSontLiberesUneFoisFermes()
        Dim Fenetres As New List(Of Form)
        Repondre("Non")
        Sur(Of Coor)(
            Sub(F)
                Fenetres.Add(F)
                Remplir(F, "Ma Société", "Rue Haute 1", "1000 Bruxelles", "Belgique")
            End Sub)
        Dim P As New Principale
        P.Show()
        Sur(Of Options)(Sub(F) F.BtCoor.PerformClick())
        Sur(Of Coor)(
            Sub(F)
                Fenetres.Add(F)
                F.Button1.PerformClick()
            End Sub)
        Sur(Of Options)(Sub(F) F.BtQuitter.PerformClick())
        P.OptionsToolStripMenuItem.PerformClick()
        Sur(Of Tarifs)(
            Sub(F)
                Fenetres.Add(F)
                F.BtQuitter.PerformClick()
            End Sub)
        P.TarifsToolStripMenuItem.PerformClick()
        ' The three forms are the details form from the first start, the one opened from Options,
        ' and the tariff form.
        Assert.Equal(3, Fenetres.Count)
        Assert.All(Fenetres, Sub(F) Assert.True(F.IsDisposed))
    End Sub
End Class
