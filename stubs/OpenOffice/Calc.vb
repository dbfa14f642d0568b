' Remplaçant d'OpenOffice Calc (API UNO), programme hôte absent ici : pas de COM,
' CreateObject("com.sun.star.ServiceManager") crée la classe du même nom complet ci-dessous.
' Le document Calc garde ce que le programme écrit dans sa feuille et l'écrit, à chaque écriture,
' dans LocalApplicationData/OpenOffice/SansNomN.txt.

Namespace Global.com.sun.star

    Public Class ServiceManager

        ''' <summary>Crée le service nommé (par exemple com.sun.star.frame.Desktop).</summary>
        Public Function createInstance(ByVal service As String) As Object
            Return Activator.CreateInstance(Type.GetType(service, True))
        End Function

    End Class

End Namespace

Namespace Global.com.sun.star.frame

    Public Class Desktop

        ''' <summary>Seul le nouveau classeur Calc (private:factory/scalc) est connu.</summary>
        Public Function loadComponentFromURL(ByVal url As String, ByVal cible As String, ByVal options As Integer, ByVal arguments As Object()) As Object
            If url <> "private:factory/scalc" Then Throw New ArgumentException(url)
            Return New sheet.SpreadsheetDocument
        End Function

    End Class

End Namespace

Namespace Global.com.sun.star.sheet

    Public Class SpreadsheetDocument

        Private ReadOnly Feuilles As New Spreadsheets

        Public Function getSheets() As Spreadsheets
            Return Feuilles
        End Function

    End Class

    Public Class Spreadsheets

        Private ReadOnly Feuilles As New List(Of Spreadsheet) From {New Spreadsheet}

        Public Function getByIndex(ByVal index As Integer) As Spreadsheet
            Return Feuilles(index)
        End Function

    End Class

    Public Class Spreadsheet

        Friend ReadOnly Feuille As New Global.WindowsApplication1.FeuilleTexte("OpenOffice", "SansNom")

        ''' <summary>Colonnes et lignes comptées à partir de 0.</summary>
        Public Function getCellRangeByPosition(ByVal gauche As Integer, ByVal haut As Integer, ByVal droite As Integer, ByVal bas As Integer) As CellRange
            Return New CellRange(Me, gauche, haut)
        End Function

    End Class

    Public Class CellRange

        Private ReadOnly Feuille As Spreadsheet
        Private ReadOnly Gauche, Haut As Integer

        Friend Sub New(ByVal feuille As Spreadsheet, ByVal gauche As Integer, ByVal haut As Integer)
            Me.Feuille = feuille : Me.Gauche = gauche : Me.Haut = haut
        End Sub

        ''' <summary>Une ligne de valeurs par ligne de la plage.</summary>
        Public Sub setDataArray(ByVal donnees As Object()())
            For l = 0 To donnees.Length - 1
                For c = 0 To donnees(l).Length - 1
                    Feuille.Feuille.Ecrire(Haut + l, Gauche + c, donnees(l)(c))
                Next
            Next
            Feuille.Feuille.Enregistrer()
        End Sub

    End Class

End Namespace
