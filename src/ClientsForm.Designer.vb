<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientsForm
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtNouveau = New System.Windows.Forms.Button
        Me.BtQuitter = New System.Windows.Forms.Button
        Me.GBClient = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TLibInt = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TDenSoc = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TService = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TContact = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TAdresse1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TAdresse2 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TPays = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TTel = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TFax = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TGSM = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TMail = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TWeb = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TTVA = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TRC = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TAPE = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TSIRET = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TRemarques = New System.Windows.Forms.TextBox
        Me.BtSauver = New System.Windows.Forms.Button
        Me.BtModifier = New System.Windows.Forms.Button
        Me.BtDetruire = New System.Windows.Forms.Button
        Me.GBListe = New System.Windows.Forms.GroupBox
        Me.ListClients = New System.Windows.Forms.ListBox
        Me.GBClient.SuspendLayout()
        Me.GBListe.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtNouveau
        '
        Me.BtNouveau.BackColor = System.Drawing.Color.Silver
        Me.BtNouveau.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtNouveau.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtNouveau.ForeColor = System.Drawing.Color.Black
        Me.BtNouveau.Location = New System.Drawing.Point(0, 0)
        Me.BtNouveau.Name = "BtNouveau"
        Me.BtNouveau.Size = New System.Drawing.Size(152, 40)
        Me.BtNouveau.TabIndex = 0
        Me.BtNouveau.Text = "Nouveau client"
        Me.BtNouveau.UseVisualStyleBackColor = False
        '
        'BtQuitter
        '
        Me.BtQuitter.BackColor = System.Drawing.Color.Silver
        Me.BtQuitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQuitter.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQuitter.ForeColor = System.Drawing.Color.Black
        Me.BtQuitter.Location = New System.Drawing.Point(608, 0)
        Me.BtQuitter.Name = "BtQuitter"
        Me.BtQuitter.Size = New System.Drawing.Size(120, 40)
        Me.BtQuitter.TabIndex = 1
        Me.BtQuitter.Text = "Quitter"
        Me.BtQuitter.UseVisualStyleBackColor = False
        '
        'GBClient
        '
        Me.GBClient.Controls.Add(Me.Label1)
        Me.GBClient.Controls.Add(Me.TLibInt)
        Me.GBClient.Controls.Add(Me.Label2)
        Me.GBClient.Controls.Add(Me.TDenSoc)
        Me.GBClient.Controls.Add(Me.Label3)
        Me.GBClient.Controls.Add(Me.TService)
        Me.GBClient.Controls.Add(Me.Label4)
        Me.GBClient.Controls.Add(Me.TContact)
        Me.GBClient.Controls.Add(Me.Label5)
        Me.GBClient.Controls.Add(Me.TAdresse1)
        Me.GBClient.Controls.Add(Me.Label6)
        Me.GBClient.Controls.Add(Me.TAdresse2)
        Me.GBClient.Controls.Add(Me.Label7)
        Me.GBClient.Controls.Add(Me.TPays)
        Me.GBClient.Controls.Add(Me.Label8)
        Me.GBClient.Controls.Add(Me.TTel)
        Me.GBClient.Controls.Add(Me.Label9)
        Me.GBClient.Controls.Add(Me.TFax)
        Me.GBClient.Controls.Add(Me.Label10)
        Me.GBClient.Controls.Add(Me.TGSM)
        Me.GBClient.Controls.Add(Me.Label11)
        Me.GBClient.Controls.Add(Me.TMail)
        Me.GBClient.Controls.Add(Me.Label12)
        Me.GBClient.Controls.Add(Me.TWeb)
        Me.GBClient.Controls.Add(Me.Label13)
        Me.GBClient.Controls.Add(Me.TTVA)
        Me.GBClient.Controls.Add(Me.Label14)
        Me.GBClient.Controls.Add(Me.TRC)
        Me.GBClient.Controls.Add(Me.Label15)
        Me.GBClient.Controls.Add(Me.TAPE)
        Me.GBClient.Controls.Add(Me.Label16)
        Me.GBClient.Controls.Add(Me.TSIRET)
        Me.GBClient.Controls.Add(Me.Label17)
        Me.GBClient.Controls.Add(Me.TRemarques)
        Me.GBClient.Controls.Add(Me.BtSauver)
        Me.GBClient.Controls.Add(Me.BtModifier)
        Me.GBClient.Controls.Add(Me.BtDetruire)
        Me.GBClient.BackColor = System.Drawing.Color.Transparent
        Me.GBClient.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBClient.ForeColor = System.Drawing.Color.White
        Me.GBClient.Location = New System.Drawing.Point(8, 48)
        Me.GBClient.Name = "GBClient"
        Me.GBClient.Size = New System.Drawing.Size(456, 440)
        Me.GBClient.TabIndex = 2
        Me.GBClient.TabStop = False
        Me.GBClient.Text = " Client :"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Lib int / réf :"
        '
        'TLibInt
        '
        Me.TLibInt.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLibInt.ForeColor = System.Drawing.Color.Black
        Me.TLibInt.Location = New System.Drawing.Point(120, 24)
        Me.TLibInt.Name = "TLibInt"
        Me.TLibInt.Size = New System.Drawing.Size(320, 20)
        Me.TLibInt.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Dénomination :"
        '
        'TDenSoc
        '
        Me.TDenSoc.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDenSoc.ForeColor = System.Drawing.Color.Black
        Me.TDenSoc.Location = New System.Drawing.Point(120, 45)
        Me.TDenSoc.Name = "TDenSoc"
        Me.TDenSoc.Size = New System.Drawing.Size(320, 20)
        Me.TDenSoc.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(8, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 20)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Service :"
        '
        'TService
        '
        Me.TService.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TService.ForeColor = System.Drawing.Color.Black
        Me.TService.Location = New System.Drawing.Point(120, 66)
        Me.TService.Name = "TService"
        Me.TService.Size = New System.Drawing.Size(320, 20)
        Me.TService.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(8, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 20)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Nom de contact :"
        '
        'TContact
        '
        Me.TContact.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TContact.ForeColor = System.Drawing.Color.Black
        Me.TContact.Location = New System.Drawing.Point(120, 87)
        Me.TContact.Name = "TContact"
        Me.TContact.Size = New System.Drawing.Size(320, 20)
        Me.TContact.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(8, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Adresse1 :"
        '
        'TAdresse1
        '
        Me.TAdresse1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdresse1.ForeColor = System.Drawing.Color.Black
        Me.TAdresse1.Location = New System.Drawing.Point(120, 108)
        Me.TAdresse1.Name = "TAdresse1"
        Me.TAdresse1.Size = New System.Drawing.Size(320, 20)
        Me.TAdresse1.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(8, 131)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 20)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Adresse2 :"
        '
        'TAdresse2
        '
        Me.TAdresse2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdresse2.ForeColor = System.Drawing.Color.Black
        Me.TAdresse2.Location = New System.Drawing.Point(120, 129)
        Me.TAdresse2.Name = "TAdresse2"
        Me.TAdresse2.Size = New System.Drawing.Size(320, 20)
        Me.TAdresse2.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(8, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 20)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Pays :"
        '
        'TPays
        '
        Me.TPays.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPays.ForeColor = System.Drawing.Color.Black
        Me.TPays.Location = New System.Drawing.Point(120, 150)
        Me.TPays.Name = "TPays"
        Me.TPays.Size = New System.Drawing.Size(320, 20)
        Me.TPays.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(8, 173)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 20)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Téléphone :"
        '
        'TTel
        '
        Me.TTel.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTel.ForeColor = System.Drawing.Color.Black
        Me.TTel.Location = New System.Drawing.Point(120, 171)
        Me.TTel.Name = "TTel"
        Me.TTel.Size = New System.Drawing.Size(320, 20)
        Me.TTel.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(8, 194)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 20)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Fax :"
        '
        'TFax
        '
        Me.TFax.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TFax.ForeColor = System.Drawing.Color.Black
        Me.TFax.Location = New System.Drawing.Point(120, 192)
        Me.TFax.Name = "TFax"
        Me.TFax.Size = New System.Drawing.Size(320, 20)
        Me.TFax.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(8, 215)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 20)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "GSM :"
        '
        'TGSM
        '
        Me.TGSM.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TGSM.ForeColor = System.Drawing.Color.Black
        Me.TGSM.Location = New System.Drawing.Point(120, 213)
        Me.TGSM.Name = "TGSM"
        Me.TGSM.Size = New System.Drawing.Size(320, 20)
        Me.TGSM.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(8, 236)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 20)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "E-mail :"
        '
        'TMail
        '
        Me.TMail.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMail.ForeColor = System.Drawing.Color.Black
        Me.TMail.Location = New System.Drawing.Point(120, 234)
        Me.TMail.Name = "TMail"
        Me.TMail.Size = New System.Drawing.Size(320, 20)
        Me.TMail.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(8, 257)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 20)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Web :"
        '
        'TWeb
        '
        Me.TWeb.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TWeb.ForeColor = System.Drawing.Color.Black
        Me.TWeb.Location = New System.Drawing.Point(120, 255)
        Me.TWeb.Name = "TWeb"
        Me.TWeb.Size = New System.Drawing.Size(320, 20)
        Me.TWeb.TabIndex = 26
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(8, 278)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 20)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "TVA :"
        '
        'TTVA
        '
        Me.TTVA.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTVA.ForeColor = System.Drawing.Color.Black
        Me.TTVA.Location = New System.Drawing.Point(120, 276)
        Me.TTVA.Name = "TTVA"
        Me.TTVA.Size = New System.Drawing.Size(320, 20)
        Me.TTVA.TabIndex = 28
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(8, 299)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 20)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Registre de c. :"
        '
        'TRC
        '
        Me.TRC.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRC.ForeColor = System.Drawing.Color.Black
        Me.TRC.Location = New System.Drawing.Point(120, 297)
        Me.TRC.Name = "TRC"
        Me.TRC.Size = New System.Drawing.Size(320, 20)
        Me.TRC.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(8, 320)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 20)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "APE :"
        '
        'TAPE
        '
        Me.TAPE.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAPE.ForeColor = System.Drawing.Color.Black
        Me.TAPE.Location = New System.Drawing.Point(120, 318)
        Me.TAPE.Name = "TAPE"
        Me.TAPE.Size = New System.Drawing.Size(320, 20)
        Me.TAPE.TabIndex = 32
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(8, 341)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 20)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "SIRET :"
        '
        'TSIRET
        '
        Me.TSIRET.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSIRET.ForeColor = System.Drawing.Color.Black
        Me.TSIRET.Location = New System.Drawing.Point(120, 339)
        Me.TSIRET.Name = "TSIRET"
        Me.TSIRET.Size = New System.Drawing.Size(320, 20)
        Me.TSIRET.TabIndex = 34
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(8, 362)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 20)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Remarques :"
        '
        'TRemarques
        '
        Me.TRemarques.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRemarques.ForeColor = System.Drawing.Color.Black
        Me.TRemarques.Location = New System.Drawing.Point(120, 360)
        Me.TRemarques.Name = "TRemarques"
        Me.TRemarques.Size = New System.Drawing.Size(320, 20)
        Me.TRemarques.TabIndex = 36
        '
        'BtSauver
        '
        Me.BtSauver.BackColor = System.Drawing.Color.Silver
        Me.BtSauver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtSauver.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSauver.ForeColor = System.Drawing.Color.Black
        Me.BtSauver.Location = New System.Drawing.Point(8, 392)
        Me.BtSauver.Name = "BtSauver"
        Me.BtSauver.Size = New System.Drawing.Size(136, 40)
        Me.BtSauver.TabIndex = 37
        Me.BtSauver.Text = "Sauver"
        Me.BtSauver.UseVisualStyleBackColor = False
        '
        'BtModifier
        '
        Me.BtModifier.BackColor = System.Drawing.Color.Silver
        Me.BtModifier.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtModifier.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtModifier.ForeColor = System.Drawing.Color.Black
        Me.BtModifier.Location = New System.Drawing.Point(160, 392)
        Me.BtModifier.Name = "BtModifier"
        Me.BtModifier.Size = New System.Drawing.Size(136, 40)
        Me.BtModifier.TabIndex = 38
        Me.BtModifier.Text = "Modifier"
        Me.BtModifier.UseVisualStyleBackColor = False
        '
        'BtDetruire
        '
        Me.BtDetruire.BackColor = System.Drawing.Color.Silver
        Me.BtDetruire.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtDetruire.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtDetruire.ForeColor = System.Drawing.Color.Black
        Me.BtDetruire.Location = New System.Drawing.Point(312, 392)
        Me.BtDetruire.Name = "BtDetruire"
        Me.BtDetruire.Size = New System.Drawing.Size(136, 40)
        Me.BtDetruire.TabIndex = 39
        Me.BtDetruire.Text = "Détruire"
        Me.BtDetruire.UseVisualStyleBackColor = False
        '
        'GBListe
        '
        Me.GBListe.Controls.Add(Me.ListClients)
        Me.GBListe.BackColor = System.Drawing.Color.Transparent
        Me.GBListe.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBListe.ForeColor = System.Drawing.Color.White
        Me.GBListe.Location = New System.Drawing.Point(472, 48)
        Me.GBListe.Name = "GBListe"
        Me.GBListe.Size = New System.Drawing.Size(248, 440)
        Me.GBListe.TabIndex = 40
        Me.GBListe.TabStop = False
        Me.GBListe.Text = " Clients existants :"
        '
        'ListClients
        '
        Me.ListClients.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListClients.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListClients.ForeColor = System.Drawing.Color.Black
        Me.ListClients.ItemHeight = 17
        Me.ListClients.Location = New System.Drawing.Point(8, 32)
        Me.ListClients.Name = "ListClients"
        Me.ListClients.Size = New System.Drawing.Size(232, 395)
        Me.ListClients.Sorted = True
        Me.ListClients.TabIndex = 41
        '
        'ClientsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(727, 496)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.Add(Me.GBListe)
        Me.Controls.Add(Me.GBClient)
        Me.Controls.Add(Me.BtQuitter)
        Me.Controls.Add(Me.BtNouveau)
        Me.Name = "ClientsForm"
        Me.GBClient.ResumeLayout(False)
        Me.GBClient.PerformLayout()
        Me.GBListe.ResumeLayout(False)
        Me.GBListe.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtNouveau As System.Windows.Forms.Button
    Friend WithEvents BtQuitter As System.Windows.Forms.Button
    Friend WithEvents GBClient As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TLibInt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TDenSoc As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TService As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TContact As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TAdresse1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TAdresse2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TPays As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TTel As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TFax As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TGSM As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TMail As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TWeb As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TTVA As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TRC As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TAPE As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TSIRET As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TRemarques As System.Windows.Forms.TextBox
    Friend WithEvents BtSauver As System.Windows.Forms.Button
    Friend WithEvents BtModifier As System.Windows.Forms.Button
    Friend WithEvents BtDetruire As System.Windows.Forms.Button
    Friend WithEvents GBListe As System.Windows.Forms.GroupBox
    Friend WithEvents ListClients As System.Windows.Forms.ListBox
End Class
