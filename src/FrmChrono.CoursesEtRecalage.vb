Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices.Marshal
Partial Public Class FrmChrono
    ''' <summary>
    ''' KeyPress filter for an MM:SS.cc cell. It allows control keys, digits, and separators at
    ''' fixed positions only.
    ''' </summary>
    Private Sub CheckCellMMSScc(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)

        Dim strTmp As String = CType(sender, DataGridViewTextBoxEditingControl).Text

        If Asc(e.KeyChar) >= 32 Then
            ' The text length is read before this key is applied. Eight characters fill MM:SS.cc,
            ' so any further printable key is dropped and Tab moves on to the next cell.
            If strTmp.Length > 7 Then
                e.Handled = True
                AjouterDeuxPoints(sender, vbTab)
                Exit Sub
            End If
        End If


        'backspace or control
        If Asc(e.KeyChar) < 32 Then
            e.Handled = False
            'digits
        ElseIf Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
            e.Handled = False
            'colon
        ElseIf Asc(e.KeyChar) = 58 Then
            ' A colon is accepted only right after the two minute digits, and the period only
            ' after MM:SS (5 characters).
            If strTmp.Length = 2 Then
                e.Handled = False
            Else : e.Handled = True
            End If
        ElseIf Asc(e.KeyChar) = 46 Then
            If strTmp.Length = 5 Then
                e.Handled = False
            Else : e.Handled = True
            End If
        Else
            e.Handled = True
        End If

        'code donnant un format MM:SS.cc
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Or e.KeyChar = "1" Then
            ' Separators are typed automatically. A digit entered when the text has 1 or 4
            ' characters completes MM or MM:SS, so ":" or "." is queued after it. Example: "1"
            ' then "2" gives "12", followed by ":".
            If strTmp.Length = 1 Then
                AjouterDeuxPoints(sender) 'envoyer ":"
            End If
            If strTmp.Length = 4 Then
                AjouterDeuxPoints(sender, ".") 'envoyer "."
            End If

        End If


    End Sub

    ''' <summary>
    ''' Bib numbers accept digits and control keys only.
    ''' </summary>
    Private Sub CheckCellDossard(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        'backspace or control
        If Asc(e.KeyChar) < 32 Then
            e.Handled = False
            'digits
        ElseIf Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub DataGridView1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress


        ' When real-time entry is off, a key press in the grid calls AjouterLigne, unless it begins a
        ' cell edit (Mono raises the grid's KeyPress for that key too, Windows gives it to the editor).
        If TEMPSREEL_ENCOURS = "NO" And Not DataGridView1.IsCurrentCellInEditMode Then
            AjouterLigne()
        End If


    End Sub

    Private Sub DataGridView1_RowsAdded(sender As System.Object, e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGridView1.RowsAdded
        ToolStripNbArrivees.Text = DataGridView1.RowCount
    End Sub

    Private Sub DataGridView1_RowsRemoved(sender As System.Object, e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        ToolStripNbArrivees.Text = DataGridView1.RowCount
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ToutRecommencer()
    End Sub

    Private Sub ToutRecommencer()


        'boîte de dialogue pour confirmer qu'on 
        'veut effacer
        'on ne la fera apparaitre que si les données en tableaux ont déjà été chargées dans le tableau
        If DataGridView1.RowCount > 0 Then
            ' Confirmation is asked only when the grid has rows. No is the default button, and
            ' answering No leaves everything unchanged.
            Dim int_retour As String = MessageBox.Show("Attention cette opération va effacer le tableau de chronométrage." & vbCrLf & _
    "Etes-vous sûr de vouloir effacer le tableau définitivement?", _
    "Confirmation de suppression", _
    MessageBoxButtons.YesNo, _
    MessageBoxIcon.Warning, _
    MessageBoxDefaultButton.Button2, _
    CType(0, MessageBoxOptions), _
    False)

            Select Case int_retour
                Case DialogResult.No
                    'rien a faire
                    Exit Sub
            End Select
        End If

        'vider le tableau de valeurs
        Me.DataGridView1.Rows.Clear()

        'vider le label de counter (initialiser)
        ToolStripNbArrivees.Text = 0


        'initialisation de l'onglet chrono
        ETAT_COURSE_COURANTE = "Pas commencée"
        ToolStripStatusLabel5.Text = ETAT_COURSE_COURANTE

        'changer le format du chrono
        FORMATCHRONO_ENCOURS = FORMATCHRONO

        'changer le type d'affichage
        TYPEAFFICHAGE_ENCOURS = TYPEAFFICHAGE

        'la gestion de la saisie en temps réel
        TEMPSREEL_ENCOURS = TEMPSREEL

        'appel fonction qui reinitialie les différents elements de l'onglet "chrono"
        ReinitialiserBoutonsEtTimer()

        'mise à jour de la Barre d'etat
        formatChronoDansBarreDEtat()

    End Sub

    Private Sub FrmChrono_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        'repositionner le tableau de reférence au mileu de la page
        GroupBox1.Left = (Me.Width + (0.78 * Me.ToolStrip1.Width) - GroupBox1.Width) / 2

        'dimensionner la hauteur du tableau de reference
        GroupBox1.Height = Me.Height - GroupBox1.Top - Me.StatusStrip1.Height - 40

        'dimensionner la hauateur du tableau de chronométrage
        DataGridView1.Height = Me.Height - DataGridView1.Top - Me.StatusStrip1.Height - 70

    End Sub

    Private Sub FrmChrono_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' DEMARRAGE is cleared before the modal dialog, so Courses opens only on the first Shown.
        ' The grid height is set before and after the dialog.
        If DEMARRAGE Then
            'faire apparaitre le formulaire permettant de créer une nouvelle course
            DEMARRAGE = False

            'pour eviter que la hauateur ne s'adapte pas (petit probleme affichage)
            DataGridView1.Height = Me.Height - DataGridView1.Top - Me.StatusStrip1.Height - 70

            'affichage formulaire Course
            Courses.ShowDialog()
            'pour eviter que la hauateur ne s'adapte pas (petit probleme affichage)
            DataGridView1.Height = Me.Height - DataGridView1.Top - Me.StatusStrip1.Height - 70

        End If


    End Sub

    Private Sub ConvertirLesHeuresDarrivéeEnTempsToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertirLesHeuresDarrivéeEnTempsToolStripMenuItem.Click

        ConvertirHeuresEnTemps()

    End Sub

    ''' <summary>
    ''' Conversion needs rows, clock-time display ("montre") and a finished race ("Finie"). Each
    ''' failed check shows a message and stops.
    ''' </summary>
    Private Sub ConvertirHeuresEnTemps()

        'verifier qu'il y a des temps
        If DataGridView1.RowCount = 0 Then
            MsgBox("Aucune arrivée n'a été pointée")
            Exit Sub
        End If

        'verifier que le chronometrage a ete fait en mode montre
        If TYPEAFFICHAGE_ENCOURS <> "montre" Then
            MsgBox("Les temps sont déjà au format 'chrono'." & vbCrLf & _
                   "La conversion ne s'applique que lorsque l'option 'type d'affichage' est égal à 'montre' ")
            Exit Sub
        End If

        'verifier si la course est terminée
        If ETAT_COURSE_COURANTE <> "Finie" Then
            MsgBox("La conversion des heures d'arrivée en temps n'est possible qu'une fois la course terminée et le chrono arrété.")
            Exit Sub
        End If

        'ouverture boite de dialogue permettant de saisir l'heure de départ
        ConvertHeuresEnChrono.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reads one field of the Sequence row for NomCourse from DataCSport.mdb in the user's local
    ''' application data folder.
    ''' </summary>
    Public Function LireDonneesTableSequence(ByVal NomCourse As String, ByVal ChampAlire As String) As String


        Dim pathfichierHKCFG As String

        'la donnee qu'on va recuperer
        Dim RetourDonnee As String = ""

        'connextion ODbC
        Dim cn As New OleDb.OleDbConnection
        Dim cmd As New OleDb.OleDbCommand
        Dim myDA As New OleDb.OleDbDataAdapter
        Dim myDatSet As New DataSet
        Dim myDataTable As New DataTable("Sequence")
        Dim cnStr As String

        'initialisation de connection string
        pathfichierHKCFG = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\CSport\Data"
        cnStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & pathfichierHKCFG & "\DataCSport.mdb"

        'connexion a la base de donnees
        cn = New OleDb.OleDbConnection(cnStr)
        cn.Open()
        cmd.Connection = cn

        'lecture des infos de la course
        cmd.CommandText = "SELECT " & ChampAlire & " FROM Sequence where NomEpreuve = ?;"
        ' OLE DB binds ? placeholders by position and does not use the parameter name. A null race
        ' name is sent as an empty string.
        cmd.Parameters.AddWithValue("@NomEpreuve", If(NomCourse, ""))

        'lecture des infos
        Dim myReader As OleDb.OleDbDataReader = cmd.ExecuteReader()
        ' Only the first column of the first matching row is returned. With no match the result is
        ' an empty string.
        If myReader.HasRows Then
            If myReader.Read Then
                RetourDonnee = myReader(0)
            End If
        End If

        myReader.Close()
        cn.Close()
        Return (RetourDonnee)


    End Function

    ''' <summary>
    ''' Shifts every Chrono cell so the clock matches the entered hh:mm:ss, and moves TEMPSDEPART to
    ''' match. Returns False with no change if any cell is empty or not a time.
    ''' </summary>
    Public Function RecalageChrono(ByVal hh As String, ByVal mm As String, ByVal ss As String) As Boolean


        Dim i As Integer
        Dim celTemps As String

        ' Val returns 0 for blank or non-numeric text, so a missing field counts as zero.
        Dim valHH As Double = Val(hh)
        Dim valMM As Double = Val(mm)
        Dim valSS As Double = Val(ss)

        Dim dhd As DateTime
        Dim dhf As DateTime

        Dim formatOK As Boolean = True

        Dim nbSecondesaAjouter As Integer

        'implicitement si la boite de dialogue a kes données demandé , on s'assure qu'on a un temps de spécifié
        'ceci va servir de base pour recalculer les temps en tableau
        '(ceci ne modifie pas le tableau de données qui sera modifié définitivement qu'une fois la validation finale exécutée')


        'vérifier que toutes les cellules 'Chrono' ne sont pas vides
        'verif colonne [Chrono]
        For i = 0 To DataGridView1.RowCount - 1
            ' "h" is replaced by ":" before parsing. The first empty or unparsable cell is
            ' selected and reported, and the loop stops there.
            celTemps = Convert.ToString(DataGridView1.Rows(i).Cells("Chrono").Value)
            celTemps = celTemps.Replace("h", ":")

            If celTemps = "" Then
                'erreur
                formatOK = False
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells("Chrono")
                MsgBox("Un ou plusieurs temps du tableau ne sont pas renseignés")
                Exit For
            End If

            If Not (IsDate(celTemps)) Then
                'erreur
                formatOK = False
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells("Chrono")
                MsgBox("Un ou plusieurs temps du tableau ne sont pas correctement renseignés")
                Exit For
            End If

        Next i
        'verif colonne [Chrono] terminée

        If formatOK Then
            'on peut passer a la suite car toutes les données sont correctes

            'curseur en mode d'attente ...
            Cursor.Current = Cursors.WaitCursor

            'creation de temps précis (temps actuel à recaler par rapport au temps entre entrés)
            Dim TempsAjuste As New TimeSpan(valHH, valMM, valSS)
            Dim TempsCourantAVerifier As TimeSpan
            ' This is the elapsed time the running clock shows, measured from TEMPSDEPART.
            TempsCourantAVerifier = Now.Subtract(TEMPSDEPART)


            'calcule le delay en secondes à ajouter à toutes les valeurs tu tableau d'affichage 
            'si negatif, on enleve toutes les valeurs de temps de toutes les lignes d'affichage
            'si positif, on ajoute le nombre de secondes de valeur positive
            nbSecondesaAjouter = TempsAjuste.TotalSeconds - TempsCourantAVerifier.TotalSeconds

            'redefinir l'heure de depart pour les calculs suivants
            TEMPSDEPART = Now.Subtract(TempsAjuste)

            'recalage du chrono par rapport au nombre de secondes a ajouter
            For i = 0 To DataGridView1.RowCount - 1
                celTemps = DataGridView1.Rows(i).Cells("Chrono").Value.ToString
                If Trim(celTemps) <> "" Then
                    Dim valeurRetour As String
                    valeurRetour = DecalerSecondes(nbSecondesaAjouter, celTemps)
                    If valeurRetour <> "error" Then
                        DataGridView1.Rows(i).Cells("Chrono").Value = valeurRetour
                    Else
                        DataGridView1.Rows(i).Cells("Chrono").Value = "" 'mise a vide
                    End If
                End If
            Next i

        End If

        Return (formatOK)

    End Function


    ''' <summary>
    ''' Turns clock times in the Chrono column into elapsed times from heuredepart. Returns False
    ''' with no change if any cell is empty or not a time.
    ''' </summary>
    Public Function ConvertirHeureEnChrono(ByVal heuredepart As String) As Boolean

        Dim i As Integer
        Dim celTemps As String
        Dim dhd As DateTime
        Dim dhf As DateTime
        Dim formatOK As Boolean = True

        'formater l'heure de depart
        heuredepart = heuredepart.Replace("h", ":")

        'vérifier que toutes les cellules 'Chrono' ne sont pas vides'
        'verif colonne [Chrono]
        For i = 0 To DataGridView1.RowCount - 1
            celTemps = Convert.ToString(DataGridView1.Rows(i).Cells("Chrono").Value)
            celTemps = celTemps.Replace("h", ":")

            If celTemps = "" Then
                'erreur
                formatOK = False
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells("Chrono")
                MsgBox("Un ou plusieurs temps ne sont pas renseignés")
                Exit For
            End If

            If Not (IsDate(celTemps)) Then
                'erreur
                formatOK = False
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells("Chrono")
                MsgBox("Un ou plusieurs temps ne sont pas correctement renseignés")
                Exit For
            End If



        Next i
        'verif colonne [Chrono] terminée

        If formatOK Then
            'on peut passer a la suite car toutes les données sont correctes

            'calcul de la différence de temps entre l'heure de depart et le reste'
            For i = 0 To DataGridView1.RowCount - 1
                celTemps = DataGridView1.Rows(i).Cells("Chrono").Value.ToString
                If Trim(celTemps) <> "" Then
                    celTemps = celTemps.Replace("h", ":")
                    Dim resultatTemps As String
                    resultatTemps = myDateDiff(heuredepart, celTemps)
                    ' On "error" the cell keeps its clock time, whereas RecalageChrono empties
                    ' such a cell.
                    If resultatTemps <> "error" Then
                        DataGridView1.Rows(i).Cells("Chrono").Value = myDateDiff(heuredepart, celTemps)
                    Else
                    End If
                End If
            Next

        End If

        Return (formatOK)

    End Function

    ''' <summary>
    ''' Returns the elapsed time from heuredepart to heurefin in FORMATCHRONO_ENCOURS, or "error" on
    ''' any parse or conversion failure.
    ''' </summary>
    Private Function myDateDiff(ByVal heuredepart As String, ByVal heurefin As String) As String


        Const Decimale As String = "."


        Dim retour As String = "error"


        Select Case FORMATCHRONO_ENCOURS

            Case "HHMMSS"

            Case "HHMMSScc"
                ' Appending ":00" to an 8-character HH:MM:SS start puts "00" at characters 10–11,
                ' so a start with no hundredths counts as .00.
                heuredepart += ":00"


        End Select

        Try
            Dim result As Integer

            ' Only the first 8 characters (HH:MM:SS) of each time are parsed, so hours, minutes
            ' and seconds must be two digits each. Hundredths are handled separately below.
            result = DateDiff("s", CDate(Mid(heuredepart, 1, 8)), CDate(Mid(heurefin, 1, 8)))


            Dim mydecimal As Integer

            Select Case FORMATCHRONO_ENCOURS

                Case "HHMMSS"

                    retour = TimeSerial(0, 0, result)

                Case "HHMMSScc"

                    mydecimal = Val(Mid(heurefin, 10, 2)) - Val(Mid(heuredepart, 10, 2))

                    ' Borrow a second when the finish hundredths are below the start's. Example:
                    ' start 10:00:00.50 and finish 10:05:30.20 give 330 s and -30, which becomes
                    ' 329 s and 70 hundredths, i.e. 5:29.70 elapsed.
                    If (mydecimal < 0) Then
                        mydecimal = 100 - Math.Abs(mydecimal)
                        result = result - 1
                    End If

                    retour = TimeSerial(0, 0, result) & Decimale & CompleteZerosAGauche(mydecimal.ToString, 2)
            End Select

        Catch ex As Exception
            retour = "error"
        End Try

        Return (retour)

    End Function

    ''' <summary>
    ''' Adds nbsec (which may be negative) to a clock time in FORMATCHRONO_ENCOURS, or returns
    ''' "error".
    ''' </summary>
    Public Function DecalerSecondes(ByVal nbsec As Integer, ByVal heurefin As String) As String

        Const Decimale As String = "."
        Dim retour As String

        Try

            Select Case FORMATCHRONO_ENCOURS
                Case "HHMMSS"
                    ' Only the HH:MM:SS part is shifted, so the shift is in whole seconds. In the
                    ' cc format the hundredths at characters 10–11 are copied unchanged.
                    retour = CDate(Mid(heurefin, 1, 8)).AddSeconds(nbsec)

                Case "MMSS"
                    retour = CDate("00:" & Mid(heurefin, 1, 5)).AddSeconds(nbsec).ToString("mm:ss")

                Case "HHMMSScc"
                    Dim mydecimal As String

                    mydecimal = Mid(heurefin, 10, 2)
                    retour = CDate(Mid(heurefin, 1, 8)).AddSeconds(nbsec) & Decimale & mydecimal
            End Select


        Catch ex As Exception
            ' A time that cannot be parsed or shifted returns "error", and RecalageChrono then
            ' empties that cell.
            retour = "error"
        End Try


        Return (retour)

    End Function

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub NouvelleCourseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouvelleCourseToolStripMenuItem.Click

        'verifier si le chono est en cours
        If (TEMPSREEL_ENCOURS = "YES") And (ETAT_COURSE_COURANTE = "En cours") Then
            Dim mytxt As String

            mytxt = "Voulez-vous arrêter la course en cours ?" & vbCrLf & _
                "(la course actuellement en cours' passera automatiquement à l'état 'Finie')"

            ' The prompt appears only while real-time entry is on and the race is running. No
            ' cancels, Yes opens the dialog.
            If MsgBox(mytxt, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Chrono-Sport") = MsgBoxResult.No Then
                Exit Sub
            End If

        End If

        CreerNouvelleCourse.ShowDialog()

    End Sub

    Private Sub OuvrirUneCourseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OuvrirUneCourseToolStripMenuItem.Click

        'verifier si le chono est en cours
        If (TEMPSREEL_ENCOURS = "YES") And (ETAT_COURSE_COURANTE = "En cours") Then
            Dim mytxt As String

            mytxt = "Voulez-vous arrêter la course en cours ?" & vbCrLf & _
                "(la course actuellement en cours passera automatiquement à l'état 'Finie')"

            If MsgBox(mytxt, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Chrono-Sport") = MsgBoxResult.No Then
                Exit Sub
            End If

        End If

        'ouvrir une course
        Courses.ShowDialog()

    End Sub

    Private Sub GestionDesCoursesExistantesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GestionDesCoursesExistantesToolStripMenuItem.Click
        Courses.ShowDialog()
    End Sub


    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Saves the settings row and replaces every saved time of NOM_COURSE_COURANTE with the grid
    ''' rows.
    ''' </summary>
    Public Sub EnregistrerTableauChronoEnBase_new()

        'valider la cellule en cours d'edition
        DataGridView1.EndEdit()

        Cursor.Current = Cursors.WaitCursor

        Dim resultat As Nullable(Of Integer)
        Dim valClassement As String = "" 'place courante
        Dim valChrono As String = "" 'chrono
        Dim valDossard As String = "" 'dossard


        'leur affecter les valeurs du tableau de chronométrage etant entendu qu'il y a une ligne par defaut'
        For i As Integer = 0 To DataGridView1.ColumnCount - 1

            Dim myColName As String
            myColName = DataGridView1.Columns(i).Name


            ' The race settings are stored as a Resultats row named with the "-param" suffix.
            ' Place holds "type|state" (e.g. "chrono|Finie"), Chrono holds the format and Dossard
            ' holds the real-time flag.
            Select Case myColName

                Case "Classement" : valClassement = TYPEAFFICHAGE_ENCOURS & "|" & ETAT_COURSE_COURANTE

                Case "Chrono" : valChrono = FORMATCHRONO_ENCOURS

                Case "Dossard" : valDossard = TEMPSREEL_ENCOURS

            End Select
        Next

        'permettre un peu de respiration à l'application pour qu'elle ne s'affiche pas gelée
        Application.DoEvents()

        resultat = ResultatsTableAdapter.EpreuveExiste(NOM_COURSE_COURANTE & "-param")

        Dim mabool As Nullable(Of Boolean)
        ' If EpreuveExiste returns Nothing, the comparison is Nothing, which If treats as False,
        ' so a new settings row is created.
        mabool = resultat > 0

        If mabool Then

            ResultatsTableAdapter.UpdateParametresEpreuve(valClassement, valChrono, valDossard, NOM_COURSE_COURANTE & "-param")

        Else
            'faire un objet ResultatsDataSetTableAdapters.ResultatsTableAdapter
            'avec la méthode CreerTabResultat

            ResultatsTableAdapter.CreerTabResultat(valClassement, valChrono, valDossard, NOM_COURSE_COURANTE & "-param")

        End If
        ' fin de la saisie des params de la course

        'suppression de tous les temps deja enregistres pour cette epreuve 
        'dans la table ChronoEpreuve de la base


        ResultatsTableAdapter.DeleteChronoEpreuve(NOM_COURSE_COURANTE)


        'creation de la deuxieme boucle permettant d'enregistrer les temps
        'creation de la connexion
        Dim cn As OleDb.OleDbConnection
        ' Saving replaces all times. The deletion above and each insert are separate calls, so an
        ' exception part-way leaves only the rows inserted so far.
        Dim cmd As OleDb.OleDbCommand

        'generer la connecction a la base
        cn = New OleDb.OleDbConnection(CNXSTRING)
        'creer l'objet commande
        cmd = New OleDb.OleDbCommand

        'ouvrir la connection a la base
        cn.Open()


        'recupérer les id et temps et rangs
        For i As Integer = 0 To DataGridView1.RowCount - 1

            ' Columns are found by name, so their order in the grid does not matter. An empty cell
            ' gives Nothing, which is stored as an empty string below.
            For j As Integer = 0 To DataGridView1.ColumnCount - 1
                Dim myColName As String
                myColName = DataGridView1.Columns(j).Name

                Select Case myColName

                    Case "Classement"
                        'récupérer le classement
                        valClassement = DataGridView1.Rows(i).Cells(j).Value

                    Case "Chrono"
                        'récupérer le chrono
                        valChrono = DataGridView1.Rows(i).Cells(j).Value

                    Case "Dossard"
                        'récupérer le dossard
                        valDossard = DataGridView1.Rows(i).Cells(j).Value

                End Select
            Next

            'toutes les valeurs sont chargées
            'passer à l'enregistrement de la ligne en base 

            'affecter le type de commande à la commande
            cmd.Connection = cn
            cmd.CommandType = CommandType.Text
            'écrire la commande d'insertion
            cmd.CommandText = "INSERT INTO Resultats (Place,Chrono,Dossard,NomEpreuve) VALUES (?, ?, ?, ?)"
            ' The command object is reused for every row. Clearing the parameters keeps the four
            ' positional ? values bound to this row only.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Place", If(valClassement, ""))
            cmd.Parameters.AddWithValue("@Chrono", If(valChrono, ""))
            cmd.Parameters.AddWithValue("@Dossard", If(valDossard, ""))
            cmd.Parameters.AddWithValue("@NomEpreuve", If(NOM_COURSE_COURANTE, ""))

            'executer la requete
            cmd.ExecuteNonQuery()

        Next
        cn.Close()

        'on verifie si cette course est deja presente dans la table Sequence
        'si elle n'y est pas, on cree sa collection


        resultat = SequenceTableAdapter.EpreuveExiste(NOM_COURSE_COURANTE)
        mabool = resultat > 0
        mabool = Not mabool


        ' A Sequence entry, with 0 and empty fields, is created only for a race not yet listed
        ' there.
        If mabool Then

            '3- creer la collection de la course
            SequenceTableAdapter.CreerNewCollection(0, NOM_COURSE_COURANTE, "", "", "", "", "")

        End If

    End Sub


    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


        OuvrirTableauChronoEnBase()
    End Sub


    ''' <summary>
    ''' Reloads the settings and times of NOM_COURSE_COURANTE, replacing the grid contents.
    ''' </summary>
    Public Sub OuvrirTableauChronoEnBase()


        Dim Place As String


        'vider le tableau 
        DataGridView1.Rows.Clear()


        'recuperer les infos d'affichage du tableau
        If ResultatsTableAdapter.CountEpreuve(NOM_COURSE_COURANTE & "-param") > 0 Then


            ' The settings row is read from the same columns that
            ' EnregistrerTableauChronoEnBase_new writes: Place for "type|state", Dossard for the
            ' real-time flag, Chrono for the format.
            Try
                'on recoit p(ar exemple) chrono|Finie 
                'si le type d'affichage''chrono
                'état "Finie"

                Place = ResultatsTableAdapter.GetDataByPlaceChronoDossard(NOM_COURSE_COURANTE & "-param")(0).Place

            Catch ex As Exception
                Place = ""
            End Try

            ' Place is split at the first "|". For example "chrono|Finie" gives display type
            ' "chrono" and state "Finie".
            TYPEAFFICHAGE = Mid(Place, 1, InStr(Place, "|") - 1)
            TYPEAFFICHAGE_ENCOURS = TYPEAFFICHAGE

            'on recupere l'état de la course (en cours / Finie ... )
            'a partir du forma precedent chrono|Finie
            ETAT_COURSE_COURANTE = Mid(Place, InStr(Place, "|") + 1)


            'récup ou pas du champs chrono
            TEMPSREEL = ResultatsTableAdapter.GetDataByPlaceChronoDossard(NOM_COURSE_COURANTE & "-param")(0).Dossard
            TEMPSREEL_ENCOURS = TEMPSREEL

            'comment recupere le format 
            FORMATCHRONO = ResultatsTableAdapter.GetDataByPlaceChronoDossard(NOM_COURSE_COURANTE & "-param")(0).Chrono
            FORMATCHRONO_ENCOURS = FORMATCHRONO


        Else
            'formatrage par défaut
            TYPEAFFICHAGE = "chrono"
            ' With no settings row the defaults apply to both the stored and the current
            ' (_ENCOURS) values.
            TEMPSREEL = "YES"
            FORMATCHRONO = "HHMMSScc"
            TYPEAFFICHAGE_ENCOURS = TYPEAFFICHAGE
            TEMPSREEL_ENCOURS = TEMPSREEL
            FORMATCHRONO_ENCOURS = FORMATCHRONO

        End If

        'recuperer les données pour le tableau de chronoetrage
        If ResultatsTableAdapter.CountEpreuve(NOM_COURSE_COURANTE) > 0 Then

            ' i equals the index of the row just added only because the grid is cleared at the
            ' start.
            Dim i As Integer = 0 ' permet de recuperer incrementer les valeurs correctement dans le tableau
            'index qui va permettre de charger les données 
            'une par une dans le tableau

            'creation de la connexion
            Dim cn As New OleDb.OleDbConnection
            Dim cmd As New OleDb.OleDbCommand
            Dim myDA As New OleDb.OleDbDataAdapter
            Dim myDatSet As New DataSet

            'generer la connecction a la base
            Dim pathfihierHKCFG As String
            Dim cnStr As String


            pathfihierHKCFG = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\CSport\Data"


            'connexion a la base
            cnStr = _
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & pathfihierHKCFG & "\DataCSport.mdb"

            'creer l'objet commande
            cn = New OleDb.OleDbConnection(cnStr)

            'ouvrir la connection a la base
            cn.Open()

            'affecter la connection a la commande
            cmd.Connection = cn

            'affecter l'instruction  à la commande
            cmd.CommandText = "SELECT Place, Chrono, Dossard FROM resultats where NomEpreuve like ?;"
            ' LIKE with no added wildcard matches the exact race name, so the "-param" row is not
            ' loaded. A % or _ in the name would act as a wildcard.
            cmd.Parameters.AddWithValue("@NomEpreuve", If(NOM_COURSE_COURANTE, ""))

            Dim myReader As OleDb.OleDbDataReader = cmd.ExecuteReader()

            'boucle de chargement des données
            If myReader.HasRows Then

                While myReader.Read()

                    'ajouter une ligne vierge dans le tableau de données
                    DataGridView1.Rows.Add()

                    'remplir au fur et à mesure les valeurs récupérer
                    'champ rang dans tableau rang de la base
                    DataGridView1.Rows(i).Cells("Classement").Value = myReader(0)

                    'champ Chrono dans tableau Chrono la base
                    DataGridView1.Rows(i).Cells("Chrono").Value = myReader(1)

                    'champ dossard dans tableau dossard le base
                    DataGridView1.Rows(i).Cells("Dossard").Value = myReader(2)

                    'chement de ligne (sigle i devient i+1)
                    i += 1
                End While

            End If
            'fermer la connection du reader
            myReader.Close()
            'fermer la conection de la base
            cn.Close()


        End If

        ToolStripNbArrivees.Text = DataGridView1.RowCount

        'initialisation de l'onglet chrono
        ToolStripStatusLabel5.Text = ETAT_COURSE_COURANTE

        'mise à jour de la Barre d'etat
        formatChronoDansBarreDEtat()

        'affichage des elements de saisie d'arrivées au besoin
        BoutonsVisibles()

    End Sub

    Private Sub QuitterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub EnregistrerLaCourseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerLaCourseToolStripMenuItem.Click

        'sauvegarder la tableau de chronométrage dans la base 
        EnregistrerTableauChronoEnBase_new()

    End Sub

    Private Sub CourseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CourseToolStripMenuItem.Click

    End Sub

    Private Sub ToolStripStatusFormatChrono_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusFormatChrono.Click
        OptionChrono.ShowDialog()
    End Sub

    Private Sub ToolStripStatusLabelTypeAffichage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabelTypeAffichage.Click
        OptionChrono.ShowDialog()
    End Sub
    Public Sub formatChronoDansBarreDEtat()

        ' The labels follow the stored FORMATCHRONO and TYPEAFFICHAGE, not the _ENCOURS values. An
        ' unknown value leaves the label text unchanged.
        Select Case FORMATCHRONO

            Case "HHMMSS"
                ToolStripStatusFormatChrono.Text = "HH:MM:SS"
                LabelCompteur.Text = "00:00:00"

            Case "HHMMSScc"
                ToolStripStatusFormatChrono.Text = "HH:MM:SS:cc"
                LabelCompteur.Text = "00:00:00.00"

            Case "MMSS"
                ToolStripStatusFormatChrono.Text = "MM:SS"
                LabelCompteur.Text = "00:00"

            Case "MMSScc"
                ToolStripStatusFormatChrono.Text = "MM:SS:cc"
                LabelCompteur.Text = "00:00.00"

        End Select

        Select Case TYPEAFFICHAGE
            Case "chrono"
                ToolStripStatusLabelTypeAffichage.Text = "Chrono"

            Case "montre"
                ToolStripStatusLabelTypeAffichage.Text = "Montre"

        End Select

    End Sub

    Private Sub DataGridView1_UserDeletedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView1.UserDeletedRow

    End Sub
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'sauvegarder la tableau de chronométrage dans la base 
        EnregistrerTableauChronoEnBase_new()
    End Sub


    Private Sub ClasserParOrdreChronoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClasserParOrdreChronoToolStripMenuItem.Click
        ClasserParOrdreChrono()
    End Sub

    Private Sub VérifierLaCohérenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VérifierLaCohérenceToolStripMenuItem.Click

        'sauvegarder la tableau de chronométrage dans la base 
        EnregistrerTableauChronoEnBase_new()

        VerificationCoherence()

    End Sub

    Private Sub FichierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FichierToolStripMenuItem.Click

    End Sub


End Class
