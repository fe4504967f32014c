<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CopierVersAutreBiblio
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
        Me.ComboBoxCollection = New System.Windows.Forms.ComboBox()
        Me.RadioButtonDeplacer = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCopier = New System.Windows.Forms.RadioButton()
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
        Me.Label1.Text = "Copier ou déplacer les fiches sélectionnées vers une autre collection."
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
        'ComboBoxCollection
        '
        Me.ComboBoxCollection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCollection.Location = New System.Drawing.Point(15, 38)
        Me.ComboBoxCollection.Name = "ComboBoxCollection"
        Me.ComboBoxCollection.Size = New System.Drawing.Size(240, 21)
        Me.ComboBoxCollection.TabIndex = 2
        '
        'RadioButtonDeplacer
        '
        Me.RadioButtonDeplacer.AutoSize = True
        Me.RadioButtonDeplacer.Checked = True
        Me.RadioButtonDeplacer.Location = New System.Drawing.Point(15, 65)
        Me.RadioButtonDeplacer.Name = "RadioButtonDeplacer"
        Me.RadioButtonDeplacer.Size = New System.Drawing.Size(80, 17)
        Me.RadioButtonDeplacer.TabIndex = 3
        Me.RadioButtonDeplacer.TabStop = True
        Me.RadioButtonDeplacer.Text = "Déplacer"
        Me.RadioButtonDeplacer.UseVisualStyleBackColor = True
        '
        'RadioButtonCopier
        '
        Me.RadioButtonCopier.AutoSize = True
        Me.RadioButtonCopier.Location = New System.Drawing.Point(120, 65)
        Me.RadioButtonCopier.Name = "RadioButtonCopier"
        Me.RadioButtonCopier.Size = New System.Drawing.Size(80, 17)
        Me.RadioButtonCopier.TabIndex = 4
        Me.RadioButtonCopier.Text = "Copier"
        Me.RadioButtonCopier.UseVisualStyleBackColor = True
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
        'CopierVersAutreBiblio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AcceptButton = Me.ButtonValider
        Me.CancelButton = Me.ButtonFermer
        Me.ClientSize = New System.Drawing.Size(360, 120)
        Me.Controls.Add(Me.ButtonValider)
        Me.Controls.Add(Me.RadioButtonCopier)
        Me.Controls.Add(Me.RadioButtonDeplacer)
        Me.Controls.Add(Me.ComboBoxCollection)
        Me.Controls.Add(Me.ButtonFermer)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CopierVersAutreBiblio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Copier ou déplacer vers une autre collection"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonFermer As System.Windows.Forms.Button
    Friend WithEvents ComboBoxCollection As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonDeplacer As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCopier As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonValider As System.Windows.Forms.Button
End Class
