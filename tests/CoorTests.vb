''' <summary>
''' Checks the details form shown at first start: its required fields, the sixteen lines it writes
''' to Coor.tsf, and how the main form reads them back on the next start. Repondre("Non") answers
''' the VAT-rate prompt that comes first. Sur sets up the form's actions before the new Principale
''' is shown.
''' </summary>
Public Class CoorTests
    Inherits Scenario

    <Fact>
    Public Sub UnChampObligatoireVideEstRefuseSansRienEcrire()
        Repondre("Non")
        Sur(Of Coor)(
            Sub(F)
                Dim Champs = {F.TDenSoc, F.TAdresse1, F.TAdresse2, F.TPays}
                Dim Messages = {"La dénomination est obligatoire, si vous n'en avez pas inroduisez ici le nom de contact.",
                                "L'adresse est obligatoire.", "L'adresse complète est obligatoire.", "L'adresse complète est obligatoire."}
                ' Each pass fills all four required fields with x and empties one of them. The
                ' message matches that field, Coor.tsf stays at zero bytes, and the form stays
                ' open.
                For I = 0 To 3
                    For Each C In Champs
                        C.Text = "x"
                    Next
                    Champs(I).Text = ""
                    F.Button1.PerformClick()
                    Assert.Equal(Messages(I), Dernier())
                    Assert.Equal(0, New FileInfo(Path.Combine(Dossier, "Default", "Coor.tsf")).Length)
                    Assert.True(F.Visible)
                Next
                Remplir(F, "Ma Société", "Rue Haute 1", "1000 Bruxelles", "Belgique")
            End Sub)
        Dim P As New Principale
        P.Show()
        Assert.Equal(16, Lignes("Default\Coor.tsf").Length)
    End Sub

    <Fact>
    Public Sub LesSeizeLignesSontEcritesPuisRelues()
        Dim Valeurs = Enumerable.Range(1, 16).Select(Function(I) "valeur " & I).ToArray()
        Repondre("Non")
        Sur(Of Coor)(
            Sub(F)
                ' The fields are listed in the order their values land in Coor.tsf, one line each.
                Dim Champs = {F.TDenSoc, F.TService, F.TContact, F.TAdresse1, F.TAdresse2, F.TPays, F.TTel, F.TFax,
                              F.TGSM, F.TMail, F.TWeb, F.TTVA, F.TRC, F.TAPE, F.TSIRET, F.TCCP}
                For I = 0 To 15
                    Champs(I).Text = Valeurs(I)
                Next
                F.Button1.PerformClick()
            End Sub)
        Dim P As New Principale
        P.Show()
        Assert.Equal(Valeurs, Lignes("Default\Coor.tsf"))
        P.Dispose()

        Utili = New Utilisateur
        Textes.Clear()
        P = New Principale
        P.Show()
        Assert.Empty(Textes)
        Assert.Equal({"valeur 1", "valeur 4", "valeur 12", "valeur 16"}, {Utili.DenSoc, Utili.Adresse1, Utili.TVA, Utili.CCP})
        Assert.True(P.Visible)
    End Sub
End Class
