''' <summary>
''' Imprime la liste des participants (la grille de GestionParticipants) comme le tableau des
''' résultats : c'est DataGridViewPrinter.
''' </summary>
Public Class DataGridViewPrinterParticipants
    Inherits DataGridViewPrinter

    Public Sub New(ByVal grille As DataGridView, ByVal document As Printing.PrintDocument, ByVal titre As String)
        MyBase.New(grille, document, titre)
    End Sub

End Class
