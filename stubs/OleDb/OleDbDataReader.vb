' Stand-in for System.Data.OleDb.OleDbDataReader (the Jet OLE DB provider does not exist here):
' reads the rows of a Mono.Data.Sqlite reader.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Private ReadOnly Sqlite As Mono.Data.Sqlite.SqliteDataReader

        Friend Sub New(lecteur As Mono.Data.Sqlite.SqliteDataReader)
            Sqlite = lecteur
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return Sqlite.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return Sqlite(ordinal)
            End Get
        End Property

        Public Function Read() As Boolean
            Return Sqlite.Read()
        End Function

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

End Namespace
