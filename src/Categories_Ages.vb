' Edits a table of up to fourteen age categories, each a name with a minimum and a maximum age,
' stored in the Categories table of an Access database under the user's local application data
' folder, together with a day and a month kept in user settings. On load it restores the day and
' month, blanks all rows, then fills rows in the order the reader returns the named categories,
' showing zero ages as empty boxes. The save button stores the day and month and runs
' controle_categories, which rejects duplicate names, inverted ranges and overlapping ranges. Only
' then does it delete the table rows and insert one row per named screen row, with empty ages
' written as 0. The Validated handlers on the maximum boxes and the digit filter on the first
' minimum box keep the screen in the same blank-for-zero form that Load produces.
Imports System.Data.OleDb
Imports excel = Microsoft.Office.Interop.Excel

Public Class Categories_Ages

    ''' <summary>
    ''' Fills the screen from the database. GestionParticipants.creerChampsAgesCategories is called
    ''' first, before the connection is opened and the Categories query runs.
    ''' </summary>
    Private Sub Categories_Ages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GestionParticipants.creerChampsAgesCategories()
        ' Reads the day and month that Button4_Click saves under the same application, section and
        ' keys; defaults are day "1" and month index 0.
        Jour.Text = GetSetting("frte", "ListItem", "Jour_CA", "1")
        ' Val turns the stored text into a number for SelectedIndex, so a missing key gives index
        ' 0, the first month in the list.
        Mois.SelectedIndex = Val(GetSetting("frte", "ListItem", "Mois_CA", "0"))
        ' All 42 boxes are emptied first, so rows beyond the number of categories read stay blank.
        vidertableau()
        ' i is the next screen row to fill. It only advances for non-empty names, so row k gets
        ' the k-th named category: names "A", "", "B" land in rows 1 and 2.
        Dim i As Integer = 1
        Dim strCategorie As String

        Dim conn As OleDbConnection
        Dim cmd As OleDbCommand
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Const DQ = """"
        Dim strPath As String
        Dim strProvider As String
        ' The same folder and file name are built again in Button4_Click; both places must change
        ' together or load and save will use different databases.
        strPath = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\CSport\Data"
        strProvider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strPath & "\DataCSport.mdb"

        conn = New OleDb.OleDbConnection(strProvider)
        conn.Open()
        cmd = New OleDbCommand
        da = New OleDbDataAdapter
        ds = New DataSet

        cmd.Connection = conn
        ' There is no ORDER BY, so the screen order is the order the provider returns rows in;
        ' saving then rewrites the table in screen order.
        cmd.CommandText = "SELECT Categorie, AgeMini, AgeMaxi FROM Categories where Categorie IS NOT NULL;"
        Dim reader2 As OleDbDataReader
        reader2 = cmd.ExecuteReader()
        If reader2.HasRows = True Then
            While reader2.Read()
                ' The WHERE clause removes NULL names, so assigning column 0 to a String does not
                ' meet DBNull here.
                strCategorie = reader2(0)
                ' An empty name is skipped without using a row, so it leaves no gap on screen.
                If strCategorie <> "" Then
                    ' Only values 1 to 14 have a case; a fifteenth named category still advances i
                    ' but matches no case and is not shown.
                    Select Case i
                        Case 1
                            TextBoxCat1.Text = strCategorie
                            Try
                                ' Column 2 is AgeMaxi. A NULL comes back as DBNull, which cannot
                                ' be converted to String, so the Catch leaves the box empty.
                                TextAgeMaxi1.Text = reader2(2)
                                ' A stored maximum of 0 means no upper bound and is shown empty,
                                ' as the Validated handlers also do for typed zeros.
                                If TextAgeMaxi1.Text = "0" Then TextAgeMaxi1.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi1.Text = ""
                            End Try
                            ' The minimum is read after the maximum on purpose: its blanking test
                            ' reads the maximum box just filled.
                            Try
                                TextAgeMini1.Text = reader2(1)
                                ' A minimum of 0 is hidden only when the maximum is also empty or
                                ' 0. Example: 0 and 12 shows "0" and "12", while 0 and 0 shows two
                                ' empty boxes.
                                If TextAgeMini1.Text = "0" And Val(TextAgeMaxi1.Text) = 0 Then TextAgeMini1.Text = ""
                            Catch ex As Exception
                                TextAgeMini1.Text = ""
                            End Try
                        Case 2
                            TextBoxCat2.Text = strCategorie
                            Try
                                TextAgeMaxi2.Text = reader2(2)
                                If TextAgeMaxi2.Text = "0" Then TextAgeMaxi2.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi2.Text = ""
                            End Try
                            Try
                                TextAgeMini2.Text = reader2(1)
                                If TextAgeMini2.Text = "0" And Val(TextAgeMaxi2.Text) = 0 Then TextAgeMini2.Text = ""
                            Catch ex As Exception
                                TextAgeMini2.Text = ""
                            End Try
                        Case 3
                            TextBoxCat3.Text = strCategorie
                            Try
                                TextAgeMaxi3.Text = reader2(2)
                                If TextAgeMaxi3.Text = "0" Then TextAgeMaxi3.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi3.Text = ""
                            End Try
                            Try
                                TextAgeMini3.Text = reader2(1)
                                If TextAgeMini3.Text = "0" And Val(TextAgeMaxi3.Text) = 0 Then TextAgeMini3.Text = ""
                            Catch ex As Exception
                                TextAgeMini3.Text = ""
                            End Try
                        Case 4
                            TextBoxCat4.Text = strCategorie
                            Try
                                TextAgeMaxi4.Text = reader2(2)
                                If TextAgeMaxi4.Text = "0" Then TextAgeMaxi4.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi4.Text = ""
                            End Try
                            Try
                                TextAgeMini4.Text = reader2(1)
                                If TextAgeMini4.Text = "0" And Val(TextAgeMaxi4.Text) = 0 Then TextAgeMini4.Text = ""
                            Catch ex As Exception
                                TextAgeMini4.Text = ""
                            End Try
                        Case 5
                            TextBoxCat5.Text = strCategorie
                            Try
                                TextAgeMaxi5.Text = reader2(2)
                                If TextAgeMaxi5.Text = "0" Then TextAgeMaxi5.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi5.Text = ""
                            End Try
                            Try
                                TextAgeMini5.Text = reader2(1)
                                If TextAgeMini5.Text = "0" And Val(TextAgeMaxi5.Text) = 0 Then TextAgeMini5.Text = ""
                            Catch ex As Exception
                                TextAgeMini5.Text = ""
                            End Try
                        Case 6
                            TextBoxCat6.Text = strCategorie
                            Try
                                TextAgeMaxi6.Text = reader2(2)
                                If TextAgeMaxi6.Text = "0" Then TextAgeMaxi6.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi6.Text = ""
                            End Try
                            Try
                                TextAgeMini6.Text = reader2(1)
                                If TextAgeMini6.Text = "0" And Val(TextAgeMaxi6.Text) = 0 Then TextAgeMini6.Text = ""
                            Catch ex As Exception
                                TextAgeMini6.Text = ""
                            End Try
                        Case 7
                            TextBoxCat7.Text = strCategorie
                            Try
                                TextAgeMaxi7.Text = reader2(2)
                                If TextAgeMaxi7.Text = "0" Then TextAgeMaxi7.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi7.Text = ""
                            End Try
                            Try
                                TextAgeMini7.Text = reader2(1)
                                If TextAgeMini7.Text = "0" And Val(TextAgeMaxi7.Text) = 0 Then TextAgeMini7.Text = ""
                            Catch ex As Exception
                                TextAgeMini7.Text = ""
                            End Try
                        Case 8
                            TextBoxCat8.Text = strCategorie
                            Try
                                TextAgeMaxi8.Text = reader2(2)
                                If TextAgeMaxi8.Text = "0" Then TextAgeMaxi8.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi8.Text = ""
                            End Try
                            Try
                                TextAgeMini8.Text = reader2(1)
                                If TextAgeMini8.Text = "0" And Val(TextAgeMaxi8.Text) = 0 Then TextAgeMini8.Text = ""
                            Catch ex As Exception
                                TextAgeMini8.Text = ""
                            End Try
                        Case 9
                            TextBoxCat9.Text = strCategorie
                            Try
                                TextAgeMaxi9.Text = reader2(2)
                                If TextAgeMaxi9.Text = "0" Then TextAgeMaxi9.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi9.Text = ""
                            End Try
                            Try
                                TextAgeMini9.Text = reader2(1)
                                If TextAgeMini9.Text = "0" And Val(TextAgeMaxi9.Text) = 0 Then TextAgeMini9.Text = ""
                            Catch ex As Exception
                                TextAgeMini9.Text = ""
                            End Try
                        Case 10
                            TextBoxCat10.Text = strCategorie
                            Try
                                TextAgeMaxi10.Text = reader2(2)
                                If TextAgeMaxi10.Text = "0" Then TextAgeMaxi10.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi10.Text = ""
                            End Try
                            Try
                                TextAgeMini10.Text = reader2(1)
                                If TextAgeMini10.Text = "0" And Val(TextAgeMaxi10.Text) = 0 Then TextAgeMini10.Text = ""
                            Catch ex As Exception
                                TextAgeMini10.Text = ""
                            End Try
                        Case 11
                            TextBoxCat11.Text = strCategorie
                            Try
                                TextAgeMaxi11.Text = reader2(2)
                                If TextAgeMaxi11.Text = "0" Then TextAgeMaxi11.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi11.Text = ""
                            End Try
                            Try
                                TextAgeMini11.Text = reader2(1)
                                If TextAgeMini11.Text = "0" And Val(TextAgeMaxi11.Text) = 0 Then TextAgeMini11.Text = ""
                            Catch ex As Exception
                                TextAgeMini11.Text = ""
                            End Try
                        Case 12
                            TextBoxCat12.Text = strCategorie
                            Try
                                TextAgeMaxi12.Text = reader2(2)
                                If TextAgeMaxi12.Text = "0" Then TextAgeMaxi12.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi12.Text = ""
                            End Try
                            Try
                                TextAgeMini12.Text = reader2(1)
                                If TextAgeMini12.Text = "0" And Val(TextAgeMaxi12.Text) = 0 Then TextAgeMini12.Text = ""
                            Catch ex As Exception
                                TextAgeMini12.Text = ""
                            End Try
                        Case 13
                            TextBoxCat13.Text = strCategorie
                            Try
                                TextAgeMaxi13.Text = reader2(2)
                                If TextAgeMaxi13.Text = "0" Then TextAgeMaxi13.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi13.Text = ""
                            End Try
                            Try
                                TextAgeMini13.Text = reader2(1)
                                If TextAgeMini13.Text = "0" And Val(TextAgeMaxi13.Text) = 0 Then TextAgeMini13.Text = ""
                            Catch ex As Exception
                                TextAgeMini13.Text = ""
                            End Try
                        Case 14
                            TextBoxCat14.Text = strCategorie
                            Try
                                TextAgeMaxi14.Text = reader2(2)
                                If TextAgeMaxi14.Text = "0" Then TextAgeMaxi14.Text = ""
                            Catch ex As Exception
                                TextAgeMaxi14.Text = ""
                            End Try
                            Try
                                TextAgeMini14.Text = reader2(1)
                                If TextAgeMini14.Text = "0" And Val(TextAgeMaxi14.Text) = 0 Then TextAgeMini14.Text = ""
                            Catch ex As Exception
                                TextAgeMini14.Text = ""
                            End Try
                    End Select
                    i += 1
                End If
            End While
        End If
        ' The reader is closed before the connection that it reads through.
        reader2.Close()
        conn.Close()
    End Sub

    ''' <summary>
    ''' Empties the name, minimum and maximum boxes of all fourteen rows; Load calls it before
    ''' filling.
    ''' </summary>
    Private Sub vidertableau()
        TextBoxCat1.Text = ""
        TextAgeMini1.Text = ""
        TextAgeMaxi1.Text = ""
        TextBoxCat2.Text = ""
        TextAgeMini2.Text = ""
        TextAgeMaxi2.Text = ""
        TextBoxCat3.Text = ""
        TextAgeMini3.Text = ""
        TextAgeMaxi3.Text = ""
        TextBoxCat4.Text = ""
        TextAgeMini4.Text = ""
        TextAgeMaxi4.Text = ""
        TextBoxCat5.Text = ""
        TextAgeMini5.Text = ""
        TextAgeMaxi5.Text = ""
        TextBoxCat6.Text = ""
        TextAgeMini6.Text = ""
        TextAgeMaxi6.Text = ""
        TextBoxCat7.Text = ""
        TextAgeMini7.Text = ""
        TextAgeMaxi7.Text = ""
        TextBoxCat8.Text = ""
        TextAgeMini8.Text = ""
        TextAgeMaxi8.Text = ""
        TextBoxCat9.Text = ""
        TextAgeMini9.Text = ""
        TextAgeMaxi9.Text = ""
        TextBoxCat10.Text = ""
        TextAgeMini10.Text = ""
        TextAgeMaxi10.Text = ""
        TextBoxCat11.Text = ""
        TextAgeMini11.Text = ""
        TextAgeMaxi11.Text = ""
        TextBoxCat12.Text = ""
        TextAgeMini12.Text = ""
        TextAgeMaxi12.Text = ""
        TextBoxCat13.Text = ""
        TextAgeMini13.Text = ""
        TextAgeMaxi13.Text = ""
        TextBoxCat14.Text = ""
        TextAgeMini14.Text = ""
        TextAgeMaxi14.Text = ""
    End Sub

    ''' <summary>
    ''' Filters keys typed in the first minimum box. Codes below 32, such as backspace, pass; codes
    ''' 48 to 57, the digits 0 to 9, pass; any other key is dropped and a message says only digits
    ''' are accepted.
    ''' </summary>
    Private Sub TextAgeMini1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextAgeMini1.KeyPress
        If Asc(e.KeyChar) < 32 Then
            e.Handled = False
        Else
            If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
                e.Handled = False
            Else
                e.Handled = True
                MsgBox("Seuls les chiffres sont acceptés dans ce champ.", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    Private Sub TextAgeMini1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextAgeMini1.TextChanged

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextAgeMaxi10.TextChanged

    End Sub

    ''' <summary>
    ''' Checks the fourteen screen rows before saving. It returns True unless a check fails; on the
    ''' first failure it shows a message and returns False at once, so only one problem is reported
    ''' per save.
    ''' </summary>
    Private Function controle_categories() As Boolean
        ' Arrays run 0 to 14 and only indices 1 to 14 are used, matching the row numbers.
        Dim ageminicat(14), agemaxicat(14) As Integer
        Dim nomcatedit(14) As String
        Dim numcateg(14) As String
        controle_categories = True
        Dim nombre_categories As Integer = 0
        ' Each pass copies one screen row into slot i; Val reads leading digits, so "12a" counts
        ' as 12 and an empty box as 0.
        For i = 1 To 14
            Select Case i
                Case 1
                    nomcatedit(1) = TextBoxCat1.Text
                    ageminicat(1) = Val(TextAgeMini1.Text)
                    agemaxicat(1) = Val(TextAgeMaxi1.Text)
                Case 2
                    nomcatedit(2) = TextBoxCat2.Text
                    ageminicat(2) = Val(TextAgeMini2.Text)
                    agemaxicat(2) = Val(TextAgeMaxi2.Text)
                Case 3
                    nomcatedit(3) = TextBoxCat3.Text
                    ageminicat(3) = Val(TextAgeMini3.Text)
                    agemaxicat(3) = Val(TextAgeMaxi3.Text)
                Case 4
                    nomcatedit(4) = TextBoxCat4.Text
                    ageminicat(4) = Val(TextAgeMini4.Text)
                    agemaxicat(4) = Val(TextAgeMaxi4.Text)
                Case 5
                    nomcatedit(5) = TextBoxCat5.Text
                    ageminicat(5) = Val(TextAgeMini5.Text)
                    agemaxicat(5) = Val(TextAgeMaxi5.Text)
                Case 6
                    nomcatedit(6) = TextBoxCat6.Text
                    ageminicat(6) = Val(TextAgeMini6.Text)
                    agemaxicat(6) = Val(TextAgeMaxi6.Text)
                Case 7
                    nomcatedit(7) = TextBoxCat7.Text
                    ageminicat(7) = Val(TextAgeMini7.Text)
                    agemaxicat(7) = Val(TextAgeMaxi7.Text)
                Case 8
                    nomcatedit(8) = TextBoxCat8.Text
                    ageminicat(8) = Val(TextAgeMini8.Text)
                    agemaxicat(8) = Val(TextAgeMaxi8.Text)
                Case 9
                    nomcatedit(9) = TextBoxCat9.Text
                    ageminicat(9) = Val(TextAgeMini9.Text)
                    agemaxicat(9) = Val(TextAgeMaxi9.Text)
                Case 10
                    nomcatedit(10) = TextBoxCat10.Text
                    ageminicat(10) = Val(TextAgeMini10.Text)
                    agemaxicat(10) = Val(TextAgeMaxi10.Text)
                Case 11
                    nomcatedit(11) = TextBoxCat11.Text
                    ageminicat(11) = Val(TextAgeMini11.Text)
                    agemaxicat(11) = Val(TextAgeMaxi11.Text)
                Case 12
                    nomcatedit(12) = TextBoxCat12.Text
                    ageminicat(12) = Val(TextAgeMini12.Text)
                    agemaxicat(12) = Val(TextAgeMaxi12.Text)
                Case 13
                    nomcatedit(13) = TextBoxCat13.Text
                    ageminicat(13) = Val(TextAgeMini13.Text)
                    agemaxicat(13) = Val(TextAgeMaxi13.Text)
                Case 14
                    nomcatedit(14) = TextBoxCat14.Text
                    ageminicat(14) = Val(TextAgeMini14.Text)
                    agemaxicat(14) = Val(TextAgeMaxi14.Text)
            End Select
            ' Named rows are compacted into slots 1 to nombre_categories. The target slot is never
            ' above i, so the copy only overwrites slots already read. Example: row 1 empty and
            ' row 2 "U10" with 8 and 10 puts U10, 8, 10 in slot 1.
            If Trim(nomcatedit(i)) <> "" Then
                nombre_categories += 1
                numcateg(nombre_categories) = nomcatedit(i)
                ageminicat(nombre_categories) = ageminicat(i)
                agemaxicat(nombre_categories) = agemaxicat(i)
                ' A minimum with no maximum becomes an open range up to 1000 for these checks
                ' only; the save still writes 0. Example: 18 and empty is checked as 18 to 1000.
                If ageminicat(nombre_categories) > 0 And agemaxicat(nombre_categories) = 0 Then agemaxicat(nombre_categories) = 1000
            End If
        Next
        ' Every pair of named categories is compared once; names are trimmed and upper-cased, so
        ' "u10 " and "U10" count as the same.
        For i = 1 To nombre_categories
            For j = i + 1 To nombre_categories
                If Trim(UCase(numcateg(j))) = Trim(UCase(numcateg(i))) Then
                    MsgBox("La catégorie " & numcateg(i) & " apparait plusieurs fois. Veuillez corriger svp", MsgBoxStyle.OkOnly)
                    controle_categories = False
                    Exit Function
                End If
            Next j
        Next i
        ' With the rule above, 18 and empty passes as 18 to 1000, while 12 and 10 is rejected. Two
        ' zeros pass, as 0 is not greater than 0.
        For i = 1 To nombre_categories
            If ageminicat(i) > agemaxicat(i) Then
                MsgBox("Catégorie " & numcateg(i) & " : l'Age Maxi ne peut pas être inférieur à l'Age Mini.", MsgBoxStyle.OkOnly)
                controle_categories = False
                Exit Function
            End If
        Next i
        ' Every pair of ranges is tested for a shared age. Bounds are inclusive, so 8 to 10 and 10
        ' to 12 overlap at 10, while 8 to 10 and 11 to 12 do not.
        For i = 1 To nombre_categories
            For j = i + 1 To nombre_categories
                ' A category whose ages are both 0 has no range and is left out of this test, so
                ' several such categories can coexist with any ranges.
                If (ageminicat(i) > 0 Or agemaxicat(i) > 0) And (ageminicat(j) > 0 Or agemaxicat(j) > 0) Then
                    ' The four clauses ask whether an end of either range lies inside the other;
                    ' when one range holds the other, the inner range's ends satisfy the third or
                    ' fourth clause.
                    If (ageminicat(j) >= ageminicat(i) And ageminicat(j) <= agemaxicat(i)) Or (agemaxicat(j) >= ageminicat(i) And agemaxicat(j) <= agemaxicat(i)) Or (ageminicat(i) >= ageminicat(j) And ageminicat(i) <= agemaxicat(j)) Or (agemaxicat(i) >= ageminicat(j) And agemaxicat(i) <= agemaxicat(j)) Then
                        MsgBox("Chevauchement des catégories " & numcateg(i) & " et " & numcateg(j) & ". Veuillez restreindre une des 2 plages.", MsgBoxStyle.OkOnly)
                        controle_categories = False
                        Exit Function
                    End If
                End If
            Next j
        Next i
    End Function

    ''' <summary>
    ''' Saves the screen: it stores the day and month, validates, clears the table except unnamed rows
    ''' with Seq 1 or lower, and inserts one row per named category in screen order.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Day and month are saved before validation, so they persist even when the categories are
        ' rejected and the table is left as it was.
        SaveSetting("frte", "ListItem", "Jour_CA", Jour.Text)
        SaveSetting("frte", "ListItem", "Mois_CA", Mois.SelectedIndex.ToString)
        If controle_categories() = False Then Exit Sub
        Dim conn As OleDbConnection
        Dim cmd As OleDbCommand
        Const DQ = """"
        Dim strPath As String
        Dim strProvider As String
        ' Same database path as in Load.
        strPath = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\CSport\Data"
        strProvider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strPath & "\DataCSport.mdb"

        conn = New OleDb.OleDbConnection(strProvider)
        cmd = New OleDbCommand

        conn.Open()
        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        ' Rows whose Seq is above 1 are removed, and so are named ones (Load shows them, so the
        ' inserts below write them again). An unnamed row with Seq 1 or lower stays in the table.
        cmd.CommandText = "DELETE * FROM Categories Where Seq > 1 Or Categorie <> ''"
        cmd.ExecuteNonQuery()
        Dim nomcateg As String = ""
        ' The two integers take Val of the minimum and maximum boxes, so an empty box is written
        ' as 0, which Load shows as empty again.
        Dim anaiss_min, anaiss_max As Integer
        Dim echec As Boolean = False
        ' Screen rows are read one by one; a row whose name is empty or only spaces is not
        ' inserted, even if it has ages.
        For i = 1 To 14
            Select Case i
                Case 1
                    nomcateg = TextBoxCat1.Text
                    anaiss_min = Val(TextAgeMini1.Text)
                    anaiss_max = Val(TextAgeMaxi1.Text)
                Case 2
                    nomcateg = TextBoxCat2.Text
                    anaiss_min = Val(TextAgeMini2.Text)
                    anaiss_max = Val(TextAgeMaxi2.Text)
                Case 3
                    nomcateg = TextBoxCat3.Text
                    anaiss_min = Val(TextAgeMini3.Text)
                    anaiss_max = Val(TextAgeMaxi3.Text)
                Case 4
                    nomcateg = TextBoxCat4.Text
                    anaiss_min = Val(TextAgeMini4.Text)
                    anaiss_max = Val(TextAgeMaxi4.Text)
                Case 5
                    nomcateg = TextBoxCat5.Text
                    anaiss_min = Val(TextAgeMini5.Text)
                    anaiss_max = Val(TextAgeMaxi5.Text)
                Case 6
                    nomcateg = TextBoxCat6.Text
                    anaiss_min = Val(TextAgeMini6.Text)
                    anaiss_max = Val(TextAgeMaxi6.Text)
                Case 7
                    nomcateg = TextBoxCat7.Text
                    anaiss_min = Val(TextAgeMini7.Text)
                    anaiss_max = Val(TextAgeMaxi7.Text)
                Case 8
                    nomcateg = TextBoxCat8.Text
                    anaiss_min = Val(TextAgeMini8.Text)
                    anaiss_max = Val(TextAgeMaxi8.Text)
                Case 9
                    nomcateg = TextBoxCat9.Text
                    anaiss_min = Val(TextAgeMini9.Text)
                    anaiss_max = Val(TextAgeMaxi9.Text)
                Case 10
                    nomcateg = TextBoxCat10.Text
                    anaiss_min = Val(TextAgeMini10.Text)
                    anaiss_max = Val(TextAgeMaxi10.Text)
                Case 11
                    nomcateg = TextBoxCat11.Text
                    anaiss_min = Val(TextAgeMini11.Text)
                    anaiss_max = Val(TextAgeMaxi11.Text)
                Case 12
                    nomcateg = TextBoxCat12.Text
                    anaiss_min = Val(TextAgeMini12.Text)
                    anaiss_max = Val(TextAgeMaxi12.Text)
                Case 13
                    nomcateg = TextBoxCat13.Text
                    anaiss_min = Val(TextAgeMini13.Text)
                    anaiss_max = Val(TextAgeMaxi13.Text)
                Case 14
                    nomcateg = TextBoxCat14.Text
                    anaiss_min = Val(TextAgeMini14.Text)
                    anaiss_max = Val(TextAgeMaxi14.Text)
            End Select
            If Trim(nomcateg) <> "" Then
                Try
                    ' OleDb binds "?" markers by position, so the three values must be added in
                    ' the same order as the column list.
                    cmd.CommandText = "INSERT INTO Categories (Categorie,AgeMini,AgeMaxi) VALUES (?, ?, ?)"
                    ' The one command object is reused for every insert, so the previous row's
                    ' parameters must be cleared or they would pile up.
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("?", nomcateg)
                    cmd.Parameters.AddWithValue("?", anaiss_min)
                    cmd.Parameters.AddWithValue("?", anaiss_max)
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    ' The failing row's name and two ages are shown separated by "|"; the loop
                    ' goes on with the remaining rows and only the flag records the failure.
                    MsgBox("erreur :" & nomcateg & "|" & anaiss_min.ToString & "|" & anaiss_max.ToString)
                    echec = True
                End Try
            End If
        Next
        conn.Close()
        ' The form stays open when an insert failed, so the screen can be corrected and saved again.
        If Not echec Then Close()

    End Sub

    Private Sub TextAgeMaxi1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextAgeMaxi1.TextChanged
    End Sub

    ''' <summary>
    ''' A maximum of 0 typed by the user is shown empty when the box is left, the same form Load
    ''' uses; Val still reads the empty box as 0 when saving.
    ''' </summary>
    Private Sub TextAgeMaxi1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi1.Validated
        If TextAgeMaxi1.Text = "0" Then TextAgeMaxi1.Text = ""
    End Sub
    Private Sub TextAgeMaxi2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi2.Validated
        If TextAgeMaxi2.Text = "0" Then TextAgeMaxi2.Text = ""
    End Sub
    Private Sub TextAgeMaxi3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi3.Validated
        If TextAgeMaxi3.Text = "0" Then TextAgeMaxi3.Text = ""
    End Sub
    Private Sub TextAgeMaxi4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi4.Validated
        If TextAgeMaxi4.Text = "0" Then TextAgeMaxi4.Text = ""
    End Sub
    Private Sub TextAgeMaxi5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi5.Validated
        If TextAgeMaxi5.Text = "0" Then TextAgeMaxi5.Text = ""
    End Sub
    Private Sub TextAgeMaxi6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi6.Validated
        If TextAgeMaxi6.Text = "0" Then TextAgeMaxi6.Text = ""
    End Sub
    Private Sub TextAgeMaxi9_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi9.Validated
        If TextAgeMaxi9.Text = "0" Then TextAgeMaxi9.Text = ""
    End Sub
    Private Sub TextAgeMaxi7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi7.Validated
        If TextAgeMaxi7.Text = "0" Then TextAgeMaxi7.Text = ""
    End Sub
    Private Sub TextAgeMaxi8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi8.Validated
        If TextAgeMaxi8.Text = "0" Then TextAgeMaxi8.Text = ""
    End Sub
    Private Sub TextAgeMaxi10_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi10.Validated
        If TextAgeMaxi10.Text = "0" Then TextAgeMaxi10.Text = ""
    End Sub
    Private Sub TextAgeMaxi11_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi11.Validated
        If TextAgeMaxi11.Text = "0" Then TextAgeMaxi11.Text = ""
    End Sub
    Private Sub TextAgeMaxi12_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi12.Validated
        If TextAgeMaxi12.Text = "0" Then TextAgeMaxi12.Text = ""
    End Sub
    Private Sub TextAgeMaxi13_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi13.Validated
        If TextAgeMaxi13.Text = "0" Then TextAgeMaxi13.Text = ""
    End Sub
    Private Sub TextAgeMaxi14_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMaxi14.Validated
        If TextAgeMaxi14.Text = "0" Then TextAgeMaxi14.Text = ""
    End Sub

    Private Sub ComboNom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mois.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Closes the form without saving: edits to the categories, day and month are not written
    ''' anywhere.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub TextAgeMini1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini1.Validated
    End Sub
    Private Sub TextAgeMini2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini2.Validated
    End Sub
    Private Sub TextAgeMini3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini3.Validated
    End Sub
    Private Sub TextAgeMini4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini4.Validated
    End Sub
    Private Sub TextAgeMini5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini5.Validated
    End Sub
    Private Sub TextAgeMini6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini6.Validated
    End Sub
    Private Sub TextAgeMini7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini7.Validated
    End Sub
    Private Sub TextAgeMini8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini8.Validated
    End Sub
    Private Sub TextAgeMini9_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini9.Validated
    End Sub
    Private Sub TextAgeMini10_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini10.Validated
    End Sub
    Private Sub TextAgeMini11_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini11.Validated
    End Sub
    Private Sub TextAgeMini12_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini12.Validated
    End Sub
    Private Sub TextAgeMini13_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini13.Validated
    End Sub
    Private Sub TextAgeMini14_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextAgeMini14.Validated
    End Sub
End Class
