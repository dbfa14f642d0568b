''' <summary>
''' Imprime la liste des participants (la grille de GestionParticipants) page par page : le titre
''' et les en-têtes de colonnes en haut de chaque page, les colonnes visibles de la grille réparties
''' sur la largeur imprimable, le numéro de page en bas.
''' </summary>
Public Class DataGridViewPrinterParticipants

    Private Grille As DataGridView
    Private Titre As String
    Private LigneSuivante As Integer = 0
    Private NumeroPage As Integer = 0
    Private PoliceTitre As New Font("Arial", 14, FontStyle.Bold)
    Private PoliceEntete As New Font("Arial", 9, FontStyle.Bold)
    Private PoliceLigne As New Font("Arial", 9)
    ' Un texte trop long pour sa colonne est coupé sur une ligne, avec des points de suspension.
    Private FormatCellule As New StringFormat(StringFormatFlags.NoWrap) With {.Trimming = StringTrimming.EllipsisCharacter}

    Public Sub New(ByVal grille As DataGridView, ByVal titre As String)
        Me.Grille = grille
        Me.Titre = titre
    End Sub

    ''' <summary>
    ''' Dessine la page suivante dans la zone imprimable ; renvoie True s'il reste des lignes à
    ''' imprimer sur une autre page.
    ''' </summary>
    Public Function DrawDataGridView(ByVal g As Graphics, ByVal zone As Rectangle) As Boolean
        Dim colonnes As List(Of DataGridViewColumn) = Grille.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        Dim largeurGrille As Integer = colonnes.Sum(Function(c) c.Width)
        Dim hauteurLigne As Single = PoliceLigne.GetHeight(g) + 4
        Dim y As Single = zone.Top
        NumeroPage += 1

        g.DrawString(Titre, PoliceTitre, Brushes.Black, zone.Left, y)
        y += PoliceTitre.GetHeight(g) + 10
        y = DessinerLigne(g, zone, y, hauteurLigne, colonnes, largeurGrille, PoliceEntete, Function(c) c.HeaderText)
        g.DrawLine(Pens.Black, zone.Left, y, zone.Right, y)

        ' Une ligne de plus tient-elle au-dessus du pied de page ?
        While LigneSuivante < Grille.Rows.Count AndAlso y + hauteurLigne <= zone.Bottom - hauteurLigne
            Dim ligne As DataGridViewRow = Grille.Rows(LigneSuivante)
            y = DessinerLigne(g, zone, y, hauteurLigne, colonnes, largeurGrille, PoliceLigne, Function(c) CStr(If(ligne.Cells(c.Index).FormattedValue, "")))
            LigneSuivante += 1
        End While

        g.DrawString("Page " & NumeroPage, PoliceLigne, Brushes.Black, zone.Left, zone.Bottom - hauteurLigne)
        Return LigneSuivante < Grille.Rows.Count
    End Function

    ' Écrit une ligne (en-têtes ou participant), chaque colonne coupée à sa largeur sur la page.
    Private Function DessinerLigne(ByVal g As Graphics, ByVal zone As Rectangle, ByVal y As Single, ByVal hauteur As Single, ByVal colonnes As List(Of DataGridViewColumn), ByVal largeurGrille As Integer, ByVal police As Font, ByVal texte As Func(Of DataGridViewColumn, String)) As Single
        Dim x As Single = zone.Left
        For Each c As DataGridViewColumn In colonnes
            Dim largeur As Single = CSng(zone.Width * c.Width / largeurGrille)
            g.DrawString(texte(c), police, Brushes.Black, New RectangleF(x, y + 2, largeur - 4, hauteur), FormatCellule)
            x += largeur
        Next
        Return y + hauteur
    End Function

End Class
