Imports Mono.Data.Sqlite

''' <summary>
''' One SQLite connection, kept open between calls so that "Begin Transaction" and "Commit" sent
''' as statements act on the same connection. Values passed after the SQL bind in order to its
''' "?" parameters.
''' </summary>
Public Class clsSQLite

	Private conn As SqliteConnection

	''' <summary>
	''' Creates the file when it is missing. An open connection is closed first.
	''' </summary>
	Public Sub OpenDatabase(path As String)
		CloseDatabase()
		conn = New SqliteConnection("Data Source=" & path)
		conn.Open()
	End Sub

	''' <summary>
	''' Does nothing when nothing is open.
	''' </summary>
	Public Sub CloseDatabase()
		If conn Is Nothing Then Return
		conn.Close()
		conn.Dispose()
		conn = Nothing
	End Sub

	Private Function NewCommand(sql As String, values() As Object) As SqliteCommand
		Dim cmd As New SqliteCommand(sql, conn)
		For Each value As Object In values
			cmd.Parameters.Add(New SqliteParameter With {.Value = value})
		Next
		Return cmd
	End Function

	Public Function ExecuteNonQuery(sql As String, ParamArray values() As Object) As Integer
		Using cmd As SqliteCommand = NewCommand(sql, values)
			Return cmd.ExecuteNonQuery()
		End Using
	End Function

	''' <summary>
	''' The first column of the first row as text, or Nothing when there is no row.
	''' </summary>
	Public Function ExecuteScalar(sql As String) As String
		Using cmd As SqliteCommand = NewCommand(sql, New Object() {})
			Dim result As Object = cmd.ExecuteScalar()
			If result Is Nothing Then Return Nothing
			Return result.ToString()
		End Using
	End Function

	Public Function ExecuteQuery(sql As String, ParamArray values() As Object) As DataTable
		Dim dt As New DataTable()
		Using cmd As SqliteCommand = NewCommand(sql, values), adapter As New SqliteDataAdapter(cmd)
			adapter.Fill(dt)
		End Using
		Return dt
	End Function

End Class
