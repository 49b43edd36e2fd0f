<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProcedureActivationvb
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
        Me.LabelInfo = New System.Windows.Forms.Label
        Me.BtEnLigne = New System.Windows.Forms.Button
        Me.BtVirement = New System.Windows.Forms.Button
        Me.BtCode = New System.Windows.Forms.Button
        Me.BtQuitter = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelInfo
        '
        Me.LabelInfo.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInfo.ForeColor = System.Drawing.Color.White
        Me.LabelInfo.Location = New System.Drawing.Point(16, 16)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(432, 88)
        Me.LabelInfo.TabIndex = 0
        Me.LabelInfo.Text = "La période de démonstration de 15 jours est terminée. Pour continuer à utiliser ce logiciel, réglez votre licence par paiement en ligne ou par virement, puis introduisez le nom d'utilisateur et le code d'accès reçus."
        Me.LabelInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtEnLigne
        '
        Me.BtEnLigne.BackColor = System.Drawing.Color.Silver
        Me.BtEnLigne.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtEnLigne.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtEnLigne.ForeColor = System.Drawing.Color.Black
        Me.BtEnLigne.Location = New System.Drawing.Point(16, 120)
        Me.BtEnLigne.Name = "BtEnLigne"
        Me.BtEnLigne.Size = New System.Drawing.Size(208, 40)
        Me.BtEnLigne.TabIndex = 1
        Me.BtEnLigne.Text = "Paiement en ligne"
        Me.BtEnLigne.UseVisualStyleBackColor = False
        '
        'BtVirement
        '
        Me.BtVirement.BackColor = System.Drawing.Color.Silver
        Me.BtVirement.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtVirement.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtVirement.ForeColor = System.Drawing.Color.Black
        Me.BtVirement.Location = New System.Drawing.Point(240, 120)
        Me.BtVirement.Name = "BtVirement"
        Me.BtVirement.Size = New System.Drawing.Size(208, 40)
        Me.BtVirement.TabIndex = 2
        Me.BtVirement.Text = "Paiement par virement"
        Me.BtVirement.UseVisualStyleBackColor = False
        '
        'BtCode
        '
        Me.BtCode.BackColor = System.Drawing.Color.Silver
        Me.BtCode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtCode.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtCode.ForeColor = System.Drawing.Color.Black
        Me.BtCode.Location = New System.Drawing.Point(16, 168)
        Me.BtCode.Name = "BtCode"
        Me.BtCode.Size = New System.Drawing.Size(208, 40)
        Me.BtCode.TabIndex = 3
        Me.BtCode.Text = "Introduire le code"
        Me.BtCode.UseVisualStyleBackColor = False
        '
        'BtQuitter
        '
        Me.BtQuitter.BackColor = System.Drawing.Color.Silver
        Me.BtQuitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQuitter.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQuitter.ForeColor = System.Drawing.Color.Black
        Me.BtQuitter.Location = New System.Drawing.Point(240, 168)
        Me.BtQuitter.Name = "BtQuitter"
        Me.BtQuitter.Size = New System.Drawing.Size(208, 40)
        Me.BtQuitter.TabIndex = 4
        Me.BtQuitter.Text = "Quitter"
        Me.BtQuitter.UseVisualStyleBackColor = False
        '
        'ProcedureActivationvb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(464, 224)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ControlBox = False
        Me.Text = "Activation."
        Me.Controls.Add(Me.BtQuitter)
        Me.Controls.Add(Me.BtCode)
        Me.Controls.Add(Me.BtVirement)
        Me.Controls.Add(Me.BtEnLigne)
        Me.Controls.Add(Me.LabelInfo)
        Me.Name = "ProcedureActivationvb"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    Friend WithEvents BtEnLigne As System.Windows.Forms.Button
    Friend WithEvents BtVirement As System.Windows.Forms.Button
    Friend WithEvents BtCode As System.Windows.Forms.Button
    Friend WithEvents BtQuitter As System.Windows.Forms.Button
End Class
