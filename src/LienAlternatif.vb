''' <summary>
''' Shown from the order window when its page does not open: the order page address, to copy or
''' to open again.
''' </summary>
Public Class LienAlternatif

    Private Sub LinkLabelPage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelPage.LinkClicked
        FrmChrono.LancerPageWeb3(TextBoxAdresse.Text)
    End Sub

End Class
