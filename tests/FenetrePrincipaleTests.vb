' Fenêtre principale (FrmChrono) : classement, export/import .tab, conversion des heures, recalage,
' saisie différée ; par les gestionnaires du programme.
Public Class FenetrePrincipaleTests

    ' La fenêtre principale montrée comme au démarrage, avec les temps donnés (places 0001...).
    Private Shared Function Fenetre(ParamArray chronos() As String) As FrmChrono
        ' Each time becomes a row: its place padded to four digits, the time, and a bib equal to
        ' the place number, so three times give 0001/1, 0002/2, 0003/3.
        Dim f = Banc.Formes.FrmChrono
        If Not f.Visible Then f.Show()
        f.DataGridView1.Rows.Clear()
        For i = 0 To chronos.Length - 1
            f.DataGridView1.Rows.Add(f.CompleteZerosAGauche((i + 1).ToString, 4), chronos(i), (i + 1).ToString)
        Next
        ' The pause lets the window settle after its first display before the test acts on it.
        Banc.Attendre(300)
        Return f
    End Function

    ' Options par défaut (temps réel, chronomètre, HH:MM:SS.cc) rendues aux tests suivants.
    Private Shared Sub Remettre(f As FrmChrono)
        f.FORMATCHRONO = "HHMMSScc" : f.TYPEAFFICHAGE = "chrono" : f.TEMPSREEL = "YES"
        ' EndEdit comes first so a cell still being edited does not hold on to a row while the
        ' grid is cleared; BoutonsVisibles then shows the buttons for the restored options.
        f.DataGridView1.EndEdit() : f.DataGridView1.Rows.Clear() : f.ToolStripMenuItem2.PerformClick() : f.BoutonsVisibles()
    End Sub

    Private Shared Function Colonne(f As FrmChrono, nom As String) As String
        ' An empty cell yields an empty string, so the joined column shows two spaces in a row, as
        ' in "1  2 3".
        Return String.Join(" ", f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(nom).Value)))
    End Function

    ' Réponse à un dialogue de fichier (celui de Mono) : le nom saisi, puis Enregistrer / Ouvrir.
    Private Shared Function Fichier(nom As String) As Action(Of Form)
        Return Sub(w)
                   ' Only the dialog's direct controls are searched here, since the Mono dialog
                   ' holds its name box at that level.
                   w.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = nom
                   w.AcceptButton.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub InsererPuisSupprimerRenumerotentLesPlaces()
        Banc.UI(Sub()
                    Dim f = Fenetre("00:01:00.00", "00:02:00.00", "00:03:00.00")
                    f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells("Dossard")
                    Banc.Reponses.Enqueue(DialogResult.Yes)
                    ' Inserting at row 1 adds a row with no bib: places become 0001 to 0004 and
                    ' bibs read 1, empty, 2, 3.
                    f.InsérerPlaceToolStripMenuItem.PerformClick()
                    f.DataGridView1.EndEdit()
                    Assert.Equal("0001 0002 0003 0004", Colonne(f, "Classement"))
                    Assert.Equal("1  2 3", Colonne(f, "Dossard"))
                    f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells("Dossard")
                    Banc.Reponses.Enqueue(DialogResult.Yes)
                    ' Deleting row 0 removes bib 1 and leaves the empty row first; places are
                    ' renumbered 0001 to 0003.
                    f.SupprimerPlaceToolStripMenuItem.PerformClick()
                    Assert.Equal("0001 0002 0003", Colonne(f, "Classement"))
                    Assert.Equal(" 2 3", Colonne(f, "Dossard"))
                End Sub)
    End Sub

    <Fact>
    Public Sub ExportPuisImportTabRendTableauEtOptions()
        Banc.UI(Sub()
                    Dim f = Fenetre("10:04:30", "10:05:12")
                    Dim chemin = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".tab")
                    ' Options are set away from their defaults so the import below can be seen to
                    ' bring them back.
                    f.FORMATCHRONO_ENCOURS = "HHMMSS" : f.TYPEAFFICHAGE_ENCOURS = "montre" : f.TEMPSREEL_ENCOURS = "NO" : f.ETAT_COURSE_COURANTE = "Finie"
                    ' Writing under /proc fails, and the error message must name the path.
                    Banc.Reponses.Enqueue(Fichier("/proc/tableau.tab")) ' écriture impossible : l'erreur est dite
                    f.ToolStripMenuItem4.PerformClick()
                    Assert.Contains(Banc.Vues, Function(v) v.Contains("/proc/tableau.tab"))
                    Banc.Reponses.Enqueue(Fichier(chemin))
                    f.ToolStripMenuItem4.PerformClick()
                    Banc.Reponses.Enqueue(DialogResult.Yes)
                    ' The Yes confirms emptying the table; the options are then set back to
                    ' defaults, so rows and options checked next can only come from the file.
                    f.ToolStripMenuItem2.PerformClick()
                    f.FORMATCHRONO_ENCOURS = "HHMMSScc" : f.TYPEAFFICHAGE_ENCOURS = "chrono" : f.TEMPSREEL_ENCOURS = "YES"
                    Assert.Equal(0, f.DataGridView1.RowCount)
                    Banc.Reponses.Enqueue(Fichier(chemin))
                    f.ToolStripMenuItem3.PerformClick()
                    Assert.Equal("10:04:30 10:05:12", Colonne(f, "Chrono"))
                    Assert.Equal("1 2", Colonne(f, "Dossard"))
                    Assert.Equal({"HHMMSS", "montre", "NO", "Finie"}, {f.FORMATCHRONO_ENCOURS, f.TYPEAFFICHAGE_ENCOURS, f.TEMPSREEL_ENCOURS, f.ETAT_COURSE_COURANTE})
                    Remettre(f)
                End Sub)
    End Sub

    <Fact>
    Public Sub HeuresDArriveeConvertiesEnChronos()
        Banc.UI(Sub()
                    ' Arrival clock times 10:05:12 and 10:04:30 with a start at 10:01:00 give
                    ' 00:04:12 and 00:03:30.
                    Dim f = Fenetre("10:05:12", "10:04:30")
                    f.FORMATCHRONO_ENCOURS = "HHMMSS" : f.TYPEAFFICHAGE_ENCOURS = "montre" : f.ETAT_COURSE_COURANTE = "Finie"
                    ' Saving first creates the course's sequence row, in which the start time is
                    ' stored as "10h01:00".
                    f.EnregistrerLaCourseToolStripMenuItem.PerformClick()
                    Banc.Reponses.Enqueue(CType(Sub(w)
                                                    Dim c = DirectCast(w, ConvertHeuresEnChrono)
                                                    c.TextBoxHeures.Text = "10" : c.TextBoxMinutes.Text = "01" : c.TextBoxSecondes.Text = "00"
                                                    c.Button1.PerformClick()
                                                End Sub, Action(Of Form)))
                    f.ConvertirLesHeuresDarrivéeEnTempsToolStripMenuItem.PerformClick()
                    Assert.Equal("00:04:12 00:03:30", Colonne(f, "Chrono"))
                    Assert.Equal("10h01:00", f.LireDonneesTableSequence(f.NOM_COURSE_COURANTE, "Heure"))
                    ' Une ligne dont le temps n'a jamais été saisi est signalée ; en MM:SS, rien ne se convertit et aucun temps n'est perdu.
                    f.DataGridView1.Rows.Add("0003")
                    ' A row with no time makes the conversion return False with a message, before
                    ' any time is changed.
                    Assert.False(f.ConvertirHeureEnChrono("10:01:00"))
                    Assert.Contains(Banc.Vues, Function(v) v.Contains("ne sont pas renseignés"))
                    f.DataGridView1.Rows.RemoveAt(2) : f.FORMATCHRONO_ENCOURS = "MMSS"
                    ' In MM:SS format the call returns True but leaves both times as they were.
                    Assert.True(f.ConvertirHeureEnChrono("00:01:00"))
                    Assert.Equal("00:04:12 00:03:30", Colonne(f, "Chrono"))
                    Remettre(f)
                End Sub)
    End Sub

    <Fact>
    Public Sub RecalageDecaleTempsEtDepart()
        Banc.UI(Sub()
                    Dim f = Fenetre()
                    ' Default options are set and applied to the buttons before Start, so the
                    ' recalibration below runs on the HH:MM:SS.cc display.
                    f.FORMATCHRONO = "HHMMSScc" : f.TYPEAFFICHAGE = "chrono" : f.TEMPSREEL = "YES"
                    f.BoutonsVisibles()
                    f.ButtonStart.PerformClick()
                    f.DataGridView1.Rows.Add("0001", "00:00:10.50", "7")
                    Banc.Reponses.Enqueue(CType(Sub(w)
                                                    Dim r = DirectCast(w, recalerChrono)
                                                    r.TextHH.Text = "00" : r.TextMM.Text = "01" : r.TextSS.Text = "00"
                                                    r.Button1.PerformClick()
                                                End Sub, Action(Of Form)))
                    ' Recalibrating to one minute adds 00:01:00 to every recorded time:
                    ' 00:00:10.50 becomes 00:01:10.50, and the running counter jumps to just past
                    ' one minute.
                    f.RecalerLeChronomètreToolStripMenuItem.PerformClick()
                    ' The short wait lets the counter label redraw before it is read.
                    Banc.Attendre(100)
                    Assert.Equal("00:01:10.50", Colonne(f, "Chrono"))
                    Assert.StartsWith("00:01:0", f.LabelCompteur.Text)
                    ' Une ligne sans temps : le recalage est refusé, sans rien changer.
                    f.DataGridView1.Rows.Add("0002")
                    ' A row with no time makes the recalibration return False, with a message.
                    Assert.False(f.RecalageChrono("00", "02", "00"))
                    Assert.Contains(Banc.Vues, Function(v) v.Contains("ne sont pas renseignés"))
                    ' Stop asks two questions; the Yes and the No answer them in that order.
                    Banc.Reponses.Enqueue(DialogResult.Yes) : Banc.Reponses.Enqueue(DialogResult.No)
                    f.ButtonStop.PerformClick()
                    ' Au format MM:SS, les temps sont décalés eux aussi.
                    f.FORMATCHRONO = "MMSS" : f.DataGridView1.Rows.Clear()
                    f.ButtonStart.PerformClick()
                    f.DataGridView1.Rows.Add("0001", "00:10", "7")
                    ' In MM:SS format the one-minute offset turns 00:10 into 01:10.
                    Assert.True(f.RecalageChrono("00", "01", "00"))
                    Assert.Equal("01:10", Colonne(f, "Chrono"))
                    Banc.Reponses.Enqueue(DialogResult.Yes) : Banc.Reponses.Enqueue(DialogResult.No)
                    f.ButtonStop.PerformClick()
                    Remettre(f)
                End Sub)
    End Sub

    <Fact>
    Public Sub SaisieDiffereeChiffresDonnentUnTemps()
        Banc.UI(Sub()
                    Dim f = Fenetre("00:00:01")
                    Banc.Reponses.Enqueue(DialogResult.Yes)
                    ' The Yes confirms emptying the table, so the added record below is its only
                    ' row.
                    f.ToolStripMenuItem2.PerformClick()
                    Banc.Reponses.Enqueue(CType(Sub(w)
                                                    Dim o = DirectCast(w, OptionChrono)
                                                    ' Button9 validates deferred entry with the
                                                    ' HH:MM:SS.cc format.
                                                    o.CheckBoxDifféré.Checked = True : o.RadioButtonHHMMSScc.Checked = True
                                                    o.Button9.PerformClick()
                                                End Sub, Action(Of Form)))
                    f.ToolStripButton3.PerformClick()
                    f.ButtonAddRecord.PerformClick()
                    Dim tb = DirectCast(f.DataGridView1.EditingControl, TextBox)
                    ' OnKeyPress is protected, so it is reached by reflection; when no handler
                    ' marks the key as handled, the character is inserted as typing would.
                    Dim frappe = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    ' The first eight digits fill HH MM SS cc as 00:16:03.00; the ninth is refused
                    ' and moves the current cell to the bib.
                    For Each c In "001603009"
                        Dim e As New KeyPressEventArgs(c)
                        frappe.Invoke(tb, {e})
                        If Not e.Handled Then tb.SelectedText = c
                        Application.DoEvents()
                    Next
                    ' Le chiffre de trop est refusé et mène au dossard, où une touche commence l'édition (sous Mono,
                    ' la grille reçoit aussi ce KeyPress) sans ajouter de ligne.
                    Assert.Equal({"00:16:03.00", "Dossard"}, {CStr(f.DataGridView1(1, 0).Value), f.DataGridView1.CurrentCell.OwningColumn.Name})
                    f.DataGridView1.BeginEdit(True)
                    ' A key sent to the grid while the bib cell is edited must not add a row, so
                    ' the count stays at 1.
                    frappe.Invoke(f.DataGridView1, {New KeyPressEventArgs("9"c)})
                    Assert.Equal(1, f.DataGridView1.RowCount)
                    Remettre(f)
                End Sub)
    End Sub

End Class
