<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NoteC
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
        Me.GBClients = New System.Windows.Forms.GroupBox
        Me.CbClients = New System.Windows.Forms.ComboBox
        Me.BtSauver = New System.Windows.Forms.Button
        Me.BtQuitter = New System.Windows.Forms.Button
        Me.GBLignes = New System.Windows.Forms.GroupBox
        Me.ListLignes = New System.Windows.Forms.ListBox
        Me.BtAjouter = New System.Windows.Forms.Button
        Me.BtEffacer = New System.Windows.Forms.Button
        Me.LabelHT = New System.Windows.Forms.Label
        Me.LabelTVA = New System.Windows.Forms.Label
        Me.LabelTTC = New System.Windows.Forms.Label
        Me.GBClients.SuspendLayout()
        Me.GBLignes.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBClients
        '
        Me.GBClients.Controls.Add(Me.CbClients)
        Me.GBClients.BackColor = System.Drawing.Color.Transparent
        Me.GBClients.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBClients.ForeColor = System.Drawing.Color.White
        Me.GBClients.Location = New System.Drawing.Point(8, 8)
        Me.GBClients.Name = "GBClients"
        Me.GBClients.Size = New System.Drawing.Size(320, 64)
        Me.GBClients.TabIndex = 0
        Me.GBClients.TabStop = False
        Me.GBClients.Text = " Client :"
        '
        'CbClients
        '
        Me.CbClients.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CbClients.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbClients.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbClients.ForeColor = System.Drawing.Color.Black
        Me.CbClients.Location = New System.Drawing.Point(8, 28)
        Me.CbClients.Name = "CbClients"
        Me.CbClients.Size = New System.Drawing.Size(300, 25)
        Me.CbClients.Sorted = True
        Me.CbClients.TabIndex = 1
        '
        'BtSauver
        '
        Me.BtSauver.BackColor = System.Drawing.Color.Silver
        Me.BtSauver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtSauver.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSauver.ForeColor = System.Drawing.Color.Black
        Me.BtSauver.Location = New System.Drawing.Point(480, 8)
        Me.BtSauver.Name = "BtSauver"
        Me.BtSauver.Size = New System.Drawing.Size(120, 40)
        Me.BtSauver.TabIndex = 2
        Me.BtSauver.Text = "Sauver"
        Me.BtSauver.UseVisualStyleBackColor = False
        '
        'BtQuitter
        '
        Me.BtQuitter.BackColor = System.Drawing.Color.Silver
        Me.BtQuitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQuitter.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQuitter.ForeColor = System.Drawing.Color.Black
        Me.BtQuitter.Location = New System.Drawing.Point(608, 8)
        Me.BtQuitter.Name = "BtQuitter"
        Me.BtQuitter.Size = New System.Drawing.Size(120, 40)
        Me.BtQuitter.TabIndex = 3
        Me.BtQuitter.Text = "Quitter"
        Me.BtQuitter.UseVisualStyleBackColor = False
        '
        'GBLignes
        '
        Me.GBLignes.Controls.Add(Me.ListLignes)
        Me.GBLignes.Controls.Add(Me.BtAjouter)
        Me.GBLignes.Controls.Add(Me.BtEffacer)
        Me.GBLignes.BackColor = System.Drawing.Color.Transparent
        Me.GBLignes.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBLignes.ForeColor = System.Drawing.Color.White
        Me.GBLignes.Location = New System.Drawing.Point(8, 80)
        Me.GBLignes.Name = "GBLignes"
        Me.GBLignes.Size = New System.Drawing.Size(720, 280)
        Me.GBLignes.TabIndex = 4
        Me.GBLignes.TabStop = False
        Me.GBLignes.Text = " Lignes de la note de crédit :"
        '
        'ListLignes
        '
        Me.ListLignes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListLignes.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListLignes.ForeColor = System.Drawing.Color.Black
        Me.ListLignes.ItemHeight = 17
        Me.ListLignes.Location = New System.Drawing.Point(8, 32)
        Me.ListLignes.Name = "ListLignes"
        Me.ListLignes.Size = New System.Drawing.Size(704, 200)
        Me.ListLignes.TabIndex = 5
        '
        'BtAjouter
        '
        Me.BtAjouter.BackColor = System.Drawing.Color.Silver
        Me.BtAjouter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtAjouter.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtAjouter.ForeColor = System.Drawing.Color.Black
        Me.BtAjouter.Location = New System.Drawing.Point(8, 232)
        Me.BtAjouter.Name = "BtAjouter"
        Me.BtAjouter.Size = New System.Drawing.Size(176, 40)
        Me.BtAjouter.TabIndex = 6
        Me.BtAjouter.Text = "Ajouter une ligne"
        Me.BtAjouter.UseVisualStyleBackColor = False
        '
        'BtEffacer
        '
        Me.BtEffacer.BackColor = System.Drawing.Color.Silver
        Me.BtEffacer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtEffacer.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtEffacer.ForeColor = System.Drawing.Color.Black
        Me.BtEffacer.Location = New System.Drawing.Point(192, 232)
        Me.BtEffacer.Name = "BtEffacer"
        Me.BtEffacer.Size = New System.Drawing.Size(176, 40)
        Me.BtEffacer.TabIndex = 7
        Me.BtEffacer.Text = "Effacer la ligne"
        Me.BtEffacer.UseVisualStyleBackColor = False
        '
        'LabelHT
        '
        Me.LabelHT.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHT.ForeColor = System.Drawing.Color.White
        Me.LabelHT.Location = New System.Drawing.Point(368, 368)
        Me.LabelHT.Name = "LabelHT"
        Me.LabelHT.Size = New System.Drawing.Size(360, 24)
        Me.LabelHT.TabIndex = 8
        Me.LabelHT.Text = "Total HTVA :"
        Me.LabelHT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTVA
        '
        Me.LabelTVA.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTVA.ForeColor = System.Drawing.Color.White
        Me.LabelTVA.Location = New System.Drawing.Point(368, 392)
        Me.LabelTVA.Name = "LabelTVA"
        Me.LabelTVA.Size = New System.Drawing.Size(360, 24)
        Me.LabelTVA.TabIndex = 9
        Me.LabelTVA.Text = "TVA :"
        Me.LabelTVA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTTC
        '
        Me.LabelTTC.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTTC.ForeColor = System.Drawing.Color.White
        Me.LabelTTC.Location = New System.Drawing.Point(368, 416)
        Me.LabelTTC.Name = "LabelTTC"
        Me.LabelTTC.Size = New System.Drawing.Size(360, 24)
        Me.LabelTTC.TabIndex = 10
        Me.LabelTTC.Text = "Total TVAC :"
        Me.LabelTTC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NoteC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(736, 448)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Notes de crédit."
        Me.Controls.Add(Me.LabelTTC)
        Me.Controls.Add(Me.LabelTVA)
        Me.Controls.Add(Me.LabelHT)
        Me.Controls.Add(Me.GBLignes)
        Me.Controls.Add(Me.BtQuitter)
        Me.Controls.Add(Me.BtSauver)
        Me.Controls.Add(Me.GBClients)
        Me.Name = "NoteC"
        Me.GBClients.ResumeLayout(False)
        Me.GBClients.PerformLayout()
        Me.GBLignes.ResumeLayout(False)
        Me.GBLignes.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBClients As System.Windows.Forms.GroupBox
    Friend WithEvents CbClients As System.Windows.Forms.ComboBox
    Friend WithEvents BtSauver As System.Windows.Forms.Button
    Friend WithEvents BtQuitter As System.Windows.Forms.Button
    Friend WithEvents GBLignes As System.Windows.Forms.GroupBox
    Friend WithEvents ListLignes As System.Windows.Forms.ListBox
    Friend WithEvents BtAjouter As System.Windows.Forms.Button
    Friend WithEvents BtEffacer As System.Windows.Forms.Button
    Friend WithEvents LabelHT As System.Windows.Forms.Label
    Friend WithEvents LabelTVA As System.Windows.Forms.Label
    Friend WithEvents LabelTTC As System.Windows.Forms.Label
End Class
