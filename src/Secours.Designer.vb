<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Secours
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
        Me.LabelMessage = New System.Windows.Forms.Label()
        Me.ButtonBaseOrigine = New System.Windows.Forms.Button()
        Me.ButtonRestaurer = New System.Windows.Forms.Button()
        Me.ButtonChangerDossier = New System.Windows.Forms.Button()
        Me.ButtonQuitter = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelMessage
        '
        Me.LabelMessage.Location = New System.Drawing.Point(12, 9)
        Me.LabelMessage.Name = "LabelMessage"
        Me.LabelMessage.Size = New System.Drawing.Size(420, 40)
        Me.LabelMessage.TabIndex = 0
        Me.LabelMessage.Text = "La base de données DataMoviesDB.mdb ne peut pas être lue. Que voulez-vous faire ?"
        '
        'ButtonBaseOrigine
        '
        Me.ButtonBaseOrigine.Location = New System.Drawing.Point(12, 55)
        Me.ButtonBaseOrigine.Name = "ButtonBaseOrigine"
        Me.ButtonBaseOrigine.Size = New System.Drawing.Size(420, 28)
        Me.ButtonBaseOrigine.TabIndex = 1
        Me.ButtonBaseOrigine.Text = "Remettre en place la base fournie avec le programme (base vide)"
        Me.ButtonBaseOrigine.UseVisualStyleBackColor = True
        '
        'ButtonRestaurer
        '
        Me.ButtonRestaurer.Location = New System.Drawing.Point(12, 89)
        Me.ButtonRestaurer.Name = "ButtonRestaurer"
        Me.ButtonRestaurer.Size = New System.Drawing.Size(420, 28)
        Me.ButtonRestaurer.TabIndex = 2
        Me.ButtonRestaurer.Text = "Restaurer une sauvegarde..."
        Me.ButtonRestaurer.UseVisualStyleBackColor = True
        '
        'ButtonChangerDossier
        '
        Me.ButtonChangerDossier.Location = New System.Drawing.Point(12, 123)
        Me.ButtonChangerDossier.Name = "ButtonChangerDossier"
        Me.ButtonChangerDossier.Size = New System.Drawing.Size(420, 28)
        Me.ButtonChangerDossier.TabIndex = 3
        Me.ButtonChangerDossier.Text = "Choisir un autre dossier de base de données..."
        Me.ButtonChangerDossier.UseVisualStyleBackColor = True
        '
        'ButtonQuitter
        '
        Me.ButtonQuitter.Location = New System.Drawing.Point(12, 157)
        Me.ButtonQuitter.Name = "ButtonQuitter"
        Me.ButtonQuitter.Size = New System.Drawing.Size(420, 28)
        Me.ButtonQuitter.TabIndex = 4
        Me.ButtonQuitter.Text = "Quitter l'application"
        Me.ButtonQuitter.UseVisualStyleBackColor = True
        '
        'Secours
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 201)
        Me.Controls.Add(Me.ButtonQuitter)
        Me.Controls.Add(Me.ButtonChangerDossier)
        Me.Controls.Add(Me.ButtonRestaurer)
        Me.Controls.Add(Me.ButtonBaseOrigine)
        Me.Controls.Add(Me.LabelMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Secours"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Base de données illisible"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelMessage As System.Windows.Forms.Label
    Friend WithEvents ButtonBaseOrigine As System.Windows.Forms.Button
    Friend WithEvents ButtonRestaurer As System.Windows.Forms.Button
    Friend WithEvents ButtonChangerDossier As System.Windows.Forms.Button
    Friend WithEvents ButtonQuitter As System.Windows.Forms.Button
End Class
