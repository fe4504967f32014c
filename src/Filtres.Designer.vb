<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Filtres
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
        Me.ComboBoxChamp1 = New System.Windows.Forms.ComboBox()
        Me.TextBoxValeur1 = New System.Windows.Forms.TextBox()
        Me.ComboBoxChamp2 = New System.Windows.Forms.ComboBox()
        Me.TextBoxValeur2 = New System.Windows.Forms.TextBox()
        Me.ComboBoxChamp3 = New System.Windows.Forms.ComboBox()
        Me.TextBoxValeur3 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Afficher les fiches dont chaque champ choisi contient sa valeur :"
        '
        'ComboBoxChamp1
        '
        Me.ComboBoxChamp1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChamp1.Location = New System.Drawing.Point(12, 45)
        Me.ComboBoxChamp1.Name = "ComboBoxChamp1"
        Me.ComboBoxChamp1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBoxChamp1.TabIndex = 1
        '
        'TextBoxValeur1
        '
        Me.TextBoxValeur1.Location = New System.Drawing.Point(180, 45)
        Me.TextBoxValeur1.Name = "TextBoxValeur1"
        Me.TextBoxValeur1.Size = New System.Drawing.Size(168, 21)
        Me.TextBoxValeur1.TabIndex = 2
        '
        'ComboBoxChamp2
        '
        Me.ComboBoxChamp2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChamp2.Location = New System.Drawing.Point(12, 75)
        Me.ComboBoxChamp2.Name = "ComboBoxChamp2"
        Me.ComboBoxChamp2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBoxChamp2.TabIndex = 3
        '
        'TextBoxValeur2
        '
        Me.TextBoxValeur2.Location = New System.Drawing.Point(180, 75)
        Me.TextBoxValeur2.Name = "TextBoxValeur2"
        Me.TextBoxValeur2.Size = New System.Drawing.Size(168, 21)
        Me.TextBoxValeur2.TabIndex = 4
        '
        'ComboBoxChamp3
        '
        Me.ComboBoxChamp3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChamp3.Location = New System.Drawing.Point(12, 105)
        Me.ComboBoxChamp3.Name = "ComboBoxChamp3"
        Me.ComboBoxChamp3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBoxChamp3.TabIndex = 5
        '
        'TextBoxValeur3
        '
        Me.TextBoxValeur3.Location = New System.Drawing.Point(180, 105)
        Me.TextBoxValeur3.Name = "TextBoxValeur3"
        Me.TextBoxValeur3.Size = New System.Drawing.Size(168, 21)
        Me.TextBoxValeur3.TabIndex = 6
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(192, 145)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 7
        Me.ButtonOK.Text = "Filtrer"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonFermer
        '
        Me.ButtonFermer.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFermer.Location = New System.Drawing.Point(273, 145)
        Me.ButtonFermer.Name = "ButtonFermer"
        Me.ButtonFermer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFermer.TabIndex = 8
        Me.ButtonFermer.Text = "Annuler"
        Me.ButtonFermer.UseVisualStyleBackColor = True
        '
        'Filtres
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFermer
        Me.ClientSize = New System.Drawing.Size(360, 180)
        Me.Controls.Add(Me.ComboBoxChamp1)
        Me.Controls.Add(Me.TextBoxValeur1)
        Me.Controls.Add(Me.ComboBoxChamp2)
        Me.Controls.Add(Me.TextBoxValeur2)
        Me.Controls.Add(Me.ComboBoxChamp3)
        Me.Controls.Add(Me.TextBoxValeur3)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonFermer)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Filtres"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Filtres cumulatifs"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonFermer As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ComboBoxChamp1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxValeur1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxChamp2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxValeur2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxChamp3 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxValeur3 As System.Windows.Forms.TextBox
End Class
