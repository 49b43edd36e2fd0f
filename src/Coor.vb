''' <summary>
''' A form for editing the user's contact details. On load it copies each field of the shared Utili
''' record into a text box. On save it checks that the company name, both address lines and the
''' country are filled in, copies every box back into Utili, and writes the sixteen values to the
''' file named by CoorUtil. The result of that write sets the shared EtatCoor flag, while the cancel
''' button recomputes the flag from Utili alone.
''' </summary>
Public Class Coor

    Private Sub Coor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The window title adds the NumVer value to the fixed label.
        Me.Text = "Coordonnés de l'utilisateur. (ver" & NumVer & ")"

        TDenSoc.Text = Utili.DenSoc
        TService.Text = Utili.Service
        TContact.Text = Utili.Contact
        TAdresse1.Text = Utili.Adresse1
        TAdresse2.Text = Utili.Adresse2
        TPays.Text = Utili.Pays
        TTel.Text = Utili.Tel
        TFax.Text = Utili.Fax
        TGSM.Text = Utili.GSM
        TMail.Text = Utili.Mail
        TWeb.Text = Utili.Web
        TTVA.Text = Utili.TVA
        TRC.Text = Utili.RC
        TAPE.Text = Utili.APE
        TSIRET.Text = Utili.SIRET
        TCCP.Text = Utili.CCP
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks run in order and stop at the first empty required field, which gets the focus, so
        ' nothing is stored or written until all four pass.
        If TDenSoc.Text.Length = 0 Then
            MsgBox("La dénomination est obligatoire, si vous n'en avez pas inroduisez ici le nom de contact.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            TDenSoc.Focus()
            Exit Sub
        End If
        If TAdresse1.Text.Length = 0 Then
            MsgBox("L'adresse est obligatoire.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            TAdresse1.Focus()
            Exit Sub
        End If
        If TAdresse2.Text.Length = 0 Then
            MsgBox("L'adresse complète est obligatoire.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            TAdresse2.Focus()
            Exit Sub
        End If
        If TPays.Text.Length = 0 Then
            MsgBox("L'adresse complète est obligatoire.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Version)
            TPays.Focus()
            Exit Sub
        End If

        ' Utili is updated before the file is written, so if writing fails the in-memory details
        ' still hold the new values.
        Utili.DenSoc = TDenSoc.Text
        Utili.Service = TService.Text
        Utili.Contact = TContact.Text
        Utili.Adresse1 = TAdresse1.Text
        Utili.Adresse2 = TAdresse2.Text
        Utili.Pays = TPays.Text
        Utili.Tel = TTel.Text
        Utili.Fax = TFax.Text
        Utili.GSM = TGSM.Text
        Utili.Mail = TMail.Text
        Utili.Web = TWeb.Text
        Utili.TVA = TTVA.Text
        Utili.RC = TRC.Text
        Utili.APE = TAPE.Text
        Utili.SIRET = TSIRET.Text
        Utili.CCP = TCCP.Text

        Try
            ' Output mode replaces any existing content. Each PrintLine writes one value and a
            ' line break, so the file holds one field per line in this fixed order.
            FileOpen(1, CoorUtil, OpenMode.Output, OpenAccess.Write)
            PrintLine(1, Utili.DenSoc)
            PrintLine(1, Utili.Service)
            PrintLine(1, Utili.Contact)
            PrintLine(1, Utili.Adresse1)
            PrintLine(1, Utili.Adresse2)
            PrintLine(1, Utili.Pays)
            PrintLine(1, Utili.Tel)
            PrintLine(1, Utili.Fax)
            PrintLine(1, Utili.GSM)
            PrintLine(1, Utili.Mail)
            PrintLine(1, Utili.Web)
            PrintLine(1, Utili.TVA)
            PrintLine(1, Utili.RC)
            PrintLine(1, Utili.APE)
            PrintLine(1, Utili.SIRET)
            PrintLine(1, Utili.CCP)
            FileClose(1)

            MsgBox("Coordonnés sauvées.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, Version)
            ' EtatCoor becomes True only after every line is written and the file is closed
            ' without an exception.
            EtatCoor = True
        Catch Except As Exception
            MsgBox("Création du fichier Coor.tsf en erreure : " & Err.Description, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, Version)
            ' Closing file number 1 here releases it if the failure came after the open, so a
            ' later FileOpen with the same number is not blocked.
            FileClose(1)
            EtatCoor = False
        End Try
        ' The form closes after both success and failure.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim MyAide As New Aide
        ' The help page address is stored in the shared AidePos before the modal help dialog
        ' opens.
        AidePos = "http://www.help-site.example/gf/aide/coor.html"
        MyAide.ShowDialog()
    End Sub

    ''' <summary>
    ''' Closes without storing or saving any edits. EtatCoor is only True when the four fields
    ''' required by Button1 are all non-empty in the stored details (Utili), not in the boxes.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Manquants counts the empty required fields, and Len returns 0 for a Nothing string. For
        ' example, an empty DenSoc and an empty Pays give 2, so EtatCoor becomes False.
        Dim Manquants As Byte = 0
        If Len(Utili.DenSoc) = 0 Then
            Manquants = Manquants + 1
        End If
        If Len(Utili.Adresse1) = 0 Then
            Manquants = Manquants + 1

        End If
        If Len(Utili.Adresse2) = 0 Then
            Manquants = Manquants + 1
        End If
        If Len(Utili.Pays) = 0 Then
            Manquants = Manquants + 1

        End If
        If Manquants <> 0 Then
            EtatCoor = False
        Else
            EtatCoor = True
        End If

        Me.Close()
    End Sub
End Class
