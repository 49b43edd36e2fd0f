<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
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
        Me.GBOptions = New System.Windows.Forms.GroupBox
        Me.BtTva = New System.Windows.Forms.Button
        Me.BtCoor = New System.Windows.Forms.Button
        Me.BtRestaurer = New System.Windows.Forms.Button
        Me.LabelTva = New System.Windows.Forms.Label
        Me.BtQuitter = New System.Windows.Forms.Button
        Me.GBOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBOptions
        '
        Me.GBOptions.Controls.Add(Me.BtTva)
        Me.GBOptions.Controls.Add(Me.BtCoor)
        Me.GBOptions.Controls.Add(Me.BtRestaurer)
        Me.GBOptions.Controls.Add(Me.LabelTva)
        Me.GBOptions.BackColor = System.Drawing.Color.Transparent
        Me.GBOptions.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBOptions.ForeColor = System.Drawing.Color.White
        Me.GBOptions.Location = New System.Drawing.Point(8, 8)
        Me.GBOptions.Name = "GBOptions"
        Me.GBOptions.Size = New System.Drawing.Size(304, 248)
        Me.GBOptions.TabIndex = 0
        Me.GBOptions.TabStop = False
        Me.GBOptions.Text = " Options :"
        '
        'BtTva
        '
        Me.BtTva.BackColor = System.Drawing.Color.Silver
        Me.BtTva.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtTva.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtTva.ForeColor = System.Drawing.Color.Black
        Me.BtTva.Location = New System.Drawing.Point(16, 32)
        Me.BtTva.Name = "BtTva"
        Me.BtTva.Size = New System.Drawing.Size(272, 40)
        Me.BtTva.TabIndex = 1
        Me.BtTva.Text = "Taux de TVA"
        Me.BtTva.UseVisualStyleBackColor = False
        '
        'BtCoor
        '
        Me.BtCoor.BackColor = System.Drawing.Color.Silver
        Me.BtCoor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtCoor.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtCoor.ForeColor = System.Drawing.Color.Black
        Me.BtCoor.Location = New System.Drawing.Point(16, 80)
        Me.BtCoor.Name = "BtCoor"
        Me.BtCoor.Size = New System.Drawing.Size(272, 40)
        Me.BtCoor.TabIndex = 2
        Me.BtCoor.Text = "Coordonnées"
        Me.BtCoor.UseVisualStyleBackColor = False
        '
        'BtRestaurer
        '
        Me.BtRestaurer.BackColor = System.Drawing.Color.Silver
        Me.BtRestaurer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtRestaurer.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtRestaurer.ForeColor = System.Drawing.Color.Black
        Me.BtRestaurer.Location = New System.Drawing.Point(16, 128)
        Me.BtRestaurer.Name = "BtRestaurer"
        Me.BtRestaurer.Size = New System.Drawing.Size(272, 40)
        Me.BtRestaurer.TabIndex = 3
        Me.BtRestaurer.Text = "Restaurer la sauvegarde"
        Me.BtRestaurer.UseVisualStyleBackColor = False
        '
        'LabelTva
        '
        Me.LabelTva.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTva.ForeColor = System.Drawing.Color.White
        Me.LabelTva.Location = New System.Drawing.Point(16, 184)
        Me.LabelTva.Name = "LabelTva"
        Me.LabelTva.Size = New System.Drawing.Size(272, 48)
        Me.LabelTva.TabIndex = 4
        Me.LabelTva.Text = ""
        '
        'BtQuitter
        '
        Me.BtQuitter.BackColor = System.Drawing.Color.Silver
        Me.BtQuitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQuitter.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQuitter.ForeColor = System.Drawing.Color.Black
        Me.BtQuitter.Location = New System.Drawing.Point(192, 264)
        Me.BtQuitter.Name = "BtQuitter"
        Me.BtQuitter.Size = New System.Drawing.Size(120, 40)
        Me.BtQuitter.TabIndex = 5
        Me.BtQuitter.Text = "Quitter"
        Me.BtQuitter.UseVisualStyleBackColor = False
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(320, 312)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options."
        Me.Controls.Add(Me.BtQuitter)
        Me.Controls.Add(Me.GBOptions)
        Me.Name = "Options"
        Me.GBOptions.ResumeLayout(False)
        Me.GBOptions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBOptions As System.Windows.Forms.GroupBox
    Friend WithEvents BtTva As System.Windows.Forms.Button
    Friend WithEvents BtCoor As System.Windows.Forms.Button
    Friend WithEvents BtRestaurer As System.Windows.Forms.Button
    Friend WithEvents LabelTva As System.Windows.Forms.Label
    Friend WithEvents BtQuitter As System.Windows.Forms.Button
End Class
