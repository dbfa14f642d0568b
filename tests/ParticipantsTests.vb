' Fenêtre des participants : saisie, suppression, recherche, dossards (saisie et génération), copie
' vers une autre course, catégories d'âges, libellés personnalisés.
Public Class ParticipantsTests

    ' Courses dont les participants sont effacés en fin de test (les autres tests donnent leurs Id).
    Private Shared ReadOnly Utilisees As New List(Of String)

    ' La fenêtre des participants ouverte sur la course donnée, la fenêtre principale chargée.
    Private Shared Function Participants(course As String) As GestionParticipants
        If Not Banc.Formes.FrmChrono.Visible Then Banc.Formes.FrmChrono.Show()
        Utilisees.Add(course)
        ' The current course is set before the window is shown, so the window loads that course's
        ' participants.
        Banc.Formes.FrmChrono.NOM_COURSE_COURANTE = course
        Dim f = Banc.Formes.GestionParticipants
        f.Show()
        Return f
    End Function

    Private Shared Sub Fermer(f As GestionParticipants)
        For Each course In Utilisees
            f.PersonnesTableAdapter1.DeleteEpreuve(course)
        Next
        ' Emptying the list keeps the next test from deleting these courses again.
        Utilisees.Clear()
        f.Close()
        ' The current course is set back from the stored setting, or "Course demo" when none is
        ' stored.
        Banc.Formes.FrmChrono.NOM_COURSE_COURANTE = GetSetting("frte", "ListItem", "NCC", "Course demo")
    End Sub

    ' Un participant saisi par « Nouveau » dans les champs de la fiche.
    Private Shared Sub Saisir(f As GestionParticipants, nom As String, dossard As String, club As String)
        ' Nouveau starts an empty record first; the typed fields reach the base only when
        ' Enregistrer is clicked.
        f.NouveauToolStripMenuItem.PerformClick()
        f.TextBox1.Text = nom : f.TextBox4.Text = dossard : f.ComboBoxClub.Text = club
    End Sub

    Private Shared Function Dossards(f As GestionParticipants, course As String) As List(Of String)
        Dim t As New DataCSportDataSet1.PersonnesDataTable
        f.PersonnesTableAdapter1.FillByCOLLECTYPE(t, course)
        ' Each participant reads as name followed by bib, sorted, so a participant with no name
        ' shows only the bib and one with no bib only the name.
        Return t.Select(Function(p) p("Nom").ToString & p("Dossard").ToString).OrderBy(Function(s) s).ToList()
    End Function

    <Fact>
    Public Sub Les_participants_saisis_sont_enregistres_pour_leur_course_seulement()
        Banc.UI(Sub()
                    ' A participant in another course is saved first, so the counts below show
                    ' that only this course's participants are loaded.
                    Dim f = Participants("Autre course")
                    Saisir(f, "Autre", "9", "")
                    f.EnregistrerToolStripMenuItem.PerformClick()
                    f.Close()
                    f = Participants("Cross saisie")
                    Saisir(f, "Martin", "1", "AC")
                    Saisir(f, "Durand", "2", "US")
                    f.EnregistrerToolStripMenuItem.PerformClick()
                    Assert.Equal(2, f.DataGridView1.RowCount) ' une ligne par fiche saisie, sans ligne vide
                    f.Close()
                    ' Reopening loads from the base, so the two rows and the count label prove
                    ' both records were saved.
                    f = Participants("Cross saisie")
                    Assert.Equal({"Durand2", "Martin1"}, Dossards(f, "Cross saisie"))
                    Assert.Equal(2, f.DataGridView1.RowCount)
                    Assert.Equal("2", f.ToolStripNbParticipants.Text)
                    Fermer(f)
                End Sub)
    End Sub

    <Fact>
    Public Sub Une_fiche_supprimee_disparait_de_la_base()
        Banc.UI(Sub()
                    Dim f = Participants("Cross suppression")
                    Saisir(f, "Garde", "1", "")
                    Saisir(f, "Part", "2", "")
                    f.EnregistrerToolStripMenuItem.PerformClick()
                    ' Position 1 is the second record entered; the OK answers the delete
                    ' confirmation.
                    f.PersonnesBindingSource1.Position = 1
                    Banc.Reponses.Enqueue(DialogResult.OK)
                    f.SupprimerFicheToolStripMenuItem.PerformClick()
                    Assert.Equal({"Garde1"}, Dossards(f, "Cross suppression"))
                    Fermer(f)
                End Sub)
    End Sub

    <Fact>
    Public Sub Une_recherche_par_club_puis_afficher_tout()
        Banc.UI(Sub()
                    Dim f = Participants("Cross recherche")
                    Saisir(f, "Martin", "1", "AC")
                    Saisir(f, "Durand", "2", "US")
                    Saisir(f, "Petit", "3", "AC")
                    f.EnregistrerToolStripMenuItem.PerformClick()
                    Banc.Reponses.Enqueue(New Action(Of Form)(Sub(r)
                            Dim recherche = CType(r, Rechercher)
                            recherche.RadioButtonClub.Checked = True
                            recherche.ComboClub.Text = "US"
                            recherche.Button1.PerformClick()
                            recherche.Close()
                        End Sub))
                    ' The club search leaves one of the three rows, and the label shows a filter
                    ' is active.
                    f.ParChampsToolStripMenuItem.PerformClick()
                    Assert.Equal(1, f.DataGridView1.RowCount)
                    Assert.True(f.LabelAfficherTout.Visible)
                    f.AfficherToutToolStripMenuItem.PerformClick()
                    Assert.Equal(3, f.DataGridView1.RowCount)
                    Assert.False(f.LabelAfficherTout.Visible)
                    ' Reapplying the last search filters again and puts the matching record in the
                    ' fields.
                    f.RéappliquerDerniereRechercheToolStripMenuItem.PerformClick()
                    Assert.Equal("Durand", f.TextBox1.Text)
                    Assert.Equal(1, f.DataGridView1.RowCount)
                    Fermer(f)
                End Sub)
    End Sub

    <Fact>
    Public Sub Un_dossard_tape_avec_des_lettres_est_refuse()
        Banc.UI(Sub()
                    Dim f = Participants("Cross clavier")
                    Dim frappe = Function(c As Char)
                                     Dim e As New KeyPressEventArgs(c)
                                     ' The private key handler is called by reflection with the
                                     ' bib box as sender; a True Handled means the key is dropped.
                                     GetType(GestionParticipants).GetMethod("TextBox4_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.TextBox4, e})
                                     Return e.Handled
                                 End Function
                    Assert.True(frappe("a"c))
                    Assert.Contains(Banc.Vues, Function(v) v.Contains("Seuls les caractères numériques"))
                    Assert.False(frappe("7"c))
                    Fermer(f)
                End Sub)
    End Sub

    <Fact>
    Public Sub Les_dossards_generes_vont_du_debut_a_la_fin_et_un_debut_apres_la_fin_est_refuse()
        Banc.UI(Sub()
                    Dim f = Participants("Cross dossards")
                    Banc.Reponses.Enqueue(New Action(Of Form)(Sub(d)
                            Dim g = CType(d, GenererDossards)
                            ' A start of 5 with an end of 3 is refused with a message and nothing
                            ' is created.
                            g.TextBoxdebut.Text = "5" : g.TextBoxFin.Text = "3"
                            g.Button1.PerformClick()
                            g.TextBoxdebut.Text = "3" : g.TextBoxFin.Text = "5"
                            ' The Yes is queued just before the second click, after the first
                            ' click's message, and confirms creating bibs 3 to 5.
                            Banc.Reponses.Enqueue(DialogResult.Yes)
                            g.Button1.PerformClick()
                        End Sub))
                    f.ToolStripButton1.PerformClick()
                    Assert.Contains(Banc.Vues, Function(v) v.Contains("le numéro de fin doit être supérieur"))
                    ' Generated participants have bibs but no names, so each reads as its number
                    ' alone.
                    Assert.Equal({"3", "4", "5"}, Dossards(f, "Cross dossards"))
                    Assert.Equal("3", f.ToolStripNbParticipants.Text)
                    Fermer(f)
                End Sub)
    End Sub

    <Fact>
    Public Sub Copier_la_liste_garde_ou_retire_les_dossards_comme_demande()
        Banc.UI(Sub()
                    Dim f = Participants("Cross source")
                    Saisir(f, "Martin", "7", "AC")
                    Saisir(f, "Durand", "8", "US")
                    f.EnregistrerToolStripMenuItem.PerformClick()
                    For Each avecDossards In {True, False}
                        ' The target's name ends with the Boolean's text, True or False, and is
                        ' added to the list so Fermer deletes its copies as well.
                        Dim cible = "Cross copie " & avecDossards
                        Utilisees.Add(cible)
                        Banc.Reponses.Enqueue(New Action(Of Form)(Sub(x)
                            Dim copie = CType(x, ExportParticipant)
                            copie.CollectionComboBox.Text = cible
                            copie.CheckBoxDossard.Checked = avecDossards
                            copie.Button1.PerformClick()
                        End Sub))
                        f.CopierToolStripMenuItem.PerformClick()
                    Next
                    ' Copying with the box checked keeps each bib; unchecked gives names only; the
                    ' source course is unchanged.
                    Assert.Equal({"Durand8", "Martin7"}, Dossards(f, "Cross copie True"))
                    Assert.Equal({"Durand", "Martin"}, Dossards(f, "Cross copie False"))
                    Assert.Equal({"Durand8", "Martin7"}, Dossards(f, "Cross source"))
                    Fermer(f)
                End Sub)
    End Sub

    <Fact>
    Public Sub Les_categories_d_ages_qui_se_chevauchent_sont_refusees_et_les_autres_enregistrees_une_fois()
        Banc.UI(Sub()
                    Dim f = Participants("Cross categories")
                    Dim saisie As Action(Of Form) = Sub(c As Form)
                                     Dim a = CType(c, Categories_Ages)
                                     ' Cadet starting at 14 shares age 14 with Minime ending at
                                     ' 14, so the first save is refused with a message naming
                                     ' both.
                                     a.TextBoxCat1.Text = "Minime" : a.TextAgeMini1.Text = "12" : a.TextAgeMaxi1.Text = "14"
                                     a.TextBoxCat2.Text = "Cadet" : a.TextAgeMini2.Text = "14" : a.TextAgeMaxi2.Text = "16"
                                     a.Button4.PerformClick()
                                     ' With Cadet starting at 15 the ranges no longer meet, and
                                     ' the second save is accepted.
                                     a.TextAgeMini2.Text = "15"
                                     a.Button4.PerformClick()
                                 End Sub
                    Banc.Reponses.Enqueue(saisie)
                    f.GestionDesCatégoriesToolStripMenuItem.PerformClick()
                    Assert.Contains(Banc.Vues, Function(v) v.Contains("Chevauchement des catégories Minime et Cadet"))
                    ' Saving again without changes must not add rows: still two named categories.
                    Banc.Reponses.Enqueue(New Action(Of Form)(Sub(c) CType(c, Categories_Ages).Button4.PerformClick()))
                    f.GestionDesCatégoriesToolStripMenuItem.PerformClick()
                    Dim t = f.CategoriesTableAdapter.GetData()
                    Assert.Equal({"Cadet 15-16", "Minime 12-14"}, t.Where(Function(c) c.Categorie <> "").Select(Function(c) c.Categorie & " " & c.AgeMini & "-" & c.AgeMaxi).OrderBy(Function(s) s))
                    ' The box lists three entries: the two named categories and the empty row.
                    Assert.Equal(3, f.ComboBoxCategorie.Items.Count)
                    ' Naming the empty row lets the next dialog fill its ages as a third category.
                    t.First(Function(c) c.Seq = 1).Categorie = "Benjamin" : f.CategoriesTableAdapter.Update(t) ' nom donné à la ligne vide
                    Banc.Reponses.Enqueue(New Action(Of Form)(Sub(c)
                            CType(c, Categories_Ages).TextAgeMini1.Text = "10" : CType(c, Categories_Ages).TextAgeMaxi1.Text = "11"
                            CType(c, Categories_Ages).Button4.PerformClick()
                        End Sub))
                    f.GestionDesCatégoriesToolStripMenuItem.PerformClick()
                    t = f.CategoriesTableAdapter.GetData()
                    Assert.Equal({"Benjamin 10-11", "Cadet 15-16", "Minime 12-14"}, t.Select(Function(c) c.Categorie & " " & c.AgeMini & "-" & c.AgeMaxi).OrderBy(Function(s) s))
                    ' The added category is deleted so later tests find the rows they expect.
                    t.First(Function(c) c.Categorie = "Benjamin").Delete() : f.CategoriesTableAdapter.Update(t)
                    Fermer(f)
                End Sub)
    End Sub

    ' Course du 15/06/2024, changement de catégorie au 1er septembre : l'âge compte au 01/09/2023.
    <Fact>
    Public Sub Remplir_categorie_donne_la_categorie_de_l_age_au_dernier_changement_avant_la_course()
        Banc.UI(Sub()
                    Dim f = Participants("Cross ages")
                    ' The course's date is stored in its sequence row; the category fill takes
                    ' ages from it.
                    Banc.Formes.FrmChrono.SequenceTableAdapter.CreerNewCollection(0, "Cross ages", New Date(2024, 6, 15).ToShortDateString(), "", "", "", "")
                    Banc.Reponses.Enqueue(New Action(Of Form)(Sub(c)
                            Dim a = CType(c, Categories_Ages)
                            ' Categories change on day 1 of the month at index 8; Masters have no
                            ' upper age.
                            a.Jour.Value = 1 : a.Mois.SelectedIndex = 8
                            a.TextBoxCat1.Text = "Cadets" : a.TextAgeMini1.Text = "10" : a.TextAgeMaxi1.Text = "15"
                            a.TextBoxCat2.Text = "Masters" : a.TextAgeMini2.Text = "40" : a.TextAgeMaxi2.Text = ""
                            a.Button4.PerformClick()
                        End Sub))
                    f.GestionDesCatégoriesToolStripMenuItem.PerformClick()
                    ' This birth date gives 15 at the last change before the course and 16 on the
                    ' course day, so it falls in Cadets (10 to 15) only when age is taken at the
                    ' change.
                    Saisir(f, "Cadet", "1", "") : f.DateTimePicker1.Value = New Date(2008, 3, 1) ' 15 ans au 01/09/2023, 16 à la course
                    Saisir(f, "Master", "2", "") : f.DateTimePicker1.Value = New Date(1950, 1, 1)
                    ' Born on 1 January, the participant has already reached Today.Year minus 1950
                    ' this year, so that is the shown age.
                    Assert.Equal(CStr(Today.Year - 1950) & " ans", f.Label_Age.Text)
                    ' With no birth date, the category typed by hand is kept and the participant
                    ' is not counted as filled.
                    Saisir(f, "Sans date", "3", "") : f.ComboBoxCategorie.Text = "Seniors"
                    f.EnregistrerToolStripMenuItem.PerformClick()
                    f.RemplirCatégorieAutomatiquementToolStripMenuItem.PerformClick()
                    Assert.Contains(Banc.Vues, Function(v) v.Contains("2 participant(s)"))
                    Dim t As New DataCSportDataSet1.PersonnesDataTable
                    f.PersonnesTableAdapter1.FillByCOLLECTYPE(t, "Cross ages")
                    Assert.Equal({"Cadet Cadets", "Master Masters", "Sans date Seniors"}, t.Select(Function(p) p.Nom & " " & p.Categorie).OrderBy(Function(s) s))
                    ' The sequence row created above is deleted along with the participants.
                    Banc.Formes.FrmChrono.SequenceTableAdapter.DeleteEpreuve("Cross ages")
                    Fermer(f)
                End Sub)
    End Sub

    <Fact>
    Public Sub Un_club_ajoute_puis_renomme_puis_supprime_sans_rouvrir_la_liste()
        Banc.UI(Sub()
                    Dim f = Participants("Cross clubs")
                    Dim renomme As Boolean
                    Banc.Reponses.Enqueue(New Action(Of Form)(Sub(x)
                            Dim c = CType(x, FrmClub), g = c.ClubDataGridView
                            Dim taper = Sub(ligne As Integer, nom As String)
                                            ' Selecting a cell, opening it and setting the
                                            ' editor's text is how a user types in a grid cell.
                                            g.CurrentCell = g.Rows(ligne).Cells(0) : g.BeginEdit(True) : g.EditingControl.Text = nom
                                        End Sub
                            For Each nom In {"AC Nancy", "CA Paris", "ES Metz"}
                                c.BindingNavigatorAddNewItem.PerformClick() : taper(c.ClubsBindingSource.Count - 1, nom) : g.EndEdit()
                            Next
                            c.CategorieBindingNavigatorSaveItem.PerformClick()
                            ' The rename is saved while its cell is still open, and the check
                            ' right after reads the base directly.
                            taper(1, "CA Paris 75") : c.CategorieBindingNavigatorSaveItem.PerformClick() ' sans valider la cellule
                            renomme = c.ClubsTableAdapter.GetData().Any(Function(r) r.Club = "CA Paris 75")
                            ' Opening the first club's cell puts that row under edit before the
                            ' delete, whose confirmation the OK answers.
                            taper(0, "AC Nancy") ' un clic sur le nom ouvre la cellule
                            Banc.Reponses.Enqueue(DialogResult.OK)
                            c.BindingNavigatorDeleteItem.PerformClick()
                            c.Close()
                        End Sub))
                    f.PaysToolStripMenuItem1.PerformClick()
                    Assert.True(renomme, "le nom renommé est enregistré")
                    Assert.Equal({"CA Paris 75", "ES Metz"}, f.ClubsTableAdapter.GetData().Select(Function(c) c.Club).OrderBy(Function(s) s))
                    ' The participants window's club box follows the change without being
                    ' reopened: two entries.
                    Assert.Equal(2, f.ComboBoxClub.Items.Count)
                    Fermer(f)
                End Sub)
    End Sub

    ' Une ligne ajoutée vide se supprime ; une suppression que la base refuse (un autre nom modifié
    ' est en double) est signalée et part au prochain enregistrement.
    <Theory>
    <InlineData("PaysToolStripMenuItem1", "Clubs", "Club")>
    <InlineData("MatièreToolStripMenuItem1", "Equipes", "Equipe")>
    <InlineData("CouleurToolStripMenuItem1", "Categories", "Categorie")>
    Public Sub Une_ligne_vide_se_supprime_et_une_suppression_refusee_est_signalee(menu As String, table As String, champ As String)
        Dim vides, enBase As New List(Of Integer), vues As New List(Of String)
        ' The list windows' controls and adapters are non-public members, so m reads them by
        ' reflection under the same names in each window.
        Dim m = Function(o As Object, nom As String) o.GetType().GetProperty(nom, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(o)
        Banc.UI(Sub()
                    Dim f = Participants("Cross listes")
                    Banc.Reponses.Enqueue(New Action(Of Form)(Sub(x)
                            Dim g = x.Controls.OfType(Of DataGridView)().First()
                            ' n is the row count before anything is added; the rows added are then
                            ' at n and n+1.
                            Dim b As BindingSource = m(x, table & "BindingSource"), n = b.Count
                            Dim taper = Sub(ligne As Integer, nom As String)
                                            g.CurrentCell = g.Rows(ligne).Cells(0) : g.BeginEdit(True) : g.EditingControl.Text = nom
                                        End Sub
                            ' The count comes from the base, through the adapter's filter on names
                            ' starting with "Liste ".
                            Dim enregistres = Function() m(x, table & "TableAdapter").GetData().Select(champ & " LIKE 'Liste %'").Length
                            Dim supprimer = Sub(ligne As Integer)
                                                g.CurrentCell = g.Rows(ligne).Cells(0) : Banc.Reponses.Enqueue(DialogResult.OK) : m(x, "BindingNavigatorDeleteItem").PerformClick()
                                            End Sub
                            For Each nom In {"Liste A", "Liste B"}
                                m(x, "BindingNavigatorAddNewItem").PerformClick() : taper(b.Count - 1, nom) : g.EndEdit()
                            Next
                            m(x, "CategorieBindingNavigatorSaveItem").PerformClick()
                            ' An added row left empty is deleted at once: the count goes back to
                            ' n+2, so vides records 2.
                            m(x, "BindingNavigatorAddNewItem").PerformClick() : supprimer(b.Count - 1)
                            vides.Add(b.Count - n)
                            ' Row n is renamed to the other saved name, then row n+1 is deleted;
                            ' the base refuses that delete because of the duplicate, an error
                            ' follows the confirmation, and both rows stay saved.
                            taper(n, "Liste B") : supprimer(n + 1)
                            vues.AddRange(Banc.Vues) : enBase.Add(enregistres())
                            ' Restoring the first name and saving lets the pending delete through,
                            ' leaving 1 saved row; the last delete leaves 0.
                            taper(n, "Liste A") : m(x, "CategorieBindingNavigatorSaveItem").PerformClick()
                            enBase.Add(enregistres())
                            supprimer(n)
                            enBase.Add(enregistres())
                            x.Close()
                        End Sub))
                    m(f, menu).PerformClick()
                    Fermer(f)
                End Sub)
        ' The lists are filled inside the window action and checked once the UI call has returned.
        Assert.Equal({2}, vides)
        Assert.DoesNotContain("Confirmation", vues.Last()) ' après la confirmation, l'erreur
        Assert.Equal({2, 1, 0}, enBase)
    End Sub

    <Fact>
    Public Sub Un_libelle_personnalise_dans_Options_apparait_sur_la_fiche()
        Banc.UI(Sub()
                    Dim f = Participants("Cross libelles")
                    Banc.Reponses.Enqueue(New Action(Of Form)(Sub(o)
                            CType(o, Options).TextBoxPerso1.Text = "Taille T-shirt"
                            CType(o, Options).OkBouton.PerformClick()
                        End Sub))
                    f.PersonnaliserToolStripMenuItem.PerformClick()
                    Assert.Equal("Taille T-shirt", f.LabelPerso1.Text)
                    ' The custom label shows on the form with its text box, and the check box
                    ' stays hidden.
                    Assert.True(f.TextBoxPerso1.Visible)
                    Assert.False(f.CheckBoxPerso.Visible)
                    ' The visibility setting is put back to False so later tests do not see the
                    ' custom field.
                    SaveSetting("frte", "ListItem", "LIB1_VIS", "False")
                    Fermer(f)
                End Sub)
    End Sub

End Class
