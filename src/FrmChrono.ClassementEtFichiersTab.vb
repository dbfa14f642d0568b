' Manages the finish-order grid of the timing form. It ranks rows by their Chrono times, checks
' that times rise with position, and colours and validates cells as they are edited. It also adds
' grouped arrivals that share one time, inserts or removes places with renumbering, and saves or
' loads the grid as a one-value-per-line .tab text file. Ranking turns each chrono string into an
' integer, sorts a copy with Quicksort, maps each row back to its rank with OrdreIndice, and then
' sorts the grid on Classement. Shared variables such as NOM_COURSE_COURANTE,
' FORMATCHRONO_ENCOURS, TYPEAFFICHAGE_ENCOURS, TEMPSREEL_ENCOURS and ETAT_COURSE_COURANTE are
' overwritten by loading and read by the other handlers.
Imports System.Data.OleDb
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.Marshal
Partial Public Class FrmChrono

    ''' <summary>
    ''' Ranks every row by its Chrono time, writes the rank into Classement, then sorts the grid on
    ''' that column. It stops with a message when the grid is empty or any Chrono is blank, so no
    ''' partial ranking is ever written.
    ''' </summary>
    Sub ClasserParOrdreChrono()
        Dim ntotlignes As Integer, NumligneR As Integer, NumligneC As Integer, transMTI As String

        ntotlignes = DataGridView1.RowCount - 1
        Cursor.Current = Cursors.WaitCursor
        ' With zero rows ntotlignes is -1, so these declarations create empty arrays, and the
        ' empty check below exits before they are used.
        Dim MTI(ntotlignes) As Integer, MTIS(ntotlignes), MTS(ntotlignes) As String, Ordre(ntotlignes) As Integer
        Try
            If DataGridView1.RowCount = 0 Then 'si tableau vide on sort
                MsgBox("Aucune arrivée n'a été pointée")
                Exit Sub
            End If
            For i = 0 To ntotlignes
                ' Convert.ToString turns a Nothing cell into an empty string, so both missing and
                ' blank chronos are caught here before the parsing loop.
                If Len(Trim(Convert.ToString(DataGridView1.Rows(i).Cells("Chrono").Value))) = 0 Then
                    MsgBox("Un ou plusieurs chronos ne sont pas renseignés." & vbNewLine & "Veuillez completer tous les champs chronos avant de lancer le classement automatique")
                    Exit Sub
                End If
            Next
            For i = 0 To ntotlignes
                MTS(i) = DataGridView1.Rows(i).Cells("Chrono").Value
                ' Every field has two digits, so the remaining digits compare in time order:
                ' "00:12:34.56" becomes 123456 and "01:00:00.00" becomes 1000000.
                MTI(i) = Val(MTS(i).Replace(":", "").Replace(".", "")) 'on enlève tous les : et les . 
                ' Arrays are reference types, so Quicksort rearranges MTI's contents in place;
                ' MTIS keeps the unsorted values for OrdreIndice.
                MTIS(i) = MTI(i).ToString
            Next
            Quicksort(MTI, 0, ntotlignes)
            ' After this call Ordre(i) is the 0-based rank of row i.
            OrdreIndice(MTI, MTIS, Ordre)
            For i = 0 To ntotlignes
                ' Example: chronos "00:05", "00:03", "00:05" give Ordre 1, 0, 2 and so Classement
                ' 2, 1, 3; equal times keep their row order.
                transMTI = (Ordre(i) + 1).ToString
                DataGridView1.Rows(i).Cells("Classement").Value = CompleteZerosAGauche(Trim(transMTI), 4)
            Next
            ' Sorting waits until every rank is written, so the row indexes used in the loop above
            ' still match MTS.
            DataGridView1.Sort(Classement, System.ComponentModel.ListSortDirection.Ascending)

            MsgBox("classement effectué avec succès")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Returns the index of the first row whose numeric chrono is lower than the row above it, or 0
    ''' when the times never decrease. Row 0 has no predecessor, so 0 cannot denote a fault. Any
    ''' exception is swallowed, for instance Replace failing on a Nothing Chrono value, and the
    ''' index found so far (0 if none) is returned.
    ''' </summary>
    Public Function verifOrdreChrono() As Integer
        Dim indiceFaux As Integer
        Dim ntotlignes As Integer
        ntotlignes = DataGridView1.RowCount - 1
        Dim MTS(ntotlignes) As String, MTI(ntotlignes) As Integer
        Dim MTII(ntotlignes) As Integer
        Try
            For i = 0 To ntotlignes
                MTS(i) = DataGridView1.Rows(i).Cells("Chrono").Value
                ' Uses the same conversion as ClasserParOrdreChrono, so both methods agree on
                ' which time is earlier.
                MTI(i) = Val(MTS(i).Replace(":", "").Replace(".", "")) 'on enlève tous les : et les . 
                MTII(i) = MTI(i)
                If i > 0 Then
                    If MTII(i) < MTII(i - 1) Then
                        indiceFaux = i
                        Exit For
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
        Return indiceFaux
    End Function
    ''' <summary>
    ''' For each position i of the unsorted values MTI, finds the first equal slot j in the sorted
    ''' array MT and stores j in pcroissante(i), which is then the rank of entry i. Each matched
    ''' slot is overwritten with -1, so duplicate times receive successive ranks rather than the
    ''' same one. pcroissante must be at least as long as MT. Example: MTI "5","3","5" with MT 3,5,5
    ''' gives 1, 0, 2. Cost grows with the square of the row count.
    ''' </summary>
    Sub OrdreIndice(ByVal MT() As Integer, ByVal MTI() As String, ByVal pcroissante() As Integer)
        ' construit le tableau des indices par ordre croissant
        Dim i, j As Long

        For i = 0 To UBound(MT) 'on balaye les valeurs triées dans MT
            For j = 0 To UBound(MT) 'On balaye le tableau initial MTI
                If Val(MTI(i)) = MT(j) Then
                    pcroissante(i) = j
                    MT(j) = -1
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Sorts listinteger ascending in place between min and max inclusive, using a random pivot and
    ''' moving values into a hole rather than swapping them.
    ''' </summary>
    Sub Quicksort(ByVal listinteger() As Integer, ByVal min As Long, ByVal max As Long)
        ' listinteger() = tableau à trier
        ' min = index du premier élément du tableau
        ' max = index du dernier élément du tableau

        Dim pivot As Integer
        Dim pivotindex As Long
        Dim gauche As Long
        Dim droit As Long

        If min < max Then ' vérifie qu'il reste au moins deux éléments

            ' Rnd returns a value in [0,1), so pivotindex falls in min..max; with min 0, max 9 and
            ' Rnd 0.73 it is Int(7.3) = 7.
            pivotindex = CLng(Int(((max - min + 1) * Rnd()) + min))
            pivot = listinteger(pivotindex)
            ' The pivot value is held aside and its slot refilled with the first element, which
            ' leaves slot min as the hole to fill.
            listinteger(pivotindex) = listinteger(min)

            gauche = min
            droit = max

            Do
                ' The right-hand scan leaves values greater than or equal to the pivot in place,
                ' so values equal to the pivot end up in the upper part.
                Do While listinteger(droit) >= pivot
                    droit = droit - 1
                    If droit <= gauche Then Exit Do
                Loop

                ' When the scans meet, the hole at gauche is where the pivot belongs.
                If droit <= gauche Then
                    listinteger(gauche) = pivot
                    Exit Do
                End If

                ' A smaller value found on the right fills the left hole, and its old slot becomes
                ' the new hole on the right.
                listinteger(gauche) = listinteger(droit)
                gauche = gauche + 1

                Do While listinteger(gauche) < pivot
                    gauche = gauche + 1
                    If gauche >= droit Then Exit Do

                Loop
                ' The left scan reached the right hole, so the pivot goes there and gauche is set
                ' to that slot so the recursive calls exclude it.
                If gauche >= droit Then
                    gauche = droit
                    listinteger(droit) = pivot
                    Exit Do
                End If
                ' A value not smaller than the pivot found on the left fills the right hole, and
                ' the left slot becomes the next hole.
                listinteger(droit) = listinteger(gauche)
            Loop
            ' The pivot now sits at gauche in its final place, so both halves leave it out.
            Quicksort(listinteger, min, gauche - 1) ' Trie récursivement la partie inférieure
            Quicksort(listinteger, gauche + 1, max) ' trie récursivement la partie supérieure
        End If
    End Sub
    Private Sub DataGridView1_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit

    End Sub

    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
    End Sub

    ''' <summary>
    ''' Restores the colours of the Dossard or Chrono cell of the validated row, using the
    ''' alternating style on odd rows, and turns an invalid Chrono dark red. It also replaces
    ''' Nothing with "" in the three cells, so later .ToString calls on them get a string. The
    ''' column tested is the current cell's, while the row is e.RowIndex.
    ''' </summary>
    Private Sub DataGridView1_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated

        ' This resets the DarkGoldenrod highlight that ArriveeGroupee puts on the first Dossard of
        ' a group.
        If DataGridView1.Columns(DataGridView1.CurrentCell.ColumnIndex).Name = "Dossard" Then
            If e.RowIndex Mod 2 = 1 Then
                DataGridView1.Rows(e.RowIndex).Cells("Dossard").Style.BackColor = DataGridView1.AlternatingRowsDefaultCellStyle.BackColor
                DataGridView1.Rows(e.RowIndex).Cells("Dossard").Style.ForeColor = DataGridView1.AlternatingRowsDefaultCellStyle.ForeColor
            Else
                DataGridView1.Rows(e.RowIndex).Cells("Dossard").Style.BackColor = DataGridView1.RowsDefaultCellStyle.BackColor
                DataGridView1.Rows(e.RowIndex).Cells("Dossard").Style.ForeColor = DataGridView1.RowsDefaultCellStyle.ForeColor
            End If
            If e.RowIndex = 0 Then
                DataGridView1.Rows(e.RowIndex).Cells("Dossard").Style.BackColor = DataGridView1.RowsDefaultCellStyle.BackColor
                DataGridView1.Rows(e.RowIndex).Cells("Dossard").Style.ForeColor = DataGridView1.RowsDefaultCellStyle.ForeColor
            End If

        End If
        If DataGridView1.Rows(e.RowIndex).Cells("Chrono").Value Is Nothing Then DataGridView1.Rows(e.RowIndex).Cells("Chrono").Value = ""

        If DataGridView1.Rows(e.RowIndex).Cells("Classement").Value Is Nothing Then DataGridView1.Rows(e.RowIndex).Cells("Classement").Value = ""

        If DataGridView1.Rows(e.RowIndex).Cells("Dossard").Value Is Nothing Then DataGridView1.Rows(e.RowIndex).Cells("Dossard").Value = ""

        If DataGridView1.Columns(DataGridView1.CurrentCell.ColumnIndex).Name = "Chrono" Then
            Dim chrono As String
            chrono = DataGridView1.Rows(e.RowIndex).Cells("Chrono").Value.ToString
            ' An empty chrono is accepted here; blank chronos are refused only when
            ' ClasserParOrdreChrono runs.
            If (verifFormatChrono(chrono) = False) And (chrono <> "") Then
                DataGridView1.Rows(e.RowIndex).Cells("Chrono").Style.BackColor = Color.DarkRed
                DataGridView1.Rows(e.RowIndex).Cells("Chrono").Style.ForeColor = Color.White
            Else
                If e.RowIndex Mod 2 = 1 Then
                    DataGridView1.Rows(e.RowIndex).Cells("Chrono").Style.BackColor = DataGridView1.AlternatingRowsDefaultCellStyle.BackColor
                    DataGridView1.Rows(e.RowIndex).Cells("Chrono").Style.ForeColor = DataGridView1.AlternatingRowsDefaultCellStyle.ForeColor
                Else
                    DataGridView1.Rows(e.RowIndex).Cells("Chrono").Style.BackColor = DataGridView1.RowsDefaultCellStyle.BackColor
                    DataGridView1.Rows(e.RowIndex).Cells("Chrono").Style.ForeColor = DataGridView1.RowsDefaultCellStyle.ForeColor
                End If
                If e.RowIndex = 0 Then
                    DataGridView1.Rows(e.RowIndex).Cells("Chrono").Style.BackColor = DataGridView1.RowsDefaultCellStyle.BackColor
                    DataGridView1.Rows(e.RowIndex).Cells("Chrono").Style.ForeColor = DataGridView1.RowsDefaultCellStyle.ForeColor
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checks vvchrono against the digit pattern of FORMATCHRONO_ENCOURS with Like, where each
    ''' [0-9] is one digit and ':' and '.' are literal. An unknown format leaves the result True.
    ''' With display type "montre" the text must also pass IsDate, so "25:00:00" matches the HHMMSS
    ''' pattern but is refused; with "chrono" the pattern alone decides.
    ''' </summary>
    Private Function verifFormatChrono(ByVal vvchrono As String) As Boolean
        Dim result As Boolean = True
        'affichage en heure
        Select Case FORMATCHRONO_ENCOURS
            Case "HHMMSS"
                result = vvchrono Like "[0-9][0-9]:[0-9][0-9]:[0-9][0-9]"
            Case "HHMMSScc"
                result = vvchrono Like "[0-9][0-9]:[0-9][0-9]:[0-9][0-9].[0-9][0-9]"
            Case "MMSS"
                result = vvchrono Like "[0-9][0-9]:[0-9][0-9]"
            Case "MMSScc"
                result = vvchrono Like "[0-9][0-9]:[0-9][0-9].[0-9][0-9]"
            Case Else
        End Select
        If result = False Then
            Return result
        End If
        If TYPEAFFICHAGE_ENCOURS = "chrono" Then
            Return result
        End If
        If TYPEAFFICHAGE_ENCOURS = "montre" Then
            If Not IsDate(vvchrono) Then
                result = False
            End If
        End If
        Return result
    End Function

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA5.Click
        ArriveeGroupee(5)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA2.Click
        ArriveeGroupee(2)
    End Sub

    ''' <summary>
    ''' Appends Nb rows that all share the time currently shown by LabelCompteur. Classement is each
    ''' row's 1-based position: with 10 rows and Nb 3, the new rows get 11, 12 and 13 through
    ''' CompleteZerosAGauche. The first new Dossard cell is highlighted, made current and opened for
    ''' editing, and the race state becomes "En cours".
    ''' </summary>
    Private Sub ArriveeGroupee(ByVal Nb As Integer)
        Dim index1, ntotlignes As Integer, chronocopie, ffff As String
        ' When ComboBoxLabel.Tag is "0" or STATUTL is 1, nothing is added once the grid holds 20
        ' rows or more, and the CommanderPro dialog is offered instead.
        If ComboBoxLabel.Tag = "0" Or STATUTL = 1 Then
            If DataGridView1.RowCount > 19 Then
                ffff = MsgBox("La version d'évaluation est limitée à 20 dossards." & vbNewLine & "Pour enlever cette limitation, vous devez acheter la version complète." & vbNewLine & "Désirez vous acheter la version complète ?", MsgBoxStyle.YesNo, "Version d'évaluation")
                If ffff = vbYes Then CommanderPro.ShowDialog()
                Exit Sub
            End If
        End If
        ' The time is read once before the loop, so every row of the group gets identical text.
        chronocopie = LabelCompteur.Text

        ' RowCount taken before rows are added is the index of the first new row.
        ntotlignes = DataGridView1.RowCount
        For index1 = 0 To Nb - 1
            DataGridView1.Rows.Add()
        Next
        For index1 = 0 To Nb - 1
            DataGridView1.Rows(ntotlignes + index1).Cells("Chrono").Value = chronocopie
            DataGridView1.Rows(ntotlignes + index1).Cells("Classement").Value = CompleteZerosAGauche(Trim((ntotlignes + index1 + 1).ToString), 4)
            DataGridView1.Rows(ntotlignes + index1).Cells("Dossard").Value = ""
        Next
        DataGridView1.Rows(ntotlignes).Cells("Dossard").Style.BackColor = Color.DarkGoldenrod
        DataGridView1.Rows(ntotlignes).Cells("Dossard").Style.ForeColor = Color.White
        DataGridView1.Rows(ntotlignes).Cells("Dossard").Selected = True
        DataGridView1.CurrentCell = DataGridView1.Rows(ntotlignes).Cells("Dossard")
        DataGridView1.BeginEdit(False)
        ETAT_COURSE_COURANTE = "En cours"
        ToolStripStatusLabel5.Text = ETAT_COURSE_COURANTE
    End Sub

    Private Sub ButtonA3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA3.Click
        ArriveeGroupee(3)
    End Sub

    Private Sub ButtonA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA4.Click
        ArriveeGroupee(4)
    End Sub

    ''' <summary>
    ''' Toggles the text between "+" and "-", shows LabelArrGroupees only in the "+" state, and
    ''' flips the visibility of buttons A2 to A8. Each button is inverted from its own state, so
    ''' they stay in step only if they start alike.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonArriveesGroupees.Click
        If ButtonArriveesGroupees.Text = "+" Then
            ButtonArriveesGroupees.Text = "-"
            LabelArrGroupees.Visible = False
        Else
            ButtonArriveesGroupees.Text = "+"
            LabelArrGroupees.Visible = True
        End If
        ButtonA2.Visible = Not (ButtonA2.Visible)
        ButtonA3.Visible = Not (ButtonA3.Visible)
        ButtonA4.Visible = Not (ButtonA4.Visible)
        ButtonA5.Visible = Not (ButtonA5.Visible)
        ButtonA6.Visible = Not (ButtonA6.Visible)
        ButtonA7.Visible = Not (ButtonA7.Visible)
        ButtonA8.Visible = Not (ButtonA8.Visible)

    End Sub

    Private Sub ButtonA6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA6.Click
        ArriveeGroupee(6)
    End Sub

    Private Sub ButtonA7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA7.Click
        ArriveeGroupee(7)
    End Sub

    ''' <summary>
    ''' Saves the grid as a .tab file after calling EnregistrerTableauChronoEnBase_new. The layout,
    ''' one value per line, is: race name, chrono format, display type, real-time flag, race state,
    ''' seven empty lines, every column name, then every cell row by row. OpenFileChrono reads back
    ''' exactly three column names and three values per row, so only a three-column grid round-trips
    ''' aligned.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Dim nomcourse, chaineEtat, fileName As String
        If DataGridView1.RowCount = 0 Then 'si tableau vide on sort
            MsgBox("Aucune arrivée n'a été pointée")
            Exit Sub
        End If
        EnregistrerTableauChronoEnBase_new()
        SaveFileDialog1.Filter = "Tableau (*.tab)|*.tab"
        SaveFileDialog1.FilterIndex = 2
        SaveFileDialog1.Title = "Enregistrer le tableau sous"
        nomcourse = ValideNomFichier(NOM_COURSE_COURANTE, "-")
        SaveFileDialog1.FileName = nomcourse
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            fileName = SaveFileDialog1.FileName
            Dim SW As StreamWriter = Nothing
            Try
                SW = File.CreateText(fileName)
                SW.WriteLine(NOM_COURSE_COURANTE)
                SW.WriteLine(FORMATCHRONO_ENCOURS)
                SW.WriteLine(TYPEAFFICHAGE_ENCOURS)
                SW.WriteLine(TEMPSREEL_ENCOURS)

                ' A race still "En cours" is stored as "Finie", so reopening the file never
                ' restores a running state.
                If ETAT_COURSE_COURANTE = "En cours" Then
                    chaineEtat = "Finie"
                Else
                    chaineEtat = ETAT_COURSE_COURANTE
                End If
                SW.WriteLine(chaineEtat)
                ' OpenFileChrono skips exactly seven lines here, so the count must match on both
                ' sides.
                SW.WriteLine("") '(pour etre compatible avec le fichier des resultats)
                SW.WriteLine("")
                SW.WriteLine("")
                SW.WriteLine("")
                SW.WriteLine("")
                SW.WriteLine("")
                SW.WriteLine("")
                For indexcol = 0 To DataGridView1.ColumnCount - 1
                    SW.WriteLine(DataGridView1.Columns(indexcol).Name)
                Next
                For indexrow = 0 To DataGridView1.RowCount - 1
                    For indexcol = 0 To DataGridView1.ColumnCount - 1
                        SW.WriteLine(DataGridView1.Rows(indexrow).Cells(indexcol).Value)
                    Next
                Next
                SW.Close()
            Catch ex As Exception
                ' The writer is closed on failure too, so the file handle is released before the
                ' message.
                If SW IsNot Nothing Then SW.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Loads a user-chosen .tab file; when a real-time race is running, stopping it must be
    ''' confirmed first. The current grid is saved before OpenFileChrono replaces or extends it, and
    ''' the result is sorted on Classement. The count and state labels are refreshed even when the
    ''' dialog is cancelled.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim mess As String
        If TEMPSREEL_ENCOURS = "YES" And ETAT_COURSE_COURANTE = "En cours" Then
            mess = "Voulez-vous arrêter la course en cours ?" & vbNewLine & "(la course actuellement en cours' passera automatiquement à l'état 'Finie')"
            If MsgBox(mess, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Chrono-Sport") = vbNo Then Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        With OpenFileDialog1
            .RestoreDirectory = False
            .FileName = ""
            .Title = "Ouvrir un tableau"
            .Filter = "Tableau|*.tab"
            .Multiselect = False
            .CheckFileExists = True
            .ValidateNames = True
            .AddExtension = True
        End With
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            EnregistrerTableauChronoEnBase_new()
            OpenFileChrono(OpenFileDialog1.FileName)
            DataGridView1.Sort(Classement, System.ComponentModel.ListSortDirection.Ascending)
        End If
        ToolStripNbArrivees.Text = DataGridView1.RowCount
        ToolStripStatusLabel5.Text = ETAT_COURSE_COURANTE
    End Sub
    ''' <summary>
    ''' Reads a file written by ToolStripMenuItem4_Click. If the file's race already has times in
    ''' the results table, the user chooses: Yes keeps existing rows and appends only file rows
    ''' beyond their count, No clears the grid so the file replaces it, and Cancel changes nothing.
    ''' The header then overwrites the format, display type, real-time and state variables.
    ''' </summary>
    Sub OpenFileChrono(ByVal Fname As String)
        Dim nt, ligne As Integer
        ' True means the grid is cleared before loading; answering Yes sets it False to merge.
        Dim accumuler As Boolean = True
        Dim valider As String
        Dim nomcoursecachier As Boolean = False
        Dim chaineChrono, chaineNom, chaineClase, nomcourse As String
        ligne = 0

        Dim SR As StreamReader = File.OpenText(Fname)
        nomcourse = SR.ReadLine()
        ' A file for another race is noted here because, when merging, that race's stored rows
        ' must be loaded first.
        If nomcourse <> NOM_COURSE_COURANTE Then nomcoursecachier = True
        nt = ResultatsTableAdapter.CountEpreuve(nomcourse)
        If ResultatsTableAdapter.EpreuveExiste(nomcourse) > 0 Then
            If nt > 0 Then
                valider = MsgBox("La course " & nomcourse & " existe déjà dans la base de donnée (" & nt.ToString & " temps déjà enregistrés) " & _
                       vbNewLine & "Souhaitez-vous fusionner le fichier avec les temps déjà présents ?" & vbNewLine _
                        & vbNewLine & "[OUI] : les " & nt.ToString & " lignes déjà présentes seront conservées, seules les lignes supplémentaires seront ajoutées," _
                         & vbNewLine & vbNewLine & "[NON] : les " & nt.ToString & " lignes seront écrasées par celles du fichier", MsgBoxStyle.YesNoCancel, "Course déjà enregistrée")
                If valider = vbYes Then accumuler = False
                If valider = vbCancel Then
                    SR.Close()
                    Exit Sub
                End If
            End If
        End If
        If TEMPSREEL_ENCOURS = "YES" And ETAT_COURSE_COURANTE = "En cours" Then ETAT_COURSE_COURANTE = "Finie"
        ' The grid is saved while NOM_COURSE_COURANTE still holds the previous race name, which is
        ' replaced below.
        EnregistrerTableauChronoEnBase_new()
        ReinitialiserBoutonsEtTimer()

        If accumuler = True Then
            DataGridView1.Rows.Clear()
        End If
        NOM_COURSE_COURANTE = nomcourse
        If accumuler = False Then
            If nomcoursecachier = True Then
                formatChronoDansBarreDEtat()
                ' The race's stored rows are loaded and sorted only when SequenceTableAdapter also
                ' finds the race; these are the rows the merge will skip.
                If SequenceTableAdapter.EpreuveExiste(nomcourse) > 0 Then
                    SaveSetting("frte", "ListItem", "NCC", NOM_COURSE_COURANTE)
                    LabelNomCourse.Text = NOM_COURSE_COURANTE
                    OuvrirTableauChronoEnBase()
                    DataGridView1.Sort(Classement, System.ComponentModel.ListSortDirection.Ascending)
                End If
            End If
        End If

        ' nt counts rows already present, and file rows with a lower index are read and dropped.
        ' With 5 rows kept and 8 in the file, file rows 0 to 4 are skipped and 5 to 7 appended.
        ' After a clear nt is 0, so every row is added.
        nt = DataGridView1.RowCount
        ToolStripNbArrivees.Text = 0

        SaveSetting("frte", "ListItem", "NCC", NOM_COURSE_COURANTE)
        LabelNomCourse.Text = NOM_COURSE_COURANTE
        FORMATCHRONO = SR.ReadLine()
        FORMATCHRONO_ENCOURS = FORMATCHRONO
        TYPEAFFICHAGE = SR.ReadLine()
        TYPEAFFICHAGE_ENCOURS = TYPEAFFICHAGE
        TEMPSREEL = SR.ReadLine()
        TEMPSREEL_ENCOURS = TEMPSREEL
        ETAT_COURSE_COURANTE = SR.ReadLine()
        ' The second = is a comparison, so these buttons are visible only when the file says "NO".
        ButtonAddRecord.Visible = TEMPSREEL = "NO"
        ButtonTerminer.Visible = TEMPSREEL = "NO"
        BoutonsVisibles()
        ' These seven reads skip the blank lines written after the state.
        SR.ReadLine()
        SR.ReadLine()

        SR.ReadLine()
        SR.ReadLine()
        SR.ReadLine()
        SR.ReadLine()
        SR.ReadLine()

        ' These column names serve as cell keys, so values land in their named columns whatever
        ' the grid's column order; each row then takes exactly three lines.
        chaineChrono = SR.ReadLine()
        chaineNom = SR.ReadLine()
        chaineClase = SR.ReadLine()

        ' Peek returns -1 at end of file; a file ending mid-row makes the remaining ReadLine calls
        ' return Nothing.
        While SR.Peek() <> -1
            If ligne >= nt Then
                DataGridView1.Rows.Add() 'on rajoute une nouvelle ligne
                DataGridView1.Rows(ligne).Cells(chaineChrono).Value = SR.ReadLine()
                DataGridView1.Rows(ligne).Cells(chaineNom).Value = SR.ReadLine()
                DataGridView1.Rows(ligne).Cells(chaineClase).Value = SR.ReadLine()
            Else
                SR.ReadLine()
                SR.ReadLine()
                SR.ReadLine()
            End If
            ligne = ligne + 1
        End While
        SR.Close()
        ToolStripNbArrivees.Text = DataGridView1.RowCount
        formatChronoDansBarreDEtat()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Cursor.Current = Cursors.WaitCursor
        GestionParticipants.ShowDialog()
    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' When verifOrdreChrono reports a decrease, selects the offending row and the one above it and
    ''' scrolls there; a result of 0 is reported as correct.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim indiceFaux As Integer

        indiceFaux = verifOrdreChrono()
        If indiceFaux > 0 Then
            DataGridView1.MultiSelect = True
            DataGridView1.Rows(indiceFaux - 1).Selected = True
            DataGridView1.Rows(indiceFaux).Selected = True

            DataGridView1.FirstDisplayedScrollingRowIndex = indiceFaux
            MsgBox("Au moins un temps ne correspond pas à la place renseignée." & vbNewLine & " Veuillez corriger svp")
        Else
            MsgBox("ok")
        End If

    End Sub

    Private Sub PersonnaliserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersonnaliserToolStripMenuItem.Click
        OptionChrono.ShowDialog()
    End Sub

    ''' <summary>
    ''' Inserts an empty place before the current row. The new row takes the current row's
    ''' Classement, and each following positive Classement rises by one, so inserting at "0004"
    ''' leaves the new row at 4 and moves the old 4 and 5 to 5 and 6. Values not parsing to a
    ''' positive number are blanked.
    ''' </summary>
    Private Sub InsérerPlaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsérerPlaceToolStripMenuItem.Click
        Dim nouvellevaleur, lig As Integer, indexeligne, r, classementligne As String
        Dim nl As Integer = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Displayed)
        If nl > 0 Then
            indexeligne = DataGridView1.CurrentCell.RowIndex
            classementligne = DataGridView1.Rows(indexeligne).Cells("Classement").Value.ToString ' on recupere la valeur du classement de la ligne selectionnée pour le proposer à l'insertion
            r = MsgBox("Confirmez-vous l'insersion d'un dossard avant la ligne " & classementligne & " ?", MsgBoxStyle.YesNo, "Confirmation d'insersion")
            If r = vbYes Then
                ' Rows.Insert fills cells in column order, so the copied Classement goes to the
                ' first column and the next two cells get "".
                DataGridView1.Rows.Insert(indexeligne, classementligne, "", "") 'on insere la valeur "classementligne" a la ligne indexligne
                DataGridView1.Rows(indexeligne).Selected = True ' on selectionne la ligne nouvelle creee (vide)
                DataGridView1.CurrentCell = DataGridView1.Rows(indexeligne).Cells("Chrono") ' on la selectionne
                DataGridView1.BeginEdit(False) ' on passe en mode edition
                For lig = indexeligne + 1 To DataGridView1.RowCount - 1 'on balaie la liste des valeur de la colonne classement à partir de la ligne inserer
                    nouvellevaleur = Val(DataGridView1.Rows(lig).Cells("Classement").Value.ToString)
                    If nouvellevaleur > 0 Then
                        nouvellevaleur = nouvellevaleur + 1
                        DataGridView1.Rows(lig).Cells("Classement").Value = CompleteZerosAGauche(Trim(nouvellevaleur), 4)
                    Else
                        DataGridView1.Rows(lig).Cells("Classement").Value = ""
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Deletes the current row after confirmation and lowers each following positive Classement by
    ''' one, so a "0004" after a deleted "0003" becomes 3; non-positive values are blanked. When the
    ''' grid ends up empty, the state returns to "Pas commencée".
    ''' </summary>
    Private Sub SupprimerPlaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupprimerPlaceToolStripMenuItem.Click
        Dim nouvellevaleur, lig As Integer, indexeligne, r, classementligne As String
        Dim nl As Integer = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Displayed)
        If nl > 0 Then
            indexeligne = DataGridView1.CurrentCell.RowIndex
            classementligne = DataGridView1.Rows(indexeligne).Cells("Classement").Value.ToString ' on recupere la valeur du classement de la ligne selectionnée
            r = MsgBox("Confirmez-vous la suppression de ligne " & classementligne & " ?", MsgBoxStyle.YesNo, "Confirmation de suppression")
            If r = vbYes Then
                DataGridView1.Rows.RemoveAt(indexeligne)
                ' The loop starts at indexeligne because RemoveAt shifts the next row into that
                ' index.
                For lig = indexeligne To DataGridView1.RowCount - 1 'on balaie la liste des valeur de la colonne classement à partir de la ligne inserer
                    nouvellevaleur = Val(DataGridView1.Rows(lig).Cells("Classement").Value.ToString)
                    If nouvellevaleur > 0 Then
                        nouvellevaleur = nouvellevaleur - 1
                        DataGridView1.Rows(lig).Cells("Classement").Value = CompleteZerosAGauche(Trim(nouvellevaleur), 4)
                    Else
                        DataGridView1.Rows(lig).Cells("Classement").Value = ""
                    End If
                Next
            End If
        End If
        If DataGridView1.RowCount = 0 Then
            ETAT_COURSE_COURANTE = "Pas commencée"
            ToolStripStatusLabel5.Text = ETAT_COURSE_COURANTE
        End If
    End Sub
End Class
