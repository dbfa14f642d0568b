' Stand-in for System.Data.OleDb.OleDbCommand and OleDbParameterCollection (the Jet OLE DB
' provider does not exist here): runs its SQL on SQLite through a Mono.Data.Sqlite command. The
' "?" markers are bound by position, whatever name the caller gives the parameters, as OLE DB
' does. The only Jet syntax the program's statements use that SQLite lacks, "DELETE * FROM", is
' turned into "DELETE FROM".
Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As New Mono.Data.Sqlite.SqliteCommand()

        Public Property Connection As OleDbConnection
        Public Property CommandText As String = ""
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(VersSqlite().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return VersSqlite().ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return VersSqlite().ExecuteScalar()
        End Function

        ' Parameters are handed on without their names, so SQLite binds them to the "?" markers
        ' in order.
        Friend Function VersSqlite() As Mono.Data.Sqlite.SqliteCommand
            Sqlite.Connection = Connection.Sqlite
            Sqlite.CommandText = CommandText.Replace("DELETE * FROM", "DELETE FROM")
            Sqlite.Parameters.Clear()
            For Each p As OleDbParameter In Parameters
                Sqlite.Parameters.Add(p.Sqlite)
            Next
            Return Sqlite
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter(parameterName, value)
            Add(p)
            Return p
        End Function
    End Class

End Namespace
