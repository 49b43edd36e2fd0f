''' <summary>
''' Creates, edits and retires clients. ListCli holds four lines per client: internal name, number,
''' creation date and active flag. Each client also has an 18-line .cli file named after its
''' internal name, plus an empty .trf and .enc made at creation. Picking a name fills the boxes from
''' its .cli and keeps its number in DataClient for Modifier, while Nouveau unlocks the internal
''' name for Sauver. Every file access goes through channel 1, so each handler closes it in its
''' error path, and retiring a client rewrites ListCli through a temporary file instead of deleting
''' anything.
''' </summary>
Public Class ClientsForm

    ''' <summary>
    ''' The text boxes in the order of the lines of a .cli file: Coor.tsf's order with LibInt in
    ''' front. The 18th line, NumCli, is written after them.
    ''' </summary>
    Private Function Champs() As TextBox()
        Return {TLibInt, TDenSoc, TService, TContact, TAdresse1, TAdresse2, TPays, TTel, TFax, TGSM, TMail, TWeb, TTVA, TRC, TAPE, TSIRET, TRemarques}
    End Function

    Private Sub ClientsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Gestion des clients. (ver" & NumVer & ")"
        ' The detail box stays hidden until Nouveau or a pick in the list fills it.
        GBClient.Visible = False
        ChargerListe()
    End Sub

    Private Sub BtQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQuitter.Click
        Me.Close()
    End Sub

    Private Sub ChargerListe()
        ' Rebuilt from ClientsActifs after each creation or retirement, so the list follows
        ' ListCli.
        ListClients.Items.Clear()
        For Each Client In ClientsActifs()
            ListClients.Items.Add(Client)
        Next
    End Sub

    Private Sub BtNouveau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtNouveau.Click
        ' A new client starts blank, and only Sauver is offered, since Modifier and Detruire work
        ' on a client read from its .cli.
        For Each Champ In Champs()
            Champ.Text = ""
        Next
        ' The internal name is editable only here, because it names the client's files and is its
        ' key in ListCli.
        TLibInt.Enabled = True
        GBClient.Visible = True
        BtSauver.Enabled = True
        BtModifier.Enabled = False
        BtDetruire.Enabled = False
    End Sub

    ''' <summary>
    ''' The fields that Coor also requires, with Coor's messages.
    ''' </summary>
    Private Function ChampsValides() As Boolean
        ' Fields are checked in screen order; the first empty one takes the focus and ends the
        ' check, so one message shows at a time.
        If TDenSoc.Text.Length = 0 Then
            MsgBox("La dénomination est obligatoire, si vous n'en avez pas inroduisez ici le nom de contact.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            TDenSoc.Focus()
            Return False
        End If
        If TAdresse1.Text.Length = 0 Then
            MsgBox("L'adresse est obligatoire.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            TAdresse1.Focus()
            Return False
        End If
        If TAdresse2.Text.Length = 0 Then
            MsgBox("L'adresse complète est obligatoire.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            TAdresse2.Focus()
            Return False
        End If
        If TPays.Text.Length = 0 Then
            MsgBox("L'adresse complète est obligatoire.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            TPays.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Output mode replaces the whole .cli with the 18 lines.
    ''' </summary>
    Private Sub EcrireFiche(ByVal NumCli As String)
        ' The name comes from TLibInt, which stays locked after a selection, so Modifier rewrites
        ' the same file that Sauver created.
        FileOpen(1, DossierClient & "\" & TLibInt.Text & ".cli", OpenMode.Output, OpenAccess.Write)
        For Each Champ In Champs()
            PrintLine(1, Champ.Text)
        Next
        PrintLine(1, NumCli)
        FileClose(1)
    End Sub

    Private Sub BtSauver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSauver.Click
        Dim Verif As Boolean = False
        Dim NbreCli As Integer = 0
        Dim Ligne As String

        ' An empty internal name would give a file named only ".cli" in the client folder, so it
        ' is stopped first.
        If TLibInt.Text.Length = 0 Then
            MsgBox("Vous devez donner à ce client une dénomination interne.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
            TLibInt.Focus()
            Exit Sub
        End If

        ' LibInt names the client's files, so it is refused when any client holds it, deleted
        ' ones included. Every client is counted for the next NumCli.
        If FileLen(ListCli) <> 0 Then
            ' Each pass reads one four-line record (name, number, date, flag), the layout appended
            ' below, then compares the name and counts the record. The FileLen guard matters
            ' because the body runs once before EOF is tested, and a short last record makes
            ' LineInput fail into the Catch. Example: three records, one of them retired, give
            ' NbreCli 3 and the new number 4.
            Try
                FileOpen(1, ListCli, OpenMode.Input, OpenAccess.Read)
                Do
                    Ligne = LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    LineInput(1)
                    NbreCli += 1
                    If Ligne = TLibInt.Text Then Verif = True
                Loop While EOF(1) = False
                FileClose(1)
            Catch ex As Exception
                MsgBox("Accès au fichier ListCli.tsf en erreure : " & Err.Description, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
                FileClose(1)
                Exit Sub
            End Try
        End If

        ' A duplicate name is refused before the other fields are checked.
        If Verif = True Then
            MsgBox("Cette dénomination interne existe déjà, veuillez la modifier.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            TLibInt.Focus()
            Exit Sub
        End If
        If Not ChampsValides() Then Exit Sub

        Try
            ' The appended record is the name, NbreCli + 1, today's date and True, the four lines
            ' that the loop above and BtDetruire read back.
            FileOpen(1, ListCli, OpenMode.Append, OpenAccess.Write)
            PrintLine(1, TLibInt.Text)
            PrintLine(1, CStr(NbreCli + 1))
            PrintLine(1, Date.Today)
            PrintLine(1, True)
            FileClose(1)
            EcrireFiche(CStr(NbreCli + 1))
            ' Every client has its tariff and its encoding file, empty at first: Backup copies them
            ' and Tarifs and Encodage measure them with FileLen.
            FileOpen(1, DossierTarifs & "\" & TLibInt.Text & ".trf", OpenMode.Append)
            ' Append mode creates the file when it is missing and leaves any existing content as
            ' it is.
            FileClose(1)
            FileOpen(1, DossierEncodage & "\" & TLibInt.Text & ".enc", OpenMode.Append)
            FileClose(1)
            Archiver(TLibInt.Text, "Création du client : " & TLibInt.Text)
        Catch ex As Exception
            MsgBox("Création du client en erreure : " & Err.Description, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
            FileClose(1)
            Exit Sub
        End Try

        MsgBox("Client sauvé.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Version)
        ' Hiding the box and reloading the list shows the new client and ends the edit.
        GBClient.Visible = False
        ChargerListe()
    End Sub

    ''' <summary>
    ''' Fills the boxes from the client's .cli. LibInt is its key and stays locked; NumCli is kept
    ''' in DataClient for Modifier.
    ''' </summary>
    Private Sub ListClients_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListClients.SelectedIndexChanged
        ' With no selection there is nothing to read, so the boxes keep what they show.
        If ListClients.SelectedIndex < 0 Then Exit Sub
        Try
            ' Lines are read back in Champs order, the order EcrireFiche writes them; a shorter
            ' file makes LineInput fail into the Catch.
            FileOpen(1, DossierClient & "\" & ListClients.SelectedItem & ".cli", OpenMode.Input, OpenAccess.Read)
            For Each Champ In Champs()
                Champ.Text = LineInput(1)
            Next
            DataClient.NumCli = LineInput(1)
            FileClose(1)
        Catch ex As Exception
            MsgBox("Impossible d'ouvrir le fichier " & ListClients.SelectedItem & ".cli contenant les donnés de ce client : " & Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            FileClose(1)
            Exit Sub
        End Try
        DataClient.LibInt = TLibInt.Text
        ' Locked so a modification can't move the client to another file name.
        TLibInt.Enabled = False
        GBClient.Visible = True
        BtSauver.Enabled = False
        BtModifier.Enabled = True
        BtDetruire.Enabled = True
    End Sub

    Private Sub BtModifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModifier.Click
        ' Only the .cli is rewritten, with the number kept from the selection; ListCli and the
        ' creation date are not touched.
        If Not ChampsValides() Then Exit Sub
        Try
            EcrireFiche(DataClient.NumCli)
            Archiver(TLibInt.Text, "Modification du client : " & TLibInt.Text)
        Catch ex As Exception
            MsgBox("Modification du client en erreure : " & Err.Description, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Version)
            FileClose(1)
            Exit Sub
        End Try
        MsgBox("Client modifié.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Version)
    End Sub

    ''' <summary>
    ''' A client is never removed: its Etat is written False and its files stay, so the invoices
    ''' that name it and the backup keep them.
    ''' </summary>
    Private Sub BtDetruire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtDetruire.Click
        ' The temporary copy sits beside ListCli so Rename can put it in its place.
        Dim ListTEMP As String = DossierClient & "\ListCli.tmp"
        Dim Ligne As String

        If MsgBox("Voulez-vous vraiment détruire le client " & TLibInt.Text & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Version) <> MsgBoxResult.Yes Then Exit Sub

        Try
            FileOpen(1, ListCli, OpenMode.Input, OpenAccess.Read)
            FileOpen(2, ListTEMP, OpenMode.Output, OpenAccess.Write)
            ' Copies each four-line record, but for the matching name the stored flag is read,
            ' dropped and replaced by False. The body runs once before EOF is tested, so ListCli
            ' must hold at least one record.
            Do
                Ligne = LineInput(1)
                PrintLine(2, Ligne)
                PrintLine(2, LineInput(1))
                PrintLine(2, LineInput(1))
                If Ligne = TLibInt.Text Then
                    LineInput(1)
                    PrintLine(2, False)
                Else
                    PrintLine(2, LineInput(1))
                End If
            Loop While EOF(1) = False
            FileClose(2)
            FileClose(1)
        Catch ex As Exception
            MsgBox("Erreur lors de la modification de la liste des clients : " & Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            FileClose(2)
            FileClose(1)
            Exit Sub
        End Try

        ' The original is removed only after both files were closed without error, and then the
        ' copy takes its name.
        Kill(ListCli)
        Rename(ListTEMP, ListCli)
        Archiver(TLibInt.Text, "Suppression du client : " & TLibInt.Text)
        MsgBox("Client détruit.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Version)
        GBClient.Visible = False
        ' Reloading from ClientsActifs reflects the changed flag.
        ChargerListe()
    End Sub

End Class
