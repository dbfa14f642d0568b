''' <summary>
''' Lets the user correct the current race's start time and then turn it into chrono results. On
''' load, the stored time string is split at fixed positions into hour, minute and second boxes. Key
''' filters admit only digits and control keys, and text-change handlers clear values that are out
''' of range and move focus ahead. Button1 rebuilds the time in the same layout, saves it through
''' FrmChrono's sequence table adapter and calls FrmChrono.ConvertirHeureEnChrono. Only when that
''' call succeeds is the main form switched back to chrono display with the race marked finished.
''' </summary>
Public Class ConvertHeuresEnChrono

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ConvertHeuresEnChrono_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'remplissage des champs avec l'heure dans la base de donnée
        Dim heure As String = FrmChrono.LireDonneesTableSequence(FrmChrono.NOM_COURSE_COURANTE, "Heure")
        ' Characters 1-2 are hours, 4-5 minutes and 7-8 seconds, so "08h30:15" gives 08, 30 and
        ' 15; a shorter string leaves the later boxes empty.
        TextBoxHeures.Text = Mid(heure, 1, 2)
        TextBoxMinutes.Text = Mid(heure, 4, 2)
        TextBoxSecondes.Text = Mid(heure, 7, 2)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Only the hours are required; empty minutes or seconds become "00".
        If Trim(TextBoxHeures.Text) <> "" Then
            If Trim(TextBoxMinutes.Text) = "" Then TextBoxMinutes.Text = "00"
            If Trim(TextBoxSecondes.Text) = "" Then TextBoxSecondes.Text = "00"


            TextBoxHeures.Text = FrmChrono.CompleteZerosAGauche(TextBoxHeures.Text, 2)
            TextBoxMinutes.Text = FrmChrono.CompleteZerosAGauche(TextBoxMinutes.Text, 2)
            TextBoxSecondes.Text = FrmChrono.CompleteZerosAGauche(TextBoxSecondes.Text, 2)

        Else
            MsgBox("L'heure de départ n'est pas correctement renseignée")

            Exit Sub
        End If


        ' This is the same layout that the load handler splits, so a saved time reloads correctly,
        ' for example 07, 05 and 00 give "07h05:00".
        Dim HeureCorrigee As String = TextBoxHeures.Text & "h" & TextBoxMinutes.Text & ":" & TextBoxSecondes.Text


        'MAJ de l'heure de départ dans la table des séquences
        FrmChrono.SequenceTableAdapter.MettreAJourHeureDepart(HeureCorrigee, FrmChrono.NOM_COURSE_COURANTE)


        ' The start time is already saved before this call, so it stays updated even when
        ' conversion returns False; the display mode and race state change only on True.
        If FrmChrono.ConvertirHeureEnChrono(HeureCorrigee) = True Then 'si l'heure est cohérente et les résultats ont été calculés
            'REPASSAGE dans le mode normal
            FrmChrono.TYPEAFFICHAGE_ENCOURS = "chrono"
            FrmChrono.ETAT_COURSE_COURANTE = "Finie"
            FrmChrono.ToolStripStatusLabel5.Text = FrmChrono.ETAT_COURSE_COURANTE
        End If

        ' The dialog closes whether or not the conversion succeeded.
        Me.Close()


    End Sub

    Private Sub TextBoxHeures_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxHeures.KeyPress
        ' Codes below 32, such as backspace, pass so editing still works, and 48 to 57 are the
        ' digits 0-9; every other key is swallowed.
        If Asc(e.KeyChar) < 32 Then
            e.Handled = False
        ElseIf (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
            e.Handled = False
        Else e.Handled = True
        End If
    End Sub

    Private Sub TextBoxHeures_TextChanged(sender As Object, e As EventArgs) Handles TextBoxHeures.TextChanged
        ' Val of empty text is 0, so clearing the box passes; 25 or more clears it, while 24 is
        ' accepted. Two digits move focus to minutes.
        If Val(TextBoxHeures.Text) <= 24 Then
            If TextBoxHeures.Text.Length = 2 Then TextBoxMinutes.Focus()
        Else
            TextBoxHeures.Text = ""
        End If
    End Sub

    Private Sub TextBoxMinutes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxMinutes.KeyPress
        If Asc(e.KeyChar) < 32 Then
            e.Handled = False
        ElseIf (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
            e.Handled = False
        Else e.Handled = True
        End If
    End Sub

    Private Sub TextBoxMinutes_TextChanged(sender As Object, e As EventArgs) Handles TextBoxMinutes.TextChanged
        ' Minutes follow the same rule with 59 as the limit.
        If Val(TextBoxMinutes.Text) <= 59 Then
            If TextBoxMinutes.Text.Length = 2 Then TextBoxSecondes.Focus()
        Else
            TextBoxMinutes.Text = ""
        End If
    End Sub


    Private Sub TextBoxSecondes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxSecondes.KeyPress
        If Asc(e.KeyChar) < 32 Then
            e.Handled = False
        ElseIf (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
            e.Handled = False
        Else e.Handled = True
        End If
    End Sub
    Private Sub TextBoxSecondes_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSecondes.TextChanged
        ' Seconds are the last box, so nothing takes focus after them.
        If Val(TextBoxSecondes.Text) <= 59 Then
        Else
            TextBoxSecondes.Text = ""
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Help.ShowHelp(Me, "Aide-Chrono-Sport.chm", HelpNavigator.Topic, "html/ConversionHeureArriveeChrono.htm")
    End Sub
End Class
