<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChoixClientEncodage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChoixClientEncodage))
        Me.GBClients = New System.Windows.Forms.GroupBox
        Me.CbClients = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GBClients.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBClients
        '
        Me.GBClients.BackColor = System.Drawing.Color.Transparent
        Me.GBClients.Controls.Add(Me.CbClients)
        Me.GBClients.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBClients.ForeColor = System.Drawing.Color.White
        Me.GBClients.Location = New System.Drawing.Point(8, 8)
        Me.GBClients.Name = "GBClients"
        Me.GBClients.Size = New System.Drawing.Size(314, 384)
        Me.GBClients.TabIndex = 44
        Me.GBClients.TabStop = False
        Me.GBClients.Text = " Choisissez le client"
        '
        'CbClients
        '
        Me.CbClients.AllowDrop = True
        Me.CbClients.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CbClients.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CbClients.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CbClients.DropDownHeight = 300
        Me.CbClients.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbClients.IntegralHeight = False
        Me.CbClients.Location = New System.Drawing.Point(8, 24)
        Me.CbClients.MaxDropDownItems = 25
        Me.CbClients.Name = "CbClients"
        Me.CbClients.Size = New System.Drawing.Size(300, 25)
        Me.CbClients.Sorted = True
        Me.CbClients.TabIndex = 0
        Me.CbClients.Text = "Sélectionné le client"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.GBClients)
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 399)
        Me.Panel1.TabIndex = 45
        '
        'ChoixClientEncodage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(338, 408)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ChoixClientEncodage"
        Me.Opacity = 0.9
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ChoixClientEncodage"
        Me.GBClients.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBClients As System.Windows.Forms.GroupBox
    Friend WithEvents CbClients As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
