''' <summary>
''' Imprime une DataGridView page par page : le titre, les en-têtes des colonnes visibles, puis les
''' lignes tant qu'elles tiennent dans la page ; la suite passe à la page suivante. Les colonnes
''' prennent la largeur de leur texte le plus large, ramenée au besoin à la largeur de la page.
''' </summary>
Public Class DataGridViewPrinter

    Private ReadOnly Grille As DataGridView
    Private ReadOnly Titre As String
    Private LigneSuivante As Integer  ' première ligne de la page à venir
    Private NumeroPage As Integer

    Public Sub New(ByVal grille As DataGridView, ByVal titre As String)
        Me.Grille = grille
        Me.Titre = titre
    End Sub

    ''' <summary>
    ''' Dessine la page suivante dans les marges ; renvoie True s'il reste des lignes pour une autre
    ''' page. Après la dernière page, l'impression suivante (l'aperçu puis l'imprimante) reprend au
    ''' début.
    ''' </summary>
    Public Function DrawDataGridView(ByVal g As Graphics, ByVal marges As Rectangle) As Boolean
        Dim police As Font = Grille.DefaultCellStyle.Font
        Dim colonnes = Grille.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).ToList()
        Dim largeurs = colonnes.Select(Function(c) Grille.Rows.Cast(Of DataGridViewRow)().Select(Function(r) g.MeasureString(r.Cells(c.Index).Value & "", police).Width).Concat({g.MeasureString(c.HeaderText, police).Width}).Max() + 6).ToList()
        Dim echelle As Single = Math.Min(1, marges.Width / largeurs.Sum())
        Dim hauteur As Single = police.GetHeight(g) + 4
        Dim y As Single = marges.Top

        NumeroPage += 1
        Using policeTitre As New Font(police, FontStyle.Bold)
            g.DrawString(Titre & " - page " & NumeroPage, policeTitre, Brushes.Black, marges.Left, y)
            y += hauteur * 2
            DessinerLigne(g, colonnes.Select(Function(c) c.HeaderText), policeTitre, marges.Left, y, largeurs, echelle, hauteur)
        End Using
        y += hauteur
        While LigneSuivante < Grille.RowCount AndAlso y + hauteur <= marges.Bottom
            Dim ligne As DataGridViewRow = Grille.Rows(LigneSuivante)
            DessinerLigne(g, colonnes.Select(Function(c) ligne.Cells(c.Index).Value & ""), police, marges.Left, y, largeurs, echelle, hauteur)
            y += hauteur
            LigneSuivante += 1
        End While

        If LigneSuivante < Grille.RowCount Then Return True
        LigneSuivante = 0
        NumeroPage = 0
        Return False
    End Function

    Private Sub DessinerLigne(ByVal g As Graphics, ByVal textes As IEnumerable(Of String), ByVal police As Font, ByVal x As Single, ByVal y As Single, ByVal largeurs As List(Of Single), ByVal echelle As Single, ByVal hauteur As Single)
        For Each texte In textes.Select(Function(t, i) New With {t, .largeur = largeurs(i) * echelle})
            g.DrawRectangle(Pens.Gray, x, y, texte.largeur, hauteur)
            g.DrawString(texte.t, police, Brushes.Black, New RectangleF(x + 3, y + 2, texte.largeur - 3, hauteur - 2))
            x += texte.largeur
        Next
    End Sub

End Class
