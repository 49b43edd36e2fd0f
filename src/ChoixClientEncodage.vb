''' <summary>
''' Lets the user pick an active client from the client list file and then reopens the
''' prestation-encoding window for that client until they stop. On load it reads the file in
''' four-line records into the combo box, and choosing an entry sets the shared archive path and
''' client name that each Encodage dialog is opened after.
''' </summary>
Public Class ChoixClientEncodage

    Private Sub ChoixClientEncodage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim VTemp As StructListCli
        Dim VNbreCli As Integer

        ' An empty file is caught here because the loop reads four lines before its first EOF
        ' test.
        If FileLen(ListCli) = 0 Then
            VNbreCli = 0
        Else
            Try
                FileOpen(1, ListCli, OpenMode.Input)
                Do
                    VTemp.LibInt = LineInput(1)
                    VTemp.NumCli = LineInput(1)
                    VTemp.DCre = LineInput(1)
                    VTemp.Etat = LineInput(1)
                    ' Only active records are listed and counted, so a file holding only inactive
                    ' clients also closes the form.
                    If VTemp.Etat Then
                        CbClients.Items.Add(VTemp.LibInt)
                        VNbreCli = VNbreCli + 1
                    End If
                Loop Until EOF(1)
                FileClose(1)
            Catch ex As Exception
                MsgBox("Accès au fichier ListCli.tsf en erreure : " & Err.Description, MsgBoxStyle.Critical, Version)
                FileClose(1)
                Exit Sub
            End Try
        End If

        If VNbreCli = 0 Then
            MsgBox("Vous n'avez encore aucun client créé, il n'est pas possible d'effectuer l'encodage de prestations.", MsgBoxStyle.Information, Version)
            Me.Close()
        End If

    End Sub

    Private Sub CbClients_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbClients.SelectedIndexChanged
        Dim Rep As Integer
        Dim FenPres As Encodage

        ' For example, client "Dupont" with folder "D" gives "D\Dupont.arc".
        NameFileArchive = DossierClient & "\" & CbClients.SelectedItem & ".arc"
        NameCliChoisi = CbClients.SelectedItem
        ' A fresh Encodage is built each pass and disposed after the question; any answer but No
        ' repeats.
        Do
            FenPres = New Encodage
            FenPres.ShowDialog()
            Rep = MsgBox("Poursuivre l'encodage avec ce client?", MsgBoxStyle.YesNo, Version)
            FenPres.Dispose()
        Loop While Not Rep = MsgBoxResult.No

        Rep = MsgBox("Quitter l'écran d'encodage?", MsgBoxStyle.YesNo, Version)
        If Rep = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

End Class
