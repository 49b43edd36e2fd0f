''' <summary>
''' Manages price lists: a general one and one per client, each stored as a text file of six-line
''' records (internal name, invoice label, price, active flag, stock, restock level). The user first
''' picks general or client mode, which sets the shared TarifName path. The matching "existing" or
''' "new" button then either fills ListTarifs with the active records of that file or opens an empty
''' entry form. Saving appends a record. Editing and deleting rewrite the whole file through a
''' temporary copy. Changes to client price lists are also logged to a per-client archive file.
''' </summary>
Public Class Tarifs
    ''' <summary>
    ''' Remembers which client-mode button was pressed last, "Nouveau" or "Existant", so that
    ''' CB_SelectedIndexChanged knows whether to open an empty form or load the chosen client's
    ''' list; while it is still empty, choosing a client does neither.
    ''' </summary>
    Dim Choix As String = ""

    Private Sub BtQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQuitter.Click
        Me.Close()
    End Sub

    Private Sub BtAide_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles BtAide.Click
        Dim LaAide As New Aide()
        ' AidePos is a shared value, and it is set before ShowDialog so it is already in place
        ' when the modal help window is shown.
        AidePos = "http://www.aide-tarifs.example/gf/aide/tarifs.html"
        LaAide.ShowDialog()
    End Sub

    ''' <summary>
    ''' Puts the form in its starting state: no price file chosen, and only the general/client
    ''' choice offered, with the list, the entry group and the follow-up buttons hidden.
    ''' </summary>
    Private Sub Tarifs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Gestion des tarifs. (ver" & NumVer & ")"
        TarifName = ""
        GBTarifs.Visible = False
        GBListe.Visible = False
        BtExistGen.Visible = False
        BtNouveauGen.Visible = False
        BtExistPart.Visible = False
        BtNouveauPart.Visible = False
    End Sub

    ''' <summary>
    ''' General mode points TarifName at the general file and locks both mode buttons. They are
    ''' unlocked again by BtAnnuler, a successful save, edit or delete, or by an empty-list path.
    ''' </summary>
    Private Sub BtTarifsGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtTarifsGen.Click
        CB.Visible = False
        TarifName = TarifGen
        BtExistGen.Visible = True
        BtNouveauGen.Visible = True
        BtTarifsGen.Enabled = False
        BtTarifsPart.Enabled = False
    End Sub

    ''' <summary>
    ''' Client mode is allowed only if ListCli has at least one active client. Showing BtExistPart
    ''' and BtNouveauPart only in that case is what lets their handlers read ListCli without
    ''' checking its length first.
    ''' </summary>
    Private Sub BtTarifsPart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtTarifsPart.Click
        CB.Visible = False
        Dim LInfoCli As StructListCli
        Dim NumberCli As Integer = 0
        ' An empty file is handled here because the Do...Loop While below always reads one record
        ' before it tests EOF, and LineInput on an empty file would fail.
        If FileLen(ListCli) = 0 Then
            NumberCli = 0
        Else
            Try
                FileOpen(1, ListCli, OpenMode.Input)
                ' Each client record takes four lines: name, number, creation data and active
                ' flag. Only records whose flag reads back as True are counted, so a file that
                ' holds only inactive clients still gives zero.
                Do
                    LInfoCli.LibInt = LineInput(1)
                    LInfoCli.NumCli = LineInput(1)
                    LInfoCli.DCre = LineInput(1)
                    LInfoCli.Etat = LineInput(1)
                    If LInfoCli.Etat = True Then
                        NumberCli = NumberCli + 1
                    End If
                Loop While EOF(1) = False
                FileClose(1)
            Catch ex As Exception
                MsgBox("Accès au fichier ListCli.tsf en erreure : " & Err.Description, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
                FileClose(1)
                Exit Sub
            End Try
        End If
        ' For example, three records with flags True, False, True give NumberCli = 2, and the two
        ' client buttons appear; if every flag is False, only the message is shown.
        If NumberCli = 0 Then
            MsgBox("Impossible de travailler sur les tarifs particuliers, vous n'avez pas encore encodés de clients.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Version)
        Else
            BtExistPart.Visible = True
            BtNouveauPart.Visible = True
            BtTarifsGen.Enabled = False
            BtTarifsPart.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Returns to the mode choice without touching any file. It also clears the follow-up buttons
    ''' and both groups, so the next mode starts from a clean form.
    ''' </summary>
    Private Sub BtAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtAnnuler.Click
        CB.Visible = False
        BtTarifsGen.Enabled = True
        BtTarifsPart.Enabled = True
        BtExistPart.Visible = False
        BtNouveauPart.Visible = False
        BtExistGen.Visible = False
        BtNouveauGen.Visible = False
        GBListe.Visible = False
        GBTarifs.Visible = False
    End Sub

    ''' <summary>
    ''' Opens an empty entry form for a new record in the file TarifName points to, which is the
    ''' general file after BtTarifsGen.
    ''' </summary>
    Private Sub BtNouveauGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtNouveauGen.Click
        LibIntTarif.Text = ""
        ArticleTarif.Text = ""
        PrixArticleTarif.Text = ""
        ArticleStock.Text = ""
        ArticleRupture.Text = ""

        LibIntTarif.Enabled = True
        BtExistPart.Visible = False
        BtNouveauPart.Visible = False
        BtExistGen.Visible = False
        BtNouveauGen.Visible = False
        GBTarifs.Visible = True

        ' Only Save is allowed, because no existing record is loaded that Modify or Delete could
        ' match by its internal name.
        BtModifier.Enabled = False
        BtDetruire.Enabled = False
        BtSauver.Enabled = True
    End Sub

    ''' <summary>
    ''' Lists the active records of the general file in ListTarifs. Picking one then loads it
    ''' through ListTarifs_SelectedIndexChanged.
    ''' </summary>
    Private Sub BtExistGen_Click(ByVal sender As System.Object, _
   ByVal e As System.EventArgs) Handles BtExistGen.Click
        Dim NbreArticles As Integer = 0
        LibIntTarif.Enabled = False
        BtExistPart.Visible = False
        BtNouveauPart.Visible = False
        BtExistGen.Visible = False
        BtNouveauGen.Visible = False
        ListTarifs.Items.Clear()
        Dim LInfoTarifs As StructTarifs

        ' The length test uses TarifGen while the read uses TarifName; the two are the same file
        ' here because BtTarifsGen set TarifName = TarifGen.
        If FileLen(TarifGen) = 0 Then ''Fichier vide.
            MsgBox("Le tarif général est vide.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            BtTarifsGen.Enabled = True
            BtTarifsPart.Enabled = True
            BtExistPart.Visible = False
            BtNouveauPart.Visible = False
            BtExistGen.Visible = False
            BtNouveauGen.Visible = False
            GBListe.Visible = False
            GBTarifs.Visible = False
        Else
            Try
                FileOpen(1, TarifName, OpenMode.Input, OpenAccess.Read) ''Ouvert pour LECTURE
                Do
                    LInfoTarifs.LibInt = LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    LInfoTarifs.Etat = LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    If LInfoTarifs.Etat = True Then
                        ListTarifs.Items.Add(LInfoTarifs.LibInt)
                        NbreArticles += 1
                    End If
                Loop While EOF(1) = False
                FileClose(1)
            Catch ex As Exception
                MsgBox("Erreur, impossible d'accéder au tarif général : " & Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
                FileClose(1)
                Exit Sub
            End Try

            ' The file is not empty but every record is inactive. This is handled as an empty list
            ' and the mode buttons are unlocked again.
            If NbreArticles = 0 Then
                MsgBox("Le tarif général est vide.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
                GBListe.Visible = False
                BtTarifsGen.Enabled = True
                BtTarifsPart.Enabled = True
            Else
                GBListe.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Client "new" mode fills CB with the active client names. The entry form opens only after a
    ''' client is picked, through CB_SelectedIndexChanged and NouveauPart.
    ''' </summary>
    Private Sub BtNouveauPart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtNouveauPart.Click
        Choix = "Nouveau"
        LibIntTarif.Enabled = True
        BtExistPart.Visible = False
        BtNouveauPart.Visible = False
        BtExistGen.Visible = False
        BtNouveauGen.Visible = False

        CB.Items.Clear()
        Dim LInfoCli As StructListCli
        Try
            FileOpen(1, ListCli, OpenMode.Input)
            Do
                LInfoCli.LibInt = LineInput(1)
                LInfoCli.NumCli = LineInput(1)
                LInfoCli.DCre = LineInput(1)
                LInfoCli.Etat = LineInput(1)
                If LInfoCli.Etat = True Then
                    CB.Items.Add(LInfoCli.LibInt)
                End If
            Loop While EOF(1) = False
            FileClose(1)
        Catch ex As Exception
            MsgBox("Accès au fichier ListCli.tsf en erreure : " & Err.Description, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
            FileClose(1)
            Exit Sub
        End Try

        ' Making CB visible is the last step. A load error leaves it hidden, so no client can be
        ' picked from a list that was only half filled.
        CB.Visible = True

    End Sub

    ''' <summary>
    ''' Same client list as BtNouveauPart, but Choix = "Existant" makes a client pick go to
    ''' ExistantPart, which lists that client's records.
    ''' </summary>
    Private Sub BtExistPart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtExistPart.Click

        Choix = "Existant"
        LibIntTarif.Enabled = False
        BtExistPart.Visible = False
        BtNouveauPart.Visible = False
        BtExistGen.Visible = False
        BtNouveauGen.Visible = False

        CB.Items.Clear()
        Dim LInfoCli As StructListCli
        Try
            FileOpen(1, ListCli, OpenMode.Input)
            Do
                LInfoCli.LibInt = LineInput(1)
                LInfoCli.NumCli = LineInput(1)
                LInfoCli.DCre = LineInput(1)
                LInfoCli.Etat = LineInput(1)
                If LInfoCli.Etat = True Then
                    CB.Items.Add(LInfoCli.LibInt)
                End If
            Loop While EOF(1) = False
            FileClose(1)
        Catch ex As Exception
            MsgBox("Accès au fichier ListCli.tsf en erreure : " & Err.Description, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
            FileClose(1)
            Exit Sub
        End Try

        CB.Visible = True

    End Sub

    ''' <summary>
    ''' Checks the form, refuses an internal name already in the file, then appends a new active
    ''' record to TarifName. The three numeric fields are made comma-decimal so that CDbl can parse
    ''' them.
    ''' </summary>
    Private Sub BtSauver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSauver.Click
        Dim Verif As Boolean
        Dim LInfoTarifs As StructTarifs
        Dim TestDouble As Double = 0

        ' Dots are turned into commas before parsing. For example, "12.5" becomes "12,5", passes
        ' CDbl, and with a comma-decimal culture FormatNumber stores it as "12,50".
        PrixArticleTarif.Text = PrixArticleTarif.Text.Replace(".", ",")
        If PrixArticleTarif.Text = "" Then
            MsgBox("Le prix unitaire ne peut-être inexistant.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
            PrixArticleTarif.Focus()
            Exit Sub
        Else

            Try
                TestDouble = CDbl(PrixArticleTarif.Text)
            Catch
                MsgBox("Le prix unitaire est invalide.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
                PrixArticleTarif.Focus()
                Exit Sub
            End Try

            ' The price is stored as this formatted text, so a saved file holds exactly what the
            ' box shows.
            PrixArticleTarif.Text = FormatNumber(PrixArticleTarif.Text, 2)
        End If


        If ArticleTarif.Text.Length = 0 Then
            MsgBox("Vous devez donner à cet article une formulation correcte apparaissant sur la facture.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
            Exit Sub
        ElseIf LibIntTarif.Text.Length = 0 Then
            MsgBox("Vous devez donner à cet article une dénomination interne.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
            Exit Sub
        End If

        ArticleStock.Text = ArticleStock.Text.Replace(".", ",")
        ' An empty stock or restock field becomes "0" rather than an error; only text that CDbl
        ' cannot parse is refused.
        If ArticleStock.Text.Length = 0 Then ArticleStock.Text = "0"
        Try
            TestDouble = CDbl(ArticleStock.Text)
        Catch
            MsgBox("La quantité en stock n'est pas valide.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
            ArticleStock.Focus()
            Exit Sub
        End Try

        ArticleRupture.Text = ArticleRupture.Text.Replace(".", ",")
        If ArticleRupture.Text.Length = 0 Then ArticleRupture.Text = "0"
        Try
            TestDouble = CDbl(ArticleRupture.Text)
        Catch
            MsgBox("Le niveau de rupture du stock n'est pas valide.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
            ArticleRupture.Focus()
            Exit Sub
        End Try

        'Test si la dénomination existe déjà.
        Verif = False
        ' Every record is scanned, inactive ones included, so a name that was deleted still blocks
        ' a new record with the same internal name.
        If FileLen(TarifName) = 0 Then
            Verif = False 'Fichier Vide.
        Else
            Try
                FileOpen(1, TarifName, OpenMode.Input, OpenAccess.Read)
                Do
                    LInfoTarifs.LibInt = LineInput(1)
                    LInfoTarifs.Article = LineInput(1)
                    LInfoTarifs.Prix = LineInput(1)
                    LInfoTarifs.Etat = LineInput(1)
                    LInfoTarifs.Stock = LineInput(1)
                    LInfoTarifs.Rupture = LineInput(1)
                    If LInfoTarifs.LibInt = LibIntTarif.Text Then
                        Verif = True
                        Exit Do
                    End If
                Loop While EOF(1) = False
                FileClose(1)
            Catch ex As System.Exception
                MsgBox("Impossible d'ouvrir le fichier du tarif : " & Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Global Fact1.0")
                FileClose(1)
            End Try
        End If

        If Verif = True Then
            MsgBox("Cette dénomination interne existe déjà, veuillez la modifier.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            Exit Sub
        Else
            'Sauver le nouveau tarif.
            LInfoTarifs.Etat = True
            ' The new record is always active. Its fields are taken straight from the text boxes
            ' as they stand after the checks above.
            LInfoTarifs.LibInt = LibIntTarif.Text
            LInfoTarifs.Article = ArticleTarif.Text
            LInfoTarifs.Prix = PrixArticleTarif.Text
            LInfoTarifs.Stock = ArticleStock.Text
            LInfoTarifs.Rupture = ArticleRupture.Text
            Try
                ' Append mode adds the record at the end. The six lines are written in the same
                ' order the readers expect, and the price comes from the formatted box.
                FileOpen(1, TarifName, OpenMode.Append, OpenAccess.Write)
                PrintLine(1, LInfoTarifs.LibInt)
                PrintLine(1, LInfoTarifs.Article)
                PrintLine(1, PrixArticleTarif.Text)
                PrintLine(1, LInfoTarifs.Etat)
                PrintLine(1, LInfoTarifs.Stock)
                PrintLine(1, LInfoTarifs.Rupture)
                FileClose(1)
            Catch ex As System.Exception
                MsgBox("Impossible d'ouvrir le fichier des tarifs, les tarifs ne sont peut-être plus accessibles : " & Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Global Fact1.0")
                FileClose(1)
                Exit Sub
            End Try
            MsgBox("Article sauvé dans le tarif.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Version)

            ' Only client files are logged. NameFileArchive was pointed at the chosen client's
            ' .arc file by CB_SelectedIndexChanged.
            If Not TarifName = TarifGen Then
                FileOpen(1, NameFileArchive, OpenMode.Append)
                PrintLine(1, Date.Today & "-" & TimeString & " Création du tarif : " & LInfoTarifs.LibInt)
                FileClose(1)
            End If
            ' Back to the mode choice with an empty form. BtAnnuler is hidden here, and nothing in
            ' this file makes it visible again.
            GBTarifs.Visible = False
            BtTarifsGen.Enabled = True
            BtTarifsPart.Enabled = True
            LibIntTarif.Text = ""
            ArticleTarif.Text = ""
            PrixArticleTarif.Text = ""
            ArticleStock.Text = ""
            ArticleRupture.Text = ""
            CB.Visible = False
            BtAnnuler.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Loads the selected record into the form for editing or deletion. Only Modify and Delete are
    ''' enabled, and the internal name is locked because it is the key those two handlers match on.
    ''' </summary>
    Private Sub ListTarifs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListTarifs.SelectedIndexChanged

        GBTarifs.Visible = True
        BtModifier.Enabled = True
        BtDetruire.Enabled = True
        BtSauver.Enabled = False
        LibIntTarif.Text = ""
        ArticleTarif.Text = ""
        PrixArticleTarif.Text = ""
        ArticleStock.Text = ""
        ArticleRupture.Text = ""

        LibIntTarif.Enabled = False

        Dim LInfoTarifs As StructTarifs
        Try
            FileOpen(1, TarifName, OpenMode.Input, OpenAccess.Read)
            Do
                LInfoTarifs.LibInt = LineInput(1)
                LInfoTarifs.Article = LineInput(1)
                LInfoTarifs.Prix = LineInput(1)
                ' The active flag is skipped. The list only shows active names, and the save check
                ' keeps internal names unique, so the first name that matches is the record shown.
                LineInput(1)
                LInfoTarifs.Stock = LineInput(1)
                LInfoTarifs.Rupture = LineInput(1)
                If LInfoTarifs.LibInt = ListTarifs.SelectedItem Then
                    LibIntTarif.Text = LInfoTarifs.LibInt
                    ArticleTarif.Text = LInfoTarifs.Article
                    ' The stored price is reformatted to two decimals so the box matches what
                    ' BtSauver would write.
                    PrixArticleTarif.Text = FormatNumber(LInfoTarifs.Prix, 2)
                    ArticleStock.Text = LInfoTarifs.Stock
                    ArticleRupture.Text = LInfoTarifs.Rupture
                    Exit Do
                End If
            Loop While EOF(1) = False
            FileClose(1)
        Catch ex As Exception
            MsgBox("Impossible d'ouvrir le fichier du tarif général : " & Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            FileClose(1)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Checks the price and label, then copies TarifName record by record to a temporary file,
    ''' swapping in the form's values for the record whose internal name matches. The temporary file
    ''' then replaces the original.
    ''' </summary>
    Private Sub BtModifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModifier.Click
        Dim LInfoTarifs As StructTarifs
        Dim TestDouble As Double = 0
        ' General and client files share this one temporary path. Output mode truncates it, so
        ' whatever a previous run left there is overwritten.
        Dim TarifTEMP As String = DossierTarifs & "\TarifGen.tmp"

        PrixArticleTarif.Text = PrixArticleTarif.Text.Replace(".", ",")
        If PrixArticleTarif.Text = "" Then
            MsgBox("Le prix unitaire ne peut-être inexistant.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
            PrixArticleTarif.Focus()
            Exit Sub
        Else

            Try
                TestDouble = CDbl(PrixArticleTarif.Text)
            Catch
                MsgBox("Le prix unitaire est invalide.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
                PrixArticleTarif.Focus()
                Exit Sub
            End Try

            PrixArticleTarif.Text = FormatNumber(PrixArticleTarif.Text, 2)

        End If

        If ArticleTarif.Text.Length = 0 Then
            MsgBox("Vous devez donner à cet article une formulation correcte apparaissant sur la facture.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
            Exit Sub
        End If

        ' File 1 is the source and file 2 the copy. Both stay open for the whole pass and are
        ' closed together after it.
        FileOpen(1, TarifName, OpenMode.Input, OpenAccess.Read)
        FileOpen(2, TarifTEMP, OpenMode.Output, OpenAccess.Write)
        Try
            Do
                LInfoTarifs.LibInt = LineInput(1)
                LInfoTarifs.Article = LineInput(1)
                LInfoTarifs.Prix = LineInput(1)
                LInfoTarifs.Etat = LineInput(1)
                LInfoTarifs.Stock = LineInput(1)
                LInfoTarifs.Rupture = LineInput(1)
                ' The match is on LibIntTarif, which is disabled during editing, so an edit cannot
                ' rename a record. The active flag is copied unchanged from the file.
                If Not LInfoTarifs.LibInt = LibIntTarif.Text Then
                    PrintLine(2, LInfoTarifs.LibInt)
                    PrintLine(2, LInfoTarifs.Article)
                    PrintLine(2, LInfoTarifs.Prix)
                    PrintLine(2, LInfoTarifs.Etat)
                    PrintLine(2, LInfoTarifs.Stock)
                    PrintLine(2, LInfoTarifs.Rupture)
                Else
                    PrintLine(2, LInfoTarifs.LibInt)
                    PrintLine(2, ArticleTarif.Text)
                    PrintLine(2, PrixArticleTarif.Text)
                    PrintLine(2, LInfoTarifs.Etat)
                    PrintLine(2, ArticleStock.Text)
                    PrintLine(2, ArticleRupture.Text)
                End If
            Loop While EOF(1) = False
            FileClose(2)
            FileClose(1)
        Catch ex As Exception
            MsgBox("Erreur lors de la modification des tarifs, ceux-ci ne sont plus acccessibles." & Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            FileClose(1, 2)
            Exit Sub
        End Try

        ' The original is deleted and the copy renamed only after both files are closed. Reaching
        ' this point means the copy was fully written.
        Kill(TarifName)
        Rename(TarifTEMP, TarifName)
        MsgBox("Tarif modifié.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Version)

        If Not TarifName = TarifGen Then
            FileOpen(1, NameFileArchive, OpenMode.Append)
            PrintLine(1, Date.Today & "-" & TimeString & " Modification du tarif : " & LibIntTarif.Text)
            FileClose(1)
        End If

        CB.Visible = False
        BtAnnuler.Visible = False
        BtTarifsGen.Enabled = True
        BtTarifsPart.Enabled = True
    End Sub

    ''' <summary>
    ''' Deletes by marking rather than removing. The matching record is rewritten with its flag set
    ''' to False, the file is swapped in through the same temporary copy as BtModifier, and the list
    ''' is rebuilt.
    ''' </summary>
    Private Sub BtDetruire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtDetruire.Click
        Dim TarifTEMP As String = DossierTarifs & "\TarifGen.tmp"
        Dim LInfoTarifs As StructTarifs

        FileOpen(1, TarifName, OpenMode.Input, OpenAccess.Read)
        FileOpen(2, TarifTEMP, OpenMode.Output, OpenAccess.Write)
        Try
            Do
                LInfoTarifs.LibInt = LineInput(1)
                LInfoTarifs.Article = LineInput(1)
                LInfoTarifs.Prix = LineInput(1)
                LInfoTarifs.Etat = LineInput(1)
                LInfoTarifs.Stock = LineInput(1)
                LInfoTarifs.Rupture = LineInput(1)
                If Not LInfoTarifs.LibInt = LibIntTarif.Text Then
                    PrintLine(2, LInfoTarifs.LibInt)
                    PrintLine(2, LInfoTarifs.Article)
                    PrintLine(2, LInfoTarifs.Prix)
                    PrintLine(2, LInfoTarifs.Etat)
                    PrintLine(2, LInfoTarifs.Stock)
                    PrintLine(2, LInfoTarifs.Rupture)
                Else
                    ' The record keeps its place and its data but drops out of every list. Its
                    ' internal name still counts as taken in BtSauver.
                    LInfoTarifs.Etat = False
                    PrintLine(2, LInfoTarifs.LibInt)
                    PrintLine(2, LInfoTarifs.Article)
                    PrintLine(2, LInfoTarifs.Prix)
                    PrintLine(2, LInfoTarifs.Etat)
                    PrintLine(2, LInfoTarifs.Stock)
                    PrintLine(2, LInfoTarifs.Rupture)
                End If
            Loop While EOF(1) = False
            FileClose(2)
            FileClose(1)
        Catch ex As Exception
            MsgBox("Erreur lors de la modification des tarifs, ceux-ci ne sont plus acccessibles." & Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            FileClose(1, 2)
            Exit Sub
        End Try

        ' The original is replaced with the copy, exactly as in BtModifier.
        Kill(TarifName)
        Rename(TarifTEMP, TarifName)
        MsgBox("Tarif effacé.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Version)
        CB.Visible = False
        BtAnnuler.Visible = False
        BtTarifsGen.Enabled = True
        BtTarifsPart.Enabled = True

        ' Logged before the form is cleared, because the log line uses LibIntTarif.Text.
        If Not TarifName = TarifGen Then
            FileOpen(1, NameFileArchive, OpenMode.Append)
            PrintLine(1, Date.Today & "-" & TimeString & " Suppression du tarif : " & LibIntTarif.Text)
            FileClose(1)
        End If

        'On vide les sélections.
        LibIntTarif.Text = ""
        ArticleTarif.Text = ""
        PrixArticleTarif.Text = ""
        ArticleStock.Text = ""
        ArticleRupture.Text = ""

        ' recharger la LISTE
        Dim NbreArticles As Integer = 0
        ' The list is rebuilt from the rewritten file, so the deleted name disappears and the
        ' remaining active records are counted again.
        ListTarifs.Items.Clear()

        If FileLen(TarifName) = 0 Then ''Fichier vide.
            MsgBox("Le tarif est vide.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            BtTarifsGen.Enabled = True
            BtTarifsPart.Enabled = True
            BtExistPart.Visible = False
            BtNouveauPart.Visible = False
            BtExistGen.Visible = False
            BtNouveauGen.Visible = False
            GBListe.Visible = False
            GBTarifs.Visible = False
        Else
            Try
                FileOpen(1, TarifName, OpenMode.Input, OpenAccess.Read) ''Ouvert pour LECTURE
                Do
                    LInfoTarifs.LibInt = LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    LInfoTarifs.Etat = LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    If LInfoTarifs.Etat = True Then
                        ListTarifs.Items.Add(LInfoTarifs.LibInt)
                        NbreArticles += 1
                    End If
                Loop While EOF(1) = False
                FileClose(1)
            Catch ex As Exception
                MsgBox("Erreur, impossible d'accéder au tarif : " & Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
                FileClose(1)
                Exit Sub
            End Try

            ' Deleting the last active record leaves only inactive ones. The list and form are
            ' hidden and the user goes back to the mode choice.
            If NbreArticles = 0 Then
                MsgBox("Le tarif est vide.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
                GBListe.Visible = False
                BtTarifsGen.Enabled = True
                BtTarifsPart.Enabled = True
                GBTarifs.Visible = False
                CB.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds both per-client paths from the chosen name. For client X, TarifName becomes
    ''' DossierTarifs\X.trf and NameFileArchive becomes DossierClient\X.arc. Choix then decides
    ''' which view opens.
    ''' </summary>
    Private Sub CB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB.SelectedIndexChanged
        TarifName = DossierTarifs & "\" & CB.SelectedItem & ".trf"
        NameFileArchive = DossierClient & "\" & CB.SelectedItem & ".arc"
        LibIntTarif.Text = ""
        ArticleTarif.Text = ""
        PrixArticleTarif.Text = ""
        ArticleStock.Text = ""
        ArticleRupture.Text = ""
        If Choix = "Existant" Then ExistantPart()
        If Choix = "Nouveau" Then NouveauPart()
    End Sub

    ''' <summary>
    ''' Same entry form as BtNouveauGen, but saves go to the client file that
    ''' CB_SelectedIndexChanged just set in TarifName.
    ''' </summary>
    Private Sub NouveauPart()
        LibIntTarif.Enabled = True
        BtExistPart.Visible = False
        BtNouveauPart.Visible = False
        BtExistGen.Visible = False
        BtNouveauGen.Visible = False
        GBTarifs.Visible = True
        BtModifier.Enabled = False
        BtDetruire.Enabled = False
        BtSauver.Enabled = True
    End Sub

    ''' <summary>
    ''' Lists the active records of the chosen client's file. Unlike the general case, an empty file
    ''' is not reported on its own but goes to the zero-count message below.
    ''' </summary>
    Private Sub ExistantPart()
        Dim NbreArticles As Integer = 0

        LibIntTarif.Enabled = False
        BtExistPart.Visible = False
        BtNouveauPart.Visible = False
        BtExistGen.Visible = False
        BtNouveauGen.Visible = False
        ListTarifs.Items.Clear()
        Dim LInfoTarifs As StructTarifs

        If FileLen(TarifName) = 0 Then ''Fichier vide.
            NbreArticles = 0
        Else
            Try
                FileOpen(1, TarifName, OpenMode.Input, OpenAccess.Read) ''Ouvert pour LECTURE
                Do
                    LInfoTarifs.LibInt = LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    LInfoTarifs.Etat = LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    If LInfoTarifs.Etat = True Then
                        ListTarifs.Items.Add(LInfoTarifs.LibInt)
                        NbreArticles += 1
                    End If
                Loop While EOF(1) = False
                FileClose(1)
            Catch ex As Exception
                MsgBox("Erreur, impossible d'accéder au tarif de ce client : " & Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
                FileClose(1)
                Exit Sub
            End Try
        End If

        ' Covers both an empty file and a file whose records are all inactive. The mode buttons
        ' are unlocked, and CB stays visible so another client can be picked.
        If NbreArticles = 0 Then
            MsgBox("Le tarif de ce client est vide.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            GBListe.Visible = False
            BtTarifsGen.Enabled = True
            BtTarifsPart.Enabled = True
        Else
            GBListe.Visible = True
        End If
    End Sub

End Class
