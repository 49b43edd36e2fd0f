''' <summary>
''' Holds the application's shared state as Public module-level globals: version text, folder and
''' file paths, the current client, encoding, tariff, user and invoice records, and buffers for
''' monthly chart totals. It also defines the record structures those globals use. SaveDefault
''' writes a four-line default settings file to DataChem. RDataUC fills the global Fact with sender
''' fields copied from the global Utili and recipient fields read from a client file, so Utili and
''' DossierClient must be set before it is called. Both routines use file number 1, so neither can
''' run while another file holds that number.
''' </summary>
Module Variables

    'Contient toutes les varaiables globales de l'application.

    Public NumVer As String = "1.2" ' <------------------------------------------------- Numéro de version du programme usuellement de la forme  A.B   Avec B = Numéro de version pour la compatibilité  et  A : Numéro pur le type de version

    ''' <summary>
    ''' Built once when the module initialises, so with NumVer "1.2" it reads "Facture Express 1.2";
    ''' assigning NumVer later does not change Version.
    ''' </summary>
    Public Version As String = "Facture Express " & NumVer

    '#################################################################################################################################
    '#                                                                                                                               #'
    '#                                       Version Facture Express 1.0                                                             #'
    '#################################################################################################################################
    '#   A.B                                                                                                                         #'
    '#       => A                                                                                                                    #'
    '#        1 = Réservé pour le futur                                                                                              #'
    '#        2 = Fact Express                                                                                                       #'
    '#        3 = PNO                                                                                                                #'
    '#       => B                                                                                                                    #'
    '#        0 = Version du programme                                                                                               #'
    '#    Chiffre idicatif pour le 0 : 0 = Manage des tarifs + Gen autogéné                                                          #'
    '#        1 = Tables des tarifs dans les clients + Gen autogéné                                                                  #'
    '#################################################################################################################################

    Public DemandeEffacement As Boolean = False
    ''' <summary>
    ''' A VB array declared with upper bound 6 has seven slots, indices 0 to 6; TabInsertFACT below
    ''' has the same size.
    ''' </summary>
    Public TabInsertNC(6) As String

    Public LigneSelInsertion As Integer
    Public DemandeEffacementFact As Boolean = False
    Public TabInsertFACT(6) As String
    Public LigneSelInsertionFact As Integer
    ''' <summary>
    ''' Byte limits this count to the range 0 to 255.
    ''' </summary>
    Public NbreLigneSurFacture As Byte

    Public NameFileRead As String
    Public EtatCoor As Boolean
    Public NameFilePrint As String
    Public NameFileArchive As String
    Public DerNumFact As String


    Public DossierApp As String
    Public DossierClient As String
    Public DossierBackup As String
    Public DossierTarifs As String
    Public DossierEncodage As String
    Public DossierDefault As String
    Public DossierFacture As String

    Public ListCli As String
    Public TarifGen As String
    Public DataChem As String
    Public AidePos As String
    Public TarifName As String
    Public EncodageFile As String
    Public CoorUtil As String

    Public TailleRecEncodage As Long

    Public Pos As Integer

    Public DateActuelle As Date

    Public ImprimClient As StructCli
    Public DataClient As StructCli
    Public ListCliTsf As StructListCli
    Public EncodageTrv As StructEncodage
    Public EncodageTest As StructEncodage
    Public EncodageRead As StructEncodage
    Public TT As StructTarifs
    Public Utili As Utilisateur
    Public Fact As Facture

    Public LastRecord As Long
    Public Position As Long
    Public Retour As String = ""

    ''' <summary>
    ''' Default rate of 21; SaveDefault writes the current value of this field, so a changed rate is
    ''' saved rather than 21.
    ''' </summary>
    Public TVA As Double = 21
    Public ModelePrintDefault As Char = "S"c

    Public NbreImpression As Integer
    Public BoucleImpression As Integer

    ''' <summary>
    ''' Upper bounds are inclusive, so this array has 13 slots, 0 to 12, and TabCalculMois2 is 13 by
    ''' 21.
    ''' </summary>
    Public TabCalculMois(12) As Double
    Public TabCalculMois2(12, 20) As Double
    Public ChaineTxtTitreGraph As String
    Public NbreSerie As Integer
    Public AnnDep As Double
    Public AnnFin As Double
    Public ChoixClientGraph As String

    Public TypeDeVersion As String
    Public FileLic As String
    Public NomUtilisateur As String
    Public Code As String
    Public DateLicence As Date
    Public CLiChoisiPourEncodage As String
    Public NameCliChoisi As String

    ''' <summary>
    ''' OpenMode.Output creates the file or empties an existing one before the four lines are
    ''' written in a fixed order. There is no Try here, so an empty DataChem path, or file number 1
    ''' already being open, raises an error to the caller.
    ''' </summary>
    Public Sub SaveDefault()
        FileOpen(1, DataChem, OpenMode.Output, OpenAccess.Write)
        PrintLine(1, TVA)
        PrintLine(1, 20) 'NumFacture
        PrintLine(1, "(Vide)")
        PrintLine(1, "1.0")
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Invoice snapshot whose U fields are filled from Utili and whose C fields are filled from the
    ''' client file by RDataUC, so an invoice keeps the sender details in force when it was built.
    ''' </summary>
    Structure Facture
        Dim Format As String
        Dim CNomInterne As String ' Passer par la liste ChoixCli (Client)
        'Information Utilisateur ########################################################################
        Dim UDenSoc As String
        Dim UService As String
        Dim UContact As String
        Dim UAdresse1 As String
        Dim UAdresse2 As String
        Dim UPays As String
        Dim UAPE As String
        Dim USIRET As String
        Dim UTVA As String
        Dim URC As String
        Dim UCCP As String
        'Information Client #############################################################################

        Dim CDenSoc As String
        Dim CService As String
        Dim CContact As String
        Dim CAdresse1 As String
        Dim CAdresse2 As String
        Dim CPays As String
        Dim CTVA As String
        '################################################################################################
        Dim NumFact As String
        Dim DateFact As Date
        Dim DateEcheance As Date
        Dim ConditionPaiement As String
        Dim ModePaiement As String
        Dim Avoir As Double
        Dim Accompte As Double
        Dim THtva As Double
        Dim Tva As Double
        Dim Total As Double
        Dim TauxTva As Double
        Dim ResteAPayer As Double
        Dim NbreLigne As Integer

    End Structure

    ''' <summary>
    ''' Returns an empty string when the client file was read to the end, and an error message when
    ''' opening or reading failed. A caller can therefore test the result before going on to build
    ''' the invoice.
    ''' </summary>
    Function RDataUC(ByVal NomCli As String) As String
        Dim Ligne As String = ""
        '################################################################################################################################################
        'Partie UTILISATEUR (Copy dans facture pour pouvoir gérer plusieurs utilisateur)
        'Ici UTILI est GLOBAL donc pas besoin de lire dans le fichier 
        'La copie a était faitre dans le code 
        Fact.UDenSoc = Utili.DenSoc
        Fact.UService = Utili.Service
        Fact.UContact = Utili.Contact
        Fact.UAdresse1 = Utili.Adresse1
        Fact.UAdresse2 = Utili.Adresse2
        Fact.UPays = Utili.Pays
        Fact.UAPE = Utili.APE
        Fact.USIRET = Utili.SIRET
        Fact.UTVA = Utili.TVA
        Fact.URC = Utili.RC
        Fact.UCCP = Utili.CCP
        '################################################################################################################################################
        'Partie CLIENT
        Dim NameFileRead As String
        ' For example, NomCli "Client1" gives DossierClient & "\Client1.cli"; NomCli must match
        ' the file name without its extension.
        NameFileRead = DossierClient & "\" & NomCli & ".cli"
        Try
            FileOpen(1, NameFileRead, OpenMode.Input, OpenAccess.Read)
            LineInput(1)
            Fact.CDenSoc = LineInput(1)
            Fact.CService = LineInput(1)
            Fact.CContact = LineInput(1)
            Fact.CAdresse1 = LineInput(1)
            Fact.CAdresse2 = LineInput(1)
            Fact.CPays = LineInput(1)
            LineInput(1)
            LineInput(1)
            LineInput(1)
            LineInput(1)
            LineInput(1)
            Fact.CTVA = LineInput(1)
            ' These trailing reads require at least 18 lines. A file of 13 to 17 lines raises an
            ' end-of-file error here and is reported as a failure, even though CTVA has already
            ' been set.
            LineInput(1)
            LineInput(1)
            LineInput(1)
            LineInput(1)
            LineInput(1)
            FileClose(1)
        Catch ex As Exception
            ' Any error from opening or reading lands here. The user sees a message box, and the
            ' returned text carries Err.Description, which VB sets from the caught exception.
            MsgBox("Impossible d'ouvrir le fichier " & NameFileRead & " contenant les donnés de ce client.", MsgBoxStyle.Exclamation, "Global Fact 1.0")
            Ligne = "Erreure, impossible de poursuivre la création de la facture : " & Err.Description
            ' Closes file number 1 on the error path, so a read that fails partway does not leave
            ' the client file open.
            FileClose(1)
        End Try
        RDataUC = Ligne
    End Function

    ''' <summary>
    ''' Client record with variable-length strings, holding identity, contact and registration
    ''' fields, an Etat flag and ten spare text fields.
    ''' </summary>
    Structure StructCli
        Dim LibInt As String
        Dim DenSoc As String
        Dim Service As String
        Dim Contact As String
        Dim Adresse1 As String
        Dim Adresse2 As String
        Dim Pays As String
        Dim Tel As String
        Dim Fax As String
        Dim GSM As String
        Dim Mail As String
        Dim Web As String
        Dim APE As String
        Dim SIRET As String
        Dim TVA As String
        Dim RC As String
        Dim Remarques As String
        Dim NumCli As String
        Dim Etat As Boolean
        'Partie libre
        Dim Futur1 As String
        Dim Futur2 As String
        Dim Futur3 As String
        Dim Futur4 As String
        Dim Futur5 As String
        Dim Futur6 As String
        Dim Futur7 As String
        Dim Futur8 As String
        Dim Futur9 As String
        Dim Futur10 As String
    End Structure

    ''' <summary>
    ''' Encoding record. Its VBFixedString fields are padded or cut to the declared length when
    ''' written with VB file I/O, and its nested line and address structures do the same for their
    ''' own strings.
    ''' </summary>
    Structure StructEncodage
        Dim DateEncodage As Date
        Dim DateFacturation As Date
        Dim DateOperation As Date
        Dim EtatRecord As Char
        Dim NbreLigneUtilisee As Byte
        ''' <summary>
        ''' In a Structure, members declared with Dim are Public, so mixing Dim and Public here
        ''' gives all fields the same access.
        ''' </summary>
        <VBFixedString(20)> Public NumFacture As String
        <VBFixedString(20)> Public NumClient As String
        <VBFixedString(100)> Public NomClient As String
        <VBFixedString(15)> Public AWB As String
        ''' <summary>
        ''' Four fixed slots of invoice lines, each holding its own Quantite, PU and Total.
        ''' </summary>
        Dim Ligne1 As StructPreEncodage
        Dim Ligne2 As StructPreEncodage
        Dim Ligne3 As StructPreEncodage
        Dim Ligne4 As StructPreEncodage
        ''' <summary>
        ''' Exp and Des share one layout of name, addresses, contact, signature, date text, time
        ''' text and a remark.
        ''' </summary>
        Dim Exp As StructPreEncodageA
        Dim Des As StructPreEncodageA
        <VBFixedString(50)> Public EnAttende1 As String
        <VBFixedString(50)> Public EnAttende2 As String
        <VBFixedString(50)> Public EnAttende3 As String
        <VBFixedString(50)> Public EnAttende4 As String
        <VBFixedString(50)> Public EnAttende5 As String
    End Structure

    ''' <summary>
    ''' Short client entry with a creation date and an Etat flag.
    ''' </summary>
    Structure StructListCli
        Dim LibInt As String
        Dim NumCli As String
        Dim DCre As Date
        Dim Etat As Boolean
    End Structure

    ''' <summary>
    ''' Total is stored as its own field; nothing in this structure keeps it equal to Quantite times
    ''' PU.
    ''' </summary>
    Structure StructPreEncodage
        <VBFixedString(15)> Public Reference As String
        <VBFixedString(100)> Public Description As String
        Dim Quantite As Double
        Dim PU As Double
        Dim Total As Double
    End Structure

    Structure StructPreEncodageA
        <VBFixedString(60)> Public Nom As String
        <VBFixedString(60)> Public Adresse1 As String
        <VBFixedString(60)> Public Adresse2 As String
        <VBFixedString(30)> Public Contact As String
        <VBFixedString(30)> Public Signature As String
        ''' <summary>
        ''' DateTrv and Heure are held as 10- and 5-character text, not as Date values.
        ''' </summary>
        <VBFixedString(10)> Public DateTrv As String
        <VBFixedString(5)> Public Heure As String
        <VBFixedString(60)> Public Remarque As String
    End Structure

    ''' <summary>
    ''' Tariff entry pairing an article with its price, an Etat flag, and stock and rupture
    ''' quantities.
    ''' </summary>
    Structure StructTarifs
        Dim LibInt As String
        Dim Article As String
        Dim Prix As Double
        Dim Etat As Boolean
        Dim Stock As Double
        Dim Rupture As Double
    End Structure

    ''' <summary>
    ''' Sender identity that RDataUC copies field by field into the U fields of Fact.
    ''' </summary>
    Structure Utilisateur
        Dim DenSoc As String
        Dim Service As String
        Dim Contact As String
        Dim Adresse1 As String
        Dim Adresse2 As String
        Dim Pays As String
        Dim Tel As String
        Dim Fax As String
        Dim GSM As String
        Dim Mail As String
        Dim Web As String
        Dim APE As String
        Dim SIRET As String
        Dim TVA As String
        Dim RC As String
        Dim CCP As String
    End Structure
End Module
