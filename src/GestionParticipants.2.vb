Partial Public Class GestionParticipants
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form

    'FLAGS PERMETTANT DE RECHARGER LES COMBOBOX LORS DES CLICKS SUR UN AUTRE LABEL QUE CELUI ENCOURS
    'ET AINSI NE PAS GENERER DES DEMANDES DE VALIDATION
    Public ENCREATION As Boolean = False
    Public FLAG_SUP_ADD As Boolean = False
    Public RECHARGER_CLUBS As Boolean = True
    Public RECHARGER_EQUIPES As Boolean = True
    Public RECHARGER_CATEGORIES As Boolean = True
    Public CHARGEMENT_DONNEE As Boolean = True

    Public SAVE_IMAGE As Boolean = False
    Public LIAISON_IMAGE As Boolean = True

    Public CANCEL_EXIT As Boolean = False
    'PERMET DE RECUPERER LA CLAUSE DE FILTRAGE A PARTIR DE LA CATEGORIE SELECTIONEE
    Public CHAMPS_FILTRE As String = "Afficher tout"

    'CHAMPS D'AFFICHAGE
    Public C(14) As String 'STOCKE LE RESULTAT DE LA REQUETE
    ''' <summary>
    ''' Upper bound 14 gives 15 slots, indexes 0 to 14, the same as C and M.
    ''' </summary>
    Public N(14) As Integer 'STOCKE LA NOTE
    Public M(14) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped when disposing is False or no component container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still disposed even when components.Dispose
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
