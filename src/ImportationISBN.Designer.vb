<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportationISBN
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBoxLivre = New System.Windows.Forms.PictureBox()
        Me.CheckImage = New System.Windows.Forms.CheckBox()
        Me.CheckTitre = New System.Windows.Forms.CheckBox()
        Me.TxtTitre = New System.Windows.Forms.TextBox()
        Me.CheckActeurs = New System.Windows.Forms.CheckBox()
        Me.TextActeurs = New System.Windows.Forms.TextBox()
        Me.CheckDateParution = New System.Windows.Forms.CheckBox()
        Me.TextParution = New System.Windows.Forms.TextBox()
        Me.CheckRealisateur = New System.Windows.Forms.CheckBox()
        Me.TxtRealisateur = New System.Windows.Forms.TextBox()
        Me.CheckPrix = New System.Windows.Forms.CheckBox()
        Me.TextPrix = New System.Windows.Forms.TextBox()
        Me.CheckLien = New System.Windows.Forms.CheckBox()
        Me.TextURL = New System.Windows.Forms.TextBox()
        Me.CheckEAN = New System.Windows.Forms.CheckBox()
        Me.TextEAN = New System.Windows.Forms.TextBox()
        Me.ButtonImporter = New System.Windows.Forms.Button()
        Me.ButtonAnnuler = New System.Windows.Forms.Button()
        CType(Me.PictureBoxLivre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(250, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cochez les informations à importer dans la fiche :"
        '
        'PictureBoxLivre
        '
        Me.PictureBoxLivre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxLivre.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxLivre.TabStop = False
        Me.PictureBoxLivre.Location = New System.Drawing.Point(12, 32)
        Me.PictureBoxLivre.Name = "PictureBoxLivre"
        Me.PictureBoxLivre.Size = New System.Drawing.Size(120, 170)
        Me.PictureBoxLivre.TabIndex = 1
        '
        'CheckImage
        '
        Me.CheckImage.AutoSize = True
        Me.CheckImage.Location = New System.Drawing.Point(12, 208)
        Me.CheckImage.Name = "CheckImage"
        Me.CheckImage.Size = New System.Drawing.Size(60, 17)
        Me.CheckImage.TabIndex = 2
        Me.CheckImage.Text = "Image"
        Me.CheckImage.UseVisualStyleBackColor = True
        '
        'CheckTitre
        '
        Me.CheckTitre.AutoSize = True
        Me.CheckTitre.Location = New System.Drawing.Point(145, 34)
        Me.CheckTitre.Name = "CheckTitre"
        Me.CheckTitre.Size = New System.Drawing.Size(110, 17)
        Me.CheckTitre.TabIndex = 3
        Me.CheckTitre.Text = "Titre"
        Me.CheckTitre.UseVisualStyleBackColor = True
        '
        'TxtTitre
        '
        Me.TxtTitre.MaxLength = 200
        Me.TxtTitre.Location = New System.Drawing.Point(265, 32)
        Me.TxtTitre.Name = "TxtTitre"
        Me.TxtTitre.Size = New System.Drawing.Size(300, 20)
        Me.TxtTitre.TabIndex = 4
        '
        'CheckActeurs
        '
        Me.CheckActeurs.AutoSize = True
        Me.CheckActeurs.Location = New System.Drawing.Point(145, 62)
        Me.CheckActeurs.Name = "CheckActeurs"
        Me.CheckActeurs.Size = New System.Drawing.Size(110, 17)
        Me.CheckActeurs.TabIndex = 5
        Me.CheckActeurs.Text = "Acteurs"
        Me.CheckActeurs.UseVisualStyleBackColor = True
        '
        'TextActeurs
        '
        Me.TextActeurs.MaxLength = 255
        Me.TextActeurs.Location = New System.Drawing.Point(265, 60)
        Me.TextActeurs.Name = "TextActeurs"
        Me.TextActeurs.Size = New System.Drawing.Size(300, 20)
        Me.TextActeurs.TabIndex = 6
        '
        'CheckDateParution
        '
        Me.CheckDateParution.AutoSize = True
        Me.CheckDateParution.Location = New System.Drawing.Point(145, 90)
        Me.CheckDateParution.Name = "CheckDateParution"
        Me.CheckDateParution.Size = New System.Drawing.Size(110, 17)
        Me.CheckDateParution.TabIndex = 7
        Me.CheckDateParution.Text = "Année de parution"
        Me.CheckDateParution.UseVisualStyleBackColor = True
        '
        'TextParution
        '
        Me.TextParution.MaxLength = 50
        Me.TextParution.Location = New System.Drawing.Point(265, 88)
        Me.TextParution.Name = "TextParution"
        Me.TextParution.Size = New System.Drawing.Size(300, 20)
        Me.TextParution.TabIndex = 8
        '
        'CheckRealisateur
        '
        Me.CheckRealisateur.AutoSize = True
        Me.CheckRealisateur.Location = New System.Drawing.Point(145, 118)
        Me.CheckRealisateur.Name = "CheckRealisateur"
        Me.CheckRealisateur.Size = New System.Drawing.Size(110, 17)
        Me.CheckRealisateur.TabIndex = 9
        Me.CheckRealisateur.Text = "Réalisateur"
        Me.CheckRealisateur.UseVisualStyleBackColor = True
        '
        'TxtRealisateur
        '
        Me.TxtRealisateur.MaxLength = 200
        Me.TxtRealisateur.Location = New System.Drawing.Point(265, 116)
        Me.TxtRealisateur.Name = "TxtRealisateur"
        Me.TxtRealisateur.Size = New System.Drawing.Size(300, 20)
        Me.TxtRealisateur.TabIndex = 10
        '
        'CheckPrix
        '
        Me.CheckPrix.AutoSize = True
        Me.CheckPrix.Location = New System.Drawing.Point(145, 146)
        Me.CheckPrix.Name = "CheckPrix"
        Me.CheckPrix.Size = New System.Drawing.Size(110, 17)
        Me.CheckPrix.TabIndex = 11
        Me.CheckPrix.Text = "Prix"
        Me.CheckPrix.UseVisualStyleBackColor = True
        '
        'TextPrix
        '
        Me.TextPrix.MaxLength = 50
        Me.TextPrix.Location = New System.Drawing.Point(265, 144)
        Me.TextPrix.Name = "TextPrix"
        Me.TextPrix.Size = New System.Drawing.Size(300, 20)
        Me.TextPrix.TabIndex = 12
        '
        'CheckLien
        '
        Me.CheckLien.AutoSize = True
        Me.CheckLien.Location = New System.Drawing.Point(145, 174)
        Me.CheckLien.Name = "CheckLien"
        Me.CheckLien.Size = New System.Drawing.Size(110, 17)
        Me.CheckLien.TabIndex = 13
        Me.CheckLien.Text = "Lien"
        Me.CheckLien.UseVisualStyleBackColor = True
        '
        'TextURL
        '
        Me.TextURL.MaxLength = 255
        Me.TextURL.Location = New System.Drawing.Point(265, 172)
        Me.TextURL.Name = "TextURL"
        Me.TextURL.Size = New System.Drawing.Size(300, 20)
        Me.TextURL.TabIndex = 14
        '
        'CheckEAN
        '
        Me.CheckEAN.AutoSize = True
        Me.CheckEAN.Location = New System.Drawing.Point(145, 202)
        Me.CheckEAN.Name = "CheckEAN"
        Me.CheckEAN.Size = New System.Drawing.Size(110, 17)
        Me.CheckEAN.TabIndex = 15
        Me.CheckEAN.Text = "Code EAN"
        Me.CheckEAN.UseVisualStyleBackColor = True
        '
        'TextEAN
        '
        Me.TextEAN.MaxLength = 50
        Me.TextEAN.Location = New System.Drawing.Point(265, 200)
        Me.TextEAN.Name = "TextEAN"
        Me.TextEAN.Size = New System.Drawing.Size(300, 20)
        Me.TextEAN.TabIndex = 16
        '
        'ButtonImporter
        '
        Me.ButtonImporter.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonImporter.Location = New System.Drawing.Point(409, 235)
        Me.ButtonImporter.Name = "ButtonImporter"
        Me.ButtonImporter.Size = New System.Drawing.Size(75, 23)
        Me.ButtonImporter.TabIndex = 17
        Me.ButtonImporter.Text = "Importer"
        Me.ButtonImporter.UseVisualStyleBackColor = True
        '
        'ButtonAnnuler
        '
        Me.ButtonAnnuler.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonAnnuler.Location = New System.Drawing.Point(490, 235)
        Me.ButtonAnnuler.Name = "ButtonAnnuler"
        Me.ButtonAnnuler.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAnnuler.TabIndex = 18
        Me.ButtonAnnuler.Text = "Annuler"
        Me.ButtonAnnuler.UseVisualStyleBackColor = True
        '
        'ImportationISBN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AcceptButton = Me.ButtonImporter
        Me.CancelButton = Me.ButtonAnnuler
        Me.ClientSize = New System.Drawing.Size(577, 270)
        Me.Controls.Add(Me.ButtonAnnuler)
        Me.Controls.Add(Me.ButtonImporter)
        Me.Controls.Add(Me.TextEAN)
        Me.Controls.Add(Me.CheckEAN)
        Me.Controls.Add(Me.TextURL)
        Me.Controls.Add(Me.CheckLien)
        Me.Controls.Add(Me.TextPrix)
        Me.Controls.Add(Me.CheckPrix)
        Me.Controls.Add(Me.TxtRealisateur)
        Me.Controls.Add(Me.CheckRealisateur)
        Me.Controls.Add(Me.TextParution)
        Me.Controls.Add(Me.CheckDateParution)
        Me.Controls.Add(Me.TextActeurs)
        Me.Controls.Add(Me.CheckActeurs)
        Me.Controls.Add(Me.TxtTitre)
        Me.Controls.Add(Me.CheckTitre)
        Me.Controls.Add(Me.CheckImage)
        Me.Controls.Add(Me.PictureBoxLivre)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImportationISBN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Importation de la fiche trouvée"
        CType(Me.PictureBoxLivre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLivre As System.Windows.Forms.PictureBox
    Friend WithEvents CheckImage As System.Windows.Forms.CheckBox
    Friend WithEvents CheckTitre As System.Windows.Forms.CheckBox
    Friend WithEvents TxtTitre As System.Windows.Forms.TextBox
    Friend WithEvents CheckActeurs As System.Windows.Forms.CheckBox
    Friend WithEvents TextActeurs As System.Windows.Forms.TextBox
    Friend WithEvents CheckDateParution As System.Windows.Forms.CheckBox
    Friend WithEvents TextParution As System.Windows.Forms.TextBox
    Friend WithEvents CheckRealisateur As System.Windows.Forms.CheckBox
    Friend WithEvents TxtRealisateur As System.Windows.Forms.TextBox
    Friend WithEvents CheckPrix As System.Windows.Forms.CheckBox
    Friend WithEvents TextPrix As System.Windows.Forms.TextBox
    Friend WithEvents CheckLien As System.Windows.Forms.CheckBox
    Friend WithEvents TextURL As System.Windows.Forms.TextBox
    Friend WithEvents CheckEAN As System.Windows.Forms.CheckBox
    Friend WithEvents TextEAN As System.Windows.Forms.TextBox
    Friend WithEvents ButtonImporter As System.Windows.Forms.Button
    Friend WithEvents ButtonAnnuler As System.Windows.Forms.Button
End Class
