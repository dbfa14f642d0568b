' Banc d'essai commun à tous les tests : dossier de données temporaire (la base est recopiée du
' modèle par le programme lui-même), un seul fil d'exécution pour les fenêtres, et réponses
' automatiques aux boîtes de dialogue modales (MsgBox, InputBox, fenêtres ouvertes par ShowDialog).
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Banc

    Private ReadOnly Taches As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private Fil As Threading.Thread
    Private WithEvents Veille As Timer
    Private ReadOnly Traitees As New HashSet(Of Form)

    ''' <summary>Réponses aux prochaines fenêtres modales, dans l'ordre : un DialogResult, ou une
    ''' action qui reçoit la fenêtre (remplir un champ, cliquer un bouton...).</summary>
    Public ReadOnly Reponses As New Queue(Of Object)

    ''' <summary>Fenêtres modales vues depuis le début de l'appel de UI : « titre : message ».</summary>
    Public ReadOnly Vues As New List(Of String)

    ''' <summary>Les fenêtres du programme, telles que le programme les joint (instances par défaut).</summary>
    Friend ReadOnly Property Formes As Global.WindowsApplication1.My.MyProject.MyForms
        Get
            Return Global.WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Exécute l'action sur le fil des fenêtres ; la première fois, le dossier de données
    ''' pointe vers un dossier temporaire et les réglages du programme sont effacés.</summary>
    Public Sub UI(action As Action)
        SyncLock Taches
            If Fil Is Nothing Then
                Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Path.GetTempPath(), "csport-" & Guid.NewGuid().ToString("N")))
                Try : DeleteSetting("frte") : Catch : End Try
                Fil = New Threading.Thread(Sub()
                                               For Each a In Taches.GetConsumingEnumerable() : a() : Next
                                           End Sub)
                Fil.SetApartmentState(Threading.ApartmentState.STA)
                Fil.IsBackground = True
                Fil.Start()
            End If
        End SyncLock
        Dim erreur As Exception = Nothing
        Dim fini As New Threading.ManualResetEventSlim()
        Taches.Add(Sub()
                       Reponses.Clear() : Vues.Clear()
                       If Veille Is Nothing Then Veille = New Timer With {.Interval = 100} : Veille.Start()
                       Try
                           action()
                       Catch ex As Exception
                           erreur = ex
                       Finally
                           fini.Set()
                       End Try
                   End Sub)
        fini.Wait()
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
    End Sub

    ''' <summary>Laisse passer les messages de fenêtres pendant ms millisecondes.</summary>
    Public Sub Attendre(ms As Integer)
        Dim fin = Now.AddMilliseconds(ms)
        While Now < fin
            Application.DoEvents() : Threading.Thread.Sleep(10)
        End While
    End Sub

    ' Donne la réponse suivante à chaque nouvelle fenêtre modale (Annuler quand il n'y en a plus).
    Private Sub Veille_Tick(sender As Object, e As EventArgs) Handles Veille.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible OrElse Traitees.Contains(f) Then Continue For
            Traitees.Add(f)
            Dim oubli As FormClosedEventHandler = Nothing
            oubli = Sub()
                        Traitees.Remove(f) : RemoveHandler f.FormClosed, oubli
                    End Sub
            AddHandler f.FormClosed, oubli
            Dim message = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Vues.Add(f.Text & " : " & If(message Is Nothing, "", message.GetValue(f)))
            Dim r As Object = If(Reponses.Count > 0, Reponses.Dequeue(), DialogResult.Cancel)
            If TypeOf r Is DialogResult Then f.DialogResult = r Else f.BeginInvoke(r, f)
        Next
    End Sub

End Module
