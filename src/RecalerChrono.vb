' A dialog for setting the stopwatch to a new time. Three digit-only boxes collect hours, minutes
' and seconds, and focus moves to the next box once two characters are typed. Minutes or seconds
' above 59 are cleared. Button1 sends the three texts to FrmChrono.RecalageChrono and closes,
' while Button3 closes without sending anything.
Public Partial Class recalerChrono
    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub recalerChrono_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click


        ' The fields are passed as raw strings and may be empty, and this form never range-checks
        ' hours.
        FrmChrono.RecalageChrono(TextHH.Text, TextMM.Text, TextSS.Text)
        Close()

    End Sub

    Private Sub TextHH_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextHH.KeyPress

        ' Control keys such as Backspace (codes below 32) and digits 0–9 (codes 48 to 57) go
        ' through, and setting Handled swallows every other key.
        If Asc(e.KeyChar) < 32 Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub TextHH_TextChanged(sender As Object, e As EventArgs) Handles TextHH.TextChanged
        ' Hours are not capped, so typing "99" also moves focus on.
        If TextHH.Text.Length = 2 Then TextMM.Focus()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Close()
    End Sub

    Private Sub TextMM_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextMM.KeyPress

        If Asc(e.KeyChar) < 32 Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub TextMM_TextChanged(sender As Object, e As EventArgs) Handles TextMM.TextChanged

        ' Val reads the leading digits, so "75" clears the box, "59" is kept and moves focus to
        ' seconds, and an empty box counts as 0.
        If Val(TextMM.Text) > 59 Then
            TextMM.Text = ""
        Else
            If TextMM.Text.Length = 2 Then TextSS.Focus()
        End If

    End Sub

    Private Sub TextSS_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextSS.KeyPress
        If Asc(e.KeyChar) < 32 Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextSS_TextChanged(sender As Object, e As EventArgs) Handles TextSS.TextChanged

        ' Seconds follow the same 59 limit but move focus nowhere, since this is the last field.
        If Val(TextSS.Text) > 59 Then
            TextSS.Text = ""
        Else

        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Help.ShowHelp(Me, "Aide-Chrono-Sport.chm", HelpNavigator.Topic, "html/RecalerChrono.htm")
    End Sub
End Class
