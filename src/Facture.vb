''' <summary>
''' Builds an invoice from a client's encoded slips. Picking a client reads its .enc as fixed-size
''' records and collects the slips with no invoice number until the line limit is reached. Their
''' record numbers go into Enregistrements and their lines into Lignes. Facturer passes those lines
''' to SauverDocument, then writes the returned number and today's date into each kept record so the
''' same slips are skipped next time. Both handlers share EncodageFile and EncodageRead, so Facturer
''' works on the last successful selection.
''' </summary>
Public Class Facture

    ''' <summary>
    ''' The numbers of the records of the client's .enc that the invoice takes, and their lines.
    ''' </summary>
    Dim Enregistrements As New List(Of Long)
    ''' <summary>
    ''' Both lists are filled by the selection handler and emptied together by Vider, and Facturer
    ''' reads both, so they describe the same selection.
    ''' </summary>
    Dim Lignes As New List(Of StructPreEncodage)

    Private Sub Facture_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Facturation. (ver" & NumVer & ")"
        For Each Client In ClientsActifs()
            CbClients.Items.Add(Client)
        Next
        ' With no client there is nothing to invoice, so the form closes while it loads.
        If CbClients.Items.Count = 0 Then
            MsgBox("Vous n'avez encore aucun client créé, il n'est pas possible d'établir de facture.", MsgBoxStyle.Information, Version)
            Me.Close()
        End If
    End Sub

    Private Sub BtQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQuitter.Click
        Me.Close()
    End Sub

    Private Sub Vider()
        Enregistrements.Clear()
        Lignes.Clear()
        ListLignes.Items.Clear()
        LabelHT.Text = "Total HTVA :"
        LabelTVA.Text = "TVA :"
        LabelTTC.Text = "Total TVAC :"
        ' Facturer is disabled so that no invoice is made from the lines of a previous client.
        BtFacturer.Enabled = False
    End Sub

    ''' <summary>
    ''' Shows the client's slips not invoiced yet (blank NumFacture: spaces, or NULs as FilePut
    ''' leaves an empty fixed-length field). Only whole slips are taken, up to NbreLigneSurFacture
    ''' lines; the others wait for the next invoice.
    ''' </summary>
    Private Sub CbClients_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbClients.SelectedIndexChanged
        Dim Erreur As String
        Dim HT As Double = 0

        ' Cleared before the index test, so a deselection, as Facturer makes at the end, empties
        ' the form.
        Vider()
        If CbClients.SelectedIndex < 0 Then Exit Sub
        Erreur = RDataUC(CbClients.SelectedItem)
        If Erreur <> "" Then
            MsgBox(Erreur, MsgBoxStyle.Exclamation, Version)
            Exit Sub
        End If

        EncodageFile = DossierEncodage & "\" & CbClients.SelectedItem & ".enc"
        Try
            FileOpen(1, EncodageFile, OpenMode.Random, OpenAccess.Read, OpenShare.Default, TailleRecEncodage)
            ' FilePut writes the last record one byte short: the length is rounded up to whole records.
            LastRecord = (LOF(1) + TailleRecEncodage - 1) \ TailleRecEncodage
            ' Example with R-byte records: a file of 3R − 1 bytes gives (4R − 2) \ R = 3 records,
            ' and a file of exactly 3R bytes also gives 3.
            For Position = 1 To LastRecord
                FileGet(1, EncodageRead, Position)
                If Trim(Replace(EncodageRead.NumFacture, Chr(0), "")) = "" Then
                    ' The scan stops at the first open slip that would pass the limit, so slips
                    ' are taken in file order. With a limit of 10, 8 lines already taken and a
                    ' slip of 3 lines, that slip and every later one wait.
                    If Lignes.Count + EncodageRead.NbreLigneUtilisee > NbreLigneSurFacture Then Exit For
                    Enregistrements.Add(Position)
                    For Each Ligne In {EncodageRead.Ligne1, EncodageRead.Ligne2, EncodageRead.Ligne3, EncodageRead.Ligne4}
                        If Trim(Replace(Ligne.Description, Chr(0), "")) <> "" Then
                            ' Fixed-length fields come back padded, so the padding is stripped
                            ' before the line is shown and handed to SauverDocument.
                            Ligne.Reference = Trim(Replace(Ligne.Reference, Chr(0), ""))
                            Ligne.Description = Trim(Ligne.Description)
                            Lignes.Add(Ligne)
                            ListLignes.Items.Add(EncodageRead.DateOperation & " - " & Trim(EncodageRead.AWB) & " - " & TexteLigne(Ligne))
                            HT = HT + Ligne.Total
                        End If
                    Next
                End If
            Next
            FileClose(1)
        Catch ex As Exception
            MsgBox("Erreur, impossible de lire le fichier d'encodage de ce client : " & Err.Description, MsgBoxStyle.Exclamation, Version)
            FileClose(1)
            Vider()
            Exit Sub
        End Try

        ' Facturer stays disabled, so an invoice is never made with zero lines.
        If Lignes.Count = 0 Then
            MsgBox("Il n'y a aucune prestation à facturer pour ce client.", MsgBoxStyle.Information, Version)
            Exit Sub
        End If
        AfficherTotaux(HT, LabelHT, LabelTVA, LabelTTC)
        BtFacturer.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the invoice, then marks each slip it took with its number and date.
    ''' </summary>
    Private Sub BtFacturer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtFacturer.Click
        Dim Numero As String
        Try
            ' If SauverDocument throws, no record has been marked yet and the slips stay open for
            ' invoicing.
            Numero = SauverDocument(CbClients.SelectedItem, ".fac", Lignes, "Facture")
            FileOpen(1, EncodageFile, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Default, TailleRecEncodage)
            ' Each taken record is read again and written back with the number and date, which
            ' makes its NumFacture non-blank for the next selection.
            For Each Position In Enregistrements
                FileGet(1, EncodageRead, Position)
                EncodageRead.NumFacture = Numero
                EncodageRead.DateFacturation = DateActuelle
                FilePut(1, EncodageRead, Position)
            Next
            FileClose(1)
        Catch ex As Exception
            MsgBox("Erreur lors de la création de la facture : " & Err.Description, MsgBoxStyle.Critical, Version)
            FileClose(1)
            Exit Sub
        End Try
        MsgBox("Facture n° " & Numero & " créée.", MsgBoxStyle.Information, Version)
        ' Setting −1 raises the selection handler, which empties the lists before Vider runs
        ' again.
        CbClients.SelectedIndex = -1
        Vider()
    End Sub

End Class
