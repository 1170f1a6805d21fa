' Stand-in for the Jet OLE DB provider, which Mono lacks: the program's OleDb calls hand their SQL to SQLite through Mono.Data.Sqlite.
Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Friend ReadOnly Sqlite As New Mono.Data.Sqlite.SqliteConnection

        Public Property ConnectionString As String

        ''' <summary>
        ''' Opens the file named by Data Source; as with Jet, a missing file fails.
        ''' </summary>
        Public Sub Open()
            Dim settings As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Sqlite.ConnectionString = "Data Source=" & settings("Data Source").ToString.Trim.Replace("\", "/") & ";FailIfMissing=True"
            Sqlite.Open()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly command As New Mono.Data.Sqlite.SqliteCommand

        Public Property Connection As OleDbConnection
        Public Property CommandText As String

        Public ReadOnly Property Parameters As Mono.Data.Sqlite.SqliteParameterCollection
            Get
                Return command.Parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            command.Connection = Connection.Sqlite
            command.CommandText = CommandText
            Return command.ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            command.Connection = Connection.Sqlite
            command.CommandText = CommandText
            Return command.ExecuteScalar()
        End Function
    End Class
End Namespace
