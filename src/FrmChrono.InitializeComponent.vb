Partial Public Class FrmChrono
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmChrono))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ImprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AperçuavantimpressionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImpressionEnMasseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.CourseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouvelleCourseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirUneCourseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerLaCourseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.GestionDesCoursesExistantesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GestionDesParticipantsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.SauvegardeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestaurerLaBaseDeDonnéeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsérerPlaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupprimerPlaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PermuterPlacesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.RecalerLeChronomètreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClasserParOrdreChronoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VérifierLaCohérenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ConvertirLesHeuresDarrivéeEnTempsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AperçuAvantImpressionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimerToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImporterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImporterVersExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImporterVersOpenOfficeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersonnaliserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommanderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionComplèteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DévérToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContacterLauteurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuestionFréquentesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContreLaMontreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀproposdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripNbArrivees = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusFormatChrono = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelTypeAffichage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyPrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ButtonTerminer = New System.Windows.Forms.Button()
        Me.ButtonA3 = New System.Windows.Forms.Button()
        Me.ButtonA4 = New System.Windows.Forms.Button()
        Me.ButtonA2 = New System.Windows.Forms.Button()
        Me.ButtonA5 = New System.Windows.Forms.Button()
        Me.ButtonArriveesGroupees = New System.Windows.Forms.Button()
        Me.LabelArrGroupees = New System.Windows.Forms.Label()
        Me.ButtonNouvelleArrivée = New System.Windows.Forms.Button()
        Me.ButtonA6 = New System.Windows.Forms.Button()
        Me.ButtonStop = New System.Windows.Forms.Button()
        Me.ButtonA7 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Classement = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Chrono = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dossard = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelCompteur = New System.Windows.Forms.Label()
        Me.LabelNomCourse = New System.Windows.Forms.Label()
        Me.ButtonAddRecord = New System.Windows.Forms.Button()
        Me.ButtonStart = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonA8 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ComboBoxLabel = New System.Windows.Forms.Label()
        Me.DataCSportDataSet11 = New WindowsApplication1.DataCSportDataSet1()
        Me.SequenceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SequenceTableAdapter = New WindowsApplication1.DataCSportDataSet1TableAdapters.SequenceTableAdapter()
        Me.BindingSourcePersonnes = New System.Windows.Forms.BindingSource(Me.components)
        Me.PersonnesTableAdapter = New WindowsApplication1.DataCSportDataSet1TableAdapters.PersonnesTableAdapter()
        Me.BindingSourceResultats = New System.Windows.Forms.BindingSource(Me.components)
        Me.ResultatsTableAdapter = New WindowsApplication1.DataCSportDataSet1TableAdapters.ResultatsTableAdapter()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataCSportDataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SequenceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourcePersonnes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceResultats, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NouveauToolStripMenuItem
        '
        Me.NouveauToolStripMenuItem.AccessibleDescription = "Nouveau"
        Me.NouveauToolStripMenuItem.AccessibleName = "Nouveau"
        Me.NouveauToolStripMenuItem.Image = CType(resources.GetObject("NouveauToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouveauToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        Me.NouveauToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.NouveauToolStripMenuItem.Text = "&Nouveau"
        '
        'OuvrirToolStripMenuItem
        '
        Me.OuvrirToolStripMenuItem.AccessibleDescription = "Ouvrir"
        Me.OuvrirToolStripMenuItem.AccessibleName = "Ouvrir"
        Me.OuvrirToolStripMenuItem.Image = CType(resources.GetObject("OuvrirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OuvrirToolStripMenuItem.Name = "OuvrirToolStripMenuItem"
        Me.OuvrirToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.OuvrirToolStripMenuItem.Text = "Ou&vrir"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(202, 6)
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.AccessibleDescription = "Enregistrer"
        Me.EnregistrerToolStripMenuItem.AccessibleName = "Enregistrer"
        Me.EnregistrerToolStripMenuItem.Image = CType(resources.GetObject("EnregistrerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnregistrerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(202, 6)
        '
        'ImprimerToolStripMenuItem
        '
        Me.ImprimerToolStripMenuItem.AccessibleDescription = "Imprimer"
        Me.ImprimerToolStripMenuItem.AccessibleName = "Imprimer"
        Me.ImprimerToolStripMenuItem.Image = CType(resources.GetObject("ImprimerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImprimerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.ImprimerToolStripMenuItem.Text = "&Imprimer"
        '
        'AperçuavantimpressionToolStripMenuItem
        '
        Me.AperçuavantimpressionToolStripMenuItem.AccessibleDescription = "Aperçu avant impression"
        Me.AperçuavantimpressionToolStripMenuItem.AccessibleName = "Aperçu avant impression"
        Me.AperçuavantimpressionToolStripMenuItem.Image = CType(resources.GetObject("AperçuavantimpressionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AperçuavantimpressionToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AperçuavantimpressionToolStripMenuItem.Name = "AperçuavantimpressionToolStripMenuItem"
        Me.AperçuavantimpressionToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.AperçuavantimpressionToolStripMenuItem.Text = "A&perçu avant impression"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(202, 6)
        '
        'ImpressionEnMasseToolStripMenuItem
        '
        Me.ImpressionEnMasseToolStripMenuItem.AccessibleDescription = "Impression en masse"
        Me.ImpressionEnMasseToolStripMenuItem.AccessibleName = "Impression en masse"
        Me.ImpressionEnMasseToolStripMenuItem.Image = CType(resources.GetObject("ImpressionEnMasseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImpressionEnMasseToolStripMenuItem.Name = "ImpressionEnMasseToolStripMenuItem"
        Me.ImpressionEnMasseToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.ImpressionEnMasseToolStripMenuItem.Text = "Impression en &masse..."
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(202, 6)
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.AccessibleDescription = "Quitter"
        Me.QuitterToolStripMenuItem.AccessibleName = "Quitter"
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.QuitterToolStripMenuItem.Text = "&Quitter"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CourseToolStripMenuItem, Me.FichierToolStripMenuItem, Me.ClassementToolStripMenuItem, Me.ImprimerToolStripMenuItem1, Me.ImporterToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.CommanderToolStripMenuItem, Me.AideToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(790, 24)
        Me.MenuStrip1.TabIndex = 18
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CourseToolStripMenuItem
        '
        Me.CourseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouvelleCourseToolStripMenuItem, Me.OuvrirUneCourseToolStripMenuItem, Me.ToolStripSeparator8, Me.EnregistrerLaCourseToolStripMenuItem, Me.ToolStripSeparator9, Me.GestionDesCoursesExistantesToolStripMenuItem, Me.GestionDesParticipantsToolStripMenuItem, Me.ToolStripMenuItem12, Me.SauvegardeToolStripMenuItem, Me.RestaurerLaBaseDeDonnéeToolStripMenuItem, Me.ToolStripMenuItem7, Me.QuitterToolStripMenuItem1})
        Me.CourseToolStripMenuItem.Name = "CourseToolStripMenuItem"
        Me.CourseToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.CourseToolStripMenuItem.Text = "C&ourses"
        '
        'NouvelleCourseToolStripMenuItem
        '
        Me.NouvelleCourseToolStripMenuItem.Image = CType(resources.GetObject("NouvelleCourseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouvelleCourseToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NouvelleCourseToolStripMenuItem.Name = "NouvelleCourseToolStripMenuItem"
        Me.NouvelleCourseToolStripMenuItem.Size = New System.Drawing.Size(254, 40)
        Me.NouvelleCourseToolStripMenuItem.Text = "Nouvelle Course"
        '
        'OuvrirUneCourseToolStripMenuItem
        '
        Me.OuvrirUneCourseToolStripMenuItem.Image = CType(resources.GetObject("OuvrirUneCourseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirUneCourseToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OuvrirUneCourseToolStripMenuItem.Name = "OuvrirUneCourseToolStripMenuItem"
        Me.OuvrirUneCourseToolStripMenuItem.Size = New System.Drawing.Size(254, 40)
        Me.OuvrirUneCourseToolStripMenuItem.Text = "Ouvrir une course"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(251, 6)
        '
        'EnregistrerLaCourseToolStripMenuItem
        '
        Me.EnregistrerLaCourseToolStripMenuItem.Image = CType(resources.GetObject("EnregistrerLaCourseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnregistrerLaCourseToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EnregistrerLaCourseToolStripMenuItem.Name = "EnregistrerLaCourseToolStripMenuItem"
        Me.EnregistrerLaCourseToolStripMenuItem.Size = New System.Drawing.Size(254, 40)
        Me.EnregistrerLaCourseToolStripMenuItem.Text = "Enregistrer la course"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(251, 6)
        '
        'GestionDesCoursesExistantesToolStripMenuItem
        '
        Me.GestionDesCoursesExistantesToolStripMenuItem.Image = CType(resources.GetObject("GestionDesCoursesExistantesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GestionDesCoursesExistantesToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GestionDesCoursesExistantesToolStripMenuItem.Name = "GestionDesCoursesExistantesToolStripMenuItem"
        Me.GestionDesCoursesExistantesToolStripMenuItem.Size = New System.Drawing.Size(254, 40)
        Me.GestionDesCoursesExistantesToolStripMenuItem.Text = "Gestion des courses existantes"
        '
        'GestionDesParticipantsToolStripMenuItem
        '
        Me.GestionDesParticipantsToolStripMenuItem.Image = CType(resources.GetObject("GestionDesParticipantsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GestionDesParticipantsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GestionDesParticipantsToolStripMenuItem.Name = "GestionDesParticipantsToolStripMenuItem"
        Me.GestionDesParticipantsToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.GestionDesParticipantsToolStripMenuItem.Size = New System.Drawing.Size(254, 40)
        Me.GestionDesParticipantsToolStripMenuItem.Text = "Gestion des participants"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(251, 6)
        '
        'SauvegardeToolStripMenuItem
        '
        Me.SauvegardeToolStripMenuItem.AccessibleDescription = "Sauvegarder la base de donnée"
        Me.SauvegardeToolStripMenuItem.AccessibleName = "Sauvegarder la base de donnée"
        Me.SauvegardeToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SauvegardeToolStripMenuItem.Image = CType(resources.GetObject("SauvegardeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SauvegardeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SauvegardeToolStripMenuItem.Name = "SauvegardeToolStripMenuItem"
        Me.SauvegardeToolStripMenuItem.Size = New System.Drawing.Size(254, 40)
        Me.SauvegardeToolStripMenuItem.Text = "&Sauvegarder la base de donnée"
        '
        'RestaurerLaBaseDeDonnéeToolStripMenuItem
        '
        Me.RestaurerLaBaseDeDonnéeToolStripMenuItem.AccessibleDescription = "Restaurer La Base De Donnée"
        Me.RestaurerLaBaseDeDonnéeToolStripMenuItem.AccessibleName = "Restaurer La Base De Donnée"
        Me.RestaurerLaBaseDeDonnéeToolStripMenuItem.Image = CType(resources.GetObject("RestaurerLaBaseDeDonnéeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RestaurerLaBaseDeDonnéeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RestaurerLaBaseDeDonnéeToolStripMenuItem.Name = "RestaurerLaBaseDeDonnéeToolStripMenuItem"
        Me.RestaurerLaBaseDeDonnéeToolStripMenuItem.Size = New System.Drawing.Size(254, 40)
        Me.RestaurerLaBaseDeDonnéeToolStripMenuItem.Text = "&Restaurer la base de donnée"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(251, 6)
        '
        'QuitterToolStripMenuItem1
        '
        Me.QuitterToolStripMenuItem1.Name = "QuitterToolStripMenuItem1"
        Me.QuitterToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.QuitterToolStripMenuItem1.Size = New System.Drawing.Size(254, 40)
        Me.QuitterToolStripMenuItem1.Text = "Quitter"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.AccessibleDescription = "Fichier"
        Me.FichierToolStripMenuItem.AccessibleName = "Fichier"
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripSeparator3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem3})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(116, 20)
        Me.FichierToolStripMenuItem.Text = "&Tableau des temps"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.AccessibleDescription = "Nouveau"
        Me.ToolStripMenuItem2.AccessibleName = "Nouveau"
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(227, 38)
        Me.ToolStripMenuItem2.Text = "&Recommencer"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(224, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.AccessibleDescription = "Enregistrer"
        Me.ToolStripMenuItem4.AccessibleName = "Enregistrer"
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(227, 38)
        Me.ToolStripMenuItem4.Text = "&Exporter vers un fichier"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.AccessibleDescription = "Ouvrir"
        Me.ToolStripMenuItem3.AccessibleName = "Ouvrir"
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(227, 38)
        Me.ToolStripMenuItem3.Text = "Importer depuis un fichier"
        '
        'ClassementToolStripMenuItem
        '
        Me.ClassementToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsérerPlaceToolStripMenuItem, Me.SupprimerPlaceToolStripMenuItem, Me.PermuterPlacesToolStripMenuItem, Me.ToolStripMenuItem10, Me.RecalerLeChronomètreToolStripMenuItem, Me.ToolStripMenuItem11, Me.ClasserParOrdreChronoToolStripMenuItem, Me.VérifierLaCohérenceToolStripMenuItem, Me.ToolStripSeparator4, Me.ConvertirLesHeuresDarrivéeEnTempsToolStripMenuItem})
        Me.ClassementToolStripMenuItem.Name = "ClassementToolStripMenuItem"
        Me.ClassementToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.ClassementToolStripMenuItem.Text = "Cla&ssement"
        '
        'InsérerPlaceToolStripMenuItem
        '
        Me.InsérerPlaceToolStripMenuItem.Image = CType(resources.GetObject("InsérerPlaceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InsérerPlaceToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InsérerPlaceToolStripMenuItem.Name = "InsérerPlaceToolStripMenuItem"
        Me.InsérerPlaceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.InsérerPlaceToolStripMenuItem.Size = New System.Drawing.Size(292, 46)
        Me.InsérerPlaceToolStripMenuItem.Text = "&Insérer ligne"
        '
        'SupprimerPlaceToolStripMenuItem
        '
        Me.SupprimerPlaceToolStripMenuItem.Image = CType(resources.GetObject("SupprimerPlaceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SupprimerPlaceToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SupprimerPlaceToolStripMenuItem.Name = "SupprimerPlaceToolStripMenuItem"
        Me.SupprimerPlaceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SupprimerPlaceToolStripMenuItem.Size = New System.Drawing.Size(292, 46)
        Me.SupprimerPlaceToolStripMenuItem.Text = "&Supprimer ligne"
        '
        'PermuterPlacesToolStripMenuItem
        '
        Me.PermuterPlacesToolStripMenuItem.Image = CType(resources.GetObject("PermuterPlacesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PermuterPlacesToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PermuterPlacesToolStripMenuItem.Name = "PermuterPlacesToolStripMenuItem"
        Me.PermuterPlacesToolStripMenuItem.Size = New System.Drawing.Size(292, 46)
        Me.PermuterPlacesToolStripMenuItem.Text = "&Permuter lignes"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(289, 6)
        '
        'RecalerLeChronomètreToolStripMenuItem
        '
        Me.RecalerLeChronomètreToolStripMenuItem.Image = CType(resources.GetObject("RecalerLeChronomètreToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RecalerLeChronomètreToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RecalerLeChronomètreToolStripMenuItem.Name = "RecalerLeChronomètreToolStripMenuItem"
        Me.RecalerLeChronomètreToolStripMenuItem.Size = New System.Drawing.Size(292, 46)
        Me.RecalerLeChronomètreToolStripMenuItem.Text = "Recaler le chronomètre"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(289, 6)
        '
        'ClasserParOrdreChronoToolStripMenuItem
        '
        Me.ClasserParOrdreChronoToolStripMenuItem.Image = CType(resources.GetObject("ClasserParOrdreChronoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClasserParOrdreChronoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ClasserParOrdreChronoToolStripMenuItem.Name = "ClasserParOrdreChronoToolStripMenuItem"
        Me.ClasserParOrdreChronoToolStripMenuItem.Size = New System.Drawing.Size(292, 46)
        Me.ClasserParOrdreChronoToolStripMenuItem.Text = "Classer dans ordre chrono"
        '
        'VérifierLaCohérenceToolStripMenuItem
        '
        Me.VérifierLaCohérenceToolStripMenuItem.Image = CType(resources.GetObject("VérifierLaCohérenceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VérifierLaCohérenceToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VérifierLaCohérenceToolStripMenuItem.Name = "VérifierLaCohérenceToolStripMenuItem"
        Me.VérifierLaCohérenceToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.VérifierLaCohérenceToolStripMenuItem.Size = New System.Drawing.Size(292, 46)
        Me.VérifierLaCohérenceToolStripMenuItem.Text = "Vérifier la cohérence"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(289, 6)
        '
        'ConvertirLesHeuresDarrivéeEnTempsToolStripMenuItem
        '
        Me.ConvertirLesHeuresDarrivéeEnTempsToolStripMenuItem.Image = CType(resources.GetObject("ConvertirLesHeuresDarrivéeEnTempsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConvertirLesHeuresDarrivéeEnTempsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ConvertirLesHeuresDarrivéeEnTempsToolStripMenuItem.Name = "ConvertirLesHeuresDarrivéeEnTempsToolStripMenuItem"
        Me.ConvertirLesHeuresDarrivéeEnTempsToolStripMenuItem.Size = New System.Drawing.Size(292, 46)
        Me.ConvertirLesHeuresDarrivéeEnTempsToolStripMenuItem.Text = "Convertir heures d'arrivée en chrono"
        '
        'ImprimerToolStripMenuItem1
        '
        Me.ImprimerToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AperçuAvantImpressionToolStripMenuItem1, Me.ImprimerToolStripMenuItem2})
        Me.ImprimerToolStripMenuItem1.Name = "ImprimerToolStripMenuItem1"
        Me.ImprimerToolStripMenuItem1.Size = New System.Drawing.Size(68, 20)
        Me.ImprimerToolStripMenuItem1.Text = "&Imprimer"
        '
        'AperçuAvantImpressionToolStripMenuItem1
        '
        Me.AperçuAvantImpressionToolStripMenuItem1.Image = CType(resources.GetObject("AperçuAvantImpressionToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AperçuAvantImpressionToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AperçuAvantImpressionToolStripMenuItem1.Name = "AperçuAvantImpressionToolStripMenuItem1"
        Me.AperçuAvantImpressionToolStripMenuItem1.Size = New System.Drawing.Size(221, 38)
        Me.AperçuAvantImpressionToolStripMenuItem1.Text = "Aperçu avant impression"
        '
        'ImprimerToolStripMenuItem2
        '
        Me.ImprimerToolStripMenuItem2.Image = CType(resources.GetObject("ImprimerToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ImprimerToolStripMenuItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImprimerToolStripMenuItem2.Name = "ImprimerToolStripMenuItem2"
        Me.ImprimerToolStripMenuItem2.Size = New System.Drawing.Size(221, 38)
        Me.ImprimerToolStripMenuItem2.Text = "Imprimer"
        '
        'ImporterToolStripMenuItem
        '
        Me.ImporterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImporterVersExcelToolStripMenuItem, Me.ImporterVersOpenOfficeToolStripMenuItem})
        Me.ImporterToolStripMenuItem.Name = "ImporterToolStripMenuItem"
        Me.ImporterToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ImporterToolStripMenuItem.Text = "&Résultats"
        '
        'ImporterVersExcelToolStripMenuItem
        '
        Me.ImporterVersExcelToolStripMenuItem.Image = CType(resources.GetObject("ImporterVersExcelToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImporterVersExcelToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImporterVersExcelToolStripMenuItem.Name = "ImporterVersExcelToolStripMenuItem"
        Me.ImporterVersExcelToolStripMenuItem.Size = New System.Drawing.Size(226, 40)
        Me.ImporterVersExcelToolStripMenuItem.Text = "Exporter vers excel"
        '
        'ImporterVersOpenOfficeToolStripMenuItem
        '
        Me.ImporterVersOpenOfficeToolStripMenuItem.Image = CType(resources.GetObject("ImporterVersOpenOfficeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImporterVersOpenOfficeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImporterVersOpenOfficeToolStripMenuItem.Name = "ImporterVersOpenOfficeToolStripMenuItem"
        Me.ImporterVersOpenOfficeToolStripMenuItem.Size = New System.Drawing.Size(226, 40)
        Me.ImporterVersOpenOfficeToolStripMenuItem.Text = "Exporter vers Open Office"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.AccessibleDescription = "Options et réglages"
        Me.OptionsToolStripMenuItem.AccessibleName = "Options"
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PersonnaliserToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.OptionsToolStripMenuItem.Text = "C&hrono"
        '
        'PersonnaliserToolStripMenuItem
        '
        Me.PersonnaliserToolStripMenuItem.AccessibleDescription = "Configuration générale"
        Me.PersonnaliserToolStripMenuItem.AccessibleName = "Configuration générale"
        Me.PersonnaliserToolStripMenuItem.Image = CType(resources.GetObject("PersonnaliserToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PersonnaliserToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PersonnaliserToolStripMenuItem.Name = "PersonnaliserToolStripMenuItem"
        Me.PersonnaliserToolStripMenuItem.Size = New System.Drawing.Size(133, 40)
        Me.PersonnaliserToolStripMenuItem.Text = "&Options"
        '
        'CommanderToolStripMenuItem
        '
        Me.CommanderToolStripMenuItem.AccessibleDescription = "Commander,  déverrouiller ou contacter le support"
        Me.CommanderToolStripMenuItem.AccessibleName = "Commander"
        Me.CommanderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VersionComplèteToolStripMenuItem, Me.DévérToolStripMenuItem, Me.ContacterLauteurToolStripMenuItem})
        Me.CommanderToolStripMenuItem.Name = "CommanderToolStripMenuItem"
        Me.CommanderToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.CommanderToolStripMenuItem.Text = "&Commander"
        '
        'VersionComplèteToolStripMenuItem
        '
        Me.VersionComplèteToolStripMenuItem.AccessibleDescription = "Commander la version complète"
        Me.VersionComplèteToolStripMenuItem.AccessibleName = "Commander la version complète"
        Me.VersionComplèteToolStripMenuItem.Image = CType(resources.GetObject("VersionComplèteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VersionComplèteToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VersionComplèteToolStripMenuItem.Name = "VersionComplèteToolStripMenuItem"
        Me.VersionComplèteToolStripMenuItem.Size = New System.Drawing.Size(191, 46)
        Me.VersionComplèteToolStripMenuItem.Text = "&Version Complète"
        '
        'DévérToolStripMenuItem
        '
        Me.DévérToolStripMenuItem.AccessibleDescription = "Déverrouillage"
        Me.DévérToolStripMenuItem.AccessibleName = "Déverrouillage"
        Me.DévérToolStripMenuItem.Image = CType(resources.GetObject("DévérToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DévérToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DévérToolStripMenuItem.Name = "DévérToolStripMenuItem"
        Me.DévérToolStripMenuItem.Size = New System.Drawing.Size(191, 46)
        Me.DévérToolStripMenuItem.Text = "&Déverrouillage"
        '
        'ContacterLauteurToolStripMenuItem
        '
        Me.ContacterLauteurToolStripMenuItem.AccessibleDescription = "Contacter l'auteur par imail"
        Me.ContacterLauteurToolStripMenuItem.AccessibleName = "Contacter l'auteur par imail"
        Me.ContacterLauteurToolStripMenuItem.Image = CType(resources.GetObject("ContacterLauteurToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ContacterLauteurToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ContacterLauteurToolStripMenuItem.Name = "ContacterLauteurToolStripMenuItem"
        Me.ContacterLauteurToolStripMenuItem.Size = New System.Drawing.Size(191, 46)
        Me.ContacterLauteurToolStripMenuItem.Text = "Con&tact"
        Me.ContacterLauteurToolStripMenuItem.Visible = False
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.AccessibleDescription = "Aide"
        Me.AideToolStripMenuItem.AccessibleName = "Aide"
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.QuestionFréquentesToolStripMenuItem, Me.ToolStripMenuItem5, Me.ContreLaMontreToolStripMenuItem, Me.ToolStripSeparator7, Me.ÀproposdeToolStripMenuItem})
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.AideToolStripMenuItem.Text = "&Aide"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.AccessibleDescription = "Sommaire de l'aide"
        Me.ToolStripMenuItem9.AccessibleName = "Sommaire de l'aide"
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(205, 42)
        Me.ToolStripMenuItem9.Text = "&Sommaire"
        '
        'QuestionFréquentesToolStripMenuItem
        '
        Me.QuestionFréquentesToolStripMenuItem.Image = CType(resources.GetObject("QuestionFréquentesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QuestionFréquentesToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.QuestionFréquentesToolStripMenuItem.Name = "QuestionFréquentesToolStripMenuItem"
        Me.QuestionFréquentesToolStripMenuItem.Size = New System.Drawing.Size(205, 42)
        Me.QuestionFréquentesToolStripMenuItem.Text = "Questions fréquentes"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(202, 6)
        '
        'ContreLaMontreToolStripMenuItem
        '
        Me.ContreLaMontreToolStripMenuItem.Image = CType(resources.GetObject("ContreLaMontreToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ContreLaMontreToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ContreLaMontreToolStripMenuItem.Name = "ContreLaMontreToolStripMenuItem"
        Me.ContreLaMontreToolStripMenuItem.Size = New System.Drawing.Size(205, 42)
        Me.ContreLaMontreToolStripMenuItem.Text = "Contre la Montre"
        Me.ContreLaMontreToolStripMenuItem.ToolTipText = "Chrono-Sport Contre La Montre"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(202, 6)
        '
        'ÀproposdeToolStripMenuItem
        '
        Me.ÀproposdeToolStripMenuItem.AccessibleDescription = "A propos"
        Me.ÀproposdeToolStripMenuItem.AccessibleName = "A propos"
        Me.ÀproposdeToolStripMenuItem.Image = CType(resources.GetObject("ÀproposdeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ÀproposdeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ÀproposdeToolStripMenuItem.Name = "ÀproposdeToolStripMenuItem"
        Me.ÀproposdeToolStripMenuItem.Size = New System.Drawing.Size(205, 42)
        Me.ÀproposdeToolStripMenuItem.Text = "À &propos"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripNbArrivees, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel2, Me.ToolStripStatusFormatChrono, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabelTypeAffichage, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 513)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(790, 22)
        Me.StatusStrip1.TabIndex = 23
        Me.StatusStrip1.Text = "Nombre d'arrivées :"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(110, 17)
        Me.ToolStripStatusLabel1.Text = "Nombre d'arrivées :"
        '
        'ToolStripNbArrivees
        '
        Me.ToolStripNbArrivees.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripNbArrivees.Name = "ToolStripNbArrivees"
        Me.ToolStripNbArrivees.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripNbArrivees.Text = "0"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel6.Text = "|"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(92, 17)
        Me.ToolStripStatusLabel2.Text = "Format chrono :"
        '
        'ToolStripStatusFormatChrono
        '
        Me.ToolStripStatusFormatChrono.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripStatusFormatChrono.Name = "ToolStripStatusFormatChrono"
        Me.ToolStripStatusFormatChrono.Size = New System.Drawing.Size(80, 17)
        Me.ToolStripStatusFormatChrono.Text = "HH:MM:SS:cc"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel3.Text = "|"
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(99, 17)
        Me.ToolStripStatusLabel8.Text = "Type d'affichage :"
        '
        'ToolStripStatusLabelTypeAffichage
        '
        Me.ToolStripStatusLabelTypeAffichage.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripStatusLabelTypeAffichage.Name = "ToolStripStatusLabelTypeAffichage"
        Me.ToolStripStatusLabelTypeAffichage.Size = New System.Drawing.Size(45, 17)
        Me.ToolStripStatusLabelTypeAffichage.Text = "chrono"
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel7.Text = "|"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(71, 17)
        Me.ToolStripStatusLabel4.Text = "Etat course :"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(94, 17)
        Me.ToolStripStatusLabel5.Text = "Pas commencée"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView2.Location = New System.Drawing.Point(-774, 282)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(1124, 226)
        Me.DataGridView2.TabIndex = 29
        Me.DataGridView2.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Rang"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 45
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Dossard"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 55
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Prénom"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Chrono"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Club"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Equipe"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Catégorie"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Vitesse"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Class/Cat."
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton3, Me.ToolStripButton8})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(52, 489)
        Me.ToolStrip1.TabIndex = 30
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(50, 41)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.ToolTipText = "Gestion des inscriptions"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(50, 41)
        Me.ToolStripButton7.Text = "ToolStripButton3"
        Me.ToolStripButton7.ToolTipText = "Gestion des courses existantes"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(50, 46)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Afficher les résultats avec Excel"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(50, 46)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Afficher les résultats avec Open Office Calc"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(50, 49)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Imprimer les résultats"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(50, 47)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.ToolTipText = "Vérifier la cohérence"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(50, 49)
        Me.ToolStripButton3.Text = "Modifier les options de chronométrage"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(50, 29)
        Me.ToolStripButton8.Text = "Aide"
        '
        'ButtonTerminer
        '
        Me.ButtonTerminer.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTerminer.ForeColor = System.Drawing.Color.DarkGreen
        Me.ButtonTerminer.Image = CType(resources.GetObject("ButtonTerminer.Image"), System.Drawing.Image)
        Me.ButtonTerminer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonTerminer.Location = New System.Drawing.Point(337, 63)
        Me.ButtonTerminer.Name = "ButtonTerminer"
        Me.ButtonTerminer.Size = New System.Drawing.Size(275, 55)
        Me.ButtonTerminer.TabIndex = 2
        Me.ButtonTerminer.Text = "Terminer la course"
        Me.ButtonTerminer.UseVisualStyleBackColor = True
        Me.ButtonTerminer.Visible = False
        '
        'ButtonA3
        '
        Me.ButtonA3.Enabled = False
        Me.ButtonA3.Location = New System.Drawing.Point(240, 206)
        Me.ButtonA3.Name = "ButtonA3"
        Me.ButtonA3.Size = New System.Drawing.Size(50, 27)
        Me.ButtonA3.TabIndex = 8
        Me.ButtonA3.Text = "3"
        Me.ButtonA3.UseVisualStyleBackColor = True
        Me.ButtonA3.Visible = False
        '
        'ButtonA4
        '
        Me.ButtonA4.Enabled = False
        Me.ButtonA4.Location = New System.Drawing.Point(301, 206)
        Me.ButtonA4.Name = "ButtonA4"
        Me.ButtonA4.Size = New System.Drawing.Size(49, 27)
        Me.ButtonA4.TabIndex = 9
        Me.ButtonA4.Text = "4"
        Me.ButtonA4.UseVisualStyleBackColor = True
        Me.ButtonA4.Visible = False
        '
        'ButtonA2
        '
        Me.ButtonA2.Enabled = False
        Me.ButtonA2.Location = New System.Drawing.Point(178, 206)
        Me.ButtonA2.Name = "ButtonA2"
        Me.ButtonA2.Size = New System.Drawing.Size(49, 27)
        Me.ButtonA2.TabIndex = 7
        Me.ButtonA2.Text = "2"
        Me.ButtonA2.UseVisualStyleBackColor = True
        Me.ButtonA2.Visible = False
        '
        'ButtonA5
        '
        Me.ButtonA5.Enabled = False
        Me.ButtonA5.Location = New System.Drawing.Point(363, 206)
        Me.ButtonA5.Name = "ButtonA5"
        Me.ButtonA5.Size = New System.Drawing.Size(52, 27)
        Me.ButtonA5.TabIndex = 10
        Me.ButtonA5.Text = "5"
        Me.ButtonA5.UseVisualStyleBackColor = True
        Me.ButtonA5.Visible = False
        '
        'ButtonArriveesGroupees
        '
        Me.ButtonArriveesGroupees.Enabled = False
        Me.ButtonArriveesGroupees.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonArriveesGroupees.Location = New System.Drawing.Point(42, 206)
        Me.ButtonArriveesGroupees.Name = "ButtonArriveesGroupees"
        Me.ButtonArriveesGroupees.Size = New System.Drawing.Size(90, 27)
        Me.ButtonArriveesGroupees.TabIndex = 6
        Me.ButtonArriveesGroupees.Text = "+"
        Me.ButtonArriveesGroupees.UseVisualStyleBackColor = True
        '
        'LabelArrGroupees
        '
        Me.LabelArrGroupees.AutoSize = True
        Me.LabelArrGroupees.Location = New System.Drawing.Point(135, 213)
        Me.LabelArrGroupees.Name = "LabelArrGroupees"
        Me.LabelArrGroupees.Size = New System.Drawing.Size(92, 13)
        Me.LabelArrGroupees.TabIndex = 15
        Me.LabelArrGroupees.Text = "Arrivées groupées"
        '
        'ButtonNouvelleArrivée
        '
        Me.ButtonNouvelleArrivée.Enabled = False
        Me.ButtonNouvelleArrivée.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNouvelleArrivée.ForeColor = System.Drawing.Color.DarkGreen
        Me.ButtonNouvelleArrivée.Image = CType(resources.GetObject("ButtonNouvelleArrivée.Image"), System.Drawing.Image)
        Me.ButtonNouvelleArrivée.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonNouvelleArrivée.Location = New System.Drawing.Point(42, 145)
        Me.ButtonNouvelleArrivée.Name = "ButtonNouvelleArrivée"
        Me.ButtonNouvelleArrivée.Size = New System.Drawing.Size(572, 55)
        Me.ButtonNouvelleArrivée.TabIndex = 5
        Me.ButtonNouvelleArrivée.Text = "Nouvelle arrivée  -   ou touche [F1]"
        Me.ButtonNouvelleArrivée.UseVisualStyleBackColor = True
        '
        'ButtonA6
        '
        Me.ButtonA6.Enabled = False
        Me.ButtonA6.Location = New System.Drawing.Point(428, 206)
        Me.ButtonA6.Name = "ButtonA6"
        Me.ButtonA6.Size = New System.Drawing.Size(50, 27)
        Me.ButtonA6.TabIndex = 11
        Me.ButtonA6.Text = "6"
        Me.ButtonA6.UseVisualStyleBackColor = True
        Me.ButtonA6.Visible = False
        '
        'ButtonStop
        '
        Me.ButtonStop.Enabled = False
        Me.ButtonStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStop.ForeColor = System.Drawing.Color.DarkGreen
        Me.ButtonStop.Image = CType(resources.GetObject("ButtonStop.Image"), System.Drawing.Image)
        Me.ButtonStop.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonStop.Location = New System.Drawing.Point(522, 63)
        Me.ButtonStop.Name = "ButtonStop"
        Me.ButtonStop.Size = New System.Drawing.Size(90, 74)
        Me.ButtonStop.TabIndex = 4
        Me.ButtonStop.Text = "Stop"
        Me.ButtonStop.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonStop.UseVisualStyleBackColor = True
        '
        'ButtonA7
        '
        Me.ButtonA7.Enabled = False
        Me.ButtonA7.Location = New System.Drawing.Point(491, 206)
        Me.ButtonA7.Name = "ButtonA7"
        Me.ButtonA7.Size = New System.Drawing.Size(50, 27)
        Me.ButtonA7.TabIndex = 12
        Me.ButtonA7.Text = "7"
        Me.ButtonA7.UseVisualStyleBackColor = True
        Me.ButtonA7.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Classement, Me.Chrono, Me.Dossard})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.DarkGoldenrod
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.Location = New System.Drawing.Point(44, 239)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.DarkGoldenrod
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.RowHeadersWidth = 30
        Me.DataGridView1.RowTemplate.Height = 30
        Me.DataGridView1.Size = New System.Drawing.Size(570, 800)
        Me.DataGridView1.TabIndex = 14
        '
        'Classement
        '
        Me.Classement.HeaderText = "Place"
        Me.Classement.MaxInputLength = 6
        Me.Classement.Name = "Classement"
        Me.Classement.Width = 150
        '
        'Chrono
        '
        Me.Chrono.HeaderText = "Chrono"
        Me.Chrono.MaxInputLength = 12
        Me.Chrono.Name = "Chrono"
        Me.Chrono.Width = 210
        '
        'Dossard
        '
        Me.Dossard.HeaderText = "Dossard"
        Me.Dossard.MaxInputLength = 9
        Me.Dossard.Name = "Dossard"
        Me.Dossard.Width = 150
        '
        'LabelCompteur
        '
        Me.LabelCompteur.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCompteur.AutoSize = True
        Me.LabelCompteur.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.LabelCompteur.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCompteur.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCompteur.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelCompteur.Location = New System.Drawing.Point(266, 65)
        Me.LabelCompteur.Name = "LabelCompteur"
        Me.LabelCompteur.Size = New System.Drawing.Size(120, 44)
        Me.LabelCompteur.TabIndex = 1
        Me.LabelCompteur.Text = "--:--.--"
        Me.LabelCompteur.UseCompatibleTextRendering = True
        Me.LabelCompteur.Visible = False
        '
        'LabelNomCourse
        '
        Me.LabelNomCourse.AutoSize = True
        Me.LabelNomCourse.BackColor = System.Drawing.Color.Transparent
        Me.LabelNomCourse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelNomCourse.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNomCourse.ForeColor = System.Drawing.Color.Crimson
        Me.LabelNomCourse.Location = New System.Drawing.Point(42, 25)
        Me.LabelNomCourse.Name = "LabelNomCourse"
        Me.LabelNomCourse.Size = New System.Drawing.Size(85, 16)
        Me.LabelNomCourse.TabIndex = 15
        Me.LabelNomCourse.Text = "Nom Course"
        '
        'ButtonAddRecord
        '
        Me.ButtonAddRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddRecord.ForeColor = System.Drawing.Color.DarkGreen
        Me.ButtonAddRecord.Image = CType(resources.GetObject("ButtonAddRecord.Image"), System.Drawing.Image)
        Me.ButtonAddRecord.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonAddRecord.Location = New System.Drawing.Point(41, 63)
        Me.ButtonAddRecord.Name = "ButtonAddRecord"
        Me.ButtonAddRecord.Size = New System.Drawing.Size(287, 55)
        Me.ButtonAddRecord.TabIndex = 1
        Me.ButtonAddRecord.Text = "Ajouter temps [F1]"
        Me.ButtonAddRecord.UseVisualStyleBackColor = True
        Me.ButtonAddRecord.Visible = False
        '
        'ButtonStart
        '
        Me.ButtonStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStart.ForeColor = System.Drawing.Color.DarkGreen
        Me.ButtonStart.Image = CType(resources.GetObject("ButtonStart.Image"), System.Drawing.Image)
        Me.ButtonStart.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonStart.Location = New System.Drawing.Point(41, 65)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(91, 74)
        Me.ButtonStart.TabIndex = 3
        Me.ButtonStart.Text = "Start"
        Me.ButtonStart.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonStart.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.ButtonA8)
        Me.GroupBox1.Controls.Add(Me.ButtonA7)
        Me.GroupBox1.Controls.Add(Me.ButtonA6)
        Me.GroupBox1.Controls.Add(Me.ButtonA5)
        Me.GroupBox1.Controls.Add(Me.ButtonA4)
        Me.GroupBox1.Controls.Add(Me.ButtonA3)
        Me.GroupBox1.Controls.Add(Me.ButtonA2)
        Me.GroupBox1.Controls.Add(Me.LabelNomCourse)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.ButtonTerminer)
        Me.GroupBox1.Controls.Add(Me.ButtonAddRecord)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.ButtonStart)
        Me.GroupBox1.Controls.Add(Me.ButtonArriveesGroupees)
        Me.GroupBox1.Controls.Add(Me.LabelArrGroupees)
        Me.GroupBox1.Controls.Add(Me.ButtonNouvelleArrivée)
        Me.GroupBox1.Controls.Add(Me.LabelCompteur)
        Me.GroupBox1.Controls.Add(Me.ButtonStop)
        Me.GroupBox1.Controls.Add(Me.DataGridView2)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(96, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(651, 483)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(543, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'ButtonA8
        '
        Me.ButtonA8.Enabled = False
        Me.ButtonA8.Location = New System.Drawing.Point(554, 206)
        Me.ButtonA8.Name = "ButtonA8"
        Me.ButtonA8.Size = New System.Drawing.Size(50, 27)
        Me.ButtonA8.TabIndex = 13
        Me.ButtonA8.Text = "8"
        Me.ButtonA8.UseVisualStyleBackColor = True
        Me.ButtonA8.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(306, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(51, 49)
        Me.PictureBox1.TabIndex = 32
        Me.PictureBox1.TabStop = False
        '
        'ComboBoxLabel
        '
        Me.ComboBoxLabel.AutoSize = True
        Me.ComboBoxLabel.Location = New System.Drawing.Point(55, 497)
        Me.ComboBoxLabel.Name = "ComboBoxLabel"
        Me.ComboBoxLabel.Size = New System.Drawing.Size(39, 13)
        Me.ComboBoxLabel.TabIndex = 33
        Me.ComboBoxLabel.Text = "Label1"
        Me.ComboBoxLabel.Visible = False
        '
        'DataCSportDataSet11
        '
        Me.DataCSportDataSet11.DataSetName = "DataCSportDataSet1"
        Me.DataCSportDataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SequenceBindingSource
        '
        Me.SequenceBindingSource.DataMember = "Sequence"
        Me.SequenceBindingSource.DataSource = Me.DataCSportDataSet11
        '
        'SequenceTableAdapter
        '
        Me.SequenceTableAdapter.ClearBeforeFill = True
        '
        'BindingSourcePersonnes
        '
        Me.BindingSourcePersonnes.DataMember = "Personnes"
        Me.BindingSourcePersonnes.DataSource = Me.DataCSportDataSet11
        '
        'PersonnesTableAdapter
        '
        Me.PersonnesTableAdapter.ClearBeforeFill = True
        '
        'BindingSourceResultats
        '
        Me.BindingSourceResultats.DataMember = "Resultats"
        Me.BindingSourceResultats.DataSource = Me.DataCSportDataSet11
        '
        'ResultatsTableAdapter
        '
        Me.ResultatsTableAdapter.ClearBeforeFill = True
        '
        'FrmChrono
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(790, 535)
        Me.Controls.Add(Me.ComboBoxLabel)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmChrono"
        Me.Text = "Chrono Sport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataCSportDataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SequenceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourcePersonnes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceResultats, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
