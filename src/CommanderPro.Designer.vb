<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommanderPro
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
        Me.LabelOffre = New System.Windows.Forms.Label()
        Me.ButtonCommander = New System.Windows.Forms.Button()
        Me.ButtonFermer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelOffre
        '
        Me.LabelOffre.Location = New System.Drawing.Point(12, 12)
        Me.LabelOffre.Name = "LabelOffre"
        Me.LabelOffre.Size = New System.Drawing.Size(400, 50)
        Me.LabelOffre.TabIndex = 0
        Me.LabelOffre.Text = "Vous utilisez la version d'évaluation, limitée en nombre de fiches. La version complète, sans limitation du nombre de fiches, peut être commandée sur la boutique en ligne."
        '
        'ButtonCommander
        '
        Me.ButtonCommander.Location = New System.Drawing.Point(131, 76)
        Me.ButtonCommander.Name = "ButtonCommander"
        Me.ButtonCommander.Size = New System.Drawing.Size(200, 23)
        Me.ButtonCommander.TabIndex = 1
        Me.ButtonCommander.Text = "Commander la version complète"
        Me.ButtonCommander.UseVisualStyleBackColor = True
        '
        'ButtonFermer
        '
        Me.ButtonFermer.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFermer.Location = New System.Drawing.Point(337, 76)
        Me.ButtonFermer.Name = "ButtonFermer"
        Me.ButtonFermer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFermer.TabIndex = 2
        Me.ButtonFermer.Text = "Fermer"
        Me.ButtonFermer.UseVisualStyleBackColor = True
        '
        'CommanderPro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFermer
        Me.ClientSize = New System.Drawing.Size(424, 111)
        Me.Controls.Add(Me.ButtonFermer)
        Me.Controls.Add(Me.ButtonCommander)
        Me.Controls.Add(Me.LabelOffre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CommanderPro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Version d'évaluation"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelOffre As System.Windows.Forms.Label
    Friend WithEvents ButtonCommander As System.Windows.Forms.Button
    Friend WithEvents ButtonFermer As System.Windows.Forms.Button
End Class
