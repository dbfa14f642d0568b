''' <summary>
''' Lists the races stored in the Sequence table and lets the user open, edit, rename or delete one,
''' manage its participants, or start a new race. The list is filled by this form's own table
''' adapter, using FrmChrono's connection string, while every write goes through FrmChrono's
''' Sequence, Personnes and Resultats adapters, after which the list is refilled. Shared state lives
''' on FrmChrono: NOM_COURSE_COURANTE is the loaded race, also saved with SaveSetting under
''' "frte"/"ListItem"/"NCC", and TEMPSREEL_ENCOURS with ETAT_COURSE_COURANTE decide whether a
''' running race must be stopped first. Edit boxes are unlocked only by ButtonModifier, and editing
''' an unlocked box enables ButtonAppliquerChangement.
''' </summary>
Public Class Courses
    ''' <summary>
    ''' True while the form is at its expanded height; Button1_Click flips it together with the
    ''' height, so each multiply by 1.89 is matched by one divide.
    ''' </summary>
    Public FENETREALLONGEE As Boolean = False

    Private Sub Courses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set before Fill so that the list reads the same database that
        ' FrmChrono writes to.
        Me.SequenceTableAdapter.Connection.ConnectionString = FrmChrono.CNXSTRING
        Me.SequenceTableAdapter.Fill(Me.DataCSportDataSetSequence.Sequence)

        ' Setting a ListBox's Text selects the item with that text, so the loaded race starts
        ' highlighted when it is in the list.
        ListBox1.Text = FrmChrono.NOM_COURSE_COURANTE
        TextBoxNomEpreuve.Text = ListBox1.Text

        ' An empty list disables every action that needs a selected race; ListBox1_TextChanged
        ' applies the same rule later.
        If ListBox1.Items.Count = 0 Then
            ButtonOuvrir.Enabled = False
            ButtonModifier.Enabled = False
            Button1.Enabled = False
            ButtonSupprimer.Enabled = False
        Else
            ButtonOuvrir.Enabled = True
            ButtonModifier.Enabled = True
            Button1.Enabled = True
            ButtonSupprimer.Enabled = True
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSupprimer.Click
        Dim nomepreuve As String = ListBox1.Text
        Dim reponsemsgbox As String

        ' The race loaded in FrmChrono cannot be deleted; another race has to be opened first.
        If nomepreuve = FrmChrono.NOM_COURSE_COURANTE Then
            MsgBox("Impossible de supprimer course actuellement chargée")
            Exit Sub
        End If

        ' The default button is No (Button2), so pressing Enter does not delete.
        reponsemsgbox = MessageBox.Show("Attention vous êtes sur le point d'effacer la course '" & "'" & nomepreuve & "'" & "', ainsi que tous les participants de cette course." & vbCrLf & vbCrLf & vbCrLf & "Etes-vous certain de vouloir continuer ?", "Confirmation de suppression", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2, 0, False)

        If reponsemsgbox = vbYes Then
            Try

                ' The race's rows are removed in turn: the Sequence entry, its participants, then
                ' its Resultats rows stored under the race name and under the name plus "-param".
                ' An exception stops the remaining calls and is only shown in a message.
                FrmChrono.SequenceTableAdapter.DeleteEpreuve(nomepreuve)
                FrmChrono.SequenceTableAdapter.Dispose()

                FrmChrono.PersonnesTableAdapter.DeleteEpreuve(nomepreuve)
                FrmChrono.PersonnesTableAdapter.Dispose()

                FrmChrono.ResultatsTableAdapter.DeleteChronoEpreuve(nomepreuve)
                FrmChrono.ResultatsTableAdapter.Dispose()

                FrmChrono.ResultatsTableAdapter.DeleteChronoEpreuve(nomepreuve & "-param")
                FrmChrono.ResultatsTableAdapter.Dispose()

                ' Refilling the dataset takes the deleted race out of ListBox1.
                Me.SequenceTableAdapter.Fill(Me.DataCSportDataSetSequence.Sequence)

                MsgBox("Course " & nomepreuve & " supprimée avec succès !")

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAppliquerChangement.Click
        Dim ancienNomEpreuve As String = ListBox1.Text
        Dim nouveauNomEpreuve As String = Trim(TextBoxNomEpreuve.Text)

        If nouveauNomEpreuve = "" Then
            MsgBox("Nom de course non valide")
            Exit Sub
        End If

        ' EpreuveExiste returns a count, so any value above 0 means the new name is already used.
        Dim nomepreuvexistante As Boolean? = FrmChrono.SequenceTableAdapter.EpreuveExiste(nouveauNomEpreuve) > 0

        ' Keeping the same name is not a clash; this lets the other fields of a race be edited
        ' without renaming it.
        If nouveauNomEpreuve = ancienNomEpreuve Then
            nomepreuvexistante = False
        End If

        If nomepreuvexistante Then
            MsgBox("La course " & nouveauNomEpreuve & " existe déjà !")
            Exit Sub
        End If

        ' Spaces are removed and the time is brought to the form HH:MM:SS or HHHMM:SS. Example:
        ' "9h30" becomes "9H30", gains ":00" to give "9H30:00", then gains a leading zero to give
        ' "09H30:00", which passes. "09:30" becomes "09:30:00". "930" matches no pattern and is
        ' rejected. An empty time skips the check and is saved empty.
        Dim nheure As String = TextBoxHeure.Text.Replace(" ", "")

        'Vérifier le format de l'heure:
        If nheure <> "" Then
            nheure = UCase(nheure)

            If nheure Like "[0-9][0-9][hH:][0-9][0-9]" Or nheure Like "[0-9][hH:][0-9][0-9]" Then
                nheure = nheure + ":00"
            End If

            If nheure Like "[0-9][hH:][0-9][0-9]:[0-9][0-9]" Then 'Si heure au format 9h30:00
                nheure = "0" + nheure
            End If

            If Not nheure Like "[0-9][0-9][hH:][0-9][0-9]:[0-9][0-9]" Then
                MsgBox("L'heure doit être au format 09H30:00")
                TextBoxHeure.Focus()
                Exit Sub
            End If
        End If

        ' The normalised time is written back to the box, because nheure2 reads the stored value
        ' from the box.
        TextBoxHeure.Text = nheure

        Dim ndate As String = TextBoxDate.Text
        Dim nlieu As String = TextBoxLieu.Text
        Dim nheure2 As String = TextBoxHeure.Text
        Dim ndistance As String = TextBoxDistance.Text
        Dim ndesc As String = TextBoxDesc.Text

        Try
            ' The last argument is the old name, which identifies the row; the other values
            ' replace its fields.
            FrmChrono.SequenceTableAdapter.UpdateEpreuve(nouveauNomEpreuve, ndate, nheure2, ndistance, nlieu, ndesc, ancienNomEpreuve)
            FrmChrono.SequenceTableAdapter.Dispose()

            ' A rename is carried over to the participants and to both Resultats name forms, plain
            ' and "-param", so the rows stay linked to the race by name.
            If Not nouveauNomEpreuve = ancienNomEpreuve Then
                FrmChrono.PersonnesTableAdapter.RenommerCourse(nouveauNomEpreuve, ancienNomEpreuve)
                FrmChrono.PersonnesTableAdapter.Dispose()

                FrmChrono.ResultatsTableAdapter.UpdateEpreuve(nouveauNomEpreuve, ancienNomEpreuve)
                FrmChrono.ResultatsTableAdapter.Dispose()

                FrmChrono.ResultatsTableAdapter.UpdateEpreuve(nouveauNomEpreuve & "-param", ancienNomEpreuve & "-param")
                FrmChrono.ResultatsTableAdapter.Dispose()

                'Sauvegarder index de la course
                'Si modif du nom de la course,
                'on sauvegarde l'index, on charge les données, 
                'puis on remet l'index de la course et on sélectionne la course
                Dim indexcourse As String = ListBox1.SelectedIndex

                Me.SequenceTableAdapter.Fill(Me.DataCSportDataSetSequence.Sequence)
                TextBoxNomEpreuve.Text = ListBox1.Text

                ListBox1.SelectedIndex = indexcourse
            End If

            ' When the renamed race is the loaded one, FrmChrono's name, the saved setting and the
            ' title label follow it, so the loaded race still matches its rows.
            If Not nouveauNomEpreuve = ancienNomEpreuve And ancienNomEpreuve = FrmChrono.NOM_COURSE_COURANTE Then '(modif de la course courante)
                FrmChrono.NOM_COURSE_COURANTE = nouveauNomEpreuve
                SaveSetting("frte", "ListItem", "NCC", FrmChrono.NOM_COURSE_COURANTE)
                FrmChrono.LabelNomCourse.Text = FrmChrono.NOM_COURSE_COURANTE
            End If

            ' After a successful update the fields are locked again; the window keeps its current
            ' height, and FENETREALLONGEE keeps its value.
            TextBoxNomEpreuve.Enabled = False
            TextBoxDate.Enabled = False
            TextBoxLieu.Enabled = False
            TextBoxHeure.Enabled = False
            TextBoxDistance.Enabled = False
            TextBoxDesc.Enabled = False
            ButtonAppliquerChangement.Enabled = False


            MsgBox("Course mise à jour avec succès !")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonModifier.Click
        If Not FENETREALLONGEE Then
            ' Height is an integer, so the value is rounded after scaling. Example: 300 * 1.89
            ' gives 567, and 567 / 1.89 gives back 300.
            Me.Height *= 1.89
            FENETREALLONGEE = True
            TextBoxNomEpreuve.Enabled = True
            TextBoxDate.Enabled = True
            TextBoxLieu.Enabled = True
            TextBoxHeure.Enabled = True
            TextBoxDistance.Enabled = True
            TextBoxDesc.Enabled = True

            ' When the expanded form runs past the bottom of the primary screen's working area, it
            ' moves up to sit just under FrmChrono's menu strip.
            If Me.Top + Me.Height > Screen.PrimaryScreen.WorkingArea.Height Then
                Me.Top = FrmChrono.Top + FrmChrono.MenuStrip1.Height
            End If
        Else
            Me.Height /= 1.89

            FENETREALLONGEE = False
            TextBoxNomEpreuve.Enabled = False
            TextBoxDate.Enabled = False
            TextBoxLieu.Enabled = False
            TextBoxHeure.Enabled = False
            TextBoxDistance.Enabled = False
            TextBoxDesc.Enabled = False
        End If
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick

        ' A double-click opens the selected race, with the same confirmation step as ButtonOuvrir
        ' when a live race is running.
        If ListBox1.Items.Count > 0 Then
            If FrmChrono.TEMPSREEL_ENCOURS = "YES" And FrmChrono.ETAT_COURSE_COURANTE = "En cours" Then
                Dim msg As String = "Voulez-vous arrêter la course en cours ?" + vbCrLf + "(la course actuellement en cours' passera automatiquement à l'état 'Finie')"
                If MsgBox(msg, vbQuestion + vbYesNo, "Chrono-Sport") = vbNo Then
                    Exit Sub
                End If
            End If

            OuvrirCourse()
        End If
    End Sub

    Private Sub ListBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.Enter

    End Sub

    ''' <summary>
    ''' A new selection shows its name and locks the edit fields, so a half-made edit is not applied
    ''' to a different race.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        TextBoxNomEpreuve.Text = ListBox1.Text
        TextBoxNomEpreuve.Enabled = False
        TextBoxDate.Enabled = False
        TextBoxLieu.Enabled = False
        TextBoxHeure.Enabled = False
        TextBoxDistance.Enabled = False
        TextBoxDesc.Enabled = False
        ButtonAppliquerChangement.Enabled = False

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOuvrir.Click
        If FrmChrono.TEMPSREEL_ENCOURS = "YES" And FrmChrono.ETAT_COURSE_COURANTE = "En cours" Then
            Dim msg As String = "Voulez-vous arrêter la course en cours ?" + vbCrLf + "(la course actuellement en cours' passera automatiquement à l'état 'Finie')"
            If MsgBox(msg, vbQuestion + vbYesNo, "Chrono-Sport") = vbNo Then
                Exit Sub
            End If
        End If

        OuvrirCourse()

    End Sub

    ''' <summary>
    ''' Reopening the race that is already loaded only closes the form. Otherwise a running race is
    ''' marked "Finie", FrmChrono's timing table is saved while NOM_COURSE_COURANTE still holds the
    ''' old name, the buttons, timer and status bar are reset, and only then is the new race checked
    ''' and loaded. Callers ask the user for confirmation first; this method changes the state
    ''' without asking.
    ''' </summary>
    Public Sub OuvrirCourse()

        Dim nomepreuvelist As String = ListBox1.Text
        If FrmChrono.NOM_COURSE_COURANTE = nomepreuvelist Then
            Me.Close()
            Exit Sub
        End If

        If FrmChrono.TEMPSREEL_ENCOURS = "YES" And FrmChrono.ETAT_COURSE_COURANTE = "En cours" Then
            FrmChrono.ETAT_COURSE_COURANTE = "Finie"
        End If

        FrmChrono.EnregistrerTableauChronoEnBase_new()

        FrmChrono.ReinitialiserBoutonsEtTimer()
        FrmChrono.formatChronoDansBarreDEtat()

        Dim nomepreuveexistante As Boolean? = FrmChrono.SequenceTableAdapter.EpreuveExiste(nomepreuvelist) > 0

        If nomepreuveexistante Then
            FrmChrono.NOM_COURSE_COURANTE = nomepreuvelist
            SaveSetting("frte", "ListItem", "NCC", FrmChrono.NOM_COURSE_COURANTE)
            FrmChrono.LabelNomCourse.Text = FrmChrono.NOM_COURSE_COURANTE

            FrmChrono.OuvrirTableauChronoEnBase()

            Me.Close()
        Else
            MsgBox("Course introuvable")
        End If

    End Sub

    Private Sub TextBoxNomEpreuve_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxNomEpreuve.TextChanged
        If TextBoxNomEpreuve.Enabled Then ButtonAppliquerChangement.Enabled = True
    End Sub

    Private Sub ButtonNouvelleCourse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNouvelleCourse.Click

        If FrmChrono.TEMPSREEL_ENCOURS = "YES" And FrmChrono.ETAT_COURSE_COURANTE = "En cours" Then
            Dim msg As String = "Voulez-vous arrêter la course en cours ?" + vbCrLf + "(la course actuellement en cours' passera automatiquement à l'état 'Finie')"
            If MsgBox(msg, vbQuestion + vbYesNo, "Chrono-Sport") = vbNo Then
                Exit Sub
            End If
        End If

        ' This form closes before CreerNouvelleCourse opens as a modal dialog.
        Me.Close()

        CreerNouvelleCourse.ShowDialog()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub TextBoxHeure_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxHeure.TextChanged
        If TextBoxHeure.Enabled Then ButtonAppliquerChangement.Enabled = True
    End Sub

    Private Sub TextBoxLieu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxLieu.TextChanged
        If TextBoxLieu.Enabled Then ButtonAppliquerChangement.Enabled = True
    End Sub

    Private Sub TextBoxDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDate.TextChanged
        If TextBoxDate.Enabled Then ButtonAppliquerChangement.Enabled = True
    End Sub


    ''' <summary>
    ''' Control characters such as backspace (codes below 32), digits (48 to 57), comma (44) and
    ''' period (46) are accepted; any other key is rejected and a message is shown.
    ''' </summary>
    Private Sub TextBoxDistance_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxDistance.KeyPress

        If Asc(e.KeyChar) < 32 Then
            e.Handled = False
        ElseIf (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Or Asc(e.KeyChar) = 44 Or Asc(e.KeyChar) = 46 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Seuls les caractères numériques sont acceptés dans ce champ.", MsgBoxStyle.Information, "Chrono Sport")
        End If

        ' A comma is turned into a period, so the stored distance always uses "." as its
        ' separator.
        If (Asc(e.KeyChar) = 44) = True Then e.KeyChar = "."
        ' A separator is refused when the box is empty or already holds a "." after its first
        ' character. Example: "12" followed by "," gives "12.", while "12.5" followed by "." is
        ' refused.
        If ((Asc(e.KeyChar) = 44 Or Asc(e.KeyChar) = 46) And ((CType(sender, TextBox).Text.IndexOf(".") > 0) Or CType(sender, TextBox).Text = "")) Then e.Handled = True
    End Sub

    Private Sub TextBoxDistance_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxDistance.TextChanged
        If TextBoxDistance.Enabled Then ButtonAppliquerChangement.Enabled = True
    End Sub

    Private Sub TextBoxDesc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDesc.TextChanged
        If TextBoxDesc.Enabled Then ButtonAppliquerChangement.Enabled = True
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click 'GESTION DES PARTICIPANTS

        Dim nomepreuve As String = ListBox1.Text

        ' The selected race has to exist in Sequence before it is made current, which keeps the
        ' participants dialog from opening on a missing race.
        Dim nomepreuveexistante As Boolean? = FrmChrono.SequenceTableAdapter.EpreuveExiste(nomepreuve) > 0

        If nomepreuveexistante Then
            ' The selected race becomes the current one (name, setting, label and times, the old
            ' race's times saved first) before the participants dialog opens.
            FrmChrono.EnregistrerTableauChronoEnBase_new()
            FrmChrono.NOM_COURSE_COURANTE = nomepreuve
            SaveSetting("frte", "ListItem", "NCC", FrmChrono.NOM_COURSE_COURANTE)
            FrmChrono.LabelNomCourse.Text = FrmChrono.NOM_COURSE_COURANTE
            FrmChrono.OuvrirTableauChronoEnBase()
            GestionParticipants.ShowDialog()
        Else
            MsgBox("Course introuvable")
        End If

    End Sub

    Private Sub Courses_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

    End Sub

    ''' <summary>
    ''' This repeats the button rule from Courses_Load each time the list text changes, for example
    ''' after a Fill leaves the list empty.
    ''' </summary>
    Private Sub ListBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.TextChanged
        If ListBox1.Items.Count = 0 Then
            ButtonOuvrir.Enabled = False
            ButtonModifier.Enabled = False
            Button1.Enabled = False
            ButtonSupprimer.Enabled = False
        Else
            ButtonOuvrir.Enabled = True
            ButtonModifier.Enabled = True
            Button1.Enabled = True
            ButtonSupprimer.Enabled = True
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        ' Opens the topic page for this screen from the CHM help file, found by a relative path.
        Help.ShowHelp(Me, "Aide-Chrono-Sport.chm", HelpNavigator.Topic, "html/GestionCoursesExistantes.htm")
    End Sub
End Class
