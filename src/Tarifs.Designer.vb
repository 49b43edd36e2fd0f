<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tarifs
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose afin de nettoyer la liste des composants.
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tarifs))
        Me.BtTarifsGen = New System.Windows.Forms.Button
        Me.BtTarifsPart = New System.Windows.Forms.Button
        Me.BtAide = New System.Windows.Forms.Button
        Me.BtQuitter = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.BtAnnuler = New System.Windows.Forms.Button
        Me.BtNouveauGen = New System.Windows.Forms.Button
        Me.BtExistGen = New System.Windows.Forms.Button
        Me.BtExistPart = New System.Windows.Forms.Button
        Me.BtNouveauPart = New System.Windows.Forms.Button
        Me.GBListe = New System.Windows.Forms.GroupBox
        Me.ListTarifs = New System.Windows.Forms.ListBox
        Me.GBTarifs = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabelInfo = New System.Windows.Forms.Label
        Me.ArticleRupture = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ArticleStock = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.BtDetruire = New System.Windows.Forms.Button
        Me.BtModifier = New System.Windows.Forms.Button
        Me.BtSauver = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.PrixArticleTarif = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ArticleTarif = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.LibIntTarif = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CB = New System.Windows.Forms.ComboBox
        Me.GBListe.SuspendLayout()
        Me.GBTarifs.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtTarifsGen
        '
        Me.BtTarifsGen.BackColor = System.Drawing.Color.Silver
        Me.BtTarifsGen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtTarifsGen.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtTarifsGen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtTarifsGen.Location = New System.Drawing.Point(0, 0)
        Me.BtTarifsGen.Name = "BtTarifsGen"
        Me.BtTarifsGen.Size = New System.Drawing.Size(152, 40)
        Me.BtTarifsGen.TabIndex = 37
        Me.BtTarifsGen.Text = "Tarif général"
        Me.BtTarifsGen.UseVisualStyleBackColor = False
        '
        'BtTarifsPart
        '
        Me.BtTarifsPart.BackColor = System.Drawing.Color.Silver
        Me.BtTarifsPart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtTarifsPart.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtTarifsPart.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtTarifsPart.Location = New System.Drawing.Point(152, 0)
        Me.BtTarifsPart.Name = "BtTarifsPart"
        Me.BtTarifsPart.Size = New System.Drawing.Size(152, 40)
        Me.BtTarifsPart.TabIndex = 38
        Me.BtTarifsPart.Text = "Tarif particulier"
        Me.BtTarifsPart.UseVisualStyleBackColor = False
        '
        'BtAide
        '
        Me.BtAide.BackColor = System.Drawing.Color.Silver
        Me.BtAide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtAide.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtAide.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtAide.Location = New System.Drawing.Point(304, 0)
        Me.BtAide.Name = "BtAide"
        Me.BtAide.Size = New System.Drawing.Size(120, 40)
        Me.BtAide.TabIndex = 39
        Me.BtAide.Text = "Aide"
        Me.BtAide.UseVisualStyleBackColor = False
        '
        'BtQuitter
        '
        Me.BtQuitter.BackColor = System.Drawing.Color.Silver
        Me.BtQuitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQuitter.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtQuitter.Location = New System.Drawing.Point(608, 0)
        Me.BtQuitter.Name = "BtQuitter"
        Me.BtQuitter.Size = New System.Drawing.Size(120, 40)
        Me.BtQuitter.TabIndex = 40
        Me.BtQuitter.Text = "Quitter"
        Me.BtQuitter.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Enabled = False
        Me.Button2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(424, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(184, 40)
        Me.Button2.TabIndex = 41
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'BtAnnuler
        '
        Me.BtAnnuler.BackColor = System.Drawing.Color.Silver
        Me.BtAnnuler.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtAnnuler.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtAnnuler.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtAnnuler.Location = New System.Drawing.Point(600, 328)
        Me.BtAnnuler.Name = "BtAnnuler"
        Me.BtAnnuler.Size = New System.Drawing.Size(120, 40)
        Me.BtAnnuler.TabIndex = 40
        Me.BtAnnuler.Text = "Annuler"
        Me.BtAnnuler.UseVisualStyleBackColor = False
        '
        'BtNouveauGen
        '
        Me.BtNouveauGen.BackColor = System.Drawing.Color.Silver
        Me.BtNouveauGen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtNouveauGen.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtNouveauGen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtNouveauGen.Location = New System.Drawing.Point(0, 40)
        Me.BtNouveauGen.Name = "BtNouveauGen"
        Me.BtNouveauGen.Size = New System.Drawing.Size(152, 24)
        Me.BtNouveauGen.TabIndex = 45
        Me.BtNouveauGen.Text = "==> Nouveau"
        Me.BtNouveauGen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtNouveauGen.UseVisualStyleBackColor = False
        '
        'BtExistGen
        '
        Me.BtExistGen.BackColor = System.Drawing.Color.Silver
        Me.BtExistGen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtExistGen.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtExistGen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtExistGen.Location = New System.Drawing.Point(0, 64)
        Me.BtExistGen.Name = "BtExistGen"
        Me.BtExistGen.Size = New System.Drawing.Size(152, 24)
        Me.BtExistGen.TabIndex = 46
        Me.BtExistGen.Text = "==> Existant"
        Me.BtExistGen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtExistGen.UseVisualStyleBackColor = False
        '
        'BtExistPart
        '
        Me.BtExistPart.BackColor = System.Drawing.Color.Silver
        Me.BtExistPart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtExistPart.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtExistPart.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtExistPart.Location = New System.Drawing.Point(152, 64)
        Me.BtExistPart.Name = "BtExistPart"
        Me.BtExistPart.Size = New System.Drawing.Size(152, 24)
        Me.BtExistPart.TabIndex = 48
        Me.BtExistPart.Text = "==> Existant"
        Me.BtExistPart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtExistPart.UseVisualStyleBackColor = False
        '
        'BtNouveauPart
        '
        Me.BtNouveauPart.BackColor = System.Drawing.Color.Silver
        Me.BtNouveauPart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtNouveauPart.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtNouveauPart.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtNouveauPart.Location = New System.Drawing.Point(152, 40)
        Me.BtNouveauPart.Name = "BtNouveauPart"
        Me.BtNouveauPart.Size = New System.Drawing.Size(152, 24)
        Me.BtNouveauPart.TabIndex = 47
        Me.BtNouveauPart.Text = "==> Nouveau"
        Me.BtNouveauPart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtNouveauPart.UseVisualStyleBackColor = False
        '
        'GBListe
        '
        Me.GBListe.BackColor = System.Drawing.Color.Transparent
        Me.GBListe.Controls.Add(Me.ListTarifs)
        Me.GBListe.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBListe.ForeColor = System.Drawing.Color.White
        Me.GBListe.Location = New System.Drawing.Point(472, 72)
        Me.GBListe.Name = "GBListe"
        Me.GBListe.Size = New System.Drawing.Size(248, 248)
        Me.GBListe.TabIndex = 49
        Me.GBListe.TabStop = False
        Me.GBListe.Text = " Tarifs existants :"
        '
        'ListTarifs
        '
        Me.ListTarifs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListTarifs.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListTarifs.ItemHeight = 17
        Me.ListTarifs.Location = New System.Drawing.Point(8, 32)
        Me.ListTarifs.Name = "ListTarifs"
        Me.ListTarifs.Size = New System.Drawing.Size(232, 208)
        Me.ListTarifs.TabIndex = 0
        '
        'GBTarifs
        '
        Me.GBTarifs.BackColor = System.Drawing.Color.Transparent
        Me.GBTarifs.Controls.Add(Me.Label7)
        Me.GBTarifs.Controls.Add(Me.LabelInfo)
        Me.GBTarifs.Controls.Add(Me.ArticleRupture)
        Me.GBTarifs.Controls.Add(Me.Label6)
        Me.GBTarifs.Controls.Add(Me.ArticleStock)
        Me.GBTarifs.Controls.Add(Me.Label5)
        Me.GBTarifs.Controls.Add(Me.BtDetruire)
        Me.GBTarifs.Controls.Add(Me.BtModifier)
        Me.GBTarifs.Controls.Add(Me.BtSauver)
        Me.GBTarifs.Controls.Add(Me.Label4)
        Me.GBTarifs.Controls.Add(Me.PrixArticleTarif)
        Me.GBTarifs.Controls.Add(Me.Label3)
        Me.GBTarifs.Controls.Add(Me.ArticleTarif)
        Me.GBTarifs.Controls.Add(Me.Label2)
        Me.GBTarifs.Controls.Add(Me.LibIntTarif)
        Me.GBTarifs.Controls.Add(Me.Label1)
        Me.GBTarifs.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBTarifs.ForeColor = System.Drawing.Color.White
        Me.GBTarifs.Location = New System.Drawing.Point(8, 72)
        Me.GBTarifs.Name = "GBTarifs"
        Me.GBTarifs.Size = New System.Drawing.Size(456, 248)
        Me.GBTarifs.TabIndex = 50
        Me.GBTarifs.TabStop = False
        Me.GBTarifs.Text = " Tarifs :"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.DarkBlue
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(200, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(240, 24)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "Niveau de rupture du stock"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.Visible = False
        '
        'LabelInfo
        '
        Me.LabelInfo.BackColor = System.Drawing.Color.DarkBlue
        Me.LabelInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelInfo.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInfo.ForeColor = System.Drawing.Color.White
        Me.LabelInfo.Location = New System.Drawing.Point(200, 120)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(240, 24)
        Me.LabelInfo.TabIndex = 53
        Me.LabelInfo.Text = "Quantité en stock"
        Me.LabelInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelInfo.Visible = False
        '
        'ArticleRupture
        '
        Me.ArticleRupture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ArticleRupture.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleRupture.ForeColor = System.Drawing.Color.Black
        Me.ArticleRupture.Location = New System.Drawing.Point(104, 152)
        Me.ArticleRupture.Name = "ArticleRupture"
        Me.ArticleRupture.Size = New System.Drawing.Size(88, 23)
        Me.ArticleRupture.TabIndex = 5
        Me.ArticleRupture.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ArticleRupture.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(16, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 24)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "Rupture :"
        Me.Label6.Visible = False
        '
        'ArticleStock
        '
        Me.ArticleStock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ArticleStock.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleStock.ForeColor = System.Drawing.Color.Black
        Me.ArticleStock.Location = New System.Drawing.Point(104, 120)
        Me.ArticleStock.Name = "ArticleStock"
        Me.ArticleStock.Size = New System.Drawing.Size(88, 23)
        Me.ArticleStock.TabIndex = 4
        Me.ArticleStock.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ArticleStock.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(16, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 24)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "En stock :"
        Me.Label5.Visible = False
        '
        'BtDetruire
        '
        Me.BtDetruire.BackColor = System.Drawing.Color.Silver
        Me.BtDetruire.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtDetruire.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtDetruire.ForeColor = System.Drawing.Color.Black
        Me.BtDetruire.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtDetruire.Location = New System.Drawing.Point(336, 192)
        Me.BtDetruire.Name = "BtDetruire"
        Me.BtDetruire.Size = New System.Drawing.Size(104, 40)
        Me.BtDetruire.TabIndex = 8
        Me.BtDetruire.Text = "Détruire"
        Me.BtDetruire.UseVisualStyleBackColor = False
        '
        'BtModifier
        '
        Me.BtModifier.BackColor = System.Drawing.Color.Silver
        Me.BtModifier.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtModifier.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtModifier.ForeColor = System.Drawing.Color.Black
        Me.BtModifier.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtModifier.Location = New System.Drawing.Point(168, 192)
        Me.BtModifier.Name = "BtModifier"
        Me.BtModifier.Size = New System.Drawing.Size(112, 40)
        Me.BtModifier.TabIndex = 7
        Me.BtModifier.Text = "Modifier"
        Me.BtModifier.UseVisualStyleBackColor = False
        '
        'BtSauver
        '
        Me.BtSauver.BackColor = System.Drawing.Color.Silver
        Me.BtSauver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtSauver.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSauver.ForeColor = System.Drawing.Color.Black
        Me.BtSauver.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtSauver.Location = New System.Drawing.Point(8, 192)
        Me.BtSauver.Name = "BtSauver"
        Me.BtSauver.Size = New System.Drawing.Size(104, 40)
        Me.BtSauver.TabIndex = 6
        Me.BtSauver.Text = "Sauver"
        Me.BtSauver.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(192, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 24)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "€"
        '
        'PrixArticleTarif
        '
        Me.PrixArticleTarif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PrixArticleTarif.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrixArticleTarif.ForeColor = System.Drawing.Color.Black
        Me.PrixArticleTarif.Location = New System.Drawing.Point(104, 88)
        Me.PrixArticleTarif.Name = "PrixArticleTarif"
        Me.PrixArticleTarif.Size = New System.Drawing.Size(88, 23)
        Me.PrixArticleTarif.TabIndex = 3
        Me.PrixArticleTarif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(16, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "Prix h.TVA :"
        '
        'ArticleTarif
        '
        Me.ArticleTarif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ArticleTarif.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleTarif.ForeColor = System.Drawing.Color.Black
        Me.ArticleTarif.Location = New System.Drawing.Point(104, 56)
        Me.ArticleTarif.Name = "ArticleTarif"
        Me.ArticleTarif.Size = New System.Drawing.Size(296, 23)
        Me.ArticleTarif.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(16, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Article :"
        '
        'LibIntTarif
        '
        Me.LibIntTarif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LibIntTarif.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibIntTarif.ForeColor = System.Drawing.Color.Black
        Me.LibIntTarif.Location = New System.Drawing.Point(104, 24)
        Me.LibIntTarif.Name = "LibIntTarif"
        Me.LibIntTarif.Size = New System.Drawing.Size(296, 23)
        Me.LibIntTarif.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(16, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Lib int / réf :"
        '
        'CB
        '
        Me.CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB.Location = New System.Drawing.Point(320, 48)
        Me.CB.Name = "CB"
        Me.CB.Size = New System.Drawing.Size(280, 25)
        Me.CB.Sorted = True
        Me.CB.TabIndex = 51
        Me.CB.Text = "Sélectionnez le client"
        Me.CB.Visible = False
        '
        'Tarifs
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(727, 372)
        Me.Controls.Add(Me.CB)
        Me.Controls.Add(Me.GBTarifs)
        Me.Controls.Add(Me.GBListe)
        Me.Controls.Add(Me.BtExistPart)
        Me.Controls.Add(Me.BtNouveauPart)
        Me.Controls.Add(Me.BtExistGen)
        Me.Controls.Add(Me.BtNouveauGen)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.BtQuitter)
        Me.Controls.Add(Me.BtAide)
        Me.Controls.Add(Me.BtTarifsPart)
        Me.Controls.Add(Me.BtTarifsGen)
        Me.Controls.Add(Me.BtAnnuler)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Tarifs"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GBListe.ResumeLayout(False)
        Me.GBTarifs.ResumeLayout(False)
        Me.GBTarifs.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtAide As System.Windows.Forms.Button
    Friend WithEvents BtQuitter As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BtTarifsGen As System.Windows.Forms.Button
    Friend WithEvents BtTarifsPart As System.Windows.Forms.Button
    Friend WithEvents BtAnnuler As System.Windows.Forms.Button
    Friend WithEvents BtNouveauGen As System.Windows.Forms.Button
    Friend WithEvents BtExistGen As System.Windows.Forms.Button
    Friend WithEvents BtExistPart As System.Windows.Forms.Button
    Friend WithEvents BtNouveauPart As System.Windows.Forms.Button
    Friend WithEvents GBListe As System.Windows.Forms.GroupBox
    Friend WithEvents ListTarifs As System.Windows.Forms.ListBox
    Friend WithEvents LibIntTarif As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PrixArticleTarif As System.Windows.Forms.TextBox
    Friend WithEvents BtSauver As System.Windows.Forms.Button
    Friend WithEvents BtModifier As System.Windows.Forms.Button
    Friend WithEvents BtDetruire As System.Windows.Forms.Button
    Friend WithEvents ArticleTarif As System.Windows.Forms.TextBox
    Friend WithEvents GBTarifs As System.Windows.Forms.GroupBox
    Friend WithEvents CB As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ArticleStock As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ArticleRupture As System.Windows.Forms.TextBox
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
