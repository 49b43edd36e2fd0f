Imports Microsoft.VisualBasic.FileIO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts as a first start: the data folder that the program made under the user's
''' Documents, $HOME under Mono, is wiped after each test. $HOME must then be a new temporary folder.
''' </summary>
Public MustInherit Class Scenario
    Implements IDisposable

    ''' <summary>The program's data folder, as Principale_Load names it.</summary>
    Protected ReadOnly Property Dossier As String
        Get
            Return DossierApp
        End Get
    End Property

    Public Sub New()
        If Not SpecialDirectories.MyDocuments.StartsWith(Path.GetTempPath()) Then Throw New InvalidOperationException("HOME doit être un dossier temporaire, pas " & SpecialDirectories.MyDocuments)
        Effacer()
        ' A new process starts without the user's details; the module keeps them between tests.
        Utili = New Utilisateur
        Ui.Demarrer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            Ui.Terminer()
        Finally
            Effacer()
            ' A WebBrowser left to the finalizer shuts Mono's browser down for all: let that happen now, not in the next test.
            GC.Collect()
            GC.WaitForPendingFinalizers()
        End Try
    End Sub

    Private Shared Sub Effacer()
        If DossierApp IsNot Nothing AndAlso Directory.Exists(DossierApp) Then Directory.Delete(DossierApp, True)
    End Sub

    ''' <summary>Starts the program for the first time: the rate is kept and the details are typed.</summary>
    Protected Function Lancer() As Principale
        Repondre("Non")
        Sur(Of Coor)(Sub(F) Remplir(F, "Ma Société", "Rue Haute 1", "1000 Bruxelles", "Belgique"))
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

    Protected Sub CreerArticle(ByVal P As Principale, ByVal LibInt As String, ByVal Article As String, ByVal Prix As String)
        Sur(Of Tarifs)(
            Sub(F)
                F.BtTarifsGen.PerformClick()
                F.BtNouveauGen.PerformClick()
                F.LibIntTarif.Text = LibInt
                F.ArticleTarif.Text = Article
                F.PrixArticleTarif.Text = Prix
                F.BtSauver.PerformClick()
                F.BtQuitter.PerformClick()
            End Sub)
        P.TarifsToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Stores a slip for the client through the Encodages menu, dated today, with manual lines
    ''' given as description, quantity and unit price, one after the other.
    ''' </summary>
    Protected Sub Encoder(ByVal P As Principale, ByVal Client As String, ByVal Awb As String, ByVal ParamArray Lignes As String())
        Sur(Of ChoixClientEncodage)(Sub(F) F.CbClients.SelectedItem = Client)
        Repondre(Date.Today.ToString("d"), Awb)
        Sur(Of Encodage)(
            Sub(F)
                Dim Boutons = {F.ButLigne1, F.ButLigne2, F.ButLigne3, F.ButLigne4}
                For I = 0 To Lignes.Length \ 3 - 1
                    Boutons(I).PerformClick()
                Next
                F.Button3.PerformClick()
            End Sub)
        For I = 0 To Lignes.Length \ 3 - 1
            Repondre("R" & (I + 1), Lignes(3 * I), Lignes(3 * I + 1), Lignes(3 * I + 2))
        Next
        Sur(Of SuiteEncodage)(Sub(F) F.BtSauver.PerformClick())
        Repondre("Non", "Oui")
        P.EncodageDePrestationsToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>Invoices the client's stored slips through the Facturations menu.</summary>
    Protected Sub Facturer(ByVal P As Principale, ByVal Client As String)
        Sur(Of Facture)(
            Sub(F)
                F.CbClients.SelectedItem = Client
                F.BtFacturer.PerformClick()
                F.BtQuitter.PerformClick()
            End Sub)
        P.FacturationToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>The records of a client's .enc, read back as the program reads them.</summary>
    Friend Function Enregistrements(ByVal Client As String) As List(Of StructEncodage)
        Dim Liste As New List(Of StructEncodage)
        Dim Enr As StructEncodage
        FileOpen(9, Path.Combine(Dossier, "Encodages", Client & ".enc"), OpenMode.Random, OpenAccess.Read, OpenShare.Shared, Len(Enr))
        For I = 1 To (LOF(9) + Len(Enr) - 1) \ Len(Enr)
            FileGet(9, Enr, I)
            Liste.Add(Enr)
        Next
        FileClose(9)
        Return Liste
    End Function

    ''' <summary>A fixed-length field as text: FilePut pads with spaces, or with NULs when the field is empty.</summary>
    Protected Shared Function Net(ByVal Champ As String) As String
        Return Champ.Replace(vbNullChar, "").Trim()
    End Function

    ''' <summary>
    ''' The lines of a data file, named as the program names it under its folder, trimmed: PrintLine
    ''' writes a number with a space on each side.
    ''' </summary>
    Protected Function Lignes(ByVal Nom As String) As String()
        Return File.ReadAllLines(Path.Combine(Dossier, Nom.Replace("\", "/"))).Select(Function(L) L.Trim()).ToArray()
    End Function
End Class
