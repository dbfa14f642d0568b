' Fenêtres des courses : nouvelle course, liste des courses (renommer, supprimer), sauvegarde et
' restauration de la base.
Public Class CoursesTests

    Private Shared Function Principale() As FrmChrono
        Dim f = Banc.Formes.FrmChrono
        If Not f.Visible Then f.Show() : Banc.Attendre(300)
        ' Clearing the recorded messages lets each Contains check below see only what this test's
        ' clicks displayed.
        Banc.Vues.Clear()
        Return f
    End Function

    Private Shared Function Descendants(c As Control) As IEnumerable(Of Control)
        ' A depth-first walk that yields each control before its own children, so controls nested
        ' in panels of a dialog are found too.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    ' Choix d'un fichier dans la boîte d'enregistrement ou d'ouverture, comme le ferait l'utilisateur.
    Private Shared Function Fichier(chemin As String) As Action(Of Form)
        Return Sub(d)
                   ' The first editable drop-down in the dialog is its file name box; the dialog's
                   ' AcceptButton is Save or Open.
                   Descendants(d).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = chemin
                   CType(d.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    ' Saisit le nom dans la fenêtre « Nouvelle course » et clique Créer.
    Private Shared Function NouvelleCourse(nom As String) As Action(Of Form)
        Return Sub(d)
                   Dim c = CType(d, CreerNouvelleCourse)
                   c.TextBoxNomCourse.Text = nom
                   c.Button1.PerformClick()
                   ' When the name is refused, for example empty or already used, the window stays
                   ' open, and closing it here lets the menu click return.
                   If c.Visible Then c.Close()
               End Sub
    End Function

    ' Une course enregistrée, avec un participant et un temps.
    Private Shared Sub Preparer(f As FrmChrono, nom As String)
        ' A course is made of three records: its sequence row, one time at place 0001 for bib 3,
        ' and a row keyed by the name plus "-param" that holds its options.
        f.SequenceTableAdapter.CreerNewCollection(0, nom, "", "", "", "", "")
        f.ResultatsTableAdapter.CreerTabResultat("0001", "00:10:00.00", "3", nom)
        f.ResultatsTableAdapter.CreerTabResultat("chrono|Finie", "HHMMSScc", "YES", nom & "-param")
        Dim personnes As New DataCSportDataSet1.PersonnesDataTable
        Dim p = personnes.NewPersonnesRow()
        ' The mask keeps the low 24 bits of the hash, so the Id lies between 0 and 16 777 215
        ' whatever the hash's sign; COL_TYPE ties the participant to the course.
        p.Id = nom.GetHashCode() And &HFFFFFF : p.Nom = "Durand" : p.Dossard = 3 : p.COL_TYPE = nom
        personnes.AddPersonnesRow(p)
        f.PersonnesTableAdapter.Update(personnes)
    End Sub

    ' Ouvre la liste des courses par le menu et y agit sur la course nommée.
    Private Shared Sub DansLaListe(f As FrmChrono, nom As String, action As Action(Of Courses), ParamArray suite() As Object)
        Banc.Reponses.Enqueue(New Action(Of Form)(Sub(d)
                                                      Dim c = CType(d, Courses)
                                                      ' FindStringExact returns -1 when the name is
                                                      ' absent, which leaves nothing selected for the
                                                      ' action.
                                                      c.ListBox1.SelectedIndex = c.ListBox1.FindStringExact(nom)
                                                      action(c)
                                                      If c.Visible Then c.Close()
                                                  End Sub))
        ' The extra answers are queued after the list's own action, so they go to the dialogs that
        ' action opens, in the order given.
        For Each r In suite : Banc.Reponses.Enqueue(r) : Next
        f.GestionDesCoursesExistantesToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub Une_nouvelle_course_devient_courante_et_son_nom_ne_sert_qu_une_fois()
        Banc.UI(Sub()
                    Dim f = Principale()
                    ' The No stays in the queue behind the creation form's action, for the
                    ' question that follows the creation.
                    Banc.Reponses.Enqueue(NouvelleCourse("Cross des Pins")) : Banc.Reponses.Enqueue(DialogResult.No)
                    f.NouvelleCourseToolStripMenuItem.PerformClick()
                    Assert.Equal("Cross des Pins", f.NOM_COURSE_COURANTE)
                    Assert.Equal("Cross des Pins", f.LabelNomCourse.Text)
                    Assert.Equal("Cross des Pins", GetSetting("frte", "ListItem", "NCC"))
                    Assert.Equal(1, f.SequenceTableAdapter.EpreuveExiste("Cross des Pins"))

                    ' The same name in lower case is refused, so the name check ignores case and
                    ' the count stays at 1.
                    Banc.Reponses.Enqueue(NouvelleCourse("cross des pins"))
                    f.NouvelleCourseToolStripMenuItem.PerformClick()
                    Assert.Contains(Banc.Vues, Function(v) v.Contains("existe déjà"))
                    Assert.Equal(1, f.SequenceTableAdapter.EpreuveExiste("Cross des Pins"))

                    ' A name made only of a space counts as empty.
                    Banc.Reponses.Enqueue(NouvelleCourse(" "))
                    f.NouvelleCourseToolStripMenuItem.PerformClick()
                    Assert.Contains(Banc.Vues, Function(v) v.Contains("Le nom de course est obligatoire"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Renommer_une_course_renomme_ses_participants_et_ses_temps()
        Banc.UI(Sub()
                    Dim f = Principale()
                    ' Renaming must carry the participants, the time and the "-param" options row
                    ' over to the new name; all four counts check that nothing stays under the old
                    ' one.
                    Preparer(f, "Trail A")
                    DansLaListe(f, "Trail A", Sub(c)
                                                  c.ButtonModifier.PerformClick()
                                                  c.TextBoxNomEpreuve.Text = "Trail B"
                                                  c.ButtonAppliquerChangement.PerformClick()
                                              End Sub)
                    Assert.Contains(Banc.Vues, Function(v) v.Contains("Course mise à jour avec succès"))
                    Assert.Equal(0, f.SequenceTableAdapter.EpreuveExiste("Trail A"))
                    Assert.Equal(1, f.SequenceTableAdapter.EpreuveExiste("Trail B"))
                    Assert.Equal(1, f.PersonnesTableAdapter.CountCollecType("Trail B"))
                    Assert.Equal(1, f.ResultatsTableAdapter.CountEpreuve("Trail B"))
                    Assert.Equal(1, f.ResultatsTableAdapter.CountEpreuve("Trail B-param"))
                    Assert.Equal(0, f.ResultatsTableAdapter.CountEpreuve("Trail A"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Les_participants_d_une_autre_course_la_chargent_apres_avoir_enregistre_la_course_quittee()
        Banc.UI(Sub()
                    Dim f = Principale()
                    Preparer(f, "Semi") : Preparer(f, "Cross")
                    DansLaListe(f, "Semi", Sub(c) c.ButtonOuvrir.PerformClick())
                    ' The Semi time is edited only in the grid, not saved; the last assert shows
                    ' that opening Cross writes it to the base first.
                    f.DataGridView1.Rows(0).Cells("Chrono").Value = "00:41:10.00"
                    DansLaListe(f, "Cross", Sub(c) c.Button1.PerformClick())
                    Assert.Equal("00:10:00.00", f.DataGridView1.Rows(0).Cells("Chrono").Value)
                    Assert.Equal("00:41:10.00", f.ResultatsTableAdapter.GetDataByPlaceChronoDossard("Semi")(0).Chrono)
                End Sub)
    End Sub

    <Fact>
    Public Sub Supprimer_efface_la_course_mais_refuse_la_course_courante()
        Banc.UI(Sub()
                    Dim f = Principale()
                    Preparer(f, "Relais C")
                    ' Saving makes the current course exist in the sequence table, so the first
                    ' delete is refused for being loaded, not for being absent.
                    f.EnregistrerLaCourseToolStripMenuItem.PerformClick()
                    DansLaListe(f, f.NOM_COURSE_COURANTE, Sub(c) c.ButtonSupprimer.PerformClick())
                    Assert.Contains(Banc.Vues, Function(v) v.Contains("Impossible de supprimer course actuellement chargée"))
                    Assert.Equal(1, f.SequenceTableAdapter.EpreuveExiste(f.NOM_COURSE_COURANTE))

                    ' The Yes answers the delete confirmation raised by the list's button.
                    DansLaListe(f, "Relais C", Sub(c) c.ButtonSupprimer.PerformClick(), DialogResult.Yes)
                    Assert.Equal(0, f.SequenceTableAdapter.EpreuveExiste("Relais C"))
                    Assert.Equal(0, f.PersonnesTableAdapter.CountCollecType("Relais C"))
                    Assert.Equal(0, f.ResultatsTableAdapter.CountEpreuve("Relais C"))
                    Assert.Equal(0, f.ResultatsTableAdapter.CountEpreuve("Relais C-param"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Une_sauvegarde_restauree_remet_la_base_sauvegardee()
        Dim copie = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".mdb")
        Banc.UI(Sub()
                    Dim f = Principale()
                    Banc.Reponses.Enqueue(New Action(Of Form)(Sub(d)
                                                                  ' Button1 starts the backup; the next queued answer
                                                                  ' fills the save dialog it opens with the temporary
                                                                  ' path.
                                                                  CType(d, Sauvegarde).Button1.PerformClick() : d.Close()
                                                              End Sub))
                    Banc.Reponses.Enqueue(Fichier(copie))
                    f.SauvegardeToolStripMenuItem.PerformClick()
                    Assert.True(File.Exists(copie))

                    ' A course added after the backup must be gone once the backup is restored.
                    Preparer(f, "Course après sauvegarde")
                    Dim pageSauvegarde As Boolean
                    Banc.Reponses.Enqueue(New Action(Of Form)(Sub(d)
                                                                  pageSauvegarde = CType(d, Sauvegarde).TabPage1.Visible ' sous l'onglet Restauration
                                                                  CType(d, Sauvegarde).Button2.PerformClick() : d.Close()
                                                              End Sub))
                    ' The Yes confirms the restore, then the open dialog takes the backup path.
                    Banc.Reponses.Enqueue(DialogResult.Yes)
                    Banc.Reponses.Enqueue(Fichier(copie))
                    f.RestaurerLaBaseDeDonnéeToolStripMenuItem.PerformClick()
                    Assert.False(pageSauvegarde, "la page de sauvegarde ne couvre pas celle de restauration")
                    ' After the restore the window is disposed, so Banc.Formes.FrmChrono gives a
                    ' new instance that reads the restored base.
                    Assert.True(f.IsDisposed, "le programme se ferme pour redémarrer")
                    Assert.Equal(0, Banc.Formes.FrmChrono.SequenceTableAdapter.EpreuveExiste("Course après sauvegarde"))
                End Sub)
        ' Le programme relancé par la restauration (sur les mêmes données) est bien parti et tourne encore ; on l'arrête.
        Threading.Thread.Sleep(3000)
        ' Processes are matched through /proc by program name and by the same XDG_DATA_HOME, so
        ' only the program relaunched by this run is found; Single requires exactly one, and it is
        ' stopped so it does not outlive the tests.
        Dim relances = Process.GetProcesses().Where(Function(p) File.Exists("/proc/" & p.Id & "/cmdline") AndAlso File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains("WindowsApplication1.exe") _
                                                              AndAlso File.ReadAllText("/proc/" & p.Id & "/environ").Contains(Environment.GetEnvironmentVariable("XDG_DATA_HOME"))).ToList()
        Assert.Single(relances)
        relances.ForEach(Sub(p) p.Kill())
    End Sub

End Class
