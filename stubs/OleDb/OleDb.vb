' Stand-in for System.Data.OleDb with the Jet OLE DB provider, which is Windows-only: under Mono
' the real OleDbConnection throws NotImplementedException. Compiled into the program, where VB
' prefers it over the referenced System.Data type. It hands on to Mono.Data.Sqlite: the Data Source
' of the Jet connection string names an SQLite file (backslashes read as "/"), and the database
' password is not checked. Only the members the project calls.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend asSqlite As New SqliteConnection
        Private asConStr As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' Like Jet, opening fails when the named file is missing.
        ''' </summary>
        Public Property ConnectionString As String
            Get
                Return asConStr
            End Get
            Set(ByVal value As String)
                Dim builder As New Common.DbConnectionStringBuilder()
                builder.ConnectionString = value
                asSqlite.ConnectionString = "Data Source=" & CStr(builder("Data Source")).Replace("\", "/") & ";FailIfMissing=True"
                asConStr = value
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return asSqlite.State
            End Get
        End Property

        Public Sub Open()
            asSqlite.Open()
        End Sub

        Public Sub Close()
            asSqlite.Close()
        End Sub

        ''' <summary>
        ''' Jet's "Delete * from" is SQLite's "Delete from".
        ''' </summary>
        Friend Shared Function asToSqlite(ByVal sql As String) As String
            Return Regex.Replace(sql, "^\s*delete\s+\*\s+from\b", "Delete from", RegexOptions.IgnoreCase)
        End Function
    End Class

    Public Class OleDbCommand
        Private asCommand As New SqliteCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            asCommand.CommandText = OleDbConnection.asToSqlite(cmdText)
            asCommand.Connection = connection.asSqlite
            Parameters = New OleDbParameterCollection(asCommand)
        End Sub

        Public ReadOnly Property Parameters As OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Return asCommand.ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return asCommand.ExecuteScalar()
        End Function

        Public Sub Dispose()
            asCommand.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' OLE DB binds "?" parameters by position, so the names given are not passed on.
    ''' </summary>
    Public Class OleDbParameterCollection
        Private asCommand As SqliteCommand

        Friend Sub New(ByVal command As SqliteCommand)
            asCommand = command
        End Sub

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqliteParameter
            Dim param As New SqliteParameter()
            param.Value = value
            asCommand.Parameters.Add(param)
            Return param
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private asAdapter As SqliteDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            asAdapter = New SqliteDataAdapter(OleDbConnection.asToSqlite(selectCommandText), selectConnection.asSqlite)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return asAdapter.Fill(dataTable)
        End Function

        Public Sub Dispose()
            If asAdapter IsNot Nothing Then asAdapter.Dispose()
        End Sub
    End Class
End Namespace
