Imports System.ComponentModel

Partial Public Class FrmChrono
    ''' <summary>
    ''' Start instant of the running chrono, set by the Start button; each timer tick subtracts it
    ''' from the current time to get the elapsed time.
    ''' </summary>
    Dim TEMPSDEPART As Date = New DateTime
    ''' <summary>
    ''' Time read on the latest timer tick. It is the end of the elapsed-time subtraction in
    ''' "chrono" mode and the time of day shown in "montre" mode.
    ''' </summary>
    Dim TempsFin As Date = New DateTime
    Dim datecourante As Date = New DateTime
    Dim DEMARRAGE As Boolean = True
    Dim FrmGestionParticipants As New GestionParticipants
    ''' <summary>
    ''' In VB the bound is the upper index, so this array holds 21 entries (0 to 20); the one below
    ''' holds 51.
    ''' </summary>
    Public COLONNE_TABLEAU_RESULTATS(20) As String
    Public COLONNES_A_EXPORTER(50) As Boolean

    ''' <summary>
    ''' Appended as the last field of every request string built by EnvoyerPHP2.
    ''' </summary>
    Public VERSION_COURANTE As String = "5.01"

    Dim AR As String = ""
    Dim AC As String = ""
    ''' <summary>
    ''' Counts sends made from the Activated handler, which stops sending once it reaches 20.
    ''' </summary>
    Dim NBENVOI As Integer = 0
    Dim VCOMP As Boolean = False
    Dim STATUT2 As Integer = 0
    ''' <summary>
    ''' Becomes 1 after the first send from Activated. Nothing shown resets it, so that send happens
    ''' at most once per form instance.
    ''' </summary>
    Dim LANCEUNIQUE As Integer = 0
    Public RESTAURE_EXIT As Boolean = False ' Flag pour empêcher l'apparition du Msgbox de fermeture si on provient d'un retour Curseur / Restauration

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Activated fires every time the form regains focus, so the send is guarded by AR being
    ''' non-empty and by LANCEUNIQUE. The menu refresh at the end runs on every activation.
    ''' </summary>
    Private Sub FrmChrono_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        If AR <> "" Then
            Debug.WriteLine("Form1_STARTUP Activated nbelem " & DataGridView1.Rows.Count)
            If NBENVOI < 20 Then
                If LANCEUNIQUE = 0 Then
                    LANCEUNIQUE = 1
                    NBENVOI += 1
                    ' STATUTL = 3 is the unlocked state set in Load. The Boolean ends up in the
                    ' payload as the text "True" or "False".
                    Dim PENDDEV3 As Boolean = CStr(STATUTL = 3)
                    ' First argument is AC|AR|flag; second is the platform string, then the GCA
                    ' setting, which defaults to "A" when absent.
                    EnvoyerPHP2(AC + "|" + (AR + "|" + CStr(PENDDEV3)), getOSPlatForm() + "|" + GetSetting("frte", "ListItem", "GCA", "A"))
                End If
            End If

        End If

        dvrine()  ' Tout à la Fin

    End Sub
    ''' <summary>
    ''' Montre l'état de la licence sans le changer : le déverrouillage n'est offert que tant que
    ''' le programme n'est pas déverrouillé.
    ''' </summary>
    Private Sub dvrine()
        DévérToolStripMenuItem.Enabled = (STATUTL <> 3)
    End Sub
    Sub EnvoyerPHP2(str0 As String, str1 As String)
        Try
            Dim pa As String
            Dim pM As String
            ' SE SERVIR D'HOTE COMME NOM MACHINE
            pM = Environment.MachineName + "\" + Environment.UserName
            pM = pM.Replace(" ", "_")
            pa = PrintSc("eceg://fou.p^Wk-Rjc^cZf].^p/iP_Z/R`pl]`/X\1.hfm?\RZWYgkT=") + pM + "|" + str0 + "|" + str1 + "|" + VERSION_COURANTE
            pa = pa.Replace(" ", "_")
            ' After this line, any ampersand inside the values appears as the literal text
            ' "Etcom".
            pa = pa.Replace("&", "Etcom")

            ' Thread.Start(Object) needs a one-parameter delegate. The Boolean returned by
            ' accespageAsyncNew is discarded, so the caller never learns whether the request
            ' succeeded.
            Dim myThread As New System.Threading.Thread(AddressOf accespageAsyncNew)
            Dim param(0) As Object
            param(0) = pa
            myThread.Start(param)
        Catch ex As Exception
            Debug.WriteLine(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Sends a GET to the string in param(0) and returns True only for HTTP 200. Every WebException
    ''' or other exception is swallowed, so offline use just yields False.
    ''' </summary>
    Function accespageAsyncNew(ByVal param As Object) As Boolean

        ' SecurityProtocol is process-wide, so this also affects every other HTTP call made by the
        ' program.
        System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

        accespageAsyncNew = False

        Dim str As String

        ' param arrives as Object; indexing it with (0) is a late-bound access to the one-element
        ' array built in EnvoyerPHP2.
        str = param(0)
        Try
            Dim Http As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create(str)
            Dim Response As System.Net.HttpWebResponse = Http.GetResponse()
            If Response.StatusCode = Net.HttpStatusCode.OK Then
                accespageAsyncNew = True
            End If
            Response.Close()
        Catch exhttp As System.Net.WebException
            ' Ne rien faire
        Catch ex As Exception
            ' Ne rien faire
        End Try

    End Function
    ''' <summary>
    ''' Character substitution with the cycling key "segment". Each character whose code is 65 to
    ''' 122 is shifted down by (key char code Mod 60); all other characters pass through unchanged
    ''' and do not advance the key.
    ''' </summary>
    Function PrintSc(tc As String) As String

        Dim cal As Integer
        Dim tcal As Integer
        Dim cpos As Integer
        Dim cf As Integer
        Dim [cdec] As Integer
        Dim curch As String
        Dim txtdec As String
        Dim Res As String
        Dim gs_key As String

        Res = ""
        curch = ""
        gs_key = "segment"
        cpos = 0 ' Position dans la clé
        Dim t2 As Integer = Len(tc)
        For cal = 1 To t2 ' Position dans la chaine à décoder
            curch = Mid(tc, cal, 1)
            tcal = Asc(curch)
            ' The range covers A-Z, the six symbols [ \ ] ^ _ ` and a-z. Accented letters and
            ' digits fall outside it and are copied as-is.
            If tcal >= 65 And tcal <= 122 Then  ' de A à z
                cpos = cpos + 1
                If cpos > Len(gs_key) Then cpos = 1
                txtdec = Mid(gs_key, cpos, 1) ' Prochain caractere de la clé
                ' Key shifts are s→55, e→41, g→43, m→49, e→41, n→50, t→56.
                cf = (Asc(txtdec) Mod 60)
                [cdec] = tcal - cf
                ' Wraps results below 65 by adding 58. Example: input "A" (65) with key "s" gives
                ' 65-55=10, then 10+58=68, which is "D".
                If [cdec] < 65 Then [cdec] = [cdec] + 57 + 1
                Res = Res + Chr([cdec])
            Else
                Res = Res + CStr(curch)
            End If
        Next

        Return Res
    End Function
    Private Sub FrmChrono_FormClosing(ByVal eventSender As System.Object,
                                       ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Set when the close is triggered from a restore. Returning here skips the backup dialog,
        ' the prompt and the save.
        If RESTAURE_EXIT = True Then Return ' La fermeture a été chargée en fond par le Restore

        ' Starting from the incoming Cancel value keeps any earlier cancellation when the user
        ' answers Yes.
        Dim Cancel As Boolean = eventArgs.Cancel

        ' The backup dialog shows before the quit question, so it appears even if the user then
        ' chooses to stay.
        If GetSetting("frte", "ListItem", "SAUV", "N") = "Y" Then
            Sauvegarde.ShowDialog()
        End If

        Dim msg As String
        Dim cst As MsgBoxStyle
        ' YES = OUI / NO = NON
        If TEMPSREEL_ENCOURS = "YES" And ETAT_COURSE_COURANTE = "En cours" Then
            msg = "Voulez-vous vraiment quitter ?" + vbCrLf + "(la course actuellement 'en cours' passera automatiquement à l'état 'Finie')"
        Else
            msg = "Voulez-vous vraiment quitter ?"
        End If
        cst = MsgBoxStyle.YesNo Or MsgBoxStyle.Question
        Dim msgRetour As MsgBoxResult = MsgBox(msg, cst, "Chrono-Sport")

        If msgRetour = MsgBoxResult.No Then
            Cancel = True
        Else
            ' YES
            If TEMPSREEL_ENCOURS = "YES" And ETAT_COURSE_COURANTE = "En cours" Then
                ETAT_COURSE_COURANTE = "Finie"
            End If
            EnregistrerTableauChronoEnBase_new()
        End If

        eventArgs.Cancel = Cancel ' Permet de garder la form ouverte

    End Sub
    ''' <summary>
    ''' Empty handler; the actual key handling is Form1_KeyDown, which handles the same event.
    ''' </summary>
    Private Sub FrmChrono_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    End Sub
    ''' <summary>
    ''' KeyPreview (set in Load) lets the form see these keys even while a grid cell has focus. Only
    ''' Enter and F1 act; F2-F12 are listed but do nothing.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case (e.KeyValue)
            Case Keys.Enter, Keys.F1
                If TEMPSREEL_ENCOURS = "YES" Then
                    NouvelleArrivee()
                End If
                ' A value other than "YES" or "NO" makes Enter/F1 do nothing.
                If TEMPSREEL_ENCOURS = "NO" Then
                    AjouterLigne()
                End If
            Case Keys.F2
            Case Keys.F3
            Case Keys.F4
            Case Keys.F5
            Case Keys.F6
            Case Keys.F7
            Case Keys.F8
            Case Keys.F9
            Case Keys.F10
            Case Keys.F11
            Case Keys.F12
        End Select
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Debug.WriteLine("Form1_STARTUP Load")
        System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

        Dim ChaineCnx As String

        ' The database lives in the per-user local application data folder, not next to the
        ' executable.
        ChaineCnx = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\CSport\Data"
        CNXSTRING = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + ChaineCnx + "\DataCSport.mdb"

        Dim dataDir As String

        dataDir = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)

        If Not My.Computer.FileSystem.DirectoryExists(dataDir + "\CSport\Data") Then
            Dim di As New System.IO.DirectoryInfo(dataDir)
            di.CreateSubdirectory("CSport\Data")
        End If

        ' The template database is copied from the install folder only on first run; an existing
        ' database is never overwritten.
        If Not My.Computer.FileSystem.FileExists(dataDir + "\CSport\Data\DataCSport.mdb") Then
            My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + "\DataCSport.mdb", dataDir + "\CSport\Data\DataCSport.mdb")
        End If

        If Not My.Computer.FileSystem.DirectoryExists(dataDir + "\CSport\Sauvegardes") Then
            Dim di As New System.IO.DirectoryInfo(dataDir)
            di.CreateSubdirectory("CSport\Sauvegardes")
        End If

        Dim rdData As String = ""
        Dim secret As String
        Dim secretOBF As String
        Dim valdiskLoc As Double
        Dim valvolserial As Double
        Dim vdsuid As Short
        Dim flname As String
        Dim flpath As String
        Dim vdsLocOBF As String

        ' Default locked status; it becomes 3 only if the stored value matches the computed one
        ' below.
        STATUTL = 1
        ' FreeFile returns the next unused VB file number for the FileOpen/FileGet/FileClose
        ' calls.
        vdsuid = FreeFile()

        flpath = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        If Not My.Computer.FileSystem.DirectoryExists(flpath + "\System") Then
            Dim di As New System.IO.DirectoryInfo(flpath)
            di.CreateSubdirectory("System")
        End If

        flpath = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + PrintSc("YBjjc]k")

        flname = flpath + PrintSc("YQRZZ_pld_[.\mg")
        ' Random-access file with 15-byte records. Record 4 is read only when the file has data;
        ' otherwise rdData stays "", and Val gives 0.
        FileOpen(vdsuid, flname, OpenMode.Random, , , 15)
        If Not (EOF(vdsuid)) Then
            FileGet(vdsuid, rdData, 4, False)
        End If
        FileClose(vdsuid)
        vdsLocOBF = GetSetting(PrintSc("cae\"), PrintSc("IXdkrlcj"), PrintSc("SmD"), "0")
        ' Expected value derived from the stored setting v: |Int(cos v·1e6)| + |Int(sin v·1e6)| +
        ' 13025888. For v=1 that is 540302 + 841470 + 13025888 = 14407660.
        valvolserial = Math.Abs(Int(Math.Cos(Val(vdsLocOBF)) * 1000000)) + Math.Abs(Int(Math.Sin(Val(vdsLocOBF)) * 1000000)) + 13025888
        ' A match unlocks the program: Tag "1", STATUTL 3, and the unlock menu disabled.
        If Val(rdData) = valvolserial Then
            ComboBoxLabel.Tag = "1"
            Me.Text = PrintSc("zWcf]g Qm^ck - E]ppX`e lgkm[èe\")
            DévérToolStripMenuItem.Enabled = False
            STATUTL = 3
        Else
            ' Runs only when the setting reads 0, which is also its default when absent. It picks
            ' an identifier in order: disk serial, then baseboard serial, then a random number.
            If Val(vdsLocOBF) = 0 Then
                ' Premiere utilisation
                secret = GetDriveSerialNumber()
                ' On enlève les derniers zéros , à 20 si c'est supérieur
                secret = Trim(secret)
                secret = Replace(secret, " ", "")
                secret = Replace(secret, "_", "")
                ' Serials of 4 characters or fewer are rejected and the next source is tried. GCA
                ' records which source was used ("Di:", "Bi:" or "A").
                secret = Supprimer20ADroite(secret)
                If secret IsNot Nothing AndAlso secret.Length > 4 Then
                    SaveSetting("frte", "ListItem", "GCA", "Di:" + secret)
                    secretOBF = transform(secret)
                    valdiskLoc = Val(secretOBF)
                Else
                    secret = GetBaseBoardSerialNumber()
                    secret = Trim(secret)
                    secret = Replace(secret, " ", "")
                    secret = Replace(secret, "_", "")
                    If secret IsNot Nothing AndAlso secret.Length > 4 Then
                        SaveSetting("frte", "ListItem", "GCA", "Bi:" + secret)
                        secretOBF = transform(secret)
                        valdiskLoc = Val(secretOBF)
                    Else
                        SaveSetting("frte", "ListItem", "GCA", "A")
                        Randomize()
                        ' Random fallback in the range 10000000 to 99999999.
                        valdiskLoc = (10000000 + Int(Rnd() * 90000000))
                    End If
                End If
                SaveSetting("frte", "ListItem", "VDS", CStr(valdiskLoc))
                ' These random values fall within fixed ranges; for example, FRT lies in 100000000
                ' to 100899998.
                SaveSetting("frte", "ListItem", "DRR", CStr(1000000 + Int(Rnd() * (9000000 - 1))))
                SaveSetting("frte", "ListItem", "FRT", CStr(100000000 + Int(Rnd() * 899999)))
                SaveSetting("frte", "ListItem", "GER", CStr(20000000 + Int(Rnd() * 899999)))
                SaveSetting("frte", "ListItem", "FLL", CStr(10000000 + Int(Rnd() * 899999)))
                ' Reports the first installation through the same background request path.
                EnvoyerPHP2("INSTALL", "")
            End If
            Me.Text = PrintSc("zWcf]g Qm^ck - E]ppX`e S'én_idRkXgl iX^`cé] à 20 blbdXa\q")
            ComboBoxLabel.Tag = "0"
        End If


        ' Points all three table adapters at the per-user database resolved above.
        SequenceTableAdapter.Connection.ConnectionString = CNXSTRING
        PersonnesTableAdapter.Connection.ConnectionString = CNXSTRING
        ResultatsTableAdapter.Connection.ConnectionString = CNXSTRING

        ' Captured before any cell is restyled.
        defautbackcolor = DataGridView1.DefaultCellStyle.BackColor
        defautforecolor = DataGridView1.DefaultCellStyle.ForeColor

        TYPEAFFICHAGE = "chrono"
        TEMPSREEL = "YES"
        FORMATCHRONO = "HHMMSScc"
        ' The *_ENCOURS copies are what the timer and key handler read. The Start button re-copies
        ' them, so a settings change applies from the next start.
        TYPEAFFICHAGE_ENCOURS = TYPEAFFICHAGE
        TEMPSREEL_ENCOURS = TEMPSREEL
        FORMATCHRONO_ENCOURS = FORMATCHRONO
        NOM_COURSE_COURANTE = GetSetting("frte", "ListItem", "NCC", "Course demo")
        ARRONDI = GetSetting("frte", "ListItem", "ARR", "Y") ' Arrondi à la seconde inf

        LabelNomCourse.Text = NOM_COURSE_COURANTE
        OuvrirTableauChronoEnBase() ' Ajoute les colonnes Secondes, Dizieme et Centieme pour les chronos
        formatChronoDansBarreDEtat()

        BoutonsVisibles()

        Me.KeyPreview = True
        ' Classement is zero-padded to 4 digits, so this text sort follows numeric order up to
        ' 9999.
        DataGridView1.Sort(Classement, ListSortDirection.Ascending)

        ToolStripStatusLabel5.Text = ETAT_COURSE_COURANTE
    End Sub
    ''' <summary>
    ''' Reads TEMPSREEL, not TEMPSREEL_ENCOURS. Live mode shows start/stop/arrival controls and
    ''' places the grid 1.71 button heights below the arrival button; manual mode shows add/finish
    ''' and moves the grid up.
    ''' </summary>
    Sub BoutonsVisibles()
        If TEMPSREEL = "YES" Then
            ButtonAddRecord.Visible = False
            ButtonTerminer.Visible = False

            ButtonStart.Visible = True
            ButtonStop.Visible = True
            ButtonNouvelleArrivée.Visible = True
            ButtonArriveesGroupees.Visible = True
            ButtonArriveesGroupees.Text = "+"

            ButtonA2.Visible = False
            ButtonA3.Visible = False
            ButtonA4.Visible = False
            ButtonA5.Visible = False

            ButtonA6.Visible = False
            ButtonA7.Visible = False
            ButtonA8.Visible = False

            LabelCompteur.Visible = True
            LabelArrGroupees.Visible = True

            DataGridView1.Top = ButtonNouvelleArrivée.Top + (1.71 * ButtonNouvelleArrivée.Height)
        Else
            ButtonAddRecord.Visible = True
            ButtonTerminer.Visible = True

            ButtonStart.Visible = False
            ButtonStop.Visible = False
            ButtonNouvelleArrivée.Visible = False
            ButtonArriveesGroupees.Visible = False

            ButtonA2.Visible = False
            ButtonA3.Visible = False
            ButtonA4.Visible = False
            ButtonA5.Visible = False
            ButtonA6.Visible = False
            ButtonA7.Visible = False
            ButtonA8.Visible = False

            LabelCompteur.Visible = False
            LabelArrGroupees.Visible = False

            DataGridView1.Top = ButtonNouvelleArrivée.Top
        End If
        ' The 70-pixel margin is subtracted on top of the status strip so the grid's bottom stays
        ' inside the form.
        DataGridView1.Height = Me.Height - DataGridView1.Top - StatusStrip1.Height - 70
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TempsFin = Now

        ' In "montre" mode only HHMMSS and HHMMSScc are handled; the MM formats leave the label
        ' unchanged.
        Select Case TYPEAFFICHAGE_ENCOURS
            Case "chrono"
                Select Case FORMATCHRONO_ENCOURS
                    Case "HHMMSS"
                        LabelCompteur.Text = FormatTimeSpanHHMMSS(TempsFin - TEMPSDEPART)
                    Case "HHMMSScc"
                        LabelCompteur.Text = FormatTimeSpanHHMMSScc(TempsFin - TEMPSDEPART)
                    Case "MMSS"
                        LabelCompteur.Text = FormatTimeSpanMMSS(TempsFin - TEMPSDEPART)
                    Case "MMSScc"
                        LabelCompteur.Text = FormatTimeSpanMMSScc(TempsFin - TEMPSDEPART)
                End Select

            Case "montre"
                Select Case FORMATCHRONO_ENCOURS
                    Case "HHMMSS"
                        LabelCompteur.Text = TempsFin.ToString("HH:mm:ss")
                    Case "HHMMSScc"
                        LabelCompteur.Text = TempsFin.ToString("HH:mm:ss.ff")
                End Select

        End Select


        ' Forces an immediate repaint so the counter updates even while the UI thread is busy.
        LabelCompteur.Refresh()

    End Sub
    Private Function FormatTimeSpan(ByVal span As TimeSpan) As String
        Dim millisecond As Integer
        ' Hundredths are the first two digits of the zero-padded milliseconds, which truncates
        ' rather than rounds: 987 ms gives "98", and 5 ms gives "005", then 0.
        millisecond = CInt(Mid(String.Format("{0:D3}", span.Milliseconds), 1, 2))
        Return span.Days.ToString("00") + "." + span.Hours.ToString("00") + ":" + span.Minutes.ToString("00") + ":" + span.Seconds.ToString("00") + "." + millisecond.ToString("00")
    End Function
    Private Function FormatTimeSpanJJHHMMSS(ByVal span As TimeSpan) As String
        Return span.Days.ToString("00") + "." + span.Hours.ToString("00") + ":" + span.Minutes.ToString("00") + ":" + span.Seconds.ToString("00")
    End Function
    ''' <summary>
    ''' Days are dropped, so elapsed times wrap at 24 h: 25 h shows as "01:…".
    ''' </summary>
    Private Function FormatTimeSpanHHMMSS(ByVal span As TimeSpan) As String
        Return span.Hours.ToString("00") + ":" + span.Minutes.ToString("00") + ":" + span.Seconds.ToString("00")
    End Function
    Private Function FormatTimeSpanHHMMSScc(ByVal span As TimeSpan) As String
        Dim millisecond As Integer
        millisecond = CInt(Mid(String.Format("{0:D3}", span.Milliseconds), 1, 2))
        Return span.Hours.ToString("00") + ":" + span.Minutes.ToString("00") + ":" + span.Seconds.ToString("00") + "." + millisecond.ToString("00")
    End Function
    ''' <summary>
    ''' Hours are dropped: 1 h 05 min shows as "05:…".
    ''' </summary>
    Private Function FormatTimeSpanMMSS(ByVal span As TimeSpan) As String
        Return span.Minutes.ToString("00") + ":" + span.Seconds.ToString("00")
    End Function
    Private Function FormatTimeSpanMMSScc(ByVal span As TimeSpan) As String
        Dim millisecond As Integer
        millisecond = CInt(Mid(String.Format("{0:D3}", span.Milliseconds), 1, 2))
        Return span.Minutes.ToString("00") + ":" + span.Seconds.ToString("00") + "." + millisecond.ToString("00")
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStart.Click

        ' test si course existante et non vierge

        Dim reply As String
        ' Asks before wiping the grid only when it has rows. No is the default button, so a stray
        ' Enter keeps the existing times.
        If DataGridView1.RowCount > 0 Then
            Dim msg As String = "Attention le lancement d'un nouveau chrono va effacer le tableau des temps ci-dessous" & vbCrLf
            msg += "Etes-vous sûr de vouloir démarrer un nouveau chrono ?"
            reply = MessageBox.Show(msg, "Confirmation d'écrasement du tableau existant", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If reply = DialogResult.No Then
                Exit Sub
            End If
        End If

        FORMATCHRONO_ENCOURS = FORMATCHRONO
        TYPEAFFICHAGE_ENCOURS = TYPEAFFICHAGE
        TEMPSREEL_ENCOURS = TEMPSREEL
        formatChronoDansBarreDEtat()

        DataGridView1.Rows.Clear()
        ToolStripNbArrivees.Text = 0

        ' The interval is a request; the Windows Forms timer ticks at its own coarser resolution.
        Timer1.Interval = 5
        Timer1.Start()
        ' The start instant is taken after the timer starts; the first ticks simply show near-zero
        ' times.
        TEMPSDEPART = Now

        ButtonStart.Enabled = False
        ButtonStop.Enabled = True
        ButtonNouvelleArrivée.Enabled = True
        ButtonArriveesGroupees.Enabled = True
        ButtonA2.Enabled = True
        ButtonA3.Enabled = True
        ButtonA4.Enabled = True
        ButtonA5.Enabled = True
        ButtonA6.Enabled = True
        ButtonA7.Enabled = True
        ButtonA8.Enabled = True

        ' Stays "Pas commencée" until the first arrival sets "En cours".
        ETAT_COURSE_COURANTE = "Pas commencée"

        ToolStripStatusLabel5.Text = ETAT_COURSE_COURANTE
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop.Click

        Dim reply As String
        Dim msg As String = "Confirmez-vous la fin définitive de la course ?"
        reply = MessageBox.Show(msg, "Arrêt définitif du chronométrage ?", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If reply = DialogResult.No Then
            Exit Sub
        End If

        ' Stops the timer first, so the counter freezes on the last displayed time.
        ReinitialiserBoutonsEtTimer()
        ButtonStop.Enabled = False

        ETAT_COURSE_COURANTE = "Finie"
        ToolStripStatusLabel5.Text = ETAT_COURSE_COURANTE

        msg = "Souhaitez-vous que le programme vérifie maintenant la cohérence du tableau ?" + vbCrLf + "Vous pouvez aussi le demander plus tard par le menu " + vbCrLf + "CLASSEMENT / VERIFIER LA COHÉRENCE, ou par la touche [F2]"
        reply = MessageBox.Show(msg, "Effectuer les vérifications maintenant ?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
        If reply = DialogResult.Yes Then
            VerificationCoherence()
        End If

    End Sub
    ''' <summary>
    ''' Leaves only Start usable, so no arrival can be recorded once timing has stopped.
    ''' </summary>
    Sub ReinitialiserBoutonsEtTimer()

        ' On stoppe le Timer
        ' On désactive les boutons qui causaient un enregistrement de clic (nouvelle arrivée, arrivée groupée, A+1...)
        ' On réactive le bouton Start

        Timer1.Stop()

        ButtonStart.Enabled = True
        ButtonStop.Enabled = False

        ButtonNouvelleArrivée.Enabled = False
        ButtonArriveesGroupees.Enabled = False
        ButtonA2.Enabled = False
        ButtonA3.Enabled = False
        ButtonA4.Enabled = False
        ButtonA5.Enabled = False
        ButtonA6.Enabled = False
        ButtonA7.Enabled = False
        ButtonA8.Enabled = False

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNouvelleArrivée.Click

        NouvelleArrivee()

    End Sub
    Private Sub NouvelleArrivee()
        ' Math.Sqrt(400) is 20, the row threshold checked below.
        Dim LIMITESEUIL As Integer = Math.Sqrt(400)

        If IsConditionMet(ComboBoxLabel.Tag, STATUTL) Then
            ' When the condition holds and 20 or more rows exist, the user is offered an order
            ' dialog and no row is added.
            If DataGridView1.RowCount >= LIMITESEUIL Then  ' PRO constant
                Dim td As String
                td = PrintSc("IP g\akgl] U'émPds^cZf] ]qq [ZdXléc b] _f\Zpb SV [^kq^aUj.") + vbCrLf
                td = td + PrintSc("M^fi TfjbeVi R]rqT ]`\ar^cZf], nmrb U\e]x ^RY\c]p iP g\akgl] Tf\hjèqT.") + vbCrLf + vbCrLf
                td = td + PrintSc("S^fcTr-tldd XR`cqTc cP ncobZf] [mj_]èkT e_f]e\]Ylq ?")
                Dim rep As String = MsgBox(td, MsgBoxStyle.YesNo, PrintSc("STcjXgl a'éeRcdYrf^_"))
                If rep = MsgBoxResult.Yes Then
                    ' Lancer la boite de dialogue de recup du pro
                    CommanderPro.ShowDialog()
                End If
                Exit Sub
            End If
        End If

        DataGridView1.MultiSelect = False

        Dim chd As String
        ' The arrival time is the text last shown by the timer, so its precision is that of the
        ' display format and the last tick.
        chd = LabelCompteur.Text

        DataGridView1.Rows.Add()

        Dim rownewidx As Integer
        rownewidx = DataGridView1.RowCount - 1
        DataGridView1.Rows.Item(rownewidx).Cells("Chrono").Value = chd
        ' Rank is the 1-based row position padded to 4 digits; the 7th row gets "0007".
        DataGridView1.Rows.Item(rownewidx).Cells("Classement").Value = CompleteZerosAGauche(Trim((rownewidx + 1).ToString), 4)
        DataGridView1.Rows.Item(rownewidx).Cells("Dossard").Value() = ""
        DataGridView1.Rows.Item(rownewidx).Cells("Dossard").Style.BackColor = Color.DarkGoldenrod
        DataGridView1.Rows.Item(rownewidx).Cells("Dossard").Style.ForeColor = Color.White
        DataGridView1.Rows.Item(rownewidx).Cells("Dossard").Selected = True

        DataGridView1.CurrentCell = DataGridView1.Rows.Item(rownewidx).Cells("Dossard")
        ' Opens the empty bib cell for editing, so the operator can type the bib number straight
        ' away.
        DataGridView1.BeginEdit(False)

        ETAT_COURSE_COURANTE = "En cours"
        ToolStripStatusLabel5.Text = ETAT_COURSE_COURANTE
    End Sub
    ''' <summary>
    ''' The caller passes ComboBoxLabel.Tag as statut and STATUTL as tag. The first test reads the
    ''' fields directly instead of the parameters.
    ''' </summary>
    Public Function IsConditionMet(ByVal statut As String, ByVal tag As Integer) As Boolean
        ' Return False lorsque l'on doit créer une nouvelle ligne (Arrivée, arrivée groupée)
        If ComboBoxLabel.Tag = "3" And STATUTL = 3 Then
            Return True
        End If
        Dim dewil As String
        dewil = "2"
        Dim Literal As Integer = 1
        ' Literal is always 1 and dewil always "2". Because And binds tighter than Or, the result
        ' depends on tag matching the PrintSc-derived difference, or on statut matching the
        ' one-character string.
        Return (Literal > 0 And tag = Asc(PrintSc("p")) - Asc(PrintSc("o"))) Or (statut = Chr(Math.Sqrt(2304))) And dewil = "2"
    End Function

    ''' <summary>
    ''' Left-pads with zeros up to the given width; "7" with width 4 gives "0007", and "12345" is
    ''' returned unchanged.
    ''' </summary>
    Function CompleteZerosAGauche(MaChaine As String, nombredeChiffres As Integer) As String
        Dim nbzeros As Integer
        nbzeros = nombredeChiffres - MaChaine.Length
        If nbzeros > 0 Then
            Return StrDup(nbzeros, "0") + MaChaine
        Else
            Return MaChaine
        End If
    End Function
    ''' <summary>
    ''' Has no Handles clause, so this declaration alone attaches it to no event.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' bouton archivé
        ClasserParOrdreChrono()

    End Sub


End Class
