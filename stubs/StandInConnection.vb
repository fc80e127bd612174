' SQL Server stand-in (stubs/): no SQL Server runs here, so this DbConnection takes the T-SQL that
' LINQ to SQL sends and hands it to SQLite through Mono.Data.Sqlite, after the few translations the
' two dialects need. It is not part of the library; give it to a DataContext constructor that takes
' a connection. On a real site a SqlConnection takes its place.
Namespace SqlServerStandIn
	Public Class StandInConnection
		Inherits DbConnection

		Friend ReadOnly Inner As SqliteConnection

		Public Sub New(ByVal connectionString As String)
			Me.Inner = New SqliteConnection(connectionString)
		End Sub

		Public Overrides Property ConnectionString() As String
			Get
				Return Me.Inner.ConnectionString
			End Get
			Set(ByVal value As String)
				Me.Inner.ConnectionString = value
			End Set
		End Property

		Public Overrides ReadOnly Property Database() As String
			Get
				Return Me.Inner.Database
			End Get
		End Property

		Public Overrides ReadOnly Property DataSource() As String
			Get
				Return Me.Inner.DataSource
			End Get
		End Property

		' LINQ to SQL picks its SQL Server 2008 dialect from this.
		Public Overrides ReadOnly Property ServerVersion() As String
			Get
				Return "10.00.1600"
			End Get
		End Property

		Public Overrides ReadOnly Property State() As ConnectionState
			Get
				Return Me.Inner.State
			End Get
		End Property

		Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
			Me.Inner.ChangeDatabase(databaseName)
		End Sub

		Public Overrides Sub Open()
			Me.Inner.Open()
		End Sub

		Public Overrides Sub Close()
			Me.Inner.Close()
		End Sub

		Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
			Return New StandInTransaction(Me, Me.Inner.BeginTransaction())
		End Function

		Protected Overrides Function CreateDbCommand() As DbCommand
			Return New StandInCommand(Me)
		End Function
	End Class

	' LINQ to SQL checks that the transaction's Connection is the connection it was given.
	Friend Class StandInTransaction
		Inherits DbTransaction

		Private ReadOnly owner As StandInConnection
		Private ReadOnly inner As SqliteTransaction

		Public Sub New(ByVal owner As StandInConnection, ByVal inner As SqliteTransaction)
			Me.owner = owner
			Me.inner = inner
		End Sub

		Protected Overrides ReadOnly Property DbConnection() As DbConnection
			Get
				Return Me.owner
			End Get
		End Property

		Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
			Get
				Return Me.inner.IsolationLevel
			End Get
		End Property

		Public Overrides Sub Commit()
			Me.inner.Commit()
		End Sub

		Public Overrides Sub Rollback()
			Me.inner.Rollback()
		End Sub
	End Class

	Friend Class StandInCommand
		Inherits DbCommand

		Private ReadOnly owner As StandInConnection
		' LINQ to SQL sets SqlDbType on each parameter, so they are SqlParameters, kept in a SqlCommand's collection.
		Private ReadOnly parameterHolder As New SqlCommand()

		Public Sub New(ByVal owner As StandInConnection)
			Me.owner = owner
		End Sub

		Public Overrides Property CommandText As String
		Public Overrides Property CommandTimeout As Integer
		Public Overrides Property CommandType As CommandType
		Public Overrides Property DesignTimeVisible As Boolean
		Public Overrides Property UpdatedRowSource As UpdateRowSource
		Protected Overrides Property DbTransaction As DbTransaction

		Protected Overrides Property DbConnection() As DbConnection
			Get
				Return Me.owner
			End Get
			Set(ByVal value As DbConnection)
			End Set
		End Property

		Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
			Get
				Return Me.parameterHolder.Parameters
			End Get
		End Property

		Public Overrides Sub Cancel()
		End Sub

		Public Overrides Sub Prepare()
		End Sub

		Protected Overrides Function CreateDbParameter() As DbParameter
			Return New SqlParameter()
		End Function

		Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
			Return Me.ToSqlite().ExecuteReader(behavior)
		End Function

		Public Overrides Function ExecuteNonQuery() As Integer
			Return Me.ToSqlite().ExecuteNonQuery()
		End Function

		Public Overrides Function ExecuteScalar() As Object
			Return Me.ToSqlite().ExecuteScalar()
		End Function

		Private Function ToSqlite() As SqliteCommand
			Dim command As SqliteCommand = Me.owner.Inner.CreateCommand()
			command.CommandText = Translate(Me.CommandText)
			For Each parameter As SqlParameter In Me.parameterHolder.Parameters
				command.Parameters.Add(New SqliteParameter(parameter.ParameterName, parameter.Value))
			Next
			Return command
		End Function

		' T-SQL as LINQ to SQL writes it, turned into SQLite's.
		Private Shared Function Translate(ByVal sql As String) As String
			sql = sql.Replace("[dbo].", "")
			sql = Regex.Replace(sql, "SELECT CONVERT\(\w+,\s*SCOPE_IDENTITY\(\)\) AS \[value\]", ";SELECT last_insert_rowid() AS [value]")
			sql = Regex.Replace(sql, "\bint IDENTITY\(1,\s*1\)", "INTEGER", RegexOptions.IgnoreCase)
			Dim top As Match = Regex.Match(sql, "^SELECT TOP \(([^)]+)\) ")
			If top.Success Then
				sql = "SELECT " & sql.Substring(top.Length) & " LIMIT " & top.Groups(1).Value
			End If
			Return sql
		End Function
	End Class
End Namespace
