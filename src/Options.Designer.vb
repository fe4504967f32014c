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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.ButtonFermer = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.LabelTheme = New System.Windows.Forms.Label()
        Me.ComboBoxTheme = New System.Windows.Forms.ComboBox()
        Me.LabelCouleurs = New System.Windows.Forms.Label()
        Me.LabelChamps = New System.Windows.Forms.Label()
        Me.CheckedListBoxChamps = New System.Windows.Forms.CheckedListBox()
        Me.ButtonMonter = New System.Windows.Forms.Button()
        Me.ButtonDescendre = New System.Windows.Forms.Button()
        Me.CheckBoxLectureSeule = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLectureSeulePrets = New System.Windows.Forms.CheckBox()
        Me.LabelDevise = New System.Windows.Forms.Label()
        Me.TextBoxDevise = New System.Windows.Forms.TextBox()
        Me.LabelModeImage = New System.Windows.Forms.Label()
        Me.ComboBoxModeImage = New System.Windows.Forms.ComboBox()
        Me.CheckBoxBordureImage = New System.Windows.Forms.CheckBox()
        Me.LabelFondImage = New System.Windows.Forms.Label()
        Me.ComboBoxFondImage = New System.Windows.Forms.ComboBox()
        Me.ButtonReinitialiserPositions = New System.Windows.Forms.Button()
        Me.CheckBoxPossessionDefaut = New System.Windows.Forms.CheckBox()
        Me.LabelExemplairesDefaut = New System.Windows.Forms.Label()
        Me.TextBoxExemplairesDefaut = New System.Windows.Forms.TextBox()
        Me.CheckBoxAacheterDefaut = New System.Windows.Forms.CheckBox()
        Me.LabelParticulariteDefaut = New System.Windows.Forms.Label()
        Me.TextBoxParticulariteDefaut = New System.Windows.Forms.TextBox()
        Me.LabelSupportDefaut = New System.Windows.Forms.Label()
        Me.ComboBoxSupportDefaut = New System.Windows.Forms.ComboBox()
        Me.CheckBoxDateDefaut = New System.Windows.Forms.CheckBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(540, 300)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LabelTheme)
        Me.TabPage1.Controls.Add(Me.ComboBoxTheme)
        Me.TabPage1.Controls.Add(Me.LabelCouleurs)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(532, 274)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Thème et couleurs"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LabelChamps)
        Me.TabPage2.Controls.Add(Me.CheckedListBoxChamps)
        Me.TabPage2.Controls.Add(Me.ButtonMonter)
        Me.TabPage2.Controls.Add(Me.ButtonDescendre)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(532, 274)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Champs"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.CheckBoxLectureSeule)
        Me.TabPage3.Controls.Add(Me.CheckBoxLectureSeulePrets)
        Me.TabPage3.Controls.Add(Me.LabelDevise)
        Me.TabPage3.Controls.Add(Me.TextBoxDevise)
        Me.TabPage3.Controls.Add(Me.LabelModeImage)
        Me.TabPage3.Controls.Add(Me.ComboBoxModeImage)
        Me.TabPage3.Controls.Add(Me.CheckBoxBordureImage)
        Me.TabPage3.Controls.Add(Me.LabelFondImage)
        Me.TabPage3.Controls.Add(Me.ComboBoxFondImage)
        Me.TabPage3.Controls.Add(Me.ButtonReinitialiserPositions)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(532, 274)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Paramètres"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.CheckBoxPossessionDefaut)
        Me.TabPage4.Controls.Add(Me.LabelExemplairesDefaut)
        Me.TabPage4.Controls.Add(Me.TextBoxExemplairesDefaut)
        Me.TabPage4.Controls.Add(Me.CheckBoxAacheterDefaut)
        Me.TabPage4.Controls.Add(Me.LabelParticulariteDefaut)
        Me.TabPage4.Controls.Add(Me.TextBoxParticulariteDefaut)
        Me.TabPage4.Controls.Add(Me.LabelSupportDefaut)
        Me.TabPage4.Controls.Add(Me.ComboBoxSupportDefaut)
        Me.TabPage4.Controls.Add(Me.CheckBoxDateDefaut)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(532, 274)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Valeurs par défaut"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(532, 274)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Libellés personnalisés"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(532, 274)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Filtres par défaut"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'LabelTheme
        '
        Me.LabelTheme.AutoSize = True
        Me.LabelTheme.Location = New System.Drawing.Point(12, 15)
        Me.LabelTheme.Name = "LabelTheme"
        Me.LabelTheme.TabIndex = 0
        Me.LabelTheme.Text = "Thème :"
        '
        'ComboBoxTheme
        '
        Me.ComboBoxTheme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTheme.Items.AddRange(New Object() {"0 - Noir et jaune", "1 - Blanc et kaki", "2 - Gris et vert clair", "3 - Blanc", "4 - Gris et beige", "5 - Noir et jaune C3PO", "6 - Crème et rouge foncé", "7 - Beige", "8 - Marron", "9 - Gris et vert classique"})
        Me.ComboBoxTheme.Location = New System.Drawing.Point(100, 12)
        Me.ComboBoxTheme.Name = "ComboBoxTheme"
        Me.ComboBoxTheme.Size = New System.Drawing.Size(250, 21)
        Me.ComboBoxTheme.TabIndex = 1
        '
        'LabelCouleurs
        '
        Me.LabelCouleurs.AutoSize = True
        Me.LabelCouleurs.Location = New System.Drawing.Point(12, 45)
        Me.LabelCouleurs.Name = "LabelCouleurs"
        Me.LabelCouleurs.TabIndex = 2
        Me.LabelCouleurs.Text = "Couleurs personnalisées (cochez une couleur pour remplacer celle du thème) :"
        '
        'LabelChamps
        '
        Me.LabelChamps.AutoSize = True
        Me.LabelChamps.Location = New System.Drawing.Point(12, 10)
        Me.LabelChamps.Name = "LabelChamps"
        Me.LabelChamps.TabIndex = 3
        Me.LabelChamps.Text = "Champs affichés (cochés) et leur ordre dans la liste :"
        '
        'CheckedListBoxChamps
        '
        Me.CheckedListBoxChamps.CheckOnClick = True
        Me.CheckedListBoxChamps.Location = New System.Drawing.Point(12, 30)
        Me.CheckedListBoxChamps.Name = "CheckedListBoxChamps"
        Me.CheckedListBoxChamps.Size = New System.Drawing.Size(300, 229)
        Me.CheckedListBoxChamps.TabIndex = 4
        '
        'ButtonMonter
        '
        Me.ButtonMonter.Location = New System.Drawing.Point(330, 30)
        Me.ButtonMonter.Name = "ButtonMonter"
        Me.ButtonMonter.Size = New System.Drawing.Size(90, 23)
        Me.ButtonMonter.TabIndex = 5
        Me.ButtonMonter.Text = "Monter"
        Me.ButtonMonter.UseVisualStyleBackColor = True
        '
        'ButtonDescendre
        '
        Me.ButtonDescendre.Location = New System.Drawing.Point(330, 60)
        Me.ButtonDescendre.Name = "ButtonDescendre"
        Me.ButtonDescendre.Size = New System.Drawing.Size(90, 23)
        Me.ButtonDescendre.TabIndex = 6
        Me.ButtonDescendre.Text = "Descendre"
        Me.ButtonDescendre.UseVisualStyleBackColor = True
        '
        'CheckBoxLectureSeule
        '
        Me.CheckBoxLectureSeule.AutoSize = True
        Me.CheckBoxLectureSeule.Location = New System.Drawing.Point(12, 12)
        Me.CheckBoxLectureSeule.Name = "CheckBoxLectureSeule"
        Me.CheckBoxLectureSeule.TabIndex = 7
        Me.CheckBoxLectureSeule.Text = "Lecture seule (aucune modification des fiches)"
        Me.CheckBoxLectureSeule.UseVisualStyleBackColor = True
        '
        'CheckBoxLectureSeulePrets
        '
        Me.CheckBoxLectureSeulePrets.AutoSize = True
        Me.CheckBoxLectureSeulePrets.Location = New System.Drawing.Point(12, 37)
        Me.CheckBoxLectureSeulePrets.Name = "CheckBoxLectureSeulePrets"
        Me.CheckBoxLectureSeulePrets.TabIndex = 8
        Me.CheckBoxLectureSeulePrets.Text = "Lecture seule sauf les prêts"
        Me.CheckBoxLectureSeulePrets.UseVisualStyleBackColor = True
        '
        'LabelDevise
        '
        Me.LabelDevise.AutoSize = True
        Me.LabelDevise.Location = New System.Drawing.Point(12, 70)
        Me.LabelDevise.Name = "LabelDevise"
        Me.LabelDevise.TabIndex = 9
        Me.LabelDevise.Text = "Symbole monétaire :"
        '
        'TextBoxDevise
        '
        Me.TextBoxDevise.Location = New System.Drawing.Point(160, 67)
        Me.TextBoxDevise.Name = "TextBoxDevise"
        Me.TextBoxDevise.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxDevise.TabIndex = 10
        '
        'LabelModeImage
        '
        Me.LabelModeImage.AutoSize = True
        Me.LabelModeImage.Location = New System.Drawing.Point(12, 100)
        Me.LabelModeImage.Name = "LabelModeImage"
        Me.LabelModeImage.TabIndex = 11
        Me.LabelModeImage.Text = "Affichage des images :"
        '
        'ComboBoxModeImage
        '
        Me.ComboBoxModeImage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxModeImage.Items.AddRange(New Object() {"Ajustée", "Étirée", "Taille réelle"})
        Me.ComboBoxModeImage.Location = New System.Drawing.Point(160, 97)
        Me.ComboBoxModeImage.Name = "ComboBoxModeImage"
        Me.ComboBoxModeImage.Size = New System.Drawing.Size(160, 21)
        Me.ComboBoxModeImage.TabIndex = 12
        '
        'CheckBoxBordureImage
        '
        Me.CheckBoxBordureImage.AutoSize = True
        Me.CheckBoxBordureImage.Location = New System.Drawing.Point(12, 127)
        Me.CheckBoxBordureImage.Name = "CheckBoxBordureImage"
        Me.CheckBoxBordureImage.TabIndex = 13
        Me.CheckBoxBordureImage.Text = "Bordure autour de l'image"
        Me.CheckBoxBordureImage.UseVisualStyleBackColor = True
        '
        'LabelFondImage
        '
        Me.LabelFondImage.AutoSize = True
        Me.LabelFondImage.Location = New System.Drawing.Point(12, 157)
        Me.LabelFondImage.Name = "LabelFondImage"
        Me.LabelFondImage.TabIndex = 14
        Me.LabelFondImage.Text = "Fond de l'image :"
        '
        'ComboBoxFondImage
        '
        Me.ComboBoxFondImage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFondImage.Items.AddRange(New Object() {"Blanc", "Gris", "Noir"})
        Me.ComboBoxFondImage.Location = New System.Drawing.Point(160, 154)
        Me.ComboBoxFondImage.Name = "ComboBoxFondImage"
        Me.ComboBoxFondImage.Size = New System.Drawing.Size(160, 21)
        Me.ComboBoxFondImage.TabIndex = 15
        '
        'ButtonReinitialiserPositions
        '
        Me.ButtonReinitialiserPositions.Location = New System.Drawing.Point(12, 195)
        Me.ButtonReinitialiserPositions.Name = "ButtonReinitialiserPositions"
        Me.ButtonReinitialiserPositions.Size = New System.Drawing.Size(300, 23)
        Me.ButtonReinitialiserPositions.TabIndex = 16
        Me.ButtonReinitialiserPositions.Text = "Rétablir la disposition d'origine des champs"
        Me.ButtonReinitialiserPositions.UseVisualStyleBackColor = True
        '
        'CheckBoxPossessionDefaut
        '
        Me.CheckBoxPossessionDefaut.AutoSize = True
        Me.CheckBoxPossessionDefaut.Location = New System.Drawing.Point(12, 12)
        Me.CheckBoxPossessionDefaut.Name = "CheckBoxPossessionDefaut"
        Me.CheckBoxPossessionDefaut.TabIndex = 17
        Me.CheckBoxPossessionDefaut.Text = "Possédé"
        Me.CheckBoxPossessionDefaut.UseVisualStyleBackColor = True
        '
        'LabelExemplairesDefaut
        '
        Me.LabelExemplairesDefaut.AutoSize = True
        Me.LabelExemplairesDefaut.Location = New System.Drawing.Point(12, 42)
        Me.LabelExemplairesDefaut.Name = "LabelExemplairesDefaut"
        Me.LabelExemplairesDefaut.TabIndex = 18
        Me.LabelExemplairesDefaut.Text = "Nombre d'exemplaires :"
        '
        'TextBoxExemplairesDefaut
        '
        Me.TextBoxExemplairesDefaut.Location = New System.Drawing.Point(160, 39)
        Me.TextBoxExemplairesDefaut.Name = "TextBoxExemplairesDefaut"
        Me.TextBoxExemplairesDefaut.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxExemplairesDefaut.TabIndex = 19
        '
        'CheckBoxAacheterDefaut
        '
        Me.CheckBoxAacheterDefaut.AutoSize = True
        Me.CheckBoxAacheterDefaut.Location = New System.Drawing.Point(12, 67)
        Me.CheckBoxAacheterDefaut.Name = "CheckBoxAacheterDefaut"
        Me.CheckBoxAacheterDefaut.TabIndex = 20
        Me.CheckBoxAacheterDefaut.Text = "À voir"
        Me.CheckBoxAacheterDefaut.UseVisualStyleBackColor = True
        '
        'LabelParticulariteDefaut
        '
        Me.LabelParticulariteDefaut.AutoSize = True
        Me.LabelParticulariteDefaut.Location = New System.Drawing.Point(12, 97)
        Me.LabelParticulariteDefaut.Name = "LabelParticulariteDefaut"
        Me.LabelParticulariteDefaut.TabIndex = 21
        Me.LabelParticulariteDefaut.Text = "Particularité :"
        '
        'TextBoxParticulariteDefaut
        '
        Me.TextBoxParticulariteDefaut.Location = New System.Drawing.Point(160, 94)
        Me.TextBoxParticulariteDefaut.Name = "TextBoxParticulariteDefaut"
        Me.TextBoxParticulariteDefaut.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxParticulariteDefaut.TabIndex = 22
        '
        'LabelSupportDefaut
        '
        Me.LabelSupportDefaut.AutoSize = True
        Me.LabelSupportDefaut.Location = New System.Drawing.Point(12, 127)
        Me.LabelSupportDefaut.Name = "LabelSupportDefaut"
        Me.LabelSupportDefaut.TabIndex = 23
        Me.LabelSupportDefaut.Text = "Support :"
        '
        'ComboBoxSupportDefaut
        '
        Me.ComboBoxSupportDefaut.Location = New System.Drawing.Point(160, 124)
        Me.ComboBoxSupportDefaut.Name = "ComboBoxSupportDefaut"
        Me.ComboBoxSupportDefaut.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxSupportDefaut.TabIndex = 24
        '
        'CheckBoxDateDefaut
        '
        Me.CheckBoxDateDefaut.AutoSize = True
        Me.CheckBoxDateDefaut.Location = New System.Drawing.Point(12, 155)
        Me.CheckBoxDateDefaut.Name = "CheckBoxDateDefaut"
        Me.CheckBoxDateDefaut.TabIndex = 25
        Me.CheckBoxDateDefaut.Text = "Date d'acquisition : aujourd'hui"
        Me.CheckBoxDateDefaut.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(396, 326)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 1
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonFermer
        '
        Me.ButtonFermer.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFermer.Location = New System.Drawing.Point(477, 326)
        Me.ButtonFermer.Name = "ButtonFermer"
        Me.ButtonFermer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFermer.TabIndex = 2
        Me.ButtonFermer.Text = "Annuler"
        Me.ButtonFermer.UseVisualStyleBackColor = True
        '
        'Options
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFermer
        Me.ClientSize = New System.Drawing.Size(564, 361)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonFermer)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Options"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonFermer As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents LabelTheme As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTheme As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCouleurs As System.Windows.Forms.Label
    Friend WithEvents LabelChamps As System.Windows.Forms.Label
    Friend WithEvents CheckedListBoxChamps As System.Windows.Forms.CheckedListBox
    Friend WithEvents ButtonMonter As System.Windows.Forms.Button
    Friend WithEvents ButtonDescendre As System.Windows.Forms.Button
    Friend WithEvents CheckBoxLectureSeule As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLectureSeulePrets As System.Windows.Forms.CheckBox
    Friend WithEvents LabelDevise As System.Windows.Forms.Label
    Friend WithEvents TextBoxDevise As System.Windows.Forms.TextBox
    Friend WithEvents LabelModeImage As System.Windows.Forms.Label
    Friend WithEvents ComboBoxModeImage As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxBordureImage As System.Windows.Forms.CheckBox
    Friend WithEvents LabelFondImage As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFondImage As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonReinitialiserPositions As System.Windows.Forms.Button
    Friend WithEvents CheckBoxPossessionDefaut As System.Windows.Forms.CheckBox
    Friend WithEvents LabelExemplairesDefaut As System.Windows.Forms.Label
    Friend WithEvents TextBoxExemplairesDefaut As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxAacheterDefaut As System.Windows.Forms.CheckBox
    Friend WithEvents LabelParticulariteDefaut As System.Windows.Forms.Label
    Friend WithEvents TextBoxParticulariteDefaut As System.Windows.Forms.TextBox
    Friend WithEvents LabelSupportDefaut As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSupportDefaut As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxDateDefaut As System.Windows.Forms.CheckBox
End Class
