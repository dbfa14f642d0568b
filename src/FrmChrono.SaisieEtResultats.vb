' Checks, edits and publishes the arrival grid DataGridView1, in which each row holds a place
' ("Classement"), a time ("Chrono") and a bib ("Dossard"). New rows are added at the bottom with
' the next place, and while a cell is edited its keystrokes are filtered to the current time
' format or to a bib. VerificationCoherence runs its checks in a fixed order and stops at the
' first failing one, after selecting the row at fault; it calls CorrespondanceDossardParticipant
' to look each bib up in the Jet database. ConstruireTableauResultats fills DataGridView2 from the
' grid, and SortirResultats then sends the chosen columns of DataGridView2 to a spreadsheet, the
' printer or a print preview. Shared state lives in form and global values such as
' FORMATCHRONO_ENCOURS, NOM_COURSE_COURANTE and NB_COLONNES_TABLEAU_RESULTATS.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.Threading.Thread
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing
Partial Public Class FrmChrono
    ''' <summary>
    ''' Swaps the bib of the current row with the row whose bib the user types in, leaving places
    ''' and times untouched.
    ''' </summary>
    Private Sub PermuterPlacesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PermuterPlacesToolStripMenuItem.Click

        Dim Dsrdinitial, Dsrd, RDcourant, Msg As String
        Dim i As Integer
        Dim trouve As Boolean = False
        Dim NbRows As Integer = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Displayed)

        ' With zero or one displayed row there is nothing to swap with.
        If NbRows <= 1 Then Exit Sub

        ' RDcourant is declared as a String, so the row index is kept as text and converted back
        ' to an Integer each time it indexes Rows.
        RDcourant = DataGridView1.CurrentCell.RowIndex
        ' An empty bib cell holds Nothing, so ToString throws and the catch stores "" as the
        ' current bib.
        Try
            Dsrdinitial = DataGridView1.Rows(RDcourant).Cells("Dossard").Value.ToString
        Catch ex As Exception
            Dsrdinitial = ""
        End Try

        Msg = InputBox("              Entrez le n° de dossard à intervertir avec le dossard " & Dsrdinitial, "Permuter les numéros de dossard")
        ' Val reads digits up to the first non-numeric character, so "34" stays 34, "34b" gives
        ' 34, and text, an empty answer or Cancel give 0, which ends the swap on the next line.
        Msg = Val(Msg)

        If Msg <= 0 Then Exit Sub

        ' The first row whose bib has the same numeric value wins, so "007" in the grid matches an
        ' entry of 7. Rows with no bib count as 0 and never match.
        For i = 0 To DataGridView1.RowCount - 1
            Try
                Dsrd = Val(DataGridView1.Rows(i).Cells("Dossard").Value.ToString)
            Catch ex As Exception
                Dsrd = 0
            End Try

            If Dsrd = Val(Msg) Then
                ' The current row receives the Val-converted text, so a typed "034" is written as
                ' "34". If the match is the current row itself, the second assignment puts the
                ' original bib back and nothing changes.
                DataGridView1.Rows(RDcourant).Cells("Dossard").Value = Msg
                DataGridView1.Rows(i).Cells("Dossard").Value = Dsrdinitial
                trouve = True
                Exit For
            End If
        Next

        ' trouve is only False here when no row matched, because a match always sets it before
        ' leaving the loop.
        If Val(Msg) > 0 And Not trouve = True Then
            MsgBox("Le dossard " & Msg & " n'est pas dans la liste")
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Runs the checks in order: missing bibs, duplicate bibs, time format and missing times,
    ''' missing places, places 1..N, times against places, and bibs unknown to the database. Each
    ''' failing check selects the row at fault, shows a message and returns, so later checks run
    ''' only once the earlier ones pass.
    ''' </summary>
    Private Sub VerificationCoherence()
        Dim Dsrd, DsrdB, ChronoLigne, PlaceLigne, NomCourant, Msg, FormatT As String
        '*******************************************************************************
        'Déclaration des variables.
        '-------------------------------------------------------------------------------
        Dim formatTime As String
        Dim j, k, i As Integer
        ' The ok flags record which checks passed. Only the final success message reads them.
        Dim CoherenceDeBase, ok01, ok02, ok03, ok04, ok05, ok06 As Boolean
        CoherenceDeBase = True
        Dim Cptr01 As Integer = 0
        '-------------------------------------------------------------------------------
        '*******************************************************************************

        '*******************************************************************************
        'Vérifier que toutes les lignes ont un valeur dans le champ "Dossard".
        'Si un numero de dossard est omis alors changer la couleur de fond de la ligne.
        '-------------------------------------------------------------------------------
        Dim NbRows As Integer = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Displayed)
        ' The loop runs from the last row up and first resets each bib cell to its normal or
        ' alternating colours, so red marks left by an earlier run are cleared before new ones are
        ' set.
        If NbRows > 0 Then
            'Mettre toutes les lignes en forme "Normale" et vérifier l'absence de dossard.
            For i = DataGridView1.RowCount - 1 To 0 Step -1
                If i Mod 2 = 1 Then

                    DataGridView1.Rows(i).Cells("Dossard").Style.BackColor = DataGridView1.AlternatingRowsDefaultCellStyle.BackColor
                    DataGridView1.Rows(i).Cells("Dossard").Style.ForeColor = DataGridView1.AlternatingRowsDefaultCellStyle.ForeColor
                Else

                    DataGridView1.Rows(i).Cells("Dossard").Style.BackColor = DataGridView1.RowsDefaultCellStyle.BackColor
                    DataGridView1.Rows(i).Cells("Dossard").Style.ForeColor = DataGridView1.RowsDefaultCellStyle.ForeColor
                End If

                If i = 0 Then
                    DataGridView1.Rows(i).Cells("Dossard").Style.BackColor = DataGridView1.RowsDefaultCellStyle.BackColor
                    DataGridView1.Rows(i).Cells("Dossard").Style.ForeColor = DataGridView1.RowsDefaultCellStyle.ForeColor
                End If
                '*******************************************************************************

                '*******************************************************************************
                'Vérifier que toutes les lignes ont un valeur dans le champ "Dossard".
                ' Les lignes pour lesquelles aucun numéro de dossard n'est renseigné
                '  doivent etre mises en évidence et on doit pouvoir souter à cette ligne.
                'Compter le nombre de lignes sans dossard
                '-------------------------------------------------------------------------------
                Try
                    Dsrd = Trim(DataGridView1.Rows(i).Cells("Dossard").Value.ToString)
                Catch ex As Exception
                    Dsrd = ""
                End Try
                ' A blank or whitespace-only bib is painted dark red and counted. Because the loop
                ' goes upward, the last assignment of CurrentCell leaves the cursor on the topmost
                ' row with a missing bib.
                If Dsrd = "" Then

                    DataGridView1.Rows(i).Selected = True
                    DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells("Chrono")
                    DataGridView1.Rows(i).Cells("Dossard").Style.BackColor = Color.DarkRed
                    DataGridView1.Rows(i).Cells("Dossard").Style.ForeColor = Color.White
                    Cptr01 += 1
                End If
            Next
        End If

        ' Any missing bib stops the check here, and none of the other tests run until every bib is
        ' filled in.
        If Cptr01 > 0 Then
            CoherenceDeBase = False
            MsgBox("Un ou plusieurs numéros de dossard n'ont pas été renseignés." & vbCrLf & " Veuillez renseigner les numéros de dossards manquant svp")
        Else
            '*******************************************************************************

            '*******************************************************************************
            'Vérifier qu'aucune ligne n'est en double sur le champ "Dossard".
            '-------------------------------------------------------------------------------
            Dim TabDP(DataGridView1.RowCount) As String
            '-------------------------------------------------------------------------------
            ok01 = True
            If Cptr01 = 0 Then
                ' Compares every row with each later row, using trimmed text, so "7" and "07"
                ' count as different bibs. TabDP(i) collects the places of every row that repeats
                ' row i's bib, and those rows are painted red.
                For i = 0 To DataGridView1.RowCount - 1
                    TabDP(i) = ""
                    Try
                        Dsrd = Trim(DataGridView1.Rows(i).Cells("Dossard").Value.ToString)
                    Catch ex As Exception
                        Dsrd = ""
                    End Try

                    If Dsrd <> "" Then
                        For j = i + 1 To DataGridView1.RowCount - 1
                            Try
                                DsrdB = Trim(DataGridView1.Rows(j).Cells("Dossard").Value.ToString)
                            Catch ex As Exception
                                DsrdB = ""
                            End Try
                            If DsrdB = Dsrd Then
                                ok01 = False
                                If TabDP(i) = "" Then
                                    ' With bib 12 at places 0003, 0008 and 0015, the pass for the
                                    ' row at 0003 builds "0003, 0008, 0015" here and on the
                                    ' following matches.
                                    TabDP(i) = DataGridView1.Rows(i).Cells("Classement").Value.ToString & ", " & DataGridView1.Rows(j).Cells("Classement").Value.ToString
                                    DataGridView1.Rows(i).Cells("Dossard").Style.BackColor = Color.DarkRed
                                    DataGridView1.Rows(i).Cells("Dossard").Style.ForeColor = Color.White
                                    DataGridView1.Rows(j).Cells("Dossard").Style.BackColor = Color.DarkRed
                                    DataGridView1.Rows(j).Cells("Dossard").Style.ForeColor = Color.White
                                Else
                                    TabDP(i) = TabDP(i) & ", " & DataGridView1.Rows(j).Cells("Classement").Value.ToString
                                    DataGridView1.Rows(j).Cells("Dossard").Style.BackColor = Color.DarkRed
                                    DataGridView1.Rows(j).Cells("Dossard").Style.ForeColor = Color.White
                                End If
                            End If
                        Next j
                        ' Only the first repeated bib found, counting from the top, is reported
                        ' before returning. Any other duplicates show up on a later run.
                        If Not TabDP(i) = "" Then
                            DataGridView1.Rows(i).Selected = True
                            DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells("Chrono")
                            MsgBox("Le dossard " & Dsrd & " a été saisi plusieurs fois. Places : " & TabDP(i) & vbCrLf & " Veuillez corriger svp")
                            Exit Sub
                        End If
                    End If
                Next i
            End If
            '*******************************************************************************

            '*******************************************************************************
            'Vérifier qu'aucune cellule du champ "Chrono" est vide
            '*******************************************************************************
            ok02 = True
            Dim TabDossard(DataGridView1.RowCount) As String
            '-------------------------------------------------------------------------------

            For j = 0 To DataGridView1.RowCount - 1
                Try
                    ChronoLigne = DataGridView1.Rows(j).Cells("Chrono").Value.ToString
                Catch ex As Exception
                    ChronoLigne = ""
                End Try

                Try
                    TabDossard(j) = DataGridView1.Rows(j).Cells("Dossard").Value.ToString
                Catch ex As Exception
                    TabDossard(j) = ""
                End Try

                ' verifFormatChrono is only applied to non-empty times. The message shows the
                ' expected mask that matches the format code in FORMATCHRONO_ENCOURS, for example
                ' "HHMMSScc" is shown as HH:MM:SS.cc.
                If verifFormatChrono(ChronoLigne) = False And Not ChronoLigne = "" Then
                    FormatT = FORMATCHRONO_ENCOURS
                    Select Case FormatT
                        Case "HHMMSScc"
                            formatTime = "HH:MM:SS.cc"
                        Case "HHMMSS"
                            formatTime = "HH:MM:SS"
                        Case "MMSS"
                            formatTime = "MM:SS"
                        Case "MMSScc"
                            formatTime = "MM:SS.cc"
                    End Select

                    DataGridView1.Rows(j).Selected = True
                    DataGridView1.CurrentCell = DataGridView1.Rows(j).Cells("Chrono")
                    MsgBox("Le temps correspondant au dossard " & TabDossard(j) & " doit être au format " & formatTime & vbCrLf & " Veuillez corriger svp")
                    ok02 = False
                    Exit Sub
                End If

                ' An empty time gets its own message, separate from a badly formatted one. Both
                ' stop at the first row at fault.
                If ChronoLigne = "" Then
                    DataGridView1.Rows(j).Selected = True
                    DataGridView1.CurrentCell = DataGridView1.Rows(j).Cells("Chrono")
                    MsgBox("Le temps correspondant au dossard " & TabDossard(j) & " n'est pas renseigné." & vbCrLf & " Veuillez corriger svp")
                    ok02 = False
                    Exit Sub
                End If
            Next j

            '*******************************************************************************

            '*******************************************************************************
            'Vérifier qu'aucune cellule du champ "Classement" est vide
            '*******************************************************************************
            ok03 = True

            ' TabDP is reused here to hold each row's bib, so the message can name the bib of the
            ' row whose place is empty.
            For j = 0 To DataGridView1.RowCount - 1
                Try
                    PlaceLigne = DataGridView1.Rows(j).Cells("Classement").Value.ToString
                Catch ex As Exception
                    PlaceLigne = ""
                End Try

                Try
                    TabDP(j) = DataGridView1.Rows(j).Cells("Dossard").Value.ToString
                Catch ex As Exception
                    TabDP(j) = ""
                End Try

                If PlaceLigne = "" Then
                    DataGridView1.Rows(j).Selected = True
                    DataGridView1.CurrentCell = DataGridView1.Rows(j).Cells("Classement")
                    MsgBox("La place correspondant au dossard " & TabDP(j) & " n'est pas renseignée." & vbCrLf & " Veuillez corriger svp")
                    ok03 = False
                    Exit Sub
                End If
            Next j
            '*******************************************************************************

            '*******************************************************************************
            'Vérifier que les valeurs de l'indice sont toutes renseignées et de 1 à N sans aucun trou.
            '*******************************************************************************
            'Trier par classement par ordre croissant.
            Me.DataGridView1.Sort(Classement, System.ComponentModel.ListSortDirection.Ascending)
            '-------------------------------------------------------------------------------

            '*******************************************************************************
            'Vérifier que la valeur est incrémentée de 1 à chaque fois et sans saut.
            '-------------------------------------------------------------------------------
            ok04 = True
            ' After the sort, the row at index k must hold place k+1, read with Val so that "0003"
            ' counts as 3. For example, places 0001, 0002, 0004 fail at the third row, and 0001,
            ' 0002, 0002 fail there too.
            For i = 1 To DataGridView1.RowCount

                If Not i = Val(DataGridView1.Rows(i - 1).Cells("Classement").Value.ToString) Then
                    DataGridView1.Rows(i - 1).Selected = True
                    DataGridView1.CurrentCell = DataGridView1.Rows(i - 1).Cells("Classement")
                    Msg = MsgBox("Certaines positions sont manquantes ou en double." & vbCrLf & _
                                  "Voulez-vous que les numéros de place soient automatiquement recalculés en fonction des temps réalisés ? " & vbCrLf & vbCrLf & _
                                  "Vous pouvez aussi corriger manuellement.", MsgBoxStyle.YesNo, "Numéro de place manquant ou en double")
                    ' Answering Yes lets ClasserParOrdreChrono renumber the places from the times.
                    ' In both cases the check stops, so it has to be run again to continue.
                    If Msg = vbYes Then
                        Call ClasserParOrdreChrono()
                        DataGridView1.Rows(0).Selected = True
                        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells("Classement")
                    End If
                    ok04 = False
                    Exit Sub
                End If
            Next i
            '*******************************************************************************
            'Fin du test d'erreur numero de place manquant ou en double
            '*******************************************************************************
            'Test 5 résultats entre eux
            '*******************************************************************************
            'Parcourir toutes les lignes pour vérifier si les résultats correspondent au classement
            '*******************************************************************************
            ok05 = True
            ' verifOrdreChrono returns 0 when the times follow the places. Otherwise the value is
            ' used as the index of the second of two adjacent rows, and both rows are selected and
            ' scrolled into view.
            i = verifOrdreChrono()
            If i > 0 Then
                ok05 = False
                DataGridView1.MultiSelect = True
                DataGridView1.Rows(i - 1).Selected = True
                DataGridView1.Rows(i).Selected = True
                DataGridView1.FirstDisplayedScrollingRowIndex = i
                Msg = MsgBox("Au moins un temps ne correspond pas à la place renseignée." & vbCrLf & _
                            "Voulez-vous que les numéros de place soient recalculés automatiquement en fonction des temps réalisés ? " & vbCrLf & vbCrLf & _
                            "Sinon veuillez corriger manuellement.", MsgBoxStyle.YesNo, "Numéro de place erroné")
                If Msg = vbYes Then
                    Call ClasserParOrdreChrono()
                End If
            Else
                ' Each non-empty bib is looked up in the database, which opens one connection per
                ' row. The first bib with no registered participant stops the check.
                ok06 = True
                For j = 0 To DataGridView1.RowCount - 1
                    Try
                        TabDP(j) = DataGridView1.Rows(j).Cells("Dossard").Value.ToString
                    Catch ex As Exception
                        TabDP(j) = ""
                    End Try

                    If Not TabDP(j) = "" Then
                        If CorrespondanceDossardParticipant(TabDP(j)) = False Then
                            DataGridView1.Rows(j).Selected = True
                            DataGridView1.CurrentCell = DataGridView1.Rows(j).Cells("Chrono")
                            Dim Texte, Titre As String
                            Texte = "Le dossard " & TabDP(j) & " ne correspond à aucun participant enregistré" & vbCrLf & " Veuillez corriger svp" & vbCrLf & _
                                    "    -soit en enregistrant le participant correspondant" & vbCrLf & "    -soit en corrigeant le numéro de dossard"
                            Titre = "Chrono Sport"
                            MyMsgbox(Texte, Titre)
                            ok06 = False
                            Exit Sub
                        End If

                    End If

                Next j

                ' Reaching this point already means the place sequence and time-order checks
                ' passed. The message appears only when every flag that was set stayed True.
                If CoherenceDeBase = True And ok01 = True And ok06 = True And ok02 = True And ok03 = True Then
                    MsgBox("La vérification de cohérence n'a détecté aucune anomalie")
                End If

            End If
        End If

        Exit Sub


    End Sub

    ''' <summary>
    ''' Runs the whole coherence check, with all its messages and row selections.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs)
        VerificationCoherence()

    End Sub

    ''' <summary>
    ''' Returns True when the Personnes table of the local DataCSport.mdb has at least one row with
    ''' this bib for the current race. A missing or unreadable database file raises an exception to
    ''' the caller.
    ''' </summary>
    Public Function CorrespondanceDossardParticipant(Ndossard As String) As Boolean
        Dim Dtable(20), Req As String
        Dim BaseOK As Boolean
        Dim k As Integer = 0
        Dim Cptr1 As Integer = 0

        For k = 0 To 20
            Dtable(k) = ""
        Next

        Dim Connect As New OleDbConnection
        Dim OleDBCmd As New OleDbCommand
        Dim OleDbAdapter As New OleDbDataAdapter
        Dim DS As New DataSet
        Dim OleDbDataTable As New DataTable("Personnes")
        Dim TypeCol As String = NOM_COURSE_COURANTE
        DS.Tables.Clear()
        DS.Tables.Add(OleDbDataTable)
        Dim AppData As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        Dim BdBase As String = AppData & "\CSport\Data"
        ' The database is found under the user's local application data folder, in CSport\Data,
        ' and is opened with the Jet 4.0 OLE DB provider.
        Dim DbProvider As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & BdBase & "\DataCSport.mdb"

        Connect = New OleDbConnection(DbProvider)
        Connect.Open()
        OleDBCmd.Connection = Connect
        ' The OLE DB parameters are positional: the first "?" gets the bib and the second gets the
        ' race name, in the order they are added below.
        OleDBCmd.CommandText = "SELECT Nom, Prénom FROM Personnes where Dossard = ? AND COL_TYPE like ?;"
        ' The bib is passed as a number, so "0012" and "12" find the same participant.
        OleDBCmd.Parameters.AddWithValue("?", Val(Ndossard))
        ' The race name is compared with LIKE and no wildcard is added, and a Nothing race name
        ' becomes an empty string.
        OleDBCmd.Parameters.AddWithValue("?", If(TypeCol, ""))

        Dim ODR As OleDbDataReader
        ODR = OleDBCmd.ExecuteReader

        ' Only the presence of rows matters. The names selected are never read.
        If ODR.HasRows Then
            BaseOK = True
        Else
            BaseOK = False
        End If
        ODR.Close()

        Connect.Close()

        Return BaseOK
    End Function

    ''' <summary>
    ''' Shows texte in a modal FrmMsgbox owned by this form, with titre as its caption.
    ''' </summary>
    Sub MyMsgbox(ByVal texte As String, Optional ByRef titre As String = "Chrono Sport")
        Dim m As New FrmMsgbox
        m.Lb.Text = texte
        m.Text = titre
        m.ShowDialog(Me)
    End Sub

    Private Sub ButtonAddRecord_Click(sender As Object, e As EventArgs) Handles ButtonAddRecord.Click

        AjouterLigne()
    End Sub

    ''' <summary>
    ''' Appends an arrival row whose place is the new row count, then opens its time cell for typing
    ''' and marks the race as running.
    ''' </summary>
    Private Sub AjouterLigne()
        Dim nr As Integer
        Dim Msg As String

        ' When ComboBoxLabel.Tag is "0" or STATUTL is 1, at most 20 rows can exist: a row is added
        ' only while there are 19 or fewer. Otherwise the branch below adds rows with no limit.
        If ComboBoxLabel.Tag = "0" Or STATUTL = 1 Then
            If DataGridView1.RowCount <= 19 Then
                DataGridView1.MultiSelect = False
                DataGridView1.Rows.Add()
                nr = DataGridView1.RowCount - 1
                ' The place is padded to four digits, so the fifth row gets "0005".
                DataGridView1.Rows(nr).Cells("Classement").Value = CompleteZerosAGauche(Trim((nr + 1).ToString), 4)
                DataGridView1.CurrentCell = DataGridView1.Rows(nr).Cells("Chrono")
                ' BeginEdit(False) opens the editor without selecting the text, and that raises
                ' EditingControlShowing, which attaches the key filter for the time format.
                DataGridView1.BeginEdit(False)
                ETAT_COURSE_COURANTE = "En cours"
                ToolStripStatusLabel5.Text = ETAT_COURSE_COURANTE
            Else
                Msg = MsgBox("La version d'évaluation est limitée à 20 dossards." & Chr(13) & Chr(10) & "Pour enlever cette limitation, vous devez acheter la version complète." & Chr(13) & Chr(10) & "Désirez vous acheter la version complète ?", MsgBoxStyle.YesNo, "Version d'évaluation")
                If Msg = vbYes Then CommanderPro.ShowDialog()
            End If
        Else
            DataGridView1.MultiSelect = False
            DataGridView1.Rows.Add()
            nr = DataGridView1.RowCount - 1
            DataGridView1.Rows(nr).Cells("Classement").Value = CompleteZerosAGauche(Trim((nr + 1).ToString), 4)
            DataGridView1.CurrentCell = DataGridView1.Rows(nr).Cells("Chrono")
            DataGridView1.BeginEdit(False)
            ETAT_COURSE_COURANTE = "En cours"
            ToolStripStatusLabel5.Text = ETAT_COURSE_COURANTE
        End If
    End Sub

    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
    End Sub

    ''' <summary>
    ''' The grid reuses one editing TextBox for all cells, so each handler is removed before it is
    ''' added again. This keeps it from running twice on the same keystroke. Removing a handler that
    ''' is not attached has no effect.
    ''' </summary>
    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim tb As DataGridViewTextBoxEditingControl = Nothing
        tb = DirectCast(e.Control, DataGridViewTextBoxEditingControl)
        ' Sous Mono, la fenêtre (KeyPreview) ne voit pas les touches de la cellule en édition :
        ' elles lui sont passées ici, pour que F1 et Entrée enregistrent aussi une arrivée.
        RemoveHandler tb.PreviewKeyDown, AddressOf ToucheCelluleEnEdition
        AddHandler tb.PreviewKeyDown, AddressOf ToucheCelluleEnEdition

        ' The column being edited picks the filter: time cells get the validator for
        ' FORMATCHRONO_ENCOURS, bib cells get CheckCellDossard, and any other column has every
        ' filter removed.
        Select Case DataGridView1.Columns(DataGridView1.CurrentCell.ColumnIndex).Name

            Case "Chrono"
                Select Case FORMATCHRONO_ENCOURS
                    Case "HHMMSS"
                        RemoveHandler tb.KeyPress, AddressOf CheckCellDossard
                        RemoveHandler tb.KeyPress, AddressOf CheckCellHHMMSScc
                        RemoveHandler tb.KeyPress, AddressOf CheckCellHHMMSS
                        AddHandler tb.KeyPress, AddressOf CheckCellHHMMSS

                    Case "HHMMSScc"
                        RemoveHandler tb.KeyPress, AddressOf CheckCellDossard
                        RemoveHandler tb.KeyPress, AddressOf CheckCellHHMMSS
                        RemoveHandler tb.KeyPress, AddressOf CheckCellHHMMSScc
                        AddHandler tb.KeyPress, AddressOf CheckCellHHMMSScc

                    Case "MMSS"
                        RemoveHandler tb.KeyPress, AddressOf CheckCellDossard
                        RemoveHandler tb.KeyPress, AddressOf CheckCellMMSScc
                        RemoveHandler tb.KeyPress, AddressOf CheckCellMMSS
                        AddHandler tb.KeyPress, AddressOf CheckCellMMSS

                    Case "MMSScc"
                        RemoveHandler tb.KeyPress, AddressOf CheckCellDossard
                        RemoveHandler tb.KeyPress, AddressOf CheckCellMMSS
                        RemoveHandler tb.KeyPress, AddressOf CheckCellMMSScc
                        AddHandler tb.KeyPress, AddressOf CheckCellMMSScc

                End Select


            Case "Dossard"
                RemoveHandler tb.KeyPress, AddressOf CheckCellHHMMSS
                RemoveHandler tb.KeyPress, AddressOf CheckCellHHMMSScc
                RemoveHandler tb.KeyPress, AddressOf CheckCellMMSS
                RemoveHandler tb.KeyPress, AddressOf CheckCellMMSScc
                RemoveHandler tb.KeyPress, AddressOf CheckCellDossard
                AddHandler tb.KeyPress, AddressOf CheckCellDossard

            Case Else

                RemoveHandler tb.KeyPress, AddressOf CheckCellHHMMSS
                RemoveHandler tb.KeyPress, AddressOf CheckCellHHMMSScc
                RemoveHandler tb.KeyPress, AddressOf CheckCellMMSS
                RemoveHandler tb.KeyPress, AddressOf CheckCellMMSScc
                RemoveHandler tb.KeyPress, AddressOf CheckCellDossard
        End Select

    End Sub

    Private Sub ToucheCelluleEnEdition(sender As Object, e As PreviewKeyDownEventArgs)
        ' The key is passed on as a KeyEventArgs built from the same key data, so the form's key
        ' handler treats it as if the form had received it.
        Form1_KeyDown(sender, New KeyEventArgs(e.KeyData))
    End Sub

    ' Ajoute ":" (ou le caractère donné, ".") dans la cellule après le chiffre tapé ; vbTab passe au
    ' dossard comme la touche Tab (sous Mono, SendKeys.Send donne ";" pour ":", et ni "." ni Tab).
    Private Sub AjouterDeuxPoints(ByVal cellule As Object, Optional ByVal c As String = ":")
        ' BeginInvoke delays the action until the current KeyPress has finished, so the typed
        ' digit is inserted first and the separator lands after it at the caret. With vbTab, the
        ' cell change ends the edit and moves to the same row's bib.
        BeginInvoke(New MethodInvoker(Sub() If c = vbTab Then DataGridView1.CurrentCell = DataGridView1.CurrentRow.Cells("Dossard") Else DirectCast(cellule, TextBox).SelectedText = c))
    End Sub

    ''' <summary>
    ''' Filters keys for HH:MM:SS time cells. tC is the text before the pressed character is
    ''' inserted, so every length test refers to what is already typed.
    ''' </summary>
    Private Sub CheckCellHHMMSS(ByVal sender As Object, ByVal e As KeyPressEventArgs)

        Dim tC As String
        tC = DirectCast(sender, DataGridViewTextBoxEditingControl).Text

        If Asc(e.KeyChar) >= 32 Then

            ' A printable key other than ":" is refused once the time is complete: 8 characters
            ' with a colon, as in "12:34:56", or 6 digits with none. The cursor then moves to the
            ' bib, so the next key starts the bib.
            If Not Asc(e.KeyChar) = 58 Then
                'si ce n'est pas Entrée ou Espace ni du ":" alors Max 8 caractères
                If tC.Length > 7 AndAlso tC.Contains(":") Then
                    e.Handled = True
                    AjouterDeuxPoints(sender, vbTab)
                    Exit Sub

                    'Donc si pas du ":" alors Max 6 caractères numériques
                Else

                    ' CountChiffre also counts digits around colons, so "12:34:5" has 5 digits and
                    ' accepts one more.
                    If CountChiffre(tC) > 5 Then
                        e.Handled = True
                        AjouterDeuxPoints(sender, vbTab)
                        Exit Sub

                    End If

                End If
            End If

        End If

        ' Control keys such as Backspace and Enter always pass. Digits pass, and every other
        ' printable key except ":" is refused.
        If (Asc(e.KeyChar) < 32) Then
            e.Handled = False
        ElseIf (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
            e.Handled = False
        ElseIf (Asc(e.KeyChar) = 58) Then
            ' A typed ":" is accepted after "12" or "12:34", or when 6 digits have no separators
            ' yet, or when 7 characters hold one colon. Text that already has two colons refuses
            ' another one.
            If Not (tC.Length = 2 Or tC.Length = 5) Then
                If countDeuxpoint(tC) > 1 Then
                    e.Handled = True
                Else
                    If (tC.Length = 6 And countDeuxpoint(tC) = 0) Or (tC.Length = 7 And countDeuxpoint(tC) = 1) Then
                        e.Handled = False
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = False
            End If

        Else
            e.Handled = True
        End If

        ' Auto-separators: a digit typed when the text has 1 or 4 characters completes a pair, and
        ' a ":" is added once the digit is in (AjouterDeuxPoints). Typing 1,2,3,4,5,6 gives "12:34:56".
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
            If tC.Length = 1 Then
                AjouterDeuxPoints(sender)
            End If
            If tC.Length = 4 Then
                AjouterDeuxPoints(sender)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Filters keys for HH:MM:SS.cc time cells, such as "12:34:56.78". The characters 58 and 46 are
    ''' ":" and ".".
    ''' </summary>
    Private Sub CheckCellHHMMSScc(ByVal sender As Object, ByVal e As KeyPressEventArgs)

        Dim tC As String
        tC = DirectCast(sender, DataGridViewTextBoxEditingControl).Text

        If Asc(e.KeyChar) >= 32 Then

            ' A full time is 11 characters with colons, or 8 digits without separators. A further
            ' printable key that is not ":" or "." is swallowed and moves the cursor to the bib.
            If Not Asc(e.KeyChar) = 58 And Not Asc(e.KeyChar) = 46 Then
                'si ce n'est pas Entrée ou Espace ni du ":" ni du "." alors Max 11 caractères
                If tC.Length > 10 AndAlso tC.Contains(":") Then
                    e.Handled = True
                    AjouterDeuxPoints(sender, vbTab)
                    Exit Sub

                    'Donc si pas du ":" alors Max 8 caractères numériques
                Else

                    If CountChiffre(tC) > 7 Then
                        e.Handled = True
                        AjouterDeuxPoints(sender, vbTab)
                        Exit Sub

                    End If

                End If
            End If

        End If

        If (Asc(e.KeyChar) < 32) Then
            e.Handled = False
        ElseIf (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
            e.Handled = False
        ElseIf (Asc(e.KeyChar) = 58) Then
            If tC.Length = 2 Or tC.Length = 5 Then
                e.Handled = False
            Else
                If countDeuxpoint(tC) > 1 Then
                    e.Handled = True
                Else
                    ' This rule is looser than the one for HH:MM:SS: from 7 characters up, a ":"
                    ' is accepted as long as the text holds at most one colon.
                    If (tC.Length = 6 And countDeuxpoint(tC) = 0) Or (tC.Length >= 7 And countDeuxpoint(tC) <= 1) Or (tC.Length >= 8 And countDeuxpoint(tC) <= 1) Then
                        e.Handled = False
                    Else
                        e.Handled = True
                    End If

                End If
            End If

        ElseIf (Asc(e.KeyChar) = 46) Then

            ' A "." is accepted right after "12:34:56" (8 characters), or whenever at least 6
            ' digits are present and no "." has been typed yet.
            If tC.Length = 8 Then
                e.Handled = False
            Else
                If (CountChiffre(tC) >= 6 And countpoint(tC) = 0) Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If

            End If
        Else
            e.Handled = True
        End If

        ' These are the same auto-separators as HHMMSS, plus a "." after the seconds: typing 1 to
        ' 8 gives "12:34:56.78". The "." is written once the digit is in, at length 8.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
            If tC.Length = 1 Then
                AjouterDeuxPoints(sender)
            End If
            If tC.Length = 4 Then
                AjouterDeuxPoints(sender)
            End If
            If tC.Length = 7 Then
                AjouterDeuxPoints(sender, ".")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Counts the characters "0" to "9" (codes 48 to 57). Mid returns the rest of the string from
    ''' position i, and assigning it to a Char keeps only its first character, which is the i-th
    ''' one. An empty string gives 0.
    ''' </summary>
    Function CountChiffre(ByVal str As String) As Integer

        Dim Cpt As Integer = 0
        Dim carac As Char

        For i = 1 To str.Length
            carac = (Mid(str, i))
            If (Asc(carac) > 47 And Asc(carac) < 58) Then
                Cpt = Cpt + 1
            End If
        Next
        Return Cpt

    End Function
    ''' <summary>
    ''' Counts the ":" characters in the same way as CountChiffre, so "12:34:56" gives 2.
    ''' </summary>
    Function countDeuxpoint(ByVal str As String) As Integer

        Dim Cpt As Integer = 0
        Dim carac As Char

        For i = 1 To str.Length
            carac = (Mid(str, i))
            If (Asc(carac) = 58) Then
                Cpt = Cpt + 1
            End If
        Next
        Return Cpt

    End Function
    ''' <summary>
    ''' Counts the "." characters in the same way, so CheckCellHHMMSScc accepts only one decimal
    ''' point.
    ''' </summary>
    Function countpoint(ByVal str As String) As Integer

        Dim Cpt As Integer = 0
        Dim carac As Char

        For i = 1 To str.Length
            carac = (Mid(str, i))
            If (Asc(carac) = 46) Then
                Cpt = Cpt + 1
            End If
        Next
        Return Cpt

    End Function

    ''' <summary>
    ''' Filters keys for MM:SS time cells. A printable key arriving when 5 characters are already
    ''' typed ("12:34") is swallowed and moves the cursor to the bib.
    ''' </summary>
    Private Sub CheckCellMMSS(ByVal sender As Object, ByVal e As KeyPressEventArgs)

        Dim tC As String
        tC = DirectCast(sender, DataGridViewTextBoxEditingControl).Text

        If Asc(e.KeyChar) >= 32 Then

                'si ce n'est pas Entrée ou Espace alors Max 5 caractères
                If tC.Length > 4 Then
                    e.Handled = True
                    AjouterDeuxPoints(sender, vbTab)
                    Exit Sub

                End If

        End If

        If (Asc(e.KeyChar) < 32) Then
            e.Handled = False
        ElseIf (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
            e.Handled = False
        ElseIf (Asc(e.KeyChar) = 58) Then
            ' ":" is accepted only right after the two minute digits. Digits and control keys
            ' pass, and anything else is refused.
            If tC.Length = 2 Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        Else
            e.Handled = True
        End If

        ' The second digit adds ":" and the fourth moves to the bib once it is in, so typing
        ' 1,2,3,4 gives "12:34" and the cursor moves to the bib.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
            If tC.Length = 1 Then
                AjouterDeuxPoints(sender)
            End If
            If tC.Length = 4 Then
                AjouterDeuxPoints(sender, vbTab) ' sous Windows, le "." envoyé ici est refusé (5 caractères) et donne Tab
            End If
        End If

    End Sub

    ''' <summary>
    ''' Construit dans la grille cachée DataGridView2 le tableau des résultats de la course courante :
    ''' une ligne par arrivée, dans l'ordre du classement, avec le nom, le prénom, le club, l'équipe,
    ''' la catégorie et les champs personnalisés affichés (Options) du participant qui porte le
    ''' dossard, la vitesse en km/h (Sequence.Distance en km, sur le chrono) et le rang dans la
    ''' catégorie. Un dossard inconnu garde sa ligne, sans nom. Les intitulés des colonnes vont dans
    ''' COLONNE_TABLEAU_RESULTATS, leur nombre dans NB_COLONNES_TABLEAU_RESULTATS.
    ''' </summary>
    Public Sub ConstruireTableauResultats()
        ' A custom label keeps its text only when its matching _LIB?_VIS setting under "frte"
        ' reads "True". Otherwise it is empty and its column is left out.
        LIBELLE_PERSO1 = If(GetSetting("frte", "ListItem", "LIB1_VIS", "False") = "True", GetSetting("frte", "ListItem", "LIB1"), "")
        LIBELLE_PERSO2 = If(GetSetting("frte", "ListItem", "LIB2_VIS", "False") = "True", GetSetting("frte", "ListItem", "LIB2"), "")
        LIBELLE_PERSO3 = If(GetSetting("frte", "ListItem", "LIB3_VIS", "False") = "True", GetSetting("frte", "ListItem", "LIB3"), "")
        Dim libelles() As String = {LIBELLE_PERSO1, LIBELLE_PERSO2, LIBELLE_PERSO3}
        Dim champs() As String = {"Perso1", "Perso2", "Num1"}
        Dim champsPerso As New List(Of String)
        ' Columns 0 to 9 are fixed. Shown custom labels fill columns 10, 11 and 12 in order,
        ' skipping hidden ones: with only LIB2 and LIB3 shown, column 10 takes Perso2, column 11
        ' takes Num1, and the count becomes 12.
        NB_COLONNES_TABLEAU_RESULTATS = 10
        For k = 0 To 2
            If libelles(k) <> "" Then
                DataGridView2.Columns(NB_COLONNES_TABLEAU_RESULTATS).HeaderText = libelles(k)
                champsPerso.Add(champs(k))
                NB_COLONNES_TABLEAU_RESULTATS += 1
            End If
        Next
        For i = 0 To NB_COLONNES_TABLEAU_RESULTATS - 1
            COLONNE_TABLEAU_RESULTATS(i) = DataGridView2.Columns(i).HeaderText
        Next

        ' The Personnes table is filled only with the current race's participants, so the bib
        ' lookups below cannot match another race's participants.
        PersonnesTableAdapter.FillByCOLLECTYPE(DataCSportDataSet11.Personnes, NOM_COURSE_COURANTE)
        Dim distance As Double = Val(LireDonneesTableSequence(NOM_COURSE_COURANTE, "Distance"))
        Dim rangsCategorie As New Dictionary(Of String, Integer)
        DataGridView2.Rows.Clear()
        ' Rows are taken by the numeric value of their place. A row with no place reads as 0 and
        ' sorts first, and rows that tie keep their grid order.
        For Each ligne In DataGridView1.Rows.Cast(Of DataGridViewRow)().OrderBy(Function(r) Val(r.Cells("Classement").Value & ""))
            Dim valeurs(NB_COLONNES_TABLEAU_RESULTATS - 1) As Object
            valeurs(0) = Val(ligne.Cells("Classement").Value & "")
            valeurs(1) = Trim(ligne.Cells("Dossard").Value & "")
            valeurs(4) = ligne.Cells("Chrono").Value & ""
            ' Chrono en [HH:]MM:SS[.cc] : chaque partie vaut 60 fois moins que la précédente.
            Dim secondes As Double = 0
            ' Each part is worth 60 times less than the one before it: "1:02:03.5" gives
            ' ((1×60)+2)×60+3.5 = 3723.5 seconds, and "05:30" gives 330.
            For Each morceau In valeurs(4).Split(":"c)
                secondes = secondes * 60 + Val(morceau)
            Next
            ' The speed is in km/h: 10 km in 3600 s gives "10.00", and 5 km in 1500 s gives
            ' "12.00". With no distance or a zero time, the speed cell stays empty.
            If distance > 0 And secondes > 0 Then valeurs(8) = Format(distance * 3600 / secondes, "0.00")
            ' The bib is matched as a number. An empty bib becomes 0, and only the first matching
            ' participant is used.
            Dim participant() As DataRow = DataCSportDataSet11.Personnes.Select("Dossard = " & Val(valeurs(1)))
            If participant.Length > 0 Then
                valeurs(2) = participant(0)("Nom") & ""
                valeurs(3) = participant(0)("Prénom") & ""
                valeurs(5) = participant(0)("Club") & ""
                valeurs(6) = participant(0)("Equipe") & ""
                valeurs(7) = participant(0)("Categorie") & ""
                ' Rows are visited in place order, so each category counter counts arrivals: the
                ' first Senior gets 1 and the next gets 2. TryGetValue leaves rang at 0 for a
                ' category not seen yet. Unknown bibs and empty categories do not advance any
                ' counter.
                If valeurs(7) <> "" Then
                    Dim rang As Integer
                    rangsCategorie.TryGetValue(valeurs(7), rang)
                    rangsCategorie(valeurs(7)) = rang + 1
                    valeurs(9) = rang + 1
                End If
                ' Custom fields go after the ten fixed columns, in the same order that gave them
                ' their headers.
                For k = 0 To champsPerso.Count - 1
                    valeurs(10 + k) = participant(0)(champsPerso(k)) & ""
                Next
            End If
            DataGridView2.Rows.Add(valeurs)
        Next
    End Sub

    ''' <summary>
    ''' Envoie le tableau des résultats, réduit aux colonnes cochées dans COLONNES_A_EXPORTER, vers la
    ''' sortie que TABLEUR_IMP désigne : Excel, OpenOffice Calc, l'imprimante ou l'aperçu avant
    ''' impression.
    ''' </summary>
    Public Sub SortirResultats()
        ' Columns past NB_COLONNES_TABLEAU_RESULTATS are always hidden, and the others follow
        ' their COLONNES_A_EXPORTER flag. The visibility stays set on DataGridView2 after export,
        ' which is how the printed grid shows only these columns.
        For i = 0 To DataGridView2.ColumnCount - 1
            DataGridView2.Columns(i).Visible = i < NB_COLONNES_TABLEAU_RESULTATS AndAlso COLONNES_A_EXPORTER(i)
        Next
        Dim colonnes = DataGridView2.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).ToList()
        ' The first row of the table holds the headers and each later row holds one result, every
        ' cell turned into text so that empty cells become "".
        Dim tableau As New List(Of Object()) From {colonnes.Select(Function(c) CObj(c.HeaderText)).ToArray()}
        For Each ligne As DataGridViewRow In DataGridView2.Rows
            tableau.Add(colonnes.Select(Function(c) CObj(ligne.Cells(c.Index).Value & "")).ToArray())
        Next
        Select Case TABLEUR_IMP
            Case "Excel"
                ' Excel is started late-bound, and the table is written cell by cell from row 1,
                ' column 1. The workbook is then shown to the user and not saved.
                Dim xl As Excel.Application = CreateObject("Excel.Application")
                Dim feuille As Excel.Worksheet = xl.Workbooks.Add().ActiveSheet
                For l = 0 To tableau.Count - 1
                    For c = 0 To colonnes.Count - 1
                        feuille.Cells(l + 1, c + 1) = tableau(l)(c)
                    Next
                Next
                xl.Visible = True
            Case "Open Office"
                ' Calc is reached through its COM service manager. A new blank spreadsheet is
                ' created, and the whole table is written to its first sheet in one setDataArray
                ' call.
                Dim bureau As Object = CreateObject("com.sun.star.ServiceManager").createInstance("com.sun.star.frame.Desktop")
                Dim feuille As Object = bureau.loadComponentFromURL("private:factory/scalc", "_blank", 0, New Object() {}).getSheets().getByIndex(0)
                ' The range ends are zero-based and inclusive, so a table of 3 columns and 11 rows
                ' fills columns 0 to 2 and rows 0 to 10, matching the array's size exactly.
                feuille.getCellRangeByPosition(0, 0, colonnes.Count - 1, tableau.Count - 1).setDataArray(tableau.ToArray())
            Case "Impression", "AperçuImpression"
                ' The printer object holds DataGridView2 and the race name. Both the preview and
                ' the printed copy draw their pages through MyPrintDocument_PrintPage.
                MyDataGridViewPrinter = New DataGridViewPrinter(DataGridView2, MyPrintDocument, NOM_COURSE_COURANTE)
                If TABLEUR_IMP = "AperçuImpression" Then
                    Dim apercu As New PrintPreviewDialog With {.Document = MyPrintDocument}
                    apercu.ShowDialog()
                Else
                    Dim dialogue As New PrintDialog With {.Document = MyPrintDocument}
                    ' Printing starts only when the user confirms the print dialog. Any
                    ' TABLEUR_IMP value not listed here sends nothing, after the column visibility
                    ' has already been changed.
                    If dialogue.ShowDialog() = DialogResult.OK Then MyPrintDocument.Print()
                End If
        End Select
    End Sub

    Private Sub MyPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles MyPrintDocument.PrintPage
        ' DrawDataGridView draws one page within the margins and returns whether rows remain. Its
        ' result goes into HasMorePages, so the event keeps firing until it returns False.
        e.HasMorePages = MyDataGridViewPrinter.DrawDataGridView(e.Graphics, e.MarginBounds)
    End Sub

End Class
