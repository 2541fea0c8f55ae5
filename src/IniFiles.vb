''' <summary>
''' Reads and writes a plain INI file ([section] and key=value lines). The file is read on every
''' Get and written back on every Write. Sections and keys compare without regard to case, as in
''' Windows INI files, and a missing file or key gives the default.
''' </summary>
Public Class IniFiles

	Private ReadOnly FileName As String

	Public Sub New(path As String)
		FileName = path
	End Sub

	Private Function ReadLines() As List(Of String)
		If Not IO.File.Exists(FileName) Then Return New List(Of String)
		Return IO.File.ReadAllLines(FileName).ToList()
	End Function

	''' <summary>
	''' Returns the line index of the key in the section, or -1. sectionEnd is where a new key of
	''' that section goes, or -1 when the section is missing.
	''' </summary>
	Private Shared Function FindKey(lines As List(Of String), section As String, key As String, ByRef sectionEnd As Integer) As Integer
		Dim inSection As Boolean = False
		sectionEnd = -1
		For i As Integer = 0 To lines.Count - 1
			Dim line As String = lines(i).Trim()
			If line.StartsWith("[") AndAlso line.EndsWith("]") Then
				inSection = String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
				If inSection Then sectionEnd = i + 1
			ElseIf inSection AndAlso line.Contains("=") Then
				If String.Equals(line.Substring(0, line.IndexOf("=")).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
				sectionEnd = i + 1
			End If
		Next
		Return -1
	End Function

	Public Function GetString(section As String, key As String, defaultValue As String) As String
		Dim lines As List(Of String) = ReadLines()
		Dim i As Integer = FindKey(lines, section, key, Nothing)
		If i < 0 Then Return defaultValue
		Return lines(i).Substring(lines(i).IndexOf("=") + 1).Trim()
	End Function

	Public Sub WriteString(section As String, key As String, value As String)
		Dim lines As List(Of String) = ReadLines()
		Dim sectionEnd As Integer
		Dim i As Integer = FindKey(lines, section, key, sectionEnd)
		If i >= 0 Then
			lines(i) = key & "=" & value
		ElseIf sectionEnd >= 0 Then
			lines.Insert(sectionEnd, key & "=" & value)
		Else
			lines.Add("[" & section & "]")
			lines.Add(key & "=" & value)
		End If
		IO.File.WriteAllLines(FileName, lines)
	End Sub

	Public Function GetInteger(section As String, key As String, defaultValue As Integer) As Integer
		Dim value As Integer
		If Integer.TryParse(GetString(section, key, ""), value) Then Return value
		Return defaultValue
	End Function

	Public Sub WriteInteger(section As String, key As String, value As Integer)
		WriteString(section, key, value.ToString())
	End Sub

	Public Function GetBoolean(section As String, key As String, defaultValue As Boolean) As Boolean
		Dim value As Boolean
		If Boolean.TryParse(GetString(section, key, ""), value) Then Return value
		Return defaultValue
	End Function

	Public Sub WriteBoolean(section As String, key As String, value As Boolean)
		WriteString(section, key, value.ToString())
	End Sub

End Class
