''' <summary>
''' Edits a Categories table shown in a grid that is bound through CategoriesBindingSource to
''' DataCSportDataSet1, filling it through FrmChrono.CNXSTRING with the rows whose category is not
''' null. MODIF_TABLE records unsaved edits: adding a row or starting a cell edit sets it, and
''' loading, saving and deleting clear it. Each successful CategoriesTableAdapter.Update sets
''' GestionParticipants.RECHARGER_CATEGORIES. When the form closes with pending edits, the user is
''' asked whether to save, and a failed save keeps the form open.
''' </summary>
Public Class FrmCategorie

    ''' <summary>
    ''' Public, so code outside the form can read or set it; the closing prompt depends on this flag
    ''' alone.
    ''' </summary>
    Public MODIF_TABLE As Boolean

    Private Sub CategorieBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CategorieBindingNavigatorSaveItem.Click
        Try
            CategorieDataGridView.EndEdit() ' Validate does nothing under Mono
            Me.Validate()
            ' EndEdit commits the row being edited into the DataTable, so Update below sees it;
            ' without it that row would not be written.
            Me.CategoriesBindingSource.EndEdit()
            Me.CategoriesTableAdapter.Update(Me.DataCSportDataSet1.Categories)
            CategorieBindingNavigatorSaveItem.Enabled = False
            GestionParticipants.RECHARGER_CATEGORIES = True
            Me.MODIF_TABLE = False
        Catch
            MsgBox("Valeur vide ou déja existante dans la liste")
        End Try

    End Sub

    Private Sub Categorie_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed  ' SANS EFFET
    End Sub

    Private Sub Categorie_FormClosing(eventSender As System.Object, eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Starts from the incoming value and becomes True only when the save fails, so answering
        ' No or saving successfully lets the close go ahead.
        Dim Cancel As Boolean = eventArgs.Cancel


        If Me.MODIF_TABLE Then
            Dim message As String
            message = String.Format("Voulez vous enregistrer les modifications", "")
            Dim caption As String = "Confirmation"
            Dim buttons As MessageBoxButtons = MessageBoxButtons.YesNo
            Dim result As DialogResult
            result = MessageBox.Show(message, caption, buttons, MessageBoxIcon.Question)
            If result = Windows.Forms.DialogResult.Yes Then
                Try
                    Me.Validate()
                    Me.CategoriesBindingSource.EndEdit()
                    Me.CategoriesTableAdapter.Update(Me.DataCSportDataSet1.Categories)
                    CategorieBindingNavigatorSaveItem.Enabled = False
                    GestionParticipants.RECHARGER_CATEGORIES = True
                Catch
                    MsgBox("Valeur vide ou déja existante dans la liste")
                    ' Keeps the form open so the user can correct the rejected value.
                    Cancel = True
                End Try
            End If
        End If

        ' Runs on every closing attempt, including one cancelled just above.
        CategoriesTableAdapter.DeleteCategorieNull()

        eventArgs.Cancel = Cancel
    End Sub


    Private Sub Categorie_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Must be set before the fill so the adapter reads the same database FrmChrono uses.
        Me.CategoriesTableAdapter.Connection.ConnectionString = FrmChrono.CNXSTRING
        Me.CategoriesTableAdapter.FillByCategorieNotNull(Me.DataCSportDataSet1.Categories)
        CategoriesTableAdapter.Dispose()


        ' Filling the grid is not counted as a user change.
        MODIF_TABLE = False

    End Sub

    Private Function min(a As Single, b As Single) As Single
        If (b < a) Then Return b
        Return a
    End Function

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        Try
            CategorieDataGridView.EndEdit() ' ends the edit a click on the name opened, before the row goes
            Dim message As String
            Dim CATEGORIE As String

            ' Appending "" turns an empty or DBNull cell into an empty string before Trim, so a
            ' blank row still produces a prompt.
            CATEGORIE = Trim(CategorieDataGridView.CurrentRow.Cells(0).Value & "")
            CATEGORIE = Trim(CATEGORIE)
            message = String.Format("Désirez-vous supprimer l'élément {0} ?", CATEGORIE)
            Dim caption As String = "Confirmation"
            Dim buttons As MessageBoxButtons = MessageBoxButtons.OKCancel
            Dim result As DialogResult
            result = MessageBox.Show(message, caption, buttons, MessageBoxIcon.Question)

            If result = Windows.Forms.DialogResult.OK Then
                ' RemoveCurrent only marks the row; Update then writes the deletion together with
                ' any other pending changes in the table, which is why MODIF_TABLE is cleared
                ' afterwards.
                Me.CategoriesBindingSource.RemoveCurrent()
                Me.Validate()
                Me.CategoriesBindingSource.EndEdit()
                Me.CategoriesTableAdapter.Update(Me.DataCSportDataSet1.Categories)
                CategorieBindingNavigatorSaveItem.Enabled = False
                Me.MODIF_TABLE = False
                GestionParticipants.RECHARGER_CATEGORIES = True
            End If
        Catch ex As NullReferenceException ' no current row: nothing to delete
        Catch ex As Exception
            MsgBox(ex.Message) ' the row stays in the database and its deletion stays pending
        End Try
    End Sub

    Private Sub BindingNavigatorSeparator2_Click(sender As Object, e As EventArgs) Handles BindingNavigatorSeparator2.Click

    End Sub

    Private Sub CategorieDataGridView_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles CategorieDataGridView.CellBeginEdit
        CategorieBindingNavigatorSaveItem.Enabled = True
        Me.MODIF_TABLE = True
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        CategorieBindingNavigatorSaveItem.Enabled = True
        Me.MODIF_TABLE = True
    End Sub

    Private Sub CategorieDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles CategorieDataGridView.DataError
        ' Shows the grid's conversion or constraint error as a message box.
        MsgBox(e.Exception.Message)
    End Sub

    Private Sub CategorieDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles CategorieDataGridView.CellEndEdit
        ' Writes back only when trimming changes the text, for example " U12 " becomes "U12",
        ' while "U12" is left untouched.
        If CategorieDataGridView.CurrentRow.Cells(0).Value & "" <> Trim(CategorieDataGridView.CurrentRow.Cells(0).Value & "") Then
            CategorieDataGridView.CurrentRow.Cells(0).Value = Trim(CStr(CategorieDataGridView.CurrentRow.Cells(0).Value))
        End If
    End Sub

    Private Sub CategorieDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles CategorieDataGridView.CellContentClick

    End Sub

End Class
