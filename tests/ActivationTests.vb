''' <summary>
''' Checks activation. Wrong name and code pairs are refused without writing LicLic.tsf or closing
''' the dialog. A pair written straight into LicLic.tsf still leaves the main window in
''' demonstration mode, and an expired demonstration brings up the activation dialog both soon after
''' the end and long after.
''' </summary>
Public Class ActivationTests
    Inherits Scenario

    <Fact>
    Public Sub UnCodeFauxOuUnNomCourtEstRefuse()
        Dim P = Lancer()
        Dim Fichier = Path.Combine(Dossier, "Default", "LicLic.tsf")
        Dim A As New ProcedureActivationvb
        A.Show()
        ' BtCode asks for the name and then the code, so these four answers make two attempts:
        ' Utilisateur with 1-2-3, then Abc with an empty code.
        Repondre("Utilisateur", "1-2-3", "Abc", "")
        A.BtCode.PerformClick()
        A.BtCode.PerformClick()
        Assert.Equal({"Ce nom d'utilisateur et ce code d'accès ne correspondent pas, veuillez les vérifier."}, Textes.Where(Function(T) T.StartsWith("Ce nom")).Distinct())
        Assert.Equal(2, Textes.Where(Function(T) T.StartsWith("Ce nom")).Count())
        ' A refused pair returns before FileOpen, so the file keeps its zero length.
        Assert.Equal(0, New FileInfo(Fichier).Length)
        Assert.True(A.Visible)
        A.Dispose()
    End Sub

    <Fact>
    Public Sub UnCodeFauxLaisseLaDemonstration()
        Dim P = Lancer()
        P.Dispose()
        File.WriteAllLines(Path.Combine(Dossier, "Default", "LicLic.tsf"), {"Utilisateur", "1-2-3"})
        P = New Principale
        P.Show()
        Assert.EndsWith("(Version de démonstration).", P.Text)
    End Sub

    <Fact>
    Public Sub LaDemonstrationFiniDemandeLActivationMemeUnAnPlusTard()
        Dim P = Lancer()
        P.Dispose()
        Dim Fichier = Path.Combine(Dossier, "Default", "LicLic.tsf")
        For Each Jours In {16, 360}
            ' The file's date is moved back 16 days, just past the 15 in the message, and then 360
            ' days.
            File.SetLastWriteTime(Fichier, Date.Today.AddDays(-Jours))
            Sur(Of ProcedureActivationvb)(
                Sub(F)
                    Assert.StartsWith("La période de démonstration de 15 jours est terminée.", F.LabelInfo.Text)
                    ' Closing this dialog ends the program: the test takes that handler off first.
                    Dim Fin = GetType(ProcedureActivationvb).GetMethod("ProcedureActivationvb_FormClosing", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                    ' The delegate is built on the same instance and method, which RemoveHandler
                    ' needs in order to find the subscription.
                    RemoveHandler F.FormClosing, DirectCast([Delegate].CreateDelegate(GetType(FormClosingEventHandler), F, Fin), FormClosingEventHandler)
                    F.Close()
                End Sub)
            P = New Principale
            P.Show()
            P.Dispose()
        Next
    End Sub
End Class
