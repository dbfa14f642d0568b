Partial Class GestionParticipants
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupprimerFicheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ExporterLeParticipantVersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImprimerLaListeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AperçuAvantImpressionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.FermerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EpreuvesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouvelleÉpreuveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirÉpreuveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiseÀJourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdministrationDesDonnéesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaysToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MatièreToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CouleurToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GestionDesCatégoriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemplirCatégorieAutomatiquementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PersonnaliserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParChampsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RéappliquerDerniereRechercheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfficherToutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SommaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀproposdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonnaieBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.MonnaieBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.PersonnesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataCSportDataSet1 = New WindowsApplication1.DataCSportDataSet1()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Seq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dossard = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prénom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeroLicence = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Categorie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Club = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sexe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBoxClub = New System.Windows.Forms.ComboBox()
        Me.ClubsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Equipe = New System.Windows.Forms.Label()
        Me.ComboBoxEquipe = New System.Windows.Forms.ComboBox()
        Me.EquipesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBoxSexe = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxCategorie = New System.Windows.Forms.ComboBox()
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtBoxDateAcq = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label_Age = New System.Windows.Forms.Label()
        Me.LabelPerso1 = New System.Windows.Forms.Label()
        Me.TextBoxPerso1 = New System.Windows.Forms.TextBox()
        Me.LabelPerso2 = New System.Windows.Forms.Label()
        Me.TextBoxPerso2 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPerso = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxCommentaires = New System.Windows.Forms.TextBox()
        Me.LabelAfficherTout = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripNbParticipants = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MyPrintDocumentParticipants = New System.Drawing.Printing.PrintDocument()
        Me.PersonnesTableAdapter1 = New WindowsApplication1.DataCSportDataSet1TableAdapters.PersonnesTableAdapter()
        Me.ClubsTableAdapter = New WindowsApplication1.DataCSportDataSet1TableAdapters.ClubsTableAdapter()
        Me.EquipesTableAdapter = New WindowsApplication1.DataCSportDataSet1TableAdapters.EquipesTableAdapter()
        Me.CategoriesTableAdapter = New WindowsApplication1.DataCSportDataSet1TableAdapters.CategoriesTableAdapter()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.MonnaieBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MonnaieBindingNavigator.SuspendLayout()
        CType(Me.PersonnesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataCSportDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.EpreuvesToolStripMenuItem, Me.MiseÀJourToolStripMenuItem, Me.RechercherToolStripMenuItem, Me.AideToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(880, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripMenuItem, Me.EnregistrerToolStripMenuItem, Me.SupprimerFicheToolStripMenuItem, Me.toolStripSeparator, Me.ExporterLeParticipantVersToolStripMenuItem, Me.CopierToolStripMenuItem, Me.ToolStripMenuItem1, Me.ImprimerLaListeToolStripMenuItem, Me.AperçuAvantImpressionToolStripMenuItem, Me.ToolStripMenuItem5, Me.FermerToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem.Text = "&Fichier"
        '
        'NouveauToolStripMenuItem
        '
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        Me.NouveauToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NouveauToolStripMenuItem.Size = New System.Drawing.Size(340, 22)
        Me.NouveauToolStripMenuItem.Text = "&Nouveau participant"
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(340, 22)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer"
        '
        'SupprimerFicheToolStripMenuItem
        '
        Me.SupprimerFicheToolStripMenuItem.Name = "SupprimerFicheToolStripMenuItem"
        Me.SupprimerFicheToolStripMenuItem.Size = New System.Drawing.Size(340, 22)
        Me.SupprimerFicheToolStripMenuItem.Text = "&Supprimer la fiche"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(337, 6)
        '
        'ExporterLeParticipantVersToolStripMenuItem
        '
        Me.ExporterLeParticipantVersToolStripMenuItem.Name = "ExporterLeParticipantVersToolStripMenuItem"
        Me.ExporterLeParticipantVersToolStripMenuItem.Size = New System.Drawing.Size(340, 22)
        Me.ExporterLeParticipantVersToolStripMenuItem.Text = "Copier le &participant vers une autre course..."
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(340, 22)
        Me.CopierToolStripMenuItem.Text = "&Copier la liste des participants vers une autre course..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(337, 6)
        '
        'ImprimerLaListeToolStripMenuItem
        '
        Me.ImprimerLaListeToolStripMenuItem.Name = "ImprimerLaListeToolStripMenuItem"
        Me.ImprimerLaListeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ImprimerLaListeToolStripMenuItem.Size = New System.Drawing.Size(340, 22)
        Me.ImprimerLaListeToolStripMenuItem.Text = "&Imprimer la liste"
        '
        'AperçuAvantImpressionToolStripMenuItem
        '
        Me.AperçuAvantImpressionToolStripMenuItem.Name = "AperçuAvantImpressionToolStripMenuItem"
        Me.AperçuAvantImpressionToolStripMenuItem.Size = New System.Drawing.Size(340, 22)
        Me.AperçuAvantImpressionToolStripMenuItem.Text = "&Aperçu avant impression"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(337, 6)
        '
        'FermerToolStripMenuItem
        '
        Me.FermerToolStripMenuItem.Name = "FermerToolStripMenuItem"
        Me.FermerToolStripMenuItem.Size = New System.Drawing.Size(340, 22)
        Me.FermerToolStripMenuItem.Text = "&Fermer"
        '
        'EpreuvesToolStripMenuItem
        '
        Me.EpreuvesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouvelleÉpreuveToolStripMenuItem, Me.OuvrirÉpreuveToolStripMenuItem})
        Me.EpreuvesToolStripMenuItem.Name = "EpreuvesToolStripMenuItem"
        Me.EpreuvesToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.EpreuvesToolStripMenuItem.Text = "É&preuves"
        '
        'NouvelleÉpreuveToolStripMenuItem
        '
        Me.NouvelleÉpreuveToolStripMenuItem.Name = "NouvelleÉpreuveToolStripMenuItem"
        Me.NouvelleÉpreuveToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.NouvelleÉpreuveToolStripMenuItem.Text = "&Nouvelle épreuve..."
        '
        'OuvrirÉpreuveToolStripMenuItem
        '
        Me.OuvrirÉpreuveToolStripMenuItem.Name = "OuvrirÉpreuveToolStripMenuItem"
        Me.OuvrirÉpreuveToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.OuvrirÉpreuveToolStripMenuItem.Text = "&Ouvrir une épreuve..."
        '
        'MiseÀJourToolStripMenuItem
        '
        Me.MiseÀJourToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdministrationDesDonnéesToolStripMenuItem, Me.GestionDesCatégoriesToolStripMenuItem, Me.RemplirCatégorieAutomatiquementToolStripMenuItem, Me.ToolStripMenuItem2, Me.PersonnaliserToolStripMenuItem})
        Me.MiseÀJourToolStripMenuItem.Name = "MiseÀJourToolStripMenuItem"
        Me.MiseÀJourToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.MiseÀJourToolStripMenuItem.Text = "&Mise à jour"
        '
        'AdministrationDesDonnéesToolStripMenuItem
        '
        Me.AdministrationDesDonnéesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PaysToolStripMenuItem1, Me.MatièreToolStripMenuItem1, Me.CouleurToolStripMenuItem1})
        Me.AdministrationDesDonnéesToolStripMenuItem.Name = "AdministrationDesDonnéesToolStripMenuItem"
        Me.AdministrationDesDonnéesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AdministrationDesDonnéesToolStripMenuItem.Text = "&Administration des données"
        '
        'PaysToolStripMenuItem1
        '
        Me.PaysToolStripMenuItem1.Name = "PaysToolStripMenuItem1"
        Me.PaysToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
        Me.PaysToolStripMenuItem1.Text = "&Clubs"
        '
        'MatièreToolStripMenuItem1
        '
        Me.MatièreToolStripMenuItem1.Name = "MatièreToolStripMenuItem1"
        Me.MatièreToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
        Me.MatièreToolStripMenuItem1.Text = "&Equipes"
        '
        'CouleurToolStripMenuItem1
        '
        Me.CouleurToolStripMenuItem1.Name = "CouleurToolStripMenuItem1"
        Me.CouleurToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
        Me.CouleurToolStripMenuItem1.Text = "C&atégories"
        '
        'GestionDesCatégoriesToolStripMenuItem
        '
        Me.GestionDesCatégoriesToolStripMenuItem.Name = "GestionDesCatégoriesToolStripMenuItem"
        Me.GestionDesCatégoriesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.GestionDesCatégoriesToolStripMenuItem.Text = "Gestion des catégories d'â&ges..."
        '
        'RemplirCatégorieAutomatiquementToolStripMenuItem
        '
        Me.RemplirCatégorieAutomatiquementToolStripMenuItem.Name = "RemplirCatégorieAutomatiquementToolStripMenuItem"
        Me.RemplirCatégorieAutomatiquementToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.RemplirCatégorieAutomatiquementToolStripMenuItem.Text = "&Remplir catégorie automatiquement"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(247, 6)
        '
        'PersonnaliserToolStripMenuItem
        '
        Me.PersonnaliserToolStripMenuItem.Name = "PersonnaliserToolStripMenuItem"
        Me.PersonnaliserToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PersonnaliserToolStripMenuItem.Text = "&Personnaliser les champs..."
        '
        'RechercherToolStripMenuItem
        '
        Me.RechercherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParChampsToolStripMenuItem, Me.RéappliquerDerniereRechercheToolStripMenuItem, Me.AfficherToutToolStripMenuItem})
        Me.RechercherToolStripMenuItem.Name = "RechercherToolStripMenuItem"
        Me.RechercherToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.RechercherToolStripMenuItem.Text = "&Rechercher"
        '
        'ParChampsToolStripMenuItem
        '
        Me.ParChampsToolStripMenuItem.Name = "ParChampsToolStripMenuItem"
        Me.ParChampsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.ParChampsToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ParChampsToolStripMenuItem.Text = "&Par champs..."
        '
        'RéappliquerDerniereRechercheToolStripMenuItem
        '
        Me.RéappliquerDerniereRechercheToolStripMenuItem.Name = "RéappliquerDerniereRechercheToolStripMenuItem"
        Me.RéappliquerDerniereRechercheToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.RéappliquerDerniereRechercheToolStripMenuItem.Text = "&Réappliquer la dernière recherche"
        '
        'AfficherToutToolStripMenuItem
        '
        Me.AfficherToutToolStripMenuItem.Name = "AfficherToutToolStripMenuItem"
        Me.AfficherToutToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.AfficherToutToolStripMenuItem.Text = "&Afficher tout"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SommaireToolStripMenuItem, Me.ToolStripMenuItem6, Me.ÀproposdeToolStripMenuItem})
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.AideToolStripMenuItem.Text = "&Aide"
        '
        'SommaireToolStripMenuItem
        '
        Me.SommaireToolStripMenuItem.Name = "SommaireToolStripMenuItem"
        Me.SommaireToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.SommaireToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SommaireToolStripMenuItem.Text = "&Sommaire"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(157, 6)
        '
        'ÀproposdeToolStripMenuItem
        '
        Me.ÀproposdeToolStripMenuItem.Name = "ÀproposdeToolStripMenuItem"
        Me.ÀproposdeToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ÀproposdeToolStripMenuItem.Text = "À &propos de..."
        '
        'MonnaieBindingNavigator
        '
        Me.MonnaieBindingNavigator.AddNewItem = Nothing
        Me.MonnaieBindingNavigator.BackColor = System.Drawing.Color.White
        Me.MonnaieBindingNavigator.BindingSource = Me.PersonnesBindingSource1
        Me.MonnaieBindingNavigator.CountItem = Nothing
        Me.MonnaieBindingNavigator.DeleteItem = Nothing
        Me.MonnaieBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MonnaieBindingNavigatorSaveItem, Me.ToolStripSeparator3, Me.ToolStripButton3, Me.ToolStripButton1})
        Me.MonnaieBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.MonnaieBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MonnaieBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MonnaieBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MonnaieBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MonnaieBindingNavigator.Name = "MonnaieBindingNavigator"
        Me.MonnaieBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MonnaieBindingNavigator.Size = New System.Drawing.Size(880, 25)
        Me.MonnaieBindingNavigator.TabIndex = 1
        Me.MonnaieBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = ">"
        Me.BindingNavigatorMoveNextItem.ToolTipText = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(57, 22)
        Me.BindingNavigatorAddNewItem.Text = "Nouveau"
        Me.BindingNavigatorAddNewItem.ToolTipText = "Ajouter un participant"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(66, 22)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        Me.BindingNavigatorDeleteItem.ToolTipText = "Supprimer le participant"
        '
        'MonnaieBindingNavigatorSaveItem
        '
        Me.MonnaieBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MonnaieBindingNavigatorSaveItem.Enabled = False
        Me.MonnaieBindingNavigatorSaveItem.Name = "MonnaieBindingNavigatorSaveItem"
        Me.MonnaieBindingNavigatorSaveItem.Size = New System.Drawing.Size(67, 22)
        Me.MonnaieBindingNavigatorSaveItem.Text = "Enregistrer"
        Me.MonnaieBindingNavigatorSaveItem.ToolTipText = "Enregistrer les données"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(58, 22)
        Me.ToolStripButton3.Text = "Imprimer"
        Me.ToolStripButton3.ToolTipText = "Imprimer la liste des participants"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(120, 22)
        Me.ToolStripButton1.Text = "Générer des dossards"
        Me.ToolStripButton1.ToolTipText = "Créer une série de dossards pour la course"
        '
        'PersonnesBindingSource1
        '
        Me.PersonnesBindingSource1.DataMember = "Personnes"
        Me.PersonnesBindingSource1.DataSource = Me.DataCSportDataSet1
        '
        'DataCSportDataSet1
        '
        Me.DataCSportDataSet1.DataSetName = "DataCSportDataSet1"
        Me.DataCSportDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LemonChiffon
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Seq, Me.Dossard, Me.Nom, Me.Prénom, Me.NumeroLicence, Me.Categorie, Me.Club, Me.Sexe})
        Me.DataGridView1.DataSource = Me.PersonnesBindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(12, 234)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(856, 330)
        Me.DataGridView1.TabIndex = 13
        '
        'Seq
        '
        Me.Seq.DataPropertyName = "Seq"
        Me.Seq.HeaderText = "N°"
        Me.Seq.Name = "Seq"
        Me.Seq.ReadOnly = True
        Me.Seq.Width = 45
        '
        'Dossard
        '
        Me.Dossard.DataPropertyName = "Dossard"
        Me.Dossard.HeaderText = "Dossard"
        Me.Dossard.Name = "Dossard"
        Me.Dossard.ReadOnly = True
        Me.Dossard.Width = 60
        '
        'Nom
        '
        Me.Nom.DataPropertyName = "Nom"
        Me.Nom.HeaderText = "Nom"
        Me.Nom.Name = "Nom"
        Me.Nom.ReadOnly = True
        Me.Nom.Width = 150
        '
        'Prénom
        '
        Me.Prénom.DataPropertyName = "Prénom"
        Me.Prénom.HeaderText = "Prénom"
        Me.Prénom.Name = "Prénom"
        Me.Prénom.ReadOnly = True
        Me.Prénom.Width = 130
        '
        'NumeroLicence
        '
        Me.NumeroLicence.DataPropertyName = "NumeroLicence"
        Me.NumeroLicence.HeaderText = "N° licence"
        Me.NumeroLicence.Name = "NumeroLicence"
        Me.NumeroLicence.ReadOnly = True
        Me.NumeroLicence.Width = 90
        '
        'Categorie
        '
        Me.Categorie.DataPropertyName = "Categorie"
        Me.Categorie.HeaderText = "Catégorie"
        Me.Categorie.Name = "Categorie"
        Me.Categorie.ReadOnly = True
        Me.Categorie.Width = 110
        '
        'Club
        '
        Me.Club.DataPropertyName = "Club"
        Me.Club.HeaderText = "Club"
        Me.Club.Name = "Club"
        Me.Club.ReadOnly = True
        Me.Club.Width = 150
        '
        'Sexe
        '
        Me.Sexe.DataPropertyName = "Sexe"
        Me.Sexe.HeaderText = "Sexe"
        Me.Sexe.Name = "Sexe"
        Me.Sexe.ReadOnly = True
        Me.Sexe.Width = 45
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Dossard"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonnesBindingSource1, "Dossard", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox4.Location = New System.Drawing.Point(90, 62)
        Me.TextBox4.MaxLength = 9
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(60, 20)
        Me.TextBox4.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(300, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Nom"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonnesBindingSource1, "Nom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Location = New System.Drawing.Point(380, 62)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(190, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(590, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Prénom"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonnesBindingSource1, "Prénom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.Location = New System.Drawing.Point(670, 62)
        Me.TextBox2.MaxLength = 50
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(190, 20)
        Me.TextBox2.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Club"
        '
        'ComboBoxClub
        '
        Me.ComboBoxClub.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonnesBindingSource1, "Club", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxClub.DataSource = Me.ClubsBindingSource
        Me.ComboBoxClub.DisplayMember = "Club"
        Me.ComboBoxClub.FormattingEnabled = True
        Me.ComboBoxClub.Location = New System.Drawing.Point(90, 90)
        Me.ComboBoxClub.MaxLength = 50
        Me.ComboBoxClub.Name = "ComboBoxClub"
        Me.ComboBoxClub.Size = New System.Drawing.Size(190, 21)
        Me.ComboBoxClub.TabIndex = 3
        '
        'ClubsBindingSource
        '
        Me.ClubsBindingSource.DataMember = "Clubs"
        Me.ClubsBindingSource.DataSource = Me.DataCSportDataSet1
        '
        'Equipe
        '
        Me.Equipe.AutoSize = True
        Me.Equipe.Location = New System.Drawing.Point(300, 93)
        Me.Equipe.Name = "Equipe"
        Me.Equipe.Size = New System.Drawing.Size(40, 13)
        Me.Equipe.TabIndex = 17
        Me.Equipe.Text = "Equipe"
        '
        'ComboBoxEquipe
        '
        Me.ComboBoxEquipe.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonnesBindingSource1, "Equipe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEquipe.DataSource = Me.EquipesBindingSource
        Me.ComboBoxEquipe.DisplayMember = "Equipe"
        Me.ComboBoxEquipe.FormattingEnabled = True
        Me.ComboBoxEquipe.Location = New System.Drawing.Point(380, 90)
        Me.ComboBoxEquipe.MaxLength = 50
        Me.ComboBoxEquipe.Name = "ComboBoxEquipe"
        Me.ComboBoxEquipe.Size = New System.Drawing.Size(190, 21)
        Me.ComboBoxEquipe.TabIndex = 4
        '
        'EquipesBindingSource
        '
        Me.EquipesBindingSource.DataMember = "Equipes"
        Me.EquipesBindingSource.DataSource = Me.DataCSportDataSet1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(590, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Sexe"
        '
        'ComboBoxSexe
        '
        Me.ComboBoxSexe.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonnesBindingSource1, "Sexe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxSexe.FormattingEnabled = True
        Me.ComboBoxSexe.Items.AddRange(New Object() {"F", "M"})
        Me.ComboBoxSexe.Location = New System.Drawing.Point(670, 90)
        Me.ComboBoxSexe.MaxLength = 1
        Me.ComboBoxSexe.Name = "ComboBoxSexe"
        Me.ComboBoxSexe.Size = New System.Drawing.Size(50, 21)
        Me.ComboBoxSexe.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Catégorie"
        '
        'ComboBoxCategorie
        '
        Me.ComboBoxCategorie.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonnesBindingSource1, "Categorie", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxCategorie.DataSource = Me.CategoriesBindingSource
        Me.ComboBoxCategorie.DisplayMember = "Categorie"
        Me.ComboBoxCategorie.FormattingEnabled = True
        Me.ComboBoxCategorie.Location = New System.Drawing.Point(90, 118)
        Me.ComboBoxCategorie.Name = "ComboBoxCategorie"
        Me.ComboBoxCategorie.Size = New System.Drawing.Size(190, 21)
        Me.ComboBoxCategorie.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.ComboBoxCategorie, "Choisir une catégorie de la liste (menu Mise à jour)")
        '
        'CategoriesBindingSource
        '
        Me.CategoriesBindingSource.DataMember = "Categories"
        Me.CategoriesBindingSource.DataSource = Me.DataCSportDataSet1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(300, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "N° licence"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonnesBindingSource1, "NumeroLicence", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox7.Location = New System.Drawing.Point(380, 118)
        Me.TextBox7.MaxLength = 50
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(190, 20)
        Me.TextBox7.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(590, 121)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 13)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Né(e) le"
        '
        'TxtBoxDateAcq
        '
        Me.TxtBoxDateAcq.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonnesBindingSource1, "DateNaissance", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "d"))
        Me.TxtBoxDateAcq.Location = New System.Drawing.Point(670, 118)
        Me.TxtBoxDateAcq.MaxLength = 10
        Me.TxtBoxDateAcq.Name = "TxtBoxDateAcq"
        Me.TxtBoxDateAcq.Size = New System.Drawing.Size(80, 20)
        Me.TxtBoxDateAcq.TabIndex = 8
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(752, 118)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(36, 20)
        Me.DateTimePicker1.TabIndex = 27
        Me.DateTimePicker1.TabStop = False
        '
        'Label_Age
        '
        Me.Label_Age.AutoSize = True
        Me.Label_Age.Location = New System.Drawing.Point(800, 121)
        Me.Label_Age.Name = "Label_Age"
        Me.Label_Age.Size = New System.Drawing.Size(0, 13)
        Me.Label_Age.TabIndex = 28
        '
        'LabelPerso1
        '
        Me.LabelPerso1.AutoSize = True
        Me.LabelPerso1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelPerso1.Location = New System.Drawing.Point(12, 149)
        Me.LabelPerso1.Name = "LabelPerso1"
        Me.LabelPerso1.Size = New System.Drawing.Size(43, 13)
        Me.LabelPerso1.TabIndex = 21
        Me.LabelPerso1.Text = "Perso 1"
        Me.ToolTip1.SetToolTip(Me.LabelPerso1, "Cliquer pour personnaliser les libellés")
        '
        'TextBoxPerso1
        '
        Me.TextBoxPerso1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonnesBindingSource1, "Perso1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxPerso1.Location = New System.Drawing.Point(90, 146)
        Me.TextBoxPerso1.MaxLength = 50
        Me.TextBoxPerso1.Name = "TextBoxPerso1"
        Me.TextBoxPerso1.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxPerso1.TabIndex = 9
        '
        'LabelPerso2
        '
        Me.LabelPerso2.AutoSize = True
        Me.LabelPerso2.Location = New System.Drawing.Point(300, 149)
        Me.LabelPerso2.Name = "LabelPerso2"
        Me.LabelPerso2.Size = New System.Drawing.Size(43, 13)
        Me.LabelPerso2.TabIndex = 22
        Me.LabelPerso2.Text = "Perso 2"
        '
        'TextBoxPerso2
        '
        Me.TextBoxPerso2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonnesBindingSource1, "Perso2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxPerso2.Location = New System.Drawing.Point(380, 146)
        Me.TextBoxPerso2.MaxLength = 50
        Me.TextBoxPerso2.Name = "TextBoxPerso2"
        Me.TextBoxPerso2.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxPerso2.TabIndex = 10
        '
        'CheckBoxPerso
        '
        Me.CheckBoxPerso.AutoSize = True
        Me.CheckBoxPerso.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonnesBindingSource1, "Num1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.CheckBoxPerso.Location = New System.Drawing.Point(590, 148)
        Me.CheckBoxPerso.Name = "CheckBoxPerso"
        Me.CheckBoxPerso.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxPerso.TabIndex = 11
        Me.CheckBoxPerso.Text = "Perso 3"
        Me.CheckBoxPerso.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 177)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Commentaires"
        '
        'TextBoxCommentaires
        '
        Me.TextBoxCommentaires.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonnesBindingSource1, "Commentaires", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxCommentaires.Location = New System.Drawing.Point(90, 174)
        Me.TextBoxCommentaires.Multiline = True
        Me.TextBoxCommentaires.Name = "TextBoxCommentaires"
        Me.TextBoxCommentaires.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxCommentaires.Size = New System.Drawing.Size(770, 36)
        Me.TextBoxCommentaires.TabIndex = 12
        '
        'LabelAfficherTout
        '
        Me.LabelAfficherTout.AutoSize = True
        Me.LabelAfficherTout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelAfficherTout.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAfficherTout.ForeColor = System.Drawing.Color.Blue
        Me.LabelAfficherTout.Location = New System.Drawing.Point(12, 216)
        Me.LabelAfficherTout.Name = "LabelAfficherTout"
        Me.LabelAfficherTout.Size = New System.Drawing.Size(300, 13)
        Me.LabelAfficherTout.TabIndex = 24
        Me.LabelAfficherTout.Text = "Liste filtrée par la recherche : cliquer ici pour afficher tout"
        Me.LabelAfficherTout.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripNbParticipants})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 570)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(880, 22)
        Me.StatusStrip1.TabIndex = 25
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(132, 17)
        Me.ToolStripStatusLabel1.Text = "Nombre de participants :"
        '
        'ToolStripNbParticipants
        '
        Me.ToolStripNbParticipants.Name = "ToolStripNbParticipants"
        Me.ToolStripNbParticipants.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripNbParticipants.Text = "0"
        '
        'MyPrintDocumentParticipants
        '
        Me.MyPrintDocumentParticipants.DocumentName = "Liste des participants"
        '
        'PersonnesTableAdapter1
        '
        Me.PersonnesTableAdapter1.ClearBeforeFill = True
        '
        'ClubsTableAdapter
        '
        Me.ClubsTableAdapter.ClearBeforeFill = True
        '
        'EquipesTableAdapter
        '
        Me.EquipesTableAdapter.ClearBeforeFill = True
        '
        'CategoriesTableAdapter
        '
        Me.CategoriesTableAdapter.ClearBeforeFill = True
        '
        'GestionParticipants
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(880, 592)
        Me.Controls.Add(Me.LabelAfficherTout)
        Me.Controls.Add(Me.TextBoxCommentaires)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CheckBoxPerso)
        Me.Controls.Add(Me.TextBoxPerso2)
        Me.Controls.Add(Me.LabelPerso2)
        Me.Controls.Add(Me.TextBoxPerso1)
        Me.Controls.Add(Me.LabelPerso1)
        Me.Controls.Add(Me.Label_Age)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TxtBoxDateAcq)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBoxCategorie)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBoxSexe)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBoxEquipe)
        Me.Controls.Add(Me.Equipe)
        Me.Controls.Add(Me.ComboBoxClub)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MonnaieBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "GestionParticipants"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestion des participants"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.MonnaieBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MonnaieBindingNavigator.ResumeLayout(False)
        Me.MonnaieBindingNavigator.PerformLayout()
        CType(Me.PersonnesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataCSportDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelAfficherTout As System.Windows.Forms.Label
    Friend WithEvents ClubsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClubsTableAdapter As WindowsApplication1.DataCSportDataSet1TableAdapters.ClubsTableAdapter
    Friend WithEvents ComboBoxClub As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEquipe As System.Windows.Forms.ComboBox
    Friend WithEvents DataCSportDataSet1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EquipesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EquipesTableAdapter As WindowsApplication1.DataCSportDataSet1TableAdapters.EquipesTableAdapter
    Friend WithEvents ComboBoxCategorie As System.Windows.Forms.ComboBox
    Friend WithEvents CategoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoriesTableAdapter As WindowsApplication1.DataCSportDataSet1TableAdapters.CategoriesTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DossardDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelPerso1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPerso1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelPerso2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPerso2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPerso As System.Windows.Forms.CheckBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents EpreuvesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouvelleÉpreuveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OuvrirÉpreuveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SupprimerFicheToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiseÀJourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersonnaliserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechercherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParChampsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RéappliquerDerniereRechercheToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AfficherToutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SommaireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÀproposdeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBoxSexe As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ExporterLeParticipantVersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FermerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
End Class
