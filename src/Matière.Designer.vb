<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Matière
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonFermer = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ListeDataGridView = New System.Windows.Forms.DataGridView()
        Me.ColonneValeur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MonnaieDBDataSet = New Collec.MonnaieDBDataSet()
        Me.MatièreTableAdapter = New Collec.MonnaieDBDataSetTableAdapters.MatièreTableAdapter()
        CType(Me.ListeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonnaieDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Liste des genres : ajoutez, modifiez ou supprimez (touche Suppr) une ligne."
        '
        'ListeDataGridView
        '
        Me.ListeDataGridView.AutoGenerateColumns = False
        Me.ListeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColonneValeur})
        Me.ListeDataGridView.DataSource = Me.ListeBindingSource
        Me.ListeDataGridView.Location = New System.Drawing.Point(12, 40)
        Me.ListeDataGridView.Name = "ListeDataGridView"
        Me.ListeDataGridView.Size = New System.Drawing.Size(456, 260)
        Me.ListeDataGridView.TabIndex = 1
        '
        'ColonneValeur
        '
        Me.ColonneValeur.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColonneValeur.DataPropertyName = "Matière"
        Me.ColonneValeur.HeaderText = "Genre"
        Me.ColonneValeur.Name = "ColonneValeur"
        '
        'ListeBindingSource
        '
        Me.ListeBindingSource.DataMember = "Matière"
        Me.ListeBindingSource.DataSource = Me.MonnaieDBDataSet
        '
        'MonnaieDBDataSet
        '
        Me.MonnaieDBDataSet.DataSetName = "MonnaieDBDataSet"
        '
        'MatièreTableAdapter
        '
        Me.MatièreTableAdapter.ClearBeforeFill = True
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(312, 310)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 2
        Me.ButtonOK.Text = "Enregistrer"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonFermer
        '
        Me.ButtonFermer.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFermer.Location = New System.Drawing.Point(393, 310)
        Me.ButtonFermer.Name = "ButtonFermer"
        Me.ButtonFermer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFermer.TabIndex = 3
        Me.ButtonFermer.Text = "Annuler"
        Me.ButtonFermer.UseVisualStyleBackColor = True
        '
        'Matière
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFermer
        Me.ClientSize = New System.Drawing.Size(480, 345)
        Me.Controls.Add(Me.ListeDataGridView)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonFermer)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Matière"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste des genres"
        CType(Me.ListeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonnaieDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonFermer As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ListeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ColonneValeur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ListeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MonnaieDBDataSet As Collec.MonnaieDBDataSet
    Friend WithEvents MatièreTableAdapter As Collec.MonnaieDBDataSetTableAdapters.MatièreTableAdapter
End Class
