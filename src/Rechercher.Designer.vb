<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rechercher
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rechercher))
        Me.TextBoxNumLicence = New System.Windows.Forms.TextBox()
        Me.ComboCategorie = New System.Windows.Forms.ComboBox()
        Me.CategorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataCSportDataSetCategorie = New WindowsApplication1.DataCSportDataSet1()
        Me.ComboClub = New System.Windows.Forms.ComboBox()
        Me.ClubBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataCSportDataSet_Club = New WindowsApplication1.DataCSportDataSet1()
        Me.lbresult = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboNom = New System.Windows.Forms.ComboBox()
        Me.NomBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataCSportDataSetNom = New WindowsApplication1.DataCSportDataSet1()
        Me.ComboBoxEquipe = New System.Windows.Forms.ComboBox()
        Me.EquipeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataCSportDataSetEquipe = New WindowsApplication1.DataCSportDataSet1()
        Me.PersonnesTableAdapter = New WindowsApplication1.DataCSportDataSet1TableAdapters.PersonnesTableAdapter()
        Me.TextBoxPrenom = New System.Windows.Forms.TextBox()
        Me.TextBoxDossard = New System.Windows.Forms.TextBox()
        Me.PersonnesTableAdapter1 = New WindowsApplication1.DataCSportDataSet1TableAdapters.PersonnesTableAdapter()
        Me.PersonnesTableAdapter2 = New WindowsApplication1.DataCSportDataSet1TableAdapters.PersonnesTableAdapter()
        Me.PersonnesTableAdapter3 = New WindowsApplication1.DataCSportDataSet1TableAdapters.PersonnesTableAdapter()
        Me.RadioButtonNom = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPrenom = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDossard = New System.Windows.Forms.RadioButton()
        Me.RadioButtonClub = New System.Windows.Forms.RadioButton()
        Me.RadioButtonEquipe = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCategorie = New System.Windows.Forms.RadioButton()
        Me.RadioButtonNumLicence = New System.Windows.Forms.RadioButton()
        Me.RadioButtonAll = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSexe = New System.Windows.Forms.RadioButton()
        Me.ComboSexe = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.CategorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataCSportDataSetCategorie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataCSportDataSet_Club, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NomBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataCSportDataSetNom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataCSportDataSetEquipe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxNumLicence
        '
        Me.TextBoxNumLicence.AccessibleDescription = "numéro de licence"
        Me.TextBoxNumLicence.AccessibleName = "numéro de licence"
        Me.TextBoxNumLicence.Enabled = False
        Me.TextBoxNumLicence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNumLicence.Location = New System.Drawing.Point(113, 250)
        Me.TextBoxNumLicence.Name = "TextBoxNumLicence"
        Me.TextBoxNumLicence.Size = New System.Drawing.Size(204, 21)
        Me.TextBoxNumLicence.TabIndex = 16
        '
        'ComboCategorie
        '
        Me.ComboCategorie.AccessibleDescription = "Categorie"
        Me.ComboCategorie.AccessibleName = "Categorie"
        Me.ComboCategorie.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboCategorie.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboCategorie.DataSource = Me.CategorieBindingSource
        Me.ComboCategorie.DisplayMember = "Categorie"
        Me.ComboCategorie.Enabled = False
        Me.ComboCategorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCategorie.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboCategorie.FormattingEnabled = True
        Me.ComboCategorie.Location = New System.Drawing.Point(113, 216)
        Me.ComboCategorie.Name = "ComboCategorie"
        Me.ComboCategorie.Size = New System.Drawing.Size(203, 23)
        Me.ComboCategorie.TabIndex = 14
        Me.ComboCategorie.ValueMember = "Categorie"
        '
        'CategorieBindingSource
        '
        Me.CategorieBindingSource.DataMember = "Personnes"
        Me.CategorieBindingSource.DataSource = Me.DataCSportDataSetCategorie
        '
        'DataCSportDataSetCategorie
        '
        Me.DataCSportDataSetCategorie.DataSetName = "DataCSportDataSetCategorie"
        Me.DataCSportDataSetCategorie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboClub
        '
        Me.ComboClub.AccessibleDescription = "Club"
        Me.ComboClub.AccessibleName = "Club"
        Me.ComboClub.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboClub.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboClub.DataSource = Me.ClubBindingSource
        Me.ComboClub.DisplayMember = "Club"
        Me.ComboClub.Enabled = False
        Me.ComboClub.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboClub.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboClub.FormattingEnabled = True
        Me.ComboClub.Location = New System.Drawing.Point(112, 148)
        Me.ComboClub.Name = "ComboClub"
        Me.ComboClub.Size = New System.Drawing.Size(203, 23)
        Me.ComboClub.TabIndex = 10
        Me.ComboClub.ValueMember = "Club"
        '
        'ClubBindingSource
        '
        Me.ClubBindingSource.DataMember = "Personnes"
        Me.ClubBindingSource.DataSource = Me.DataCSportDataSet_Club
        '
        'DataCSportDataSet_Club
        '
        Me.DataCSportDataSet_Club.DataSetName = "DataCSportDataSet_Club"
        Me.DataCSportDataSet_Club.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lbresult
        '
        Me.lbresult.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbresult.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbresult.Location = New System.Drawing.Point(9, 303)
        Me.lbresult.Name = "lbresult"
        Me.lbresult.Size = New System.Drawing.Size(334, 24)
        Me.lbresult.TabIndex = 38
        Me.lbresult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.AccessibleDescription = "Fermer"
        Me.Button3.AccessibleName = "Fermer"
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(217, 335)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(63, 40)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Fermer"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = "Rechercher"
        Me.Button1.AccessibleName = "Rechercher"
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(20, 335)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(178, 40)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Rechercher"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboNom
        '
        Me.ComboNom.AccessibleDescription = "Artiste"
        Me.ComboNom.AccessibleName = "Artiste"
        Me.ComboNom.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboNom.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboNom.DataSource = Me.NomBindingSource
        Me.ComboNom.DisplayMember = "Nom"
        Me.ComboNom.Enabled = False
        Me.ComboNom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboNom.FormattingEnabled = True
        Me.ComboNom.Location = New System.Drawing.Point(113, 19)
        Me.ComboNom.Name = "ComboNom"
        Me.ComboNom.Size = New System.Drawing.Size(204, 23)
        Me.ComboNom.TabIndex = 2
        Me.ComboNom.ValueMember = "Nom"
        '
        'NomBindingSource
        '
        Me.NomBindingSource.DataMember = "Personnes"
        Me.NomBindingSource.DataSource = Me.DataCSportDataSetNom
        '
        'DataCSportDataSetNom
        '
        Me.DataCSportDataSetNom.DataSetName = "DataCSportDataSetNom"
        Me.DataCSportDataSetNom.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBoxEquipe
        '
        Me.ComboBoxEquipe.AccessibleDescription = "équipe"
        Me.ComboBoxEquipe.AccessibleName = "équipe"
        Me.ComboBoxEquipe.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxEquipe.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxEquipe.DataSource = Me.EquipeBindingSource
        Me.ComboBoxEquipe.DisplayMember = "Equipe"
        Me.ComboBoxEquipe.Enabled = False
        Me.ComboBoxEquipe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEquipe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboBoxEquipe.FormattingEnabled = True
        Me.ComboBoxEquipe.Location = New System.Drawing.Point(113, 181)
        Me.ComboBoxEquipe.Name = "ComboBoxEquipe"
        Me.ComboBoxEquipe.Size = New System.Drawing.Size(203, 23)
        Me.ComboBoxEquipe.TabIndex = 12
        Me.ComboBoxEquipe.ValueMember = "Equipe"
        '
        'EquipeBindingSource
        '
        Me.EquipeBindingSource.DataMember = "Personnes"
        Me.EquipeBindingSource.DataSource = Me.DataCSportDataSetEquipe
        '
        'DataCSportDataSetEquipe
        '
        Me.DataCSportDataSetEquipe.DataSetName = "DataCSportDataSetEquipe"
        Me.DataCSportDataSetEquipe.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PersonnesTableAdapter
        '
        Me.PersonnesTableAdapter.ClearBeforeFill = True
        '
        'TextBoxPrenom
        '
        Me.TextBoxPrenom.AccessibleDescription = "numéro de licence"
        Me.TextBoxPrenom.AccessibleName = "numéro de licence"
        Me.TextBoxPrenom.Enabled = False
        Me.TextBoxPrenom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPrenom.Location = New System.Drawing.Point(113, 51)
        Me.TextBoxPrenom.Name = "TextBoxPrenom"
        Me.TextBoxPrenom.Size = New System.Drawing.Size(204, 21)
        Me.TextBoxPrenom.TabIndex = 4
        '
        'TextBoxDossard
        '
        Me.TextBoxDossard.AccessibleDescription = "numéro de licence"
        Me.TextBoxDossard.AccessibleName = "numéro de licence"
        Me.TextBoxDossard.Enabled = False
        Me.TextBoxDossard.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDossard.Location = New System.Drawing.Point(112, 116)
        Me.TextBoxDossard.Name = "TextBoxDossard"
        Me.TextBoxDossard.Size = New System.Drawing.Size(204, 21)
        Me.TextBoxDossard.TabIndex = 8
        '
        'PersonnesTableAdapter1
        '
        Me.PersonnesTableAdapter1.ClearBeforeFill = True
        '
        'PersonnesTableAdapter2
        '
        Me.PersonnesTableAdapter2.ClearBeforeFill = True
        '
        'PersonnesTableAdapter3
        '
        Me.PersonnesTableAdapter3.ClearBeforeFill = True
        '
        'RadioButtonNom
        '
        Me.RadioButtonNom.AutoSize = True
        Me.RadioButtonNom.ForeColor = System.Drawing.Color.Blue
        Me.RadioButtonNom.Location = New System.Drawing.Point(20, 19)
        Me.RadioButtonNom.Name = "RadioButtonNom"
        Me.RadioButtonNom.Size = New System.Drawing.Size(47, 17)
        Me.RadioButtonNom.TabIndex = 1
        Me.RadioButtonNom.TabStop = True
        Me.RadioButtonNom.Text = "Nom"
        Me.RadioButtonNom.UseVisualStyleBackColor = True
        '
        'RadioButtonPrenom
        '
        Me.RadioButtonPrenom.AutoSize = True
        Me.RadioButtonPrenom.ForeColor = System.Drawing.Color.Blue
        Me.RadioButtonPrenom.Location = New System.Drawing.Point(20, 54)
        Me.RadioButtonPrenom.Name = "RadioButtonPrenom"
        Me.RadioButtonPrenom.Size = New System.Drawing.Size(61, 17)
        Me.RadioButtonPrenom.TabIndex = 3
        Me.RadioButtonPrenom.TabStop = True
        Me.RadioButtonPrenom.Text = "Prénom"
        Me.RadioButtonPrenom.UseVisualStyleBackColor = True
        '
        'RadioButtonDossard
        '
        Me.RadioButtonDossard.AutoSize = True
        Me.RadioButtonDossard.ForeColor = System.Drawing.Color.Blue
        Me.RadioButtonDossard.Location = New System.Drawing.Point(20, 119)
        Me.RadioButtonDossard.Name = "RadioButtonDossard"
        Me.RadioButtonDossard.Size = New System.Drawing.Size(64, 17)
        Me.RadioButtonDossard.TabIndex = 7
        Me.RadioButtonDossard.TabStop = True
        Me.RadioButtonDossard.Text = "Dossard"
        Me.RadioButtonDossard.UseVisualStyleBackColor = True
        '
        'RadioButtonClub
        '
        Me.RadioButtonClub.AutoSize = True
        Me.RadioButtonClub.ForeColor = System.Drawing.Color.Blue
        Me.RadioButtonClub.Location = New System.Drawing.Point(20, 152)
        Me.RadioButtonClub.Name = "RadioButtonClub"
        Me.RadioButtonClub.Size = New System.Drawing.Size(46, 17)
        Me.RadioButtonClub.TabIndex = 9
        Me.RadioButtonClub.TabStop = True
        Me.RadioButtonClub.Text = "Club"
        Me.RadioButtonClub.UseVisualStyleBackColor = True
        '
        'RadioButtonEquipe
        '
        Me.RadioButtonEquipe.AutoSize = True
        Me.RadioButtonEquipe.ForeColor = System.Drawing.Color.Blue
        Me.RadioButtonEquipe.Location = New System.Drawing.Point(20, 185)
        Me.RadioButtonEquipe.Name = "RadioButtonEquipe"
        Me.RadioButtonEquipe.Size = New System.Drawing.Size(58, 17)
        Me.RadioButtonEquipe.TabIndex = 11
        Me.RadioButtonEquipe.TabStop = True
        Me.RadioButtonEquipe.Text = "Equipe"
        Me.RadioButtonEquipe.UseVisualStyleBackColor = True
        '
        'RadioButtonCategorie
        '
        Me.RadioButtonCategorie.AutoSize = True
        Me.RadioButtonCategorie.ForeColor = System.Drawing.Color.Blue
        Me.RadioButtonCategorie.Location = New System.Drawing.Point(20, 217)
        Me.RadioButtonCategorie.Name = "RadioButtonCategorie"
        Me.RadioButtonCategorie.Size = New System.Drawing.Size(70, 17)
        Me.RadioButtonCategorie.TabIndex = 13
        Me.RadioButtonCategorie.TabStop = True
        Me.RadioButtonCategorie.Text = "Categorie"
        Me.RadioButtonCategorie.UseVisualStyleBackColor = True
        '
        'RadioButtonNumLicence
        '
        Me.RadioButtonNumLicence.AutoSize = True
        Me.RadioButtonNumLicence.ForeColor = System.Drawing.Color.Blue
        Me.RadioButtonNumLicence.Location = New System.Drawing.Point(20, 249)
        Me.RadioButtonNumLicence.Name = "RadioButtonNumLicence"
        Me.RadioButtonNumLicence.Size = New System.Drawing.Size(74, 17)
        Me.RadioButtonNumLicence.TabIndex = 15
        Me.RadioButtonNumLicence.TabStop = True
        Me.RadioButtonNumLicence.Text = "N° licence"
        Me.RadioButtonNumLicence.UseVisualStyleBackColor = True
        '
        'RadioButtonAll
        '
        Me.RadioButtonAll.AutoSize = True
        Me.RadioButtonAll.ForeColor = System.Drawing.Color.Blue
        Me.RadioButtonAll.Location = New System.Drawing.Point(20, 281)
        Me.RadioButtonAll.Name = "RadioButtonAll"
        Me.RadioButtonAll.Size = New System.Drawing.Size(122, 17)
        Me.RadioButtonAll.TabIndex = 17
        Me.RadioButtonAll.TabStop = True
        Me.RadioButtonAll.Text = "Tous les participants"
        Me.RadioButtonAll.UseVisualStyleBackColor = True
        '
        'RadioButtonSexe
        '
        Me.RadioButtonSexe.AutoSize = True
        Me.RadioButtonSexe.ForeColor = System.Drawing.Color.Blue
        Me.RadioButtonSexe.Location = New System.Drawing.Point(20, 87)
        Me.RadioButtonSexe.Name = "RadioButtonSexe"
        Me.RadioButtonSexe.Size = New System.Drawing.Size(49, 17)
        Me.RadioButtonSexe.TabIndex = 5
        Me.RadioButtonSexe.TabStop = True
        Me.RadioButtonSexe.Text = "Sexe"
        Me.RadioButtonSexe.UseVisualStyleBackColor = True
        '
        'ComboSexe
        '
        Me.ComboSexe.AccessibleDescription = "Club"
        Me.ComboSexe.AccessibleName = "Club"
        Me.ComboSexe.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboSexe.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboSexe.Enabled = False
        Me.ComboSexe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSexe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboSexe.FormattingEnabled = True
        Me.ComboSexe.Items.AddRange(New Object() {"", "F", "M"})
        Me.ComboSexe.Location = New System.Drawing.Point(113, 82)
        Me.ComboSexe.Name = "ComboSexe"
        Me.ComboSexe.Size = New System.Drawing.Size(203, 23)
        Me.ComboSexe.TabIndex = 6
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(301, 342)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox1.TabIndex = 129
        Me.PictureBox1.TabStop = False
        '
        'Rechercher
        '
        Me.AcceptButton = Me.Button1
        Me.AccessibleDescription = "Rechercher"
        Me.AccessibleName = "Rechercher"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.CancelButton = Me.Button3
        Me.ClientSize = New System.Drawing.Size(353, 383)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.RadioButtonSexe)
        Me.Controls.Add(Me.ComboSexe)
        Me.Controls.Add(Me.RadioButtonAll)
        Me.Controls.Add(Me.RadioButtonNumLicence)
        Me.Controls.Add(Me.RadioButtonCategorie)
        Me.Controls.Add(Me.RadioButtonEquipe)
        Me.Controls.Add(Me.RadioButtonClub)
        Me.Controls.Add(Me.RadioButtonDossard)
        Me.Controls.Add(Me.RadioButtonPrenom)
        Me.Controls.Add(Me.RadioButtonNom)
        Me.Controls.Add(Me.TextBoxDossard)
        Me.Controls.Add(Me.TextBoxPrenom)
        Me.Controls.Add(Me.ComboBoxEquipe)
        Me.Controls.Add(Me.TextBoxNumLicence)
        Me.Controls.Add(Me.ComboCategorie)
        Me.Controls.Add(Me.ComboClub)
        Me.Controls.Add(Me.lbresult)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboNom)
        Me.ForeColor = System.Drawing.Color.MediumBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Rechercher"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rechercher"
        CType(Me.CategorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataCSportDataSetCategorie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataCSportDataSet_Club, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NomBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataCSportDataSetNom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataCSportDataSetEquipe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxNumLicence As System.Windows.Forms.TextBox
    Friend WithEvents ComboCategorie As System.Windows.Forms.ComboBox
    Friend WithEvents ComboClub As System.Windows.Forms.ComboBox
    Friend WithEvents lbresult As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboNom As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEquipe As System.Windows.Forms.ComboBox
    Friend WithEvents NomBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataCSportDataSetNom As WindowsApplication1.DataCSportDataSet1
    Friend WithEvents PersonnesTableAdapter As WindowsApplication1.DataCSportDataSet1TableAdapters.PersonnesTableAdapter
    Friend WithEvents TextBoxPrenom As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDossard As System.Windows.Forms.TextBox
    Friend WithEvents EquipeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataCSportDataSetEquipe As WindowsApplication1.DataCSportDataSet1
    Friend WithEvents PersonnesTableAdapter1 As WindowsApplication1.DataCSportDataSet1TableAdapters.PersonnesTableAdapter
    Friend WithEvents ClubBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataCSportDataSet_Club As WindowsApplication1.DataCSportDataSet1
    Friend WithEvents PersonnesTableAdapter2 As WindowsApplication1.DataCSportDataSet1TableAdapters.PersonnesTableAdapter
    Friend WithEvents CategorieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataCSportDataSetCategorie As WindowsApplication1.DataCSportDataSet1
    Friend WithEvents PersonnesTableAdapter3 As WindowsApplication1.DataCSportDataSet1TableAdapters.PersonnesTableAdapter
    Friend WithEvents RadioButtonNom As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPrenom As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDossard As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonClub As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonEquipe As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCategorie As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNumLicence As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAll As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSexe As System.Windows.Forms.RadioButton
    Friend WithEvents ComboSexe As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
