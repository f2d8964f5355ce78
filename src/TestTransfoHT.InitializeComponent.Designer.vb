Partial Class TestTransfoHT
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestTransfoHT))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Combo1 = New System.Windows.Forms.ComboBox
        Me.Command4 = New System.Windows.Forms.Button
        Me.TesteLe = New System.Windows.Forms.ComboBox
        Me.ChemineeBT = New System.Windows.Forms.ComboBox
        Me.Niveau = New System.Windows.Forms.ComboBox
        Me.ChemineeHT = New System.Windows.Forms.ComboBox
        Me.Contaminants = New System.Windows.Forms.ComboBox
        Me.Huile = New System.Windows.Forms.ComboBox
        Me.BPC = New System.Windows.Forms.ComboBox
        Me.Peinture = New System.Windows.Forms.ComboBox
        Me.Nema = New System.Windows.Forms.ComboBox
        Me.Command3 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.Check3 = New System.Windows.Forms.CheckBox
        Me.Localisation = New System.Windows.Forms.TextBox
        Me.ContinuBT = New System.Windows.Forms.CheckBox
        Me.ContinuHT = New System.Windows.Forms.CheckBox
        Me.Arcs = New System.Windows.Forms.CheckBox
        Me.JointFut = New System.Windows.Forms.CheckBox
        Me.JointBT = New System.Windows.Forms.CheckBox
        Me.JointHT = New System.Windows.Forms.CheckBox
        Me.PresenceEau = New System.Windows.Forms.CheckBox
        Me.Designation = New System.Windows.Forms.TextBox
        Me.Numero = New System.Windows.Forms.ComboBox
        Me.Recu = New System.Windows.Forms.TextBox
        Me.Lot = New System.Windows.Forms.TextBox
        Me.Capacitee = New System.Windows.Forms.ComboBox
        Me.L2 = New System.Windows.Forms.ComboBox
        Me.L1 = New System.Windows.Forms.ComboBox
        Me.Primaire = New System.Windows.Forms.ComboBox
        Me.Modele = New System.Windows.Forms.TextBox
        Me.Serie = New System.Windows.Forms.TextBox
        Me.Command2 = New System.Windows.Forms.Button
        Me.Fabricant = New System.Windows.Forms.ComboBox
        Me.L2PC1 = New System.Windows.Forms.TextBox
        Me.L2R1 = New System.Windows.Forms.TextBox
        Me.L2D1 = New System.Windows.Forms.TextBox
        Me.L2PC2 = New System.Windows.Forms.TextBox
        Me.L2R2 = New System.Windows.Forms.TextBox
        Me.L2D2 = New System.Windows.Forms.TextBox
        Me.L2PC3 = New System.Windows.Forms.TextBox
        Me.L2R3 = New System.Windows.Forms.TextBox
        Me.L2D3 = New System.Windows.Forms.TextBox
        Me.L2PC4 = New System.Windows.Forms.TextBox
        Me.L2R4 = New System.Windows.Forms.TextBox
        Me.L2D4 = New System.Windows.Forms.TextBox
        Me.L2PC5 = New System.Windows.Forms.TextBox
        Me.L2R5 = New System.Windows.Forms.TextBox
        Me.L2D5 = New System.Windows.Forms.TextBox
        Me._Tap_9 = New System.Windows.Forms.Label
        Me._Tap_8 = New System.Windows.Forms.Label
        Me._Tap_7 = New System.Windows.Forms.Label
        Me._Tap_6 = New System.Windows.Forms.Label
        Me._Tap_5 = New System.Windows.Forms.Label
        Me.DTRL1 = New System.Windows.Forms.GroupBox
        Me.L1D5 = New System.Windows.Forms.TextBox
        Me.L1R5 = New System.Windows.Forms.TextBox
        Me.L1PC5 = New System.Windows.Forms.TextBox
        Me.L1D4 = New System.Windows.Forms.TextBox
        Me.L1R4 = New System.Windows.Forms.TextBox
        Me.L1PC4 = New System.Windows.Forms.TextBox
        Me.L1D3 = New System.Windows.Forms.TextBox
        Me.L1R3 = New System.Windows.Forms.TextBox
        Me.L1PC3 = New System.Windows.Forms.TextBox
        Me.L1D2 = New System.Windows.Forms.TextBox
        Me.L1R2 = New System.Windows.Forms.TextBox
        Me.L1PC2 = New System.Windows.Forms.TextBox
        Me.L1D1 = New System.Windows.Forms.TextBox
        Me.L1R1 = New System.Windows.Forms.TextBox
        Me.L1PC1 = New System.Windows.Forms.TextBox
        Me._Tap_4 = New System.Windows.Forms.Label
        Me._Tap_3 = New System.Windows.Forms.Label
        Me._Tap_2 = New System.Windows.Forms.Label
        Me._Tap_1 = New System.Windows.Forms.Label
        Me._Tap_0 = New System.Windows.Forms.Label
        Me._Label1_21 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me._Label1_20 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me._Label1_19 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me._Label1_18 = New System.Windows.Forms.Label
        Me._Label1_17 = New System.Windows.Forms.Label
        Me._Label1_16 = New System.Windows.Forms.Label
        Me._Label1_15 = New System.Windows.Forms.Label
        Me._Label1_14 = New System.Windows.Forms.Label
        Me._Label1_13 = New System.Windows.Forms.Label
        Me._Label1_10 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label1_11 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Label1_12 = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Tap = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Dim DTRL2 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox
        DTRL2.SuspendLayout()
        Me.DTRL1.SuspendLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Combo1
        '
        Me.Combo1.BackColor = System.Drawing.Color.White
        Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo1.ForeColor = System.Drawing.Color.Red
        Me.Combo1.Location = New System.Drawing.Point(352, 232)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo1.Size = New System.Drawing.Size(81, 22)
        Me.Combo1.TabIndex = 99
        Me.ToolTip1.SetToolTip(Me.Combo1, "Aussi indiqué sous enclosure")
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Image = CType(resources.GetObject("Command4.Image"), System.Drawing.Image)
        Me.Command4.Location = New System.Drawing.Point(752, 472)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(41, 45)
        Me.Command4.TabIndex = 86
        Me.Command4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Command4, "Sauvegarder et quitter")
        Me.Command4.UseVisualStyleBackColor = False
        '
        'TesteLe
        '
        Me.TesteLe.BackColor = System.Drawing.Color.White
        Me.TesteLe.Cursor = System.Windows.Forms.Cursors.Default
        Me.TesteLe.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TesteLe.ForeColor = System.Drawing.Color.Red
        Me.TesteLe.Location = New System.Drawing.Point(288, 72)
        Me.TesteLe.Name = "TesteLe"
        Me.TesteLe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TesteLe.Size = New System.Drawing.Size(153, 22)
        Me.TesteLe.TabIndex = 85
        Me.ToolTip1.SetToolTip(Me.TesteLe, "Aussi indiqué sous enclosure")
        '
        'ChemineeBT
        '
        Me.ChemineeBT.BackColor = System.Drawing.Color.White
        Me.ChemineeBT.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChemineeBT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChemineeBT.ForeColor = System.Drawing.Color.Red
        Me.ChemineeBT.Location = New System.Drawing.Point(120, 296)
        Me.ChemineeBT.Name = "ChemineeBT"
        Me.ChemineeBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChemineeBT.Size = New System.Drawing.Size(57, 22)
        Me.ChemineeBT.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.ChemineeBT, "Aussi indiqué sous enclosure")
        '
        'Niveau
        '
        Me.Niveau.BackColor = System.Drawing.Color.White
        Me.Niveau.Cursor = System.Windows.Forms.Cursors.Default
        Me.Niveau.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Niveau.ForeColor = System.Drawing.Color.Red
        Me.Niveau.Location = New System.Drawing.Point(120, 248)
        Me.Niveau.Name = "Niveau"
        Me.Niveau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Niveau.Size = New System.Drawing.Size(57, 22)
        Me.Niveau.TabIndex = 79
        Me.Niveau.Text = "10"
        Me.ToolTip1.SetToolTip(Me.Niveau, "10 représente le niveau d'huile optimal")
        '
        'ChemineeHT
        '
        Me.ChemineeHT.BackColor = System.Drawing.Color.White
        Me.ChemineeHT.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChemineeHT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChemineeHT.ForeColor = System.Drawing.Color.Red
        Me.ChemineeHT.Location = New System.Drawing.Point(120, 272)
        Me.ChemineeHT.Name = "ChemineeHT"
        Me.ChemineeHT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChemineeHT.Size = New System.Drawing.Size(57, 22)
        Me.ChemineeHT.TabIndex = 78
        Me.ToolTip1.SetToolTip(Me.ChemineeHT, "Aussi indiqué sous enclosure")
        '
        'Contaminants
        '
        Me.Contaminants.BackColor = System.Drawing.Color.White
        Me.Contaminants.Cursor = System.Windows.Forms.Cursors.Default
        Me.Contaminants.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contaminants.ForeColor = System.Drawing.Color.Red
        Me.Contaminants.Location = New System.Drawing.Point(120, 224)
        Me.Contaminants.Name = "Contaminants"
        Me.Contaminants.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Contaminants.Size = New System.Drawing.Size(57, 22)
        Me.Contaminants.TabIndex = 76
        Me.Contaminants.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Contaminants, "Aussi indiqué sous enclosure")
        '
        'Huile
        '
        Me.Huile.BackColor = System.Drawing.Color.White
        Me.Huile.Cursor = System.Windows.Forms.Cursors.Default
        Me.Huile.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Huile.ForeColor = System.Drawing.Color.Red
        Me.Huile.Location = New System.Drawing.Point(120, 200)
        Me.Huile.Name = "Huile"
        Me.Huile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Huile.Size = New System.Drawing.Size(57, 22)
        Me.Huile.TabIndex = 74
        Me.Huile.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Huile, "Aussi indiqué sous enclosure")
        '
        'BPC
        '
        Me.BPC.BackColor = System.Drawing.Color.White
        Me.BPC.Cursor = System.Windows.Forms.Cursors.Default
        Me.BPC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BPC.ForeColor = System.Drawing.Color.Red
        Me.BPC.Location = New System.Drawing.Point(120, 344)
        Me.BPC.Name = "BPC"
        Me.BPC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BPC.Size = New System.Drawing.Size(57, 22)
        Me.BPC.TabIndex = 72
        Me.BPC.Text = "0"
        Me.ToolTip1.SetToolTip(Me.BPC, "Aussi indiqué sous enclosure")
        '
        'Peinture
        '
        Me.Peinture.BackColor = System.Drawing.Color.White
        Me.Peinture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Peinture.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Peinture.ForeColor = System.Drawing.Color.Red
        Me.Peinture.Location = New System.Drawing.Point(120, 320)
        Me.Peinture.Name = "Peinture"
        Me.Peinture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Peinture.Size = New System.Drawing.Size(57, 22)
        Me.Peinture.TabIndex = 70
        Me.Peinture.Text = "1"
        Me.ToolTip1.SetToolTip(Me.Peinture, "Aussi indiqué sous enclosure")
        '
        'Nema
        '
        Me.Nema.BackColor = System.Drawing.Color.White
        Me.Nema.Cursor = System.Windows.Forms.Cursors.Default
        Me.Nema.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nema.ForeColor = System.Drawing.Color.Red
        Me.Nema.Location = New System.Drawing.Point(440, 48)
        Me.Nema.Name = "Nema"
        Me.Nema.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Nema.Size = New System.Drawing.Size(41, 22)
        Me.Nema.Sorted = True
        Me.Nema.TabIndex = 44
        Me.ToolTip1.SetToolTip(Me.Nema, "Aussi indiqué sous enclosure")
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(212, 136)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(21, 21)
        Me.Command3.TabIndex = 43
        Me.Command3.Text = "+"
        Me.ToolTip1.SetToolTip(Me.Command3, "Ajoute le Fabricant à la liste ")
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Image = CType(resources.GetObject("Command1.Image"), System.Drawing.Image)
        Me.Command1.Location = New System.Drawing.Point(704, 472)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(41, 45)
        Me.Command1.TabIndex = 0
        Me.Command1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Command1, "Sauvegarder et mettre a jour")
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Check3
        '
        Me.Check3.AutoSize = True
        Me.Check3.BackColor = System.Drawing.Color.Transparent
        Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Check3.Location = New System.Drawing.Point(184, 344)
        Me.Check3.Name = "Check3"
        Me.Check3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3.Size = New System.Drawing.Size(158, 18)
        Me.Check3.TabIndex = 101
        Me.Check3.Text = "Selecteur de tension HT"
        Me.Check3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Check3.UseVisualStyleBackColor = False
        '
        'Localisation
        '
        Me.Localisation.AcceptsReturn = True
        Me.Localisation.BackColor = System.Drawing.Color.White
        Me.Localisation.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Localisation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Localisation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Localisation.Location = New System.Drawing.Point(256, 200)
        Me.Localisation.MaxLength = 0
        Me.Localisation.Name = "Localisation"
        Me.Localisation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Localisation.Size = New System.Drawing.Size(145, 19)
        Me.Localisation.TabIndex = 96
        Me.Localisation.Text = "Test.P1.1"
        '
        'ContinuBT
        '
        Me.ContinuBT.AutoSize = True
        Me.ContinuBT.BackColor = System.Drawing.Color.Transparent
        Me.ContinuBT.Cursor = System.Windows.Forms.Cursors.Default
        Me.ContinuBT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContinuBT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ContinuBT.Location = New System.Drawing.Point(184, 328)
        Me.ContinuBT.Name = "ContinuBT"
        Me.ContinuBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ContinuBT.Size = New System.Drawing.Size(155, 18)
        Me.ContinuBT.TabIndex = 93
        Me.ContinuBT.Text = "Continuitee secondaire"
        Me.ContinuBT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ContinuBT.UseVisualStyleBackColor = False
        '
        'ContinuHT
        '
        Me.ContinuHT.AutoSize = True
        Me.ContinuHT.BackColor = System.Drawing.Color.Transparent
        Me.ContinuHT.Cursor = System.Windows.Forms.Cursors.Default
        Me.ContinuHT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContinuHT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ContinuHT.Location = New System.Drawing.Point(184, 312)
        Me.ContinuHT.Name = "ContinuHT"
        Me.ContinuHT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ContinuHT.Size = New System.Drawing.Size(140, 18)
        Me.ContinuHT.TabIndex = 92
        Me.ContinuHT.Text = "Continuitee primaire"
        Me.ContinuHT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ContinuHT.UseVisualStyleBackColor = False
        '
        'Arcs
        '
        Me.Arcs.AutoSize = True
        Me.Arcs.BackColor = System.Drawing.Color.Transparent
        Me.Arcs.Cursor = System.Windows.Forms.Cursors.Default
        Me.Arcs.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Arcs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Arcs.Location = New System.Drawing.Point(184, 296)
        Me.Arcs.Name = "Arcs"
        Me.Arcs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Arcs.Size = New System.Drawing.Size(93, 18)
        Me.Arcs.TabIndex = 91
        Me.Arcs.Text = "Traces d'arc"
        Me.Arcs.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Arcs.UseVisualStyleBackColor = False
        '
        'JointFut
        '
        Me.JointFut.AutoSize = True
        Me.JointFut.BackColor = System.Drawing.Color.Transparent
        Me.JointFut.Cursor = System.Windows.Forms.Cursors.Default
        Me.JointFut.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JointFut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JointFut.Location = New System.Drawing.Point(184, 280)
        Me.JointFut.Name = "JointFut"
        Me.JointFut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JointFut.Size = New System.Drawing.Size(71, 18)
        Me.JointFut.TabIndex = 90
        Me.JointFut.Text = "Joint fut"
        Me.JointFut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.JointFut.UseVisualStyleBackColor = False
        '
        'JointBT
        '
        Me.JointBT.AutoSize = True
        Me.JointBT.BackColor = System.Drawing.Color.Transparent
        Me.JointBT.Cursor = System.Windows.Forms.Cursors.Default
        Me.JointBT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JointBT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JointBT.Location = New System.Drawing.Point(184, 264)
        Me.JointBT.Name = "JointBT"
        Me.JointBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JointBT.Size = New System.Drawing.Size(118, 18)
        Me.JointBT.TabIndex = 89
        Me.JointBT.Text = "Joint secondaire"
        Me.JointBT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.JointBT.UseVisualStyleBackColor = False
        '
        'JointHT
        '
        Me.JointHT.AutoSize = True
        Me.JointHT.BackColor = System.Drawing.Color.Transparent
        Me.JointHT.Cursor = System.Windows.Forms.Cursors.Default
        Me.JointHT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JointHT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JointHT.Location = New System.Drawing.Point(184, 248)
        Me.JointHT.Name = "JointHT"
        Me.JointHT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JointHT.Size = New System.Drawing.Size(103, 18)
        Me.JointHT.TabIndex = 88
        Me.JointHT.Text = "Joint primaire"
        Me.JointHT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.JointHT.UseVisualStyleBackColor = False
        '
        'PresenceEau
        '
        Me.PresenceEau.AutoSize = True
        Me.PresenceEau.BackColor = System.Drawing.Color.Transparent
        Me.PresenceEau.Cursor = System.Windows.Forms.Cursors.Default
        Me.PresenceEau.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PresenceEau.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PresenceEau.Location = New System.Drawing.Point(184, 232)
        Me.PresenceEau.Name = "PresenceEau"
        Me.PresenceEau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PresenceEau.Size = New System.Drawing.Size(112, 18)
        Me.PresenceEau.TabIndex = 87
        Me.PresenceEau.Text = "Présence d'eau"
        Me.PresenceEau.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PresenceEau.UseVisualStyleBackColor = False
        '
        'Designation
        '
        Me.Designation.AcceptsReturn = True
        Me.Designation.BackColor = System.Drawing.Color.White
        Me.Designation.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Designation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Designation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Designation.Location = New System.Drawing.Point(104, 48)
        Me.Designation.MaxLength = 0
        Me.Designation.Name = "Designation"
        Me.Designation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Designation.Size = New System.Drawing.Size(289, 19)
        Me.Designation.TabIndex = 64
        '
        'Numero
        '
        Me.Numero.BackColor = System.Drawing.Color.White
        Me.Numero.Cursor = System.Windows.Forms.Cursors.Default
        Me.Numero.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numero.ForeColor = System.Drawing.Color.Blue
        Me.Numero.Location = New System.Drawing.Point(144, 72)
        Me.Numero.Name = "Numero"
        Me.Numero.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Numero.Size = New System.Drawing.Size(73, 22)
        Me.Numero.TabIndex = 63
        Me.Numero.Text = "1"
        '
        'Recu
        '
        Me.Recu.AcceptsReturn = True
        Me.Recu.BackColor = System.Drawing.Color.White
        Me.Recu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Recu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Recu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Recu.Location = New System.Drawing.Point(88, 116)
        Me.Recu.MaxLength = 0
        Me.Recu.Name = "Recu"
        Me.Recu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Recu.Size = New System.Drawing.Size(145, 19)
        Me.Recu.TabIndex = 62
        '
        'Lot
        '
        Me.Lot.AcceptsReturn = True
        Me.Lot.BackColor = System.Drawing.Color.White
        Me.Lot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Lot.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lot.Location = New System.Drawing.Point(88, 96)
        Me.Lot.MaxLength = 0
        Me.Lot.Name = "Lot"
        Me.Lot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lot.Size = New System.Drawing.Size(145, 19)
        Me.Lot.TabIndex = 61
        '
        'Capacitee
        '
        Me.Capacitee.BackColor = System.Drawing.Color.White
        Me.Capacitee.Cursor = System.Windows.Forms.Cursors.Default
        Me.Capacitee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Capacitee.ForeColor = System.Drawing.Color.Blue
        Me.Capacitee.Location = New System.Drawing.Point(328, 172)
        Me.Capacitee.Name = "Capacitee"
        Me.Capacitee.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Capacitee.Size = New System.Drawing.Size(73, 22)
        Me.Capacitee.TabIndex = 52
        Me.Capacitee.Text = "0"
        '
        'L2
        '
        Me.L2.BackColor = System.Drawing.Color.White
        Me.L2.Cursor = System.Windows.Forms.Cursors.Default
        Me.L2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.ForeColor = System.Drawing.Color.Blue
        Me.L2.Location = New System.Drawing.Point(328, 148)
        Me.L2.Name = "L2"
        Me.L2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2.Size = New System.Drawing.Size(73, 22)
        Me.L2.TabIndex = 51
        Me.L2.Text = "240"
        '
        'L1
        '
        Me.L1.BackColor = System.Drawing.Color.White
        Me.L1.Cursor = System.Windows.Forms.Cursors.Default
        Me.L1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Blue
        Me.L1.Location = New System.Drawing.Point(328, 124)
        Me.L1.Name = "L1"
        Me.L1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1.Size = New System.Drawing.Size(73, 22)
        Me.L1.TabIndex = 50
        Me.L1.Text = "120"
        '
        'Primaire
        '
        Me.Primaire.BackColor = System.Drawing.Color.White
        Me.Primaire.Cursor = System.Windows.Forms.Cursors.Default
        Me.Primaire.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primaire.ForeColor = System.Drawing.Color.Blue
        Me.Primaire.Location = New System.Drawing.Point(328, 100)
        Me.Primaire.Name = "Primaire"
        Me.Primaire.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Primaire.Size = New System.Drawing.Size(73, 22)
        Me.Primaire.TabIndex = 49
        Me.Primaire.Text = "14400"
        '
        'Modele
        '
        Me.Modele.AcceptsReturn = True
        Me.Modele.BackColor = System.Drawing.Color.White
        Me.Modele.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Modele.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Modele.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Modele.Location = New System.Drawing.Point(88, 180)
        Me.Modele.MaxLength = 0
        Me.Modele.Name = "Modele"
        Me.Modele.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Modele.Size = New System.Drawing.Size(145, 19)
        Me.Modele.TabIndex = 48
        '
        'Serie
        '
        Me.Serie.AcceptsReturn = True
        Me.Serie.BackColor = System.Drawing.Color.White
        Me.Serie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Serie.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serie.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Serie.Location = New System.Drawing.Point(88, 160)
        Me.Serie.MaxLength = 0
        Me.Serie.Name = "Serie"
        Me.Serie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Serie.Size = New System.Drawing.Size(145, 19)
        Me.Serie.TabIndex = 47
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.Color.White
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(608, 472)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(89, 45)
        Me.Command2.TabIndex = 46
        Me.Command2.Text = "Calcul DTR"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Fabricant
        '
        Me.Fabricant.BackColor = System.Drawing.Color.White
        Me.Fabricant.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fabricant.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fabricant.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Fabricant.Location = New System.Drawing.Point(88, 136)
        Me.Fabricant.Name = "Fabricant"
        Me.Fabricant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fabricant.Size = New System.Drawing.Size(121, 22)
        Me.Fabricant.Sorted = True
        Me.Fabricant.TabIndex = 45
        '
        'DTRL2
        '
        DTRL2.BackColor = System.Drawing.Color.Transparent
        DTRL2.Controls.Add(Me.L2PC1)
        DTRL2.Controls.Add(Me.L2R1)
        DTRL2.Controls.Add(Me.L2D1)
        DTRL2.Controls.Add(Me.L2PC2)
        DTRL2.Controls.Add(Me.L2R2)
        DTRL2.Controls.Add(Me.L2D2)
        DTRL2.Controls.Add(Me.L2PC3)
        DTRL2.Controls.Add(Me.L2R3)
        DTRL2.Controls.Add(Me.L2D3)
        DTRL2.Controls.Add(Me.L2PC4)
        DTRL2.Controls.Add(Me.L2R4)
        DTRL2.Controls.Add(Me.L2D4)
        DTRL2.Controls.Add(Me.L2PC5)
        DTRL2.Controls.Add(Me.L2R5)
        DTRL2.Controls.Add(Me.L2D5)
        DTRL2.Controls.Add(Me._Tap_9)
        DTRL2.Controls.Add(Me._Tap_8)
        DTRL2.Controls.Add(Me._Tap_7)
        DTRL2.Controls.Add(Me._Tap_6)
        DTRL2.Controls.Add(Me._Tap_5)
        DTRL2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DTRL2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DTRL2.Location = New System.Drawing.Point(520, 200)
        DTRL2.Name = "DTRL2"
        DTRL2.RightToLeft = System.Windows.Forms.RightToLeft.No
        DTRL2.Size = New System.Drawing.Size(265, 153)
        DTRL2.TabIndex = 22
        DTRL2.TabStop = False
        DTRL2.Text = "L2"
        '
        'L2PC1
        '
        Me.L2PC1.AcceptsReturn = True
        Me.L2PC1.BackColor = System.Drawing.Color.White
        Me.L2PC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2PC1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2PC1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2PC1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2PC1.Location = New System.Drawing.Point(40, 24)
        Me.L2PC1.MaxLength = 0
        Me.L2PC1.Name = "L2PC1"
        Me.L2PC1.ReadOnly = True
        Me.L2PC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2PC1.Size = New System.Drawing.Size(73, 19)
        Me.L2PC1.TabIndex = 37
        '
        'L2R1
        '
        Me.L2R1.AcceptsReturn = True
        Me.L2R1.BackColor = System.Drawing.Color.White
        Me.L2R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2R1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2R1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2R1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2R1.Location = New System.Drawing.Point(120, 24)
        Me.L2R1.MaxLength = 0
        Me.L2R1.Name = "L2R1"
        Me.L2R1.ReadOnly = True
        Me.L2R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2R1.Size = New System.Drawing.Size(57, 19)
        Me.L2R1.TabIndex = 36
        '
        'L2D1
        '
        Me.L2D1.AcceptsReturn = True
        Me.L2D1.BackColor = System.Drawing.Color.White
        Me.L2D1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2D1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2D1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2D1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2D1.Location = New System.Drawing.Point(184, 24)
        Me.L2D1.MaxLength = 0
        Me.L2D1.Name = "L2D1"
        Me.L2D1.ReadOnly = True
        Me.L2D1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2D1.Size = New System.Drawing.Size(65, 19)
        Me.L2D1.TabIndex = 35
        '
        'L2PC2
        '
        Me.L2PC2.AcceptsReturn = True
        Me.L2PC2.BackColor = System.Drawing.Color.White
        Me.L2PC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2PC2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2PC2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2PC2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2PC2.Location = New System.Drawing.Point(40, 48)
        Me.L2PC2.MaxLength = 0
        Me.L2PC2.Name = "L2PC2"
        Me.L2PC2.ReadOnly = True
        Me.L2PC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2PC2.Size = New System.Drawing.Size(73, 19)
        Me.L2PC2.TabIndex = 34
        '
        'L2R2
        '
        Me.L2R2.AcceptsReturn = True
        Me.L2R2.BackColor = System.Drawing.Color.White
        Me.L2R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2R2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2R2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2R2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2R2.Location = New System.Drawing.Point(120, 48)
        Me.L2R2.MaxLength = 0
        Me.L2R2.Name = "L2R2"
        Me.L2R2.ReadOnly = True
        Me.L2R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2R2.Size = New System.Drawing.Size(57, 19)
        Me.L2R2.TabIndex = 33
        '
        'L2D2
        '
        Me.L2D2.AcceptsReturn = True
        Me.L2D2.BackColor = System.Drawing.Color.White
        Me.L2D2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2D2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2D2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2D2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2D2.Location = New System.Drawing.Point(184, 48)
        Me.L2D2.MaxLength = 0
        Me.L2D2.Name = "L2D2"
        Me.L2D2.ReadOnly = True
        Me.L2D2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2D2.Size = New System.Drawing.Size(65, 19)
        Me.L2D2.TabIndex = 32
        '
        'L2PC3
        '
        Me.L2PC3.AcceptsReturn = True
        Me.L2PC3.BackColor = System.Drawing.Color.White
        Me.L2PC3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2PC3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2PC3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2PC3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2PC3.Location = New System.Drawing.Point(40, 72)
        Me.L2PC3.MaxLength = 0
        Me.L2PC3.Name = "L2PC3"
        Me.L2PC3.ReadOnly = True
        Me.L2PC3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2PC3.Size = New System.Drawing.Size(73, 19)
        Me.L2PC3.TabIndex = 31
        '
        'L2R3
        '
        Me.L2R3.AcceptsReturn = True
        Me.L2R3.BackColor = System.Drawing.Color.White
        Me.L2R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2R3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2R3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2R3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2R3.Location = New System.Drawing.Point(120, 72)
        Me.L2R3.MaxLength = 0
        Me.L2R3.Name = "L2R3"
        Me.L2R3.ReadOnly = True
        Me.L2R3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2R3.Size = New System.Drawing.Size(57, 19)
        Me.L2R3.TabIndex = 30
        '
        'L2D3
        '
        Me.L2D3.AcceptsReturn = True
        Me.L2D3.BackColor = System.Drawing.Color.White
        Me.L2D3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2D3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2D3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2D3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2D3.Location = New System.Drawing.Point(184, 72)
        Me.L2D3.MaxLength = 0
        Me.L2D3.Name = "L2D3"
        Me.L2D3.ReadOnly = True
        Me.L2D3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2D3.Size = New System.Drawing.Size(65, 19)
        Me.L2D3.TabIndex = 29
        '
        'L2PC4
        '
        Me.L2PC4.AcceptsReturn = True
        Me.L2PC4.BackColor = System.Drawing.Color.White
        Me.L2PC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2PC4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2PC4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2PC4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2PC4.Location = New System.Drawing.Point(40, 96)
        Me.L2PC4.MaxLength = 0
        Me.L2PC4.Name = "L2PC4"
        Me.L2PC4.ReadOnly = True
        Me.L2PC4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2PC4.Size = New System.Drawing.Size(73, 19)
        Me.L2PC4.TabIndex = 28
        '
        'L2R4
        '
        Me.L2R4.AcceptsReturn = True
        Me.L2R4.BackColor = System.Drawing.Color.White
        Me.L2R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2R4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2R4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2R4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2R4.Location = New System.Drawing.Point(120, 96)
        Me.L2R4.MaxLength = 0
        Me.L2R4.Name = "L2R4"
        Me.L2R4.ReadOnly = True
        Me.L2R4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2R4.Size = New System.Drawing.Size(57, 19)
        Me.L2R4.TabIndex = 27
        '
        'L2D4
        '
        Me.L2D4.AcceptsReturn = True
        Me.L2D4.BackColor = System.Drawing.Color.White
        Me.L2D4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2D4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2D4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2D4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2D4.Location = New System.Drawing.Point(184, 96)
        Me.L2D4.MaxLength = 0
        Me.L2D4.Name = "L2D4"
        Me.L2D4.ReadOnly = True
        Me.L2D4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2D4.Size = New System.Drawing.Size(65, 19)
        Me.L2D4.TabIndex = 26
        '
        'L2PC5
        '
        Me.L2PC5.AcceptsReturn = True
        Me.L2PC5.BackColor = System.Drawing.Color.White
        Me.L2PC5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2PC5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2PC5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2PC5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2PC5.Location = New System.Drawing.Point(40, 120)
        Me.L2PC5.MaxLength = 0
        Me.L2PC5.Name = "L2PC5"
        Me.L2PC5.ReadOnly = True
        Me.L2PC5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2PC5.Size = New System.Drawing.Size(73, 19)
        Me.L2PC5.TabIndex = 25
        '
        'L2R5
        '
        Me.L2R5.AcceptsReturn = True
        Me.L2R5.BackColor = System.Drawing.Color.White
        Me.L2R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2R5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2R5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2R5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2R5.Location = New System.Drawing.Point(120, 120)
        Me.L2R5.MaxLength = 0
        Me.L2R5.Name = "L2R5"
        Me.L2R5.ReadOnly = True
        Me.L2R5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2R5.Size = New System.Drawing.Size(57, 19)
        Me.L2R5.TabIndex = 24
        '
        'L2D5
        '
        Me.L2D5.AcceptsReturn = True
        Me.L2D5.BackColor = System.Drawing.Color.White
        Me.L2D5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2D5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L2D5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2D5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2D5.Location = New System.Drawing.Point(184, 120)
        Me.L2D5.MaxLength = 0
        Me.L2D5.Name = "L2D5"
        Me.L2D5.ReadOnly = True
        Me.L2D5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L2D5.Size = New System.Drawing.Size(65, 19)
        Me.L2D5.TabIndex = 23
        '
        '_Tap_9
        '
        Me._Tap_9.AutoSize = True
        Me._Tap_9.BackColor = System.Drawing.Color.Transparent
        Me._Tap_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tap_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tap_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tap.SetIndex(Me._Tap_9, CType(9, Short))
        Me._Tap_9.Location = New System.Drawing.Point(8, 28)
        Me._Tap_9.Name = "_Tap_9"
        Me._Tap_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tap_9.Size = New System.Drawing.Size(24, 14)
        Me._Tap_9.TabIndex = 42
        Me._Tap_9.Text = "A/1"
        '
        '_Tap_8
        '
        Me._Tap_8.AutoSize = True
        Me._Tap_8.BackColor = System.Drawing.Color.Transparent
        Me._Tap_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tap_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tap_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tap.SetIndex(Me._Tap_8, CType(8, Short))
        Me._Tap_8.Location = New System.Drawing.Point(8, 52)
        Me._Tap_8.Name = "_Tap_8"
        Me._Tap_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tap_8.Size = New System.Drawing.Size(23, 14)
        Me._Tap_8.TabIndex = 41
        Me._Tap_8.Text = "B/2"
        '
        '_Tap_7
        '
        Me._Tap_7.AutoSize = True
        Me._Tap_7.BackColor = System.Drawing.Color.Transparent
        Me._Tap_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tap_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tap_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tap.SetIndex(Me._Tap_7, CType(7, Short))
        Me._Tap_7.Location = New System.Drawing.Point(8, 76)
        Me._Tap_7.Name = "_Tap_7"
        Me._Tap_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tap_7.Size = New System.Drawing.Size(24, 14)
        Me._Tap_7.TabIndex = 40
        Me._Tap_7.Text = "C/3"
        '
        '_Tap_6
        '
        Me._Tap_6.AutoSize = True
        Me._Tap_6.BackColor = System.Drawing.Color.Transparent
        Me._Tap_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tap_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tap_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tap.SetIndex(Me._Tap_6, CType(6, Short))
        Me._Tap_6.Location = New System.Drawing.Point(8, 100)
        Me._Tap_6.Name = "_Tap_6"
        Me._Tap_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tap_6.Size = New System.Drawing.Size(23, 14)
        Me._Tap_6.TabIndex = 39
        Me._Tap_6.Text = "D/4"
        '
        '_Tap_5
        '
        Me._Tap_5.AutoSize = True
        Me._Tap_5.BackColor = System.Drawing.Color.Transparent
        Me._Tap_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tap_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tap_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tap.SetIndex(Me._Tap_5, CType(5, Short))
        Me._Tap_5.Location = New System.Drawing.Point(8, 124)
        Me._Tap_5.Name = "_Tap_5"
        Me._Tap_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tap_5.Size = New System.Drawing.Size(22, 14)
        Me._Tap_5.TabIndex = 38
        Me._Tap_5.Text = "E/5"
        '
        'DTRL1
        '
        Me.DTRL1.BackColor = System.Drawing.Color.Transparent
        Me.DTRL1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DTRL1.Controls.Add(Me.L1D5)
        Me.DTRL1.Controls.Add(Me.L1R5)
        Me.DTRL1.Controls.Add(Me.L1PC5)
        Me.DTRL1.Controls.Add(Me.L1D4)
        Me.DTRL1.Controls.Add(Me.L1R4)
        Me.DTRL1.Controls.Add(Me.L1PC4)
        Me.DTRL1.Controls.Add(Me.L1D3)
        Me.DTRL1.Controls.Add(Me.L1R3)
        Me.DTRL1.Controls.Add(Me.L1PC3)
        Me.DTRL1.Controls.Add(Me.L1D2)
        Me.DTRL1.Controls.Add(Me.L1R2)
        Me.DTRL1.Controls.Add(Me.L1PC2)
        Me.DTRL1.Controls.Add(Me.L1D1)
        Me.DTRL1.Controls.Add(Me.L1R1)
        Me.DTRL1.Controls.Add(Me.L1PC1)
        Me.DTRL1.Controls.Add(Me._Tap_4)
        Me.DTRL1.Controls.Add(Me._Tap_3)
        Me.DTRL1.Controls.Add(Me._Tap_2)
        Me.DTRL1.Controls.Add(Me._Tap_1)
        Me.DTRL1.Controls.Add(Me._Tap_0)
        Me.DTRL1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTRL1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DTRL1.Location = New System.Drawing.Point(520, 40)
        Me.DTRL1.Name = "DTRL1"
        Me.DTRL1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTRL1.Size = New System.Drawing.Size(265, 153)
        Me.DTRL1.TabIndex = 1
        Me.DTRL1.TabStop = False
        Me.DTRL1.Text = "L1"
        '
        'L1D5
        '
        Me.L1D5.AcceptsReturn = True
        Me.L1D5.BackColor = System.Drawing.Color.White
        Me.L1D5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1D5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1D5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1D5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1D5.Location = New System.Drawing.Point(184, 120)
        Me.L1D5.MaxLength = 0
        Me.L1D5.Name = "L1D5"
        Me.L1D5.ReadOnly = True
        Me.L1D5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1D5.Size = New System.Drawing.Size(65, 19)
        Me.L1D5.TabIndex = 21
        '
        'L1R5
        '
        Me.L1R5.AcceptsReturn = True
        Me.L1R5.BackColor = System.Drawing.Color.White
        Me.L1R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1R5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1R5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1R5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1R5.Location = New System.Drawing.Point(120, 120)
        Me.L1R5.MaxLength = 0
        Me.L1R5.Name = "L1R5"
        Me.L1R5.ReadOnly = True
        Me.L1R5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1R5.Size = New System.Drawing.Size(57, 19)
        Me.L1R5.TabIndex = 20
        '
        'L1PC5
        '
        Me.L1PC5.AcceptsReturn = True
        Me.L1PC5.BackColor = System.Drawing.Color.White
        Me.L1PC5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1PC5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1PC5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1PC5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1PC5.Location = New System.Drawing.Point(40, 120)
        Me.L1PC5.MaxLength = 0
        Me.L1PC5.Name = "L1PC5"
        Me.L1PC5.ReadOnly = True
        Me.L1PC5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1PC5.Size = New System.Drawing.Size(73, 19)
        Me.L1PC5.TabIndex = 19
        '
        'L1D4
        '
        Me.L1D4.AcceptsReturn = True
        Me.L1D4.BackColor = System.Drawing.Color.White
        Me.L1D4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1D4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1D4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1D4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1D4.Location = New System.Drawing.Point(184, 96)
        Me.L1D4.MaxLength = 0
        Me.L1D4.Name = "L1D4"
        Me.L1D4.ReadOnly = True
        Me.L1D4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1D4.Size = New System.Drawing.Size(65, 19)
        Me.L1D4.TabIndex = 17
        '
        'L1R4
        '
        Me.L1R4.AcceptsReturn = True
        Me.L1R4.BackColor = System.Drawing.Color.White
        Me.L1R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1R4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1R4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1R4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1R4.Location = New System.Drawing.Point(120, 96)
        Me.L1R4.MaxLength = 0
        Me.L1R4.Name = "L1R4"
        Me.L1R4.ReadOnly = True
        Me.L1R4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1R4.Size = New System.Drawing.Size(57, 19)
        Me.L1R4.TabIndex = 16
        '
        'L1PC4
        '
        Me.L1PC4.AcceptsReturn = True
        Me.L1PC4.BackColor = System.Drawing.Color.White
        Me.L1PC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1PC4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1PC4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1PC4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1PC4.Location = New System.Drawing.Point(40, 96)
        Me.L1PC4.MaxLength = 0
        Me.L1PC4.Name = "L1PC4"
        Me.L1PC4.ReadOnly = True
        Me.L1PC4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1PC4.Size = New System.Drawing.Size(73, 19)
        Me.L1PC4.TabIndex = 15
        '
        'L1D3
        '
        Me.L1D3.AcceptsReturn = True
        Me.L1D3.BackColor = System.Drawing.Color.White
        Me.L1D3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1D3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1D3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1D3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1D3.Location = New System.Drawing.Point(184, 72)
        Me.L1D3.MaxLength = 0
        Me.L1D3.Name = "L1D3"
        Me.L1D3.ReadOnly = True
        Me.L1D3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1D3.Size = New System.Drawing.Size(65, 19)
        Me.L1D3.TabIndex = 13
        '
        'L1R3
        '
        Me.L1R3.AcceptsReturn = True
        Me.L1R3.BackColor = System.Drawing.Color.White
        Me.L1R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1R3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1R3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1R3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1R3.Location = New System.Drawing.Point(120, 72)
        Me.L1R3.MaxLength = 0
        Me.L1R3.Name = "L1R3"
        Me.L1R3.ReadOnly = True
        Me.L1R3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1R3.Size = New System.Drawing.Size(57, 19)
        Me.L1R3.TabIndex = 12
        '
        'L1PC3
        '
        Me.L1PC3.AcceptsReturn = True
        Me.L1PC3.BackColor = System.Drawing.Color.White
        Me.L1PC3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1PC3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1PC3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1PC3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1PC3.Location = New System.Drawing.Point(40, 72)
        Me.L1PC3.MaxLength = 0
        Me.L1PC3.Name = "L1PC3"
        Me.L1PC3.ReadOnly = True
        Me.L1PC3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1PC3.Size = New System.Drawing.Size(73, 19)
        Me.L1PC3.TabIndex = 11
        '
        'L1D2
        '
        Me.L1D2.AcceptsReturn = True
        Me.L1D2.BackColor = System.Drawing.Color.White
        Me.L1D2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1D2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1D2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1D2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1D2.Location = New System.Drawing.Point(184, 48)
        Me.L1D2.MaxLength = 0
        Me.L1D2.Name = "L1D2"
        Me.L1D2.ReadOnly = True
        Me.L1D2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1D2.Size = New System.Drawing.Size(65, 19)
        Me.L1D2.TabIndex = 9
        '
        'L1R2
        '
        Me.L1R2.AcceptsReturn = True
        Me.L1R2.BackColor = System.Drawing.Color.White
        Me.L1R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1R2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1R2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1R2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1R2.Location = New System.Drawing.Point(120, 48)
        Me.L1R2.MaxLength = 0
        Me.L1R2.Name = "L1R2"
        Me.L1R2.ReadOnly = True
        Me.L1R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1R2.Size = New System.Drawing.Size(57, 19)
        Me.L1R2.TabIndex = 8
        '
        'L1PC2
        '
        Me.L1PC2.AcceptsReturn = True
        Me.L1PC2.BackColor = System.Drawing.Color.White
        Me.L1PC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1PC2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1PC2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1PC2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1PC2.Location = New System.Drawing.Point(40, 48)
        Me.L1PC2.MaxLength = 0
        Me.L1PC2.Name = "L1PC2"
        Me.L1PC2.ReadOnly = True
        Me.L1PC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1PC2.Size = New System.Drawing.Size(73, 19)
        Me.L1PC2.TabIndex = 7
        '
        'L1D1
        '
        Me.L1D1.AcceptsReturn = True
        Me.L1D1.BackColor = System.Drawing.Color.White
        Me.L1D1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1D1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1D1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1D1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1D1.Location = New System.Drawing.Point(184, 24)
        Me.L1D1.MaxLength = 0
        Me.L1D1.Name = "L1D1"
        Me.L1D1.ReadOnly = True
        Me.L1D1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1D1.Size = New System.Drawing.Size(65, 19)
        Me.L1D1.TabIndex = 5
        '
        'L1R1
        '
        Me.L1R1.AcceptsReturn = True
        Me.L1R1.BackColor = System.Drawing.Color.White
        Me.L1R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1R1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1R1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1R1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1R1.Location = New System.Drawing.Point(120, 24)
        Me.L1R1.MaxLength = 0
        Me.L1R1.Name = "L1R1"
        Me.L1R1.ReadOnly = True
        Me.L1R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1R1.Size = New System.Drawing.Size(57, 19)
        Me.L1R1.TabIndex = 4
        '
        'L1PC1
        '
        Me.L1PC1.AcceptsReturn = True
        Me.L1PC1.BackColor = System.Drawing.Color.White
        Me.L1PC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1PC1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L1PC1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1PC1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1PC1.Location = New System.Drawing.Point(40, 24)
        Me.L1PC1.MaxLength = 0
        Me.L1PC1.Name = "L1PC1"
        Me.L1PC1.ReadOnly = True
        Me.L1PC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L1PC1.Size = New System.Drawing.Size(73, 19)
        Me.L1PC1.TabIndex = 3
        '
        '_Tap_4
        '
        Me._Tap_4.AutoSize = True
        Me._Tap_4.BackColor = System.Drawing.Color.Transparent
        Me._Tap_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tap_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tap_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tap.SetIndex(Me._Tap_4, CType(4, Short))
        Me._Tap_4.Location = New System.Drawing.Point(8, 124)
        Me._Tap_4.Name = "_Tap_4"
        Me._Tap_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tap_4.Size = New System.Drawing.Size(22, 14)
        Me._Tap_4.TabIndex = 18
        Me._Tap_4.Text = "E/5"
        '
        '_Tap_3
        '
        Me._Tap_3.AutoSize = True
        Me._Tap_3.BackColor = System.Drawing.Color.Transparent
        Me._Tap_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tap_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tap_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tap.SetIndex(Me._Tap_3, CType(3, Short))
        Me._Tap_3.Location = New System.Drawing.Point(8, 100)
        Me._Tap_3.Name = "_Tap_3"
        Me._Tap_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tap_3.Size = New System.Drawing.Size(23, 14)
        Me._Tap_3.TabIndex = 14
        Me._Tap_3.Text = "D/4"
        '
        '_Tap_2
        '
        Me._Tap_2.AutoSize = True
        Me._Tap_2.BackColor = System.Drawing.Color.Transparent
        Me._Tap_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tap_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tap_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tap.SetIndex(Me._Tap_2, CType(2, Short))
        Me._Tap_2.Location = New System.Drawing.Point(8, 76)
        Me._Tap_2.Name = "_Tap_2"
        Me._Tap_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tap_2.Size = New System.Drawing.Size(24, 14)
        Me._Tap_2.TabIndex = 10
        Me._Tap_2.Text = "C/3"
        '
        '_Tap_1
        '
        Me._Tap_1.AutoSize = True
        Me._Tap_1.BackColor = System.Drawing.Color.Transparent
        Me._Tap_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tap_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tap_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tap.SetIndex(Me._Tap_1, CType(1, Short))
        Me._Tap_1.Location = New System.Drawing.Point(8, 52)
        Me._Tap_1.Name = "_Tap_1"
        Me._Tap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tap_1.Size = New System.Drawing.Size(23, 14)
        Me._Tap_1.TabIndex = 6
        Me._Tap_1.Text = "B/2"
        '
        '_Tap_0
        '
        Me._Tap_0.AutoSize = True
        Me._Tap_0.BackColor = System.Drawing.Color.Transparent
        Me._Tap_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tap_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tap_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tap.SetIndex(Me._Tap_0, CType(0, Short))
        Me._Tap_0.Location = New System.Drawing.Point(8, 28)
        Me._Tap_0.Name = "_Tap_0"
        Me._Tap_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tap_0.Size = New System.Drawing.Size(24, 14)
        Me._Tap_0.TabIndex = 2
        Me._Tap_0.Text = "A/1"
        '
        '_Label1_21
        '
        Me._Label1_21.AutoSize = True
        Me._Label1_21.BackColor = System.Drawing.Color.Transparent
        Me._Label1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_21, CType(21, Short))
        Me._Label1_21.Location = New System.Drawing.Point(312, 236)
        Me._Label1_21.Name = "_Label1_21"
        Me._Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_21.Size = New System.Drawing.Size(39, 14)
        Me._Label1_21.TabIndex = 100
        Me._Label1_21.Text = "Statut"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(408, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(21, 14)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "0A"
        '
        '_Label1_20
        '
        Me._Label1_20.AutoSize = True
        Me._Label1_20.BackColor = System.Drawing.Color.Transparent
        Me._Label1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_20, CType(20, Short))
        Me._Label1_20.Location = New System.Drawing.Point(184, 204)
        Me._Label1_20.Name = "_Label1_20"
        Me._Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_20.Size = New System.Drawing.Size(73, 14)
        Me._Label1_20.TabIndex = 97
        Me._Label1_20.Text = "Localisation"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(408, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(21, 14)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "0A"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(408, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(21, 14)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "0A"
        '
        '_Label1_19
        '
        Me._Label1_19.AutoSize = True
        Me._Label1_19.BackColor = System.Drawing.Color.Transparent
        Me._Label1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_19, CType(19, Short))
        Me._Label1_19.Location = New System.Drawing.Point(32, 300)
        Me._Label1_19.Name = "_Label1_19"
        Me._Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_19.Size = New System.Drawing.Size(81, 14)
        Me._Label1_19.TabIndex = 84
        Me._Label1_19.Text = "Cheminée BT"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(728, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(43, 14)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Label2"
        '
        '_Label1_18
        '
        Me._Label1_18.AutoSize = True
        Me._Label1_18.BackColor = System.Drawing.Color.Transparent
        Me._Label1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_18, CType(18, Short))
        Me._Label1_18.Location = New System.Drawing.Point(32, 254)
        Me._Label1_18.Name = "_Label1_18"
        Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_18.Size = New System.Drawing.Size(83, 14)
        Me._Label1_18.TabIndex = 81
        Me._Label1_18.Text = "Niveau d'huile"
        '
        '_Label1_17
        '
        Me._Label1_17.AutoSize = True
        Me._Label1_17.BackColor = System.Drawing.Color.Transparent
        Me._Label1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_17, CType(17, Short))
        Me._Label1_17.Location = New System.Drawing.Point(32, 276)
        Me._Label1_17.Name = "_Label1_17"
        Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_17.Size = New System.Drawing.Size(81, 14)
        Me._Label1_17.TabIndex = 80
        Me._Label1_17.Text = "Cheminée HT"
        '
        '_Label1_16
        '
        Me._Label1_16.AutoSize = True
        Me._Label1_16.BackColor = System.Drawing.Color.Transparent
        Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_16, CType(16, Short))
        Me._Label1_16.Location = New System.Drawing.Point(32, 228)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.Size = New System.Drawing.Size(84, 14)
        Me._Label1_16.TabIndex = 77
        Me._Label1_16.Text = "Contaminants"
        '
        '_Label1_15
        '
        Me._Label1_15.AutoSize = True
        Me._Label1_15.BackColor = System.Drawing.Color.Transparent
        Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_15, CType(15, Short))
        Me._Label1_15.Location = New System.Drawing.Point(32, 206)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.Size = New System.Drawing.Size(74, 14)
        Me._Label1_15.TabIndex = 75
        Me._Label1_15.Text = "Fuite d'huile"
        '
        '_Label1_14
        '
        Me._Label1_14.AutoSize = True
        Me._Label1_14.BackColor = System.Drawing.Color.Transparent
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
        Me._Label1_14.Location = New System.Drawing.Point(32, 348)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(29, 14)
        Me._Label1_14.TabIndex = 73
        Me._Label1_14.Text = "BPC"
        '
        '_Label1_13
        '
        Me._Label1_13.AutoSize = True
        Me._Label1_13.BackColor = System.Drawing.Color.Transparent
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(32, 326)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(54, 14)
        Me._Label1_13.TabIndex = 71
        Me._Label1_13.Text = "Peinture"
        '
        '_Label1_10
        '
        Me._Label1_10.AutoSize = True
        Me._Label1_10.BackColor = System.Drawing.Color.Transparent
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(32, 52)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(72, 14)
        Me._Label1_10.TabIndex = 69
        Me._Label1_10.Text = "Designation"
        '
        '_Label1_0
        '
        Me._Label1_0.AutoSize = True
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(32, 76)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(111, 14)
        Me._Label1_0.TabIndex = 68
        Me._Label1_0.Text = "Numéro du transfo"
        '
        '_Label1_11
        '
        Me._Label1_11.AutoSize = True
        Me._Label1_11.BackColor = System.Drawing.Color.Transparent
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(32, 120)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(47, 14)
        Me._Label1_11.TabIndex = 67
        Me._Label1_11.Text = "Reçu le"
        '
        '_Label1_8
        '
        Me._Label1_8.AutoSize = True
        Me._Label1_8.BackColor = System.Drawing.Color.Transparent
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(32, 100)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(25, 14)
        Me._Label1_8.TabIndex = 66
        Me._Label1_8.Text = "Lot"
        '
        '_Label1_12
        '
        Me._Label1_12.AutoSize = True
        Me._Label1_12.BackColor = System.Drawing.Color.Transparent
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
        Me._Label1_12.Location = New System.Drawing.Point(240, 76)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(51, 14)
        Me._Label1_12.TabIndex = 65
        Me._Label1_12.Text = "Testé le"
        '
        '_Label1_9
        '
        Me._Label1_9.AutoSize = True
        Me._Label1_9.BackColor = System.Drawing.Color.Transparent
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(240, 176)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(61, 14)
        Me._Label1_9.TabIndex = 60
        Me._Label1_9.Text = "Capacitée"
        '
        '_Label1_3
        '
        Me._Label1_3.AutoSize = True
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(240, 152)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(85, 14)
        Me._Label1_3.TabIndex = 59
        Me._Label1_3.Text = "Secondaire L2"
        '
        '_Label1_2
        '
        Me._Label1_2.AutoSize = True
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(240, 128)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(85, 14)
        Me._Label1_2.TabIndex = 58
        Me._Label1_2.Text = "Secondaire L1"
        '
        '_Label1_1
        '
        Me._Label1_1.AutoSize = True
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(240, 104)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(71, 14)
        Me._Label1_1.TabIndex = 57
        Me._Label1_1.Text = "Primaire HT"
        '
        '_Label1_7
        '
        Me._Label1_7.AutoSize = True
        Me._Label1_7.BackColor = System.Drawing.Color.Transparent
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(32, 184)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(48, 14)
        Me._Label1_7.TabIndex = 56
        Me._Label1_7.Text = "Modèle"
        '
        '_Label1_6
        '
        Me._Label1_6.AutoSize = True
        Me._Label1_6.BackColor = System.Drawing.Color.Transparent
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(32, 164)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(50, 14)
        Me._Label1_6.TabIndex = 55
        Me._Label1_6.Text = "N° Série"
        '
        '_Label1_5
        '
        Me._Label1_5.AutoSize = True
        Me._Label1_5.BackColor = System.Drawing.Color.Transparent
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(32, 144)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(57, 14)
        Me._Label1_5.TabIndex = 54
        Me._Label1_5.Text = "Fabricant"
        '
        '_Label1_4
        '
        Me._Label1_4.AutoSize = True
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(400, 52)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(38, 14)
        Me._Label1_4.TabIndex = 53
        Me._Label1_4.Text = "Nema"
        '
        'TestTransfoHT
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(802, 532)
        Me.Controls.Add(Me.Check3)
        Me.Controls.Add(Me.Combo1)
        Me.Controls.Add(Me.Localisation)
        Me.Controls.Add(Me.ContinuBT)
        Me.Controls.Add(Me.ContinuHT)
        Me.Controls.Add(Me.Arcs)
        Me.Controls.Add(Me.JointFut)
        Me.Controls.Add(Me.JointBT)
        Me.Controls.Add(Me.JointHT)
        Me.Controls.Add(Me.PresenceEau)
        Me.Controls.Add(Me.Command4)
        Me.Controls.Add(Me.TesteLe)
        Me.Controls.Add(Me.ChemineeBT)
        Me.Controls.Add(Me.Niveau)
        Me.Controls.Add(Me.ChemineeHT)
        Me.Controls.Add(Me.Contaminants)
        Me.Controls.Add(Me.Huile)
        Me.Controls.Add(Me.BPC)
        Me.Controls.Add(Me.Peinture)
        Me.Controls.Add(Me.Designation)
        Me.Controls.Add(Me.Numero)
        Me.Controls.Add(Me.Recu)
        Me.Controls.Add(Me.Lot)
        Me.Controls.Add(Me.Capacitee)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.Primaire)
        Me.Controls.Add(Me.Modele)
        Me.Controls.Add(Me.Serie)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Fabricant)
        Me.Controls.Add(Me.Nema)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(DTRL2)
        Me.Controls.Add(Me.DTRL1)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._Label1_21)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._Label1_20)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me._Label1_19)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._Label1_18)
        Me.Controls.Add(Me._Label1_17)
        Me.Controls.Add(Me._Label1_16)
        Me.Controls.Add(Me._Label1_15)
        Me.Controls.Add(Me._Label1_14)
        Me.Controls.Add(Me._Label1_13)
        Me.Controls.Add(Me._Label1_10)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me._Label1_11)
        Me.Controls.Add(Me._Label1_8)
        Me.Controls.Add(Me._Label1_12)
        Me.Controls.Add(Me._Label1_9)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_7)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label1_4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Blue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TestTransfoHT"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test Transfo à montage sur poteau"
        DTRL2.ResumeLayout(False)
        DTRL2.PerformLayout()
        Me.DTRL1.ResumeLayout(False)
        Me.DTRL1.PerformLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
#End Region 
End Class
