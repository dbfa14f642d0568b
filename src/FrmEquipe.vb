''' <summary>
''' Lets the user edit the teams table (Equipes) in a grid bound through EquipesBindingSource, and
''' writes changes to the database with EquipesTableAdapter. MODIF_TABLE and the save button's
''' Enabled state are switched on together when an edit begins or a row is added. They are switched
''' off together after a successful write. Changes are written by the save button, by a confirmed
''' delete, or by answering Yes when closing with pending changes. Each successful write sets
''' GestionParticipants.RECHARGER_EQUIPES so the teams get reloaded there.
''' </summary>
Public Class FrmEquipe


    ''' <summary>
    ''' Pending-changes flag: it is read only when the form closes, to decide whether to ask about
    ''' saving.
    ''' </summary>
    Public MODIF_TABLE As Boolean


  
    Private Sub CategorieBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategorieBindingNavigatorSaveItem.Click
        Try
            EquipeDataGridView.EndEdit() ' Validate does nothing under Mono
            Me.Validate()
            Me.EquipesBindingSource.EndEdit()
            ' Update sends every pending insert, change and delete in the Equipes table. If it
            ' throws, for example on an empty or duplicate name, the flag and button stay on so
            ' the user can correct the value and save again.
            Me.EquipesTableAdapter.Update(Me.DataCSportDataSet1.Equipes)
            CategorieBindingNavigatorSaveItem.Enabled = False
            GestionParticipants.RECHARGER_EQUIPES = True
            MODIF_TABLE = False
        Catch
            MsgBox("Valeur vide ou déja existante dans la liste")
        End Try
    End Sub

    Private Sub Categorie_FormClosing(eventSender As Object, eventArgs As FormClosingEventArgs) Handles Me.FormClosing
        ' Local copy that the failed-save branch sets to True, so the form stays open with the
        ' edits intact. It is written back at the end.
        Dim Cancel As Boolean = eventArgs.Cancel

        'si modification de la table, demande enregistrement
        If MODIF_TABLE Then
            Dim invite As String = String.Format("Voulez vous enregistrer les modifications", "")
            If MessageBox.Show(invite, "Confirmation",
                             MessageBoxButtons.YesNo, MessageBoxIcon.Question) =
                            DialogResult.Yes Then
                Try
                    Me.Validate()
                    Me.EquipesBindingSource.EndEdit()
                    Me.EquipesTableAdapter.Update(Me.DataCSportDataSet1.Equipes)
                    CategorieBindingNavigatorSaveItem.Enabled = False
                    GestionParticipants.RECHARGER_EQUIPES = True
                Catch
                    MsgBox("Valeur vide ou déja existante dans la liste")
                    Cancel = True
                End Try
            End If
        End If

        'suppression des valeurs vides
        Me.EquipesTableAdapter.DeleteEquipeNull()

        eventArgs.Cancel = Cancel
    End Sub

    Private Sub Categorie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.EquipesTableAdapter.Fill(Me.DataCSportDataSet1.Equipes)
        ' The connection string is assigned here, so the FillByEquipeNotNull call below reads
        ' through FrmChrono.CNXSTRING, not the adapter's connection used by the Fill call above.
        Me.EquipesTableAdapter.Connection.ConnectionString = FrmChrono.CNXSTRING
        Me.EquipesTableAdapter.FillByEquipeNotNull(Me.DataCSportDataSet1.Equipes)
        Me.EquipesTableAdapter.Dispose()
        ' Loading raises no grid edit, so the form opens with nothing pending.
        MODIF_TABLE = False
    End Sub


    ''' <summary>
    ''' Returns the smaller value, and a when they are equal: min(3, 2) gives 2, and min(2, 2) gives
    ''' a.
    ''' </summary>
    Private Function min(ByVal a As Single, ByVal b As Single) As Single
        If b < a Then
            Return b
        Else
            Return a
        End If

    End Function

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Try
            EquipeDataGridView.EndEdit() ' ends the edit a click on the name opened, before the row goes
            Dim invite As String
            ' Appending "" turns a Nothing cell into an empty string before Trim. With no current
            ' row, CurrentRow is Nothing and the resulting NullReferenceException is caught below.
            Dim texte As String = Trim(EquipeDataGridView.CurrentRow.Cells(0).Value & "")

            ''enleve espaces après début
            texte = Trim$(texte)
            invite = String.Format("Désirez-vous supprimer l'élément {0} ?", texte)
            If MessageBox.Show(invite, "Confirmation",
                             MessageBoxButtons.OKCancel, MessageBoxIcon.Question) =
                            DialogResult.OK Then
                ' RemoveCurrent only marks the row deleted in the dataset. The Update below sends
                ' that delete at once, together with any other pending edits.
                Me.EquipesBindingSource.RemoveCurrent()
                Me.Validate()
                Me.EquipesBindingSource.EndEdit()
                Me.EquipesTableAdapter.Update(Me.DataCSportDataSet1.Equipes)
                CategorieBindingNavigatorSaveItem.Enabled = False
                ' The flag is cleared because the Update above wrote every pending change, not
                ' just the delete.
                MODIF_TABLE = False

                GestionParticipants.RECHARGER_EQUIPES = True
            End If
        Catch ex As NullReferenceException ' no current row: nothing to delete
        Catch ex As Exception
            MsgBox(ex.Message) ' the row stays in the database and its deletion stays pending
        End Try
    End Sub

    Private Sub BindingNavigatorSeparator2_Click(sender As Object, e As EventArgs) Handles BindingNavigatorSeparator2.Click

    End Sub

    Private Sub CategorieDataGridView_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles EquipeDataGridView.CellBeginEdit
        CategorieBindingNavigatorSaveItem.Enabled = True
        ' Set as soon as a cell enters edit mode, even if the value is then left unchanged.
        MODIF_TABLE = True
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        CategorieBindingNavigatorSaveItem.Enabled = True
        MODIF_TABLE = True
    End Sub

    Private Sub CategorieDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles EquipeDataGridView.DataError
        ' Handling this event shows only the exception text for a rejected cell value, instead of
        ' the grid's default error dialog.
        MsgBox(e.Exception.Message)

    End Sub

    ''' <summary>
    ''' Strips leading and trailing spaces from the first column after an edit, so " Lions " is
    ''' stored as "Lions". A value with no surrounding spaces is not reassigned.
    ''' </summary>
    Private Sub CategorieDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles EquipeDataGridView.CellEndEdit
        'enleve espaces après début  & enleve espaces avant fin
        If EquipeDataGridView.CurrentRow.Cells(0).Value & "" <> Trim(EquipeDataGridView.CurrentRow.Cells(0).Value & "") Then EquipeDataGridView.CurrentRow.Cells(0).Value = Trim(EquipeDataGridView.CurrentRow.Cells(0).Value)
    End Sub

    Private Sub EquipeDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles EquipeDataGridView.CellContentClick

    End Sub
End Class
