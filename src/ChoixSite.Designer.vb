<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChoixSite
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New ImagesVides(GetType(ChoixSite))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxAnnee = New System.Windows.Forms.TextBox()
        Me.LabelInstruction = New System.Windows.Forms.Label()
        Me.OkBouton = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.lbresult = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NbMaxiResults = New System.Windows.Forms.NumericUpDown()
        Me.ButtonAide_TMDb = New System.Windows.Forms.Button()
        Me.PictureBoxTMDb = New System.Windows.Forms.PictureBox()
        Me.PictureBoxPellicule = New System.Windows.Forms.PictureBox()
        Me.DataGridViewCandidats = New System.Windows.Forms.DataGridView()
        Me.Seq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Image = New System.Windows.Forms.DataGridViewImageColumn()
        Me.titre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBoxTitre = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxEan = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBoxOk = New System.Windows.Forms.PictureBox()
        Me.lbResultScan = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ButtonValider = New System.Windows.Forms.Button()
        Me.ButtonAide = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NbMaxiResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxTMDb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPellicule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewCandidats, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBoxOk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = "1-Sélectionnez un des sites suivants :"
        Me.Label2.AccessibleName = "1-Sélectionnez un des sites suivants :"
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label2.Location = New System.Drawing.Point(77, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(449, 21)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "1-Sélectionnez un des sites suivants :"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = "2-Rechercher le film de votre choix."
        Me.Label3.AccessibleName = "2-Rechercher le film de votre choix."
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label3.Location = New System.Drawing.Point(77, 357)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(453, 32)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "2-Recherchez le film de votre choix,"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = "3-Lorsque la fiche du film est à l'écran, cliquez sur le bouton   [IMPORTER LA F" &
    "ICHE] pour rapatrier les données."
        Me.Label4.AccessibleName = "3-Lorsque la fiche du film est à l'écran, cliquez sur le bouton   [IMPORTER LA F" &
    "ICHE] pour rapatrier les données."
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label4.Location = New System.Drawing.Point(74, 401)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(456, 47)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "3-Lorsque la fiche du film est à l'écran, cliquez sur le bouton   [IMPORTER LA F" &
    "ICHE] pour rapatrier les données."
        '
        'ButtonCancel
        '
        Me.ButtonCancel.AccessibleDescription = "Annuler"
        Me.ButtonCancel.AccessibleName = "Annuler"
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.ForeColor = System.Drawing.Color.Green
        Me.ButtonCancel.Location = New System.Drawing.Point(373, 455)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(134, 31)
        Me.ButtonCancel.TabIndex = 6
        Me.ButtonCancel.Text = "Fermer"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.AccessibleDescription = "Aide"
        Me.Button5.AccessibleName = "Aide"
        Me.Button5.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Green
        Me.Button5.Location = New System.Drawing.Point(80, 455)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(134, 31)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Aide"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(247, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(62, 51)
        Me.PictureBox2.TabIndex = 36
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = "Cinémotion point com"
        Me.PictureBox1.AccessibleName = "Cinémotion point com"
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(361, 262)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 62)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = "Pour importer un film depuis Internet"
        Me.Label1.AccessibleName = "Pour importer un film depuis Internet"
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label1.Location = New System.Drawing.Point(55, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(456, 21)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Pour importer depuis internet"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.AccessibleDescription = "allociné  point com"
        Me.PictureBox3.AccessibleName = "allociné  point com"
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(58, 177)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(216, 56)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 40
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.AccessibleDescription = "Cinéfil point com"
        Me.PictureBox4.AccessibleName = "Cinéfil point com"
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(328, 176)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(189, 57)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 41
        Me.PictureBox4.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(5, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(596, 575)
        Me.TabControl1.TabIndex = 42
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBoxAnnee)
        Me.TabPage1.Controls.Add(Me.LabelInstruction)
        Me.TabPage1.Controls.Add(Me.OkBouton)
        Me.TabPage1.Controls.Add(Me.PictureBox6)
        Me.TabPage1.Controls.Add(Me.lbresult)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.TextBoxTitre)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(588, 546)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Recherche par titre"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label5.Location = New System.Drawing.Point(454, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 16)
        Me.Label5.TabIndex = 126
        Me.Label5.Text = "Année"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxAnnee
        '
        Me.TextBoxAnnee.AccessibleDescription = "Titre du film"
        Me.TextBoxAnnee.AccessibleName = "Titre du film"
        Me.TextBoxAnnee.BackColor = System.Drawing.Color.White
        Me.TextBoxAnnee.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnnee.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAnnee.Location = New System.Drawing.Point(454, 36)
        Me.TextBoxAnnee.MaxLength = 4
        Me.TextBoxAnnee.Name = "TextBoxAnnee"
        Me.TextBoxAnnee.Size = New System.Drawing.Size(90, 22)
        Me.TextBoxAnnee.TabIndex = 4
        '
        'LabelInstruction
        '
        Me.LabelInstruction.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInstruction.ForeColor = System.Drawing.Color.SaddleBrown
        Me.LabelInstruction.Location = New System.Drawing.Point(49, 17)
        Me.LabelInstruction.Name = "LabelInstruction"
        Me.LabelInstruction.Size = New System.Drawing.Size(281, 16)
        Me.LabelInstruction.TabIndex = 124
        Me.LabelInstruction.Text = "Entrez un titre de film"
        Me.LabelInstruction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OkBouton
        '
        Me.OkBouton.AccessibleDescription = "Valider"
        Me.OkBouton.AccessibleName = "Valider"
        Me.OkBouton.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkBouton.ForeColor = System.Drawing.Color.Green
        Me.OkBouton.Location = New System.Drawing.Point(52, 68)
        Me.OkBouton.Name = "OkBouton"
        Me.OkBouton.Size = New System.Drawing.Size(492, 33)
        Me.OkBouton.TabIndex = 6
        Me.OkBouton.Text = "Trouver"
        Me.OkBouton.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(277, 103)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(41, 40)
        Me.PictureBox6.TabIndex = 123
        Me.PictureBox6.TabStop = False
        '
        'lbresult
        '
        Me.lbresult.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbresult.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbresult.Location = New System.Drawing.Point(-3, 128)
        Me.lbresult.Name = "lbresult"
        Me.lbresult.Size = New System.Drawing.Size(605, 18)
        Me.lbresult.TabIndex = 120
        Me.lbresult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.NbMaxiResults)
        Me.Panel1.Controls.Add(Me.ButtonAide_TMDb)
        Me.Panel1.Controls.Add(Me.PictureBoxTMDb)
        Me.Panel1.Controls.Add(Me.PictureBoxPellicule)
        Me.Panel1.Controls.Add(Me.DataGridViewCandidats)
        Me.Panel1.Location = New System.Drawing.Point(0, 149)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(589, 401)
        Me.Panel1.TabIndex = 43
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label6.Location = New System.Drawing.Point(180, 349)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(162, 16)
        Me.Label6.TabIndex = 135
        Me.Label6.Text = "nombre de résultats maxi :"
        '
        'NbMaxiResults
        '
        Me.NbMaxiResults.Location = New System.Drawing.Point(356, 346)
        Me.NbMaxiResults.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NbMaxiResults.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NbMaxiResults.Name = "NbMaxiResults"
        Me.NbMaxiResults.Size = New System.Drawing.Size(53, 22)
        Me.NbMaxiResults.TabIndex = 134
        Me.NbMaxiResults.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ButtonAide_TMDb
        '
        Me.ButtonAide_TMDb.AccessibleDescription = "Aide"
        Me.ButtonAide_TMDb.AccessibleName = "Aide"
        Me.ButtonAide_TMDb.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAide_TMDb.ForeColor = System.Drawing.Color.Green
        Me.ButtonAide_TMDb.Location = New System.Drawing.Point(479, 339)
        Me.ButtonAide_TMDb.Name = "ButtonAide_TMDb"
        Me.ButtonAide_TMDb.Size = New System.Drawing.Size(92, 31)
        Me.ButtonAide_TMDb.TabIndex = 127
        Me.ButtonAide_TMDb.Text = "Aide"
        Me.ButtonAide_TMDb.UseVisualStyleBackColor = True
        '
        'PictureBoxTMDb
        '
        Me.PictureBoxTMDb.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBoxTMDb.Image = CType(resources.GetObject("PictureBoxTMDb.Image"), System.Drawing.Image)
        Me.PictureBoxTMDb.Location = New System.Drawing.Point(23, 334)
        Me.PictureBoxTMDb.Name = "PictureBoxTMDb"
        Me.PictureBoxTMDb.Size = New System.Drawing.Size(106, 43)
        Me.PictureBoxTMDb.TabIndex = 120
        Me.PictureBoxTMDb.TabStop = False
        '
        'PictureBoxPellicule
        '
        Me.PictureBoxPellicule.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBoxPellicule.Image = CType(resources.GetObject("PictureBoxPellicule.Image"), System.Drawing.Image)
        Me.PictureBoxPellicule.Location = New System.Drawing.Point(269, 18)
        Me.PictureBoxPellicule.Name = "PictureBoxPellicule"
        Me.PictureBoxPellicule.Size = New System.Drawing.Size(61, 43)
        Me.PictureBoxPellicule.TabIndex = 119
        Me.PictureBoxPellicule.TabStop = False
        '
        'DataGridViewCandidats
        '
        Me.DataGridViewCandidats.AllowUserToAddRows = False
        Me.DataGridViewCandidats.AllowUserToDeleteRows = False
        Me.DataGridViewCandidats.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridViewCandidats.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewCandidats.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewCandidats.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridViewCandidats.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewCandidats.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewCandidats.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCandidats.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewCandidats.ColumnHeadersHeight = 32
        Me.DataGridViewCandidats.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridViewCandidats.ColumnHeadersVisible = False
        Me.DataGridViewCandidats.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Seq, Me.Image, Me.titre})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.YellowGreen
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewCandidats.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewCandidats.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewCandidats.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewCandidats.Name = "DataGridViewCandidats"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCandidats.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewCandidats.RowHeadersVisible = False
        Me.DataGridViewCandidats.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewCandidats.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewCandidats.RowTemplate.Height = 30
        Me.DataGridViewCandidats.ShowCellErrors = False
        Me.DataGridViewCandidats.Size = New System.Drawing.Size(589, 401)
        Me.DataGridViewCandidats.TabIndex = 118
        Me.DataGridViewCandidats.TabStop = False
        '
        'Seq
        '
        Me.Seq.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Seq.FillWeight = 0.942132!
        Me.Seq.Frozen = True
        Me.Seq.HeaderText = "Num"
        Me.Seq.Name = "Seq"
        Me.Seq.Visible = False
        Me.Seq.Width = 13
        '
        'Image
        '
        Me.Image.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Image.DefaultCellStyle = DataGridViewCellStyle6
        Me.Image.FillWeight = 18.41201!
        Me.Image.Frozen = True
        Me.Image.HeaderText = ""
        Me.Image.Image = CType(resources.GetObject("Image.Image"), System.Drawing.Image)
        Me.Image.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Image.Name = "Image"
        Me.Image.ReadOnly = True
        Me.Image.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Image.Width = 75
        '
        'titre
        '
        Me.titre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.titre.FillWeight = 17.76586!
        Me.titre.Frozen = True
        Me.titre.HeaderText = "Titre"
        Me.titre.MinimumWidth = 205
        Me.titre.Name = "titre"
        Me.titre.ReadOnly = True
        Me.titre.Width = 550
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = "Valider"
        Me.Button1.AccessibleName = "Valider"
        Me.Button1.Location = New System.Drawing.Point(-38, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 33)
        Me.Button1.TabIndex = 119
        Me.Button1.Text = "test"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TextBoxTitre
        '
        Me.TextBoxTitre.AccessibleDescription = "Titre du film"
        Me.TextBoxTitre.AccessibleName = "Titre du film"
        Me.TextBoxTitre.BackColor = System.Drawing.Color.White
        Me.TextBoxTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTitre.ForeColor = System.Drawing.Color.Black
        Me.TextBoxTitre.Location = New System.Drawing.Point(52, 36)
        Me.TextBoxTitre.MaxLength = 50
        Me.TextBoxTitre.Name = "TextBoxTitre"
        Me.TextBoxTitre.Size = New System.Drawing.Size(366, 22)
        Me.TextBoxTitre.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PictureBox7)
        Me.TabPage2.Controls.Add(Me.PictureBox1)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.PictureBox4)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.ButtonCancel)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(588, 546)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Import depuis Internet"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.AccessibleDescription = "Cinéfil point com"
        Me.PictureBox7.AccessibleName = "Cinéfil point com"
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(58, 278)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(229, 46)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 42
        Me.PictureBox7.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.TextBoxEan)
        Me.TabPage3.Controls.Add(Me.Panel2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(588, 546)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Scan code EAN"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(142, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(308, 16)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Entrez ou scannez un code-barre"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxEan
        '
        Me.TextBoxEan.AllowDrop = True
        Me.TextBoxEan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEan.Location = New System.Drawing.Point(166, 86)
        Me.TextBoxEan.MaxLength = 20
        Me.TextBoxEan.Name = "TextBoxEan"
        Me.TextBoxEan.Size = New System.Drawing.Size(261, 26)
        Me.TextBoxEan.TabIndex = 41
        Me.TextBoxEan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.PictureBoxOk)
        Me.Panel2.Controls.Add(Me.lbResultScan)
        Me.Panel2.Controls.Add(Me.PictureBox5)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.ButtonValider)
        Me.Panel2.Controls.Add(Me.ButtonAide)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Location = New System.Drawing.Point(28, 25)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(534, 495)
        Me.Panel2.TabIndex = 50
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(485, 457)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 51
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(606, 465)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 50
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'PictureBoxOk
        '
        Me.PictureBoxOk.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBoxOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxOk.Image = CType(resources.GetObject("PictureBoxOk.Image"), System.Drawing.Image)
        Me.PictureBoxOk.Location = New System.Drawing.Point(61, 411)
        Me.PictureBoxOk.Name = "PictureBoxOk"
        Me.PictureBoxOk.Size = New System.Drawing.Size(42, 38)
        Me.PictureBoxOk.TabIndex = 48
        Me.PictureBoxOk.TabStop = False
        Me.PictureBoxOk.Visible = False
        '
        'lbResultScan
        '
        Me.lbResultScan.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbResultScan.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbResultScan.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbResultScan.Location = New System.Drawing.Point(102, 420)
        Me.lbResultScan.Name = "lbResultScan"
        Me.lbResultScan.Size = New System.Drawing.Size(330, 16)
        Me.lbResultScan.TabIndex = 46
        Me.lbResultScan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(138, 119)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(261, 207)
        Me.PictureBox5.TabIndex = 45
        Me.PictureBox5.TabStop = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Green
        Me.Button2.Location = New System.Drawing.Point(418, 360)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(98, 32)
        Me.Button2.TabIndex = 44
        Me.Button2.TabStop = False
        Me.Button2.Text = "Fermer"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ButtonValider
        '
        Me.ButtonValider.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonValider.ForeColor = System.Drawing.Color.Green
        Me.ButtonValider.Location = New System.Drawing.Point(138, 360)
        Me.ButtonValider.Name = "ButtonValider"
        Me.ButtonValider.Size = New System.Drawing.Size(261, 32)
        Me.ButtonValider.TabIndex = 43
        Me.ButtonValider.TabStop = False
        Me.ButtonValider.Text = "Valider"
        Me.ButtonValider.UseVisualStyleBackColor = True
        '
        'ButtonAide
        '
        Me.ButtonAide.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAide.ForeColor = System.Drawing.Color.Green
        Me.ButtonAide.Location = New System.Drawing.Point(25, 360)
        Me.ButtonAide.Name = "ButtonAide"
        Me.ButtonAide.Size = New System.Drawing.Size(95, 32)
        Me.ButtonAide.TabIndex = 42
        Me.ButtonAide.TabStop = False
        Me.ButtonAide.Text = "Aide"
        Me.ButtonAide.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(14, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(506, 318)
        Me.GroupBox1.TabIndex = 49
        Me.GroupBox1.TabStop = False
        '
        'ChoixSite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(606, 585)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChoixSite"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Trouver un film"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NbMaxiResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTMDb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPellicule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewCandidats, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBoxOk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAnnee As System.Windows.Forms.TextBox
    Friend WithEvents LabelInstruction As System.Windows.Forms.Label
    Friend WithEvents OkBouton As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents lbresult As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NbMaxiResults As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonAide_TMDb As System.Windows.Forms.Button
    Friend WithEvents PictureBoxTMDb As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxPellicule As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewCandidats As System.Windows.Forms.DataGridView
    Friend WithEvents Seq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents titre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBoxTitre As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ButtonAide As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
