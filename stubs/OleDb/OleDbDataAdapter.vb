' Stand-in for System.Data.OleDb.OleDbDataAdapter (the Jet OLE DB provider does not exist here):
' fills and updates tables through a Mono.Data.Sqlite adapter, which gets the four commands as
' they stand at each call.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Private ReadOnly Sqlite As New Mono.Data.Sqlite.SqliteDataAdapter()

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
    End Class

End Namespace
