<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExporterVersExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GénérerCatalogueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GénérerCatalogueHtmlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripSeparator()
        Me.SauvegardesAutomatiquesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestaurerLaBaseDeDonnéeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouvelleCollectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirUneCollectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenommerUneVidéothèqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupprimerUneCollectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.AfficherToutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercheDeDoublonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificationsEnMasseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripSeparator()
        Me.RenuméroterLaFicheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToutRenuméroterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopierDansLaBibliothèqueCouranteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DéplacerDansUneAutreVidéothèqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.RéinitialiserLaBaseDeDonnéeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LibéllésPersonnalisésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.AmazoncomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CHAPITRECOMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FRANCELOISIRSCOMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SommaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SupportTechniqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiseÀJourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripSplitButton()
        Me.SaisieManuelleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportDepuisInternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_ImportInternet = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_ImportScan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.RéappliquerDerniereRechercheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_RechercheTextuelle = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollerLimageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupprimerLimageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherLimageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DupliquerTSMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeplacerTSMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransfererTSMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripSeparator()
        Me.SupprimerTSMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChercherImageTSMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChercherFromISBNMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChercherViaLeTitre = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MonnaieDBDataSet = New Collec.MonnaieDBDataSet()
        Me.MonnaieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SequenceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MatièreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CouleurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DevisesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MonnaieTableAdapter = New Collec.MonnaieDBDataSetTableAdapters.MonnaieTableAdapter()
        Me.SequenceTableAdapter = New Collec.MonnaieDBDataSetTableAdapters.SequenceTableAdapter()
        Me.PaysTableAdapter = New Collec.MonnaieDBDataSetTableAdapters.PaysTableAdapter()
        Me.CategorieTableAdapter = New Collec.MonnaieDBDataSetTableAdapters.CategorieTableAdapter()
        Me.CouleurTableAdapter = New Collec.MonnaieDBDataSetTableAdapters.CouleurTableAdapter()
        Me.EtatTableAdapter = New Collec.MonnaieDBDataSetTableAdapters.EtatTableAdapter()
        Me.MatièreTableAdapter = New Collec.MonnaieDBDataSetTableAdapters.MatièreTableAdapter()
        Me.DevisesTableAdapter = New Collec.MonnaieDBDataSetTableAdapters.DevisesTableAdapter()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.psd = New System.Windows.Forms.PageSetupDialog()
        Me.pDoc = New System.Drawing.Printing.PrintDocument()
        Me.pPreview = New System.Windows.Forms.PrintPreviewDialog()
        Me.MonnaieDataGridView = New System.Windows.Forms.DataGridView()
        Me.Num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Titre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lu = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Realisateur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Genre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Année = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Appréciation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nationalite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Acteurs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Scenariste = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitreOriginal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Duree = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Classification = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Recompense = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Particularité = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeSupport = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Possession = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CodeEAN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateAcquisition = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nbexemplaires = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aacheter = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Prété = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PreteA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreteLe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Date1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Chemin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lien = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommPerso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Résumé = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameNuméro_Fiche = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameCouleur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReversDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Qtite2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiametreOLDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PoidOLDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Possession2DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Percee2DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ValeurEstiméeOLDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PossessionOLDDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PerceeOLDDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PrixAchatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelAfficherTout = New System.Windows.Forms.Label()
        Me.PictureBoxSearch = New System.Windows.Forms.PictureBox()
        Me.TextBoxCollecCourante = New System.Windows.Forms.TextBox()
        Me.TextBoxSearch = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureSite = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBoxPercee = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAacheter = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBoxParticularite = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBoxClasseur = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtboxDiametre = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtboxNbTirages = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtboxRangee = New System.Windows.Forms.TextBox()
        Me.MatièreLabel = New System.Windows.Forms.Label()
        Me.MatièreComboBox = New System.Windows.Forms.ComboBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.EpoqueLabel = New System.Windows.Forms.Label()
        Me.CouleurComboBox = New System.Windows.Forms.ComboBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.PaysLabel = New System.Windows.Forms.Label()
        Me.PaysComboBox = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBoxCategorie = New System.Windows.Forms.ComboBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.AversPictureBox = New System.Windows.Forms.PictureBox()
        Me.TextBoxReperePourCentrerImage = New System.Windows.Forms.TextBox()
        Me.BtAvers = New System.Windows.Forms.Button()
        Me.Button_Paste = New System.Windows.Forms.Button()
        Me.Button_Sup_Image = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxEtat = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtBoxPosition = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtBoxPage = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxRecompense = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxGraveur = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxEAN = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtBoxDateAcq = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ValeurEstimeeTextBox = New System.Windows.Forms.TextBox()
        Me.DevisesComboBox = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.QuantitéTextBox = New System.Windows.Forms.TextBox()
        Me.CheckBoxPossession = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.LabelJoursPret = New System.Windows.Forms.Label()
        Me.CheckBoxPrétéCaché = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxDatePret = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBoxDateRetour = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxChemin = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtboxPoid = New System.Windows.Forms.TextBox()
        Me.txtLien = New System.Windows.Forms.Label()
        Me.ButtonEditer = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxCommentaires = New System.Windows.Forms.TextBox()
        Me.NotesLabel = New System.Windows.Forms.Label()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.MonnaieDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonnaieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SequenceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatièreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CouleurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DevisesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonnaieDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureSite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AversPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.CollectionToolStripMenuItem, Me.OutilsToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        'FichierToolStripMenuItem
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExporterVersExcelToolStripMenuItem, Me.GénérerCatalogueToolStripMenuItem, Me.GénérerCatalogueHtmlToolStripMenuItem, Me.ToolStripMenuItem25, Me.SauvegardesAutomatiquesToolStripMenuItem, Me.RestaurerLaBaseDeDonnéeToolStripMenuItem, Me.ToolStripMenuItem2, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Text = "&Fichier"
        'ExporterVersExcelToolStripMenuItem
        Me.ExporterVersExcelToolStripMenuItem.Name = "ExporterVersExcelToolStripMenuItem"
        Me.ExporterVersExcelToolStripMenuItem.Text = "Exporter vers Excel"
        'GénérerCatalogueToolStripMenuItem
        Me.GénérerCatalogueToolStripMenuItem.Name = "GénérerCatalogueToolStripMenuItem"
        Me.GénérerCatalogueToolStripMenuItem.Text = "Générer un catalogue"
        'GénérerCatalogueHtmlToolStripMenuItem
        Me.GénérerCatalogueHtmlToolStripMenuItem.Name = "GénérerCatalogueHtmlToolStripMenuItem"
        Me.GénérerCatalogueHtmlToolStripMenuItem.Text = "Générer un catalogue HTML"
        'ToolStripMenuItem25
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        'SauvegardesAutomatiquesToolStripMenuItem
        Me.SauvegardesAutomatiquesToolStripMenuItem.Name = "SauvegardesAutomatiquesToolStripMenuItem"
        Me.SauvegardesAutomatiquesToolStripMenuItem.Text = "Sauvegardes automatiques"
        'RestaurerLaBaseDeDonnéeToolStripMenuItem
        Me.RestaurerLaBaseDeDonnéeToolStripMenuItem.Name = "RestaurerLaBaseDeDonnéeToolStripMenuItem"
        Me.RestaurerLaBaseDeDonnéeToolStripMenuItem.Text = "Restaurer la base de données"
        'ToolStripMenuItem2
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        'QuitterToolStripMenuItem
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        'CollectionToolStripMenuItem
        Me.CollectionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouvelleCollectionToolStripMenuItem, Me.OuvrirUneCollectionToolStripMenuItem, Me.RenommerUneVidéothèqueToolStripMenuItem, Me.SupprimerUneCollectionToolStripMenuItem, Me.ToolStripMenuItem7, Me.AfficherToutToolStripMenuItem, Me.RechercheDeDoublonsToolStripMenuItem, Me.ModificationsEnMasseToolStripMenuItem, Me.ToolStripMenuItem23, Me.RenuméroterLaFicheToolStripMenuItem, Me.ToutRenuméroterToolStripMenuItem, Me.ToolStripMenuItem10, Me.CopierDansLaBibliothèqueCouranteToolStripMenuItem, Me.DéplacerDansUneAutreVidéothèqueToolStripMenuItem, Me.ToolStripMenuItem8, Me.RéinitialiserLaBaseDeDonnéeToolStripMenuItem})
        Me.CollectionToolStripMenuItem.Name = "CollectionToolStripMenuItem"
        Me.CollectionToolStripMenuItem.Text = "&Collection"
        'NouvelleCollectionToolStripMenuItem
        Me.NouvelleCollectionToolStripMenuItem.Name = "NouvelleCollectionToolStripMenuItem"
        Me.NouvelleCollectionToolStripMenuItem.Text = "Nouvelle collection"
        'OuvrirUneCollectionToolStripMenuItem
        Me.OuvrirUneCollectionToolStripMenuItem.Name = "OuvrirUneCollectionToolStripMenuItem"
        Me.OuvrirUneCollectionToolStripMenuItem.Text = "Ouvrir une collection"
        'RenommerUneVidéothèqueToolStripMenuItem
        Me.RenommerUneVidéothèqueToolStripMenuItem.Name = "RenommerUneVidéothèqueToolStripMenuItem"
        Me.RenommerUneVidéothèqueToolStripMenuItem.Text = "Renommer la collection"
        'SupprimerUneCollectionToolStripMenuItem
        Me.SupprimerUneCollectionToolStripMenuItem.Name = "SupprimerUneCollectionToolStripMenuItem"
        Me.SupprimerUneCollectionToolStripMenuItem.Text = "Supprimer une collection"
        'ToolStripMenuItem7
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        'AfficherToutToolStripMenuItem
        Me.AfficherToutToolStripMenuItem.Name = "AfficherToutToolStripMenuItem"
        Me.AfficherToutToolStripMenuItem.Text = "Afficher tout"
        'RechercheDeDoublonsToolStripMenuItem
        Me.RechercheDeDoublonsToolStripMenuItem.Name = "RechercheDeDoublonsToolStripMenuItem"
        Me.RechercheDeDoublonsToolStripMenuItem.Text = "Recherche de doublons"
        'ModificationsEnMasseToolStripMenuItem
        Me.ModificationsEnMasseToolStripMenuItem.Name = "ModificationsEnMasseToolStripMenuItem"
        Me.ModificationsEnMasseToolStripMenuItem.Text = "Modifications en masse"
        'ToolStripMenuItem23
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        'RenuméroterLaFicheToolStripMenuItem
        Me.RenuméroterLaFicheToolStripMenuItem.Name = "RenuméroterLaFicheToolStripMenuItem"
        Me.RenuméroterLaFicheToolStripMenuItem.Text = "Renuméroter la fiche"
        'ToutRenuméroterToolStripMenuItem
        Me.ToutRenuméroterToolStripMenuItem.Name = "ToutRenuméroterToolStripMenuItem"
        Me.ToutRenuméroterToolStripMenuItem.Text = "Tout renuméroter"
        'ToolStripMenuItem10
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        'CopierDansLaBibliothèqueCouranteToolStripMenuItem
        Me.CopierDansLaBibliothèqueCouranteToolStripMenuItem.Name = "CopierDansLaBibliothèqueCouranteToolStripMenuItem"
        Me.CopierDansLaBibliothèqueCouranteToolStripMenuItem.Text = "Copier les fiches sélectionnées dans la collection"
        'DéplacerDansUneAutreVidéothèqueToolStripMenuItem
        Me.DéplacerDansUneAutreVidéothèqueToolStripMenuItem.Name = "DéplacerDansUneAutreVidéothèqueToolStripMenuItem"
        Me.DéplacerDansUneAutreVidéothèqueToolStripMenuItem.Text = "Copier ou déplacer vers une autre collection"
        'ToolStripMenuItem8
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        'RéinitialiserLaBaseDeDonnéeToolStripMenuItem
        Me.RéinitialiserLaBaseDeDonnéeToolStripMenuItem.Name = "RéinitialiserLaBaseDeDonnéeToolStripMenuItem"
        Me.RéinitialiserLaBaseDeDonnéeToolStripMenuItem.Text = "Réinitialiser la base de données"
        'OutilsToolStripMenuItem
        Me.OutilsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.LibéllésPersonnalisésToolStripMenuItem, Me.ToolStripMenuItem22, Me.ToolStripMenuItem9, Me.AmazoncomToolStripMenuItem, Me.CHAPITRECOMToolStripMenuItem, Me.FRANCELOISIRSCOMToolStripMenuItem})
        Me.OutilsToolStripMenuItem.Name = "OutilsToolStripMenuItem"
        Me.OutilsToolStripMenuItem.Text = "&Outils"
        'ToolStripMenuItem12
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Text = "Options"
        'LibéllésPersonnalisésToolStripMenuItem
        Me.LibéllésPersonnalisésToolStripMenuItem.Name = "LibéllésPersonnalisésToolStripMenuItem"
        Me.LibéllésPersonnalisésToolStripMenuItem.Text = "Libellés personnalisés"
        'ToolStripMenuItem22
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Text = "Déplacer les champs"
        'ToolStripMenuItem9
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        'AmazoncomToolStripMenuItem
        Me.AmazoncomToolStripMenuItem.Name = "AmazoncomToolStripMenuItem"
        Me.AmazoncomToolStripMenuItem.Text = "Rechercher le titre sur Amazon.com"
        'CHAPITRECOMToolStripMenuItem
        Me.CHAPITRECOMToolStripMenuItem.Name = "CHAPITRECOMToolStripMenuItem"
        Me.CHAPITRECOMToolStripMenuItem.Text = "Rechercher le titre sur Chapitre.com"
        'FRANCELOISIRSCOMToolStripMenuItem
        Me.FRANCELOISIRSCOMToolStripMenuItem.Name = "FRANCELOISIRSCOMToolStripMenuItem"
        Me.FRANCELOISIRSCOMToolStripMenuItem.Text = "Rechercher le titre sur FranceLoisirs.com"
        'ToolStripMenuItem1
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SommaireToolStripMenuItem, Me.ToolStripMenuItem4, Me.SupportTechniqueToolStripMenuItem, Me.MiseÀJourToolStripMenuItem, Me.ToolStripMenuItem6, Me.ToolStripMenuItem5})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "&?"
        'SommaireToolStripMenuItem
        Me.SommaireToolStripMenuItem.Name = "SommaireToolStripMenuItem"
        Me.SommaireToolStripMenuItem.Text = "Sommaire de l'aide"
        'ToolStripMenuItem4
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        'SupportTechniqueToolStripMenuItem
        Me.SupportTechniqueToolStripMenuItem.Name = "SupportTechniqueToolStripMenuItem"
        Me.SupportTechniqueToolStripMenuItem.Text = "Contacter le support technique"
        'MiseÀJourToolStripMenuItem
        Me.MiseÀJourToolStripMenuItem.Name = "MiseÀJourToolStripMenuItem"
        Me.MiseÀJourToolStripMenuItem.Text = "Rechercher une mise à jour"
        'ToolStripMenuItem6
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        'ToolStripMenuItem5
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "Acheter la version complète"
        'ToolStrip1
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButton_ImportInternet, Me.ToolStripButton_ImportScan, Me.ToolStripSeparator2, Me.ToolStripSplitButton1, Me.ToolStripButton12, Me.ToolStripButton_RechercheTextuelle, Me.ToolStripButton9, Me.ToolStripSeparator5, Me.ToolStripButton7, Me.ToolStripButton8})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1000, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        'BindingNavigatorAddNewItem
        Me.BindingNavigatorAddNewItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaisieManuelleToolStripMenuItem, Me.ImportDepuisInternetToolStripMenuItem})
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Nouvelle fiche"
        Me.BindingNavigatorAddNewItem.ToolTipText = "Ajouter une fiche"
        'SaisieManuelleToolStripMenuItem
        Me.SaisieManuelleToolStripMenuItem.Name = "SaisieManuelleToolStripMenuItem"
        Me.SaisieManuelleToolStripMenuItem.Text = "Saisie manuelle"
        'ImportDepuisInternetToolStripMenuItem
        Me.ImportDepuisInternetToolStripMenuItem.Name = "ImportDepuisInternetToolStripMenuItem"
        Me.ImportDepuisInternetToolStripMenuItem.Text = "Import depuis Internet"
        'BindingNavigatorDeleteItem
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        Me.BindingNavigatorDeleteItem.ToolTipText = "Supprimer la fiche"
        'ToolStripButton_ImportInternet
        Me.ToolStripButton_ImportInternet.Name = "ToolStripButton_ImportInternet"
        Me.ToolStripButton_ImportInternet.Text = "Internet"
        Me.ToolStripButton_ImportInternet.ToolTipText = "Importer une fiche depuis Internet"
        'ToolStripButton_ImportScan
        Me.ToolStripButton_ImportScan.Name = "ToolStripButton_ImportScan"
        Me.ToolStripButton_ImportScan.Text = "Code EAN"
        Me.ToolStripButton_ImportScan.ToolTipText = "Importer une fiche par son code EAN"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        'ToolStripSplitButton1
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem3, Me.RéappliquerDerniereRechercheToolStripMenuItem})
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Text = "Afficher tout"
        Me.ToolStripSplitButton1.ToolTipText = "Afficher toutes les fiches de la collection"
        'ToolStripMenuItem11
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Text = "Filtres simples"
        'ToolStripMenuItem3
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        'RéappliquerDerniereRechercheToolStripMenuItem
        Me.RéappliquerDerniereRechercheToolStripMenuItem.Name = "RéappliquerDerniereRechercheToolStripMenuItem"
        Me.RéappliquerDerniereRechercheToolStripMenuItem.Text = "Réappliquer la dernière recherche"
        'ToolStripButton12
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Text = "Filtres"
        Me.ToolStripButton12.ToolTipText = "Filtres cumulatifs"
        'ToolStripButton_RechercheTextuelle
        Me.ToolStripButton_RechercheTextuelle.Name = "ToolStripButton_RechercheTextuelle"
        Me.ToolStripButton_RechercheTextuelle.Text = "Recherche"
        Me.ToolStripButton_RechercheTextuelle.ToolTipText = "Recherche rapide"
        'ToolStripButton9
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "Récapitulatif"
        Me.ToolStripButton9.ToolTipText = "Récapitulatif de la collection"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        'ToolStripButton7
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "Export Calc"
        Me.ToolStripButton7.ToolTipText = "Exporter la liste vers OpenOffice Calc"
        'ToolStripButton8
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Text = "Import tableur"
        Me.ToolStripButton8.ToolTipText = "Importer une liste depuis un tableur (XLS, XLSX, ODS)"
        'ContextMenuStrip1
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem24, Me.CollerLimageToolStripMenuItem, Me.SupprimerLimageToolStripMenuItem, Me.RechercherLimageToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        'ToolStripMenuItem24
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Text = "Copier l'image"
        'CollerLimageToolStripMenuItem
        Me.CollerLimageToolStripMenuItem.Name = "CollerLimageToolStripMenuItem"
        Me.CollerLimageToolStripMenuItem.Text = "Coller l'image"
        'SupprimerLimageToolStripMenuItem
        Me.SupprimerLimageToolStripMenuItem.Name = "SupprimerLimageToolStripMenuItem"
        Me.SupprimerLimageToolStripMenuItem.Text = "Supprimer l'image"
        'RechercherLimageToolStripMenuItem
        Me.RechercherLimageToolStripMenuItem.Name = "RechercherLimageToolStripMenuItem"
        Me.RechercherLimageToolStripMenuItem.Text = "Rechercher une image"
        'ContextMenuStrip2
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DupliquerTSMenu, Me.DeplacerTSMenu, Me.TransfererTSMenu, Me.ToolStripMenuItem27, Me.SupprimerTSMenu, Me.ToolStripMenuItem26, Me.ChercherImageTSMenu, Me.ChercherFromISBNMenu, Me.ChercherViaLeTitre})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        'DupliquerTSMenu
        Me.DupliquerTSMenu.Name = "DupliquerTSMenu"
        Me.DupliquerTSMenu.Text = "Dupliquer la fiche"
        'DeplacerTSMenu
        Me.DeplacerTSMenu.Name = "DeplacerTSMenu"
        Me.DeplacerTSMenu.Text = "Changer le numéro de la fiche"
        'TransfererTSMenu
        Me.TransfererTSMenu.Name = "TransfererTSMenu"
        Me.TransfererTSMenu.Text = "Transférer vers une autre collection"
        'ToolStripMenuItem27
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        'SupprimerTSMenu
        Me.SupprimerTSMenu.Name = "SupprimerTSMenu"
        Me.SupprimerTSMenu.Text = "Supprimer la fiche"
        'ToolStripMenuItem26
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        'ChercherImageTSMenu
        Me.ChercherImageTSMenu.Name = "ChercherImageTSMenu"
        Me.ChercherImageTSMenu.Text = "Chercher une image pour la fiche"
        'ChercherFromISBNMenu
        Me.ChercherFromISBNMenu.Name = "ChercherFromISBNMenu"
        Me.ChercherFromISBNMenu.Text = "Chercher sur Internet par le code EAN"
        'ChercherViaLeTitre
        Me.ChercherViaLeTitre.Name = "ChercherViaLeTitre"
        Me.ChercherViaLeTitre.Text = "Chercher sur Internet par le titre"
        'StatusStrip1
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 678)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1000, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        'ToolStripStatusLabel1
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "0 fiche(s)"
        'ToolStripStatusLabel2
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Text = "Valeur totale :"
        'MonnaieDBDataSet
        Me.MonnaieDBDataSet.DataSetName = "MonnaieDBDataSet"
        Me.MonnaieDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'MonnaieBindingSource
        Me.MonnaieBindingSource.DataMember = "Monnaie"
        Me.MonnaieBindingSource.DataSource = Me.MonnaieDBDataSet
        'SequenceBindingSource
        Me.SequenceBindingSource.DataMember = "Sequence"
        Me.SequenceBindingSource.DataSource = Me.MonnaieDBDataSet
        'PaysBindingSource
        Me.PaysBindingSource.DataMember = "Pays"
        Me.PaysBindingSource.DataSource = Me.MonnaieDBDataSet
        'CategorieBindingSource
        Me.CategorieBindingSource.DataMember = "Categorie"
        Me.CategorieBindingSource.DataSource = Me.MonnaieDBDataSet
        'MatièreBindingSource
        Me.MatièreBindingSource.DataMember = "Matière"
        Me.MatièreBindingSource.DataSource = Me.MonnaieDBDataSet
        'CouleurBindingSource
        Me.CouleurBindingSource.DataMember = "Couleur"
        Me.CouleurBindingSource.DataSource = Me.MonnaieDBDataSet
        'DevisesBindingSource
        Me.DevisesBindingSource.DataMember = "Devises"
        Me.DevisesBindingSource.DataSource = Me.MonnaieDBDataSet
        'OpenFileDialog1
        Me.OpenFileDialog1.FileName = ""
        'pPreview
        Me.pPreview.Document = Me.pDoc
        Me.pPreview.Name = "pPreview"
        'psd
        Me.psd.Document = Me.pDoc
        'MonnaieDataGridView
        Me.MonnaieDataGridView.AllowUserToAddRows = False
        Me.MonnaieDataGridView.AllowUserToDeleteRows = False
        Me.MonnaieDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MonnaieDataGridView.AutoGenerateColumns = False
        Me.MonnaieDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MonnaieDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Num, Me.Titre, Me.Lu, Me.Realisateur, Me.Genre, Me.Année, Me.Appréciation, Me.Nationalite, Me.Acteurs, Me.Scenariste, Me.TitreOriginal, Me.Duree, Me.Classification, Me.Recompense, Me.Particularité, Me.TypeSupport, Me.Possession, Me.CodeEAN, Me.DateAcquisition, Me.Prix, Me.Nbexemplaires, Me.Aacheter, Me.Prété, Me.PreteA, Me.PreteLe, Me.Date1, Me.Chemin, Me.Lien, Me.CommPerso, Me.Résumé})
        Me.MonnaieDataGridView.ContextMenuStrip = Me.ContextMenuStrip2
        Me.MonnaieDataGridView.DataSource = Me.MonnaieBindingSource
        Me.MonnaieDataGridView.Location = New System.Drawing.Point(8, 98)
        Me.MonnaieDataGridView.Name = "MonnaieDataGridView"
        Me.MonnaieDataGridView.RowHeadersWidth = 24
        Me.MonnaieDataGridView.Size = New System.Drawing.Size(500, 576)
        Me.MonnaieDataGridView.TabIndex = 3
        'Num
        Me.Num.DataPropertyName = "Seq"
        Me.Num.HeaderText = "N°"
        Me.Num.Name = "Num"
        Me.Num.Width = 45
        'Titre
        Me.Titre.DataPropertyName = "Particularite"
        Me.Titre.HeaderText = "Titre"
        Me.Titre.Name = "Titre"
        Me.Titre.Width = 200
        'Lu
        Me.Lu.DataPropertyName = "Percee"
        Me.Lu.HeaderText = "Vu"
        Me.Lu.Name = "Lu"
        Me.Lu.Width = 35
        'Realisateur
        Me.Realisateur.DataPropertyName = "Diametre"
        Me.Realisateur.HeaderText = "Réalisateur"
        Me.Realisateur.Name = "Realisateur"
        Me.Realisateur.Width = 120
        'Genre
        Me.Genre.DataPropertyName = "Matière"
        Me.Genre.HeaderText = "Genre"
        Me.Genre.Name = "Genre"
        Me.Genre.Width = 90
        'Année
        Me.Année.DataPropertyName = "Année"
        Me.Année.HeaderText = "Année"
        Me.Année.Name = "Année"
        Me.Année.Width = 50
        'Appréciation
        Me.Appréciation.DataPropertyName = "Epoque"
        Me.Appréciation.HeaderText = "Appréciation"
        Me.Appréciation.Name = "Appréciation"
        Me.Appréciation.Width = 90
        'Nationalite
        Me.Nationalite.DataPropertyName = "Etat"
        Me.Nationalite.HeaderText = "Pays"
        Me.Nationalite.Name = "Nationalite"
        Me.Nationalite.Width = 80
        'Acteurs
        Me.Acteurs.DataPropertyName = "NbTirage"
        Me.Acteurs.HeaderText = "Acteurs"
        Me.Acteurs.Name = "Acteurs"
        Me.Acteurs.Width = 150
        'Scenariste
        Me.Scenariste.DataPropertyName = "Rangee"
        Me.Scenariste.HeaderText = "Scénariste"
        Me.Scenariste.Name = "Scenariste"
        Me.Scenariste.Width = 100
        'TitreOriginal
        Me.TitreOriginal.DataPropertyName = "Classeur"
        Me.TitreOriginal.HeaderText = "Titre original"
        Me.TitreOriginal.Name = "TitreOriginal"
        Me.TitreOriginal.Width = 150
        'Duree
        Me.Duree.DataPropertyName = "Page"
        Me.Duree.HeaderText = "Durée"
        Me.Duree.Name = "Duree"
        Me.Duree.Width = 55
        'Classification
        Me.Classification.DataPropertyName = "Pays"
        Me.Classification.HeaderText = "Public"
        Me.Classification.Name = "Classification"
        Me.Classification.Width = 80
        'Recompense
        Me.Recompense.DataPropertyName = "Perso5"
        Me.Recompense.HeaderText = "Récompense"
        Me.Recompense.Name = "Recompense"
        Me.Recompense.Width = 100
        'Particularité
        Me.Particularité.DataPropertyName = "Graveur"
        Me.Particularité.HeaderText = "Particularité"
        Me.Particularité.Name = "Particularité"
        Me.Particularité.Width = 100
        'TypeSupport
        Me.TypeSupport.DataPropertyName = "Categorie"
        Me.TypeSupport.HeaderText = "Support"
        Me.TypeSupport.Name = "TypeSupport"
        Me.TypeSupport.Width = 70
        'Possession
        Me.Possession.DataPropertyName = "Possession"
        Me.Possession.HeaderText = "Possession"
        Me.Possession.Name = "Possession"
        Me.Possession.Width = 65
        'CodeEAN
        Me.CodeEAN.DataPropertyName = "Perso1"
        Me.CodeEAN.HeaderText = "Code EAN"
        Me.CodeEAN.Name = "CodeEAN"
        Me.CodeEAN.Width = 100
        'DateAcquisition
        Me.DateAcquisition.DataPropertyName = "DateAcquisition"
        DataGridViewCellStyle1.Format = "d"
        Me.DateAcquisition.DefaultCellStyle = DataGridViewCellStyle1
        Me.DateAcquisition.HeaderText = "Date d'acquisition"
        Me.DateAcquisition.Name = "DateAcquisition"
        Me.DateAcquisition.Width = 90
        'Prix
        Me.Prix.DataPropertyName = "Valeur estimée"
        Me.Prix.HeaderText = "Prix"
        Me.Prix.Name = "Prix"
        Me.Prix.Width = 60
        'Nbexemplaires
        Me.Nbexemplaires.DataPropertyName = "Qtite"
        Me.Nbexemplaires.HeaderText = "Nb exemplaires"
        Me.Nbexemplaires.Name = "Nbexemplaires"
        Me.Nbexemplaires.Width = 60
        'Aacheter
        Me.Aacheter.DataPropertyName = "Aacheter"
        Me.Aacheter.HeaderText = "À voir"
        Me.Aacheter.Name = "Aacheter"
        Me.Aacheter.Width = 50
        'Prété
        Me.Prété.DataPropertyName = "Prété"
        Me.Prété.HeaderText = "Prêté"
        Me.Prété.Name = "Prété"
        Me.Prété.Width = 45
        'PreteA
        Me.PreteA.DataPropertyName = "Perso"
        Me.PreteA.HeaderText = "Prêté à"
        Me.PreteA.Name = "PreteA"
        Me.PreteA.Width = 100
        'PreteLe
        Me.PreteLe.DataPropertyName = "PrétéLe"
        DataGridViewCellStyle2.Format = "d"
        Me.PreteLe.DefaultCellStyle = DataGridViewCellStyle2
        Me.PreteLe.HeaderText = "Prêté le"
        Me.PreteLe.Name = "PreteLe"
        Me.PreteLe.Width = 80
        'Date1
        Me.Date1.DataPropertyName = "Date1"
        DataGridViewCellStyle3.Format = "d"
        Me.Date1.DefaultCellStyle = DataGridViewCellStyle3
        Me.Date1.HeaderText = "Date de retour"
        Me.Date1.Name = "Date1"
        Me.Date1.Width = 80
        'Chemin
        Me.Chemin.DataPropertyName = "Chemin"
        Me.Chemin.HeaderText = "Chemin"
        Me.Chemin.Name = "Chemin"
        Me.Chemin.Width = 150
        'Lien
        Me.Lien.DataPropertyName = "Poid"
        Me.Lien.HeaderText = "Lien"
        Me.Lien.Name = "Lien"
        Me.Lien.Width = 150
        'CommPerso
        Me.CommPerso.DataPropertyName = "CommPerso"
        Me.CommPerso.HeaderText = "Notes perso"
        Me.CommPerso.Name = "CommPerso"
        Me.CommPerso.Width = 150
        'Résumé
        Me.Résumé.DataPropertyName = "Notes"
        Me.Résumé.HeaderText = "Résumé"
        Me.Résumé.Name = "Résumé"
        Me.Résumé.Width = 200
        'NameNuméro_Fiche
        Me.NameNuméro_Fiche.DataPropertyName = "Seq"
        Me.NameNuméro_Fiche.HeaderText = "N°"
        Me.NameNuméro_Fiche.Name = "NameNuméro_Fiche"
        'NameCouleur
        Me.NameCouleur.DataPropertyName = "Couleur"
        Me.NameCouleur.HeaderText = "Appréciation"
        Me.NameCouleur.Name = "NameCouleur"
        'ReversDataGridViewImageColumn
        Me.ReversDataGridViewImageColumn.DataPropertyName = "Avers"
        Me.ReversDataGridViewImageColumn.HeaderText = "Image"
        Me.ReversDataGridViewImageColumn.Name = "ReversDataGridViewImageColumn"
        'Qtite2DataGridViewTextBoxColumn
        Me.Qtite2DataGridViewTextBoxColumn.DataPropertyName = "Qtite"
        Me.Qtite2DataGridViewTextBoxColumn.HeaderText = "Nb exemplaires"
        Me.Qtite2DataGridViewTextBoxColumn.Name = "Qtite2DataGridViewTextBoxColumn"
        'DiametreOLDDataGridViewTextBoxColumn
        Me.DiametreOLDDataGridViewTextBoxColumn.DataPropertyName = "Diametre"
        Me.DiametreOLDDataGridViewTextBoxColumn.HeaderText = "Réalisateur"
        Me.DiametreOLDDataGridViewTextBoxColumn.Name = "DiametreOLDDataGridViewTextBoxColumn"
        'PoidOLDDataGridViewTextBoxColumn
        Me.PoidOLDDataGridViewTextBoxColumn.DataPropertyName = "Poid"
        Me.PoidOLDDataGridViewTextBoxColumn.HeaderText = "Lien"
        Me.PoidOLDDataGridViewTextBoxColumn.Name = "PoidOLDDataGridViewTextBoxColumn"
        'Possession2DataGridViewCheckBoxColumn
        Me.Possession2DataGridViewCheckBoxColumn.DataPropertyName = "Possession"
        Me.Possession2DataGridViewCheckBoxColumn.HeaderText = "Possession"
        Me.Possession2DataGridViewCheckBoxColumn.Name = "Possession2DataGridViewCheckBoxColumn"
        'Percee2DataGridViewCheckBoxColumn
        Me.Percee2DataGridViewCheckBoxColumn.DataPropertyName = "Percee"
        Me.Percee2DataGridViewCheckBoxColumn.HeaderText = "Vu"
        Me.Percee2DataGridViewCheckBoxColumn.Name = "Percee2DataGridViewCheckBoxColumn"
        'ValeurEstiméeOLDDataGridViewTextBoxColumn
        Me.ValeurEstiméeOLDDataGridViewTextBoxColumn.DataPropertyName = "Valeur estimée"
        Me.ValeurEstiméeOLDDataGridViewTextBoxColumn.HeaderText = "Prix"
        Me.ValeurEstiméeOLDDataGridViewTextBoxColumn.Name = "ValeurEstiméeOLDDataGridViewTextBoxColumn"
        'PossessionOLDDataGridViewCheckBoxColumn
        Me.PossessionOLDDataGridViewCheckBoxColumn.DataPropertyName = "Possession"
        Me.PossessionOLDDataGridViewCheckBoxColumn.HeaderText = "Possession"
        Me.PossessionOLDDataGridViewCheckBoxColumn.Name = "PossessionOLDDataGridViewCheckBoxColumn"
        'PerceeOLDDataGridViewCheckBoxColumn
        Me.PerceeOLDDataGridViewCheckBoxColumn.DataPropertyName = "Percee"
        Me.PerceeOLDDataGridViewCheckBoxColumn.HeaderText = "Vu"
        Me.PerceeOLDDataGridViewCheckBoxColumn.Name = "PerceeOLDDataGridViewCheckBoxColumn"
        'PrixAchatDataGridViewTextBoxColumn
        Me.PrixAchatDataGridViewTextBoxColumn.DataPropertyName = "Valeur estimée"
        Me.PrixAchatDataGridViewTextBoxColumn.HeaderText = "Prix"
        Me.PrixAchatDataGridViewTextBoxColumn.Name = "PrixAchatDataGridViewTextBoxColumn"
        'LabelAfficherTout
        Me.LabelAfficherTout.AutoSize = True
        Me.LabelAfficherTout.Location = New System.Drawing.Point(210, 54)
        Me.LabelAfficherTout.Name = "LabelAfficherTout"
        Me.LabelAfficherTout.Text = "Affichage filtré"
        Me.LabelAfficherTout.Visible = False
        'PictureBoxSearch
        Me.PictureBoxSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxSearch.Location = New System.Drawing.Point(118, 70)
        Me.PictureBoxSearch.Name = "PictureBoxSearch"
        Me.PictureBoxSearch.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxSearch.TabStop = False
        'TextBoxCollecCourante
        Me.TextBoxCollecCourante.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBoxCollecCourante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCollecCourante.Location = New System.Drawing.Point(140, 70)
        Me.TextBoxCollecCourante.Name = "TextBoxCollecCourante"
        Me.TextBoxCollecCourante.ReadOnly = True
        Me.TextBoxCollecCourante.Size = New System.Drawing.Size(240, 22)
        Me.TextBoxCollecCourante.TabIndex = 4
        Me.TextBoxCollecCourante.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBoxSearch
        Me.TextBoxSearch.Location = New System.Drawing.Point(140, 70)
        Me.TextBoxSearch.Name = "TextBoxSearch"
        Me.TextBoxSearch.Size = New System.Drawing.Size(242, 22)
        Me.TextBoxSearch.TabIndex = 5
        Me.TextBoxSearch.Visible = False
        'PictureBox2
        Me.PictureBox2.Location = New System.Drawing.Point(386, 70)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.TabStop = False
        'PictureBox1
        Me.PictureBox1.Location = New System.Drawing.Point(926, 52)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox1.TabStop = False
        'PictureSite
        Me.PictureSite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureSite.Location = New System.Drawing.Point(961, 52)
        Me.PictureSite.Name = "PictureSite"
        Me.PictureSite.Size = New System.Drawing.Size(29, 29)
        Me.PictureSite.TabStop = False
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(520, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "N° :"
        'CheckBoxPercee
        Me.CheckBoxPercee.AutoSize = True
        Me.CheckBoxPercee.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MonnaieBindingSource, "Percee", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CheckBoxPercee.Location = New System.Drawing.Point(684, 101)
        Me.CheckBoxPercee.Name = "CheckBoxPercee"
        Me.CheckBoxPercee.TabIndex = 6
        Me.CheckBoxPercee.Text = "Vu"
        Me.CheckBoxPercee.UseVisualStyleBackColor = True
        'CheckBoxAacheter
        Me.CheckBoxAacheter.AutoSize = True
        Me.CheckBoxAacheter.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MonnaieBindingSource, "Aacheter", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CheckBoxAacheter.Location = New System.Drawing.Point(734, 101)
        Me.CheckBoxAacheter.Name = "CheckBoxAacheter"
        Me.CheckBoxAacheter.TabIndex = 7
        Me.CheckBoxAacheter.Text = "À voir"
        Me.CheckBoxAacheter.UseVisualStyleBackColor = True
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(520, 126)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Titre :"
        'TextBoxParticularite
        Me.TextBoxParticularite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Particularite", True))
        Me.TextBoxParticularite.Location = New System.Drawing.Point(610, 123)
        Me.TextBoxParticularite.Name = "TextBoxParticularite"
        Me.TextBoxParticularite.Size = New System.Drawing.Size(220, 20)
        Me.TextBoxParticularite.TabIndex = 8
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(520, 149)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Titre original :"
        'TextBoxClasseur
        Me.TextBoxClasseur.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Classeur", True))
        Me.TextBoxClasseur.Location = New System.Drawing.Point(610, 146)
        Me.TextBoxClasseur.Name = "TextBoxClasseur"
        Me.TextBoxClasseur.Size = New System.Drawing.Size(220, 20)
        Me.TextBoxClasseur.TabIndex = 9
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(520, 172)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Réalisateur :"
        'TxtboxDiametre
        Me.TxtboxDiametre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Diametre", True))
        Me.TxtboxDiametre.Location = New System.Drawing.Point(610, 169)
        Me.TxtboxDiametre.Name = "TxtboxDiametre"
        Me.TxtboxDiametre.Size = New System.Drawing.Size(220, 20)
        Me.TxtboxDiametre.TabIndex = 10
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(520, 195)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Acteurs :"
        'txtboxNbTirages
        Me.txtboxNbTirages.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "NbTirage", True))
        Me.txtboxNbTirages.Location = New System.Drawing.Point(610, 192)
        Me.txtboxNbTirages.Name = "txtboxNbTirages"
        Me.txtboxNbTirages.Size = New System.Drawing.Size(220, 20)
        Me.txtboxNbTirages.TabIndex = 11
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(520, 218)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Scénariste :"
        'txtboxRangee
        Me.txtboxRangee.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Rangee", True))
        Me.txtboxRangee.Location = New System.Drawing.Point(610, 215)
        Me.txtboxRangee.Name = "txtboxRangee"
        Me.txtboxRangee.Size = New System.Drawing.Size(220, 20)
        Me.txtboxRangee.TabIndex = 12
        'MatièreLabel
        Me.MatièreLabel.AutoSize = True
        Me.MatièreLabel.Location = New System.Drawing.Point(520, 241)
        Me.MatièreLabel.Name = "MatièreLabel"
        Me.MatièreLabel.Text = "Genre :"
        'MatièreComboBox
        Me.MatièreComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Matière", True))
        Me.MatièreComboBox.DataSource = Me.MatièreBindingSource
        Me.MatièreComboBox.DisplayMember = "Matière"
        Me.MatièreComboBox.FormattingEnabled = True
        Me.MatièreComboBox.Location = New System.Drawing.Point(610, 238)
        Me.MatièreComboBox.MaxLength = 255
        Me.MatièreComboBox.Name = "MatièreComboBox"
        Me.MatièreComboBox.Size = New System.Drawing.Size(190, 21)
        Me.MatièreComboBox.TabIndex = 13
        'Button12
        Me.Button12.Location = New System.Drawing.Point(804, 237)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(26, 23)
        Me.Button12.TabIndex = 14
        Me.Button12.Text = "..."
        Me.Button12.UseVisualStyleBackColor = True
        'EpoqueLabel
        Me.EpoqueLabel.AutoSize = True
        Me.EpoqueLabel.Location = New System.Drawing.Point(520, 264)
        Me.EpoqueLabel.Name = "EpoqueLabel"
        Me.EpoqueLabel.Text = "Appréciation :"
        'CouleurComboBox
        Me.CouleurComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Epoque", True))
        Me.CouleurComboBox.DataSource = Me.CouleurBindingSource
        Me.CouleurComboBox.DisplayMember = "Couleur"
        Me.CouleurComboBox.FormattingEnabled = True
        Me.CouleurComboBox.Location = New System.Drawing.Point(610, 261)
        Me.CouleurComboBox.MaxLength = 255
        Me.CouleurComboBox.Name = "CouleurComboBox"
        Me.CouleurComboBox.Size = New System.Drawing.Size(190, 21)
        Me.CouleurComboBox.TabIndex = 15
        'Button11
        Me.Button11.Location = New System.Drawing.Point(804, 260)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(26, 23)
        Me.Button11.TabIndex = 16
        Me.Button11.Text = "..."
        Me.Button11.UseVisualStyleBackColor = True
        'PaysLabel
        Me.PaysLabel.AutoSize = True
        Me.PaysLabel.Location = New System.Drawing.Point(520, 287)
        Me.PaysLabel.Name = "PaysLabel"
        Me.PaysLabel.Text = "Public :"
        'PaysComboBox
        Me.PaysComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Pays", True))
        Me.PaysComboBox.DataSource = Me.PaysBindingSource
        Me.PaysComboBox.DisplayMember = "Pays"
        Me.PaysComboBox.FormattingEnabled = True
        Me.PaysComboBox.Location = New System.Drawing.Point(610, 284)
        Me.PaysComboBox.MaxLength = 255
        Me.PaysComboBox.Name = "PaysComboBox"
        Me.PaysComboBox.Size = New System.Drawing.Size(190, 21)
        Me.PaysComboBox.TabIndex = 17
        'Button6
        Me.Button6.Location = New System.Drawing.Point(804, 283)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(26, 23)
        Me.Button6.TabIndex = 18
        Me.Button6.Text = "..."
        Me.Button6.UseVisualStyleBackColor = True
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(520, 310)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Support :"
        'ComboBoxCategorie
        Me.ComboBoxCategorie.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Categorie", True))
        Me.ComboBoxCategorie.DataSource = Me.CategorieBindingSource
        Me.ComboBoxCategorie.DisplayMember = "Categorie"
        Me.ComboBoxCategorie.FormattingEnabled = True
        Me.ComboBoxCategorie.Location = New System.Drawing.Point(610, 307)
        Me.ComboBoxCategorie.MaxLength = 255
        Me.ComboBoxCategorie.Name = "ComboBoxCategorie"
        Me.ComboBoxCategorie.Size = New System.Drawing.Size(190, 21)
        Me.ComboBoxCategorie.TabIndex = 19
        'Button9
        Me.Button9.Location = New System.Drawing.Point(804, 306)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(26, 23)
        Me.Button9.TabIndex = 20
        Me.Button9.Text = "..."
        Me.Button9.UseVisualStyleBackColor = True
        'AversPictureBox
        Me.AversPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AversPictureBox.ContextMenuStrip = Me.ContextMenuStrip1
        Me.AversPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.MonnaieBindingSource, "Avers", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, New System.Drawing.Bitmap(1, 1)))
        Me.AversPictureBox.Location = New System.Drawing.Point(838, 100)
        Me.AversPictureBox.Name = "AversPictureBox"
        Me.AversPictureBox.Size = New System.Drawing.Size(152, 170)
        Me.AversPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.AversPictureBox.TabStop = False
        'TextBoxReperePourCentrerImage
        Me.TextBoxReperePourCentrerImage.Location = New System.Drawing.Point(838, 100)
        Me.TextBoxReperePourCentrerImage.Name = "TextBoxReperePourCentrerImage"
        Me.TextBoxReperePourCentrerImage.Size = New System.Drawing.Size(152, 20)
        Me.TextBoxReperePourCentrerImage.TabIndex = 21
        Me.TextBoxReperePourCentrerImage.Visible = False
        'BtAvers
        Me.BtAvers.Location = New System.Drawing.Point(838, 275)
        Me.BtAvers.Name = "BtAvers"
        Me.BtAvers.Size = New System.Drawing.Size(50, 23)
        Me.BtAvers.TabIndex = 22
        Me.BtAvers.Text = "Image..."
        Me.BtAvers.UseVisualStyleBackColor = True
        'Button_Paste
        Me.Button_Paste.Location = New System.Drawing.Point(890, 275)
        Me.Button_Paste.Name = "Button_Paste"
        Me.Button_Paste.Size = New System.Drawing.Size(50, 23)
        Me.Button_Paste.TabIndex = 23
        Me.Button_Paste.Text = "Coller"
        Me.Button_Paste.UseVisualStyleBackColor = True
        'Button_Sup_Image
        Me.Button_Sup_Image.Location = New System.Drawing.Point(942, 275)
        Me.Button_Sup_Image.Name = "Button_Sup_Image"
        Me.Button_Sup_Image.Size = New System.Drawing.Size(48, 23)
        Me.Button_Sup_Image.TabIndex = 24
        Me.Button_Sup_Image.Text = "Effacer"
        Me.Button_Sup_Image.UseVisualStyleBackColor = True
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(520, 337)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Pays :"
        'TextBoxEtat
        Me.TextBoxEtat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Etat", True))
        Me.TextBoxEtat.Location = New System.Drawing.Point(610, 334)
        Me.TextBoxEtat.Name = "TextBoxEtat"
        Me.TextBoxEtat.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxEtat.TabIndex = 25
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(768, 337)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Année :"
        'txtBoxPosition
        Me.txtBoxPosition.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Année", True))
        Me.txtBoxPosition.Location = New System.Drawing.Point(850, 334)
        Me.txtBoxPosition.Name = "txtBoxPosition"
        Me.txtBoxPosition.Size = New System.Drawing.Size(140, 20)
        Me.txtBoxPosition.TabIndex = 26
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(520, 360)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Durée :"
        'TxtBoxPage
        Me.TxtBoxPage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Page", True))
        Me.TxtBoxPage.Location = New System.Drawing.Point(610, 357)
        Me.TxtBoxPage.Name = "TxtBoxPage"
        Me.TxtBoxPage.Size = New System.Drawing.Size(150, 20)
        Me.TxtBoxPage.TabIndex = 27
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(768, 360)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Récompense :"
        'TextBoxRecompense
        Me.TextBoxRecompense.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Perso5", True))
        Me.TextBoxRecompense.Location = New System.Drawing.Point(850, 357)
        Me.TextBoxRecompense.Name = "TextBoxRecompense"
        Me.TextBoxRecompense.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxRecompense.TabIndex = 28
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(520, 383)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Particularité :"
        'TextBoxGraveur
        Me.TextBoxGraveur.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Graveur", True))
        Me.TextBoxGraveur.Location = New System.Drawing.Point(610, 380)
        Me.TextBoxGraveur.Name = "TextBoxGraveur"
        Me.TextBoxGraveur.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxGraveur.TabIndex = 29
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(768, 383)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Code EAN :"
        'TextBoxEAN
        Me.TextBoxEAN.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Perso1", True))
        Me.TextBoxEAN.Location = New System.Drawing.Point(850, 380)
        Me.TextBoxEAN.Name = "TextBoxEAN"
        Me.TextBoxEAN.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxEAN.TabIndex = 30
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(520, 406)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Acquis le :"
        'TxtBoxDateAcq
        Me.TxtBoxDateAcq.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "DateAcquisition", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.TxtBoxDateAcq.Location = New System.Drawing.Point(610, 403)
        Me.TxtBoxDateAcq.Name = "TxtBoxDateAcq"
        Me.TxtBoxDateAcq.Size = New System.Drawing.Size(130, 20)
        Me.TxtBoxDateAcq.TabIndex = 31
        'DateTimePicker1
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(742, 403)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(18, 20)
        Me.DateTimePicker1.TabIndex = 32
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(768, 406)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Prix :"
        'ValeurEstimeeTextBox
        Me.ValeurEstimeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Valeur estimée", True))
        Me.ValeurEstimeeTextBox.Location = New System.Drawing.Point(850, 403)
        Me.ValeurEstimeeTextBox.Name = "ValeurEstimeeTextBox"
        Me.ValeurEstimeeTextBox.Size = New System.Drawing.Size(90, 20)
        Me.ValeurEstimeeTextBox.TabIndex = 33
        'DevisesComboBox
        Me.DevisesComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Devises", True))
        Me.DevisesComboBox.DataSource = Me.DevisesBindingSource
        Me.DevisesComboBox.DisplayMember = "Devises"
        Me.DevisesComboBox.FormattingEnabled = True
        Me.DevisesComboBox.Location = New System.Drawing.Point(944, 403)
        Me.DevisesComboBox.Name = "DevisesComboBox"
        Me.DevisesComboBox.Size = New System.Drawing.Size(46, 21)
        Me.DevisesComboBox.TabIndex = 34
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(520, 429)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Nb exemplaires :"
        'QuantitéTextBox
        Me.QuantitéTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Qtite", True))
        Me.QuantitéTextBox.Location = New System.Drawing.Point(610, 426)
        Me.QuantitéTextBox.Name = "QuantitéTextBox"
        Me.QuantitéTextBox.Size = New System.Drawing.Size(50, 20)
        Me.QuantitéTextBox.TabIndex = 35
        'CheckBoxPossession
        Me.CheckBoxPossession.AutoSize = True
        Me.CheckBoxPossession.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MonnaieBindingSource, "Possession", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CheckBoxPossession.Location = New System.Drawing.Point(670, 427)
        Me.CheckBoxPossession.Name = "CheckBoxPossession"
        Me.CheckBoxPossession.TabIndex = 36
        Me.CheckBoxPossession.Text = "Possession"
        Me.CheckBoxPossession.UseVisualStyleBackColor = True
        'Button4
        Me.Button4.Location = New System.Drawing.Point(768, 425)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(96, 23)
        Me.Button4.TabIndex = 37
        Me.Button4.Text = "Prêter / Rendre"
        Me.Button4.UseVisualStyleBackColor = True
        'LabelJoursPret
        Me.LabelJoursPret.AutoSize = True
        Me.LabelJoursPret.Location = New System.Drawing.Point(868, 429)
        Me.LabelJoursPret.Name = "LabelJoursPret"
        Me.LabelJoursPret.Text = "Prêté depuis"
        Me.LabelJoursPret.Visible = False
        'CheckBoxPrétéCaché
        Me.CheckBoxPrétéCaché.AutoSize = True
        Me.CheckBoxPrétéCaché.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MonnaieBindingSource, "Prété", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CheckBoxPrétéCaché.Location = New System.Drawing.Point(868, 427)
        Me.CheckBoxPrétéCaché.Name = "CheckBoxPrétéCaché"
        Me.CheckBoxPrétéCaché.TabIndex = 38
        Me.CheckBoxPrétéCaché.Text = "Prêté"
        Me.CheckBoxPrétéCaché.UseVisualStyleBackColor = True
        Me.CheckBoxPrétéCaché.Visible = False
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(520, 452)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Prêté le :"
        'TextBoxDatePret
        Me.TextBoxDatePret.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "PrétéLe", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.TextBoxDatePret.Location = New System.Drawing.Point(610, 449)
        Me.TextBoxDatePret.Name = "TextBoxDatePret"
        Me.TextBoxDatePret.Size = New System.Drawing.Size(130, 20)
        Me.TextBoxDatePret.TabIndex = 39
        'DateTimePicker2
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.Location = New System.Drawing.Point(742, 449)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(18, 20)
        Me.DateTimePicker2.TabIndex = 40
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(768, 452)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Retour le :"
        'TextBoxDateRetour
        Me.TextBoxDateRetour.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Date1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.TextBoxDateRetour.Location = New System.Drawing.Point(850, 449)
        Me.TextBoxDateRetour.Name = "TextBoxDateRetour"
        Me.TextBoxDateRetour.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxDateRetour.TabIndex = 41
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(520, 475)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Chemin :"
        'TextBoxChemin
        Me.TextBoxChemin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Chemin", True))
        Me.TextBoxChemin.Location = New System.Drawing.Point(610, 472)
        Me.TextBoxChemin.Name = "TextBoxChemin"
        Me.TextBoxChemin.Size = New System.Drawing.Size(300, 20)
        Me.TextBoxChemin.TabIndex = 42
        'Button3
        Me.Button3.Location = New System.Drawing.Point(914, 471)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 23)
        Me.Button3.TabIndex = 43
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        'Button5
        Me.Button5.Location = New System.Drawing.Point(946, 471)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(44, 23)
        Me.Button5.TabIndex = 44
        Me.Button5.Text = "Ouvrir"
        Me.Button5.UseVisualStyleBackColor = True
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(520, 498)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Lien :"
        'txtboxPoid
        Me.txtboxPoid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Poid", True))
        Me.txtboxPoid.Location = New System.Drawing.Point(610, 495)
        Me.txtboxPoid.Name = "txtboxPoid"
        Me.txtboxPoid.Size = New System.Drawing.Size(346, 20)
        Me.txtboxPoid.TabIndex = 45
        'txtLien
        Me.txtLien.AutoEllipsis = True
        Me.txtLien.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtLien.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Poid", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.txtLien.ForeColor = System.Drawing.Color.Blue
        Me.txtLien.Location = New System.Drawing.Point(610, 498)
        Me.txtLien.Name = "txtLien"
        Me.txtLien.Size = New System.Drawing.Size(346, 16)
        'ButtonEditer
        Me.ButtonEditer.Location = New System.Drawing.Point(960, 494)
        Me.ButtonEditer.Name = "ButtonEditer"
        Me.ButtonEditer.Size = New System.Drawing.Size(30, 23)
        Me.ButtonEditer.TabIndex = 46
        Me.ButtonEditer.Text = "+"
        Me.ButtonEditer.UseVisualStyleBackColor = True
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(520, 520)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Notes perso :"
        'TextBoxCommentaires
        Me.TextBoxCommentaires.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "CommPerso", True))
        Me.TextBoxCommentaires.Location = New System.Drawing.Point(520, 536)
        Me.TextBoxCommentaires.Multiline = True
        Me.TextBoxCommentaires.Name = "TextBoxCommentaires"
        Me.TextBoxCommentaires.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxCommentaires.Size = New System.Drawing.Size(470, 46)
        Me.TextBoxCommentaires.TabIndex = 47
        'NotesLabel
        Me.NotesLabel.AutoSize = True
        Me.NotesLabel.Location = New System.Drawing.Point(520, 587)
        Me.NotesLabel.Name = "NotesLabel"
        Me.NotesLabel.Text = "Résumé :"
        'NotesTextBox
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Notes", True))
        Me.NotesTextBox.Location = New System.Drawing.Point(520, 603)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesTextBox.Size = New System.Drawing.Size(470, 66)
        Me.NotesTextBox.TabIndex = 48
        'IDTextBox
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonnaieBindingSource, "Seq", True))
        Me.IDTextBox.Location = New System.Drawing.Point(610, 100)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.ReadOnly = True
        Me.IDTextBox.Size = New System.Drawing.Size(60, 20)
        Me.IDTextBox.TabIndex = 49
        'GroupBox2
        Me.GroupBox2.Location = New System.Drawing.Point(768, 426)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(222, 46)
        Me.GroupBox2.Text = "Prêt"
        Me.GroupBox2.Visible = False
        'GroupBox1
        Me.GroupBox1.Location = New System.Drawing.Point(513, 94)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(484, 580)
        'Accueil
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.LabelAfficherTout)
        Me.Controls.Add(Me.PictureBoxSearch)
        Me.Controls.Add(Me.TextBoxCollecCourante)
        Me.Controls.Add(Me.TextBoxSearch)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureSite)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBoxPercee)
        Me.Controls.Add(Me.CheckBoxAacheter)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBoxParticularite)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBoxClasseur)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtboxDiametre)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtboxNbTirages)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtboxRangee)
        Me.Controls.Add(Me.MatièreLabel)
        Me.Controls.Add(Me.MatièreComboBox)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.EpoqueLabel)
        Me.Controls.Add(Me.CouleurComboBox)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.PaysLabel)
        Me.Controls.Add(Me.PaysComboBox)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ComboBoxCategorie)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.AversPictureBox)
        Me.Controls.Add(Me.TextBoxReperePourCentrerImage)
        Me.Controls.Add(Me.BtAvers)
        Me.Controls.Add(Me.Button_Paste)
        Me.Controls.Add(Me.Button_Sup_Image)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBoxEtat)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtBoxPosition)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtBoxPage)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxRecompense)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBoxGraveur)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxEAN)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtBoxDateAcq)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.ValeurEstimeeTextBox)
        Me.Controls.Add(Me.DevisesComboBox)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.QuantitéTextBox)
        Me.Controls.Add(Me.CheckBoxPossession)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.LabelJoursPret)
        Me.Controls.Add(Me.CheckBoxPrétéCaché)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxDatePret)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBoxDateRetour)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxChemin)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtboxPoid)
        Me.Controls.Add(Me.txtLien)
        Me.Controls.Add(Me.ButtonEditer)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBoxCommentaires)
        Me.Controls.Add(Me.NotesLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MonnaieDataGridView)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Accueil"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Collec"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.MonnaieDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonnaieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SequenceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatièreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CouleurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DevisesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonnaieDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureSite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AversPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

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
    Friend WithEvents MonnaieBindingSource As BindingSource
    Friend WithEvents PaysBindingSource As BindingSource
    Friend WithEvents CategorieBindingSource As BindingSource
    Friend WithEvents MatièreBindingSource As BindingSource
    Friend WithEvents CouleurBindingSource As BindingSource
    Friend WithEvents DevisesBindingSource As BindingSource
    Friend WithEvents PaysTableAdapter As MonnaieDBDataSetTableAdapters.PaysTableAdapter
    Friend WithEvents CategorieTableAdapter As MonnaieDBDataSetTableAdapters.CategorieTableAdapter
    Friend WithEvents CouleurTableAdapter As MonnaieDBDataSetTableAdapters.CouleurTableAdapter
    Friend WithEvents EtatTableAdapter As MonnaieDBDataSetTableAdapters.EtatTableAdapter
    Friend WithEvents MatièreTableAdapter As MonnaieDBDataSetTableAdapters.MatièreTableAdapter
    Friend WithEvents DevisesTableAdapter As MonnaieDBDataSetTableAdapters.DevisesTableAdapter
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents FichierToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OutilsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ExporterVersExcelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MiseÀJourToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents MatièreLabel As Label
    Friend WithEvents Button12 As Button
    Friend WithEvents EpoqueLabel As Label
    Friend WithEvents Button11 As Button
    Friend WithEvents PaysLabel As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents Button9 As Button
    Friend WithEvents BtAvers As Button
    Friend WithEvents Button_Paste As Button
    Friend WithEvents Button_Sup_Image As Button
    Friend WithEvents Label13 As Label
    Friend WithEvents TextBoxDateRetour As TextBox
    Friend WithEvents Label8 As Label
End Class
