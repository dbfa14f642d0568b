' Stand-in for System.Data.OleDb.OleDbConnection (the Jet OLE DB provider does not exist here):
' opens the file named by "Data Source" in the connection string as a SQLite database, through
' Mono.Data.Sqlite. The Provider part of the string is not read. As with Jet, a missing file is an
' error on Open, not a new empty database.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As New Mono.Data.Sqlite.SqliteConnection()

        Private chaine As String = ""

        ' The program joins its paths with backslashes; SQLite needs them as "/". The SQLite
        ' connection gets its file here, so that an adapter that opens it itself finds it.
        Public Property ConnectionString As String
            Get
                Return chaine
            End Get
            Set(value As String)
                chaine = value
                Dim parties As New Common.DbConnectionStringBuilder With {.ConnectionString = value}
                Dim fichier As Object = ""
                parties.TryGetValue("Data Source", fichier)
                Sqlite.ConnectionString = "FailIfMissing=True;Data Source=" & CStr(fichier).Replace("\", "/")
            End Set
        End Property

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

End Namespace
