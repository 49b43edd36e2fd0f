''' <summary>
''' Lets the user encode up to four billing lines (reference, description, quantity, unit price,
''' total) for the client in NameCliChoisi. Lines are typed through input boxes or picked from the
''' general or client-specific tariff lists. Loading the form asks for the operation date and a slip
''' number, fills both tariff lists from their text files through file channel 1, and checks that
''' the client's encoding file can be opened, keeping its path in EncodageFile. Selecting a tariff
''' entry opens the GBTarif panel and locks the rest of the form until BtUtiliser copies the entry
''' into the first free line or Button1 closes the panel. Button3 packs the filled lines upward,
''' copies them into EncodageTrv and hands over to SuiteEncodage.
''' </summary>
Public Class Encodage

    Private Sub ButLigne3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButLigne3.Click
        Dim Erreur As Boolean
        Dim Value1 As Double
        Dim Value As String
        Dim ErreurQuantite As Exception
        Dim ErreurPrix As Exception


        If Me.TBDes1.TextLength = 0 Or Me.TBDes2.TextLength = 0 Then
            MsgBox("Il faut débuter par la ligne précédente.", MsgBoxStyle.Information, Version)
        Else
            Me.TBRef3.Text = InputBox("Réfèrence :", "Introduisez la réfèrence.", Me.TBRef3.Text)

            ' Cancelling the input box returns an empty string, so the user cannot leave this loop
            ' without giving some description.
            Do
                Me.TBDes3.Text = InputBox("Description :", "Introduisez la description.", Me.TBDes3.Text)
                Erreur = False
                If Me.TBDes3.TextLength = 0 Then
                    MsgBox("La description doit contenir une information.", MsgBoxStyle.Exclamation, Version)
                    Erreur = True
                End If

            Loop Until Erreur = False

            Do 'Quantité
                Try 'voir si on peut convertir
                    Erreur = False
                    Value = InputBox("Quantité :", "Introduisez la quantité.", Me.TBQ3.Text)
                    ' Dots become commas before CDbl, so a typed 2.5 reaches CDbl as 2,5, the same
                    ' comma form as the "0,00" defaults the fields hold. An empty or non-numeric
                    ' answer makes CDbl throw, and the Catch sets Erreur so the prompt repeats.
                    Value = Value.Replace(".", ",")
                    Value1 = CDbl(Value)
                Catch ErreurQuantite
                    MsgBox("La quantité introduire est invalide.", MsgBoxStyle.Exclamation, Version)
                    Erreur = True
                End Try
            Loop Until Erreur = False

            ' The quantity is written back unformatted, while the price below is rounded to two
            ' decimals; no lower bound is checked here, so zero or negative quantities are kept.
            Me.TBQ3.Text = Value1

            Do
                Try 'voir si on peut convertir
                    Erreur = False
                    Value = InputBox("Prix unitaire :", "Introduisez le prix unitaire.", Me.TBPu3.Text)
                    Value = Value.Replace(".", ",")
                    Value1 = CDbl(Value)
                Catch ErreurPrix
                    MsgBox("Le prix unitaire est invalide.", MsgBoxStyle.Exclamation, Version)
                    Erreur = True
                End Try

            Loop Until Erreur = False

            Me.TBPu3.Text = FormatNumber(Value1, 2)
            ' The total is recomputed from the displayed texts, so it uses the price already
            ' rounded to two decimals: quantity 3 and price 12.499 give TBPu3 "12,50" and TBT3
            ' "37,50".
            Me.TBT3.Text = FormatNumber(CDbl(Me.TBPu3.Text) * CDbl(Me.TBQ3.Text), 2)
        End If
    End Sub

    Private Sub ButLigne2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButLigne2.Click
        Dim Erreur As Boolean
        Dim Value1 As Double
        Dim Value As String
        Dim ErreurQuantite As Exception
        Dim ErreurPrix As Exception
        If Me.TBDes1.TextLength = 0 Then
            MsgBox("Il faut débuter par la ligne précédente.", MsgBoxStyle.Information, Version)
        Else
            Me.TBRef2.Text = InputBox("Réfèrence :", "Introduisez la réfèrence.", Me.TBRef2.Text)
            Do
                Me.TBDes2.Text = InputBox("Description :", "Introduisez la description.", Me.TBDes2.Text)
                Erreur = False
                If Me.TBDes2.TextLength = 0 Then
                    MsgBox("La description doit contenir une information.", MsgBoxStyle.Exclamation, Version)
                    Erreur = True
                End If
            Loop Until Erreur = False
            Do 'Quantité
                Try 'voir si on peut convertir
                    Erreur = False
                    Value = InputBox("Quantité :", "Introduisez la quantité.", Me.TBQ2.Text)
                    Value = Value.Replace(".", ",")
                    Value1 = CDbl(Value)
                Catch ErreurQuantite
                    MsgBox("La quantité introduire est invalide.", MsgBoxStyle.Exclamation, Version)
                    Erreur = True
                End Try
            Loop Until Erreur = False

            ' Stored as typed after conversion, with no rounding, like the other line buttons.
            Me.TBQ2.Text = Value1
            Do
                Try 'voir si on peut convertir
                    Erreur = False
                    Value = InputBox("Prix unitaire :", "Introduisez le prix unitaire.", Me.TBPu2.Text)
                    Value = Value.Replace(".", ",")
                    Value1 = CDbl(Value)
                Catch ErreurPrix
                    MsgBox("Le prix unitaire est invalide.", MsgBoxStyle.Exclamation, Version)
                    Erreur = True
                End Try

            Loop Until Erreur = False

            Me.TBPu2.Text = FormatNumber(Value1, 2)
            Me.TBT2.Text = FormatNumber(CDbl(Me.TBPu2.Text) * CDbl(Me.TBQ2.Text), 2)
        End If
    End Sub

    Private Sub ButLigne4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButLigne4.Click
        Dim Erreur As Boolean
        Dim Value1 As Double
        Dim Value As String
        Dim ErreurQuantite As Exception
        Dim ErreurPrix As Exception

        If Me.TBDes1.TextLength = 0 Or Me.TBDes2.TextLength = 0 Or Me.TBDes3.TextLength = 0 Then
            MsgBox("Il faut débuter par la ligne précédente.", MsgBoxStyle.Information, Version)
        Else
            Me.TBRef4.Text = InputBox("Réfèrence :", "Introduisez la réfèrence.", Me.TBRef4.Text)

            Do
                Me.TBDes4.Text = InputBox("Description :", "Introduisez la description.", Me.TBDes4.Text)
                Erreur = False
                If Me.TBDes4.TextLength = 0 Then
                    MsgBox("La description doit contenir une information.", MsgBoxStyle.Exclamation, Version)
                    Erreur = True
                End If

            Loop Until Erreur = False

            Do 'Quantité
                Try 'voir si on peut convertir
                    Erreur = False
                    Value = InputBox("Quantité :", "Introduisez la quantité.", Me.TBQ4.Text)
                    Value = Value.Replace(".", ",")
                    Value1 = CDbl(Value)
                Catch ErreurQuantite
                    MsgBox("La quantité introduire est invalide.", MsgBoxStyle.Exclamation, Version)
                    Erreur = True
                End Try
            Loop Until Erreur = False

            Me.TBQ4.Text = Value1

            Do
                Try 'voir si on peut convertir
                    Erreur = False
                    Value = InputBox("Prix unitaire :", "Introduisez le prix unitaire.", Me.TBPu4.Text)
                    Value = Value.Replace(".", ",")
                    Value1 = CDbl(Value)
                Catch ErreurPrix
                    MsgBox("Le prix unitaire est invalide.", MsgBoxStyle.Exclamation, Version)
                    Erreur = True
                End Try
            Loop Until Erreur = False

            Me.TBPu4.Text = FormatNumber(Value1, 2)
            Me.TBT4.Text = FormatNumber(CDbl(Me.TBPu4.Text) * CDbl(Me.TBQ4.Text), 2)
        End If
    End Sub


    ''' <summary>
    ''' Runs the setup in a fixed order: operation date, slip number, general tariff, client tariff,
    ''' then the check on the client's encoding file. Group boxes are enabled step by step so that
    ''' only the part being filled is active.
    ''' </summary>
    Private Sub Encodage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Encodages. (ver" & NumVer & ")"
        Me.TextBox1.Text = NameCliChoisi

        Me.GBClients.Enabled = True
        Me.GBDate.Enabled = False
        Me.GBAwb.Enabled = False
        Me.GBTg.Enabled = False
        Me.GBTp.Enabled = False
        Me.GBE.Visible = False
        Me.GBInfos.Visible = False
        ' NumT counts the active entries loaded into the current list and is reset between the two
        ' tariff files.
        Dim NumT As Integer = 0 'nombre de rec de tarifs chargés
        Dim FichierEnc As String = "" 'nom complet du fichier d'encodage
        'introduisez la date de l'opération

        Me.GBDate.Enabled = True
        Me.GBClients.Enabled = False
        Dim TarifT As StructTarifs
        Dim DateOk As Boolean = False
        Dim Value As Date

        ' The date must parse and must not be later than Today; the loop repeats until both hold.
        Do
            Try 'voir si on peut convertir
                ' CDate parses with the current culture; a cancelled box gives an empty string,
                ' which does not parse and leads to the "Date invalide" message.
                Value = CDate(InputBox("Date de l'opération", "Introduisez la date de l'opération.", ""))
                DateOk = True
            Catch Er2 As Exception
                MsgBox("Date invalide.", MsgBoxStyle.Exclamation, Version)
                DateOk = False
            End Try

            If Value > Today Then
                MsgBox("Date non valide, vous ne pouvez pas encoder une prestation future.", MsgBoxStyle.Information, Version)
                DateOk = False
            End If

        Loop Until DateOk = True


        ' The date goes into TxtDate as text; Button3 later parses it back with CDate for
        ' EncodageTrv.DateOperation.
        Me.TxtDate.Text = Value
        Me.GBAwb.Enabled = True
        ' The slip number is accepted as typed, with no check; an empty answer is kept.
        Me.TBAwb.Text = InputBox("N° de bordereau : ", "Introduisez le numéro de bordereau.", "")

        'charger le tarif général
        Me.LBTg.Items.Clear()
        TarifName = TarifGen
        ' An empty tariff file loads no entry and leads straight to the "empty" placeholder below.
        If FileLen(TarifName) = 0 Then
            NumT = 0
        Else
            Try 'essayer ouverture fichier
                FileOpen(1, TarifName, OpenMode.Input, OpenAccess.Read)

                ' Each tariff record spans six lines. Only the first (the label shown in the list)
                ' and the fourth (the state) are kept here; the others are read so the next pass
                ' starts on a record boundary. Only records whose state evaluates as true are
                ' listed and counted.
                Do
                    'lire article
                    TarifT.LibInt = LineInput(1)
                    LineInput(1) 'tarif
                    LineInput(1) 'article
                    TarifT.Etat = LineInput(1) 'etat
                    LineInput(1) 'stock
                    LineInput(1) 'rupture

                    If TarifT.Etat Then
                        LBTg.Items.Add(TarifT.LibInt)
                        NumT = NumT + 1
                    End If
                Loop Until EOF(1)

                ' The channel is closed on success and again in the Catch, because every handler
                ' on this form reuses file number 1, and a number left open would make the next
                ' FileOpen(1, ...) fail.
                FileClose(1)
            Catch Er2 As Exception
                MsgBox("Erreur, impossible d'accéder au tarif général : " & Err.Description, MsgBoxStyle.Exclamation, Version)
                FileClose(1)
                ' A read error ends the whole load here, so the client tariff and the
                ' encoding-file check are skipped.
                Exit Sub
            End Try

        End If

        ' When nothing was loaded, the list shows a placeholder text and its group box is
        ' disabled, so the placeholder cannot be picked as a tariff entry.
        If NumT = 0 Then
            LBTg.Items.Add("Le tarif général est vide.")
            Me.GBTg.Enabled = False
        Else
            Me.GBTg.Enabled = True
        End If

        'charger le tarif particulier
        Me.LBTp.Items.Clear()
        NumT = 0
        ' The client tariff file is named after the client; a client called ABC gives
        ' DossierTarifs & "\ABC.trf". The same six-line record layout is read below.
        TarifName = DossierTarifs & "\" & NameCliChoisi & ".trf"

        If FileLen(TarifName) = 0 Then
            NumT = 0
        Else
            Try 'essayer ouverture fichier
                FileOpen(1, TarifName, OpenMode.Input, OpenAccess.Read)

                Do
                    'lire article
                    TarifT.LibInt = LineInput(1)
                    LineInput(1) 'tarif
                    LineInput(1) 'article
                    TarifT.Etat = LineInput(1) 'etat
                    LineInput(1) 'stock
                    LineInput(1) 'rupture

                    If TarifT.Etat Then
                        LBTp.Items.Add(TarifT.LibInt)
                        NumT = NumT + 1
                    End If
                Loop Until EOF(1)

                FileClose(1)
            Catch Er2 As Exception
                MsgBox("Erreur, impossible d'accéder au tarif particulier : " & Err.Description, MsgBoxStyle.Exclamation, Version)
                FileClose(1)
                Exit Sub
            End Try

        End If


        ' Same placeholder rule as the general tariff, applied to the client list.
        If NumT = 0 Then
            LBTp.Items.Add("Le tarif particulier est vide.")
            Me.GBTp.Enabled = False
        Else
            Me.GBTp.Enabled = True
        End If

        Me.GBE.Visible = True
        Me.GBInfos.Visible = True
        ' The encoding file follows the same naming rule, with the .enc extension and
        ' DossierEncodage as folder.
        Me.LabelFichier.Text = "Fichier : " & NameCliChoisi & ".enc"
        FichierEnc = DossierEncodage & "\" & NameCliChoisi & ".enc"
        ' Opening in Random mode with write access and record length TailleRecEncodage, then
        ' closing at once, only tests that the file can be used; no record is written here.
        Try
            FileOpen(1, FichierEnc, OpenMode.Random, OpenAccess.Write, , TailleRecEncodage)
            FileClose(1)
        Catch
            FileClose(1)
            MsgBox("Erreur : impossible de trouver le fichier d'encodage pour ce client : " & FichierEnc, MsgBoxStyle.Critical, Version)
            ' On No the form is closed; on Yes the same open is retried once, and a second failure
            ' shows the error text and closes the form.
            Select Case MsgBox("Désirez-vous re-créer ce fichier, attention si vous re-créez celui-ci toutes les anciennes donnés encodées seront perdues; si vous possédez une copie utilisez le menu options afin de restaurer le fichier.", MsgBoxStyle.YesNo, "Global Fact 1.0 - opération à risque.")
                Case MsgBoxResult.No
                    Me.Close()
                Case MsgBoxResult.Yes
                    Try
                        FileOpen(1, FichierEnc, OpenMode.Random, OpenAccess.Write, , TailleRecEncodage)
                        FileClose(1)
                    Catch
                        FileClose(1)
                        MsgBox("Création du fichier d'encodage pour ce client en erreur : " & Err.Description, MsgBoxStyle.Critical, Version)
                        Me.Close()
                    End Try
            End Select
        End Try

        ' EncodageFile receives the full path of the encoding file as the last step of the load.
        EncodageFile = FichierEnc
    End Sub

    Private Sub ButLigne1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButLigne1.Click
        Me.TBRef1.Text = InputBox("Réfèrence :", "Introduisez la réfèrence.", Me.TBRef1.Text)
        Dim Erreur As Boolean
        Dim Value1 As Double
        Dim Value As String
        Dim ErreurQuantite As Exception
        Dim ErreurPrix As Exception

        Do
            Me.TBDes1.Text = InputBox("Description :", "Introduisez la description.", Me.TBDes1.Text)
            Erreur = False
            If Me.TBDes1.TextLength = 0 Then
                MsgBox("La description doit contenir une information.", MsgBoxStyle.Exclamation, Version)
                Erreur = True
            End If

        Loop Until Erreur = False

        Do 'Quantité
            Try 'voir si on peut convertir
                Erreur = False
                Value = InputBox("Quantité :", "Introduisez la quantité.", Me.TBQ1.Text)
                Value = Value.Replace(".", ",")
                Value1 = CDbl(Value)
            Catch ErreurQuantite
                MsgBox("La quantité introduire est invalide.", MsgBoxStyle.Exclamation, Version)
                Erreur = True
            End Try
        Loop Until Erreur = False

        ' The quantity is written back unformatted, while the price is rounded below.
        Me.TBQ1.Text = Value1

        Do
            Try 'voir si on peut convertir
                Erreur = False
                Value = InputBox("Prix unitaire :", "Introduisez le prix unitaire.", Me.TBPu1.Text)
                Value = Value.Replace(".", ",")
                Value1 = CDbl(Value)
            Catch ErreurPrix
                MsgBox("Le prix unitaire est invalide.", MsgBoxStyle.Exclamation, Version)
                Erreur = True
            End Try

        Loop Until Erreur = False

        ' Same total rule as the other lines: the rounded price text times the quantity text,
        ' formatted to two decimals.
        Me.TBPu1.Text = FormatNumber(Value1, 2)
        Me.TBT1.Text = FormatNumber(CDbl(Me.TBPu1.Text) * CDbl(Me.TBQ1.Text), 2)
    End Sub

    ''' <summary>
    ''' Resetting a line restores the placeholders "0" and "0,00". An empty description is what
    ''' marks a line as free for the line buttons, BtUtiliser and Button3.
    ''' </summary>
    Private Sub BtClear1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtClear1.Click
        'fonction d'effaçage
        Me.TBRef1.Text = ""
        Me.TBDes1.Text = ""
        Me.TBQ1.Text = "0"
        Me.TBPu1.Text = "0,00"
        Me.TBT1.Text = "0,00"

    End Sub


    Private Sub BtClear2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtClear2.Click

        Me.TBRef2.Text = ""
        Me.TBDes2.Text = ""
        Me.TBQ2.Text = "0"
        Me.TBPu2.Text = "0,00"
        Me.TBT2.Text = "0,00"
    End Sub


    Private Sub BtClear3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtClear3.Click

        Me.TBRef3.Text = ""
        Me.TBDes3.Text = ""
        Me.TBQ3.Text = "0"
        Me.TBPu3.Text = "0,00"
        Me.TBT3.Text = "0,00"
    End Sub

    Private Sub BtClear4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtClear4.Click

        Me.TBRef4.Text = ""
        Me.TBDes4.Text = ""
        Me.TBQ4.Text = "0"
        Me.TBPu4.Text = "0,00"
        Me.TBT4.Text = "0,00"
    End Sub

    Private Sub BtRemise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Me.TBDes1.TextLength = 0 Then
            MsgBox("Pour effectuer une remise il faut avoir introduis une information.", MsgBoxStyle.Exclamation, Version)
        Else

        End If

    End Sub

    ''' <summary>
    ''' Lets the user change the operation date by clicking it. Unlike the load loop, this one has
    ''' no test against future dates, so any date CDate accepts is kept.
    ''' </summary>
    Private Sub TxtDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDate.Click
        'demander la nouvelle date
        Dim DateOK As Boolean = False
        Dim value As Date
        Do
            Try
                value = CDate(InputBox("Date de l'opération", "Introduisez la date de l'opération.", ""))
                DateOK = True
            Catch Er As Exception
                MsgBox("Date invalide.", MsgBoxStyle.Exclamation, Version)
                DateOK = False
            End Try
        Loop Until DateOK = True

        Me.TxtDate.Text = value
    End Sub

    ''' <summary>
    ''' Looks up the selected label in the general tariff file by reading records until one matches.
    ''' It then shows the entry in GBTarif and locks the lists and the encoding groups until
    ''' BtUtiliser or Button1 releases them.
    ''' </summary>
    Private Sub LBTg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBTg.SelectedIndexChanged

        'ouvrir le tarifTg et lire les infos / l'utiliser comme infos affichées

        TarifName = TarifGen

        Try 'essayer ouverture fichier
            FileOpen(1, TarifName, OpenMode.Input, OpenAccess.Read)

            ' Record layout as read here: label, article, price, an unused line, stock and
            ' rupture. The matching record stays in TT, whose Prix BtUtiliser uses as unit price.
            Do
                'lire article
                TT.LibInt = LineInput(1)
                TT.Article = LineInput(1)
                TT.Prix = LineInput(1)
                LineInput(1)
                TT.Stock = LineInput(1)
                TT.Rupture = LineInput(1)

                ' The match is on label text, so when several records share a label the first one
                ' in the file is shown.
                If TT.LibInt = LBTg.SelectedItem Then
                    Me.LibIntTarif.Text = TT.LibInt
                    Me.ArticleTarif.Text = TT.Article
                    ' FormatCurrency formats the price with the current culture's currency
                    ' settings, for display only; TT.Prix itself is unchanged.
                    Me.PrixArticleTarif.Text = FormatCurrency(TT.Prix)
                    Exit Do
                End If
            Loop Until EOF(1)

            FileClose(1)
        Catch Er2 As Exception
            MsgBox("Impossible d'ouvrir le fichier du tarif général : " & Err.Description, MsgBoxStyle.Exclamation, Version)
            FileClose(1)
            Exit Sub
        End Try

        ' Disabling both lists while the panel is open prevents another selection from replacing
        ' TT before the entry is used.
        Me.GBTarif.Visible = True
        Me.LBTg.Enabled = False
        Me.LBTp.Enabled = False
        Me.GBE.Enabled = False
        Me.GBInfos.Enabled = False
    End Sub

    ''' <summary>
    ''' Closes the tariff panel without using the entry and restores the state that existed before
    ''' it opened.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.GBTarif.Visible = False
        Me.LBTg.Enabled = True
        Me.LBTp.Enabled = True
        Me.GBE.Enabled = True
        Me.GBInfos.Enabled = True
    End Sub

    ''' <summary>
    ''' Same lookup as LBTg_SelectedIndexChanged, run on the client's tariff file built from
    ''' NameCliChoisi.
    ''' </summary>
    Private Sub LBTp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBTp.SelectedIndexChanged

        TarifName = DossierTarifs & "\" & NameCliChoisi & ".trf"

        Try 'essayer ouverture fichier
            FileOpen(1, TarifName, OpenMode.Input, OpenAccess.Read)

            Do
                'lire article
                TT.LibInt = LineInput(1)
                TT.Article = LineInput(1)
                TT.Prix = LineInput(1)
                LineInput(1)
                TT.Stock = LineInput(1)
                TT.Rupture = LineInput(1)

                If TT.LibInt = LBTp.SelectedItem Then
                    Me.LibIntTarif.Text = TT.LibInt
                    Me.ArticleTarif.Text = TT.Article
                    Me.PrixArticleTarif.Text = FormatCurrency(TT.Prix)
                    Exit Do
                End If
            Loop Until EOF(1)

            FileClose(1)
        Catch Er2 As Exception
            MsgBox("Impossible d'ouvrir le fichier du tarif particulier : " & Err.Description, MsgBoxStyle.Exclamation, Version)
            FileClose(1)
            Exit Sub
        End Try


        Me.GBTarif.Visible = True
        Me.LBTg.Enabled = False
        Me.LBTp.Enabled = False
        Me.GBE.Enabled = False
        Me.GBInfos.Enabled = False
    End Sub

    ''' <summary>
    ''' Copies the tariff entry shown in GBTarif into the first line whose description is empty,
    ''' after asking for a quantity and letting the user edit the reference and label. The unit
    ''' price comes from TT.Prix, filled by the last list selection.
    ''' </summary>
    Private Sub BtUtiliser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtUtiliser.Click
        'demander la quantité
        'utiliser le libellé et le descriptif repris sur le tarif ( pouvant les modifier si on le désire )

        Dim Erreur As Boolean = False
        Dim Value As String
        Dim Quantite As Double
        Dim ref As String
        Dim Desc As String

        'quantite
        Do
            Try
                Erreur = False
                Value = InputBox("Quantité :", "Introduisez la quantité.", "1")
                Value = Value.Replace(".", ",")
                Quantite = CDbl(Value)
            Catch
                MsgBox("La quantité introduire est invalide.", MsgBoxStyle.Exclamation, Version)
                Erreur = True
            End Try
        Loop Until Erreur = False

        ' A zero or negative quantity only shows a message and returns with the panel still open,
        ' so the user can press the button again or close the panel with Button1.
        If Quantite = 0 Then
            MsgBox("La quantité introduite ne peut-être nulle.", MsgBoxStyle.Exclamation, Version)
        ElseIf Quantite < 0 Then
            MsgBox("La quantité introduite ne peut-être négative.", MsgBoxStyle.Exclamation, Version)
        Else


            'referenc / description
            ref = InputBox("Conservez / modifiez la réference : ", "Réference", Me.LibIntTarif.Text)
            Desc = InputBox("Conservez / modifiez le libellé : ", "Libellé", Me.ArticleTarif.Text)

            If Me.TBDes1.TextLength = 0 Then
                'si ligne 1
                Me.TBRef1.Text = ref
                Me.TBDes1.Text = Desc
                Me.TBPu1.Text = FormatNumber(TT.Prix, 2)
                Me.TBQ1.Text = Quantite
                ' The total is the rounded price times the quantity: price 4.2 and quantity 2.5
                ' give TBPu1 "4,20" and TBT1 "10,50".
                Me.TBT1.Text = FormatNumber(CDbl(Me.TBPu1.Text) * Quantite, 2)

            ElseIf Me.TBDes2.TextLength = 0 Then
                'si ligne 2
                Me.TBRef2.Text = ref
                Me.TBDes2.Text = Desc
                Me.TBPu2.Text = FormatNumber(TT.Prix, 2)
                Me.TBQ2.Text = Quantite
                Me.TBT2.Text = FormatNumber(CDbl(Me.TBPu2.Text) * Quantite, 2)

            ElseIf Me.TBDes3.TextLength = 0 Then
                'si ligne 3
                Me.TBRef3.Text = ref
                Me.TBDes3.Text = Desc
                Me.TBPu3.Text = FormatNumber(TT.Prix, 2)
                Me.TBQ3.Text = Quantite
                Me.TBT3.Text = FormatNumber(CDbl(Me.TBPu3.Text) * Quantite, 2)

            ElseIf Me.TBDes4.TextLength = 0 Then
                'si ligne 4
                Me.TBRef4.Text = ref
                Me.TBDes4.Text = Desc
                Me.TBPu4.Text = FormatNumber(TT.Prix, 2)
                Me.TBQ4.Text = Quantite
                Me.TBT4.Text = FormatNumber(CDbl(Me.TBPu4.Text) * Quantite, 2)

            Else
                'sinon ajouter le message : plus d'emplacement disponible
                MsgBox("Plus aucun emplacement n'est disponible pour introduire ces donnés.", MsgBoxStyle.Information, Version)

            End If

            Me.GBTarif.Visible = False
            Me.LBTg.Enabled = True
            Me.LBTp.Enabled = True
            Me.GBE.Enabled = True
            Me.GBInfos.Enabled = True


        End If


    End Sub

    ''' <summary>
    ''' Closes the form without building EncodageTrv.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hands the encoded lines over. It first moves filled lines up so that no empty line sits
    ''' before a filled one, then fills EncodageTrv and opens SuiteEncodage modally.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim i As Byte = 1

        Do

            If Me.TBDes1.TextLength = 0 Then
                i = i + 1

                If i = 2 Then
                    Me.TBRef1.Text = Me.TBRef2.Text
                    Me.TBDes1.Text = Me.TBDes2.Text
                    Me.TBQ1.Text = Me.TBQ2.Text
                    Me.TBPu1.Text = Me.TBPu2.Text
                    Me.TBT1.Text = Me.TBT2.Text
                    Me.TBRef2.Text = ""
                    Me.TBDes2.Text = ""
                    Me.TBQ2.Text = "0"
                    Me.TBPu2.Text = "0,00"
                    Me.TBT2.Text = "0,00"


                End If
                If i = 3 Then
                    Me.TBRef1.Text = Me.TBRef3.Text
                    Me.TBDes1.Text = Me.TBDes3.Text
                    Me.TBQ1.Text = Me.TBQ3.Text
                    Me.TBPu1.Text = Me.TBPu3.Text
                    Me.TBT1.Text = Me.TBT3.Text
                    Me.TBRef3.Text = ""
                    Me.TBDes3.Text = ""
                    Me.TBQ3.Text = "0"
                    Me.TBPu3.Text = "0,00"
                    Me.TBT3.Text = "0,00"

                End If
                If i = 4 Then
                    Me.TBRef1.Text = Me.TBRef4.Text
                    Me.TBDes1.Text = Me.TBDes4.Text
                    Me.TBQ1.Text = Me.TBQ4.Text
                    Me.TBPu1.Text = Me.TBPu4.Text
                    Me.TBT1.Text = Me.TBT4.Text
                    Me.TBRef4.Text = ""
                    Me.TBDes4.Text = ""
                    Me.TBQ4.Text = "0"
                    Me.TBPu4.Text = "0,00"
                    Me.TBT4.Text = "0,00"

                End If

            Else
                Exit Do
            End If

        Loop Until i = 4

        If Me.TBDes1.TextLength = 0 Then
            MsgBox("Vous n'avez pas fourni d'information d'encodage.", MsgBoxStyle.Exclamation, Version)
        Else

            'utilisateur ok
            i = 2
            Do
                If Me.TBDes2.TextLength = 0 Then
                    i = i + 1

                    If i = 3 Then
                        Me.TBRef2.Text = Me.TBRef3.Text
                        Me.TBDes2.Text = Me.TBDes3.Text
                        Me.TBQ2.Text = Me.TBQ3.Text
                        Me.TBPu2.Text = Me.TBPu3.Text
                        Me.TBT2.Text = Me.TBT3.Text
                        Me.TBRef3.Text = ""
                        Me.TBDes3.Text = ""
                        Me.TBQ3.Text = "0"
                        Me.TBPu3.Text = "0,00"
                        Me.TBT3.Text = "0,00"


                    End If

                    If i = 4 Then
                        Me.TBRef2.Text = Me.TBRef4.Text
                        Me.TBDes2.Text = Me.TBDes4.Text
                        Me.TBQ2.Text = Me.TBQ4.Text
                        Me.TBPu2.Text = Me.TBPu4.Text
                        Me.TBT2.Text = Me.TBT4.Text
                        Me.TBRef4.Text = ""
                        Me.TBDes4.Text = ""
                        Me.TBQ4.Text = "0"
                        Me.TBPu4.Text = "0,00"
                        Me.TBT4.Text = "0,00"


                    End If

                Else
                    Exit Do
                End If
            Loop Until i = 4

            i = 3
            Do
                If Me.TBDes3.TextLength = 0 Then
                    i = i + 1

                    If i = 4 Then
                        Me.TBRef3.Text = Me.TBRef4.Text
                        Me.TBDes3.Text = Me.TBDes4.Text
                        Me.TBQ3.Text = Me.TBQ4.Text
                        Me.TBPu3.Text = Me.TBPu4.Text
                        Me.TBT3.Text = Me.TBT4.Text
                        Me.TBRef4.Text = ""
                        Me.TBDes4.Text = ""
                        Me.TBQ4.Text = "0"
                        Me.TBPu4.Text = "0,00"
                        Me.TBT4.Text = "0,00"


                    End If

                Else

                    Exit Do

                End If
            Loop Until i = 4

            ' The encoding and billing dates both take DateActuelle, while the operation date is
            ' parsed back from TxtDate; NomClient and NumClient both receive NameCliChoisi.
            EncodageTrv.AWB = Me.TBAwb.Text
            EncodageTrv.DateEncodage = DateActuelle
            EncodageTrv.DateFacturation = DateActuelle
            EncodageTrv.DateOperation = CDate(Me.TxtDate.Text)
            EncodageTrv.NomClient = NameCliChoisi
            EncodageTrv.NumClient = NameCliChoisi

            ' All four lines are stored, empty ones included; their "0" and "0,00" placeholders
            ' convert to 0 through CDbl.
            EncodageTrv.Ligne1.Reference = Me.TBRef1.Text
            EncodageTrv.Ligne1.Description = Me.TBDes1.Text
            EncodageTrv.Ligne1.Quantite = CDbl(Me.TBQ1.Text)
            EncodageTrv.Ligne1.PU = CDbl(Me.TBPu1.Text)
            EncodageTrv.Ligne1.Total = CDbl(Me.TBT1.Text)

            EncodageTrv.Ligne2.Reference = Me.TBRef2.Text
            EncodageTrv.Ligne2.Description = Me.TBDes2.Text
            EncodageTrv.Ligne2.Quantite = CDbl(Me.TBQ2.Text)
            EncodageTrv.Ligne2.PU = CDbl(Me.TBPu2.Text)
            EncodageTrv.Ligne2.Total = CDbl(Me.TBT2.Text)

            EncodageTrv.Ligne3.Reference = Me.TBRef3.Text
            EncodageTrv.Ligne3.Description = Me.TBDes3.Text
            EncodageTrv.Ligne3.Quantite = CDbl(Me.TBQ3.Text)
            EncodageTrv.Ligne3.PU = CDbl(Me.TBPu3.Text)
            EncodageTrv.Ligne3.Total = CDbl(Me.TBT3.Text)

            EncodageTrv.Ligne4.Reference = Me.TBRef4.Text
            EncodageTrv.Ligne4.Description = Me.TBDes4.Text
            EncodageTrv.Ligne4.Quantite = CDbl(Me.TBQ4.Text)
            EncodageTrv.Ligne4.PU = CDbl(Me.TBPu4.Text)
            EncodageTrv.Ligne4.Total = CDbl(Me.TBT4.Text)

            ' SuiteEncodage runs modally; when it leaves Retour set to "Ann", this form closes
            ' too, otherwise it stays open with the lines as packed.
            Dim SC As New SuiteEncodage
            SC.ShowDialog()

            If Retour = "Ann" Then
                Me.Close()
            End If


        End If

    End Sub

    ''' <summary>
    ''' Sets AidePos to the help page for this screen before showing the Aide form modally.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim f As New Aide

        AidePos = "http://www.help-pages.example/gf/aide/encodage.html"
        f.ShowDialog()
    End Sub
End Class
