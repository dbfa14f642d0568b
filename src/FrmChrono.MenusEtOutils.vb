' Handles the menus and toolbar of the timing form: export, print and print preview, backup and
' restore, participants, races, options, help and contact, each mostly by opening a modal dialog.
' Before each export or print, the current timing table is saved to the database and TABLEUR_IMP
' is set, then the shared options dialog opens. The browser helpers try several ways to open a
' link in turn, each one only when the one before it throws. The drive and BIOS serial readers use
' WMI, and transform turns a serial string into an eight-digit code.
Partial Public Class FrmChrono
    Private Sub AperçuAvantImpressionToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AperçuAvantImpressionToolStripMenuItem1.Click
        ' The table is saved and TABLEUR_IMP is set before the modal dialog opens, so both are in
        ' place by the time it runs.
        EnregistrerTableauChronoEnBase_new()
        TABLEUR_IMP = "AperçuImpression"

        OptionTableur_Imp.ShowDialog()

    End Sub
    ''' <summary>
    ''' Example with the default "-": "a / b" becomes "a - b" in phase 1, "a_-_b" in phase 3 and
    ''' then "a-b".
    ''' </summary>
    Public Function ValideNomFichier(ByVal sNomFichier As String, Optional ByVal sRemplaceCaractèrePar As String = "-") As String
        ' PURPOSE: Take any string and convert it into a filename

        Dim sNomValide As String = sNomFichier 'Fichier à valider
        Dim lNbreCaractère As Long = Len(sNomValide) 'Nbre de caractères dans le nom de fichier
        Dim sCaractère As String 'Caractère courant
        Dim x As Long 'Compteur

        'Phase 1: Recherche les caractères invalides
        For x = 1 To lNbreCaractère
            sCaractère = Mid(sNomValide, x, 1)
            'Keep following list of valid filename characters
            'All letters of Alphabet
            'Numbers 0 through 9
            'Space, single quote (apostrophe), hash, exclamation, at, ampersand, dollar sign, underscore, dash, dot...
            'plus ']' and '[' in my code as VB treats these differently than shown
            If Not ((sCaractère Like "[A-Z]") Or (sCaractère Like "[a-z]") Or (sCaractère Like "[0-9]") _
            Or (sCaractère Like "[ '!#$%&()+,;=@{}~`.°]") Or (sCaractère Like "[-]") Or (sCaractère Like "[[]") Or (sCaractère Like "[]]") Or (sCaractère Like "[_]") Or (sCaractère Like "[àéèêïîôùû]") Or (sCaractère Like UCase("[àéèêïîôùû]"))) Then
                '...remplace le caractère invalide par '-'
                Mid(sNomValide, x, 1) = sRemplaceCaractèrePar
            End If
            'et continue...
        Next

        ' Remove any double underscores already created
        'Phase 2: Supprime les doubles ____ si déjà existants. 
        ' REMARQUE: Ne faire que l'appel suivant. InStr est très consommateurs de Ressources.
        While InStr(1, sNomValide, sRemplaceCaractèrePar & sRemplaceCaractèrePar) <> 0
            ' Replace works in one left-to-right pass, so a run such as "---" needs two passes
            ' ("--", then "-"). That is why this is a loop. DoEvents keeps the form responsive
            ' while it runs.
            sNomValide = Replace(sNomValide, sRemplaceCaractèrePar & sRemplaceCaractèrePar, sRemplaceCaractèrePar)
            Call System.Windows.Forms.Application.DoEvents()
        End While
        'Phase 3. Remplace les espaces par des __.
        sNomValide = Replace(sNomValide, " ", "_")
        ' Runs after spaces become underscores, so a replacement surrounded by spaces folds down
        ' to a single separator.
        sNomValide = Replace(sNomValide, "_-_", "-")

        'Retourne le nom de fichier valide.
        ValideNomFichier = sNomValide
    End Function

    Private Sub SauvegardeStripMenuItem_Click(sender As Object, e As EventArgs) Handles SauvegardeToolStripMenuItem.Click
        ' Tab 0 opens the dialog on backup and tab 1, in the restore handler, on restore.
        ' RESTAURE_EXIT is read only after the modal dialog has returned.
        WindowsApplication1.Sauvegarde.TabControl1.SelectTab(0)
        WindowsApplication1.Sauvegarde.ShowDialog()
        If RESTAURE_EXIT Then Close() ' restauration faite : le programme redémarre

    End Sub

    Private Sub RestaurerLaBaseDeDonnéeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestaurerLaBaseDeDonnéeToolStripMenuItem.Click
        WindowsApplication1.Sauvegarde.TabControl1.SelectTab(1)
        WindowsApplication1.Sauvegarde.ShowDialog()
        If RESTAURE_EXIT Then Close() ' restauration faite : le programme redémarre

    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        ' The wait cursor stays until the participants dialog takes over the message loop.
        Cursor.Current = Cursors.WaitCursor
        GestionParticipants.ShowDialog()

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click, ImporterVersExcelToolStripMenuItem.Click
        EnregistrerTableauChronoEnBase_new()
        TABLEUR_IMP = "Excel"
        ' Handles both the toolbar button and the menu item. The export target is the value
        ' written to TABLEUR_IMP.
        WindowsApplication1.OptionTableur_Imp.ShowDialog()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click, ImporterVersOpenOfficeToolStripMenuItem.Click
        EnregistrerTableauChronoEnBase_new()
        TABLEUR_IMP = "Open Office"
        WindowsApplication1.OptionTableur_Imp.ShowDialog()
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click, ImprimerToolStripMenuItem2.Click
        EnregistrerTableauChronoEnBase_new()
        TABLEUR_IMP = "Impression"
        WindowsApplication1.OptionTableur_Imp.ShowDialog()
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        WindowsApplication1.OptionChrono.ShowDialog()
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        ' Saving first means the consistency check runs on what is shown in the grid.
        EnregistrerTableauChronoEnBase_new()
        VerificationCoherence()
    End Sub

    Private Sub ButtonTerminer_Click(sender As Object, e As EventArgs) Handles ButtonTerminer.Click
        Dim s As String
        ' Answering No leaves ETAT_COURSE_COURANTE unchanged. Only a Yes marks the race as
        ' finished.
        s = CStr(MsgBox("Confirmez-vous la fin de l'épreuve ?", MsgBoxStyle.YesNo, "Fin de l'épreuve ?"))
        If s = MsgBoxResult.No Then
            Exit Sub
        Else
            ETAT_COURSE_COURANTE = "Finie"
            ToolStripStatusLabel5.Text = ETAT_COURSE_COURANTE
            ' The race is already marked "Finie" here, whatever the answer to this second
            ' question.
            s = MessageBox.Show("Souhaitez-vous que le programme vérifie maintenant la cohérence du tableau ?" & vbCrLf & "Vous pouvez aussi le demander plus tard par le menu " & vbCrLf & "CLASSEMENT / VERIFIER LA COHÉRENCE, ou par la touche [F2]", "Effectuer les vérifications maintenant ?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, CType(0, MessageBoxOptions), False)
            If s = MsgBoxResult.Yes Then VerificationCoherence()
        End If
    End Sub

    Private Sub LabelCompteur_Click(sender As Object, e As EventArgs) Handles LabelCompteur.Click

    End Sub

    Private Sub LabelCompteur_Resize(sender As Object, e As EventArgs) Handles LabelCompteur.Resize
        ' Centres the counter between ButtonStop's left edge and ButtonStart's right edge.
        ' Example: Stop.Left=10, Start.Left=200, Start.Width=100, label width 80 gives
        ' (10+300-80)/2=115.
        LabelCompteur.Left = (ButtonStop.Left + ButtonStart.Left + ButtonStart.Width - LabelCompteur.Width) / 2
    End Sub

    Private Sub GestionDesParticipantsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GestionDesParticipantsToolStripMenuItem.Click
        Cursor.Current = Cursors.WaitCursor
        GestionParticipants.ShowDialog()
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        Courses.ShowDialog()

    End Sub

    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles ButtonA8.Click
        ArriveeGroupee(8)
    End Sub

    Private Sub LabelNomCourse_Click(sender As Object, e As EventArgs) Handles LabelNomCourse.Click
        Courses.ShowDialog()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub LabelNomCourse_Resize(sender As Object, e As EventArgs) Handles LabelNomCourse.Resize

    End Sub
    ''' <summary>
    ''' Returns a label such as "W10-64". The checks run in order and a later match overrides an
    ''' earlier one, so "WINDOWS 10" wins even if a "7" appears elsewhere in the name. With no match
    ''' the prefix stays "XX". Any exception gives "erreur".
    ''' </summary>
    Function getOSPlatForm() As String
        Dim os As String = "XX"
        Dim os2 As String = "xx"
        Try
            Dim OSFullName As String = My.Computer.Info.OSFullName
            Dim OSPlatform As String = My.Computer.Info.OSPlatform
            If UCase(OSFullName).Contains("XP") Then os = "XP"
            If UCase(OSFullName).Contains("VISTA") Then os = "Vista"
            If UCase(OSFullName).Contains("7") Or UCase(OSFullName).Contains("SEVEN") Then os = "Seven"
            If UCase(OSFullName).Contains("WINDOWS 8") Then os = "W8"
            If UCase(OSFullName).Contains("WINDOWS 10") Then os = "W10"
            If UCase(OSFullName).Contains("WINDOWS 11") Then os = "W11"
            getOSPlatForm = os & "-" & nbdeBits()
        Catch ex As Exception
            getOSPlatForm = "erreur"
        End Try
    End Function
    ''' <summary>
    ''' Takes the parent of the system folder (for example C:\Windows\System32 gives C:\Windows) and
    ''' reports "64" when a SysWOW64 folder sits beside it, "32" otherwise, and "inconnu" if the
    ''' lookup throws.
    ''' </summary>
    Private Function nbdeBits() As String
        Try
            Dim W10F As String = System.Environment.GetFolderPath(Environment.SpecialFolder.System)
            Dim X86 As String = System.IO.Directory.GetParent(W10F).ToString()
            If My.Computer.FileSystem.DirectoryExists(X86 & "\SysWOW64") Then
                nbdeBits = "64"
            Else
                nbdeBits = "32"
            End If
        Catch ex As Exception
            nbdeBits = "inconnu"
        End Try
    End Function

    ''' <summary>
    ''' Tries three ways to open the link in turn. First the shell association through
    ''' Process.Start. Then the fixed browser process name, with an error report. Last ShellExecute
    ''' with the "Open" verb.
    ''' </summary>
    Public Sub LancerPageWeb3(lien As String)
        Try
            Try
                Process.Start(lien)
            Catch ex As Exception
                ' If this launch also throws, the report below is skipped and control goes to the
                ' outer Catch.
                Process.Start("chrome", lien)
                EnvoyerPHP2("ERREUR-LancerPageWeb3-1", ex.Message)
            End Try
        Catch ex As Exception
            Try
                Dim i As Integer
                Dim c As String
                Dim d As String
                Dim f As String
                Dim MonFichier As String
                i = 0
                d = "Open"
                c = ""
                f = ""
                MonFichier = ShellExecute(i, d, lien, c, f, 1)
            Catch
                ' Reports the first failure's message, because ex here is the outer exception.
                EnvoyerPHP2("ERREUR-LancerPageWeb3-2", ex.Message)
            End Try
        End Try

    End Sub
    ''' <summary>
    ''' Opens the link in the browser found in the registry, or through the shell if none is found.
    ''' If that throws, it falls back to the Internet Explorer executable, then to ShellExecute. The
    ''' order-page message appears only when every launch fails and the link contains the tested
    ''' text.
    ''' </summary>
    Public Sub LancerPageWeb2(lien As String)
        Dim LienStr As String = ""
        Try

            LienStr = GetDefaultBrowserPath()
            If LienStr <> "" Then
                Process.Start(LienStr, lien)
            Else
                Process.Start(lien)
            End If

        Catch ex As Exception
            Try
                ' Avoids starting the same executable twice: when the failed default already was
                ' Internet Explorer, it goes back to the shell association.
                If Not LCase(LienStr).Contains("iexplore.exe") Then
                    Process.Start("iexplore.exe", lien)
                Else
                    Process.Start(lien)

                End If
            Catch
                Try
                    Dim i As Integer
                    Dim c As String, d As String, f As String, MonFichier As String
                    i = 0
                    d = "Open"
                    c = ""
                    f = ""
                    MonFichier = ShellExecute(i, d, lien, c, f, 1)
                Catch
                    If LCase(lien).Contains("paypal") Then
                        MsgBox("Pour accéder à la page de commande, rendez-vous sur la page :" & vbCrLf & vbCrLf & "https://www.editeur.example/commande.html", vbOKOnly)
                    End If
                End Try
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Reads the browser path from the registry by OS label: the per-user http choice for Vista
    ''' through W10, the class root http command for XP. Any other label, W11 included, gives "".
    ''' </summary>
    Public Function GetDefaultBrowserPath() As String

        Dim key As String, Response As String
        Response = ""
        Dim OS As String
        OS = getOSPlatForm2()
        Select Case OS
            Case "Vista", "Seven", "W8", "W10"
                Try
                    key = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\Shell\Associations\UrlAssociations\http\UserChoice", "Progid", vbNullString)
                    ' The registry value is a command line. Example: "C:\dir\browser.exe" -- "%1"
                    ' splits on double quotes, and element 1 is the executable path.
                    If Not key Is Nothing Then Response = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\" + key + "\shell\open\command", "", vbNullString)
                    ' When the command has no quote, or Response is still empty, the index throws
                    ' and the Catch returns "".
                    Response = Split(Response, Chr(34))(1)
                    ' A path that does not exist on disk is dropped, so callers get either an
                    ' existing file or "".
                    If My.Computer.FileSystem.FileExists(Response) Then
                    Else
                        Response = ""
                    End If
                Catch ex As Exception
                    Response = ""

                End Try
            Case "XP"
                Try
                    Response = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\http\shell\open\command", "", vbNullString)
                    Response = Split(Response, Chr(34))(1)
                    If My.Computer.FileSystem.FileExists(Response) Then
                    Else
                        Response = ""
                    End If
                Catch ex As Exception
                    Response = ""
                End Try
            Case Else
                Response = ""
        End Select
        GetDefaultBrowserPath = Response

    End Function


    ''' <summary>
    ''' Same ordered matching as getOSPlatForm, but with no bitness suffix, and it returns "" when
    ''' nothing matches.
    ''' </summary>
    Function getOSPlatForm2() As String
        Dim os As String = ""
        Try
            Dim OSFullName As String = My.Computer.Info.OSFullName
            If UCase(OSFullName).Contains("XP") Then os = "XP"
            If UCase(OSFullName).Contains("VISTA") Then os = "Vista"
            If UCase(OSFullName).Contains("7") Or UCase(OSFullName).Contains("SEVEN") Then os = "Seven"
            If UCase(OSFullName).Contains("WINDOWS 8") Then os = "W8"
            If UCase(OSFullName).Contains("WINDOWS 10") Then os = "W10"
            If UCase(OSFullName).Contains("WINDOWS 11") Then os = "W11"
            getOSPlatForm2 = os
        Catch ex As Exception
            getOSPlatForm2 = ""
        End Try
    End Function


    Private Sub VersionComplèteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VersionComplèteToolStripMenuItem.Click
        CommanderPro.ShowDialog()
    End Sub
    ''' <summary>
    ''' Follows WMI associations from the current drive letter to its partition, then to the
    ''' physical media, then to the disk drive, always taking the first association found. It
    ''' returns the drive's trimmed SerialNumber. The result is "vide" when WMI or the partition is
    ''' not found, and "err" on any exception.
    ''' </summary>
    Private Function GetDriveSerialNumber() As String
        Dim objD
        Dim oWMIService
        Dim strDriveLetter As String
        Dim colDiskTable
        Dim colPartitionTable
        Dim strDeviceIDd As String
        GetDriveSerialNumber = "vide"
        'V6 21/02/2022 : Début gestion erreur si clé specialisé, avec numéro de serie
        ' pas en local
        Try
            ' Example: a current directory of D:\data has the root "D:\", and keeping its first
            ' character gives "D" for the WMI key.
            strDriveLetter = System.IO.Directory.GetDirectoryRoot(System.IO.Directory.GetCurrentDirectory())
            If strDriveLetter.Length > 0 Then
                strDriveLetter = Mid(strDriveLetter, 1, 1)
            Else
                strDriveLetter = Mid(My.Application.Info.DirectoryPath, 1, 1)
            End If
            If strDriveLetter.Length = 0 Then Exit Function
            'V6 21/02/2022 : Fin gestion erreur si clé specialisé, avec numéro de serie
            oWMIService = GetObject("winmgmts:root\cimv2")
            ' 1. Get Logical Drive
            strDeviceIDd = strDriveLetter
            GetDriveSerialNumber = "vide"
            If Not oWMIService Is Nothing Then
                ' The logical disk key needs the colon, so "D" becomes Win32_LogicalDisk='D:'.
                colDiskTable = oWMIService.ExecQuery("REFERENCES OF {Win32_LogicalDisk='" & strDeviceIDd & ":'} WHERE ResultClass = Win32_LogicalDiskToPartition")
                For Each objD In colDiskTable
                    objD = GetObject("winmgmts:" & objD.Antecedent)
                    Exit For
                Next
                If Not objD Is Nothing Then
                    ' 2. Get Partition
                    strDeviceIDd = objD.DeviceId
                    colPartitionTable = oWMIService.ExecQuery("REFERENCES OF {Win32_DiskPartition='" & strDeviceIDd & "'} WHERE ResultClass=Win32_DiskDriveToDiskPartition")
                    For Each objD In colPartitionTable
                        objD = GetObject("winmgmts:" & objD.Antecedent)
                        Exit For
                    Next
                    strDeviceIDd = objD.DeviceId
                    Dim colDriveTable = oWMIService.ExecQuery("REFERENCES OF {Win32_PhysicalMedia='" & strDeviceIDd & "'} WHERE ResultClass=Win32_DiskDrivePhysicalMedia")
                    For Each objD In colDriveTable
                        objD = GetObject("winmgmts:" & objD.Antecedent)
                        Exit For
                    Next
                    GetDriveSerialNumber = Trim(objD.SerialNumber)
                End If
            End If
        Catch ex As Exception
            GetDriveSerialNumber = "err"
        End Try

    End Function
    ''' <summary>
    ''' Strips trailing "20" pairs after trimming. Example: "AB2020" gives "AB", while "A202" is
    ''' kept because it ends in "02".
    ''' </summary>
    Private Function Supprimer20ADroite(st As String) As String
        st = Trim(st)
        While st.Length >= 2
            If Mid(st, st.Length - 1, 2) <> "20" Then
                Exit While
            Else
                st = Mid(st, 1, st.Length - 2)
            End If
        End While
        Return st

    End Function
    ''' <summary>
    ''' Builds an eight-digit code from a string. Each character's code plus its 1-based position is
    ''' weighted by a power of ten from its place. Example "AB": (65+1)*10 + (66+2) = 728, raised by
    ''' 10881755 to 10882483 because it is below 10000000, then plus 961057 gives "11843540". An
    ''' empty input, or any exception, returns "".
    ''' </summary>
    Private Function transform(Num As String) As String
        Dim i As Integer
        Dim exposant As Integer
        Dim np1 As Double
        np1 = 0
        transform = ""

        If Num = "" Then Exit Function
        Try
            If Num.Length > 10 Then
                ' 21/02/2022
                ' On ne conservé que les 10 derniers caractères
                ' Dans certain cas numéro de volume trop grand pour calculs Long
                Num = Mid(Num, Num.Length - 9, Num.Length)
            End If
            For i = 1 To Num.Length 'Parcours de la chaine
                exposant = Num.Length - (i - 1)
                np1 = np1 + (Asc(Mid(Num, i, 1)) + i) * 10 ^ (exposant - 1)
            Next
            If np1 < 10000000 Then np1 = np1 + 10881755

            np1 = np1 + 961057
            Dim dta As String
            dta = Trim(np1.ToString("########################################"))
            ' Keeps only the last 8 digits when the sum is longer.
            If dta.Length > 8 Then dta = Mid(dta, dta.Length - 7, dta.Length)
            transform = dta

        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Queries Win32_BIOS and returns the SerialNumber of the last item listed, or "" if WMI or the
    ''' property access throws.
    ''' </summary>
    Private Function GetBaseBoardSerialNumber() As String
        Dim strComputer As String = "."
        Dim serialNumber As Object = ""
        Try
            Dim objWMI As Object = GetObject("winmgmts:\\" & strComputer & "\root\cimv2")
            Dim objItems = objWMI.ExecQuery("Select * from Win32_BIOS")
            Dim objItem As Object
            For Each objItem In objItems
                serialNumber = objItem.SerialNumber.ToString
            Next
            GetBaseBoardSerialNumber = serialNumber
        Catch ex As Exception
            GetBaseBoardSerialNumber = ""
        End Try


    End Function

    Private Sub DévérToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DévérToolStripMenuItem.Click
        deve.ShowDialog()
    End Sub

    Private Sub StatusStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked

    End Sub

    Private Sub ContacterLauteurToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContacterLauteurToolStripMenuItem.Click
        ContacterAuteur()
    End Sub
    ''' <summary>
    ''' Builds an unlock-information line from saved settings, the version and STATUTL, and opens a
    ''' mail to the author with it.
    ''' </summary>
    Public Sub ContacterAuteur()
        Dim MailLienText, MonOS, PCREPS, MonOSA, VDSS As String
        MonOSA = GetSetting("frte", "ListItem", "GCA", "X")
        MonOS = "A"
        ' MonOS is "X" when the GCA setting is missing and "A" otherwise. When the value is longer
        ' than 3 characters and its third character is ":", its first two characters (a drive
        ' prefix such as "C:") are used instead.
        If MonOSA = "X" Then
            MonOS = "X"
        End If
        If MonOSA.Length > 3 Then

            If Mid(MonOSA, 3, 1) = ":" Then MonOS = Mid(MonOSA, 1, 2)

        End If
        VDSS = GetSetting("frte", "ListItem", "VDS", "0")

        PCREPS = GetSetting("frte", "ListItem", "PCR", "L") ' portable, bureau ou réseau

        ' Example with the default "0": Cos(0)=1 gives 1000000000, plus 4135003837 is 5135003837,
        ' then "B" is appended.
        VDSS = System.Math.Abs(Int(System.Math.Cos(VDSS) * 1000000000)) + 4135003837 & "B"
        ' Dots are removed from the version, so "6.2" becomes "62".
        Dim version As String = VERSION_COURANTE.Replace(".", "")
        MailLienText = "informations de déverrouillage : " & VDSS & "-" & PCREPS & "**" & MonOS & "**" & STATUTL & "**" & version & "  (ne pas effacer svp)"
        SendMail("contact@editeur.example", "", "", "Chrono Sport", MailLienText)

    End Sub


    ''' <summary>
    ''' Builds a mailto link and passes it to ShellExecute with the "open" verb. Empty or missing
    ''' optional parts are left out.
    ''' </summary>
    Public Sub SendMail(ByVal strAddress As String, Optional ByVal strCC_V As Object = Nothing, Optional ByVal strBCC_V As Object = Nothing, Optional ByVal strSubject_V As Object = Nothing, Optional ByVal strBodyText_V As Object = Nothing)

        Dim strMailto As String
        Dim strCC As Object
        Dim strBCC As Object
        Dim strSubject As Object
        Dim strBodyText As Object

        strCC = CStr(strCC_V)
        strBCC = CStr(strBCC_V)
        strSubject = CStr(strSubject_V)
        strBodyText = CStr(strBodyText_V)

        ' Prépare le message pour le lien
        If Len(strCC) Then strMailto = "&CC=" & strCC
        If Len(strBCC) Then strMailto = strMailto & "&BCC=" & strBCC
        If Len(strSubject) Then strMailto = strMailto & "&Subject=" & strSubject
        If Len(strBodyText) Then strMailto = strMailto & "&Body=" & strBodyText

        ' Début de la chaine de lien
        If Len(strMailto) Then Mid(strMailto, 1, 1) = "?"
        strMailto = "mailto:" & strAddress & strMailto

        'Lance le programme de messagerie associé
        Dim i As Integer
        Dim c As String, d As String

        Dim f As String

        i = 0
        d = "open"
        c = ""
        f = ""
        ShellExecute(i, d, strMailto, c, f, 1)
    End Sub

    Private Sub RecalerLeChronomètreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RecalerLeChronomètreToolStripMenuItem.Click
        'verifier que le chronometre tourne
        If Not Timer1.Enabled Then
            MsgBox("Le recalage n'est possible que pendant la course, une fois le chronomètre lancé.")
            Exit Sub
        End If
        recalerChrono.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click, ToolStripButton8.Click
        ' The help file name is a relative path, resolved by the help viewer.
        Help.ShowHelp(Me, "Aide-Chrono-Sport.chm")
    End Sub

    Private Sub QuestionFréquentesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuestionFréquentesToolStripMenuItem.Click
        LancerPageWeb3("https://www.vendor.example/logiciels/FAQ/FAQ-Chrono-Sport.htm")
    End Sub

    Private Sub ContreLaMontreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContreLaMontreToolStripMenuItem.Click
        LancerPageWeb3("https://www.vendor.example/Chrono-Sport-Contre-La-Montre.html")
    End Sub

    Private Sub ÀproposdeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÀproposdeToolStripMenuItem.Click
        MyMsgbox("Chrono-Sport" & vbCrLf & "Version " & VERSION_COURANTE, "À propos de Chrono-Sport")
    End Sub

    Private Sub ClassementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClassementToolStripMenuItem.Click

    End Sub

    Private Sub CommanderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CommanderToolStripMenuItem.Click

    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click

    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit

    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub PictureBox1_Move(sender As Object, e As EventArgs) Handles PictureBox1.Move

    End Sub

End Class
