Public Class CreerNouvelleCourse
    ''' <summary>
    ''' Checks the name, closes out the current race, creates the new one and makes it the current
    ''' race.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim nomcourse As String
        Dim heure As String
        'Vérification que les champs obligatoires sont bien renseignés (détermination du code d'identification saisi)
        'Contrôle sur : le nom de la course
        nomcourse = Trim(TextBoxNomCourse.Text)
        ' The name is checked and stored after trimming, so a name of spaces only is refused.
        If nomcourse = "" Then
            MsgBox("Le nom de course est obligatoire")
        Else
            'Le contrôle sur l'unicité du nom de la course doit être réalisé (il faut vérifier
            'que ce nom n'existe pas déjà dans la table des courses.
            'Appel de la routine qui retourne un nombre supérieur à 0 si le nom de la course existe déjà.
            If FrmChrono.SequenceTableAdapter.EpreuveExiste(nomcourse) > 0 Then
                'elle existe déjà, on n'en crée pas une deuxième avec le même nom.
                MsgBox("Le nom de  course " & nomcourse & " existe déjà !")
            Else
                'Créer un nouvelle course (dont on sera automatiquement responsable).
                'Le code de la course sera initialisé à 0 par défaut.
                'Attention : cela implique avant d'insérer la nouvelle course de tjs sauvegarder 
                'la course courante, sinon elle sera perdue.

                'Si une course est en cours, ce qui est nécessairement le cas, il faut d'abord
                'sauvegarder son état et son résultat avant de la changer.
                'A noter que cela ne remet a priori pas le chrono à 0.
                If (FrmChrono.TEMPSREEL_ENCOURS = "YES" And FrmChrono.ETAT_COURSE_COURANTE = "En cours") Then
                    'si le chrono se déroule en temps réel, il faut alors spécifier que la
                    'course est finie.
                    FrmChrono.ETAT_COURSE_COURANTE = "Finie"
                End If
                ' The current race is always saved before the new one is inserted, and after its
                ' state was switched to "Finie" when it was running in real time, so the save
                ' records it as finished.
                FrmChrono.EnregistrerTableauChronoEnBase_new()

                'Réinitialise les boutons de la course courante et du timer avant d'en ouvrir une autre.
                FrmChrono.ReinitialiserBoutonsEtTimer()

                'Formatte la barre d'état avec le chronomètre pour la nouvelle course.
                FrmChrono.formatChronoDansBarreDEtat()

                'Formatte la date, l'heure, minutes, secondes.
                If Trim(TextBoxHeures.Text) <> "" Then
                    ' Minutes and seconds get "00" only when an hour was given. With 14, 30 and
                    ' empty seconds, the stored time takes the form 14h30:00.
                    If Trim(TextBoxMinutes.Text) = "" Then
                        TextBoxMinutes.Text = "00"
                    End If
                    If Trim(TextBoxSecondes.Text) = "" Then
                        TextBoxSecondes.Text = "00"
                    End If
                    TextBoxHeures.Text = FrmChrono.CompleteZerosAGauche(TextBoxHeures.Text, 2)
                    TextBoxMinutes.Text = FrmChrono.CompleteZerosAGauche(TextBoxMinutes.Text, 2)
                    TextBoxSecondes.Text = FrmChrono.CompleteZerosAGauche(TextBoxSecondes.Text, 2)

                    heure = TextBoxHeures.Text + "h" + TextBoxMinutes.Text + ":" + TextBoxSecondes.Text
                Else
                    ' Without hours, the time is left empty even if minutes or seconds were typed.
                    heure = ""
                End If

                Try
                    ' Close does not end this handler. Everything below still runs and still reads
                    ' this form's text boxes.
                    Me.Close()

                    'Créer un nouvelle course (dont on sera automatiquement responsable).
                    'Le code de la course sera initialisé à 0 par défaut.
                    'Attention : cela implique avant d'insérer la nouvelle course de tjs sauvegarder 
                    'la course courante, sinon elle sera perdue.
                    FrmChrono.SequenceTableAdapter.CreerNewCollection(0, nomcourse,
                                        TextBoxDateCourse.Text, heure,
                                        TextBoxDistanceCourse.Text, TextBoxLieuCourse.Text,
                                        TextBoxCommentaire.Text)

                    'Met à jour maintenant le nom de la couse courante manipulée
                    FrmChrono.NOM_COURSE_COURANTE = nomcourse

                    'La mémorise en registre Windows
                    SaveSetting("frte", "ListItem", "NCC", nomcourse)

                    'Actualise l'affichage du libellé de la courrse courante dans l'écran.
                    FrmChrono.LabelNomCourse.Text = FrmChrono.NOM_COURSE_COURANTE

                    'Efface le tableau et autres champs.
                    FrmChrono.DataGridView1.Rows.Clear()
                    ' The integer 0 is turned into the text "0".
                    FrmChrono.ToolStripNbArrivees.Text = 0

                    'Réinitialise la course comme pas commencée.
                    FrmChrono.ETAT_COURSE_COURANTE = "Pas commencée"
                    FrmChrono.ToolStripStatusLabel5.Text = FrmChrono.ETAT_COURSE_COURANTE

                    ' The _ENCOURS values are copied from FORMATCHRONO, TYPEAFFICHAGE and
                    ' TEMPSREEL, so the new race starts with those settings.
                    FrmChrono.FORMATCHRONO_ENCOURS = FrmChrono.FORMATCHRONO
                    FrmChrono.TYPEAFFICHAGE_ENCOURS = FrmChrono.TYPEAFFICHAGE
                    FrmChrono.TEMPSREEL_ENCOURS = FrmChrono.TEMPSREEL
                    Dim reponse As String

                    'Demander si l'utilisateur veut saisir directement les participants à la course.
                    reponse = CStr(MessageBox.Show("Course " & UCase(nomcourse) & " créée avec succès !" & vbCrLf & vbCrLf &
                                                   "Souhaitez-vous maintenant saisir les participants de cette course ?",
                                                   "Accéder à l'écran de gestion des coureurs",
                                                   MessageBoxButtons.YesNo,
                                                   MessageBoxIcon.Question,
                                                   MessageBoxDefaultButton.Button1,
                                                   0,
                                                   False))

                    ' The answer holds the numeric text of the DialogResult, "6" for Yes, which
                    ' compares equal to vbYes.
                    If reponse = vbYes Then
                        GestionParticipants.ShowDialog()
                    End If

                Catch ex As Exception
                    ' Any failure from here on, including the insert, only shows its message. By
                    ' then the previous race is already saved and the timer already reset.
                    MsgBox(ex.Message)
                    Exit Sub
                End Try

            End If

        End If
    End Sub

    ''' <summary>
    ''' Empties every field each time the form loads.
    ''' </summary>
    Private Sub CreerNouvelleCourse_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.TextBoxNomCourse.Text = ""
        Me.TextBoxDateCourse.Text = ""
        Me.TextBoxHeures.Text = ""
        Me.TextBoxMinutes.Text = ""
        Me.TextBoxSecondes.Text = ""
        Me.TextBoxDistanceCourse.Text = ""
        Me.TextBoxLieuCourse.Text = ""
        Me.TextBoxCommentaire.Text = ""

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    Private Sub TxtBoxDateAcq_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDateCourse.TextChanged

        ' Text made only of spaces is blanked. The second TextChanged this causes finds "" and
        ' changes nothing.
        If Trim(TextBoxDateCourse.Text) = "" Then
            TextBoxDateCourse.Text = ""
        End If

    End Sub

    Private Sub DateTimePicker1_Enter(sender As Object, e As EventArgs) Handles DateTimePicker1.Enter

        ' Only text that parses as a date is copied into the picker. Otherwise the picker keeps
        ' its value.
        If IsDate(TextBoxDateCourse.Text) Then
            DateTimePicker1.Value = TextBoxDateCourse.Text
        Else
        End If
    End Sub

    ''' <summary>
    ''' The picker uses the Short format, so the date text follows the system short date pattern.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

        'La date prise sur l'afficheur est formatée et passée dans le même champ
        TextBoxDateCourse.Text = DateTimePicker1.Text

    End Sub

    Private Sub TextBoxMinutes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxMinutes.KeyPress

        ' Codes below 32 (backspace and the like) pass. Of printable keys only digits, codes 48 to
        ' 57, are kept.
        If Asc(e.KeyChar) < 32 Then
            'touches indépendantes du clavier
            e.Handled = False

        Else
            ' autres touches affichables du clavier
            If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBoxMinutes_TextChanged(sender As Object, e As EventArgs) Handles TextBoxMinutes.TextChanged
        ' 60 or more clears the box. Two digits move the focus to the seconds.
        If Val(TextBoxMinutes.Text) > 59 Then
            TextBoxMinutes.Text = ""
        Else
            If TextBoxMinutes.Text.Length = 2 Then
                TextBoxSecondes.Focus()
            End If
        End If
    End Sub

    Private Sub TextBoxHeures_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxHeures.KeyPress
        If Asc(e.KeyChar) < 32 Then
            'touches indépendantes du clavier
            e.Handled = False

        Else
            ' autres touches affichables du clavier
            If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBoxHeures_TextChanged(sender As Object, e As EventArgs) Handles TextBoxHeures.TextChanged
        ' Values up to 23 are kept and 24 or more clears the box. Two digits move the focus to the
        ' minutes.
        If Val(TextBoxHeures.Text) > 23 Then
            TextBoxHeures.Text = ""
        Else
            If TextBoxHeures.Text.Length = 2 Then
                TextBoxMinutes.Focus()
            End If
        End If
    End Sub

    Private Sub TextBoxSeconde_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxSecondes.KeyPress
        If Asc(e.KeyChar) < 32 Then
            'touches indépendantes du clavier
            e.Handled = False

        Else
            ' autres touches affichables du clavier
            If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBoxSeconde_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSecondes.TextChanged
        ' Seconds have no next field, so there is no focus move.
        If Val(TextBoxSecondes.Text) > 59 Then
            TextBoxSecondes.Text = ""
        Else
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Help.ShowHelp(Me, "Aide-Chrono-Sport.chm", HelpNavigator.Topic, "html/NouvelleCourse.htm")
    End Sub

    Private Sub TextBoxDistanceCourse_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxDistanceCourse.KeyPress

        'Seuls les caractères numériques sont acceptés, ainsi que la virgule (44) ou le point décimal.
        ' Liste des touches indépendantes de la table ASCII 

        If Asc(e.KeyChar) < 32 Then
            'touches indépendantes du clavier
            e.Handled = False

        Else
            ' autres touches affichables du clavier

            If (((Asc(e.KeyChar) > 47) And (Asc(e.KeyChar) < 58)) Or Asc(e.KeyChar) = 44 Or Asc(e.KeyChar) = 46) Then
                e.Handled = False

            Else
                e.Handled = True
                ' Shown for every refused printable key, the comma and point aside.
                MsgBox("Seuls les caractères numériques sont acceptés dans ce champ.",
                       MsgBoxStyle.Information, "Chrono Sport")
            End If
        End If

        ' A comma is turned into a point first, so both keys count as the same decimal separator
        ' below.
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = "."
        End If

        ' Refuse une virgule ou un point si le nombre est vide
        ' OU si un point décimal existe déjà 
        If (Asc(e.KeyChar) = 44 Or Asc(e.KeyChar) = 46) And
           ((CType(sender, TextBox).Text.IndexOf(".") > 0) Or (CType(sender, TextBox).Text = "")) Then
            ' A separator is refused in an empty box or when a point already follows the first
            ' character.
            e.Handled = True
        End If

    End Sub

    Private Sub TextBoxDistanceCourse_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDistanceCourse.TextChanged

    End Sub
End Class
