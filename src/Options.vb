''' <summary>
''' Options dialog for up to three custom labels, each with a "shown" flag, kept in the
''' "frte"/"ListItem" section through GetSetting and SaveSetting. On load, the saved values fill the
''' text boxes and check boxes. Typing in a box ticks or clears its check box. Both OK and Button4
''' run Appliquer_changement, which saves the values and then asks GestionParticipants to refresh
''' its labels; OK then closes the form, while Button4 leaves it open.
''' </summary>
Public Class Options

    Private Sub Options_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBoxPerso1.Text = GetSetting("frte", "ListItem", "LIB1")
        TextBoxPerso2.Text = GetSetting("frte", "ListItem", "LIB2")
        TextBoxPerso3.Text = GetSetting("frte", "ListItem", "LIB3")
        ' Flags load after the texts because setting Text fires the TextChanged handlers, which
        ' tick the boxes; these lines then replace that with the saved flag, turned from the
        ' string "True"/"False" (default "False") into a Boolean.
        CheckAff1.Checked = GetSetting("frte", "ListItem", "LIB1_VIS", "False")
        CheckAff2.Checked = GetSetting("frte", "ListItem", "LIB2_VIS", "False")
        CheckAff3.Checked = GetSetting("frte", "ListItem", "LIB3_VIS", "False")
    End Sub

    Private Sub ChDefautDevise_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckAff1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckAff1.CheckedChanged

    End Sub

    Private Sub ButtonAnnuler_Click(sender As Object, e As EventArgs) Handles ButtonAnnuler.Click
        Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Appliquer_changement()
    End Sub

    Private Sub Appliquer_changement()
        ' The exact text "EEe" clears the box, deletes background.mui under the ApplicationData
        ' "System" folder, and ends the whole application at once, so nothing below runs and no
        ' setting is saved.
        If TextBoxPerso3.Text = "EEe" Then
            TextBoxPerso3.Text = ""
            Dim rep As String
            Dim repertoire As String
            Dim folderpath As String
            repertoire = "\System"
            rep = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
            folderpath = rep + repertoire
            Kill(folderpath & "\" & "background.mui")
            End
        End If
        ' A label is saved only when its trimmed text is not empty and its box is ticked.
        ' Otherwise only the flag becomes "False" and the old label stays stored; for example "  "
        ' with a tick saves LIB1_VIS = "False".
        If Trim(TextBoxPerso1.Text) <> "" And CheckAff1.Checked = True Then
            SaveSetting("frte", "ListItem", "LIB1", TextBoxPerso1.Text)
            SaveSetting("frte", "ListItem", "LIB1_VIS", "True")
        Else
            SaveSetting("frte", "ListItem", "LIB1_VIS", "False")
        End If
        If Trim(TextBoxPerso2.Text) <> "" And CheckAff2.Checked = True Then
            SaveSetting("frte", "ListItem", "LIB2", TextBoxPerso2.Text)
            SaveSetting("frte", "ListItem", "LIB2_VIS", "True")
        Else
            SaveSetting("frte", "ListItem", "LIB2_VIS", "False")
        End If
        If Trim(TextBoxPerso3.Text) <> "" And CheckAff3.Checked = True Then
            SaveSetting("frte", "ListItem", "LIB3", TextBoxPerso3.Text)
            SaveSetting("frte", "ListItem", "LIB3_VIS", "True")
        Else
            SaveSetting("frte", "ListItem", "LIB3_VIS", "False")
        End If
        ' Runs after all three writes, so the refresh reads the new values.
        GestionParticipants.LibellePersonnalise()
    End Sub

    Private Sub OkBouton_Click(sender As Object, e As EventArgs) Handles OkBouton.Click
        ' Saves before closing, so a Cancel (ButtonAnnuler) close saves nothing.
        Appliquer_changement()
        Close()
    End Sub

    Private Sub TextBoxPerso1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPerso1.TextChanged
        ' The check uses raw Length, not Trim, so a text of spaces ticks the box even though
        ' saving treats it as blank.
        If TextBoxPerso1.Text.Length > 0 Then
            CheckAff1.Checked = True
        Else
            CheckAff1.Checked = False
        End If
    End Sub

    Private Sub TextBoxPerso2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPerso2.TextChanged
        If TextBoxPerso2.Text.Length > 0 Then
            CheckAff2.Checked = True
        Else
            CheckAff2.Checked = False
        End If
    End Sub

    Private Sub TextBoxPerso3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPerso3.TextChanged
        If TextBoxPerso3.Text.Length > 0 Then
            CheckAff3.Checked = True
        Else
            CheckAff3.Checked = False
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Opens the topic inside the help file named by a relative path.
        Help.ShowHelp(Me, "Aide-Chrono-Sport.chm", HelpNavigator.Topic, "html/GestionParticipants.htm")
    End Sub

End Class
