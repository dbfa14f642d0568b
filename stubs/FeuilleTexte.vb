' Remplaçant commun aux tableurs (Excel, OpenOffice Calc) : une feuille de calcul gardée en mémoire,
' écrite dans un fichier texte lisible (une ligne par ligne de la feuille, cellules séparées par
' des tabulations).
Imports System.IO

Friend Class FeuilleTexte

    Private ReadOnly Lignes As New List(Of List(Of String))
    Private ReadOnly Fichier As String

    ''' <summary>Le fichier prend le nom suivant libre (nom1.txt, nom2.txt...) dans le dossier
    ''' LocalApplicationData/dossier.</summary>
    Friend Sub New(ByVal dossier As String, ByVal nom As String)
        dossier = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), dossier)
        Directory.CreateDirectory(dossier)
        Fichier = Path.Combine(dossier, nom & (Directory.GetFiles(dossier).Length + 1) & ".txt")
    End Sub

    ''' <summary>Cellule (ligne, colonne), comptées à partir de 0.</summary>
    Friend Sub Ecrire(ByVal ligne As Integer, ByVal colonne As Integer, ByVal valeur As Object)
        While Lignes.Count <= ligne : Lignes.Add(New List(Of String)) : End While
        While Lignes(ligne).Count <= colonne : Lignes(ligne).Add("") : End While
        Lignes(ligne)(colonne) = Convert.ToString(valeur)
    End Sub

    Friend Sub Enregistrer()
        File.WriteAllLines(Fichier, Lignes.Select(Function(l) String.Join(vbTab, l)))
    End Sub

End Class
