<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GestionParticipants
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


    Private Sub GestionParticipants_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.PersonnesTableAdapter1.Connection.ConnectionString = FrmChrono.CNXSTRING
        Me.ClubsTableAdapter.Connection.ConnectionString = FrmChrono.CNXSTRING
        Me.EquipesTableAdapter.Connection.ConnectionString = FrmChrono.CNXSTRING
        Me.CategoriesTableAdapter.Connection.ConnectionString = FrmChrono.CNXSTRING
        LibellePersonnalise()
        ' Mono ne retient pas l'argument formattingEnabled du constructeur de Binding : sans lui, un
        ' champ vide ne redevient pas DBNull (la fiche paraît modifiée, un dossard vide lève une exception).
        For Each champ As Control In Me.Controls
            For Each liaison As Binding In champ.DataBindings
                liaison.FormattingEnabled = True
            Next
        Next
        ' Sous Mono, une date de naissance vide devient le 01/01/0001 au lieu de DBNull.
        AddHandler TxtBoxDateAcq.DataBindings("Text").Parse, Sub(o, ev) If ev.Value.ToString = "" Then ev.Value = DBNull.Value
    End Sub

    ' Chaque ouverture, même celle que Courses ou CreerNouvelleCourse refont avant la fin de la
    ' précédente (sans nouveau Load), montre les listes puis les participants de la course courante.
    Private Sub GestionParticipants_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Me.Text = "Gestion des participants de la course " & FrmChrono.NOM_COURSE_COURANTE
        RECHARGER_CLUBS = True
        RECHARGER_EQUIPES = True
        RECHARGER_CATEGORIES = True
        GestionParticipants_Activated(sender, e)
        AfficherToutToolStripMenuItem_Click(sender, e)
    End Sub

    ' FrmClub, FrmEquipe et FrmCategorie lèvent ces drapeaux quand leur liste a changé (appelé aussi
    ' au retour de ces fenêtres : sous Mono, Activated ne suit pas toujours une fenêtre modale).
    Private Sub GestionParticipants_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If Not (RECHARGER_CLUBS Or RECHARGER_EQUIPES Or RECHARGER_CATEGORIES) Then Exit Sub
        ' Remplir une liste déplace la sélection de sa ComboBox : la fiche n'en reçoit rien.
        CHARGEMENT_DONNEE = True
        Me.PersonnesBindingSource1.SuspendBinding()
        If RECHARGER_CLUBS Then Me.ClubsTableAdapter.FillByClubNotNull(Me.DataCSportDataSet1.Clubs)
        If RECHARGER_EQUIPES Then Me.EquipesTableAdapter.FillByEquipeNotNull(Me.DataCSportDataSet1.Equipes)
        If RECHARGER_CATEGORIES Then Me.CategoriesTableAdapter.FillByCategorieNotNull(Me.DataCSportDataSet1.Categories)
        RECHARGER_CLUBS = False
        RECHARGER_EQUIPES = False
        RECHARGER_CATEGORIES = False
        Me.PersonnesBindingSource1.ResumeBinding()
        CHARGEMENT_DONNEE = False
    End Sub

    Private Sub GestionParticipants_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = Not FermetureAcceptee()
    End Sub

    ' Propose d'enregistrer les modifications ; Faux quand l'enregistrement échoue (la fenêtre reste
    ' ouverte pour corriger la fiche).
    Private Function FermetureAcceptee() As Boolean
        Me.Validate()
        Me.PersonnesBindingSource1.EndEdit()
        ' Une fiche que les liaisons ont réécrite à l'identique n'est pas une modification.
        For Each ligne As DataRow In Me.DataCSportDataSet1.Personnes.Select("", "", DataViewRowState.ModifiedCurrent)
            If ligne.ItemArray.SequenceEqual(ligne.Table.Columns.Cast(Of DataColumn).Select(Function(c) ligne(c, DataRowVersion.Original))) Then ligne.AcceptChanges()
        Next
        If Me.DataCSportDataSet1.Personnes.GetChanges() Is Nothing Then Return True
        Dim reponse As DialogResult
        reponse = MessageBox.Show("Voulez vous enregistrer les modifications", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If reponse = Windows.Forms.DialogResult.Yes Then Return Enregistrer()
        Me.DataCSportDataSet1.Personnes.RejectChanges()
        Return True
    End Function

    ' Entrée passe au champ suivant (sauf dans les commentaires, sur plusieurs lignes).
    Private Sub GestionParticipants_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) And Not Me.ActiveControl Is TextBoxCommentaires And Not Me.ActiveControl Is DataGridView1 Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
    End Sub

    ' La grille occupe la place laissée sous la fiche quand l'utilisateur agrandit la fenêtre (à
    ' l'ouverture, la mise à l'échelle de la fenêtre et de ses contrôles suffit).
    Private Sub GestionParticipants_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Not Me.Visible Then Exit Sub
        DataGridView1.Width = Me.ClientSize.Width - 2 * DataGridView1.Left
        DataGridView1.Height = StatusStrip1.Top - DataGridView1.Top - 6
    End Sub

    ' Nouveau participant de la course courante ; l'Id et le numéro suivent les derniers pris.
    Private Sub NouveauToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouveauToolStripMenuItem.Click, BindingNavigatorAddNewItem.Click
        Me.Validate()
        Me.PersonnesBindingSource1.EndEdit()
        ' Sous Mono, la grille ajoute une ligne vide pour chaque fiche nouvelle validée : elle est refaite sur la liste.
        Me.PersonnesBindingSource1.ResetBindings(False)
        ENCREATION = True
        Dim fiche As DataRowView = CType(Me.PersonnesBindingSource1.AddNew(), DataRowView)
        fiche("Id") = NumeroSuivant("Id")
        fiche("Seq") = NumeroSuivant("Seq", FrmChrono.NOM_COURSE_COURANTE)
        fiche("COL_TYPE") = FrmChrono.NOM_COURSE_COURANTE
        ' La grille, prévenue de l'ajout, a pu reprendre la première ligne : la fiche nouvelle est la dernière.
        Me.PersonnesBindingSource1.MoveLast()
        MonnaieBindingNavigatorSaveItem.Enabled = True
        TextBox1.Focus()
    End Sub

    Private Sub EnregistrerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripMenuItem.Click, MonnaieBindingNavigatorSaveItem.Click
        Enregistrer()
    End Sub

    Private Function Enregistrer() As Boolean
        Try
            Me.Validate()
            Me.PersonnesBindingSource1.EndEdit()
            Me.PersonnesBindingSource1.ResetBindings(False) ' (sous Mono, voir Nouveau)
            Me.PersonnesTableAdapter1.Update(Me.DataCSportDataSet1.Personnes)
            MonnaieBindingNavigatorSaveItem.Enabled = False
            ENCREATION = False
            ToolStripNbParticipants.Text = CStr(Me.PersonnesTableAdapter1.CountCollecType(FrmChrono.NOM_COURSE_COURANTE).Value)
            Return True
        Catch ex As Exception
            MsgBox("Enregistrement impossible : " & ex.Message)
            Return False
        End Try
    End Function

    Private Sub SupprimerFicheToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupprimerFicheToolStripMenuItem.Click, BindingNavigatorDeleteItem.Click
        If Me.PersonnesBindingSource1.Current Is Nothing Then Exit Sub
        Dim message As String = String.Format("Désirez-vous supprimer la fiche de {0} {1} ?", TextBox2.Text, TextBox1.Text)
        If MessageBox.Show(message, "Confirmation", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then
            Me.PersonnesBindingSource1.RemoveCurrent()
            Enregistrer()
        End If
    End Sub

    Private Sub FermerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FermerToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub EpreuvesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EpreuvesToolStripMenuItem.Click
    End Sub

    ' CreerNouvelleCourse et Courses rouvrent cette fenêtre par ShowDialog, ce qu'elle refuse tant
    ' qu'elle est ouverte : ils s'ouvrent donc une fois qu'elle est fermée (après la question
    ' d'enregistrement), et elle montre alors la course devenue courante.
    Private Sub NouvelleÉpreuveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouvelleÉpreuveToolStripMenuItem.Click
        If Not FermetureAcceptee() Then Exit Sub
        FrmChrono.BeginInvoke(New MethodInvoker(Sub() CreerNouvelleCourse.ShowDialog()))
        Me.Close()
    End Sub

    Private Sub OuvrirÉpreuveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OuvrirÉpreuveToolStripMenuItem.Click
        If Not FermetureAcceptee() Then Exit Sub
        FrmChrono.BeginInvoke(New MethodInvoker(Sub()
                                                     ' Ouverte depuis Courses, cette fenêtre y revient simplement.
                                                     If Not Courses.Visible Then Courses.ShowDialog()
                                                 End Sub))
        Me.Close()
    End Sub

    Private Sub ParChampsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParChampsToolStripMenuItem.Click
        Rechercher.ShowDialog()
    End Sub

    ' Refait la dernière recherche que Rechercher a retenue (champ et valeur).
    Private Sub RéappliquerDerniereRechercheToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RéappliquerDerniereRechercheToolStripMenuItem.Click
        Dim course As String = FrmChrono.NOM_COURSE_COURANTE
        Try
            Select Case CHAMPS_FILTRE
                Case "Nom" : Me.PersonnesTableAdapter1.FillByNom(Me.DataCSportDataSet1.Personnes, VALEUR_FILTRE, course)
                Case "Prenom" : Me.PersonnesTableAdapter1.FillByPrenom(Me.DataCSportDataSet1.Personnes, VALEUR_FILTRE, course)
                Case "Dossard" : Me.PersonnesTableAdapter1.FillByDossard(Me.DataCSportDataSet1.Personnes, CInt(VALEUR_FILTRE), course)
                Case "Club" : Me.PersonnesTableAdapter1.FillByClub(Me.DataCSportDataSet1.Personnes, VALEUR_FILTRE, course)
                Case "Equipe" : Me.PersonnesTableAdapter1.FillByEquipe(Me.DataCSportDataSet1.Personnes, VALEUR_FILTRE, course)
                Case "Categorie" : Me.PersonnesTableAdapter1.FillByCategorie(Me.DataCSportDataSet1.Personnes, VALEUR_FILTRE, course)
                Case "Numlicence" : Me.PersonnesTableAdapter1.FillByNumeroLicence(Me.DataCSportDataSet1.Personnes, VALEUR_FILTRE, course)
                Case "Sexe" : Me.PersonnesTableAdapter1.FillBySexe(Me.DataCSportDataSet1.Personnes, VALEUR_FILTRE, course)
                Case Else : Me.PersonnesTableAdapter1.FillByCOLLECTYPE(Me.DataCSportDataSet1.Personnes, course)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        LabelAfficherTout.Visible = DataGridView1.RowCount < Me.PersonnesTableAdapter1.CountCollecType(course).Value
    End Sub

    ' Tous les participants de la course ; la dernière recherche reste retenue pour Réappliquer.
    Private Sub AfficherToutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AfficherToutToolStripMenuItem.Click, LabelAfficherTout.Click
        CHARGEMENT_DONNEE = True
        Me.PersonnesTableAdapter1.FillByCOLLECTYPE(Me.DataCSportDataSet1.Personnes, FrmChrono.NOM_COURSE_COURANTE)
        ToolStripNbParticipants.Text = CStr(Me.PersonnesTableAdapter1.CountCollecType(FrmChrono.NOM_COURSE_COURANTE).Value)
        LabelAfficherTout.Visible = False
        MonnaieBindingNavigatorSaveItem.Enabled = False
        ENCREATION = False
        CHARGEMENT_DONNEE = False
    End Sub

    Private Sub ExporterLeParticipantVersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExporterLeParticipantVersToolStripMenuItem.Click
        If Me.PersonnesBindingSource1.Current Is Nothing Then Exit Sub
        EXPORTUNITAIRE = True
        ExportParticipant.ShowDialog()
    End Sub

    Private Sub CopierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopierToolStripMenuItem.Click
        EXPORTUNITAIRE = False
        ExportParticipant.ShowDialog()
    End Sub

    ' Options enregistre les libellés puis appelle LibellePersonnalise.
    Private Sub PersonnaliserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersonnaliserToolStripMenuItem.Click, LabelPerso1.Click
        Options.ShowDialog()
    End Sub

    Private Sub SommaireToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SommaireToolStripMenuItem.Click
        Help.ShowHelp(Me, "Aide-Chrono-Sport.chm", HelpNavigator.Topic, "html/GestionParticipants.htm")
    End Sub

    Private Sub ÀproposdeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÀproposdeToolStripMenuItem.Click
        MsgBox("Chrono Sport version " & FrmChrono.VERSION_COURANTE & vbCrLf & "Gestion des participants", MsgBoxStyle.Information, "À propos")
    End Sub

    Private Sub GestionDesCatégoriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GestionDesCatégoriesToolStripMenuItem.Click
        Categories_Ages.ShowDialog()
        RECHARGER_CATEGORIES = True
        GestionParticipants_Activated(sender, e)
    End Sub

    ' Chaque participant de la course né à une date connue reçoit la catégorie d'âges (Categories_Ages ;
    ' maximum 0 : sans limite, 0 et 0 : catégorie sans âges) de son âge au dernier changement de
    ' catégorie (Jour_CA, Mois_CA compté de 0) tombé au plus tard le jour de la course (aujourd'hui
    ' pour une course sans date). Les autres gardent leur catégorie.
    Private Sub RemplirCatégorieAutomatiquementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemplirCatégorieAutomatiquementToolStripMenuItem.Click
        If Not FermetureAcceptee() Then Exit Sub
        AfficherToutToolStripMenuItem_Click(sender, e)
        Dim dateCourse As String = FrmChrono.LireDonneesTableSequence(FrmChrono.NOM_COURSE_COURANTE, "Date")
        Dim jourCourse As Date = If(IsDate(dateCourse), CDate(dateCourse), Today)
        Dim changement As Date = DateSerial(jourCourse.Year, Val(GetSetting("frte", "ListItem", "Mois_CA", "0")) + 1, Val(GetSetting("frte", "ListItem", "Jour_CA", "1")))
        If changement > jourCourse Then changement = changement.AddYears(-1)
        Dim categories As DataCSportDataSet1.CategoriesDataTable = Me.CategoriesTableAdapter.GetData()
        Dim nombre As Integer = 0
        For Each p As DataCSportDataSet1.PersonnesRow In Me.DataCSportDataSet1.Personnes
            If p.IsDateNaissanceNull() Then Continue For
            Dim age As Integer = AgeAu(p.DateNaissance, changement)
            For Each c As DataRow In categories
                Dim mini As Integer = Val(c("AgeMini").ToString)
                Dim maxi As Integer = Val(c("AgeMaxi").ToString)
                If mini + maxi > 0 And age >= mini And (age <= maxi Or maxi = 0) Then
                    p.Categorie = c("Categorie").ToString
                    nombre += 1
                    Exit For
                End If
            Next
        Next
        Enregistrer()
        MsgBox(CStr(nombre) & " participant(s) placé(s) dans une catégorie d'âges", MsgBoxStyle.Information, "Chrono Sport")
    End Sub

    ' Âge en années révolues au jour donné.
    Private Function AgeAu(ByVal naissance As Date, ByVal jour As Date) As Integer
        AgeAu = jour.Year - naissance.Year
        If naissance.AddYears(AgeAu) > jour Then AgeAu -= 1
    End Function

    Private Sub PaysToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaysToolStripMenuItem1.Click
        FrmClub.ShowDialog()
        GestionParticipants_Activated(sender, e)
    End Sub

    Private Sub MatièreToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatièreToolStripMenuItem1.Click
        FrmEquipe.ShowDialog()
        GestionParticipants_Activated(sender, e)
    End Sub

    Private Sub CouleurToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurToolStripMenuItem1.Click
        FrmCategorie.ShowDialog()
        GestionParticipants_Activated(sender, e)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        GenererDossards.ShowDialog()
    End Sub

    Private Sub ImprimerLaListeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimerLaListeToolStripMenuItem.Click, ToolStripButton3.Click
        MyDataGridViewPrinterParticipants = New DataGridViewPrinterParticipants(DataGridView1, MyPrintDocumentParticipants, "Participants de la course " & FrmChrono.NOM_COURSE_COURANTE)
        Dim dialogue As New PrintDialog
        dialogue.Document = MyPrintDocumentParticipants
        If dialogue.ShowDialog() = Windows.Forms.DialogResult.OK Then MyPrintDocumentParticipants.Print()
    End Sub

    Private Sub AperçuAvantImpressionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AperçuAvantImpressionToolStripMenuItem.Click
        MyDataGridViewPrinterParticipants = New DataGridViewPrinterParticipants(DataGridView1, MyPrintDocumentParticipants, "Participants de la course " & FrmChrono.NOM_COURSE_COURANTE)
        Dim apercu As New PrintPreviewDialog
        apercu.Document = MyPrintDocumentParticipants
        apercu.ShowDialog()
    End Sub

    Private Sub MyPrintDocumentParticipants_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles MyPrintDocumentParticipants.PrintPage
        e.HasMorePages = MyDataGridViewPrinterParticipants.DrawDataGridView(e.Graphics, e.MarginBounds)
    End Sub

    ' Sous Mono, une liste vidée (course sans participant, recherche sans résultat) laisse dans les
    ' champs liés la fiche précédente : ils sont vidés.
    Private Sub PersonnesBindingSource1_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles PersonnesBindingSource1.ListChanged
        If Me.PersonnesBindingSource1.Count > 0 Then Exit Sub
        For Each champ As Control In Me.Controls
            If champ.DataBindings("Text") IsNot Nothing Then champ.Text = ""
        Next
    End Sub

    ' Une saisie de l'utilisateur (et non un chargement de la fiche) rend la fiche à enregistrer.
    Private Sub ComboBoxClub_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxClub.SelectedIndexChanged, ComboBoxClub.TextChanged, ComboBoxEquipe.SelectedIndexChanged, ComboBoxEquipe.TextChanged, ComboBoxCategorie.SelectedIndexChanged, ComboBoxCategorie.TextChanged, ComboBoxSexe.SelectedIndexChanged, TextBox4.TextChanged, TextBoxPerso1.TextChanged, TextBoxPerso2.TextChanged, TextBox1.TextChanged, TextBox2.TextChanged, TextBox7.TextChanged, TextBoxCommentaires.TextChanged, CheckBoxPerso.CheckedChanged, TxtBoxDateAcq.TextChanged, DateTimePicker1.ValueChanged
        If Not CHARGEMENT_DONNEE And CType(sender, Control).ContainsFocus Then MonnaieBindingNavigatorSaveItem.Enabled = True
    End Sub

    ' Les espaces autour d'un club, d'une équipe ou d'une catégorie sont retirés, comme dans leurs listes.
    Private Sub ComboBoxClub_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxClub.Validated, ComboBoxEquipe.Validated, ComboBoxCategorie.Validated
        Dim liste As ComboBox = CType(sender, ComboBox)
        If liste.Text <> Trim(liste.Text) Then
            liste.Text = Trim(liste.Text)
            liste.DataBindings("Text").WriteValue()
        End If
    End Sub

    ' La catégorie se choisit dans la liste des catégories (menu Mise à jour) : la frappe ouvre la liste.
    Private Sub ComboBoxCategorie_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxCategorie.KeyPress
        If Asc(e.KeyChar) >= 32 Then
            e.Handled = True
            ComboBoxCategorie.DroppedDown = True
        End If
    End Sub

    ' Sexe : F ou M seulement, en majuscule.
    Private Sub ComboBoxSexe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxSexe.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        If Asc(e.KeyChar) >= 32 And e.KeyChar <> "F" And e.KeyChar <> "M" Then
            e.Handled = True
            MsgBox("Seules les lettres F et M sont acceptées dans ce champ.", MsgBoxStyle.Information, "Chrono Sport")
        End If
    End Sub

    ' Date de naissance : le calendrier remplit le champ comme dans CreerNouvelleCourse ; l'âge
    ' affiché est celui d'aujourd'hui.
    Private Sub TxtBoxDateAcq_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBoxDateAcq.TextChanged
        If Trim(TxtBoxDateAcq.Text) = "" Then TxtBoxDateAcq.Text = ""
        Label_Age.Text = If(IsDate(TxtBoxDateAcq.Text), AgeAu(CDate(TxtBoxDateAcq.Text), Today) & " ans", "")
    End Sub

    Private Sub DateTimePicker1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.Enter
        If IsDate(TxtBoxDateAcq.Text) Then DateTimePicker1.Value = TxtBoxDateAcq.Text
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        TxtBoxDateAcq.Text = DateTimePicker1.Text
    End Sub

    Private Sub TextBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.Click, TextBox4.Enter
        TextBox4.SelectAll()
    End Sub

    ' Dossard : chiffres seulement (les touches de contrôle, comme Retour arrière, passent).
    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If Asc(e.KeyChar) >= 32 And Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
            MsgBox("Seuls les caractères numériques sont acceptés dans ce champ.", MsgBoxStyle.Information, "Chrono Sport")
        End If
    End Sub

    ' Un dossard déjà porté dans la course par un autre participant que celui de la fiche est signalé.
    Private Sub TextBox4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.Validated
        If TextBox4.Text = "" Or Me.PersonnesBindingSource1.Current Is Nothing Then Exit Sub
        Dim fiche As DataRow = CType(Me.PersonnesBindingSource1.Current, DataRowView).Row
        If fiche.HasVersion(DataRowVersion.Original) AndAlso fiche("Dossard", DataRowVersion.Original).ToString = TextBox4.Text Then Exit Sub
        If FrmChrono.CorrespondanceDossardParticipant(TextBox4.Text) Then MsgBox("Le dossard " & TextBox4.Text & " est déjà attribué dans la course " & FrmChrono.NOM_COURSE_COURANTE, MsgBoxStyle.Exclamation, "Chrono Sport")
    End Sub

    Private Sub TextBoxPerso1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPerso1.KeyPress, TextBoxPerso2.KeyPress
        MonnaieBindingNavigatorSaveItem.Enabled = True
    End Sub

End Class
