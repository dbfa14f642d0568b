Imports Excel = Microsoft.Office.Interop.Excel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmChrono
    ' Déclaration des variables :

    ''' <summary>
    ''' Color is a structure whose default is Color.Empty, so the real default must be read from a
    ''' control before this value is used to restore it.
    ''' </summary>
    Dim defautbackcolor As Color       'La couleur de fond par défaut

    ''' <summary>
    ''' Same rule as the background color: Color.Empty until captured from a control.
    ''' </summary>
    Dim defautforecolor As Color       'La couleur d'écriture par défaut

    Public FORMATCHRONO As String

    Public TYPEAFFICHAGE As String  ' Le type d'affichage à récupérer en base de type stopwatch ou timeofday.

    Public TEMPSREEL As String

    ' Déclaration des variables de mémorisation de session :

    Public FORMATCHRONO_ENCOURS As String       ' Le type de formattage non modifiable

    Public TYPEAFFICHAGE_ENCOURS As String       ' Le type d'affichage non modifiable

    Public TEMPSREEL_ENCOURS As String

    Public CNXSTRING As String      'La chaine de connection à la Base de données

    Public NOM_COURSE_COURANTE As String   ' Le nom de la course courante ( Accessible par toutes les Pages )

    Public ETAT_COURSE_COURANTE As String    ' L'état de la course courante en cours ou terminée

    Dim chaine1 As String    ' Variable utiliser pour traiter les dossards

    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until a ReDim sizes it; reading Length,
    ''' UBound or an element before that throws NullReferenceException.
    ''' </summary>
    Public NUM_DOSSARD() As String     ' table  de dossards

    ''' <summary>
    ''' Same rule as the bib table: Nothing until a ReDim gives it a size.
    ''' </summary>
    Public TEMPS() As String      ' table  de temps

    ''' <summary>
    ''' Same rule: Nothing until a ReDim, so no place can be read or written before the table is
    ''' sized.
    ''' </summary>
    Public PLACE() As String      ' table  de resultat (places)

    ''' <summary>
    ''' An Integer field starts at 0 until it is set.
    ''' </summary>
    Public NB_COLONNES_TABLEAU_RESULTATS As Integer       ' pour connaitre le nombre de colonnes du gridview2

    Public LIBELLE_PERSO1 As String      ' Le libelle personnaliser 1

    Public LIBELLE_PERSO2 As String      ' Idem

    Public LIBELLE_PERSO3 As String      ' Idem

    Public TABLEUR_IMP As String

    ''' <summary>
    ''' A Short holds only -32768 to 32767.
    ''' </summary>
    Public STATUTL As Short

    ''' <summary>
    ''' Private and Nothing until assigned, so only this form can reach it and only after creating
    ''' it.
    ''' </summary>
    Private MyDataGridViewPrinter As DataGridViewPrinter     ' classe de gestion d'impression du gridview

    Public ARRONDI As String      ' choix des arrondis (centième) 

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declare without an Ansi or Unicode modifier marshals String arguments as ANSI, matching the
    ''' ShellExecuteA entry point, so a file or directory path passed here reaches the shell only as
    ''' far as the system code page can represent it.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

End Class
