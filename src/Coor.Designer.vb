<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Coor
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Coor))
        Me.TSIRET = New System.Windows.Forms.TextBox()
        Me.TAPE = New System.Windows.Forms.TextBox()
        Me.TRC = New System.Windows.Forms.TextBox()
        Me.TTVA = New System.Windows.Forms.TextBox()
        Me.TWeb = New System.Windows.Forms.TextBox()
        Me.TMail = New System.Windows.Forms.TextBox()
        Me.TGSM = New System.Windows.Forms.TextBox()
        Me.TFax = New System.Windows.Forms.TextBox()
        Me.TTel = New System.Windows.Forms.TextBox()
        Me.TPays = New System.Windows.Forms.TextBox()
        Me.TAdresse2 = New System.Windows.Forms.TextBox()
        Me.TContact = New System.Windows.Forms.TextBox()
        Me.TAdresse1 = New System.Windows.Forms.TextBox()
        Me.TService = New System.Windows.Forms.TextBox()
        Me.TDenSoc = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TCCP = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TSIRET
        '
        Me.TSIRET.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TSIRET.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSIRET.Location = New System.Drawing.Point(112, 344)
        Me.TSIRET.Name = "TSIRET"
        Me.TSIRET.Size = New System.Drawing.Size(296, 23)
        Me.TSIRET.TabIndex = 15
        '
        'TAPE
        '
        Me.TAPE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAPE.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAPE.Location = New System.Drawing.Point(112, 320)
        Me.TAPE.Name = "TAPE"
        Me.TAPE.Size = New System.Drawing.Size(296, 23)
        Me.TAPE.TabIndex = 14
        '
        'TRC
        '
        Me.TRC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRC.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRC.Location = New System.Drawing.Point(112, 296)
        Me.TRC.Name = "TRC"
        Me.TRC.Size = New System.Drawing.Size(296, 23)
        Me.TRC.TabIndex = 13
        '
        'TTVA
        '
        Me.TTVA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TTVA.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTVA.Location = New System.Drawing.Point(112, 272)
        Me.TTVA.Name = "TTVA"
        Me.TTVA.Size = New System.Drawing.Size(296, 23)
        Me.TTVA.TabIndex = 12
        '
        'TWeb
        '
        Me.TWeb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TWeb.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TWeb.Location = New System.Drawing.Point(112, 248)
        Me.TWeb.Name = "TWeb"
        Me.TWeb.Size = New System.Drawing.Size(296, 23)
        Me.TWeb.TabIndex = 11
        '
        'TMail
        '
        Me.TMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TMail.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMail.Location = New System.Drawing.Point(112, 224)
        Me.TMail.Name = "TMail"
        Me.TMail.Size = New System.Drawing.Size(296, 23)
        Me.TMail.TabIndex = 10
        '
        'TGSM
        '
        Me.TGSM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TGSM.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TGSM.Location = New System.Drawing.Point(112, 200)
        Me.TGSM.Name = "TGSM"
        Me.TGSM.Size = New System.Drawing.Size(296, 23)
        Me.TGSM.TabIndex = 9
        '
        'TFax
        '
        Me.TFax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TFax.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TFax.Location = New System.Drawing.Point(112, 176)
        Me.TFax.Name = "TFax"
        Me.TFax.Size = New System.Drawing.Size(296, 23)
        Me.TFax.TabIndex = 8
        '
        'TTel
        '
        Me.TTel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TTel.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTel.Location = New System.Drawing.Point(112, 152)
        Me.TTel.Name = "TTel"
        Me.TTel.Size = New System.Drawing.Size(296, 23)
        Me.TTel.TabIndex = 7
        '
        'TPays
        '
        Me.TPays.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPays.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPays.Location = New System.Drawing.Point(112, 128)
        Me.TPays.Name = "TPays"
        Me.TPays.Size = New System.Drawing.Size(296, 23)
        Me.TPays.TabIndex = 6
        '
        'TAdresse2
        '
        Me.TAdresse2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAdresse2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdresse2.Location = New System.Drawing.Point(112, 104)
        Me.TAdresse2.Name = "TAdresse2"
        Me.TAdresse2.Size = New System.Drawing.Size(296, 23)
        Me.TAdresse2.TabIndex = 5
        '
        'TContact
        '
        Me.TContact.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TContact.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TContact.Location = New System.Drawing.Point(112, 56)
        Me.TContact.Name = "TContact"
        Me.TContact.Size = New System.Drawing.Size(296, 23)
        Me.TContact.TabIndex = 3
        '
        'TAdresse1
        '
        Me.TAdresse1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAdresse1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdresse1.Location = New System.Drawing.Point(112, 80)
        Me.TAdresse1.Name = "TAdresse1"
        Me.TAdresse1.Size = New System.Drawing.Size(296, 23)
        Me.TAdresse1.TabIndex = 4
        '
        'TService
        '
        Me.TService.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TService.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TService.Location = New System.Drawing.Point(112, 32)
        Me.TService.Name = "TService"
        Me.TService.Size = New System.Drawing.Size(296, 23)
        Me.TService.TabIndex = 2
        '
        'TDenSoc
        '
        Me.TDenSoc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDenSoc.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDenSoc.Location = New System.Drawing.Point(112, 8)
        Me.TDenSoc.Name = "TDenSoc"
        Me.TDenSoc.Size = New System.Drawing.Size(296, 23)
        Me.TDenSoc.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(8, 352)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "SIRET :"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(8, 328)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "APE :"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(8, 304)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 24)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "Registre de c. :"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(8, 280)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "TVA :"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(8, 256)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "Web :"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(8, 232)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "E-mail :"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(8, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "GSM :"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(8, 184)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "Fax :"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(8, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "Téléphone :"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(8, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Pays :"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(8, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "Adresse2 :"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(8, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Adresse1 :"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Nom de contact :"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(8, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Service :"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Dénomination :"
        '
        'TCCP
        '
        Me.TCCP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TCCP.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCCP.Location = New System.Drawing.Point(112, 368)
        Me.TCCP.Name = "TCCP"
        Me.TCCP.Size = New System.Drawing.Size(296, 23)
        Me.TCCP.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 376)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Compte banquaire :"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(432, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 39)
        Me.Button1.TabIndex = 82
        Me.Button1.Text = "Sauver"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(432, 304)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 39)
        Me.Button2.TabIndex = 83
        Me.Button2.Text = "Aide"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(432, 352)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 39)
        Me.Button3.TabIndex = 84
        Me.Button3.Text = "Quitter"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Coor
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(558, 396)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TCCP)
        Me.Controls.Add(Me.TSIRET)
        Me.Controls.Add(Me.TAPE)
        Me.Controls.Add(Me.TRC)
        Me.Controls.Add(Me.TTVA)
        Me.Controls.Add(Me.TWeb)
        Me.Controls.Add(Me.TMail)
        Me.Controls.Add(Me.TGSM)
        Me.Controls.Add(Me.TFax)
        Me.Controls.Add(Me.TTel)
        Me.Controls.Add(Me.TPays)
        Me.Controls.Add(Me.TAdresse2)
        Me.Controls.Add(Me.TContact)
        Me.Controls.Add(Me.TAdresse1)
        Me.Controls.Add(Me.TService)
        Me.Controls.Add(Me.TDenSoc)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Coor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TSIRET As System.Windows.Forms.TextBox
    Friend WithEvents TAPE As System.Windows.Forms.TextBox
    Friend WithEvents TRC As System.Windows.Forms.TextBox
    Friend WithEvents TTVA As System.Windows.Forms.TextBox
    Friend WithEvents TWeb As System.Windows.Forms.TextBox
    Friend WithEvents TMail As System.Windows.Forms.TextBox
    Friend WithEvents TGSM As System.Windows.Forms.TextBox
    Friend WithEvents TFax As System.Windows.Forms.TextBox
    Friend WithEvents TTel As System.Windows.Forms.TextBox
    Friend WithEvents TPays As System.Windows.Forms.TextBox
    Friend WithEvents TAdresse2 As System.Windows.Forms.TextBox
    Friend WithEvents TContact As System.Windows.Forms.TextBox
    Friend WithEvents TAdresse1 As System.Windows.Forms.TextBox
    Friend WithEvents TService As System.Windows.Forms.TextBox
    Friend WithEvents TDenSoc As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TCCP As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
