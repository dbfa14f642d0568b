' Fenêtre de commande (CommanderPro) et déverrouillage (deve), par les gestionnaires du programme.
Public Class CommandeTests

    ' La fenêtre principale montrée (la liste des courses de son premier affichage refermée).
    Private Shared Function Principale() As FrmChrono
        Dim f = Banc.Formes.FrmChrono
        ' The 300 ms pause lets the main window finish its first display, including closing the
        ' course list it opens, before its menus are clicked.
        If Not f.Visible Then f.Show() : Banc.Attendre(300)
        Return f
    End Function

    ' Nouveau démarrage : la fenêtre principale est fermée (Oui à « quitter ? »), puis rouverte.
    Private Shared Function Redemarrer() As FrmChrono
        ' The Yes is queued before Close because the quit confirmation takes its answer from the
        ' queue; it is queued only when the window is visible, so no stray answer is left for a
        ' later dialog.
        If Banc.Formes.FrmChrono.Visible Then Banc.Reponses.Enqueue(DialogResult.Yes) : Banc.Formes.FrmChrono.Close()
        Return Principale()
    End Function

    <Fact>
    Public Sub TotalSuitPalierEtLivraison()
        Dim totaux As New List(Of String)
        Banc.UI(Sub()
                    Dim f = Principale()
                    ' The cast makes the lambda an Action(Of Form), like the other queued window
                    ' actions, so it drives the order window that the menu click below opens.
                    Banc.Reponses.Enqueue(CType(Sub(w)
                                                    Dim c = DirectCast(w, CommanderPro)
                                                    c.Refresh()
                                                    ' Each pair of choices is set before the total is
                                                    ' read, so each reading is the total for that pair:
                                                    ' the first for the first pair, the second for the
                                                    ' last pair.
                                                    c.RadioButton1.Checked = True : c.RadioButtonCD.Checked = True
                                                    totaux.Add(c.LabelTotalTTC.Text)
                                                    c.RadioButton8.Checked = True : c.RadioButtonTL.Checked = True
                                                    totaux.Add(c.LabelTotalTTC.Text)
                                                    c.Close()
                                                End Sub, Action(Of Form)))
                    f.VersionComplèteToolStripMenuItem.PerformClick()
                End Sub)
        Assert.Equal({"Total TTC  : 44,90 €", "Total TTC  : 149,00 €"}, totaux)
    End Sub

    <Fact>
    Public Sub CodeFauxLaisseLEssaiApresRedemarrage()
        Banc.UI(Sub()
                    ' A new configuration folder for each run makes ApplicationData resolve to an
                    ' empty place on Mono, so the file read below holds only what this code entry
                    ' wrote.
                    Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Path.GetTempPath(), "csport-config-" & Guid.NewGuid().ToString("N")))
                    Dim f = Redemarrer()
                    Banc.Reponses.Enqueue(CType(Sub(w)
                                                    Dim d = DirectCast(w, deve)
                                                    d.TextBoxCode.Text = "12345678"
                                                    d.ButtonValider.PerformClick()
                                                End Sub, Action(Of Form)))
                    f.DévérToolStripMenuItem.PerformClick()
                    Dim fichier = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + f.PrintSc("YBjjc]k") + f.PrintSc("YQRZZ_pld_[.\mg")
                    ' The typed code, though wrong, ends the stored file's content.
                    Assert.EndsWith("12345678", File.ReadAllText(fichier))
                    ' The restart reads its state back from that same folder, so the values
                    ' checked next come from a stored wrong code.
                    f = Redemarrer()
                    Assert.Equal(1, f.STATUTL)
                    Assert.Equal("0", f.ComboBoxLabel.Tag)
                    Assert.Equal(f.PrintSc("zWcf]g Qm^ck - E]ppX`e S'én_idRkXgl iX^`cé] à 20 blbdXa\q"), f.Text)
                End Sub)
    End Sub

End Class
