Partial Public Class GestionParticipants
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

    ''' <summary>
    ''' Une base restaurée d'une ancienne sauvegarde peut avoir une table Categories sans les âges :
    ''' les colonnes AgeMini et AgeMaxi manquantes sont ajoutées (celles qui existent font échouer
    ''' leur ALTER, sans effet).
    ''' </summary>
    Public Sub creerChampsAgesCategories()
        Dim conn As New OleDb.OleDbConnection(FrmChrono.CNXSTRING)
        Dim cmd As New OleDb.OleDbCommand
        conn.Open()
        cmd.Connection = conn
        For Each champ As String In New String() {"AgeMini", "AgeMaxi"}
            Try
                cmd.CommandText = "ALTER TABLE Categories ADD COLUMN " & champ & " INTEGER"
                cmd.ExecuteNonQuery()
            Catch
            End Try
        Next
        conn.Close()
    End Sub

    ''' <summary>
    ''' Applique les libellés des champs personnalisés que Options enregistre ; un champ non affiché
    ''' est caché avec son libellé.
    ''' </summary>
    Public Sub LibellePersonnalise()
        LIBELLE_PERSO1 = GetSetting("frte", "ListItem", "LIB1")
        LIBELLE_PERSO2 = GetSetting("frte", "ListItem", "LIB2")
        LIBELLE_PERSO3 = GetSetting("frte", "ListItem", "LIB3")
        LabelPerso1.Text = LIBELLE_PERSO1
        LabelPerso2.Text = LIBELLE_PERSO2
        CheckBoxPerso.Text = LIBELLE_PERSO3
        Dim vis1 As Boolean = GetSetting("frte", "ListItem", "LIB1_VIS", "False")
        Dim vis2 As Boolean = GetSetting("frte", "ListItem", "LIB2_VIS", "False")
        LabelPerso1.Visible = vis1
        TextBoxPerso1.Visible = vis1
        LabelPerso2.Visible = vis2
        TextBoxPerso2.Visible = vis2
        CheckBoxPerso.Visible = GetSetting("frte", "ListItem", "LIB3_VIS", "False")
    End Sub

    ''' <summary>
    ''' Crée les dossards Debut à Fin (compris) dans la course courante, un participant sans nom par
    ''' dossard, et les enregistre.
    ''' </summary>
    Public Sub generationDossards(ByVal Debut As Integer, ByVal Fin As Integer)
        Dim id As Integer = NumeroSuivant("Id")
        Dim seq As Integer = NumeroSuivant("Seq", FrmChrono.NOM_COURSE_COURANTE)
        For dossard As Integer = Debut To Fin
            Dim ligne As DataCSportDataSet1.PersonnesRow = DataCSportDataSet1.Personnes.NewPersonnesRow()
            ligne.Id = id + dossard - Debut
            ligne.Seq = seq + dossard - Debut
            ligne.COL_TYPE = FrmChrono.NOM_COURSE_COURANTE
            ligne.Dossard = dossard
            DataCSportDataSet1.Personnes.AddPersonnesRow(ligne)
        Next
        Enregistrer()
    End Sub

    ''' <summary>
    ''' Copie dans la course cible le participant de la course source qui a ce dossard, ce nom et ce
    ''' prénom ; avec ou sans son dossard.
    ''' </summary>
    Public Sub CopierParticipant(ByVal dossard As Boolean, ByVal numeroDossard As String, ByVal nomParticipant As String, ByVal prenomParticipant As String, ByVal courseSource As String, ByVal courseCible As String)
        Dim source As New DataCSportDataSet1.PersonnesDataTable
        PersonnesTableAdapter1.FillByCOLLECTYPE(source, courseSource)
        For Each ligne As DataCSportDataSet1.PersonnesRow In source.ToList()
            If ligne("Dossard").ToString <> numeroDossard Or ligne("Nom").ToString <> nomParticipant Or ligne("Prénom").ToString <> prenomParticipant Then source.RemovePersonnesRow(ligne)
        Next
        CopierVersCourse(source, dossard, courseCible)
    End Sub

    ''' <summary>
    ''' Copie tous les participants de la course source dans la course cible, avec ou sans dossards.
    ''' </summary>
    Public Sub CopierListeDesParticiapantsDeLaCourse(ByVal dossard As Boolean, ByVal courseSource As String, ByVal courseCible As String)
        Dim source As New DataCSportDataSet1.PersonnesDataTable
        PersonnesTableAdapter1.FillByCOLLECTYPE(source, courseSource)
        CopierVersCourse(source, dossard, courseCible)
    End Sub

    ' Chaque copie reçoit un Id nouveau et le numéro suivant de la course cible.
    Private Sub CopierVersCourse(ByVal source As DataCSportDataSet1.PersonnesDataTable, ByVal dossard As Boolean, ByVal courseCible As String)
        Dim cible As New DataCSportDataSet1.PersonnesDataTable
        Dim id As Integer = NumeroSuivant("Id")
        Dim seq As Integer = NumeroSuivant("Seq", courseCible)
        For Each ligne As DataCSportDataSet1.PersonnesRow In source
            Dim copie As DataCSportDataSet1.PersonnesRow = cible.NewPersonnesRow()
            copie.ItemArray = ligne.ItemArray
            copie.Id = id + cible.Count
            copie.Seq = seq + cible.Count
            copie.COL_TYPE = courseCible
            If Not dossard Then copie.SetDossardNull()
            cible.AddPersonnesRow(copie)
        Next
        PersonnesTableAdapter1.Update(cible)
        MsgBox(CStr(cible.Count) & " participant(s) copié(s) dans la course " & courseCible, MsgBoxStyle.Information, "Chrono Sport")
    End Sub

    ' Plus grand Id de la base (ou Seq d'une course), y compris les fiches pas encore enregistrées
    ' de la course affichée, plus un.
    Private Function NumeroSuivant(ByVal champ As String, Optional ByVal course As String = Nothing) As Integer
        Dim conn As New OleDb.OleDbConnection(FrmChrono.CNXSTRING)
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = conn
        cmd.CommandText = "SELECT MAX(" & champ & ") FROM Personnes" & If(course Is Nothing, "", " WHERE COL_TYPE = ?")
        If course IsNot Nothing Then cmd.Parameters.AddWithValue("?", course)
        conn.Open()
        Dim enBase As Object = cmd.ExecuteScalar()
        conn.Close()
        Dim affiches As Object = DBNull.Value
        If course Is Nothing OrElse course = FrmChrono.NOM_COURSE_COURANTE Then affiches = DataCSportDataSet1.Personnes.Compute("MAX(" & champ & ")", "")
        Return Math.Max(If(IsDBNull(enBase), 0, CInt(enBase)), If(IsDBNull(affiches), 0, CInt(affiches))) + 1
    End Function

End Class
