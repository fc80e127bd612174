' A fresh in-memory database through the SQL Server stand-in, made from a schema script that ships with the library.
Module TestDatabase
	Function Open(ParamArray scriptPath As String()) As StandInConnection
		Dim connection As New StandInConnection("Data Source=:memory:")
		connection.Open()
		Using dc As New DataContext(connection)
			dc.ExecuteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Path.Combine(scriptPath))))
		End Using
		Return connection
	End Function
End Module
