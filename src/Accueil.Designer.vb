Partial Class Accueil
    Inherits System.Windows.Forms.Form

    Friend WithEvents AfficherToutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents RestaurerLaBaseDeDonnéeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents SupportTechniqueToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NameCouleur As DataGridViewTextBoxColumn
    Friend WithEvents SommaireToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As ToolStripSeparator
    Friend WithEvents RéappliquerDerniereRechercheToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LibéllésPersonnalisésToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripButton7 As ToolStripButton
    Friend WithEvents txtboxNbTirages As TextBox
    Friend WithEvents ToolStripButton8 As ToolStripButton
    Friend WithEvents ToolStripButton9 As ToolStripButton
    Friend WithEvents TextBoxCollecCourante As TextBox
    Friend WithEvents SequenceBindingSource As BindingSource
    Friend WithEvents SequenceTableAdapter As MonnaieDBDataSetTableAdapters.SequenceTableAdapter
    Friend WithEvents NameNuméro_Fiche As DataGridViewTextBoxColumn
    Friend WithEvents CollectionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NouvelleCollectionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OuvrirUneCollectionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem7 As ToolStripSeparator
    Friend WithEvents SupprimerUneCollectionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripSeparator
    Friend WithEvents RéinitialiserLaBaseDeDonnéeToolStripMenuItem As ToolStripMenuItem

    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Activer les styles visuels
        Application.EnableVisualStyles()

        ' Attendez que l'interface utilisateur soit prête avant de charger les données
        Application.DoEvents() ' Permet de s'assurer que l'interface utilisateur est initialisée

        ' Ajoutez le code d'initialisation après l'appel à InitializeComponent().
    End Sub
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripSplitButton
    Friend WithEvents CHAPITRECOMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FRANCELOISIRSCOMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AmazoncomToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBoxCommentaires As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents CheckBoxAacheter As CheckBox
    Friend WithEvents CheckBoxPrétéCaché As CheckBox
    Friend WithEvents TextBoxDatePret As TextBox
    Friend WithEvents DateTimePicker2 As DateTimePicker
End Class
