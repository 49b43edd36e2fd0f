Imports Microsoft.VisualBasic.FileIO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts on an empty data folder under the user's Documents, $HOME under Mono, which
''' must then be a temporary folder: the folder is wiped first.
''' </summary>
Public MustInherit Class Scenario
    Implements IDisposable

    Protected ReadOnly Dossier As String = Path.Combine(SpecialDirectories.MyDocuments, "Global Fact")

    Public Sub New()
        If Not Dossier.StartsWith(Path.GetTempPath()) Then Throw New InvalidOperationException("HOME doit être un dossier temporaire, pas " & Dossier)
        If Directory.Exists(Dossier) Then Directory.Delete(Dossier, True)
        Ui.Demarrer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Terminer()
    End Sub

    ''' <summary>Starts the program; on a first start the rate is kept and the details are typed.</summary>
    Protected Function Lancer() As Principale
        If Not Directory.Exists(Dossier) Then
            Repondre("Non")
            Sur(Of Coor)(Sub(F) Remplir(F, "Ma Société", "Rue Haute 1", "1000 Bruxelles", "Belgique"))
        End If
        Dim P As New Principale
        P.Show()
        Return P
    End Function

    Protected Shared Sub Remplir(ByVal F As Coor, ByVal DenSoc As String, ByVal Adresse1 As String, ByVal Adresse2 As String, ByVal Pays As String)
        F.TDenSoc.Text = DenSoc
        F.TAdresse1.Text = Adresse1
        F.TAdresse2.Text = Adresse2
        F.TPays.Text = Pays
        F.TTVA.Text = "BE 0123.456.789"
        F.Button1.PerformClick()
    End Sub

    ''' <summary>Creates clients through the Clients menu, as Saisir fills them.</summary>
    Protected Sub CreerClients(ByVal P As Principale, ByVal ParamArray Noms As String())
        Sur(Of ClientsForm)(
            Sub(F)
                For Each Nom In Noms
                    F.BtNouveau.PerformClick()
                    Saisir(F, Nom)
                    F.BtSauver.PerformClick()
                Next
                F.BtQuitter.PerformClick()
            End Sub)
        P.ClientToolStripMenuItem.PerformClick()
    End Sub

    Protected Shared Sub Saisir(ByVal F As ClientsForm, ByVal Nom As String)
        F.TLibInt.Text = Nom
        F.TDenSoc.Text = Nom & " SA"
        F.TAdresse1.Text = "Rue " & Nom
        F.TAdresse2.Text = "1000 Bruxelles"
        F.TPays.Text = "Belgique"
        F.TTVA.Text = "BE " & Nom
    End Sub

    ''' <summary>
    ''' The lines of a data file, named as the program names it under its folder, trimmed: PrintLine
    ''' writes a number with a space on each side.
    ''' </summary>
    Protected Function Lignes(ByVal Nom As String) As String()
        Return File.ReadAllLines(Path.Combine(Dossier, Nom.Replace("\", "/"))).Select(Function(L) L.Trim()).ToArray()
    End Function
End Class
