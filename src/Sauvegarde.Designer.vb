<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sauvegarde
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
        Me.ButtonFermer = New System.Windows.Forms.Button()
        Me.LabelDossier = New System.Windows.Forms.Label()
        Me.TextBoxDossier = New System.Windows.Forms.TextBox()
        Me.ButtonParcourir = New System.Windows.Forms.Button()
        Me.ButtonSauvegarder = New System.Windows.Forms.Button()
        Me.CheckBoxAuto = New System.Windows.Forms.CheckBox()
        Me.LabelNombre = New System.Windows.Forms.Label()
        Me.NumericUpDownNombre = New System.Windows.Forms.NumericUpDown()
        Me.LabelSauvegardes = New System.Windows.Forms.Label()
        Me.ListBoxSauvegardes = New System.Windows.Forms.ListBox()
        Me.ButtonRestaurer = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.NumericUpDownNombre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(460, 200)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LabelDossier)
        Me.TabPage1.Controls.Add(Me.TextBoxDossier)
        Me.TabPage1.Controls.Add(Me.ButtonParcourir)
        Me.TabPage1.Controls.Add(Me.ButtonSauvegarder)
        Me.TabPage1.Controls.Add(Me.CheckBoxAuto)
        Me.TabPage1.Controls.Add(Me.LabelNombre)
        Me.TabPage1.Controls.Add(Me.NumericUpDownNombre)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(452, 174)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Sauvegarde"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LabelSauvegardes)
        Me.TabPage2.Controls.Add(Me.ListBoxSauvegardes)
        Me.TabPage2.Controls.Add(Me.ButtonRestaurer)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(452, 174)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Restauration"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'LabelDossier
        '
        Me.LabelDossier.AutoSize = True
        Me.LabelDossier.Location = New System.Drawing.Point(10, 12)
        Me.LabelDossier.Name = "LabelDossier"
        Me.LabelDossier.Text = "Dossier des sauvegardes :"
        '
        'TextBoxDossier
        '
        Me.TextBoxDossier.Location = New System.Drawing.Point(10, 30)
        Me.TextBoxDossier.Name = "TextBoxDossier"
        Me.TextBoxDossier.Size = New System.Drawing.Size(390, 20)
        Me.TextBoxDossier.TabIndex = 0
        '
        'ButtonParcourir
        '
        Me.ButtonParcourir.Location = New System.Drawing.Point(406, 28)
        Me.ButtonParcourir.Name = "ButtonParcourir"
        Me.ButtonParcourir.Size = New System.Drawing.Size(36, 23)
        Me.ButtonParcourir.TabIndex = 1
        Me.ButtonParcourir.Text = "..."
        Me.ButtonParcourir.UseVisualStyleBackColor = True
        '
        'ButtonSauvegarder
        '
        Me.ButtonSauvegarder.Location = New System.Drawing.Point(10, 60)
        Me.ButtonSauvegarder.Name = "ButtonSauvegarder"
        Me.ButtonSauvegarder.Size = New System.Drawing.Size(200, 28)
        Me.ButtonSauvegarder.TabIndex = 2
        Me.ButtonSauvegarder.Text = "Sauvegarder la base maintenant"
        Me.ButtonSauvegarder.UseVisualStyleBackColor = True
        '
        'CheckBoxAuto
        '
        Me.CheckBoxAuto.AutoSize = True
        Me.CheckBoxAuto.Location = New System.Drawing.Point(10, 104)
        Me.CheckBoxAuto.Name = "CheckBoxAuto"
        Me.CheckBoxAuto.TabIndex = 3
        Me.CheckBoxAuto.Text = "Sauvegarder automatiquement la base à la fermeture du programme"
        Me.CheckBoxAuto.UseVisualStyleBackColor = True
        '
        'LabelNombre
        '
        Me.LabelNombre.AutoSize = True
        Me.LabelNombre.Location = New System.Drawing.Point(26, 132)
        Me.LabelNombre.Name = "LabelNombre"
        Me.LabelNombre.Text = "Sauvegardes automatiques conservées :"
        '
        'NumericUpDownNombre
        '
        Me.NumericUpDownNombre.Location = New System.Drawing.Point(250, 130)
        Me.NumericUpDownNombre.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownNombre.Name = "NumericUpDownNombre"
        Me.NumericUpDownNombre.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDownNombre.TabIndex = 4
        Me.NumericUpDownNombre.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'LabelSauvegardes
        '
        Me.LabelSauvegardes.AutoSize = True
        Me.LabelSauvegardes.Location = New System.Drawing.Point(10, 12)
        Me.LabelSauvegardes.Name = "LabelSauvegardes"
        Me.LabelSauvegardes.Text = "Sauvegardes du dossier (la plus récente en tête) :"
        '
        'ListBoxSauvegardes
        '
        Me.ListBoxSauvegardes.Location = New System.Drawing.Point(10, 30)
        Me.ListBoxSauvegardes.Name = "ListBoxSauvegardes"
        Me.ListBoxSauvegardes.Size = New System.Drawing.Size(432, 95)
        Me.ListBoxSauvegardes.TabIndex = 0
        '
        'ButtonRestaurer
        '
        Me.ButtonRestaurer.Location = New System.Drawing.Point(10, 134)
        Me.ButtonRestaurer.Name = "ButtonRestaurer"
        Me.ButtonRestaurer.Size = New System.Drawing.Size(200, 28)
        Me.ButtonRestaurer.TabIndex = 1
        Me.ButtonRestaurer.Text = "Restaurer la sauvegarde choisie"
        Me.ButtonRestaurer.UseVisualStyleBackColor = True
        '
        'ButtonFermer
        '
        Me.ButtonFermer.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFermer.Location = New System.Drawing.Point(397, 226)
        Me.ButtonFermer.Name = "ButtonFermer"
        Me.ButtonFermer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFermer.TabIndex = 1
        Me.ButtonFermer.Text = "Fermer"
        Me.ButtonFermer.UseVisualStyleBackColor = True
        '
        'Sauvegarde
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFermer
        Me.ClientSize = New System.Drawing.Size(484, 261)
        Me.Controls.Add(Me.ButtonFermer)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Sauvegarde"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sauvegarde et restauration"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumericUpDownNombre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonFermer As System.Windows.Forms.Button
    Friend WithEvents LabelDossier As System.Windows.Forms.Label
    Friend WithEvents TextBoxDossier As System.Windows.Forms.TextBox
    Friend WithEvents ButtonParcourir As System.Windows.Forms.Button
    Friend WithEvents ButtonSauvegarder As System.Windows.Forms.Button
    Friend WithEvents CheckBoxAuto As System.Windows.Forms.CheckBox
    Friend WithEvents LabelNombre As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownNombre As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelSauvegardes As System.Windows.Forms.Label
    Friend WithEvents ListBoxSauvegardes As System.Windows.Forms.ListBox
    Friend WithEvents ButtonRestaurer As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
