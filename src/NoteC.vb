''' <summary>
''' Builds a credit note from lines typed by hand for a client picked in the list. The selection
''' checks the client through RDataUC and keeps its name in Client only on success. Ajouter asks for
''' one line through input boxes and Effacer removes the selected one; both then call Totaliser,
''' which redraws the list and totals from Lignes. Sauver needs a client and at least one line,
''' saves them through SauverDocument as a .ndc and resets the form.
''' </summary>
Public Class NoteC

    ''' <summary>
    ''' The client whose details RDataUC read into Fact, empty until one is picked, and the lines
    ''' of the credit note.
    ''' </summary>
    Dim Client As String = ""
    ''' <summary>
    ''' Totaliser lists the lines in this order, so an index in ListLignes is also an index here,
    ''' which BtEffacer relies on.
    ''' </summary>
    Dim Lignes As New List(Of StructPreEncodage)

    Private Sub NoteC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Notes de crédit. (ver" & NumVer & ")"
        For Each Nom In ClientsActifs()
            CbClients.Items.Add(Nom)
        Next
        If CbClients.Items.Count = 0 Then
            MsgBox("Vous n'avez encore aucun client créé, il n'est pas possible d'établir de note de crédit.", MsgBoxStyle.Information, Version)
            Me.Close()
        End If
        ' Run at load so the labels are filled from the empty list before any line is added.
        Totaliser()
    End Sub

    Private Sub BtQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQuitter.Click
        Me.Close()
    End Sub

    Private Sub CbClients_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbClients.SelectedIndexChanged
        Dim Erreur As String
        ' Cleared first, so a deselection or a client that RDataUC refuses leaves no client and
        ' Sauver is refused.
        Client = ""
        If CbClients.SelectedIndex < 0 Then Exit Sub
        Erreur = RDataUC(CbClients.SelectedItem)
        If Erreur <> "" Then
            MsgBox(Erreur, MsgBoxStyle.Exclamation, Version)
            Exit Sub
        End If
        Client = CbClients.SelectedItem
    End Sub

    ''' <summary>
    ''' Lists the lines and shows the totals: HT, the VAT at the rate TVA and TTC.
    ''' </summary>
    Private Sub Totaliser()
        Dim HT As Double = 0
        ListLignes.Items.Clear()
        For Each Ligne In Lignes
            ListLignes.Items.Add(TexteLigne(Ligne))
            HT = HT + Ligne.Total
        Next
        AfficherTotaux(HT, LabelHT, LabelTVA, LabelTTC)
    End Sub

    ''' <summary>
    ''' Asks the line as Encodage's ButLigne1 does: a description is required and the numbers are
    ''' asked again until they convert. The unit price is kept to the cent and the total is taken
    ''' from it.
    ''' </summary>
    Private Sub BtAjouter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtAjouter.Click
        Dim Ligne As StructPreEncodage
        Dim Erreur As Boolean
        Dim Value As String

        ' A note holds no more lines than an invoice.
        If Lignes.Count >= NbreLigneSurFacture Then
            MsgBox("Plus aucun emplacement n'est disponible pour introduire ces donnés.", MsgBoxStyle.Information, Version)
            Exit Sub
        End If

        ' The reference may stay empty; only the description is required.
        Ligne.Reference = InputBox("Réfèrence :", "Introduisez la réfèrence.", "")
        Do
            Ligne.Description = InputBox("Description :", "Introduisez la description.", "")
            Erreur = False
            If Ligne.Description.Length = 0 Then
                MsgBox("La description doit contenir une information.", MsgBoxStyle.Exclamation, Version)
                Erreur = True
            End If
        Loop Until Erreur = False

        Do 'Quantité
            Try 'voir si on peut convertir
                Erreur = False
                Value = InputBox("Quantité :", "Introduisez la quantité.", "0")
                ' A dot becomes a comma before CDbl, so 2.5 and 2,5 give the same quantity where
                ' the comma is the decimal sign. An empty answer, as Cancel returns, fails CDbl,
                ' and the question is asked again.
                Value = Value.Replace(".", ",")
                Ligne.Quantite = CDbl(Value)
            Catch
                MsgBox("La quantité introduire est invalide.", MsgBoxStyle.Exclamation, Version)
                Erreur = True
            End Try
        Loop Until Erreur = False

        Do
            Try 'voir si on peut convertir
                Erreur = False
                Value = InputBox("Prix unitaire :", "Introduisez le prix unitaire.", "0,00")
                Value = Value.Replace(".", ",")
                ' Example: 12,3456 is kept as 12.35, and with a quantity of 3 the total computed
                ' below is 37.05.
                Ligne.PU = Math.Round(CDbl(Value), 2, MidpointRounding.AwayFromZero)
            Catch
                MsgBox("Le prix unitaire est invalide.", MsgBoxStyle.Exclamation, Version)
                Erreur = True
            End Try
        Loop Until Erreur = False

        Ligne.Total = Math.Round(Ligne.PU * Ligne.Quantite, 2, MidpointRounding.AwayFromZero)
        Lignes.Add(Ligne)
        Totaliser()
    End Sub

    Private Sub BtEffacer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtEffacer.Click
        If ListLignes.SelectedIndex < 0 Then Exit Sub
        ' Effacer does nothing without a selection.
        Lignes.RemoveAt(ListLignes.SelectedIndex)
        Totaliser()
    End Sub

    Private Sub BtSauver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSauver.Click
        Dim Numero As String
        ' Client is set only by a selection that RDataUC accepted.
        If Client = "" Then
            MsgBox("Choisissez d'abord le client de la note de crédit.", MsgBoxStyle.Exclamation, Version)
            Exit Sub
        End If
        If Lignes.Count = 0 Then
            MsgBox("La note de crédit ne contient aucune ligne.", MsgBoxStyle.Exclamation, Version)
            Exit Sub
        End If
        Try
            ' The Catch closes channel 1 in case SauverDocument left it open.
            Numero = SauverDocument(Client, ".ndc", Lignes, "Note de crédit")
        Catch ex As Exception
            MsgBox("Erreur lors de la création de la note de crédit : " & Err.Description, MsgBoxStyle.Critical, Version)
            FileClose(1)
            Exit Sub
        End Try
        MsgBox("Note de crédit n° " & Numero & " créée.", MsgBoxStyle.Information, Version)
        ' Setting −1 runs the selection handler, which clears Client, so the next note needs a
        ' client chosen again.
        CbClients.SelectedIndex = -1
        Lignes.Clear()
        Totaliser()
    End Sub

End Class
