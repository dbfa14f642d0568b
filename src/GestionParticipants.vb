<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GestionParticipants
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This field is declared without an instance, so it is Nothing until it is assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods attach to these controls with a Handles clause. Assigning a new
    ''' instance to one of these fields moves those handlers to the new instance, and renaming a
    ''' field breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The type is written with its namespace because a field with the same name is declared on
    ''' this line.
    ''' </summary>
    Friend WithEvents DataCSportDataSet1 As WindowsApplication1.DataCSportDataSet1
    Friend WithEvents PersonnesBindingSource1 As BindingSource
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents MonnaieBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents MonnaieBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton7 As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    ''' <summary>
    ''' Equipe is a Label, not a team value or a grid column. The team input is ComboBoxEquipe.
    ''' </summary>
    Friend WithEvents Equipe As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TxtBoxDateAcq As TextBox
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBoxCommentaires As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents AversPictureBox As PictureBox
    Friend WithEvents Label_Age As Label
    Friend WithEvents Button15 As Button
    Friend WithEvents BtAvers As Button
    Friend WithEvents SequenceTableAdapter1 As DataCSportDataSet1TableAdapters.SequenceTableAdapter
    Friend WithEvents Label11 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripNbParticipants As ToolStripStatusLabel
    Friend WithEvents AdministrationDesDonnéesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PaysToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents MatièreToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CouleurToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents MyPrintDocumentParticipants As Printing.PrintDocument
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents ImprimerLaListeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AperçuAvantImpressionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents Button3 As Button
    Friend WithEvents PersonnesTableAdapter1 As DataCSportDataSet1TableAdapters.PersonnesTableAdapter
    Friend WithEvents Label12 As Label
    ''' <summary>
    ''' These are grid columns, not data values. Categorie, Club and Sexe are separate from
    ''' ComboBoxCategorie, ComboBoxClub and ComboBoxSexe, which are the form's input controls.
    ''' </summary>
    Friend WithEvents Seq As DataGridViewTextBoxColumn
    Friend WithEvents Dossard As DataGridViewTextBoxColumn
    Friend WithEvents Nom As DataGridViewTextBoxColumn
    Friend WithEvents Prénom As DataGridViewTextBoxColumn
    Friend WithEvents NumeroLicence As DataGridViewTextBoxColumn
    Friend WithEvents Categorie As DataGridViewTextBoxColumn
    Friend WithEvents Club As DataGridViewTextBoxColumn
    Friend WithEvents Sexe As DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton4 As ToolStripButton
    Friend WithEvents ImporterListeDepuisFichierExcelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents GestionDesCatégoriesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RemplirCatégorieAutomatiquementToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator

    'Flag qui passe à True pour supppression puis ajout d'une ligne : permet de distinguer la suppression brute d'avec la suppression liée à la modification d'une ligne (simulée dans la grille par suppresion puis ajout).
    'VARIABLES POUR FICHE EVENEMENT
    'variable pour définir si on conserve la liaison image (true) ou false pour la casser 

    'PERSONNALISER CHAMP APPLI
    Public LIBELLE_PERSO1 As String
    ''' <summary>
    ''' String fields start as Nothing, not as an empty string, until they are assigned.
    ''' </summary>
    Public LIBELLE_PERSO2 As String
    Public LIBELLE_PERSO3 As String
    'Permet de savoir si l'utilisateur a cliqué sur le bouton Cancel-Exit pour réageir différemment (la fiche sera lockée). Change de signification lorsque la fiche est lockée : elle est alors à False. Donc quand elle passe à True, vérifie si FicheLockée : oui alors permet de débloquer.
    'Stocke le champ associé au filtre appliqué
    'Stocke la valeur associée au filtre encours dans la recherche globale (pour l'instant)
    Public VALEUR_FILTRE As String
    'Sert à identifier s'il s'agit d'un export unitaire de qq'un via le bouton print. De ce fait on conserve un intérêt à la num séquence pour repérer correctement obtenir le rang du participant.
    Public EXPORTUNITAIRE As Boolean


    ''' <summary>
    ''' This declaration does not create an instance, so the field stays Nothing until it is
    ''' assigned. Being Private, it can only be set from within this class.
    ''' </summary>
    Private MyDataGridViewPrinterParticipants As DataGridViewPrinterParticipants

    'POUR STOCKER INDICES DES CATEGORIES
    'POUR STOCKER LE COMPTEUR DE PRESENCE DANS UNE CATEGORIE
    'POUR STOCKER LA RANG
    'POUR STOCKER LE NOMBRE DE CATEGORIE DEFINIES pour l'épreuve
    Public NBCAT As Integer

End Class
