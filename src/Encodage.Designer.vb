<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Encodage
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Encodage))
        Me.GBClients = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TBEtat = New System.Windows.Forms.TextBox
        Me.GBDate = New System.Windows.Forms.GroupBox
        Me.TxtDate = New System.Windows.Forms.TextBox
        Me.GBAwb = New System.Windows.Forms.GroupBox
        Me.TBAwb = New System.Windows.Forms.TextBox
        Me.GBTg = New System.Windows.Forms.GroupBox
        Me.LBTg = New System.Windows.Forms.ListBox
        Me.GBTp = New System.Windows.Forms.GroupBox
        Me.LBTp = New System.Windows.Forms.ListBox
        Me.GBE = New System.Windows.Forms.GroupBox
        Me.BtClear4 = New System.Windows.Forms.Button
        Me.BtClear3 = New System.Windows.Forms.Button
        Me.BtClear2 = New System.Windows.Forms.Button
        Me.BtClear1 = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.ButLigne4 = New System.Windows.Forms.Button
        Me.ButLigne3 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TBRef4 = New System.Windows.Forms.TextBox
        Me.TBDes4 = New System.Windows.Forms.TextBox
        Me.TBQ4 = New System.Windows.Forms.TextBox
        Me.TBPu4 = New System.Windows.Forms.TextBox
        Me.TBT4 = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TBRef3 = New System.Windows.Forms.TextBox
        Me.TBDes3 = New System.Windows.Forms.TextBox
        Me.TBQ3 = New System.Windows.Forms.TextBox
        Me.TBPu3 = New System.Windows.Forms.TextBox
        Me.TBT3 = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TBRef2 = New System.Windows.Forms.TextBox
        Me.TBDes2 = New System.Windows.Forms.TextBox
        Me.TBQ2 = New System.Windows.Forms.TextBox
        Me.TBPu2 = New System.Windows.Forms.TextBox
        Me.TBT2 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TBRef1 = New System.Windows.Forms.TextBox
        Me.TBDes1 = New System.Windows.Forms.TextBox
        Me.TBQ1 = New System.Windows.Forms.TextBox
        Me.TBPu1 = New System.Windows.Forms.TextBox
        Me.TBT1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButLigne1 = New System.Windows.Forms.Button
        Me.ButLigne2 = New System.Windows.Forms.Button
        Me.GBInfos = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.LabelFichier = New System.Windows.Forms.Label
        Me.GBTarif = New System.Windows.Forms.GroupBox
        Me.BtUtiliser = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.PrixArticleTarif = New System.Windows.Forms.Label
        Me.ArticleTarif = New System.Windows.Forms.Label
        Me.LibIntTarif = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GBClients.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GBDate.SuspendLayout()
        Me.GBAwb.SuspendLayout()
        Me.GBTg.SuspendLayout()
        Me.GBTp.SuspendLayout()
        Me.GBE.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GBInfos.SuspendLayout()
        Me.GBTarif.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBClients
        '
        Me.GBClients.BackColor = System.Drawing.Color.Transparent
        Me.GBClients.Controls.Add(Me.TextBox1)
        Me.GBClients.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBClients.ForeColor = System.Drawing.Color.White
        Me.GBClients.Location = New System.Drawing.Point(8, 8)
        Me.GBClients.Name = "GBClients"
        Me.GBClients.Size = New System.Drawing.Size(248, 64)
        Me.GBClients.TabIndex = 43
        Me.GBClients.TabStop = False
        Me.GBClients.Text = "Encodage pour :"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TBEtat)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(272, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 64)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Fenêtre d'état"
        '
        'TBEtat
        '
        Me.TBEtat.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBEtat.Location = New System.Drawing.Point(8, 24)
        Me.TBEtat.Name = "TBEtat"
        Me.TBEtat.ReadOnly = True
        Me.TBEtat.Size = New System.Drawing.Size(376, 24)
        Me.TBEtat.TabIndex = 0
        Me.TBEtat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GBDate
        '
        Me.GBDate.BackColor = System.Drawing.Color.Transparent
        Me.GBDate.Controls.Add(Me.TxtDate)
        Me.GBDate.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBDate.ForeColor = System.Drawing.Color.White
        Me.GBDate.Location = New System.Drawing.Point(8, 80)
        Me.GBDate.Name = "GBDate"
        Me.GBDate.Size = New System.Drawing.Size(248, 64)
        Me.GBDate.TabIndex = 45
        Me.GBDate.TabStop = False
        Me.GBDate.Text = " Date de l'opération"
        '
        'TxtDate
        '
        Me.TxtDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDate.Location = New System.Drawing.Point(8, 24)
        Me.TxtDate.Name = "TxtDate"
        Me.TxtDate.Size = New System.Drawing.Size(232, 24)
        Me.TxtDate.TabIndex = 1
        Me.TxtDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GBAwb
        '
        Me.GBAwb.BackColor = System.Drawing.Color.Transparent
        Me.GBAwb.Controls.Add(Me.TBAwb)
        Me.GBAwb.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBAwb.ForeColor = System.Drawing.Color.White
        Me.GBAwb.Location = New System.Drawing.Point(8, 152)
        Me.GBAwb.Name = "GBAwb"
        Me.GBAwb.Size = New System.Drawing.Size(248, 64)
        Me.GBAwb.TabIndex = 46
        Me.GBAwb.TabStop = False
        Me.GBAwb.Text = " Numéro de bordereau"
        '
        'TBAwb
        '
        Me.TBAwb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBAwb.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAwb.Location = New System.Drawing.Point(8, 24)
        Me.TBAwb.Name = "TBAwb"
        Me.TBAwb.Size = New System.Drawing.Size(232, 24)
        Me.TBAwb.TabIndex = 0
        Me.TBAwb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GBTg
        '
        Me.GBTg.BackColor = System.Drawing.Color.Transparent
        Me.GBTg.Controls.Add(Me.LBTg)
        Me.GBTg.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBTg.ForeColor = System.Drawing.Color.White
        Me.GBTg.Location = New System.Drawing.Point(272, 80)
        Me.GBTg.Name = "GBTg"
        Me.GBTg.Size = New System.Drawing.Size(248, 136)
        Me.GBTg.TabIndex = 47
        Me.GBTg.TabStop = False
        Me.GBTg.Text = " Tarifs général"
        '
        'LBTg
        '
        Me.LBTg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LBTg.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBTg.ItemHeight = 17
        Me.LBTg.Location = New System.Drawing.Point(8, 24)
        Me.LBTg.Name = "LBTg"
        Me.LBTg.Size = New System.Drawing.Size(232, 106)
        Me.LBTg.Sorted = True
        Me.LBTg.TabIndex = 0
        '
        'GBTp
        '
        Me.GBTp.BackColor = System.Drawing.Color.Transparent
        Me.GBTp.Controls.Add(Me.LBTp)
        Me.GBTp.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBTp.ForeColor = System.Drawing.Color.White
        Me.GBTp.Location = New System.Drawing.Point(528, 80)
        Me.GBTp.Name = "GBTp"
        Me.GBTp.Size = New System.Drawing.Size(248, 136)
        Me.GBTp.TabIndex = 48
        Me.GBTp.TabStop = False
        Me.GBTp.Text = " Tarifs particulier"
        '
        'LBTp
        '
        Me.LBTp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LBTp.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBTp.ItemHeight = 17
        Me.LBTp.Location = New System.Drawing.Point(8, 24)
        Me.LBTp.Name = "LBTp"
        Me.LBTp.Size = New System.Drawing.Size(232, 106)
        Me.LBTp.Sorted = True
        Me.LBTp.TabIndex = 1
        '
        'GBE
        '
        Me.GBE.BackColor = System.Drawing.Color.Transparent
        Me.GBE.Controls.Add(Me.BtClear4)
        Me.GBE.Controls.Add(Me.BtClear3)
        Me.GBE.Controls.Add(Me.BtClear2)
        Me.GBE.Controls.Add(Me.BtClear1)
        Me.GBE.Controls.Add(Me.Label17)
        Me.GBE.Controls.Add(Me.Label16)
        Me.GBE.Controls.Add(Me.Label15)
        Me.GBE.Controls.Add(Me.Label14)
        Me.GBE.Controls.Add(Me.ButLigne4)
        Me.GBE.Controls.Add(Me.ButLigne3)
        Me.GBE.Controls.Add(Me.Panel4)
        Me.GBE.Controls.Add(Me.Panel3)
        Me.GBE.Controls.Add(Me.Panel2)
        Me.GBE.Controls.Add(Me.Panel1)
        Me.GBE.Controls.Add(Me.Label6)
        Me.GBE.Controls.Add(Me.Label4)
        Me.GBE.Controls.Add(Me.Label3)
        Me.GBE.Controls.Add(Me.Label2)
        Me.GBE.Controls.Add(Me.Label1)
        Me.GBE.Controls.Add(Me.ButLigne1)
        Me.GBE.Controls.Add(Me.ButLigne2)
        Me.GBE.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBE.ForeColor = System.Drawing.Color.White
        Me.GBE.Location = New System.Drawing.Point(8, 224)
        Me.GBE.Name = "GBE"
        Me.GBE.Size = New System.Drawing.Size(768, 184)
        Me.GBE.TabIndex = 49
        Me.GBE.TabStop = False
        Me.GBE.Text = " Donnés de facturation"
        '
        'BtClear4
        '
        Me.BtClear4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtClear4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtClear4.Image = CType(resources.GetObject("BtClear4.Image"), System.Drawing.Image)
        Me.BtClear4.Location = New System.Drawing.Point(40, 144)
        Me.BtClear4.Name = "BtClear4"
        Me.BtClear4.Size = New System.Drawing.Size(24, 24)
        Me.BtClear4.TabIndex = 44
        '
        'BtClear3
        '
        Me.BtClear3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtClear3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtClear3.Image = CType(resources.GetObject("BtClear3.Image"), System.Drawing.Image)
        Me.BtClear3.Location = New System.Drawing.Point(40, 112)
        Me.BtClear3.Name = "BtClear3"
        Me.BtClear3.Size = New System.Drawing.Size(24, 24)
        Me.BtClear3.TabIndex = 43
        '
        'BtClear2
        '
        Me.BtClear2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtClear2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtClear2.Image = CType(resources.GetObject("BtClear2.Image"), System.Drawing.Image)
        Me.BtClear2.Location = New System.Drawing.Point(40, 80)
        Me.BtClear2.Name = "BtClear2"
        Me.BtClear2.Size = New System.Drawing.Size(24, 24)
        Me.BtClear2.TabIndex = 42
        '
        'BtClear1
        '
        Me.BtClear1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtClear1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtClear1.Image = CType(resources.GetObject("BtClear1.Image"), System.Drawing.Image)
        Me.BtClear1.Location = New System.Drawing.Point(40, 48)
        Me.BtClear1.Name = "BtClear1"
        Me.BtClear1.Size = New System.Drawing.Size(24, 24)
        Me.BtClear1.TabIndex = 41
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(744, 144)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 24)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "€"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(744, 112)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 24)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "€"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(744, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 24)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "€"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(744, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 24)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "€"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ButLigne4
        '
        Me.ButLigne4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButLigne4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButLigne4.ForeColor = System.Drawing.Color.Lime
        Me.ButLigne4.Location = New System.Drawing.Point(8, 144)
        Me.ButLigne4.Name = "ButLigne4"
        Me.ButLigne4.Size = New System.Drawing.Size(32, 24)
        Me.ButLigne4.TabIndex = 36
        Me.ButLigne4.Text = "4=>"
        '
        'ButLigne3
        '
        Me.ButLigne3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButLigne3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButLigne3.ForeColor = System.Drawing.Color.Lime
        Me.ButLigne3.Location = New System.Drawing.Point(8, 112)
        Me.ButLigne3.Name = "ButLigne3"
        Me.ButLigne3.Size = New System.Drawing.Size(32, 24)
        Me.ButLigne3.TabIndex = 35
        Me.ButLigne3.Text = "3=>"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.TBRef4)
        Me.Panel4.Controls.Add(Me.TBDes4)
        Me.Panel4.Controls.Add(Me.TBQ4)
        Me.Panel4.Controls.Add(Me.TBPu4)
        Me.Panel4.Controls.Add(Me.TBT4)
        Me.Panel4.Enabled = False
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(64, 144)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(680, 24)
        Me.Panel4.TabIndex = 32
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(704, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 24)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "€"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(560, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 24)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "€"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TBRef4
        '
        Me.TBRef4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBRef4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBRef4.Location = New System.Drawing.Point(0, 0)
        Me.TBRef4.Name = "TBRef4"
        Me.TBRef4.Size = New System.Drawing.Size(64, 24)
        Me.TBRef4.TabIndex = 2
        '
        'TBDes4
        '
        Me.TBDes4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBDes4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDes4.Location = New System.Drawing.Point(72, 0)
        Me.TBDes4.Name = "TBDes4"
        Me.TBDes4.Size = New System.Drawing.Size(352, 24)
        Me.TBDes4.TabIndex = 3
        '
        'TBQ4
        '
        Me.TBQ4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBQ4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBQ4.Location = New System.Drawing.Point(432, 0)
        Me.TBQ4.Name = "TBQ4"
        Me.TBQ4.Size = New System.Drawing.Size(48, 24)
        Me.TBQ4.TabIndex = 4
        Me.TBQ4.Text = "0"
        Me.TBQ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBPu4
        '
        Me.TBPu4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBPu4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBPu4.Location = New System.Drawing.Point(488, 0)
        Me.TBPu4.Name = "TBPu4"
        Me.TBPu4.Size = New System.Drawing.Size(72, 24)
        Me.TBPu4.TabIndex = 6
        Me.TBPu4.Text = "0,00"
        Me.TBPu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBT4
        '
        Me.TBT4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBT4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBT4.Location = New System.Drawing.Point(592, 0)
        Me.TBT4.Name = "TBT4"
        Me.TBT4.Size = New System.Drawing.Size(88, 24)
        Me.TBT4.TabIndex = 7
        Me.TBT4.Text = "0,00"
        Me.TBT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.TBRef3)
        Me.Panel3.Controls.Add(Me.TBDes3)
        Me.Panel3.Controls.Add(Me.TBQ3)
        Me.Panel3.Controls.Add(Me.TBPu3)
        Me.Panel3.Controls.Add(Me.TBT3)
        Me.Panel3.Enabled = False
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(64, 112)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(680, 24)
        Me.Panel3.TabIndex = 31
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(704, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 24)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "€"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(560, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 24)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "€"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TBRef3
        '
        Me.TBRef3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBRef3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBRef3.Location = New System.Drawing.Point(0, 0)
        Me.TBRef3.Name = "TBRef3"
        Me.TBRef3.Size = New System.Drawing.Size(64, 24)
        Me.TBRef3.TabIndex = 2
        '
        'TBDes3
        '
        Me.TBDes3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBDes3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDes3.Location = New System.Drawing.Point(72, 0)
        Me.TBDes3.Name = "TBDes3"
        Me.TBDes3.Size = New System.Drawing.Size(352, 24)
        Me.TBDes3.TabIndex = 3
        '
        'TBQ3
        '
        Me.TBQ3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBQ3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBQ3.Location = New System.Drawing.Point(432, 0)
        Me.TBQ3.Name = "TBQ3"
        Me.TBQ3.Size = New System.Drawing.Size(48, 24)
        Me.TBQ3.TabIndex = 4
        Me.TBQ3.Text = "0"
        Me.TBQ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBPu3
        '
        Me.TBPu3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBPu3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBPu3.Location = New System.Drawing.Point(488, 0)
        Me.TBPu3.Name = "TBPu3"
        Me.TBPu3.Size = New System.Drawing.Size(72, 24)
        Me.TBPu3.TabIndex = 6
        Me.TBPu3.Text = "0,00"
        Me.TBPu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBT3
        '
        Me.TBT3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBT3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBT3.Location = New System.Drawing.Point(592, 0)
        Me.TBT3.Name = "TBT3"
        Me.TBT3.Size = New System.Drawing.Size(88, 24)
        Me.TBT3.TabIndex = 7
        Me.TBT3.Text = "0,00"
        Me.TBT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.TBRef2)
        Me.Panel2.Controls.Add(Me.TBDes2)
        Me.Panel2.Controls.Add(Me.TBQ2)
        Me.Panel2.Controls.Add(Me.TBPu2)
        Me.Panel2.Controls.Add(Me.TBT2)
        Me.Panel2.Enabled = False
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(64, 80)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(680, 24)
        Me.Panel2.TabIndex = 30
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(704, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 24)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "€"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(560, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 24)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "€"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TBRef2
        '
        Me.TBRef2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBRef2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBRef2.Location = New System.Drawing.Point(0, 0)
        Me.TBRef2.Name = "TBRef2"
        Me.TBRef2.Size = New System.Drawing.Size(64, 24)
        Me.TBRef2.TabIndex = 2
        '
        'TBDes2
        '
        Me.TBDes2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBDes2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDes2.Location = New System.Drawing.Point(72, 0)
        Me.TBDes2.Name = "TBDes2"
        Me.TBDes2.Size = New System.Drawing.Size(352, 24)
        Me.TBDes2.TabIndex = 3
        '
        'TBQ2
        '
        Me.TBQ2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBQ2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBQ2.Location = New System.Drawing.Point(432, 0)
        Me.TBQ2.Name = "TBQ2"
        Me.TBQ2.Size = New System.Drawing.Size(48, 24)
        Me.TBQ2.TabIndex = 4
        Me.TBQ2.Text = "0"
        Me.TBQ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBPu2
        '
        Me.TBPu2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBPu2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBPu2.Location = New System.Drawing.Point(488, 0)
        Me.TBPu2.Name = "TBPu2"
        Me.TBPu2.Size = New System.Drawing.Size(72, 24)
        Me.TBPu2.TabIndex = 6
        Me.TBPu2.Text = "0,00"
        Me.TBPu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBT2
        '
        Me.TBT2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBT2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBT2.Location = New System.Drawing.Point(592, 0)
        Me.TBT2.Name = "TBT2"
        Me.TBT2.Size = New System.Drawing.Size(88, 24)
        Me.TBT2.TabIndex = 7
        Me.TBT2.Text = "0,00"
        Me.TBT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TBRef1)
        Me.Panel1.Controls.Add(Me.TBDes1)
        Me.Panel1.Controls.Add(Me.TBQ1)
        Me.Panel1.Controls.Add(Me.TBPu1)
        Me.Panel1.Controls.Add(Me.TBT1)
        Me.Panel1.Enabled = False
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(64, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(680, 24)
        Me.Panel1.TabIndex = 29
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(704, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 24)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "€"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(560, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 24)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "€"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TBRef1
        '
        Me.TBRef1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBRef1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBRef1.Location = New System.Drawing.Point(0, 0)
        Me.TBRef1.Name = "TBRef1"
        Me.TBRef1.Size = New System.Drawing.Size(64, 24)
        Me.TBRef1.TabIndex = 2
        '
        'TBDes1
        '
        Me.TBDes1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBDes1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDes1.Location = New System.Drawing.Point(72, 0)
        Me.TBDes1.Name = "TBDes1"
        Me.TBDes1.Size = New System.Drawing.Size(352, 24)
        Me.TBDes1.TabIndex = 3
        '
        'TBQ1
        '
        Me.TBQ1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBQ1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBQ1.Location = New System.Drawing.Point(432, 0)
        Me.TBQ1.Name = "TBQ1"
        Me.TBQ1.Size = New System.Drawing.Size(48, 24)
        Me.TBQ1.TabIndex = 4
        Me.TBQ1.Text = "0"
        Me.TBQ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBPu1
        '
        Me.TBPu1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBPu1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBPu1.Location = New System.Drawing.Point(488, 0)
        Me.TBPu1.Name = "TBPu1"
        Me.TBPu1.Size = New System.Drawing.Size(72, 24)
        Me.TBPu1.TabIndex = 6
        Me.TBPu1.Text = "0,00"
        Me.TBPu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBT1
        '
        Me.TBT1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TBT1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBT1.Location = New System.Drawing.Point(592, 0)
        Me.TBT1.Name = "TBT1"
        Me.TBT1.Size = New System.Drawing.Size(88, 24)
        Me.TBT1.TabIndex = 7
        Me.TBT1.Text = "0,00"
        Me.TBT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(656, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Total"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(552, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Prix u."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(496, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Quantité"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(144, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(344, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(64, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Réfèrence"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButLigne1
        '
        Me.ButLigne1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButLigne1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButLigne1.ForeColor = System.Drawing.Color.Lime
        Me.ButLigne1.Location = New System.Drawing.Point(8, 48)
        Me.ButLigne1.Name = "ButLigne1"
        Me.ButLigne1.Size = New System.Drawing.Size(32, 24)
        Me.ButLigne1.TabIndex = 33
        Me.ButLigne1.Text = "1=>"
        '
        'ButLigne2
        '
        Me.ButLigne2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButLigne2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButLigne2.ForeColor = System.Drawing.Color.Lime
        Me.ButLigne2.Location = New System.Drawing.Point(8, 80)
        Me.ButLigne2.Name = "ButLigne2"
        Me.ButLigne2.Size = New System.Drawing.Size(32, 24)
        Me.ButLigne2.TabIndex = 34
        Me.ButLigne2.Text = "2=>"
        '
        'GBInfos
        '
        Me.GBInfos.BackColor = System.Drawing.Color.Transparent
        Me.GBInfos.Controls.Add(Me.Button3)
        Me.GBInfos.Controls.Add(Me.Button2)
        Me.GBInfos.Controls.Add(Me.LabelFichier)
        Me.GBInfos.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBInfos.ForeColor = System.Drawing.Color.White
        Me.GBInfos.Location = New System.Drawing.Point(8, 408)
        Me.GBInfos.Name = "GBInfos"
        Me.GBInfos.Size = New System.Drawing.Size(768, 56)
        Me.GBInfos.TabIndex = 50
        Me.GBInfos.TabStop = False
        Me.GBInfos.Text = " Informations"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Lime
        Me.Button3.Location = New System.Drawing.Point(654, 13)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 39)
        Me.Button3.TabIndex = 84
        Me.Button3.Text = "Continuer"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Lime
        Me.Button2.Location = New System.Drawing.Point(544, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 39)
        Me.Button2.TabIndex = 83
        Me.Button2.Text = "Annuler"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LabelFichier
        '
        Me.LabelFichier.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFichier.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFichier.ForeColor = System.Drawing.Color.White
        Me.LabelFichier.Location = New System.Drawing.Point(16, 24)
        Me.LabelFichier.Name = "LabelFichier"
        Me.LabelFichier.Size = New System.Drawing.Size(248, 24)
        Me.LabelFichier.TabIndex = 48
        Me.LabelFichier.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GBTarif
        '
        Me.GBTarif.BackColor = System.Drawing.Color.Gray
        Me.GBTarif.Controls.Add(Me.BtUtiliser)
        Me.GBTarif.Controls.Add(Me.Button1)
        Me.GBTarif.Controls.Add(Me.PrixArticleTarif)
        Me.GBTarif.Controls.Add(Me.ArticleTarif)
        Me.GBTarif.Controls.Add(Me.LibIntTarif)
        Me.GBTarif.Controls.Add(Me.Label20)
        Me.GBTarif.Controls.Add(Me.Label19)
        Me.GBTarif.Controls.Add(Me.Label18)
        Me.GBTarif.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBTarif.ForeColor = System.Drawing.Color.White
        Me.GBTarif.Location = New System.Drawing.Point(8, 8)
        Me.GBTarif.Name = "GBTarif"
        Me.GBTarif.Size = New System.Drawing.Size(256, 208)
        Me.GBTarif.TabIndex = 51
        Me.GBTarif.TabStop = False
        Me.GBTarif.Text = " Tarif choisi :"
        Me.GBTarif.Visible = False
        '
        'BtUtiliser
        '
        Me.BtUtiliser.BackColor = System.Drawing.Color.Silver
        Me.BtUtiliser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtUtiliser.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtUtiliser.ForeColor = System.Drawing.Color.Black
        Me.BtUtiliser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtUtiliser.Location = New System.Drawing.Point(136, 160)
        Me.BtUtiliser.Name = "BtUtiliser"
        Me.BtUtiliser.Size = New System.Drawing.Size(104, 32)
        Me.BtUtiliser.TabIndex = 54
        Me.BtUtiliser.Text = "Utiliser"
        Me.BtUtiliser.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(8, 160)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 32)
        Me.Button1.TabIndex = 53
        Me.Button1.Text = "Annuler"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PrixArticleTarif
        '
        Me.PrixArticleTarif.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PrixArticleTarif.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrixArticleTarif.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrixArticleTarif.ForeColor = System.Drawing.Color.Black
        Me.PrixArticleTarif.Location = New System.Drawing.Point(8, 136)
        Me.PrixArticleTarif.Name = "PrixArticleTarif"
        Me.PrixArticleTarif.Size = New System.Drawing.Size(112, 16)
        Me.PrixArticleTarif.TabIndex = 30
        Me.PrixArticleTarif.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ArticleTarif
        '
        Me.ArticleTarif.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleTarif.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ArticleTarif.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleTarif.ForeColor = System.Drawing.Color.Black
        Me.ArticleTarif.Location = New System.Drawing.Point(8, 88)
        Me.ArticleTarif.Name = "ArticleTarif"
        Me.ArticleTarif.Size = New System.Drawing.Size(240, 16)
        Me.ArticleTarif.TabIndex = 29
        Me.ArticleTarif.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LibIntTarif
        '
        Me.LibIntTarif.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LibIntTarif.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LibIntTarif.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibIntTarif.ForeColor = System.Drawing.Color.Black
        Me.LibIntTarif.Location = New System.Drawing.Point(8, 40)
        Me.LibIntTarif.Name = "LibIntTarif"
        Me.LibIntTarif.Size = New System.Drawing.Size(240, 16)
        Me.LibIntTarif.TabIndex = 28
        Me.LibIntTarif.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Silver
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(8, 120)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(112, 16)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Prix unitaire"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Silver
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(8, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(112, 16)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "Libellé sur facture"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Silver
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(8, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 16)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Dénomination"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(672, 25)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 39)
        Me.Button4.TabIndex = 84
        Me.Button4.Text = "Aide"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(8, 26)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(232, 24)
        Me.TextBox1.TabIndex = 86
        Me.TextBox1.TabStop = False
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Encodage
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(782, 466)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GBTarif)
        Me.Controls.Add(Me.GBInfos)
        Me.Controls.Add(Me.GBE)
        Me.Controls.Add(Me.GBTp)
        Me.Controls.Add(Me.GBTg)
        Me.Controls.Add(Me.GBAwb)
        Me.Controls.Add(Me.GBDate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GBClients)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Encodage"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GBClients.ResumeLayout(False)
        Me.GBClients.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GBDate.ResumeLayout(False)
        Me.GBDate.PerformLayout()
        Me.GBAwb.ResumeLayout(False)
        Me.GBAwb.PerformLayout()
        Me.GBTg.ResumeLayout(False)
        Me.GBTp.ResumeLayout(False)
        Me.GBE.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GBInfos.ResumeLayout(False)
        Me.GBTarif.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBClients As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TBEtat As System.Windows.Forms.TextBox
    Friend WithEvents GBDate As System.Windows.Forms.GroupBox
    Friend WithEvents GBAwb As System.Windows.Forms.GroupBox
    Friend WithEvents GBTg As System.Windows.Forms.GroupBox
    Friend WithEvents GBTp As System.Windows.Forms.GroupBox
    Friend WithEvents TBAwb As System.Windows.Forms.TextBox
    Friend WithEvents LBTg As System.Windows.Forms.ListBox
    Friend WithEvents LBTp As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TBRef1 As System.Windows.Forms.TextBox
    Friend WithEvents GBE As System.Windows.Forms.GroupBox
    Friend WithEvents TBDes1 As System.Windows.Forms.TextBox
    Friend WithEvents TBQ1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TBT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GBInfos As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ButLigne1 As System.Windows.Forms.Button
    Friend WithEvents ButLigne2 As System.Windows.Forms.Button
    Friend WithEvents ButLigne3 As System.Windows.Forms.Button
    Friend WithEvents ButLigne4 As System.Windows.Forms.Button
    Friend WithEvents TBRef4 As System.Windows.Forms.TextBox
    Friend WithEvents TBDes4 As System.Windows.Forms.TextBox
    Friend WithEvents TBQ4 As System.Windows.Forms.TextBox
    Friend WithEvents TBPu4 As System.Windows.Forms.TextBox
    Friend WithEvents TBT4 As System.Windows.Forms.TextBox
    Friend WithEvents TBRef3 As System.Windows.Forms.TextBox
    Friend WithEvents TBDes3 As System.Windows.Forms.TextBox
    Friend WithEvents TBQ3 As System.Windows.Forms.TextBox
    Friend WithEvents TBPu3 As System.Windows.Forms.TextBox
    Friend WithEvents TBT3 As System.Windows.Forms.TextBox
    Friend WithEvents TBRef2 As System.Windows.Forms.TextBox
    Friend WithEvents TBDes2 As System.Windows.Forms.TextBox
    Friend WithEvents TBQ2 As System.Windows.Forms.TextBox
    Friend WithEvents TBPu2 As System.Windows.Forms.TextBox
    Friend WithEvents TBT2 As System.Windows.Forms.TextBox
    Friend WithEvents TBPu1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents BtClear1 As System.Windows.Forms.Button
    Friend WithEvents BtClear2 As System.Windows.Forms.Button
    Friend WithEvents BtClear3 As System.Windows.Forms.Button
    Friend WithEvents BtClear4 As System.Windows.Forms.Button
    Friend WithEvents LabelFichier As System.Windows.Forms.Label
    Friend WithEvents TxtDate As System.Windows.Forms.TextBox
    Friend WithEvents GBTarif As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LibIntTarif As System.Windows.Forms.Label
    Friend WithEvents ArticleTarif As System.Windows.Forms.Label
    Friend WithEvents PrixArticleTarif As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtUtiliser As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
