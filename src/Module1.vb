''' <summary>
''' Holds the program-wide constants and shared objects: fixed folder and file paths, download
''' addresses, SQL text for the tenmaster and FCC databases, three clsSQLite handles, an IniFiles
''' settings object and code-to-label tables. The query templates are not runnable as written,
''' because *** and &amp;&amp;&amp; mark spots callers must replace and sql_template ends inside an
''' open quote. Module fields initialize from top to bottom, which lets osVer be read from the
''' registry before osName turns it into a platform string. Two helpers export a DataGridView to a
''' delimited text file, and a third maps a one-letter license class to its name.
''' </summary>
Module Module1

	''' <summary>
	''' Workfolder ends with a backslash so file names can be appended directly; LOCALFILE, DBFILE,
	''' NOTEFILE and RegPath all sit under it.
	''' </summary>
	Public Const Workfolder As String = "c:\users\public\documents\EvveNo\"
	Public Const CSFolder As String = "c:\users\public\documents\CallSearch\"

	Public Const REMOTEFILE As String = "https://www.clubroster.example/download/tenmaster.csv.zip"
	Public Const LOCALFILE As String = "c:\users\public\documents\EvveNo\tenmaster.csv.zip"
	Public Const DBFILE As String = "c:\users\public\documents\EvveNo\tenmaster.db"
	Public Const NOTEFILE As String = "c:\users\public\documents\EvveNo\notes.db"
	Public Const CSFILE As String = "c:\users\public\documents\CallSearch\FCCdata.db"

	Public Const RegPath As String = "c:\users\public\documents\EvveNo\EvveNo.cfg"
	Public Const section As String = "Settings"

	Public Const Fields As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry"
	''' <summary>
	''' Searches come in pairs: the plain form returns every matching row, and the NoSk/NoSK form
	''' adds status != 2, which StatusCodes labels Silent Key. *** is not valid SQL, so a pattern
	''' must be put in its place before the query runs. Some forms also return Status and some do
	''' not (zipSQL has it, zipSQLNoSK lacks it), so code reading the results cannot count on that
	''' column.
	''' </summary>
	Public Const CntrySQL As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry from tenmaster where cntry like ***"
	Public Const CntrySQLNoSk As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry from tenmaster where cntry like *** and status != 2"
	Public Const PrefixSQL As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry from tenmaster where callsign like ***"
	Public Const PrefixSQLNoSK As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry from tenmaster where callsign like *** and status != 2"
	Public Const zipSQL As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry,Status from tenmaster where Zip like ***"
	Public Const zipSQLNoSK As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry from tenmaster where Zip like *** and status != 2"
	''' <summary>
	''' The same pattern is tested against all five PrevCall columns, so every *** must be replaced.
	''' The NoSK form wraps the ORs in parentheses so status != 2 applies to the whole group and not
	''' only to the last comparison.
	''' </summary>
	Public Const PrevCallSQL As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry,Status from tenmaster where PrevCall1 like *** or PrevCall2 like *** or PrevCall3 like *** or PrevCall4 like *** or PrevCall5 like ***"
	Public Const PrevCallSQL1 As String = "select * from tenmaster where PrevCall1 like *** or PrevCall2 like *** or PrevCall3 like *** or PrevCall4 like *** or PrevCall5 like ***"
	Public Const PrevCallSQLNoSK As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry,Status from tenmaster where (PrevCall1 like *** or PrevCall2 like *** or PrevCall3 like *** or PrevCall4 like *** or PrevCall5 like ***) and status != 2"

	Public Const DownloadFileName As String = "https://www.clubroster.example/download/DM/tenmaster.db"
	Public Const CREATENOTES As String = "CREATE TABLE [usernotes]([TEN] INT PRIMARY KEY NOT NULL,[NOTE] TEXT NOT NULL);"
	Public Const sqlp1 As String = "insert into tenmaster values (:Ten, :CallSign, :FCCName, :Name, :Addr1, :Addr2, :City, :State, :Zip, :Cntry , :CntryCde, :Expr, :Expr_Date, :LstChange, :Cert, :LifeDate, :SKDate, :Member, :Status, :Family1, :Family2, :Family3, :Family4, :Family5,"
	''' <summary>
	''' The values are positional against the table's column order, and the parameter names match
	''' ParaName one for one (39 names), so a new tenmaster column needs an entry in both, at the
	''' same position.
	''' </summary>
	Public Const sqlp As String = "insert into tenmaster values (:Ten, :CallSign, :FCCName, :Name, :Addr1, :Addr2, :City, :State, :Zip, :Cntry , :CntryCde, :Expr, :Expr_Date, :LstChange, :Cert, :LifeDate, :SKDate, :Member, :Status, :Family1, :Family2, :Family3, :Family4, :Family5,:NoMail, :AddrChng, :BirthYr, :Note, :PrevCall1, :PrevCall2, :PrevCall3, :PrevCall4, :PrevCall15, :NEWS, :Email, :Comment, :voted, :receipt, :gdpr)"
	Public Const citySQL As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry,Status from tenmaster where City like *** order by state,city"
	Public Const citySQLNoSK As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry from tenmaster where City like *** and status != 2 order by state,city"
	Public Const nameSQL As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry,Status from tenmaster where name like *** order by name"
	Public Const nameSQLNoSK As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry from tenmaster where name like *** and status != 2 order by name"
	''' <summary>
	''' LstChange is text in MM-DD-YYYY form; the substr calls rebuild it as YYYY-MM-DD so SQLite's
	''' date() can compare it, e.g. 03-15-2021 becomes 2021-03-15. *** takes the start date and
	''' &amp;&amp;&amp; the end date, and both ends are inclusive.
	''' </summary>
	Public Const LastChgSQL As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry,LstChange,Status from tenmaster where date(substr(LstChange, 7, 4)||'-'||substr(LstChange, 1,2)||'-'||substr(LstChange, 4,2)) >= Date(***) and date(substr(LstChange, 7, 4)||'-'||substr(LstChange, 1,2)||'-'||substr(LstChange, 4,2)) <= Date(&&&)"

	''' <summary>
	''' Joins the three FCC tables on unique_system_identifier and keeps only rows with
	''' license_status 'A' and service 'AMAT'. The text stops just after an opening quote, so the
	''' caller must append the call sign and a closing quote.
	''' </summary>
	Public Const sql_template As String = "select * from [fcc_en],[fcc_am],[fcc_hd] where [fcc_en].unique_system_identifier=[fcc_hd].unique_system_identifier and [fcc_en].unique_system_identifier=[fcc_am].unique_system_identifier and [fcc_hd].license_status='A' and [fcc_en].service='AMAT' and [fcc_en].call_sign='"

	Public Const QRZLink As String = "http://www.qrz.com/db/"

	''' <summary>
	''' Created when the module is first used, reading settings from the RegPath file.
	''' </summary>
	Public ini As New IniFiles(RegPath)
	''' <summary>
	''' Trailing separator ("\" on Windows) so a file name can be appended directly.
	''' </summary>
	Public ApplicationFolder As String = Application.StartupPath & IO.Path.DirectorySeparatorChar
	Public dbmaster As New clsSQLite
	Public dbnotes As New clsSQLite
	Public dbfcc As New clsSQLite

	''' <summary>
	''' Lookup tables indexed by numeric code: MemberCodes and StatusCodes have nine entries (0 to
	''' 8) and NewsCodes has seven (0 to 6), with empty strings at unused codes. StatusCodes(2) is
	''' Silent Key, the status the NoSK queries leave out. An index past the end throws, so a new
	''' code needs an entry here.
	''' </summary>
	Public ReadOnly MemberCodes As String() = New String(8) {"Unassigned", "Primary", "Family", "Life", "Senior Life", "Scout", "Club", "Honarary", "Removed"}
	Public ReadOnly StatusCodes As String() = New String(8) {"Unassigned", "Normal", "Silent Key", "Inactive", "Electronic", "", "", "", "Removed"}
	Public ReadOnly NewsCodes As String() = New String(6) {"", "Mail", "Download", "", "", "", "No NEWS"}

	''' <summary>
	''' Same names in the same order as the parameters in sqlp, so a loop over this array can bind
	''' one value to each parameter.
	''' </summary>
	Public ReadOnly ParaName As String() = New String() {"Ten", "CallSign", "FCCName", "Name", "Addr1", "Addr2", "City", "State", "Zip", "Cntry", "CntryCde", "Expr", "Expr_Date", "LstChange", "Cert", "LifeDate", "SKDate", "Member", "Status", "Family1", "Family2", "Family3", "Family4", "Family5", "NoMail", "AddrChng", "BirthYr", "Note", "PrevCall1", "PrevCall2", "PrevCall3", "PrevCall4", "PrevCall15", "NEWS", "Email", "Comment", "voted", "receipt", "gdpr"}

	''' <summary>
	''' Returns "" when the subkey is missing or the registry raises any error. If the subkey exists
	''' but lacks the named value, GetValue gives Nothing and that is returned instead of "". A
	''' non-string value is converted to its string form implicitly.
	''' </summary>
	Public Function HKLM_GetString(path As String, key As String) As String

		Try
			Dim rk As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(path)
			If rk Is Nothing Then Return ""
			Return rk.GetValue(key)
		Catch
			Return ""
		End Try
	End Function

	''' <summary>
	''' osVer must stay above osName: GetPlatformString reads osVer, and if it ran first it would
	''' see Nothing, which CInt turns into 0, giving " - Build 0".
	''' </summary>
	Public ReadOnly osVer As String = HKLM_GetString("SOFTWARE\Microsoft\Windows NT\CurrentVersion", "CurrentBuild")
	Public ReadOnly osName As String = GetPlatformString()

	Public Function GetPlatformString() As String
		GetPlatformString = ""
		Dim build As Integer = CInt(osVer)
		' An unlisted build leaves the name empty, e.g. 12345 gives " - Build 12345". A listed one
		' such as 19045 gives "Windows 10, Version 22H2 - Build 19045".
		Select Case build
			Case 511
				GetPlatformString = "Windows NT 3.1"
			Case 528
				GetPlatformString = "Windows NT 3.1, Service Pack 3"
			Case 807
				GetPlatformString = "Windows NT 3.5"
			Case 950
				GetPlatformString = "Windows 95"
			Case 1057
				GetPlatformString = "Windows NT 3.51"
			Case 1381
				GetPlatformString = "Windows NT 4.0"
			Case 1998
				GetPlatformString = "Windows 98"
			Case 2195
				GetPlatformString = "Windows 2000"
			Case 2222
				GetPlatformString = "Windows 98 Second Edition (SE)"
			Case 2600
				GetPlatformString = "Windows XP, Service Pack 3"
			Case 3000
				GetPlatformString = "Windows Me"
			Case 3790
				GetPlatformString = "Windows Server 2003, Service Pack 2"
			Case 4500
				GetPlatformString = "Windows Home Server"
			Case 6000
				GetPlatformString = "Windows Vista"
			Case 6001
				GetPlatformString = "Windows Vista, Service Pack 1"
			Case 6002
				GetPlatformString = "Windows Vista, Service Pack 2"
			Case 6003
				GetPlatformString = "Windows Server 2008, Service Pack 2"
			Case 7600
				GetPlatformString = "Windows 7"
			Case 7601
				GetPlatformString = "Windows 7, Service Pack 1"
			Case 8400
				GetPlatformString = "Windows Home Server 2011"
			Case 9200
				GetPlatformString = "Windows 8"
			Case 9600
				GetPlatformString = "Windows 8.1"
			Case 10240
				GetPlatformString = "Windows 10, Version 1507"
			Case 10586
				GetPlatformString = "Windows 10, Version 1511"
			Case 14393
				GetPlatformString = "Windows 10, Version 1607"
			Case 15063
				GetPlatformString = "Windows 10, Version 1703"
			Case 16299
				GetPlatformString = "Windows 10, Version 1709"
			Case 17134
				GetPlatformString = "Windows 10, Version 1803"
			Case 17763
				GetPlatformString = "Windows 10, Version 1809"
			Case 18362
				GetPlatformString = "Windows 10, Version 1903"
			Case 18363
				GetPlatformString = "Windows 10, Version 1909"
			Case 19041
				GetPlatformString = "Windows 10, Version 2004"
			Case 19042
				GetPlatformString = "Windows 10, Version 20H2"
			Case 19043
				GetPlatformString = "Windows 10, Version 21H1"
			Case 19044
				GetPlatformString = "Windows 10, Version 21H2"
			Case 19045
				GetPlatformString = "Windows 10, Version 22H2"
			Case 20348
				GetPlatformString = "Windows Server 2022"
			Case 22000
				GetPlatformString = "Windows 11, Version 21H2"
			Case 22621
				GetPlatformString = "Windows 11, Version 22H2"
			Case 22631
				GetPlatformString = "Windows 11, Version 23H2"
		End Select
		GetPlatformString = GetPlatformString & " - Build " & build.ToString
	End Function

	''' <summary>
	''' Opens a file or web page with the program the desktop sets for it. Mono's Process.Start
	''' does not hand a document or URL to xdg-open, so there it goes to xdg-open directly.
	''' </summary>
	Public Sub OpenDocument(target As String)
		If Environment.OSVersion.Platform = PlatformID.Unix Then
			' The target is wrapped in double quotes so a path containing spaces reaches xdg-open
			' as one argument.
			Process.Start("xdg-open", """" & target & """")
		Else
			Process.Start(target)
		End If
	End Sub

	''' <summary>
	''' Nothing is written if the user cancels the dialog. AddExtension with DefaultExt appends .csv
	''' when the chosen name has no extension.
	''' </summary>
	Public Sub ExportCSV(ByRef dgv As DataGridView)
		Dim savedlg As New SaveFileDialog With {
			.InitialDirectory = Workfolder,
			.AddExtension = True,
			.DefaultExt = "csv",
			.Title = "Save to CSV file"
		}

		If savedlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
			ExportDGVToCSV(savedlg.FileName, dgv)
		End If

	End Sub

	''' <summary>
	''' Writes the column Names (not the header text) as the first line, then one line per grid row.
	''' Values are never quoted; the delimiter is removed from each value instead, e.g. "Smith, Jr"
	''' is written as Smith Jr. This keeps the field count on every line equal to the column count.
	''' </summary>
	Sub ExportDGVToCSV(ByVal strExportFileName As String, ByRef DataGridView As System.Windows.Forms.DataGridView, Optional ByVal blnWriteColumnHeaderNames As Boolean = True, Optional ByVal strDelimiterType As String = ",")

		Dim sw As System.IO.StreamWriter = System.IO.File.CreateText(strExportFileName)   'CREATE FILE AND WRITE STREAM

		Dim currentDelimiter As String = strDelimiterType       'STORE DELIMITER

		Dim dgvColumn_Max As Integer = DataGridView.Columns.Count - 1
		Dim dgvRow_Max As Integer = DataGridView.Rows.Count - 1

		Dim tempStr As String = ""

		'WRITES THE COLUMN HEADER NAMES
		If blnWriteColumnHeaderNames Then
			For X As Integer = 0 To dgvColumn_Max
				' The delimiter follows every column except the last, so a three-column grid gives
				' a,b,c with no trailing comma.
				tempStr += Replace(DataGridView.Columns(X).Name, currentDelimiter, "") & IIf(X < dgvColumn_Max, currentDelimiter, "")
			Next
			sw.WriteLine(tempStr)
		End If

		For Y As Integer = 0 To dgvRow_Max
			tempStr = ""
			For X As Integer = 0 To dgvColumn_Max
				' A DBNull cell becomes an empty field, still followed by the delimiter unless it
				' is the last column, so later columns stay aligned.
				If IsDBNull(DataGridView.Rows(Y).Cells(X).Value) Then
					tempStr += IIf(X < dgvColumn_Max, currentDelimiter, "")
				Else
					tempStr += Replace(DataGridView.Rows(Y).Cells(X).Value, currentDelimiter, "") & IIf(X < dgvColumn_Max, currentDelimiter, "")
				End If

			Next
			sw.WriteLine(tempStr)
		Next

		' The file is flushed and closed before the message box appears, so it is complete while
		' the user reads the message.
		sw.Flush()
		sw.Close()

		MsgBox("Done! File has been saves as: " & strExportFileName)
	End Sub

	''' <summary>
	''' Any value other than the six listed letters, including an empty string, falls through to
	''' "Club".
	''' </summary>
	Public Function ConvertClass(ID As String) As String

		Select Case ID
			Case "A"
				Return "Advanced"
			Case "E"
				Return "Extra"
			Case "G"
				Return "General"
			Case "N"
				Return "Novice"
			Case "P"
				Return "Technician Plus"
			Case "T"
				Return "Technician"
			Case Else
				Return "Club"
		End Select

	End Function

End Module
