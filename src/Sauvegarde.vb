' Backs up and restores the application's Access database by copying the .mdb file between the
' Data folder under local application data and a location the user picks. Backup first calls
' FrmChrono.EnregistrerTableauChronoEnBase_new, then copies the live file out. Restore asks for
' confirmation, copies the chosen file over the live database, starts a new copy of the
' executable, sets FrmChrono.RESTAURE_EXIT and closes FrmChrono and this form. A checkbox is kept
' in the VB settings store as "Y" or "N" under "SAUV": it is read on load and written on closing.
Imports System.IO
Public Class Sauvegarde
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SaveFileDialog1.Filter = "Base de donnée (*.mdb)|*.mdb"
        SaveFileDialog1.FilterIndex = 2
        SaveFileDialog1.Title = "Sauvegarder la base sous"
        SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\CSport\Sauvegardes"
        SaveFileDialog1.FileName = "BackUpDataCSport.mdb"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Called before the copy, so whatever it writes to the database is in the backup file.
            FrmChrono.EnregistrerTableauChronoEnBase_new()

            Try
                ' The chosen path is captured here, so resetting FileName at the next assignment
                ' does not change the copy target. That reset only restores the dialog's default
                ' for its next use.
                Dim dest As String = SaveFileDialog1.FileName
                Dim destinationPath As String

                SaveFileDialog1.FileName = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\CSport\Sauvegardes\BackUpDataCSport.mdb"
                ' Overwrite is True, so an existing file at the chosen path is replaced. Any
                ' failure, such as a missing or locked source, goes to the Catch and only shows
                ' its message.
                My.Computer.FileSystem.CopyFile(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\CSport\Data\DataCSport.mdb", dest, True)
                Dim pathfile As FileInfo = New FileInfo(dest)
                ' For example, a destination of D:\Backups\x.mdb reports D:\Backups.
                destinationPath = pathfile.DirectoryName
                MsgBox("Fichier de sauvegarde créé avec succès dans le dossier : " + vbCrLf + destinationPath, MsgBoxStyle.Information, "Sauvegarde créée avec succès")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim rep As String
        rep = MsgBox("Attention la restauration écrasera la base de donnée actuelle " + vbCrLf + _
                     "Si vous voulez conserver la base de donnée actuelle, veuillez en faire une sauvegarde AVANT de restaurer" + _
                     vbCrLf + vbCrLf + _
                     "Etes-vous certain de vouloir restaurer la base de donnée maintenant ?" + vbCrLf + _
                     "(Cette opération entraînera le redemarrage du logiciel)", MsgBoxStyle.YesNo, "Confirmation de restauration")
        ' Only Yes goes on. Any other answer falls through to re-enabling the button.
        If rep = MsgBoxResult.Yes Then

            ' Disabled while the restore runs. It is enabled again at the end on every path:
            ' cancel, error or success.
            Button2.Enabled = False

            OpenFileDialog1.Filter = "Base de donnée (*.mdb)|*.mdb"
            OpenFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\CSport\Sauvegardes"
            OpenFileDialog1.FilterIndex = 2
            OpenFileDialog1.Title = "Veuillez choisir la base de donnée à restaurer"
            OpenFileDialog1.FileName = "BackUpDataCSport.mdb"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Try
                    Dim source As String = OpenFileDialog1.FileName
                    ' Overwrites the live database. If this throws, the message is shown and no
                    ' restart or close happens.
                    My.Computer.FileSystem.CopyFile(source, Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\CSport\Data\DataCSport.mdb", True)
                    Dim pathfile As FileInfo = New FileInfo(source)
                    Dim sourcePath As String = pathfile.DirectoryName
                    Dim filename As String = pathfile.Name
                    MsgBox("Fichier " + filename + " restauré avec succès" + vbCrLf + "l'application va redémarrer", MsgBoxStyle.Information, "Restauration effectuée avec succès")

                    ' The new instance is launched from the application folder before this
                    ' instance closes its forms.
                    System.Diagnostics.Process.Start(Path.Combine(My.Application.Info.DirectoryPath, My.Application.Info.AssemblyName & ".exe"))
                    ' Set before FrmChrono.Close, so the flag is already True when that form's
                    ' closing code runs.
                    FrmChrono.RESTAURE_EXIT = True
                    FrmChrono.Close()
                    Me.Close()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try

            End If
        End If

        Button2.Enabled = True
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Help.ShowHelp(Me, "Aide-Chrono-Sport.chm", HelpNavigator.Topic, "html/SauvegardeRestauration.htm")
    End Sub

    Private Sub Sauvegarde_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saved on every close, whichever way the form is closed.
        If CheckBoxSauvegarde.Checked = True Then
            SaveSetting("frte", "ListItem", "SAUV", "Y")
        Else
            SaveSetting("frte", "ListItem", "SAUV", "N")
        End If
    End Sub

    Private Sub Sauvegarde_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    Private Sub Sauvegarde_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono, SelectTab on the window shown before (closed, no handle) does not hide the
        ' page that was on top; selecting the other tab and back does.
        Dim onglet As Integer = TabControl1.SelectedIndex
        ' 1 - onglet maps 0 to 1 and 1 to 0, so this relies on the selected index being 0 or 1.
        TabControl1.SelectedIndex = 1 - onglet : TabControl1.SelectedIndex = onglet
        ' The default "N" applies when nothing is stored yet, so the box starts unchecked on first
        ' run.
        If GetSetting("frte", "ListItem", "SAUV", "N") = "Y" Then
            CheckBoxSauvegarde.Checked = True
        Else
            CheckBoxSauvegarde.Checked = False
        End If
    End Sub
End Class
