<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEquipe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEquipe))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.EquipeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.CategorieBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.EquipeDataGridView = New System.Windows.Forms.DataGridView()
        Me.EquipesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataCSportDataSet1 = New WindowsApplication1.DataCSportDataSet1()
        Me.EquipesTableAdapter = New WindowsApplication1.DataCSportDataSet1TableAdapters.EquipesTableAdapter()
        Me.Equipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.EquipeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EquipeBindingNavigator.SuspendLayout()
        CType(Me.EquipeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataCSportDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EquipeBindingNavigator
        '
        Me.EquipeBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.EquipeBindingNavigator.BackColor = System.Drawing.SystemColors.Control
        Me.EquipeBindingNavigator.BindingSource = Me.EquipesBindingSource
        Me.EquipeBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.EquipeBindingNavigator.DeleteItem = Nothing
        Me.EquipeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CategorieBindingNavigatorSaveItem})
        Me.EquipeBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.EquipeBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EquipeBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EquipeBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EquipeBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EquipeBindingNavigator.Name = "EquipeBindingNavigator"
        Me.EquipeBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.EquipeBindingNavigator.Size = New System.Drawing.Size(320, 25)
        Me.EquipeBindingNavigator.TabIndex = 0
        Me.EquipeBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter nouveau"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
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
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'CategorieBindingNavigatorSaveItem
        '
        Me.CategorieBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CategorieBindingNavigatorSaveItem.Image = CType(resources.GetObject("CategorieBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CategorieBindingNavigatorSaveItem.Name = "CategorieBindingNavigatorSaveItem"
        Me.CategorieBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CategorieBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'EquipeDataGridView
        '
        Me.EquipeDataGridView.AllowUserToAddRows = False
        Me.EquipeDataGridView.AllowUserToDeleteRows = False
        Me.EquipeDataGridView.AllowUserToResizeColumns = False
        Me.EquipeDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LemonChiffon
        Me.EquipeDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.EquipeDataGridView.AutoGenerateColumns = False
        Me.EquipeDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EquipeDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EquipeDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.EquipeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EquipeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Equipe})
        Me.EquipeDataGridView.DataSource = Me.EquipesBindingSource
        Me.EquipeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EquipeDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.EquipeDataGridView.Name = "EquipeDataGridView"
        Me.EquipeDataGridView.RowHeadersWidth = 20
        Me.EquipeDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EquipeDataGridView.Size = New System.Drawing.Size(320, 308)
        Me.EquipeDataGridView.TabIndex = 2
        '
        'EquipesBindingSource
        '
        Me.EquipesBindingSource.DataMember = "Equipes"
        Me.EquipesBindingSource.DataSource = Me.DataCSportDataSet1
        '
        'DataCSportDataSet1
        '
        Me.DataCSportDataSet1.DataSetName = "DataCSportDataSet1"
        Me.DataCSportDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EquipesTableAdapter
        '
        Me.EquipesTableAdapter.ClearBeforeFill = True
        '
        'Equipe
        '
        Me.Equipe.DataPropertyName = "Equipe"
        Me.Equipe.HeaderText = "Equipe"
        Me.Equipe.Name = "Equipe"
        Me.Equipe.Width = 500
        '
        'FrmEquipe
        '
        Me.AccessibleDescription = "Ajouter ou supprimer des équipes"
        Me.AccessibleName = "Ajouter ou supprimer des équipes"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(320, 333)
        Me.Controls.Add(Me.EquipeDataGridView)
        Me.Controls.Add(Me.EquipeBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmEquipe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ajouter ou supprimer des équipes"
        CType(Me.EquipeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EquipeBindingNavigator.ResumeLayout(False)
        Me.EquipeBindingNavigator.PerformLayout()
        CType(Me.EquipeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataCSportDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EquipeBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents CategorieBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents EquipeDataGridView As DataGridView
    Friend WithEvents DataCSportDataSet1 As DataCSportDataSet1
    Friend WithEvents EquipesBindingSource As BindingSource
    Friend WithEvents EquipesTableAdapter As DataCSportDataSet1TableAdapters.EquipesTableAdapter
    Friend WithEvents Equipe As DataGridViewTextBoxColumn
End Class
