Imports System.IO

Public Class Principale
    ''' <summary>
    ''' Guards against running Backup twice. The Closing handler backs up only while this is False,
    ''' and the Quitter menu sets it to True before its own backup.
    ''' </summary>
    Dim Espion As Boolean = False

    Private Sub Principale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Fiche As New Coor
        Dim Fiche2 As Splash

        Espion = False

        GBBackup.Visible = False
        GBBackup.Enabled = False

        ' The splash dialog is modal and runs before any folder or file is created.
        Fiche2 = New Splash

        Fiche2.ShowDialog()

        Me.Text = Version & " - Fictisoft (2011)."

        'Vérification des dossiers du programme.
        DossierApp = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' Every data folder sits under Documents\Global Fact. Each CreateDirectory call leaves an
        ' existing folder and its files untouched.
        DossierApp = DossierApp & "\Global Fact"

        Directory.CreateDirectory(DossierApp)

        DossierClient = DossierApp & "\Clients"
        Directory.CreateDirectory(DossierClient)
        DossierBackup = DossierApp & "\Backup"
        Directory.CreateDirectory(DossierBackup)
        DossierTarifs = DossierApp & "\Tarifs"
        Directory.CreateDirectory(DossierTarifs)
        DossierEncodage = DossierApp & "\Encodages"
        Directory.CreateDirectory(DossierEncodage)
        DossierDefault = DossierApp & "\Default"
        Directory.CreateDirectory(DossierDefault)
        DossierFacture = DossierApp & "\Facture"
        Directory.CreateDirectory(DossierFacture)

        'Ouverture du fichier Licence.
        FileLic = DossierDefault & "\LicLic.tsf"
        ' Opening in Append mode creates the file empty if it is missing and leaves existing
        ' content intact. Errors are ignored here, so the licence date below may come from a file
        ' that was never created.
        Try
            FileOpen(1, FileLic, OpenMode.Append, OpenAccess.ReadWrite, OpenShare.Default)
            FileClose(1)
        Catch ex As Exception
        End Try
        ' The licence file's creation day; the trial period counts from that day.
        DateLicence = File.GetCreationTime(FileLic).Date

        'Ouverture du fichier ListCli.
        ListCli = DossierClient & "\ListCli.tsf"
        Try
            FileOpen(1, ListCli, OpenMode.Append, OpenAccess.ReadWrite, OpenShare.Default)
            FileClose(1)
        Catch ex As Exception
            MsgBox("Création du fichier ListCli.tsf en erreure : " & Err.Description, MsgBoxStyle.Critical, Version)
        End Try

        'Ouverture du fichier TarifGen.
        TarifGen = DossierTarifs & "\TarifGen.tsf"
        Try
            FileOpen(1, TarifGen, OpenMode.Append, OpenAccess.ReadWrite, OpenShare.Default)
            FileClose(1)
        Catch ex As Exception
            MsgBox("Création du fichier TarifGen.tsf en erreure : " & Err.Description, MsgBoxStyle.Critical, Version)
        End Try

        'Ouverture du fichier Data.
        DataChem = DossierDefault & "\Data.tsf"
        Try
            FileOpen(1, DataChem, OpenMode.Append, OpenAccess.ReadWrite, OpenShare.Default)
            FileClose(1)
        Catch ex As Exception
            MsgBox("Création du fichier DataChem.tsf en erreure : " & Err.Description, MsgBoxStyle.Critical, Version)
        End Try

        'Ouveture du fichier Coor.
        CoorUtil = DossierDefault & "\Coor.tsf"
        Try
            FileOpen(1, CoorUtil, OpenMode.Append, OpenAccess.ReadWrite, OpenShare.Default)
            FileClose(1)
        Catch ex As Exception
            MsgBox("Création du fichier Coor.tsf en erreure : " & Err.Description, MsgBoxStyle.Critical, Version)
        End Try

        'Si FileLic vide alors version DEMO sinon version ACTIF.
        If FileLen(FileLic) = 0 Then
            TypeDeVersion = "demo"
        Else
            Try
                FileOpen(1, FileLic, OpenMode.Input, OpenAccess.Read, OpenShare.Default)
                NomUtilisateur = LineInput(1)
                Code = LineInput(1)
                FileClose(1)
                If VerifLic(NomUtilisateur, Code) Then
                    TypeDeVersion = "actif"
                Else
                    TypeDeVersion = "demo"
                End If
            Catch ex As Exception
                TypeDeVersion = "demo"
            End Try
        End If

        ' FileClose with no argument closes every open file number. This frees number 1 even if
        ' the Try above failed after opening it.
        FileClose()

        'Si en DEMO Et date du jour est sup. à 15 jours de la date de création du fichier Licence alors Activation.
        If TypeDeVersion = "demo" Then
            ' Whole dates are compared, so the period runs across the turn of a year. Example: file
            ' created on 20 December gives the activation dialog from 5 January on.
            If DateLicence.AddDays(15) < Date.Today Then
                Dim Fiche3 As New ProcedureActivationvb
                Fiche3.ShowDialog()
            End If
        End If

        'Modifie le titre en fonction de la version.
        If TypeDeVersion = "actif" Then Me.Text = Version & " (commerciale) - Fictisoft - licence accordée à " & NomUtilisateur
        If TypeDeVersion = "demo" Then Me.Text = Version & " (commerciale) - Fictisoft - (Version de démonstration)."

        'Si FileLen fileChem= 0 alors créer un fichier chem.tsf sinon ouvre le fichier en lecture seule et défini TVA et NbreLigneSurFacture.
        Dim Reponse As Integer
        Dim TauxTVA As Double

        ' Data.tsf holds four lines: VAT rate, number of invoice lines, last invoice number
        ' ("(Vide)" when none) and software version.
        If FileLen(DataChem) = 0 Then
            TauxTVA = 21
            Reponse = MsgBox("Le taux de TVA par défaut est fixé à 21%, désirez-vous le modifier?", MsgBoxStyle.YesNo, Version)
            If Reponse = vbYes Then
                Dim NewTVA As String
                NewTVA = InputBox("Nouveau taux de TVA : ", Version)
                ' InputBox also returns an empty string on Cancel, so cancelling sets the rate to
                ' 0.
                If NewTVA.Length = 0 Then
                    TauxTVA = 0
                Else
                    ' A dot is turned into a comma so that "5.5" converts as 5,5 when the current
                    ' culture uses a comma decimal separator. Text that still fails to convert
                    ' sets the rate to 0.
                    NewTVA = Replace(NewTVA, ".", ",")
                    Try
                        TauxTVA = NewTVA
                    Catch ex As Exception
                        MsgBox("Les informations mentionnées ne sont pas des chiffres, le taux de TVA est maintenant fixé à 0%, vous pouvez le modifier dans les menus 'Options' => 'Options' => 'Taux de TVA'.", MsgBoxStyle.Critical, Version)
                        TauxTVA = 0
                    End Try
                End If
            End If

            FileOpen(1, DataChem, OpenMode.Output, OpenAccess.Write)
            PrintLine(1, TauxTVA) 'Taux de TVA
            PrintLine(1, 20) 'Nombre de ligne pour la facture.
            PrintLine(1, "(Vide)") 'Dernier Num de Facture.
            PrintLine(1, NumVer) 'Version du logiciel.
            FileClose(1)
        Else
            FileOpen(1, DataChem, OpenMode.Input, OpenAccess.Read)
            TVA = LineInput(1)
            NbreLigneSurFacture = LineInput(1)
            DerNumFact = LineInput(1)
            LineInput(1)
            FileClose(1)
        End If
        ' Data.tsf is read again here so that TVA, NbreLigneSurFacture and DerNumFact are loaded
        ' whether the file was just written or already existed.
        FileOpen(1, DataChem, OpenMode.Input, OpenAccess.Read)
        TVA = LineInput(1)
        NbreLigneSurFacture = LineInput(1)
        DerNumFact = LineInput(1)
        LineInput(1)
        FileClose(1)

        'Definir Longueur du champ "EncodageTrv".
        TailleRecEncodage = Len(EncodageTrv)

        'Définir la date du jour.
        DateActuelle = Date.Today

        'Si Fichier coor est vide alors demande les coor.
        If FileLen(CoorUtil) = 0 Then
            MsgBox("Avant de poursuivre l'utilisation du logiciel Global Fact vous devez introduire vos coordonnées complètes, ces informations seront reproduites sur vos documents.", MsgBoxStyle.Information, Version)
            EtatCoor = False
            Fiche.ShowDialog()
            If EtatCoor = False Then
                MsgBox("Sans ces informations Global Fact ne peut pas établir de documents correctes.", MsgBoxStyle.Critical, Version)
                Me.Close()
            End If
        Else 'Sinon ouvre le fichier et chage les coor.
            ' Coor.tsf must hold these 16 lines in this order. A shorter or unreadable file goes
            ' to the Catch, which asks for the details again.
            Try
                FileOpen(1, CoorUtil, OpenMode.Input, OpenAccess.Read)
                Utili.DenSoc = LineInput(1)
                Utili.Service = LineInput(1)
                Utili.Contact = LineInput(1)
                Utili.Adresse1 = LineInput(1)
                Utili.Adresse2 = LineInput(1)
                Utili.Pays = LineInput(1)
                Utili.Tel = LineInput(1)
                Utili.Fax = LineInput(1)
                Utili.GSM = LineInput(1)
                Utili.Mail = LineInput(1)
                Utili.Web = LineInput(1)
                Utili.TVA = LineInput(1)
                Utili.RC = LineInput(1)
                Utili.APE = LineInput(1)
                Utili.SIRET = LineInput(1)
                Utili.CCP = LineInput(1)
                FileClose(1)
                EtatCoor = True
            Catch ex As Exception
                MsgBox("Ouverture du fichier Coor.tsf en erreure : " & Err.Description, MsgBoxStyle.Critical, Version)
                EtatCoor = False
                MsgBox("Sans ces informations Global Fact ne peut pas établir de documents correctes.", MsgBoxStyle.Critical, Version)
                Fiche.ShowDialog()
                If EtatCoor = False Then
                    MsgBox("Sans ces informations Global Fact ne peut pas établir de documents correctes.", MsgBoxStyle.Critical, Version)
                    Me.Close()
                End If
            End Try
        End If
        Fiche.Dispose()

    End Sub

    ''' <summary>
    ''' Copies each data folder into Backup\&lt;same folder name&gt;, overwriting earlier copies,
    ''' and shows an OK/NO status per folder. It then shortens client .arc history files longer than
    ''' 1000 lines.
    ''' </summary>
    Private Sub Backup()
        Dim X As Integer
        Dim Y As Integer = 0
        Dim Destin As String
        Dim NameFile As String

        GBBackup.Visible = True
        GBBackup.Enabled = True

        'Création dossier de backup.
        Destin = DossierBackup & "\Clients"
        Directory.CreateDirectory(Destin)
        LBClients.Items.Clear()
        LBClients.Items.Add("Copie du dossier Clients")
        LBClients.Items.Add("Copie des fichiers")
        FileCopy(ListCli, Destin & "\ListCli.tsf")
        LBClients.Items.Add("ListCli.tsf")

        ' An empty client list means only ListCli.tsf itself is copied.
        If FileLen(ListCli) = 0 Then LabelOkClients.Text = "OK"

        If FileLen(ListCli) <> 0 Then
            Try
                FileOpen(1, ListCli, OpenMode.Input, OpenAccess.Read)
                ' Each client record in ListCli.tsf is four lines. Only the first, the client's
                ' file name without extension, is used; the other three are skipped. The loop body
                ' runs at least once, which the FileLen check above makes safe.
                Do
                    NameFile = LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    ' Each client needs both a .cli and an .arc file. A missing one raises, stops
                    ' the remaining clients and shows NO.
                    FileCopy(DossierClient & "\" & NameFile & ".cli", Destin & "\" & NameFile & ".cli")
                    FileCopy(DossierClient & "\" & NameFile & ".arc", Destin & "\" & NameFile & ".arc")
                    LBClients.Items.Add(NameFile & ".cli  / .arc")
                Loop While Not EOF(1)
                FileClose(1)
                LabelOkClients.Text = "OK"
            Catch
                MsgBox("Problème lors de la copie de backup des fichiers, le dossier client peut comporter des erreurs : " & Err.Description, MsgBoxStyle.Critical, Version)
                FileClose(1)
                LabelOkClients.Text = "NO"
                LabelOkClients.ForeColor = Color.Red
            End Try
        End If

        LBClients.Refresh()

        'Backup des fichiers tarifs.
        Destin = DossierBackup & "\Tarifs"
        Directory.CreateDirectory(Destin)
        LBTarifs.Items.Clear()
        LBTarifs.Items.Add("Copie du dossier Tarifs")
        LBTarifs.Items.Add("Copie des fichiers")
        FileCopy(TarifGen, Destin & "\TarifGen.tsf")
        LBTarifs.Items.Add("TarifGen.tsf")

        ' Tariff and service-entry files are named per client, so the client list also drives
        ' these loops.
        If FileLen(ListCli) = 0 Then LabelOkTarifs.Text = "OK"

        If FileLen(ListCli) <> 0 Then
            Try
                FileOpen(1, ListCli, OpenMode.Input, OpenAccess.Read)
                Do
                    NameFile = LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    FileCopy(DossierTarifs & "\" & NameFile & ".trf", Destin & "\" & NameFile & ".trf")
                    LBTarifs.Items.Add(NameFile & ".trf")
                Loop While Not EOF(1)
                FileClose(1)
                LabelOkTarifs.Text = "OK"
            Catch
                MsgBox("Problème lors de la copie de backup des fichiers, le dossier tarifs peut comporter des erreurs : " & Err.Description, MsgBoxStyle.Critical, Version)
                FileClose(1)
                LabelOkTarifs.Text = "NO"
                LabelOkTarifs.ForeColor = Color.Red
            End Try
        End If

        LBTarifs.Refresh()

        'Backup des fichiers encodages.
        Destin = DossierBackup & "\Encodages"
        Directory.CreateDirectory(Destin)
        LBEncodages.Items.Clear()
        LBEncodages.Items.Add("Copie du dossier Encodages")
        LBEncodages.Items.Add("Copie des fichiers")

        If FileLen(ListCli) = 0 Then LabelOkEncodages.Text = "OK"

        If FileLen(ListCli) <> 0 Then
            Try
                FileOpen(1, ListCli, OpenMode.Input, OpenAccess.Read)
                Do
                    NameFile = LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    FileCopy(DossierEncodage & "\" & NameFile & ".enc", Destin & "\" & NameFile & ".enc")
                    LBEncodages.Items.Add(NameFile & ".enc")
                Loop While Not EOF(1)
                FileClose(1)
                LabelOkEncodages.Text = "OK"
            Catch
                MsgBox("Problème lors de la copie de backup des fichiers, le dossier Encodages peut comporter des erreurs : " & Err.Description, MsgBoxStyle.Critical, Version)
                FileClose(1)
                LabelOkEncodages.Text = "NO"
                LabelOkEncodages.ForeColor = Color.Red
            End Try
        End If

        LBEncodages.Refresh()

        'Backup du dossier default.
        Destin = DossierBackup & "\Default"
        Directory.CreateDirectory(Destin)
        LBDefault.Items.Clear()
        LBDefault.Items.Add("Copie du dossier Default")
        LBDefault.Items.Add("Copie des fichiers")
        Try
            FileCopy(DataChem, Destin & "\Data.tsf")
            LBDefault.Items.Add("Data.tsf")
            FileCopy(CoorUtil, Destin & "\Coor.tsf")
            LBDefault.Items.Add("Coor.tsf")
            LabelOkDefault.Text = "OK"
        Catch ex As Exception
            MsgBox("Problème lors de la copie de backup des fichiers, le dossier Default peut comporter des erreurs : " & Err.Description, MsgBoxStyle.Critical, Version)
            LabelOkDefault.Text = "NO"
            LabelOkDefault.ForeColor = Color.Red
        End Try

        LBDefault.Refresh()

        'Backup du dossier factures.
        Destin = DossierBackup & "\Facture"
        Directory.CreateDirectory(Destin)
        LBFacture.Items.Clear()
        LBFacture.Items.Add("Copie du dossier Facture")
        LBFacture.Items.Add("Copie des fichiers factures")
        Try
            Try
                ' Dir with a pattern returns the first match; Dir() with no argument returns the
                ' next one.
                NameFile = Dir(DossierFacture & "\*.fac")
                If NameFile = "" Then GoTo SortieF
                FileCopy(DossierFacture & "\" & NameFile, Destin & "\" & NameFile)
                LBFacture.Items.Add(NameFile)
                ' This loop has no exit condition. It ends when Dir() returns "" and FileCopy on
                ' the bare folder path throws into the inner Catch, which takes that error alone;
                ' any other error goes to the outer Catch and shows NO.
                Do
                    NameFile = Dir()
                    FileCopy(DossierFacture & "\" & NameFile, Destin & "\" & NameFile)
                    LBFacture.Items.Add(NameFile)
                Loop
            Catch When NameFile = ""
            End Try
' Reached directly when no file matches, so an empty folder still shows OK.
SortieF:
            LabelOkFacture.Text = "OK"
        Catch ex As Exception
            MsgBox("Problème lors de la copie de backup des fichiers, le dossier Facture peut comporter des erreurs : " & Err.Description, MsgBoxStyle.Critical, Version)
            LabelOkFacture.Text = "NO"
            LabelOkFacture.ForeColor = Color.Red
        End Try

        LBFacture.Refresh()

        'Backup du dossier Factures (NDC).
        LBFacture.Items.Add("Copie des fichiers notes de crédit")
        Try
            Try
                NameFile = Dir(DossierFacture & "\*.ndc")
                If NameFile = "" Then GoTo Sortie
                FileCopy(DossierFacture & "\" & NameFile, Destin & "\" & NameFile)
                LBFacture.Items.Add(NameFile)
                Do
                    NameFile = Dir()
                    FileCopy(DossierFacture & "\" & NameFile, Destin & "\" & NameFile)
                    LBFacture.Items.Add(NameFile)
                Loop
            Catch When NameFile = ""
            End Try
Sortie:
            If LabelOkFacture.Text <> "NO" Then LabelOkFacture.Text = "OK"
        Catch ex As Exception
            MsgBox("Problème lors de la copie de backup des fichiers, le dossier Facture peut comporter des erreurs : " & Err.Description, MsgBoxStyle.Critical, Version)
            LabelOkFacture.Text = "NO"
            LabelOkFacture.ForeColor = Color.Red
        End Try

        LBFacture.Refresh()

        'Backup du fichier de suivi.
        LBFacture.Items.Add("Copie des fichiers de suivit")
        Try
            Try 'Copie du fichier .sui.
                NameFile = Dir(DossierFacture & "\*.sui")
                If NameFile = "" Then GoTo Sortie3
                FileCopy(DossierFacture & "\" & NameFile, Destin & "\" & NameFile)
                LBFacture.Items.Add(NameFile)
                Do
                    NameFile = Dir()
                    FileCopy(DossierFacture & "\" & NameFile, Destin & "\" & NameFile)
                    LBFacture.Items.Add(NameFile)
                Loop
            Catch When NameFile = ""
            End Try
Sortie3:
            If LabelOkFacture.Text <> "NO" Then LabelOkFacture.Text = "OK"
        Catch ex As Exception
            MsgBox("Problème lors de la copie de backup des fichiers, le dossier Facture peut comporter des erreurs : " & Err.Description, MsgBoxStyle.Critical, Version)
            LabelOkFacture.Text = "NO"
            LabelOkFacture.ForeColor = Color.Red
        End Try

        LBFacture.Refresh()

        LBEpure.Items.Clear()
        LBEpure.Items.Add("Vérification des fichiers *.arc")

        ' Trimming pass: each client's .arc history is cut down to its last 750 lines once it
        ' exceeds 1000.
        If FileLen(ListCli) <> 0 Then
            Try
                FileOpen(1, ListCli, OpenMode.Input, OpenAccess.Read)
                Do
                    NameFile = LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    Try
                        If FileLen(DossierClient & "\" & NameFile & ".arc") <> 0 Then
                            FileOpen(2, DossierClient & "\" & NameFile & ".arc", OpenMode.Input, OpenAccess.Default)
                            Y = 0
                            ' Counts the lines of the archive. Y ends as the line count of a
                            ' non-empty file.
                            Do
                                Y += 1
                                LineInput(2)
                            Loop While Not EOF(2)
                            FileClose(2)
                            If Y > 1000 Then
                                LBEpure.Items.Add("Epuration du fichier " & NameFile & ".arc")
                                FileOpen(2, DossierClient & "\" & NameFile & ".arc", OpenMode.Input, OpenAccess.Default)
                                FileOpen(3, DossierClient & "\tmp.arc", OpenMode.Append, OpenAccess.Default)
                                ' Y becomes the number of leading lines to drop. Example: 1200
                                ' lines gives Y = 450; 450 lines are skipped and the last 750 are
                                ' copied to tmp.arc.
                                Y -= 750
                                For X = 1 To Y
                                    LineInput(2)
                                Next
                                Do
                                    PrintLine(3, LineInput(2))
                                Loop While Not EOF(2)
                                FileClose(3)
                                FileClose(2)
                                ' The original is deleted only after tmp.arc is fully written and
                                ' closed; then tmp.arc takes its name.
                                Kill(DossierClient & "\" & NameFile & ".arc")
                                Rename(DossierClient & "\tmp.arc", DossierClient & "\" & NameFile & ".arc")
                                'Enregistrer le mouvement dans le fichier arc.
                                NameFileArchive = DossierClient & "\" & NameFile & ".arc"
                                FileOpen(2, NameFileArchive, OpenMode.Append, OpenAccess.Default)
                                ' The log line goes after the kept 750, so a trimmed file holds
                                ' 751 lines.
                                PrintLine(2, DateTime.Today & "-" & TimeString & " Epuration du fichier d'archive, suppression de " & Y & " éléments.")
                                FileClose(2)
                            Else
                                LBEpure.Items.Add("Vérification du fichier " & NameFile & ".arc")
                            End If
                        End If
                    Catch ex As Exception
                        ' A failure on one client is reported, its files are released and the
                        ' partial tmp.arc dropped, and the loop moves on to the next client.
                        MsgBox("Problème lors de la tentative d'épuration du fichier : " & NameFile & ".arc ." & Err.Description, MsgBoxStyle.Exclamation, Version)
                        FileClose(2, 3)
                        File.Delete(DossierClient & "\tmp.arc")
                    End Try
                Loop While Not EOF(1)
                FileClose(1)
            Catch
            End Try
        End If

        LBEpure.Refresh()
        LabelInfo.Text = "Les fichiers ont été copiés dans le dossier 'Backup' présent dans le dossier de l'application (" & DossierBackup & "), il est conseillé de faire une copie de ce dossier sur un autre support                  (CD-Rom/Disquette) le plus souvent possible."
        LabelInfo.Visible = True
        ' The exit button appears only once every step has finished. It closes the form while
        ' Espion is already True, so no second backup runs.
        BtQuitterApp.Visible = True
    End Sub

    Private Sub BtQuitterApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQuitterApp.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any close not started from the Quitter menu (for example the window's close box) backs up
    ''' here. Espion is set first so this runs only once.
    ''' </summary>
    Private Sub Principale_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If Espion = False Then
            Espion = True
            Backup()
            MsgBox("Backup effectué, évitez de sortir de cette manière afin de pouvoir consulter les messages d'erreurs pouvant survenir lors du backup.", MsgBoxStyle.Exclamation, Version)
        End If
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        'Envoi e-mail.
        Try
            ' Opens the default mail program through a mailto link. Failure only shows a message.
            System.Diagnostics.Process.Start("mailto:contact@fictisoft.example?subject=En provenance de Global Fact")
        Catch ex As Exception
            MsgBox("Impossible d'envoyer le mail via votre logiciel de courrier : " & Err.Description, MsgBoxStyle.Exclamation, Version)
        End Try

    End Sub

    Private Sub ClientToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientToolStripMenuItem.Click
        Dim Fiche As New ClientsForm
        Fiche.ShowDialog()
    End Sub

    Private Sub TarifsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TarifsToolStripMenuItem.Click
        Dim Fiche As New Tarifs
        Fiche.ShowDialog()
        Fiche.Dispose()
    End Sub

    Private Sub EncodageDePrestationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncodageDePrestationsToolStripMenuItem.Click
        Dim Fiche As New ChoixClientEncodage
        Fiche.ShowDialog()
    End Sub

    Private Sub FacturationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacturationToolStripMenuItem.Click
        Dim Fiche As New Facture
        Fiche.ShowDialog()
    End Sub

    Private Sub NotesDeCréditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotesDeCréditToolStripMenuItem.Click
        Dim Fiche As New NoteC
        Fiche.ShowDialog()
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Dim Fiche As New Options
        Fiche.ShowDialog()
    End Sub

    Private Sub AideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AideToolStripMenuItem.Click
        Dim Fiche As New Aide
        AidePos = "http://www.fictisoft.example/gf/aide/aide.html"
        Fiche.ShowDialog()
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem.Click
        ' Disables the menu and hides Panel1, which covers GBBackup, so the backup progress
        ' becomes visible. Setting Espion first stops the later close from backing up again.
        MenuStrip1.Enabled = False
        Espion = True
        Panel1.Visible = False
        Label4.Text = Version & Chr(10)
        Label4.Text = Label4.Text & "Fictisoft (Jean Exemple)" + Chr(10)
        Label4.Text = Label4.Text & "Rue de l'Exemple 1" + Chr(10)
        Label4.Text = Label4.Text & "0000 Exempleville - Belgique" + Chr(10)
        Label4.Text = Label4.Text & "contact@fictisoft.example"
        Backup()
    End Sub
End Class
