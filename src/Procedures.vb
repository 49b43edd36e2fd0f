Module Procedures
    Public Function VerifLic(ByVal NomUtili As String, ByVal ValeurCode As String) As Boolean
        Dim A As Double(), B As Integer(), C As String
        ReDim A(3), B(5)
        If NomUtili.Length < 5 Then Return False
        B(1) = Asc(Mid(NomUtili, 1, 1))
        B(2) = Asc(Mid(NomUtili, 2, 1))
        B(3) = Asc(Mid(NomUtili, 3, 1))
        B(4) = Asc(Mid(NomUtili, 4, 1))
        B(5) = Asc(Mid(NomUtili, 5, 1))
        A(1) = (B(1) + B(5)) * 4 - 3
        A(2) = A(1) + B(5) * 3
        A(3) = (A(2) + B(3) + B(4)) * 2
        C = A(1) & "-" & A(2) & "-" & A(3)
        If ValeurCode = C Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The LibInt of the active clients, read from ListCli.tsf as ChoixClientEncodage reads it.
    ''' </summary>
    Public Function ClientsActifs() As List(Of String)
        Dim VTemp As StructListCli
        Dim Liste As New List(Of String)
        If FileLen(ListCli) = 0 Then Return Liste
        Try
            FileOpen(1, ListCli, OpenMode.Input)
            Do
                VTemp.LibInt = LineInput(1)
                VTemp.NumCli = LineInput(1)
                VTemp.DCre = LineInput(1)
                VTemp.Etat = LineInput(1)
                If VTemp.Etat Then Liste.Add(VTemp.LibInt)
            Loop Until EOF(1)
            FileClose(1)
        Catch ex As Exception
            MsgBox("Accès au fichier ListCli.tsf en erreure : " & Err.Description, MsgBoxStyle.Critical, Version)
            FileClose(1)
        End Try
        Return Liste
    End Function

    ''' <summary>
    ''' Rewrites Data.tsf with its four current values: rate, lines per invoice, last number and
    ''' version.
    ''' </summary>
    Public Sub EcrireData()
        FileOpen(1, DataChem, OpenMode.Output, OpenAccess.Write)
        PrintLine(1, TVA)
        PrintLine(1, NbreLigneSurFacture)
        PrintLine(1, DerNumFact)
        PrintLine(1, NumVer)
        FileClose(1)
    End Sub

    ''' <summary>
    ''' The VAT on an amount before tax, at the rate TVA, rounded to the cent.
    ''' </summary>
    Public Function MontantTva(ByVal HT As Double) As Double
        Return Math.Round(HT * TVA / 100, 2)
    End Function

    ''' <summary>
    ''' A line of a slip or a document as the lists show it.
    ''' </summary>
    Public Function TexteLigne(ByVal Ligne As StructPreEncodage) As String
        Return Trim(Ligne.Reference) & " - " & Trim(Ligne.Description) & " : " & Ligne.Quantite & " x " & FormatNumber(Ligne.PU, 2) & " = " & FormatNumber(Ligne.Total, 2) & " €"
    End Function

    ''' <summary>
    ''' Shows the totals of an amount before tax: HT, the VAT at the rate TVA and TTC.
    ''' </summary>
    Public Sub AfficherTotaux(ByVal HT As Double, ByVal LabelHT As Label, ByVal LabelTVA As Label, ByVal LabelTTC As Label)
        LabelHT.Text = "Total HTVA : " & FormatNumber(HT, 2) & " €"
        LabelTVA.Text = "TVA (" & TVA & " %) : " & FormatNumber(MontantTva(HT), 2) & " €"
        LabelTTC.Text = "Total TVAC : " & FormatNumber(HT + MontantTva(HT), 2) & " €"
    End Sub

    ''' <summary>
    ''' Saves an invoice (".fac") or a credit note (".ndc") for the client whose details RDataUC has
    ''' put in Fact. Invoices and credit notes share one counter, DerNumFact: the next number is
    ''' kept in Data.tsf and the document is logged in the client's .arc. Returns the number.
    ''' </summary>
    Public Function SauverDocument(ByVal Client As String, ByVal Extension As String, ByVal Lignes As List(Of StructPreEncodage), ByVal Libelle As String) As String
        Dim HT As Double = 0
        For Each Ligne In Lignes
            HT = HT + Ligne.Total
        Next

        If DerNumFact = "(Vide)" Then
            Fact.NumFact = "1"
        Else
            Fact.NumFact = CStr(Val(DerNumFact) + 1)
        End If
        Fact.CNomInterne = Client
        Fact.DateFact = DateActuelle
        Fact.TauxTva = TVA
        Fact.THtva = HT
        Fact.Tva = MontantTva(HT)
        Fact.Total = HT + Fact.Tva
        Fact.ResteAPayer = Fact.Total
        Fact.NbreLigne = Lignes.Count
        Fact.Format = ModelePrintDefault

        ' The fields of Fact one a line in their declared order, then five lines for each line.
        FileOpen(1, DossierFacture & "\" & Fact.NumFact & Extension, OpenMode.Output, OpenAccess.Write)
        PrintLine(1, Fact.Format)
        PrintLine(1, Fact.CNomInterne)
        PrintLine(1, Fact.UDenSoc)
        PrintLine(1, Fact.UService)
        PrintLine(1, Fact.UContact)
        PrintLine(1, Fact.UAdresse1)
        PrintLine(1, Fact.UAdresse2)
        PrintLine(1, Fact.UPays)
        PrintLine(1, Fact.UAPE)
        PrintLine(1, Fact.USIRET)
        PrintLine(1, Fact.UTVA)
        PrintLine(1, Fact.URC)
        PrintLine(1, Fact.UCCP)
        PrintLine(1, Fact.CDenSoc)
        PrintLine(1, Fact.CService)
        PrintLine(1, Fact.CContact)
        PrintLine(1, Fact.CAdresse1)
        PrintLine(1, Fact.CAdresse2)
        PrintLine(1, Fact.CPays)
        PrintLine(1, Fact.CTVA)
        PrintLine(1, Fact.NumFact)
        PrintLine(1, Fact.DateFact)
        PrintLine(1, Fact.DateEcheance)
        PrintLine(1, Fact.ConditionPaiement)
        PrintLine(1, Fact.ModePaiement)
        PrintLine(1, Fact.Avoir)
        PrintLine(1, Fact.Accompte)
        PrintLine(1, Fact.THtva)
        PrintLine(1, Fact.Tva)
        PrintLine(1, Fact.Total)
        PrintLine(1, Fact.TauxTva)
        PrintLine(1, Fact.ResteAPayer)
        PrintLine(1, Fact.NbreLigne)
        For Each Ligne In Lignes
            PrintLine(1, Ligne.Reference)
            PrintLine(1, Ligne.Description)
            PrintLine(1, Ligne.Quantite)
            PrintLine(1, Ligne.PU)
            PrintLine(1, Ligne.Total)
        Next
        FileClose(1)

        DerNumFact = Fact.NumFact
        EcrireData()

        Archiver(Client, Libelle & " n° " & Fact.NumFact)
        Return Fact.NumFact
    End Function

    ''' <summary>
    ''' Adds a dated line to the client's .arc.
    ''' </summary>
    Public Sub Archiver(ByVal Client As String, ByVal Texte As String)
        FileOpen(1, DossierClient & "\" & Client & ".arc", OpenMode.Append)
        PrintLine(1, Date.Today & "-" & TimeString & " " & Texte)
        FileClose(1)
    End Sub
End Module
