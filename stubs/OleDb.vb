' Stand-in for System.Data.OleDb: Mono does not implement that namespace, and the Jet/Access
' OLE DB provider exists only on Windows. This replacement holds only the members that the
' program calls and hands the work to SQLite (Mono.Data.Sqlite) on the file that Data Source
' names in the OleDb connection string. The positional ? parameters go to SQLite unnamed, in order.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Sub Open()
            ' As with OleDb, a connection that is open already cannot be opened again.
            If sqlite IsNot Nothing AndAlso sqlite.State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim chuoi As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            sqlite = New SqliteConnection("Data Source=" & chuoi("Data Source").ToString & ";FailIfMissing=True")
            sqlite.Open()
        End Sub

        Public Sub Close()
            If sqlite IsNot Nothing Then sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.Generic.List(Of Object)

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Friend Function ChoSqlite() As SqliteCommand
            Dim cmd As New SqliteCommand(CommandText, Connection.sqlite)
            For Each giatri As Object In Parameters
                cmd.Parameters.Add(New SqliteParameter With {.Value = giatri})
            Next
            Return cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return ChoSqlite().ExecuteNonQuery()
        End Function

        Public Sub Dispose()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return New SqliteDataAdapter(SelectCommand.ChoSqlite()).Fill(dataSet, srcTable)
        End Function

        Public Sub Dispose()
        End Sub
    End Class

End Namespace
