' Stand-in for the Jet OLE DB provider (microsoft.jet.oledb.4.0), which cannot be had outside Windows.
' It holds only the OleDb members that the program calls and hands on to SQLite (Mono.Data.Sqlite):
' the data source of the connection string is the SQLite file, and parameters are bound by position.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Sqlite As Mono.Data.Sqlite.SqliteConnection

        Public Sub Open()
            Dim builder As New Common.DbConnectionStringBuilder
            builder.ConnectionString = ConnectionString
            Dim source As String = CStr(builder("data source")).Replace("\", "/")
            Sqlite = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & source & ";FailIfMissing=True")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend Values As New List(Of Object)

        ' Jet ignores the names and binds the values in the order of the ?s.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public ReadOnly Property Parameters As New OleDbParameterCollection
        Private ReadOnly commandText As String
        Private ReadOnly connection As OleDbConnection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            commandText = cmdText
            Me.connection = connection
        End Sub

        Friend Function Sqlite() As Mono.Data.Sqlite.SqliteCommand
            Dim cmd As New Mono.Data.Sqlite.SqliteCommand(commandText, connection.Sqlite)
            For Each value As Object In Parameters.Values
                cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = value})
            Next
            Return cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Sqlite().ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return New Mono.Data.Sqlite.SqliteDataAdapter(SelectCommand.Sqlite()).Fill(dataTable)
        End Function
    End Class

End Namespace
