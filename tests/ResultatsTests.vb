' Sortie des résultats : tableau des résultats et sortie vers Excel.
Public Class ResultatsTests

    <Fact>
    Public Sub TableauClasseEtExcelRecoitLesColonnesChoisies()
        ' Everything runs through Banc.UI, so the form, the grid and the dialog are all touched
        ' from the UI thread.
        Banc.UI(Sub()
                    ' Course de 10 km : dossards 7 et 3 en SEH, 5 en V1, 99 inconnu ; arrivées dans le désordre.
                    Dim f = Banc.Formes.FrmChrono
                    f.Show()
                    ' The race name is set both on the form and in the saved settings, so both
                    ' places name the same race.
                    f.NOM_COURSE_COURANTE = "Résultats" : SaveSetting("frte", "ListItem", "NCC", "Résultats")
                    ' The "10" is the distance. Speeds below are 10 km divided by the time, e.g.
                    ' 40 min gives 15.00 km/h.
                    f.SequenceTableAdapter.CreerNewCollection(0, "Résultats", "", "", "10", "", "")
                    Dim t = f.DataCSportDataSet11.Personnes
                    For Each p In {"7 Dupont SEH", "3 Martin SEH", "5 Durand V1"}
                        Dim v = p.Split(" "c), r = t.NewPersonnesRow()
                        r.Id = CInt(v(0)) : r.Dossard = CInt(v(0)) : r.Nom = v(1) : r.Prénom = "P" & v(1) : r.Categorie = v(2) : r.Club = "C" : r.Equipe = "E" : r.COL_TYPE = "Résultats"
                        t.AddPersonnesRow(r)
                    Next
                    f.PersonnesTableAdapter.Update(t)
                    f.DataGridView1.Rows.Clear()
                    ' Each row splits into three cells: a sequence number, an elapsed time and a
                    ' bib. Bib 99 has no matching person.
                    For Each a In {"0003 00:50:00.00 3", "0001 00:40:00.00 7", "0004 01:00:00.00 5", "0002 00:45:00.00 99"}
                        f.DataGridView1.Rows.Add(a.Split(" "c))
                    Next
                    ' Dans la fenêtre des colonnes, ne garder que Rang, Nom, Catégorie et Vitesse.
                    Banc.Reponses.Enqueue(New Action(Of Form)(Sub(d)
                                                                  ' Unchecked indices 1, 3, 4, 5, 6 and 9 leave 0, 2,
                                                                  ' 7 and 8 checked, which are the four columns named
                                                                  ' above.
                                                                  For Each i In {1, 3, 4, 5, 6, 9} : CType(d, OptionTableur_Imp).CheckedListBoxColonnes.SetItemChecked(i, False) : Next
                                                                  CType(d, OptionTableur_Imp).ButtonOK.PerformClick()
                                                              End Sub))
                    ' The response is queued before the click so that it is ready when the column
                    ' dialog opens.
                    f.ToolStripButton1.PerformClick()

                    ' Format uses the current culture's decimal separator, so the expected values
                    ' match the grid in any locale.
                    Dim v15 = Format(15, "0.00"), v13 = Format(13.3333, "0.00"), v12 = Format(12, "0.00"), v10 = Format(10, "0.00")
                    ' Rows are ranked by time. The last cell is the rank within the category, and
                    ' the unknown bib 99 leaves it blank.
                    Assert.Equal({"1|7|Dupont|PDupont|00:40:00.00|C|E|SEH|" & v15 & "|1",
                                  "2|99|||00:45:00.00||||" & v13 & "|",
                                  "3|3|Martin|PMartin|00:50:00.00|C|E|SEH|" & v12 & "|2",
                                  "4|5|Durand|PDurand|01:00:00.00|C|E|V1|" & v10 & "|1"},
                                 f.DataGridView2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Take(10).Select(Function(c) c.Value & ""))))
                    ' Single() fails unless exactly one export file exists.
                    Dim fichier = Directory.GetFiles(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Excel")).Single()
                    Assert.Equal({"Rang|Nom|Catégorie|Vitesse", "1|Dupont|SEH|" & v15, "2|||" & v13, "3|Martin|SEH|" & v12, "4|Durand|V1|" & v10},
                                 File.ReadAllLines(fichier).Select(Function(l) l.Replace(vbTab, "|")))
                End Sub)
    End Sub

End Class
