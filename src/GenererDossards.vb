''' <summary>
''' Dialog that reads a start and end bib number, rejects non-positive or reversed ranges, asks the
''' user to confirm the count, then passes the range to GestionParticipants.generationDossards and
''' closes.
''' </summary>
Public Class GenererDossards

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Debut As Integer
        Dim Fin As Integer
        Dim Reponse As String

        ' Val reads only the leading number, so empty or non-numeric text becomes 0 and fails the
        ' check below.
        Debut = CInt(Val(TextBoxdebut.Text))
        Fin = CInt(Val(TextBoxFin.Text))
        If Debut <= 0 Or Fin <= 0 Then
            MsgBox("numéro de dossard incorrect")
            Return
        End If
        If Debut > Fin Then
            MsgBox("le numéro de fin doit être supérieur au numéro de début")
            Return
        End If

        ' The count is inclusive: start 5 and end 8 gives 4 bibs.
        Reponse = MsgBox("Confirmez-vous la création de " & CStr(Fin - Debut + 1) & " dossards ?", MsgBoxStyle.YesNo, "création des dossards")
        ' Declining creates nothing and leaves the dialog open.
        If Reponse = MsgBoxResult.No Then Exit Sub

        GestionParticipants.generationDossards(Debut, Fin)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without generating anything.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub TextBoxdebut_TextChanged(sender As Object, e As EventArgs) Handles TextBoxdebut.TextChanged

    End Sub
End Class
