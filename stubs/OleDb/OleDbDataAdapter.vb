' Stand-in for System.Data.OleDb.OleDbDataAdapter (the Jet OLE DB provider does not exist here):
' fills and updates tables through a Mono.Data.Sqlite adapter, which gets the four commands as
' they stand at each call. After each insert, the number SQLite gave the row (last_insert_rowid(),
' as Jet's SELECT @@IDENTITY) goes into the row's AutoIncrement key, so that later updates and
' deletes of the row find it.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Private WithEvents Sqlite As New Mono.Data.Sqlite.SqliteDataAdapter()

        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        Public ReadOnly Property TableMappings As Common.DataTableMappingCollection
            Get
                Return Sqlite.TableMappings
            End Get
        End Property

        Public Function Fill(dataTable As DataTable) As Integer
            Return Pret().Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return Pret().Update(dataTable)
        End Function

        Public Function Update(dataSet As DataSet, srcTable As String) As Integer
            Return Pret().Update(dataSet, srcTable)
        End Function

        Public Function Update(dataRows As DataRow()) As Integer
            Return Pret().Update(dataRows)
        End Function

        Private Function Pret() As Mono.Data.Sqlite.SqliteDataAdapter
            Sqlite.SelectCommand = SelectCommand?.VersSqlite()
            Sqlite.InsertCommand = InsertCommand?.VersSqlite()
            Sqlite.UpdateCommand = UpdateCommand?.VersSqlite()
            Sqlite.DeleteCommand = DeleteCommand?.VersSqlite()
            Return Sqlite
        End Function

        Private Sub Sqlite_RowUpdated(sender As Object, e As Common.RowUpdatedEventArgs) Handles Sqlite.RowUpdated
            Dim cle = e.Row.Table.Columns.Cast(Of DataColumn).FirstOrDefault(Function(c) c.AutoIncrement)
            If e.StatementType = StatementType.Insert AndAlso e.Errors Is Nothing AndAlso cle IsNot Nothing Then e.Row(cle) = New Mono.Data.Sqlite.SqliteCommand("SELECT last_insert_rowid()", e.Command.Connection).ExecuteScalar()
        End Sub
    End Class

End Namespace
