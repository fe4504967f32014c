<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Renumerotation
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
        Me.ButtonFermer = New System.Windows.Forms.Button()
        Me.RadioButtonNumero = New System.Windows.Forms.RadioButton()
        Me.RadioButtonTitre = New System.Windows.Forms.RadioButton()
        Me.ButtonValider = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Renuméroter toutes les fiches de la collection courante."
        '
        'ButtonFermer
        '
        Me.ButtonFermer.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFermer.Location = New System.Drawing.Point(273, 85)
        Me.ButtonFermer.Name = "ButtonFermer"
        Me.ButtonFermer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFermer.TabIndex = 1
        Me.ButtonFermer.Text = "Fermer"
        Me.ButtonFermer.UseVisualStyleBackColor = True
        '
        'RadioButtonNumero
        '
        Me.RadioButtonNumero.AutoSize = True
        Me.RadioButtonNumero.Checked = True
        Me.RadioButtonNumero.Location = New System.Drawing.Point(15, 38)
        Me.RadioButtonNumero.Name = "RadioButtonNumero"
        Me.RadioButtonNumero.Size = New System.Drawing.Size(200, 17)
        Me.RadioButtonNumero.TabIndex = 2
        Me.RadioButtonNumero.TabStop = True
        Me.RadioButtonNumero.Text = "Dans l'ordre des numéros actuels"
        Me.RadioButtonNumero.UseVisualStyleBackColor = True
        '
        'RadioButtonTitre
        '
        Me.RadioButtonTitre.AutoSize = True
        Me.RadioButtonTitre.Location = New System.Drawing.Point(15, 60)
        Me.RadioButtonTitre.Name = "RadioButtonTitre"
        Me.RadioButtonTitre.Size = New System.Drawing.Size(200, 17)
        Me.RadioButtonTitre.TabIndex = 3
        Me.RadioButtonTitre.Text = "Dans l'ordre alphabétique des titres"
        Me.RadioButtonTitre.UseVisualStyleBackColor = True
        '
        'ButtonValider
        '
        Me.ButtonValider.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonValider.Location = New System.Drawing.Point(192, 85)
        Me.ButtonValider.Name = "ButtonValider"
        Me.ButtonValider.Size = New System.Drawing.Size(75, 23)
        Me.ButtonValider.TabIndex = 5
        Me.ButtonValider.Text = "Valider"
        Me.ButtonValider.UseVisualStyleBackColor = True
        '
        'Renumerotation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AcceptButton = Me.ButtonValider
        Me.CancelButton = Me.ButtonFermer
        Me.ClientSize = New System.Drawing.Size(360, 120)
        Me.Controls.Add(Me.ButtonValider)
        Me.Controls.Add(Me.RadioButtonTitre)
        Me.Controls.Add(Me.RadioButtonNumero)
        Me.Controls.Add(Me.ButtonFermer)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Renumerotation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Renuméroter la collection"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonFermer As System.Windows.Forms.Button
    Friend WithEvents RadioButtonNumero As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonTitre As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonValider As System.Windows.Forms.Button
End Class
