''' <summary>
''' Lets the user edit a list of clubs in a grid bound, through ClubsBindingSource, to the Clubs
''' table of a dataset that ClubsTableAdapter fills and writes back. MODIF_TABLE tracks unsaved
''' work: starting a cell edit or adding a row sets it, and loading, saving or a confirmed delete
''' clears it. The save button, the delete button and closing with pending changes all write through
''' the same sequence: Validate, then EndEdit, then Update. A write that gets through Update sets
''' GestionParticipants.RECHARGER_CLUBS. Each close attempt also runs DeleteClubNull, whatever the
''' user answered.
''' </summary>
Public Class FrmClub
    ''' <summary>
    ''' The closing handler reads this to decide whether to offer to save before the form goes.
    ''' </summary>
    Public MODIF_TABLE As Boolean

    Private Sub CategorieBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategorieBindingNavigatorSaveItem.Click
        Try
            ClubDataGridView.EndEdit() ' Validate does nothing under Mono
            Me.Validate()
            ' EndEdit commits the pending row into the dataset so that Update sends it; without it
            ' the last edit would not be written.
            Me.ClubsBindingSource.EndEdit()
            Me.ClubsTableAdapter.Update(Me.DataCSportDataSet1.Clubs)
            Me.CategorieBindingNavigatorSaveItem.Enabled = False
            ' This is reached only when Update did not throw, so the flag is raised only after a
            ' successful write.
            GestionParticipants.RECHARGER_CLUBS = True
            MODIF_TABLE = False
        Catch
            ' On any failure MODIF_TABLE stays True and the save button stays enabled, so the user
            ' can correct the row and retry.
            MsgBox("Valeur vide ou déja existante dans la liste")
        End Try
    End Sub

    Private Sub Categorie_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub
    Private Sub Categorie_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' This starts from the incoming value and becomes True only if the save fails.
        Dim cancel As Boolean = eventArgs.Cancel
        If MODIF_TABLE = True Then
            Dim message As String
            ' The format string has no placeholder, so the text is used as it stands.
            message = String.Format("Voulez vous enregistrer les modifications", "")
            Dim reponse As DialogResult
            reponse = MessageBox.Show(message, "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If reponse = Windows.Forms.DialogResult.Yes Then
                Try
                    Me.Validate()
                    Me.ClubsBindingSource.EndEdit()
                    Me.ClubsTableAdapter.Update(Me.DataCSportDataSet1.Clubs)
                    Me.CategorieBindingNavigatorSaveItem.Enabled = False
                    GestionParticipants.RECHARGER_CLUBS = True
                Catch
                    MsgBox("Valeur vide ou déja existante dans la liste")
                    ' A failed save keeps the form open so the invalid row can be corrected.
                    cancel = True
                End Try
            End If
        End If
        ' This also runs when the user answers No or the close is cancelled.
        Me.ClubsTableAdapter.DeleteClubNull()
        eventArgs.Cancel = cancel
    End Sub

    Private Sub Categorie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first Fill uses the adapter's own connection. The table is then refilled with
        ' FillByClubNotNull over FrmChrono.CNXSTRING, and that second query decides the rows
        ' shown.
        Me.ClubsTableAdapter.Fill(Me.DataCSportDataSet1.Clubs)
        Me.ClubsTableAdapter.Connection.ConnectionString = FrmChrono.CNXSTRING
        Me.ClubsTableAdapter.FillByClubNotNull(Me.DataCSportDataSet1.Clubs)
        Me.ClubsTableAdapter.Dispose()
        MODIF_TABLE = False
    End Sub

    ''' <summary>
    ''' On equal values a is returned.
    ''' </summary>
    Private Function min(ByVal a As Single, ByVal b As Single) As Single
        If b < a Then
            min = b
        Else
            min = a
        End If
    End Function

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' With no current row nothing happens; a failed Update is reported.
        Try
            ClubDataGridView.EndEdit() ' ends the edit a click on the name opened, before the row goes
            ' The empty-string concatenation turns a Nothing cell into text before Trim.
            Dim CLUB As String = Trim(ClubDataGridView.CurrentRow.Cells(0).Value & "")
            CLUB = Trim(CLUB)
            Dim message As String
            message = String.Format("Désirez-vous supprimer l'élément {0} ?", CLUB)
            Dim reponse As DialogResult
            reponse = MessageBox.Show(message, "Confirmation", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
            If reponse = Windows.Forms.DialogResult.OK Then
                ' RemoveCurrent marks the row deleted in the dataset, and the Update below sends
                ' the delete.
                Me.ClubsBindingSource.RemoveCurrent()
                Me.Validate()
                Me.ClubsBindingSource.EndEdit()
                Me.ClubsTableAdapter.Update(Me.DataCSportDataSet1.Clubs)
                Me.CategorieBindingNavigatorSaveItem.Enabled = False
                MODIF_TABLE = False
                GestionParticipants.RECHARGER_CLUBS = True
            End If
        Catch ex As NullReferenceException
        Catch ex As Exception
            MsgBox(ex.Message) ' the row stays in the database and its deletion stays pending
        End Try
       
    End Sub

    Private Sub BindingNavigatorSeparator2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorSeparator2.Click

    End Sub

    Private Sub CategorieDataGridView_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles ClubDataGridView.CellBeginEdit
        ' The form counts as modified as soon as an edit starts, even if the value ends up
        ' unchanged.
        CategorieBindingNavigatorSaveItem.Enabled = True
        MODIF_TABLE = True
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        CategorieBindingNavigatorSaveItem.Enabled = True
        MODIF_TABLE = True
    End Sub

    ''' <summary>
    ''' The error is only shown; e.Cancel is left as it is.
    ''' </summary>
    Private Sub CategorieDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ClubDataGridView.DataError
        MsgBox(e.Exception.Message)
    End Sub

    Private Sub CategorieDataGridView_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ClubDataGridView.CellEndEdit
        ' The value is written back only when trimming changes it; for example " Lyon " becomes
        ' "Lyon", while "Lyon" is left untouched.
        If ClubDataGridView.CurrentRow.Cells(0).Value & "" <> Trim(ClubDataGridView.CurrentRow.Cells(0).Value & "") Then ClubDataGridView.CurrentRow.Cells(0).Value = Trim(ClubDataGridView.CurrentRow.Cells(0).Value)
    End Sub

    Private Sub ClubDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ClubDataGridView.CellContentClick

    End Sub
End Class
