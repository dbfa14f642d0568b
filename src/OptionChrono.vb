''' <summary>
''' Options dialog for the chronometer. On load it copies FrmChrono's current settings into its
''' radio buttons and check boxes. While the user edits, its CheckedChanged handlers keep the
''' dependent controls enabled or disabled in step. AppliquerOptions writes the choices back to
''' FrmChrono and saves the rounding flag as a setting. It updates the *_ENCOURS copies only when
''' the current race has not started; otherwise it tells the user the options apply next time.
''' </summary>
Public Class OptionChrono

    ''' <summary>
    ''' Stays True until OptionChrono_Load has filled every control, so handlers can tell load-time
    ''' changes from user clicks; only RadioButton2_Click reads it.
    ''' </summary>
    Public DEMARRAGE As Boolean = True

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Button9 applies and closes, Button11 only applies, and Button10 closes without applying.
        AppliquerOptions()
        Me.Close()
    End Sub
    Private Sub AppliquerOptions()


        ' The format tests are independent Ifs, so if no format button is checked, FORMATCHRONO
        ' keeps its previous value.
        If Me.RadioButtonHHMMSS.Checked Then
            FrmChrono.FORMATCHRONO = "HHMMSS"
        End If
        If Me.RadioButtonHHMMSScc.Checked Then
            FrmChrono.FORMATCHRONO = "HHMMSScc"
        End If
        If Me.RadioButtonMMSS.Checked Then
            FrmChrono.FORMATCHRONO = "MMSS"
        End If
        If Me.RadioButtonMMSScc.Checked Then
            FrmChrono.FORMATCHRONO = "MMSScc"
        End If
        If Me.RadioButton1.Checked Then
            FrmChrono.TYPEAFFICHAGE = "chrono"
        End If
        If Me.RadioButton2.Checked Then
            FrmChrono.TYPEAFFICHAGE = "montre"
        End If
        ' TEMPSREEL uses "YES"/"NO" while ARRONDI uses "Y"/"N"; OptionChrono_Load compares against
        ' these exact strings.
        If Me.CheckBoxTempsReel.Checked Then
            FrmChrono.TEMPSREEL = "YES"
        Else
            FrmChrono.TEMPSREEL = "NO"
        End If
        If Me.CheckBoxArrondi.Checked Then
            FrmChrono.ARRONDI = "Y"
            ' Rounding is the only option persisted here, under app "frte", section "ListItem",
            ' key "ARR"; the other options are only written to FrmChrono fields.
            SaveSetting("frte", "ListItem", "ARR", "Y")
        Else
            FrmChrono.ARRONDI = "N"
            SaveSetting("frte", "ListItem", "ARR", "N")
        End If
        FrmChrono.BoutonsVisibles()
        ' The *_ENCOURS fields are what the running race uses, so they are refreshed only before
        ' the start, and a race in progress keeps its original format.
        If FrmChrono.ETAT_COURSE_COURANTE = "Pas commencée" Then
            FrmChrono.FORMATCHRONO_ENCOURS = FrmChrono.FORMATCHRONO
            FrmChrono.TYPEAFFICHAGE_ENCOURS = FrmChrono.TYPEAFFICHAGE
            FrmChrono.TEMPSREEL_ENCOURS = FrmChrono.TEMPSREEL
            FrmChrono.formatChronoDansBarreDEtat()

        Else
            MsgBox("Les nouvelles options s'appliqueront pour la prochaine course ou pour le prochain tableau de temps")
        End If


    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Watch display allows only hour formats, so a minutes format is moved to its hour
        ' equivalent first (MMSScc becomes HHMMSScc, MMSS becomes HHMMSS). The minutes buttons are
        ' then disabled.
        If Me.RadioButton2.Checked Then
            If Me.RadioButtonMMSScc.Checked Then
                RadioButtonHHMMSScc.Checked = True
            End If
            If Me.RadioButtonMMSS.Checked Then
                RadioButtonHHMMSS.Checked = True
            End If
            ' donc inversion
            Me.RadioButtonMMSS.Enabled = False
            Me.RadioButtonMMSScc.Enabled = False


        Else
            Me.RadioButtonMMSS.Enabled = True
            Me.RadioButtonMMSScc.Enabled = True
        End If
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub OptionChrono_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setting Checked raises the CheckedChanged handlers, so enabled states are worked out
        ' during load. The format is set before the display type so that RadioButton2's handler
        ' sees the chosen format.
        Select Case FrmChrono.FORMATCHRONO
            Case "HHMMSS"
                Me.RadioButtonHHMMSS.Checked = True
            Case "HHMMSScc"
                Me.RadioButtonHHMMSScc.Checked = True
            Case "MMSS"
                Me.RadioButtonMMSS.Checked = True
            Case "MMSScc"
                Me.RadioButtonMMSScc.Checked = True
        End Select
        Select Case FrmChrono.TYPEAFFICHAGE
            Case "chrono"
                Me.RadioButton1.Checked = True
            Case "montre"
                Me.RadioButton2.Checked = True
        End Select
        Select Case FrmChrono.TEMPSREEL
            Case "YES"
                Me.CheckBoxTempsReel.Checked = True
                ' The two boxes mirror each other. Setting a box to the value it already has
                ' raises no event, so the mirroring stops after one step.
                Me.CheckBoxDifféré.Checked = False
            Case "NO"
                Me.CheckBoxTempsReel.Checked = False
                Me.CheckBoxDifféré.Checked = True
        End Select

        If FrmChrono.ARRONDI = "Y" Then
            Me.CheckBoxArrondi.Checked = True
        Else
            Me.CheckBoxArrondi.Checked = False
        End If
        DEMARRAGE = False
    End Sub

    Private Sub CheckBoxTempsReel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTempsReel.CheckedChanged
        ' Keeps real-time and delayed as an exclusive pair; CheckBoxDifféré_CheckedChanged sets
        ' this box back, and the recursion ends once values match.
        Me.CheckBoxDifféré.Checked = Not (Me.CheckBoxTempsReel.Checked)
        ' In real-time mode, the same watch-display restriction as in RadioButton2_CheckedChanged
        ' is applied again.
        If Me.CheckBoxTempsReel.Checked Then
            Me.RadioButton1.Enabled = True
            Me.RadioButton2.Enabled = True
            If Me.RadioButton2.Checked Then
                If Me.RadioButtonMMSScc.Checked Then
                    RadioButtonHHMMSScc.Checked = True
                End If
                If Me.RadioButtonMMSS.Checked Then
                    RadioButtonHHMMSS.Checked = True
                End If
                ' donc inversion
                Me.RadioButtonMMSS.Enabled = False
                Me.RadioButtonMMSScc.Enabled = False


            Else
                Me.RadioButtonMMSS.Enabled = True
                Me.RadioButtonMMSScc.Enabled = True
            End If
        End If

    End Sub

    Private Sub CheckBoxDifféré_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDifféré.CheckedChanged
        Me.CheckBoxTempsReel.Checked = Not (Me.CheckBoxDifféré.Checked)
        ' Delayed mode re-enables all four formats, even when watch display is selected.
        If Me.CheckBoxDifféré.Checked Then
            Me.RadioButtonHHMMSS.Enabled = True
            Me.RadioButtonHHMMSScc.Enabled = True
            Me.RadioButtonMMSS.Enabled = True
            Me.RadioButtonMMSScc.Enabled = True
        End If

    End Sub
    Private Sub RadioButtonHHMMSS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonHHMMSS.CheckedChanged
        ' Rounding is greyed out only for HHMMSS. Its checked value is kept, and AppliquerOptions
        ' still saves it.
        If Me.RadioButtonHHMMSS.Checked Then
            Me.CheckBoxArrondi.Enabled = False
        Else
            Me.CheckBoxArrondi.Enabled = True
        End If


    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        If Not Me.DEMARRAGE Then

        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        AppliquerOptions()

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Opens the OptionsChrono topic of the help file, located by a relative path.
        Help.ShowHelp(Me, "Aide-Chrono-Sport.chm", HelpNavigator.Topic, "html/OptionsChrono.htm")
    End Sub
End Class
