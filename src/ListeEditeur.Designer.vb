<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeEditeur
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
        Me.ListBoxValeurs = New System.Windows.Forms.ListBox()
        Me.TextBoxValeur = New System.Windows.Forms.TextBox()
        Me.ButtonAjouter = New System.Windows.Forms.Button()
        Me.ButtonRenommer = New System.Windows.Forms.Button()
        Me.ButtonSupprimer = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonFermer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Choisissez une ligne, tapez un nom, puis Ajouter, Renommer ou Supprimer."
        '
        'ListBoxValeurs
        '
        Me.ListBoxValeurs.Location = New System.Drawing.Point(12, 40)
        Me.ListBoxValeurs.Name = "ListBoxValeurs"
        Me.ListBoxValeurs.Size = New System.Drawing.Size(456, 225)
        Me.ListBoxValeurs.TabIndex = 1
        '
        'TextBoxValeur
        '
        Me.TextBoxValeur.Location = New System.Drawing.Point(12, 277)
        Me.TextBoxValeur.Name = "TextBoxValeur"
        Me.TextBoxValeur.Size = New System.Drawing.Size(213, 20)
        Me.TextBoxValeur.TabIndex = 2
        '
        'ButtonAjouter
        '
        Me.ButtonAjouter.Location = New System.Drawing.Point(231, 275)
        Me.ButtonAjouter.Name = "ButtonAjouter"
        Me.ButtonAjouter.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAjouter.TabIndex = 3
        Me.ButtonAjouter.Text = "Ajouter"
        Me.ButtonAjouter.UseVisualStyleBackColor = True
        '
        'ButtonRenommer
        '
        Me.ButtonRenommer.Location = New System.Drawing.Point(312, 275)
        Me.ButtonRenommer.Name = "ButtonRenommer"
        Me.ButtonRenommer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRenommer.TabIndex = 4
        Me.ButtonRenommer.Text = "Renommer"
        Me.ButtonRenommer.UseVisualStyleBackColor = True
        '
        'ButtonSupprimer
        '
        Me.ButtonSupprimer.Location = New System.Drawing.Point(393, 275)
        Me.ButtonSupprimer.Name = "ButtonSupprimer"
        Me.ButtonSupprimer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSupprimer.TabIndex = 5
        Me.ButtonSupprimer.Text = "Supprimer"
        Me.ButtonSupprimer.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(312, 310)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 6
        Me.ButtonOK.Text = "Enregistrer"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonFermer
        '
        Me.ButtonFermer.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFermer.Location = New System.Drawing.Point(393, 310)
        Me.ButtonFermer.Name = "ButtonFermer"
        Me.ButtonFermer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFermer.TabIndex = 7
        Me.ButtonFermer.Text = "Annuler"
        Me.ButtonFermer.UseVisualStyleBackColor = True
        '
        'ListeEditeur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFermer
        Me.ClientSize = New System.Drawing.Size(480, 345)
        Me.Controls.Add(Me.ListBoxValeurs)
        Me.Controls.Add(Me.TextBoxValeur)
        Me.Controls.Add(Me.ButtonAjouter)
        Me.Controls.Add(Me.ButtonRenommer)
        Me.Controls.Add(Me.ButtonSupprimer)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonFermer)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ListeEditeur"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBoxValeurs As System.Windows.Forms.ListBox
    Friend WithEvents TextBoxValeur As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAjouter As System.Windows.Forms.Button
    Friend WithEvents ButtonRenommer As System.Windows.Forms.Button
    Friend WithEvents ButtonSupprimer As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonFermer As System.Windows.Forms.Button
End Class
