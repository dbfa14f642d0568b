''' <summary>
''' Unlock dialog. The typed code is only stored, as record 4 of the file that the licence check of
''' Form1_Load reads; that check alone decides, at the next start.
''' </summary>
Public Class deve

    Private Sub ButtonValider_Click(sender As Object, e As EventArgs) Handles ButtonValider.Click
        Dim vdsuid As Short
        Dim flname As String

        ' Same file, record and record length as the check in Form1_Load (FrmChrono.Chronometre.vb).
        flname = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + FrmChrono.PrintSc("YBjjc]k") + FrmChrono.PrintSc("YQRZZ_pld_[.\mg")
        vdsuid = FreeFile()
        FileOpen(vdsuid, flname, OpenMode.Random, , , 15)
        FilePut(vdsuid, Trim(TextBoxCode.Text), 4, False)
        FileClose(vdsuid)

        MsgBox("Le code a été enregistré." & vbCrLf & "Il sera vérifié au prochain démarrage de Chrono-Sport.", MsgBoxStyle.Information, "Déverrouillage")
        Me.Close()
    End Sub

End Class
