' Remplaçant d'Excel (Microsoft.Office.Interop.Excel), programme hôte absent ici : pas de COM,
' CreateObject("Excel.Application") crée la classe Application ci-dessous (attribut ProgId).
' Chaque classeur garde ce que le programme écrit dans ses cellules ; quand le programme rend Excel
' visible, chaque classeur est écrit dans LocalApplicationData/Excel/ClasseurN.txt.
Imports System.Runtime.InteropServices

Namespace Global.Microsoft.Office.Interop.Excel

    <ProgId("Excel.Application")>
    Public Class Application

        Public ReadOnly Property Workbooks As New Workbooks

        Public WriteOnly Property Visible As Boolean
            Set(ByVal value As Boolean)
                If value Then Workbooks.Classeurs.ForEach(Sub(c) c.ActiveSheet.Cells.Feuille.Enregistrer())
            End Set
        End Property

    End Class

    Public Class Workbooks

        Friend ReadOnly Classeurs As New List(Of Workbook)

        Public Function Add() As Workbook
            Classeurs.Add(New Workbook)
            Return Classeurs.Last()
        End Function

    End Class

    Public Class Workbook

        Public ReadOnly Property ActiveSheet As New Worksheet

    End Class

    Public Class Worksheet

        Public ReadOnly Property Cells As New Range

    End Class

    Public Class Range

        Friend ReadOnly Feuille As New Global.WindowsApplication1.FeuilleTexte("Excel", "Classeur")

        ''' <summary>Cellule (ligne, colonne), comptées à partir de 1 comme dans Excel.</summary>
        Default Public WriteOnly Property Item(ByVal ligne As Object, ByVal colonne As Object) As Object
            Set(ByVal value As Object)
                Feuille.Ecrire(CInt(ligne) - 1, CInt(colonne) - 1, value)
            End Set
        End Property

    End Class

End Namespace
