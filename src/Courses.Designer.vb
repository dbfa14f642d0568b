<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Courses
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Courses))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SequenceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataCSportDataSetSequence = New WindowsApplication1.DataCSportDataSet1()
        Me.ButtonModifier = New System.Windows.Forms.Button()
        Me.ButtonSupprimer = New System.Windows.Forms.Button()
        Me.ButtonOuvrir = New System.Windows.Forms.Button()
        Me.ButtonNouvelleCourse = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxLieu = New System.Windows.Forms.TextBox()
        Me.TextBoxDistance = New System.Windows.Forms.TextBox()
        Me.TextBoxHeure = New System.Windows.Forms.TextBox()
        Me.TextBoxDate = New System.Windows.Forms.TextBox()
        Me.TextBoxDesc = New System.Windows.Forms.TextBox()
        Me.SequenceTableAdapter = New WindowsApplication1.DataCSportDataSet1TableAdapters.SequenceTableAdapter()
        Me.ButtonAppliquerChangement = New System.Windows.Forms.Button()
        Me.TextBoxNomEpreuve = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.SequenceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataCSportDataSetSequence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.SequenceBindingSource
        Me.ListBox1.DisplayMember = "NomEpreuve"
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(39, 23)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(231, 180)
        Me.ListBox1.TabIndex = 1
        '
        'SequenceBindingSource
        '
        Me.SequenceBindingSource.DataMember = "Sequence"
        Me.SequenceBindingSource.DataSource = Me.DataCSportDataSetSequence
        '
        'DataCSportDataSetSequence
        '
        Me.DataCSportDataSetSequence.DataSetName = "DataCSportDataSetSequence"
        Me.DataCSportDataSetSequence.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonModifier
        '
        Me.ButtonModifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonModifier.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonModifier.Location = New System.Drawing.Point(289, 101)
        Me.ButtonModifier.Name = "ButtonModifier"
        Me.ButtonModifier.Size = New System.Drawing.Size(116, 25)
        Me.ButtonModifier.TabIndex = 4
        Me.ButtonModifier.Text = "Modifier"
        Me.ButtonModifier.UseVisualStyleBackColor = True
        '
        'ButtonSupprimer
        '
        Me.ButtonSupprimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSupprimer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonSupprimer.Location = New System.Drawing.Point(288, 182)
        Me.ButtonSupprimer.Name = "ButtonSupprimer"
        Me.ButtonSupprimer.Size = New System.Drawing.Size(116, 25)
        Me.ButtonSupprimer.TabIndex = 6
        Me.ButtonSupprimer.Text = "Supprimer"
        Me.ButtonSupprimer.UseVisualStyleBackColor = True
        '
        'ButtonOuvrir
        '
        Me.ButtonOuvrir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOuvrir.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonOuvrir.Location = New System.Drawing.Point(289, 23)
        Me.ButtonOuvrir.Name = "ButtonOuvrir"
        Me.ButtonOuvrir.Size = New System.Drawing.Size(116, 25)
        Me.ButtonOuvrir.TabIndex = 2
        Me.ButtonOuvrir.Text = "Ouvrir"
        Me.ButtonOuvrir.UseVisualStyleBackColor = True
        '
        'ButtonNouvelleCourse
        '
        Me.ButtonNouvelleCourse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNouvelleCourse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonNouvelleCourse.Location = New System.Drawing.Point(289, 63)
        Me.ButtonNouvelleCourse.Name = "ButtonNouvelleCourse"
        Me.ButtonNouvelleCourse.Size = New System.Drawing.Size(116, 25)
        Me.ButtonNouvelleCourse.TabIndex = 3
        Me.ButtonNouvelleCourse.Text = "Nouvelle course"
        Me.ButtonNouvelleCourse.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(36, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Sélectionner une course"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(36, 243)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Lieu"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(36, 287)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Date"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(184, 287)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Heure"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(301, 286)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Distance (km)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(36, 335)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Commentaires"
        '
        'TextBoxLieu
        '
        Me.TextBoxLieu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SequenceBindingSource, "Lieu", True))
        Me.TextBoxLieu.Enabled = False
        Me.TextBoxLieu.Location = New System.Drawing.Point(39, 261)
        Me.TextBoxLieu.MaxLength = 100
        Me.TextBoxLieu.Name = "TextBoxLieu"
        Me.TextBoxLieu.Size = New System.Drawing.Size(365, 20)
        Me.TextBoxLieu.TabIndex = 8
        '
        'TextBoxDistance
        '
        Me.TextBoxDistance.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SequenceBindingSource, "Distance", True))
        Me.TextBoxDistance.Enabled = False
        Me.TextBoxDistance.Location = New System.Drawing.Point(304, 305)
        Me.TextBoxDistance.MaxLength = 50
        Me.TextBoxDistance.Name = "TextBoxDistance"
        Me.TextBoxDistance.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxDistance.TabIndex = 11
        '
        'TextBoxHeure
        '
        Me.TextBoxHeure.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SequenceBindingSource, "Heure", True))
        Me.TextBoxHeure.Enabled = False
        Me.TextBoxHeure.Location = New System.Drawing.Point(187, 305)
        Me.TextBoxHeure.MaxLength = 8
        Me.TextBoxHeure.Name = "TextBoxHeure"
        Me.TextBoxHeure.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxHeure.TabIndex = 10
        '
        'TextBoxDate
        '
        Me.TextBoxDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SequenceBindingSource, "Date", True))
        Me.TextBoxDate.Enabled = False
        Me.TextBoxDate.Location = New System.Drawing.Point(39, 305)
        Me.TextBoxDate.MaxLength = 10
        Me.TextBoxDate.Name = "TextBoxDate"
        Me.TextBoxDate.Size = New System.Drawing.Size(117, 20)
        Me.TextBoxDate.TabIndex = 9
        '
        'TextBoxDesc
        '
        Me.TextBoxDesc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SequenceBindingSource, "Descr", True))
        Me.TextBoxDesc.Enabled = False
        Me.TextBoxDesc.Location = New System.Drawing.Point(37, 351)
        Me.TextBoxDesc.MaxLength = 255
        Me.TextBoxDesc.Multiline = True
        Me.TextBoxDesc.Name = "TextBoxDesc"
        Me.TextBoxDesc.Size = New System.Drawing.Size(367, 37)
        Me.TextBoxDesc.TabIndex = 12
        '
        'SequenceTableAdapter
        '
        Me.SequenceTableAdapter.ClearBeforeFill = True
        '
        'ButtonAppliquerChangement
        '
        Me.ButtonAppliquerChangement.Enabled = False
        Me.ButtonAppliquerChangement.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAppliquerChangement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonAppliquerChangement.Location = New System.Drawing.Point(37, 396)
        Me.ButtonAppliquerChangement.Name = "ButtonAppliquerChangement"
        Me.ButtonAppliquerChangement.Size = New System.Drawing.Size(367, 30)
        Me.ButtonAppliquerChangement.TabIndex = 13
        Me.ButtonAppliquerChangement.Text = "Appliquer les modifications"
        Me.ButtonAppliquerChangement.UseVisualStyleBackColor = True
        '
        'TextBoxNomEpreuve
        '
        Me.TextBoxNomEpreuve.Enabled = False
        Me.TextBoxNomEpreuve.ForeColor = System.Drawing.Color.DarkRed
        Me.TextBoxNomEpreuve.Location = New System.Drawing.Point(39, 219)
        Me.TextBoxNomEpreuve.MaxLength = 60
        Me.TextBoxNomEpreuve.Name = "TextBoxNomEpreuve"
        Me.TextBoxNomEpreuve.Size = New System.Drawing.Size(365, 20)
        Me.TextBoxNomEpreuve.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(289, 140)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 25)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Participants"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox1.TabIndex = 129
        Me.PictureBox1.TabStop = False
        '
        'Courses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(430, 219)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBoxNomEpreuve)
        Me.Controls.Add(Me.ButtonAppliquerChangement)
        Me.Controls.Add(Me.TextBoxDesc)
        Me.Controls.Add(Me.TextBoxDate)
        Me.Controls.Add(Me.TextBoxHeure)
        Me.Controls.Add(Me.TextBoxDistance)
        Me.Controls.Add(Me.TextBoxLieu)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonNouvelleCourse)
        Me.Controls.Add(Me.ButtonOuvrir)
        Me.Controls.Add(Me.ButtonSupprimer)
        Me.Controls.Add(Me.ButtonModifier)
        Me.Controls.Add(Me.ListBox1)
        Me.ForeColor = System.Drawing.Color.MediumBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Courses"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Courses"
        CType(Me.SequenceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataCSportDataSetSequence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonModifier As System.Windows.Forms.Button
    Friend WithEvents ButtonSupprimer As System.Windows.Forms.Button
    Friend WithEvents ButtonOuvrir As System.Windows.Forms.Button
    Friend WithEvents ButtonNouvelleCourse As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLieu As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDistance As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHeure As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDate As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDesc As System.Windows.Forms.TextBox
    Friend WithEvents DataCSportDataSetSequence As WindowsApplication1.DataCSportDataSet1
    Friend WithEvents SequenceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SequenceTableAdapter As WindowsApplication1.DataCSportDataSet1TableAdapters.SequenceTableAdapter
    Friend WithEvents ButtonAppliquerChangement As System.Windows.Forms.Button
    Friend WithEvents TextBoxNomEpreuve As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
