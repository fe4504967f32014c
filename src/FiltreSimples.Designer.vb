<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltreSimples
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
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.LabelChamp = New System.Windows.Forms.Label()
        Me.ComboBoxChamp = New System.Windows.Forms.ComboBox()
        Me.LabelValeur = New System.Windows.Forms.Label()
        Me.ComboBoxValeur = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Afficher les fiches dont le champ contient la valeur :"
        '
        'LabelChamp
        '
        Me.LabelChamp.AutoSize = True
        Me.LabelChamp.Location = New System.Drawing.Point(12, 45)
        Me.LabelChamp.Name = "LabelChamp"
        Me.LabelChamp.TabIndex = 1
        Me.LabelChamp.Text = "Champ :"
        '
        'ComboBoxChamp
        '
        Me.ComboBoxChamp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChamp.Location = New System.Drawing.Point(100, 42)
        Me.ComboBoxChamp.Name = "ComboBoxChamp"
        Me.ComboBoxChamp.Size = New System.Drawing.Size(248, 21)
        Me.ComboBoxChamp.TabIndex = 2
        '
        'LabelValeur
        '
        Me.LabelValeur.AutoSize = True
        Me.LabelValeur.Location = New System.Drawing.Point(12, 75)
        Me.LabelValeur.Name = "LabelValeur"
        Me.LabelValeur.TabIndex = 3
        Me.LabelValeur.Text = "Valeur :"
        '
        'ComboBoxValeur
        '
        Me.ComboBoxValeur.Location = New System.Drawing.Point(100, 72)
        Me.ComboBoxValeur.Name = "ComboBoxValeur"
        Me.ComboBoxValeur.Size = New System.Drawing.Size(248, 21)
        Me.ComboBoxValeur.TabIndex = 4
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(192, 105)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 5
        Me.ButtonOK.Text = "Filtrer"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonFermer
        '
        Me.ButtonFermer.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFermer.Location = New System.Drawing.Point(273, 105)
        Me.ButtonFermer.Name = "ButtonFermer"
        Me.ButtonFermer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFermer.TabIndex = 6
        Me.ButtonFermer.Text = "Annuler"
        Me.ButtonFermer.UseVisualStyleBackColor = True
        '
        'FiltreSimples
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFermer
        Me.ClientSize = New System.Drawing.Size(360, 140)
        Me.Controls.Add(Me.LabelChamp)
        Me.Controls.Add(Me.ComboBoxChamp)
        Me.Controls.Add(Me.LabelValeur)
        Me.Controls.Add(Me.ComboBoxValeur)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonFermer)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FiltreSimples"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Filtre par champ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonFermer As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents LabelChamp As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChamp As System.Windows.Forms.ComboBox
    Friend WithEvents LabelValeur As System.Windows.Forms.Label
    Friend WithEvents ComboBoxValeur As System.Windows.Forms.ComboBox
End Class
