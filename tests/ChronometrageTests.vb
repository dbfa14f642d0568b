' Fenêtre principale : démarrage, chronométrage en direct, enregistrement et réouverture d'une
' course, limite de la version d'évaluation, vérification de cohérence.
Public Class ChronometrageTests

    ' La fenêtre principale telle que le programme la montre au lancement (la liste des courses
    ' qui s'ouvre au premier affichage est refermée), avec un tableau vide.
    Private Shared Function Principale() As FrmChrono
        ' Banc.Formes hands back the program's default form instances, so the test drives the same
        ' FrmChrono object that the program's own code reaches through FrmChrono.
        Dim f = Banc.Formes.FrmChrono
        ' Only the first Show runs Load and the first display. The 300 ms wait lets the course
        ' list that opens then get answered (Cancel, since Reponses is empty) and close. Vues is
        ' then cleared so each test sees only its own dialogs.
        If Not f.Visible Then f.Show() : Banc.Attendre(300) : Banc.Vues.Clear()
        ' Rows left by an earlier test on this shared instance would otherwise shift the numbering
        ' and the row counts asserted below.
        f.DataGridView1.Rows.Clear()
        Return f
    End Function

    ' Touche pressée sur la fenêtre (KeyPreview), comme au clavier.
    Private Shared Sub Touche(f As Form, k As Keys)
        ' OnKeyDown is protected, so it is invoked through reflection. This raises the form's
        ' KeyDown event, the one KeyPreview routes keys to, with no focus or real keyboard message
        ' needed.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(k)})
    End Sub

    Private Shared Function Colonne(f As FrmChrono, nom As String) As List(Of String)
        Return f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(nom).Value)).ToList()
    End Function

    ' Départ, arrivées par le bouton, F1 et Entrée, arrivée groupée de 3, puis Stop.
    Private Shared Sub Course(f As FrmChrono)
        f.ButtonStart.PerformClick()
        ' The 60 ms pause before each arrival lets the clock advance and window messages run, so
        ' successive arrivals get different times.
        For Each arrivee As Action In {Sub() f.ButtonNouvelleArrivée.PerformClick(), Sub() Touche(f, Keys.F1), Sub() Touche(f, Keys.Enter)}
            Banc.Attendre(60) : arrivee()
        Next
        ' The button is clicked only while its text is "+", so a panel opened by an earlier run is
        ' not toggled again.
        If f.ButtonArriveesGroupees.Text = "+" Then f.ButtonArriveesGroupees.PerformClick()
        Banc.Attendre(60) : f.ButtonA3.PerformClick()
        ' Stop opens modal dialogs. Veille_Tick answers them in order, Yes then No, and gives
        ' Cancel to any further one.
        Banc.Reponses.Enqueue(DialogResult.Yes) : Banc.Reponses.Enqueue(DialogResult.No)
        f.ButtonStop.PerformClick()
    End Sub

    <Fact>
    Public Sub Les_arrivees_sont_numerotees_et_chronometrees_dans_l_ordre()
        Banc.UI(Sub()
                    Dim f = Principale()
                    ' The status bar first gets other values, so the assert below proves that
                    ' Course rewrites them rather than passing on leftovers.
                    f.ToolStripStatusFormatChrono.Text = "HH:MM:SS" : f.ToolStripStatusLabelTypeAffichage.Text = "Montre" ' barre d'état de la course précédente
                    Course(f)
                    Assert.Equal({"HH:MM:SS:cc", "Chrono"}, {f.ToolStripStatusFormatChrono.Text, f.ToolStripStatusLabelTypeAffichage.Text})
                    ' Three single arrivals plus a group of three give six rows, numbered with
                    ' four zero-padded digits.
                    Assert.Equal({"0001", "0002", "0003", "0004", "0005", "0006"}, Colonne(f, "Classement"))
                    Dim chronos = Colonne(f, "Chrono")
                    Assert.All(chronos, Sub(c) Assert.Matches("^\d\d:\d\d:\d\d\.\d\d$", c))
                    ' In the fixed "00:00:00.00" shape, ordinal string order equals time order, so
                    ' an unchanged list after sorting means times never decrease.
                    Assert.Equal(chronos.OrderBy(Function(c) c, StringComparer.Ordinal), chronos)
                    Assert.True(chronos(0) < chronos(2), "les arrivées successives ont des temps croissants")
                    ' Rows 4 to 6 come from one ButtonA3 click, so they share a single time.
                    Assert.Equal(1, chronos.Skip(3).Distinct().Count())
                    Assert.Equal("Finie", f.ETAT_COURSE_COURANTE)
                    Assert.Contains(Banc.Vues, Function(v) v.StartsWith("Effectuer les vérifications maintenant ?"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Le_premier_demarrage_propose_la_course_demo_pas_commencee()
        Banc.UI(Sub()
                    ' Premier démarrage : dossier de données neuf (la base y est copiée du modèle), sans course mémorisée.
                    Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Path.GetTempPath(), "csport-" & Guid.NewGuid().ToString("N")))
                    ' Removing the remembered course and the default instance makes the next
                    ' Principale create a new FrmChrono whose Load runs as on a first start.
                    Try : DeleteSetting("frte", "ListItem", "NCC") : Catch : End Try
                    Banc.Formes.FrmChrono = Nothing
                    Dim liste As String = Nothing
                    ' The first modal dialog is the course list. The action records its selection
                    ' and whether Open is enabled, then closes it.
                    Banc.Reponses.Enqueue(New Action(Of Form)(Sub(d)
                                                                  liste = CType(d, Courses).ListBox1.Text & CType(d, Courses).ButtonOuvrir.Enabled : d.Close()
                                                              End Sub))
                    Dim f = Principale()
                    ' "Course demo" & True concatenates to "Course demoTrue", so one assert checks
                    ' both values.
                    Assert.Equal("Course demo" & True, liste)
                    Assert.Equal("Pas commencée", f.ToolStripStatusLabel5.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Une_course_enregistree_revient_au_demarrage()
        Banc.UI(Sub()
                    Dim f = Principale()
                    ' The course name is stored under the key the program reads at start, so the
                    ' new window below reopens this course.
                    SaveSetting("frte", "ListItem", "NCC", f.NOM_COURSE_COURANTE) ' la course courante, comme le programme la garde
                    Course(f)
                    For i = 0 To f.DataGridView1.RowCount - 1
                        f.DataGridView1.Rows(i).Cells("Dossard").Value = CStr(10 + i)
                    Next
                    f.EnregistrerLaCourseToolStripMenuItem.PerformClick()
                    ' Each row is flattened into one string of rank, time and bib, so the
                    ' comparison covers row order and all three columns.
                    Dim attendu = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Classement").Value & r.Cells("Chrono").Value & r.Cells("Dossard").Value).ToList()

                    ' A separate instance, not the default, runs Load as a restart would while f
                    ' stays open. Dispose in Finally stops it lingering into later tests.
                    Dim relance As New FrmChrono()
                    relance.Show() : Banc.Attendre(300)
                    Try
                        Assert.Equal(f.NOM_COURSE_COURANTE, relance.LabelNomCourse.Text)
                        Assert.Equal(attendu, relance.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Classement").Value & r.Cells("Chrono").Value & r.Cells("Dossard").Value).ToList())
                        Assert.Equal("Finie", relance.ETAT_COURSE_COURANTE)
                        Assert.Equal("YES", relance.TEMPSREEL_ENCOURS)
                    Finally
                        relance.Dispose()
                    End Try
                End Sub)
    End Sub

    <Fact>
    Public Sub La_version_d_evaluation_s_arrete_a_20_arrivees()
        Banc.UI(Sub()
                    Dim f = Principale()
                    f.ButtonStart.PerformClick()
                    ' There are 21 clicks against the limit: the grid must stop at 20, and exactly
                    ' one modal notice must be seen.
                    For i = 1 To 21
                        f.ButtonNouvelleArrivée.PerformClick()
                    Next
                    Assert.Equal(20, f.DataGridView1.RowCount)
                    Assert.Single(Banc.Vues)
                    ' The running course is reset so its timer and buttons do not carry into later
                    ' tests on the shared default form.
                    f.ReinitialiserBoutonsEtTimer()
                End Sub)
    End Sub

    <Fact>
    Public Sub La_coherence_signale_un_dossard_en_double_puis_un_dossard_inconnu()
        Banc.UI(Sub()
                    Dim f = Principale()
                    Dim personnes As New DataCSportDataSet1.PersonnesDataTable
                    Dim p = personnes.NewPersonnesRow()
                    p.Id = 4242 : p.Nom = "Martin" : p.Dossard = 7 : p.COL_TYPE = f.NOM_COURSE_COURANTE
                    personnes.AddPersonnesRow(p)
                    ' Saving participant 4242 with bib 7 in the current course makes 7 a known
                    ' bib, so only the duplicate is reported.
                    f.PersonnesTableAdapter.Update(personnes)

                    For Each d In {"7", "7"}
                        ' RowCount is read before each Add, so the rows get ranks 0001 and 0002
                        ' and times 00:00:01.00 and 00:00:02.00.
                        f.DataGridView1.Rows.Add(f.CompleteZerosAGauche(CStr(f.DataGridView1.RowCount + 1), 4), "00:00:0" & f.DataGridView1.RowCount + 1 & ".00", d)
                    Next
                    f.VérifierLaCohérenceToolStripMenuItem.PerformClick()
                    Assert.Contains(Banc.Vues, Function(v) v.Contains("Le dossard 7 a été saisi plusieurs fois"))

                    ' Changing the second bib to 8 removes the duplicate and leaves a bib that
                    ' matches no participant.
                    f.DataGridView1.Rows(1).Cells("Dossard").Value = "8"
                    Dim rapport As String = Nothing
                    ' This report appears in the program's FrmMsgbox. The action reads its label
                    ' before closing it.
                    Banc.Reponses.Enqueue(New Action(Of Form)(Sub(m)
                                                                  rapport = CType(m, FrmMsgbox).Lb.Text
                                                                  m.Close()
                                                              End Sub))
                    f.VérifierLaCohérenceToolStripMenuItem.PerformClick()
                    Assert.StartsWith("Le dossard 8 ne correspond à aucun participant", rapport)
                End Sub)
    End Sub

End Class
