Public Class OptionTableur_Imp

    ''' <summary>
    ''' Le tableau des résultats est reconstruit à chaque ouverture ; toutes ses colonnes sont
    ''' proposées, cochées. Le titre dit où partiront les résultats (TABLEUR_IMP).
    ''' </summary>
    Private Sub OptionTableur_Imp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Résultats : " & FrmChrono.TABLEUR_IMP
        FrmChrono.ConstruireTableauResultats()
        CheckedListBoxColonnes.Items.Clear()
        For i = 0 To FrmChrono.NB_COLONNES_TABLEAU_RESULTATS - 1
            CheckedListBoxColonnes.Items.Add(FrmChrono.COLONNE_TABLEAU_RESULTATS(i), True)
        Next
    End Sub

    ''' <summary>
    ''' Les colonnes cochées passent dans COLONNES_A_EXPORTER, puis les résultats partent vers la
    ''' sortie choisie. Le bouton ferme ensuite la fenêtre (DialogResult OK).
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        For i = 0 To CheckedListBoxColonnes.Items.Count - 1
            FrmChrono.COLONNES_A_EXPORTER(i) = CheckedListBoxColonnes.GetItemChecked(i)
        Next
        FrmChrono.SortirResultats()
    End Sub

End Class
