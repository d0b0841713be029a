' Stand-in for the Jet 4.0 OLE DB provider, compiled into each program where Mono runs it (Mono's
' System.Data.OleDb throws NotImplementedException). It holds only the members AcessoBD calls and
' hands the SQL work to SQLite through Mono.Data.Sqlite. The database is the file that Data Source
' names, looked for in the working directory (Northwind.mdb, made from Northwind.sql); "EXECUTE name"
' runs the saved query of that name from the database's SavedQueries table.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        Currency = 6
        VarChar = 200
    End Enum

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property OleDbType As OleDbType
        Public Property Size As Integer
        Public Property Value As Object
    End Class

    Public Class OleDbConnection
        Private ReadOnly fileName As String
        Friend sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            ' Data Source is a Windows path: only its file name is kept.
            Dim dataSource As String = CStr(builder("Data Source"))
            fileName = dataSource.Substring(dataSource.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
        End Sub

        Public Sub Open()
            If Not File.Exists(fileName) Then
                Throw New FileNotFoundException("Could not find file '" & Path.GetFullPath(fileName) & "'.", fileName)
            End If
            sqlite = New SqliteConnection("Data Source=" & fileName)
            sqlite.Open()
        End Sub

        Public Sub Close()
            If sqlite IsNot Nothing Then sqlite.Dispose()
            sqlite = Nothing
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New List(Of OleDbParameter)

        Public Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        ' Finds the saved query that "EXECUTE name" names and binds the parameters by position: the
        ' first one added fills ?1, whatever its name, as Jet does.
        Friend Function ToSqlite() As SqliteCommand
            Dim name As String = CommandText.Substring("EXECUTE ".Length).Trim()
            Dim sql As Object
            Using lookup As New SqliteCommand("SELECT SQL FROM SavedQueries WHERE Name = ?1", Connection.sqlite)
                lookup.Parameters.Add(New SqliteParameter("1", name))
                sql = lookup.ExecuteScalar()
            End Using
            If sql Is Nothing Then Throw New InvalidOperationException("The database has no saved query '" & name & "'.")

            Dim command As New SqliteCommand(CStr(sql), Connection.sqlite)
            For position As Integer = 1 To Parameters.Count
                Dim parameter As OleDbParameter = Parameters(position - 1)
                Dim value As Object = parameter.Value
                ' Currency is fixed-point with four decimal places.
                If parameter.OleDbType = OleDbType.Currency Then value = Math.Round(Convert.ToDecimal(value), 4)
                command.Parameters.Add(New SqliteParameter(CStr(position), value))
            Next
            Return command
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly selectCommand As New OleDbCommand()

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            selectCommand.CommandText = selectCommandText
            selectCommand.Connection = selectConnection
        End Sub

        ' Opens a closed connection itself and closes it again afterwards.
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim wasClosed As Boolean = selectCommand.Connection.sqlite Is Nothing
            If wasClosed Then selectCommand.Connection.Open()
            Try
                Using command As SqliteCommand = selectCommand.ToSqlite(), adapter As New SqliteDataAdapter(command)
                    Return adapter.Fill(dataSet, srcTable)
                End Using
            Finally
                If wasClosed Then selectCommand.Connection.Close()
            End Try
        End Function
    End Class

End Namespace
