<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SuiteEncodage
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
        Me.GBBordereau = New System.Windows.Forms.GroupBox
        Me.LabelClient = New System.Windows.Forms.Label
        Me.LabelDate = New System.Windows.Forms.Label
        Me.LabelAwb = New System.Windows.Forms.Label
        Me.GBLignes = New System.Windows.Forms.GroupBox
        Me.ListLignes = New System.Windows.Forms.ListBox
        Me.LabelTotal = New System.Windows.Forms.Label
        Me.BtSauver = New System.Windows.Forms.Button
        Me.BtModifier = New System.Windows.Forms.Button
        Me.BtAnnuler = New System.Windows.Forms.Button
        Me.GBBordereau.SuspendLayout()
        Me.GBLignes.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBBordereau
        '
        Me.GBBordereau.Controls.Add(Me.LabelClient)
        Me.GBBordereau.Controls.Add(Me.LabelDate)
        Me.GBBordereau.Controls.Add(Me.LabelAwb)
        Me.GBBordereau.BackColor = System.Drawing.Color.Transparent
        Me.GBBordereau.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBBordereau.ForeColor = System.Drawing.Color.White
        Me.GBBordereau.Location = New System.Drawing.Point(8, 8)
        Me.GBBordereau.Name = "GBBordereau"
        Me.GBBordereau.Size = New System.Drawing.Size(544, 104)
        Me.GBBordereau.TabIndex = 0
        Me.GBBordereau.TabStop = False
        Me.GBBordereau.Text = " Bordereau :"
        '
        'LabelClient
        '
        Me.LabelClient.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelClient.ForeColor = System.Drawing.Color.White
        Me.LabelClient.Location = New System.Drawing.Point(16, 24)
        Me.LabelClient.Name = "LabelClient"
        Me.LabelClient.Size = New System.Drawing.Size(512, 24)
        Me.LabelClient.TabIndex = 1
        Me.LabelClient.Text = ""
        '
        'LabelDate
        '
        Me.LabelDate.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDate.ForeColor = System.Drawing.Color.White
        Me.LabelDate.Location = New System.Drawing.Point(16, 48)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(512, 24)
        Me.LabelDate.TabIndex = 2
        Me.LabelDate.Text = ""
        '
        'LabelAwb
        '
        Me.LabelAwb.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAwb.ForeColor = System.Drawing.Color.White
        Me.LabelAwb.Location = New System.Drawing.Point(16, 72)
        Me.LabelAwb.Name = "LabelAwb"
        Me.LabelAwb.Size = New System.Drawing.Size(512, 24)
        Me.LabelAwb.TabIndex = 3
        Me.LabelAwb.Text = ""
        '
        'GBLignes
        '
        Me.GBLignes.Controls.Add(Me.ListLignes)
        Me.GBLignes.Controls.Add(Me.LabelTotal)
        Me.GBLignes.BackColor = System.Drawing.Color.Transparent
        Me.GBLignes.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBLignes.ForeColor = System.Drawing.Color.White
        Me.GBLignes.Location = New System.Drawing.Point(8, 120)
        Me.GBLignes.Name = "GBLignes"
        Me.GBLignes.Size = New System.Drawing.Size(544, 176)
        Me.GBLignes.TabIndex = 4
        Me.GBLignes.TabStop = False
        Me.GBLignes.Text = " Lignes :"
        '
        'ListLignes
        '
        Me.ListLignes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListLignes.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListLignes.ForeColor = System.Drawing.Color.Black
        Me.ListLignes.ItemHeight = 17
        Me.ListLignes.Location = New System.Drawing.Point(8, 32)
        Me.ListLignes.Name = "ListLignes"
        Me.ListLignes.Size = New System.Drawing.Size(528, 106)
        Me.ListLignes.TabIndex = 5
        '
        'LabelTotal
        '
        Me.LabelTotal.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotal.ForeColor = System.Drawing.Color.White
        Me.LabelTotal.Location = New System.Drawing.Point(8, 144)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(528, 24)
        Me.LabelTotal.TabIndex = 6
        Me.LabelTotal.Text = ""
        Me.LabelTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtSauver
        '
        Me.BtSauver.BackColor = System.Drawing.Color.Silver
        Me.BtSauver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtSauver.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSauver.ForeColor = System.Drawing.Color.Black
        Me.BtSauver.Location = New System.Drawing.Point(8, 304)
        Me.BtSauver.Name = "BtSauver"
        Me.BtSauver.Size = New System.Drawing.Size(176, 40)
        Me.BtSauver.TabIndex = 7
        Me.BtSauver.Text = "Sauver"
        Me.BtSauver.UseVisualStyleBackColor = False
        '
        'BtModifier
        '
        Me.BtModifier.BackColor = System.Drawing.Color.Silver
        Me.BtModifier.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtModifier.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtModifier.ForeColor = System.Drawing.Color.Black
        Me.BtModifier.Location = New System.Drawing.Point(192, 304)
        Me.BtModifier.Name = "BtModifier"
        Me.BtModifier.Size = New System.Drawing.Size(176, 40)
        Me.BtModifier.TabIndex = 8
        Me.BtModifier.Text = "Modifier"
        Me.BtModifier.UseVisualStyleBackColor = False
        '
        'BtAnnuler
        '
        Me.BtAnnuler.BackColor = System.Drawing.Color.Silver
        Me.BtAnnuler.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtAnnuler.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtAnnuler.ForeColor = System.Drawing.Color.Black
        Me.BtAnnuler.Location = New System.Drawing.Point(376, 304)
        Me.BtAnnuler.Name = "BtAnnuler"
        Me.BtAnnuler.Size = New System.Drawing.Size(176, 40)
        Me.BtAnnuler.TabIndex = 9
        Me.BtAnnuler.Text = "Annuler"
        Me.BtAnnuler.UseVisualStyleBackColor = False
        '
        'SuiteEncodage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(560, 352)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Suite de l'encodage."
        Me.Controls.Add(Me.BtAnnuler)
        Me.Controls.Add(Me.BtModifier)
        Me.Controls.Add(Me.BtSauver)
        Me.Controls.Add(Me.GBLignes)
        Me.Controls.Add(Me.GBBordereau)
        Me.Name = "SuiteEncodage"
        Me.GBBordereau.ResumeLayout(False)
        Me.GBBordereau.PerformLayout()
        Me.GBLignes.ResumeLayout(False)
        Me.GBLignes.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBBordereau As System.Windows.Forms.GroupBox
    Friend WithEvents LabelClient As System.Windows.Forms.Label
    Friend WithEvents LabelDate As System.Windows.Forms.Label
    Friend WithEvents LabelAwb As System.Windows.Forms.Label
    Friend WithEvents GBLignes As System.Windows.Forms.GroupBox
    Friend WithEvents ListLignes As System.Windows.Forms.ListBox
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents BtSauver As System.Windows.Forms.Button
    Friend WithEvents BtModifier As System.Windows.Forms.Button
    Friend WithEvents BtAnnuler As System.Windows.Forms.Button
End Class
