''' <summary>
''' Copies either one participant or all participants of the current race into another race picked
''' in the combo box. On load it fills the Sequence table using FrmChrono's connection string and
''' sets its label from GestionParticipants.EXPORTUNITAIRE. The OK handler reads that flag again to
''' choose between the single-participant copy and the whole-list copy, passing the dossard checkbox
''' state as the first argument.
''' </summary>
Public Class ExportParticipant

    Private Sub ExportParticipant_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill, so the adapter reads the database
        ' FrmChrono is using.
        SequenceTableAdapter.Connection.ConnectionString = FrmChrono.CNXSTRING
        Me.SequenceTableAdapter.Fill(Me.DataCSportDataSet2.Sequence)


        If GestionParticipants.EXPORTUNITAIRE = True Then
            Me.Label2.Text = "Copier le participant " + GestionParticipants.TextBox2.Text + " " + GestionParticipants.TextBox1.Text
         
      
        Else
            Me.Label2.Text = "Copier les participants de la course " + FrmChrono.NOM_COURSE_COURANTE
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cible As String = Me.CollectionComboBox.Text
        Dim prenom As String
        Dim nom As String
        Dim doss As String

        ' An empty target means nothing was chosen; the form stays open.
        If cible = "" Then
            Return
        End If


        ' Copying a race onto itself is refused.
        If cible = FrmChrono.NOM_COURSE_COURANTE Then
            MsgBox("La course cible doit être différente de la course courante")
            Return
        End If

        If GestionParticipants.EXPORTUNITAIRE = True Then
            ' TextBox1 holds the name, TextBox2 the first name and TextBox4 the bib, matching the
            ' order shown in the label.
            nom = GestionParticipants.TextBox1.Text
            prenom = GestionParticipants.TextBox2.Text
            doss = GestionParticipants.TextBox4.Text


            ' Both branches differ only in the first argument, which is the checkbox state.
            If CheckBoxDossard.Checked = True Then

                GestionParticipants.CopierParticipant(True, doss, nom, prenom, FrmChrono.NOM_COURSE_COURANTE, cible)
            Else
                GestionParticipants.CopierParticipant(False, doss, nom, prenom, FrmChrono.NOM_COURSE_COURANTE, cible)
            End If
        Else
            If CheckBoxDossard.Checked = True Then


                GestionParticipants.CopierListeDesParticiapantsDeLaCourse(True, FrmChrono.NOM_COURSE_COURANTE, cible)
            Else
                GestionParticipants.CopierListeDesParticiapantsDeLaCourse(False, FrmChrono.NOM_COURSE_COURANTE, cible)
            End If
        End If

        ' The form closes only after a copy call has run.
        Me.Close()
    End Sub
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        Help.ShowHelp(Me, "Aide-Chrono-Sport.chm", HelpNavigator.Topic, "html/GestionParticipants.htm")

    End Sub
End Class
