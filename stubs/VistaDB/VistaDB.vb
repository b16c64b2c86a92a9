' Stand-in for the VistaDB embedded database, written for this project: a team file is one SQLite
' file reached through Mono.Data.Sqlite. The project's SQL runs as given; only what SQLite lacks is
' translated (CREATE DATABASE, SELECT TOP n, IDENTITY key columns). The password is accepted and
' not enforced, since SQLite here has no encryption.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace VistaDB
    Public Enum VistaDBDatabaseOpenMode
        NonexclusiveReadWrite
    End Enum
End Namespace

Namespace VistaDB.Provider

    Public Class VistaDBConnectionStringBuilder
        Public Property Password As String
        Public Property DataSource As String
        Public Property OpenMode As VistaDBDatabaseOpenMode

        Public Overrides Function ToString() As String
            Dim b As New DbConnectionStringBuilder()
            b("Data Source") = DataSource
            b("Open Mode") = OpenMode.ToString()
            b("Password") = Password
            Return b.ConnectionString
        End Function
    End Class

    Public Class VistaDBConnection
        Friend ReadOnly Inner As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim b As New DbConnectionStringBuilder()
            b.ConnectionString = connectionString
            ' Only Data Source is read from the string, so the Open Mode value is dropped here,
            ' whereas VistaDB opens the file in the mode it names.
            Inner = New SqliteConnection("Data Source=" & CStr(b("Data Source")))
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Friend Sub EnsureOpen()
            If Inner.State <> ConnectionState.Open Then Inner.Open()
        End Sub

        ''' <summary>
        ''' Rewrites the VistaDB forms SQLite lacks; everything else passes through unchanged.
        ''' </summary>
        Friend Shared Function Translate(ByVal sql As String) As String
            sql = Regex.Replace(sql, "^\s*SELECT\s+TOP\s+(\d+)\s+(.*?)\s*;?\s*$", "SELECT $2 LIMIT $1", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Return Regex.Replace(sql, "\bINT(EGER)?\s+(NOT\s+NULL\s+)?IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+NOT\s+NULL)?(\s+PRIMARY\s+KEY)?", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
        End Function
    End Class

    Public Class VistaDBCommand
        Friend ReadOnly Inner As SqliteCommand
        Private ReadOnly mConnection As VistaDBConnection

        Public Sub New(ByVal sql As String, ByVal conn As VistaDBConnection)
            mConnection = conn
            Inner = New SqliteCommand(VistaDBConnection.Translate(sql), conn.Inner)
        End Sub

        Friend Sub New(ByVal cmd As SqliteCommand)
            Inner = cmd
        End Sub

        Public ReadOnly Property Parameters As VistaDBParameterCollection
            Get
                Return New VistaDBParameterCollection(Inner)
            End Get
        End Property

        ''' <summary>
        ''' A leading CREATE DATABASE 'file' statement creates that file; the rest of the script
        ''' then runs on the connection, which is opened if it is closed.
        ''' </summary>
        Public Function ExecuteNonQuery() As Integer
            Dim m As Match = Regex.Match(Inner.CommandText, "^\s*CREATE\s+DATABASE\s+'((?:[^']|'')*)'[^;]*;?", RegexOptions.IgnoreCase)
            If m.Success Then
                SqliteConnection.CreateFile(m.Groups(1).Value.Replace("''", "'"))
                Inner.CommandText = Inner.CommandText.Substring(m.Length)
            End If
            mConnection.EnsureOpen()
            Return Inner.ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            mConnection.EnsureOpen()
            Dim result As Object = Inner.ExecuteScalar()
            ' A null result comes back as Nothing in this stub, where VistaDB, like other ADO.NET
            ' providers, returns DBNull.Value.
            If IsDBNull(result) Then Return Nothing
            Return result
        End Function
    End Class

    Public Class VistaDBParameterCollection
        Private ReadOnly mCommand As SqliteCommand

        Friend Sub New(ByVal cmd As SqliteCommand)
            mCommand = cmd
        End Sub

        Public Sub AddWithValue(ByVal name As String, ByVal value As Object)
            mCommand.Parameters.AddWithValue(name, value)
        End Sub
    End Class

    Public Class VistaDBDataAdapter
        Friend ReadOnly Inner As SqliteDataAdapter

        Public Sub New(ByVal sql As String, ByVal conn As VistaDBConnection)
            Me.New(New VistaDBCommand(sql, conn))
        End Sub

        Public Sub New(ByVal selectCommand As VistaDBCommand)
            Inner = New SqliteDataAdapter(selectCommand.Inner)
            AddHandler Inner.RowUpdated, AddressOf KeepNewKey
        End Sub

        ''' <summary>
        ''' After an INSERT the row takes the key the database numbered, as VistaDB does for an
        ''' identity column, so a second save of the same record updates it.
        ''' </summary>
        Private Sub KeepNewKey(ByVal sender As Object, ByVal e As RowUpdatedEventArgs)
            If e.StatementType = StatementType.Insert AndAlso e.Status = UpdateStatus.Continue Then
                Dim key As DataColumn = e.Row.Table.Columns(0)
                If IsDBNull(e.Row(key)) Then
                    Dim id As New SqliteCommand("SELECT last_insert_rowid()", CType(e.Command.Connection, SqliteConnection))
                    e.Row(key) = id.ExecuteScalar()
                End If
            End If
        End Sub

        Public Function Fill(ByVal ds As DataSet) As Integer
            Return Inner.Fill(ds)
        End Function

        Public Function Fill(ByVal ds As DataSet, ByVal tableName As String) As Integer
            Return Inner.Fill(ds, tableName)
        End Function

        Public Function Update(ByVal rows As DataRow()) As Integer
            Return Inner.Update(rows)
        End Function

        Public WriteOnly Property UpdateCommand As VistaDBCommand
            Set(ByVal value As VistaDBCommand)
                Inner.UpdateCommand = value.Inner
            End Set
        End Property

        Public WriteOnly Property InsertCommand As VistaDBCommand
            Set(ByVal value As VistaDBCommand)
                Inner.InsertCommand = value.Inner
            End Set
        End Property

        Public WriteOnly Property DeleteCommand As VistaDBCommand
            Set(ByVal value As VistaDBCommand)
                Inner.DeleteCommand = value.Inner
            End Set
        End Property
    End Class

    Public Class VistaDBCommandBuilder
        Private ReadOnly Inner As New SqliteCommandBuilder()

        Public Sub New()
        End Sub

        Public Sub New(ByVal adapter As VistaDBDataAdapter)
            DataAdapter = adapter
        End Sub

        Public Property ConflictOption As ConflictOption
            Get
                Return Inner.ConflictOption
            End Get
            Set(ByVal value As ConflictOption)
                Inner.ConflictOption = value
            End Set
        End Property

        Public WriteOnly Property DataAdapter As VistaDBDataAdapter
            Set(ByVal value As VistaDBDataAdapter)
                Inner.DataAdapter = value.Inner
            End Set
        End Property

        Public Function GetUpdateCommand() As VistaDBCommand
            Return New VistaDBCommand(Inner.GetUpdateCommand())
        End Function

        Public Function GetInsertCommand() As VistaDBCommand
            Return New VistaDBCommand(Inner.GetInsertCommand())
        End Function

        Public Function GetDeleteCommand() As VistaDBCommand
            Return New VistaDBCommand(Inner.GetDeleteCommand())
        End Function
    End Class

End Namespace
