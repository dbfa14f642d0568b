''' <summary>
''' Search form that narrows the participant list shown by GestionParticipants to one criterion
''' within the current race, FrmChrono.NOM_COURSE_COURANTE. On load it points four table adapters at
''' FrmChrono.CNXSTRING and fills the name, team, club and category combo boxes. Focusing an input
''' checks its radio button, and each radio button's CheckedChanged handler enables or disables its
''' own input to match. Button1 records the chosen field and value in
''' GestionParticipants.CHAMPS_FILTRE and VALEUR_FILTRE and refills that form's Personnes table
''' through its adapter. It then reports the grid's row count in lbresult and sets
''' GestionParticipants.LabelAfficherTout from the race total.
''' </summary>
Public Class Rechercher


    ''' <summary>
    ''' Each criterion has its own If block, tested in the same order on every click, and every
    ''' checked radio button runs its fill. After the blocks, the count is taken from
    ''' GestionParticipants.DataGridView1, not from this form. A failed fill only shows a message
    ''' and still falls through to the count, so the label then reports the grid's current rows. The
    ''' bib block is the exception: it exits early.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Cursor.Current is not set back in this method; WinForms restores the normal cursor once
        ' the UI thread handles messages again.
        Cursor.Current = Cursors.WaitCursor
        Dim nom As String
        Dim prenom As String
        Dim sexe As String
        Dim dossard As String
        Dim club As String
        Dim equipe As String
        Dim categorie As String
        Dim numlicence As String

        If RadioButtonNom.Checked Then
            nom = ComboNom.Text
            ' The filter field and value are stored before the fill runs, so they hold the new
            ' criterion even when the fill throws.
            GestionParticipants.CHAMPS_FILTRE = "Nom"
            GestionParticipants.VALEUR_FILTRE = nom
            Try
                ' The name filter is paired with the current race name, so matches from other
                ' races are not loaded into GestionParticipants' Personnes table.
                GestionParticipants.PersonnesTableAdapter1.FillByNom(GestionParticipants.DataCSportDataSet1.Personnes, nom, FrmChrono.NOM_COURSE_COURANTE)
                GestionParticipants.PersonnesTableAdapter1.Dispose()
            Catch ex As Exception
                ' The digit prefix marks which block failed. "4" is shared by club and team, and
                ' "2" by first name, category, licence number and sex.
                MsgBox("1" + ex.Message)
            End Try
        End If

        If RadioButtonPrenom.Checked = True Then
            prenom = TextBoxPrenom.Text
            GestionParticipants.CHAMPS_FILTRE = "Prenom"
            GestionParticipants.VALEUR_FILTRE = prenom
            Try
                GestionParticipants.PersonnesTableAdapter1.FillByPrenom(GestionParticipants.DataCSportDataSet1.Personnes, prenom, FrmChrono.NOM_COURSE_COURANTE)
                GestionParticipants.PersonnesTableAdapter1.Dispose()
            Catch ex As Exception
                MessageBox.Show("2" + ex.Message)
            End Try
        End If


        If RadioButtonDossard.Checked = True Then
            dossard = TextBoxDossard.Text
            GestionParticipants.CHAMPS_FILTRE = "Dossard"
            GestionParticipants.VALEUR_FILTRE = dossard
            Try
                ' CInt throws on empty or non-numeric bib text, such as "" or "12a". The Catch
                ' below reports this with the "3" prefix; no fill happens and no count is shown.
                GestionParticipants.PersonnesTableAdapter1.FillByDossard(GestionParticipants.DataCSportDataSet1.Personnes, CInt(dossard), FrmChrono.NOM_COURSE_COURANTE)
                GestionParticipants.PersonnesTableAdapter1.Dispose()
            Catch ex As Exception
                MessageBox.Show("3" + ex.Message)
                ' The label is cleared and the method ends, so the row count and LabelAfficherTout
                ' keep their earlier state after a bad bib entry.
                lbresult.Text = "" : Exit Sub
            End Try
        End If
        If RadioButtonClub.Checked = True Then
            club = ComboClub.Text
            GestionParticipants.CHAMPS_FILTRE = "Club"
            GestionParticipants.VALEUR_FILTRE = club
            Try
                GestionParticipants.PersonnesTableAdapter1.FillByClub(GestionParticipants.DataCSportDataSet1.Personnes, club, FrmChrono.NOM_COURSE_COURANTE)
                GestionParticipants.PersonnesTableAdapter1.Dispose()
            Catch ex As Exception
                MessageBox.Show("4" + ex.Message)
            End Try

        End If
        If RadioButtonEquipe.Checked = True Then
            equipe = ComboBoxEquipe.Text
            GestionParticipants.CHAMPS_FILTRE = "Equipe"
            GestionParticipants.VALEUR_FILTRE = equipe
            Try
                GestionParticipants.PersonnesTableAdapter1.FillByEquipe(GestionParticipants.DataCSportDataSet1.Personnes, equipe, FrmChrono.NOM_COURSE_COURANTE)
                GestionParticipants.PersonnesTableAdapter1.Dispose()
            Catch ex As Exception
                MessageBox.Show("4" + ex.Message)
            End Try
        End If


        If RadioButtonCategorie.Checked = True Then
            categorie = ComboCategorie.Text
            GestionParticipants.CHAMPS_FILTRE = "Categorie"
            GestionParticipants.VALEUR_FILTRE = categorie
            Try
                GestionParticipants.PersonnesTableAdapter1.FillByCategorie(GestionParticipants.DataCSportDataSet1.Personnes, categorie, FrmChrono.NOM_COURSE_COURANTE)
                GestionParticipants.PersonnesTableAdapter1.Dispose()
            Catch ex As Exception
                MessageBox.Show("2" + ex.Message)
            End Try
        End If


        If RadioButtonNumLicence.Checked = True Then
            numlicence = TextBoxNumLicence.Text
            GestionParticipants.CHAMPS_FILTRE = "Numlicence"
            GestionParticipants.VALEUR_FILTRE = numlicence
            Try
                GestionParticipants.PersonnesTableAdapter1.FillByNumeroLicence(GestionParticipants.DataCSportDataSet1.Personnes, numlicence, FrmChrono.NOM_COURSE_COURANTE)
                GestionParticipants.PersonnesTableAdapter1.Dispose()
            Catch ex As Exception
                MessageBox.Show("2" + ex.Message)
            End Try
        End If

        If RadioButtonSexe.Checked = True Then
            sexe = ComboSexe.Text

            GestionParticipants.CHAMPS_FILTRE = "Sexe"
            GestionParticipants.VALEUR_FILTRE = sexe
            Try
                GestionParticipants.PersonnesTableAdapter1.FillBySexe(GestionParticipants.DataCSportDataSet1.Personnes, sexe, FrmChrono.NOM_COURSE_COURANTE)
                GestionParticipants.PersonnesTableAdapter1.Dispose()
            Catch ex As Exception
                MessageBox.Show("2" + ex.Message)
            End Try
        End If

        If RadioButtonAll.Checked = True Then

            ' "Afficher tout" with an empty value marks the unfiltered view. FillByCOLLECTYPE
            ' takes only the race name.
            GestionParticipants.CHAMPS_FILTRE = "Afficher tout"
            GestionParticipants.VALEUR_FILTRE = ""
            Try
                GestionParticipants.PersonnesTableAdapter1.FillByCOLLECTYPE(GestionParticipants.DataCSportDataSet1.Personnes, FrmChrono.NOM_COURSE_COURANTE)
                GestionParticipants.PersonnesTableAdapter1.Dispose()
            Catch ex As Exception
                MessageBox.Show("7" + ex.Message)
            End Try
        End If


        ' Worked example: 0 rows gives the "Aucune" message. 1 gives " 1 fiche trouvée", and 3
        ' gives " 3 fiches trouvées". Str adds a leading space for non-negative numbers.
        Dim nbligneresult As Integer = GestionParticipants.DataGridView1.RowCount
        If nbligneresult = 0 Then
            lbresult.Text = "Aucune fiche ne correspond à ce critère"
        Else
            If nbligneresult = 1 Then
                lbresult.Text = Str(nbligneresult) + " fiche trouvée"
            Else : lbresult.Text = Str(nbligneresult) + " fiches trouvées"
            End If
        End If
        Dim nbcountlignes As Integer
        ' The total for the current race, with no criterion, is the reference for deciding whether
        ' the grid is filtered.
        nbcountlignes = GestionParticipants.PersonnesTableAdapter1.CountCollecType(FrmChrono.NOM_COURSE_COURANTE).Value

        ' Worked example: 12 shown out of 80 in the race makes LabelAfficherTout visible. An
        ' "Afficher tout" search that shows all 80 hides it.
        If nbligneresult < nbcountlignes Then
            GestionParticipants.LabelAfficherTout.Visible = True
        Else : GestionParticipants.LabelAfficherTout.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Prepares the pick lists for the combo boxes. GestionParticipants' own adapter, used by
    ''' Button1, is not touched here.
    ''' </summary>
    Private Sub Rechercher_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The connection strings are set before any fill, so all four lookups query the database
        ' named by FrmChrono.CNXSTRING.
        PersonnesTableAdapter.Connection.ConnectionString = FrmChrono.CNXSTRING
        PersonnesTableAdapter1.Connection.ConnectionString = FrmChrono.CNXSTRING
        PersonnesTableAdapter2.Connection.ConnectionString = FrmChrono.CNXSTRING
        PersonnesTableAdapter3.Connection.ConnectionString = FrmChrono.CNXSTRING


        ' Only the name list is limited to the current race. The team, club and category lookups
        ' below pass no race argument.
        Me.PersonnesTableAdapter.Fill_Distinct(Me.DataCSportDataSetNom.Personnes, FrmChrono.NOM_COURSE_COURANTE)
        ' DisplayMember picks which column of the bound Personnes rows each combo box shows.
        ComboNom.DisplayMember = "Nom"

        Me.PersonnesTableAdapter1.Fill_Distinct(Me.DataCSportDataSetEquipe.Personnes)
        ComboBoxEquipe.DisplayMember = "Equipe"

        Me.PersonnesTableAdapter2.Fill_distinct(Me.DataCSportDataSet_Club.Personnes)
        ComboClub.DisplayMember = "Club"

        Me.PersonnesTableAdapter3.Fill_distinct(Me.DataCSportDataSetCategorie.Personnes)
        ComboCategorie.DisplayMember = "Categorie"
        ' Starts with an empty result label until a search runs.
        lbresult.Text = ""

    End Sub

    Private Sub ComboNom_Click(sender As Object, e As EventArgs) Handles ComboNom.Click
        ComboNom.Enabled = True

    End Sub

    ''' <summary>
    ''' Focusing an input checks its radio button. That radio button's CheckedChanged handler then
    ''' enables the input, and Button1 uses this field. The same pattern repeats for every criterion
    ''' below.
    ''' </summary>
    Private Sub ComboNom_GotFocus(sender As Object, e As EventArgs) Handles ComboNom.GotFocus
        RadioButtonNom.Checked = True
    End Sub

    Private Sub ComboNom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboNom.SelectedIndexChanged


    End Sub


    Private Sub TextBoxPrenom_GotFocus(sender As Object, e As EventArgs) Handles TextBoxPrenom.GotFocus
        RadioButtonPrenom.Checked = True
    End Sub

    Private Sub TextBoxPrenom_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPrenom.TextChanged
    End Sub

    Private Sub TextBoxDossard_GotFocus(sender As Object, e As EventArgs) Handles TextBoxDossard.GotFocus
        RadioButtonDossard.Checked = True
    End Sub


    Private Sub TextBoxDossard_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDossard.TextChanged
    End Sub

    Private Sub ComboClub_GotFocus(sender As Object, e As EventArgs) Handles ComboClub.GotFocus
        RadioButtonClub.Checked = True
    End Sub

    Private Sub ComboClub_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboClub.SelectedIndexChanged
    End Sub

    Private Sub ComboBoxEquipe_GotFocus(sender As Object, e As EventArgs) Handles ComboBoxEquipe.GotFocus
        RadioButtonEquipe.Checked = True
    End Sub

    Private Sub ComboBoxEquipe_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEquipe.SelectedIndexChanged
    End Sub

    Private Sub ComboCategorie_GotFocus(sender As Object, e As EventArgs) Handles ComboCategorie.GotFocus
        RadioButtonCategorie.Checked = True
    End Sub

    Private Sub ComboCategorie_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCategorie.SelectedIndexChanged
    End Sub

    Private Sub TextBoxNumLicence_GotFocus(sender As Object, e As EventArgs) Handles TextBoxNumLicence.GotFocus
        RadioButtonNumLicence.Checked = True
    End Sub

    Private Sub TextBoxNumLicence_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNumLicence.TextChanged
    End Sub

    Private Sub ComboSexe_GotFocus(sender As Object, e As EventArgs) Handles ComboSexe.GotFocus
        RadioButtonSexe.Checked = True
    End Sub

    Private Sub ComboSexe_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboSexe.SelectedIndexChanged
    End Sub

    Private Sub lbresult_Click(sender As Object, e As EventArgs) Handles lbresult.Click
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both on the button being checked and on the one being unchecked.
    ''' Copying Checked into Enabled therefore leaves only the selected criterion's input editable.
    ''' RadioButtonAll has no input and no handler here.
    ''' </summary>
    Private Sub RadioButtonNom_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNom.CheckedChanged
        ComboNom.Enabled = RadioButtonNom.Checked
    End Sub

    Private Sub RadioButtonPrenom_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonPrenom.CheckedChanged
        TextBoxPrenom.Enabled = RadioButtonPrenom.Checked
    End Sub

    Private Sub RadioButtonSexe_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonSexe.CheckedChanged
        ComboSexe.Enabled = RadioButtonSexe.Checked
    End Sub

    Private Sub RadioButtonDossard_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonDossard.CheckedChanged
        TextBoxDossard.Enabled = RadioButtonDossard.Checked
    End Sub

    Private Sub RadioButtonClub_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonClub.CheckedChanged
        ComboClub.Enabled = RadioButtonClub.Checked
    End Sub

    Private Sub RadioButtonEquipe_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonEquipe.CheckedChanged
        ComboBoxEquipe.Enabled = RadioButtonEquipe.Checked
    End Sub

    Private Sub RadioButtonCategorie_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCategorie.CheckedChanged
        ComboCategorie.Enabled = RadioButtonCategorie.Checked
    End Sub

    Private Sub RadioButtonNumLicence_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNumLicence.CheckedChanged
        TextBoxNumLicence.Enabled = RadioButtonNumLicence.Checked
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Opens the GestionParticipants topic of the compiled HTML help file, with this form as
        ' parent.
        Help.ShowHelp(Me, "Aide-Chrono-Sport.chm", HelpNavigator.Topic, "html/GestionParticipants.htm")
    End Sub
End Class
