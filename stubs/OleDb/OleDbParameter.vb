' Stand-in for System.Data.OleDb.OleDbParameter and OleDbType (the Jet OLE DB provider does not
' exist here): holds a Mono.Data.Sqlite parameter without a name, so that it binds by position.
' A parameter given with its OleDbType is bound as that type, whatever value it holds; one given
' with a value only is bound as the type of that value.
Namespace Global.System.Data.OleDb

    Public Class OleDbParameter
        Friend ReadOnly Sqlite As New Mono.Data.Sqlite.SqliteParameter()

        Public Sub New(name As String, value As Object)
            Me.Value = value
        End Sub

        ' The form the generated TableAdapters use: the adapter fills the value from the row's
        ' sourceColumn, in the version asked for (1 or 0 for a null test when
        ' sourceColumnNullMapping is set).
        Public Sub New(name As String, dataType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Sqlite.DbType = dataType
            Sqlite.Direction = direction
            Sqlite.SourceColumn = sourceColumn
            Sqlite.SourceVersion = sourceVersion
            Sqlite.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property Value As Object
            Get
                Return Sqlite.Value
            End Get
            Set(value As Object)
                Sqlite.Value = value
            End Set
        End Property
    End Class

    ' Each member has the value of the DbType that SQLite binds it as.
    Public Enum OleDbType
        [Integer] = DbType.Int32
        [Date] = DbType.DateTime
        Binary = DbType.Binary
        WChar = DbType.String
        LongVarWChar = DbType.String
    End Enum

End Namespace
