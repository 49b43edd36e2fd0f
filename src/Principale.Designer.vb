<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Principale
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer


    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principale))
        Me.GBBackup = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LBEpure = New System.Windows.Forms.ListBox
        Me.LabelOkFacture = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LBFacture = New System.Windows.Forms.ListBox
        Me.LabelOkDefault = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LBDefault = New System.Windows.Forms.ListBox
        Me.LabelOkEncodages = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LBEncodages = New System.Windows.Forms.ListBox
        Me.LabelOkTarifs = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LBTarifs = New System.Windows.Forms.ListBox
        Me.LabelOkClients = New System.Windows.Forms.Label
        Me.BtQuitterApp = New System.Windows.Forms.Button
        Me.LabelInfo = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LBClients = New System.Windows.Forms.ListBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TarifsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EncodageDePrestationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FacturationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotesDeCréditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GBBackup.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBBackup
        '
        Me.GBBackup.BackColor = System.Drawing.Color.Transparent
        Me.GBBackup.Controls.Add(Me.Label4)
        Me.GBBackup.Controls.Add(Me.Label7)
        Me.GBBackup.Controls.Add(Me.LBEpure)
        Me.GBBackup.Controls.Add(Me.LabelOkFacture)
        Me.GBBackup.Controls.Add(Me.Label6)
        Me.GBBackup.Controls.Add(Me.LBFacture)
        Me.GBBackup.Controls.Add(Me.LabelOkDefault)
        Me.GBBackup.Controls.Add(Me.Label5)
        Me.GBBackup.Controls.Add(Me.LBDefault)
        Me.GBBackup.Controls.Add(Me.LabelOkEncodages)
        Me.GBBackup.Controls.Add(Me.Label2)
        Me.GBBackup.Controls.Add(Me.LBEncodages)
        Me.GBBackup.Controls.Add(Me.LabelOkTarifs)
        Me.GBBackup.Controls.Add(Me.Label3)
        Me.GBBackup.Controls.Add(Me.LBTarifs)
        Me.GBBackup.Controls.Add(Me.LabelOkClients)
        Me.GBBackup.Controls.Add(Me.BtQuitterApp)
        Me.GBBackup.Controls.Add(Me.LabelInfo)
        Me.GBBackup.Controls.Add(Me.Label1)
        Me.GBBackup.Controls.Add(Me.LBClients)
        Me.GBBackup.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBBackup.ForeColor = System.Drawing.Color.White
        Me.GBBackup.Location = New System.Drawing.Point(8, 56)
        Me.GBBackup.Name = "GBBackup"
        Me.GBBackup.Size = New System.Drawing.Size(768, 408)
        Me.GBBackup.TabIndex = 8
        Me.GBBackup.TabStop = False
        Me.GBBackup.Text = " Sauvegarde des fichiers :"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DarkBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(392, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(368, 104)
        Me.Label4.TabIndex = 20
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(176, 24)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Epuration des opérations :"
        '
        'LBEpure
        '
        Me.LBEpure.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LBEpure.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBEpure.ItemHeight = 15
        Me.LBEpure.Location = New System.Drawing.Point(16, 264)
        Me.LBEpure.Name = "LBEpure"
        Me.LBEpure.Size = New System.Drawing.Size(360, 34)
        Me.LBEpure.TabIndex = 18
        '
        'LabelOkFacture
        '
        Me.LabelOkFacture.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOkFacture.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelOkFacture.Location = New System.Drawing.Point(128, 176)
        Me.LabelOkFacture.Name = "LabelOkFacture"
        Me.LabelOkFacture.Size = New System.Drawing.Size(32, 24)
        Me.LabelOkFacture.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 24)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Dossier facture :"
        '
        'LBFacture
        '
        Me.LBFacture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LBFacture.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBFacture.ItemHeight = 15
        Me.LBFacture.Location = New System.Drawing.Point(16, 200)
        Me.LBFacture.Name = "LBFacture"
        Me.LBFacture.Size = New System.Drawing.Size(360, 34)
        Me.LBFacture.TabIndex = 15
        '
        'LabelOkDefault
        '
        Me.LabelOkDefault.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOkDefault.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelOkDefault.Location = New System.Drawing.Point(504, 104)
        Me.LabelOkDefault.Name = "LabelOkDefault"
        Me.LabelOkDefault.Size = New System.Drawing.Size(32, 24)
        Me.LabelOkDefault.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(392, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 24)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Dossier default :"
        '
        'LBDefault
        '
        Me.LBDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LBDefault.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBDefault.ItemHeight = 15
        Me.LBDefault.Location = New System.Drawing.Point(392, 128)
        Me.LBDefault.Name = "LBDefault"
        Me.LBDefault.Size = New System.Drawing.Size(360, 34)
        Me.LBDefault.TabIndex = 12
        '
        'LabelOkEncodages
        '
        Me.LabelOkEncodages.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOkEncodages.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelOkEncodages.Location = New System.Drawing.Point(128, 104)
        Me.LabelOkEncodages.Name = "LabelOkEncodages"
        Me.LabelOkEncodages.Size = New System.Drawing.Size(32, 24)
        Me.LabelOkEncodages.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 24)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Dossier encodage :"
        '
        'LBEncodages
        '
        Me.LBEncodages.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LBEncodages.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBEncodages.ItemHeight = 15
        Me.LBEncodages.Location = New System.Drawing.Point(16, 128)
        Me.LBEncodages.Name = "LBEncodages"
        Me.LBEncodages.Size = New System.Drawing.Size(360, 34)
        Me.LBEncodages.TabIndex = 9
        '
        'LabelOkTarifs
        '
        Me.LabelOkTarifs.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOkTarifs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelOkTarifs.Location = New System.Drawing.Point(504, 32)
        Me.LabelOkTarifs.Name = "LabelOkTarifs"
        Me.LabelOkTarifs.Size = New System.Drawing.Size(32, 24)
        Me.LabelOkTarifs.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(392, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Dossier tarifs :"
        '
        'LBTarifs
        '
        Me.LBTarifs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LBTarifs.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBTarifs.ItemHeight = 15
        Me.LBTarifs.Location = New System.Drawing.Point(392, 56)
        Me.LBTarifs.Name = "LBTarifs"
        Me.LBTarifs.Size = New System.Drawing.Size(360, 34)
        Me.LBTarifs.TabIndex = 6
        '
        'LabelOkClients
        '
        Me.LabelOkClients.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOkClients.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelOkClients.Location = New System.Drawing.Point(128, 32)
        Me.LabelOkClients.Name = "LabelOkClients"
        Me.LabelOkClients.Size = New System.Drawing.Size(32, 24)
        Me.LabelOkClients.TabIndex = 5
        '
        'BtQuitterApp
        '
        Me.BtQuitterApp.BackColor = System.Drawing.Color.Silver
        Me.BtQuitterApp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQuitterApp.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQuitterApp.ForeColor = System.Drawing.Color.Black
        Me.BtQuitterApp.Location = New System.Drawing.Point(304, 376)
        Me.BtQuitterApp.Name = "BtQuitterApp"
        Me.BtQuitterApp.Size = New System.Drawing.Size(192, 27)
        Me.BtQuitterApp.TabIndex = 4
        Me.BtQuitterApp.Text = "Quitter l'application"
        Me.BtQuitterApp.UseVisualStyleBackColor = False
        Me.BtQuitterApp.Visible = False
        '
        'LabelInfo
        '
        Me.LabelInfo.BackColor = System.Drawing.Color.DarkBlue
        Me.LabelInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelInfo.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInfo.ForeColor = System.Drawing.Color.White
        Me.LabelInfo.Location = New System.Drawing.Point(8, 312)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(752, 56)
        Me.LabelInfo.TabIndex = 3
        Me.LabelInfo.Text = "Les fichiers ont été copiés dans le dossier ""Backup"" présent dans le dossier de l" & _
            "'application, il est conseillé de faire une copie de ce dossier sur un autre supp" & _
            "ort (CD-Rom/Disquette) à chaque fois."
        Me.LabelInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelInfo.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Dossier clients :"
        '
        'LBClients
        '
        Me.LBClients.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LBClients.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBClients.ItemHeight = 15
        Me.LBClients.Location = New System.Drawing.Point(16, 56)
        Me.LBClients.Name = "LBClients"
        Me.LBClients.Size = New System.Drawing.Size(360, 34)
        Me.LBClients.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.WebBrowser1)
        Me.Panel1.Location = New System.Drawing.Point(8, 46)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(768, 418)
        Me.Panel1.TabIndex = 14
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(768, 418)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("http://www.fictisoft.example/gf/mainpub.html", System.UriKind.Absolute)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientToolStripMenuItem, Me.TarifsToolStripMenuItem, Me.EncodageDePrestationsToolStripMenuItem, Me.FacturationToolStripMenuItem, Me.NotesDeCréditToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.AideToolStripMenuItem, Me.QuitterToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 15
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ClientToolStripMenuItem
        '
        Me.ClientToolStripMenuItem.Name = "ClientToolStripMenuItem"
        Me.ClientToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ClientToolStripMenuItem.Text = "Clients"
        '
        'TarifsToolStripMenuItem
        '
        Me.TarifsToolStripMenuItem.Name = "TarifsToolStripMenuItem"
        Me.TarifsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.TarifsToolStripMenuItem.Text = "Tarifs"
        '
        'EncodageDePrestationsToolStripMenuItem
        '
        Me.EncodageDePrestationsToolStripMenuItem.Name = "EncodageDePrestationsToolStripMenuItem"
        Me.EncodageDePrestationsToolStripMenuItem.Size = New System.Drawing.Size(158, 20)
        Me.EncodageDePrestationsToolStripMenuItem.Text = "Encodages des prestations"
        '
        'FacturationToolStripMenuItem
        '
        Me.FacturationToolStripMenuItem.Name = "FacturationToolStripMenuItem"
        Me.FacturationToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.FacturationToolStripMenuItem.Text = "Facturations"
        '
        'NotesDeCréditToolStripMenuItem
        '
        Me.NotesDeCréditToolStripMenuItem.Name = "NotesDeCréditToolStripMenuItem"
        Me.NotesDeCréditToolStripMenuItem.Size = New System.Drawing.Size(99, 20)
        Me.NotesDeCréditToolStripMenuItem.Text = "Notes de crédit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AideToolStripMenuItem.Text = "Aides"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'Principale
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(784, 470)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GBBackup)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Principale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GBBackup.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GBBackup As System.Windows.Forms.GroupBox
    Friend WithEvents LBClients As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtQuitterApp As System.Windows.Forms.Button
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    Friend WithEvents LabelOkClients As System.Windows.Forms.Label
    Friend WithEvents LabelOkTarifs As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LBTarifs As System.Windows.Forms.ListBox
    Friend WithEvents LBEncodages As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelOkEncodages As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LBDefault As System.Windows.Forms.ListBox
    Friend WithEvents LabelOkDefault As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LBFacture As System.Windows.Forms.ListBox
    Friend WithEvents LabelOkFacture As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LBEpure As System.Windows.Forms.ListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ClientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TarifsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncodageDePrestationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacturationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotesDeCréditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
