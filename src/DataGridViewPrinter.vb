''' <summary>
''' Imprime une DataGridView page par page : le titre, les en-têtes des colonnes visibles, puis les
''' lignes tant qu'elles tiennent dans la page ; la suite passe à la page suivante. Les colonnes
''' prennent la largeur de leur texte le plus large ; trop large, le tableau est réduit à la page.
''' </summary>
Public Class DataGridViewPrinter

    Private ReadOnly Grille As DataGridView
    Private ReadOnly Document As Printing.PrintDocument
    Private ReadOnly Titre As String
    Private LigneSuivante As Integer  ' première ligne de la page à venir
    Private NumeroPage As Integer

    Public Sub New(ByVal grille As DataGridView, ByVal document As Printing.PrintDocument, ByVal titre As String)
        Me.Grille = grille
        Me.Document = document
        Me.Titre = titre
        ' Mono laisse sur le document le contrôleur de l'aperçu ou de l'impression précédents :
        ' chaque sortie repart du contrôleur standard.
        document.PrintController = New Printing.StandardPrintController()
    End Sub

    ''' <summary>
    ''' Dessine la page suivante dans les marges ; renvoie True s'il reste des lignes pour une autre
    ''' page. Après la dernière page, l'impression suivante (l'aperçu puis l'imprimante) reprend au
    ''' début.
    ''' </summary>
    Public Function DrawDataGridView(ByVal g As Graphics, ByVal marges As Rectangle) As Boolean
        ' Sur l'imprimante, tout se mesure en points (les marges viennent en centièmes de pouce) :
        ' Mono y place le texte en points quelle que soit l'unité de la page. Dans l'aperçu, Mono
        ' place le texte dans l'unité de la page, comme le reste.
        Dim etat As Drawing2D.GraphicsState = g.Save()  ' sous Mono, l'imprimante garde le même Graphics d'une page à l'autre
        Dim zone As RectangleF = marges
        If Not Document.PrintController.IsPreview Then
            g.PageUnit = GraphicsUnit.Point
            zone = New RectangleF(marges.X * 0.72F, marges.Y * 0.72F, marges.Width * 0.72F, marges.Height * 0.72F)
        End If
        Dim police As Font = Grille.DefaultCellStyle.Font
        Using policeGras As New Font(police, FontStyle.Bold)
            Dim colonnes = Grille.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).ToList()
            Dim largeurs = colonnes.Select(Function(c) Grille.Rows.Cast(Of DataGridViewRow)().Select(Function(r) g.MeasureString(Convert.ToString(r.Cells(c.Index).Value), police).Width).Concat({g.MeasureString(c.HeaderText, policeGras).Width}).Max() + 6).ToList()
            Dim hauteur As Single = police.GetHeight(g) + 4
            Dim echelle As Single = Math.Min(1, zone.Width / largeurs.Sum())
            g.TranslateTransform(zone.Left, zone.Top)
            g.ScaleTransform(echelle, echelle)

            NumeroPage += 1
            g.DrawString(Titre & " - page " & NumeroPage, policeGras, Brushes.Black, 0, 0)
            Dim y As Single = hauteur * 2
            DessinerLigne(g, colonnes.Select(Function(c) c.HeaderText), policeGras, y, largeurs, hauteur)
            y += hauteur
            While LigneSuivante < Grille.RowCount AndAlso y + hauteur <= zone.Height / echelle
                Dim ligne As DataGridViewRow = Grille.Rows(LigneSuivante)
                DessinerLigne(g, colonnes.Select(Function(c) Convert.ToString(ligne.Cells(c.Index).Value)), police, y, largeurs, hauteur)
                y += hauteur
                LigneSuivante += 1
            End While
        End Using
        g.Restore(etat)

        If LigneSuivante < Grille.RowCount Then Return True
        LigneSuivante = 0
        NumeroPage = 0
        Return False
    End Function

    Private Sub DessinerLigne(ByVal g As Graphics, ByVal textes As IEnumerable(Of String), ByVal police As Font, ByVal y As Single, ByVal largeurs As List(Of Single), ByVal hauteur As Single)
        Dim x As Single = 0
        For Each texte In textes.Select(Function(t, i) New With {t, .largeur = largeurs(i)})
            g.DrawRectangle(Pens.Gray, x, y, texte.largeur, hauteur)
            g.DrawString(texte.t, police, Brushes.Black, New RectangleF(x + 3, y + 2, texte.largeur - 3, hauteur - 2))
            x += texte.largeur
        Next
    End Sub

End Class
