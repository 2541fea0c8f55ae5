' Main window of a membership lookup program that keeps a member table in a local database file,
' notes in a separate database keyed by member number, and an optional callsign database. On load
' it restores window settings and builds the member database by download and CSV import when the
' file is missing. It then checks the server for newer data and a newer program. Each search is
' routed by the form of the text to a callsign, email, name or number query; several matches fill
' a pick list, and a single match fills the detail fields and the notes.
Imports System.IO
Imports System.IO.Compression
Imports System.Net

Public Class Form1

    ''' <summary>
    ''' Set from Workfolder on load; the folder is created if it is absent.
    ''' </summary>
    Private UserFolder As String

    ''' <summary>
    ''' LastModifiedTime text from the version table. It is shown in the status bar and parsed by
    ''' CheckUpdate.
    ''' </summary>
    Private modifieddate As String
    ''' <summary>
    ''' Member code of the displayed record, used as the index into MemberCodes.
    ''' </summary>
    Private MemberCode As Integer

    ''' <summary>
    ''' Backing field for isSK. DisplayRecord sets it true when the record's status is 2.
    ''' </summary>
    Private missk As Boolean
    ''' <summary>
    ''' Setting the property also shows lbSK and colours the status box red on white, or hides the
    ''' label and restores black on white.
    ''' </summary>
    Public Property isSK() As Boolean

        Get
            Return missk
        End Get

        Set
            missk = Value

            If missk = True Then
                lbSK.Visible = True
                edMemberStatus.BackColor = Color.Red
                edMemberStatus.ForeColor = Color.White
            Else
                lbSK.Visible = False
                edMemberStatus.BackColor = Color.White
                edMemberStatus.ForeColor = Color.Black
            End If
        End Set
    End Property


    Private mbycallsign As Boolean
    ''' <summary>
    ''' The getter reads the ini value on every call, so the ini file, and not mbycallsign, decides
    ''' the answer. The setter writes it back and syncs the menu check.
    ''' </summary>
    Public Property ByCallsign() As Boolean
        Get
            mbycallsign = ini.GetBoolean(section, "ByCallSign", False)
            Return mbycallsign
        End Get
        Set
            mbycallsign = Value

            'same information stored in ini file to make life easier on transfer between computers
            ini.WriteBoolean(section, "ByCallsign", mbycallsign)

            mnuFamily.Checked = mbycallsign
        End Set
    End Property

    ''' <summary>
    ''' The renderer is assigned after InitializeComponent because MenuStrip1 exists only once the
    ''' designer code has run.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MenuStrip1.Renderer = New clsMenuRenderer()
    End Sub

    ''' <summary>
    ''' Refreshes the status bar clock on each tick, with the time marked as local.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        tsDate.Text = DateTime.Now.ToLongDateString
        tsTime.Text = DateTime.Now.ToLongTimeString & " LCL"
    End Sub

    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the window position, size and colour so that Form1_Load can restore them on the next
    ''' start.
    ''' </summary>
    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' A minimized window keeps the place and size it had before it was minimized.
        Dim place As Rectangle = If(WindowState = FormWindowState.Minimized, RestoreBounds, Bounds)

        ini.WriteInteger(section, "Form1_Top", place.Top)
        ini.WriteInteger(section, "Form1_Left", place.Left)
        ini.WriteInteger(section, "Form1_Height", place.Height)
        ini.WriteInteger(section, "Form1_Width", place.Width)
        ' Stored as a signed ARGB integer, which Form1_Load turns back with Color.FromArgb.
        ini.WriteInteger(section, "Color", BackColor.ToArgb)

    End Sub

    ''' <summary>
    ''' The order here matters: the folder and window settings come first, then the member database,
    ''' which is created by FetchData if absent, then the notes and callsign databases. The data
    ''' revision must be read before CheckUpdate, which compares against it.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim strVersion As String

        ' Call lookup is offered only when the callsign database file exists, the same condition
        ' under which dbfcc is opened below.
        mnuCallsearch.Enabled = File.Exists(CSFILE)

        UserFolder = Workfolder
        ' Cornsilk is the colour used when no colour has been saved yet.
        BackColor = Color.FromArgb(ini.GetInteger(section, "Color", Color.Cornsilk.ToArgb))

        'create user folder if not existing
        If Directory.Exists(UserFolder) = False Then
            Directory.CreateDirectory(UserFolder)
        End If

        ' Each current designer value is the default, so a first run keeps the designer's layout.
        Top = ini.GetInteger(section, "Form1_Top", Top)
        Left = ini.GetInteger(section, "Form1_Left", Left)
        Height = ini.GetInteger(section, "Form1_Height", Height)
        Width = ini.GetInteger(section, "Form1_Width", Width)

        mnuFamily.Checked = ByCallsign

        'create database if it doesn't exist
        If File.Exists(DBFILE) = False Then
            ' On first run the data is downloaded and imported before the database is opened
            ' below. When that fails there is no database, so the program closes and the next
            ' start downloads again.
            FetchData()
            If File.Exists(DBFILE) = False Then
                Close()
                Return
            End If
        End If

        ' By this point DBFILE exists, either from an earlier run or from the download above.
        dbmaster.OpenDatabase(DBFILE)

        'create user notes database table if it doesn't exist
        If File.Exists(NOTEFILE) = False Then
            ' A missing notes file gets its table created by the CREATENOTES statement. The
            ' database is then closed and reopened below, the same as for an existing file.
            dbnotes.OpenDatabase(NOTEFILE)
            dbnotes.ExecuteNonQuery(CREATENOTES)
            dbnotes.CloseDatabase()
        End If

        dbnotes.OpenDatabase(NOTEFILE)

        If File.Exists(CSFILE) Then
            dbfcc.OpenDatabase(CSFILE)
        End If

        strVersion = "select LastModifiedTime from version"

        modifieddate = dbmaster.ExecuteScalar(strVersion)

        tsRevision.Text = "Data Revision: " & modifieddate

        ' CheckUpdate returns False on any failure, so being offline only shows the error text and
        ' skips this notice.
        If CheckUpdate() Then
            MessageBox.Show(Me, "A newer version of the data file exists. Please update the data file", "Database Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        GetHighTen()

        ' Runs last, so the program-update prompt appears after the form has finished loading its
        ' data.
        UpdateCheck()

    End Sub

    ''' <summary>
    ''' Asks before installing. On Yes, ProgramUpdate closes this form once the installer has
    ''' started.
    ''' </summary>
    Private Sub UpdateCheck()
        If CheckForUpdate() Then
            If MessageBox.Show(Me, "A new version exists.  Would you like to download and install it?", "Updated Version", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                ProgramUpdate()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Downloads the new installer the way FetchData downloads the data, starts it and closes the
    ''' program so that the installer can replace it. A failed download leaves the program open.
    ''' </summary>
    Private Sub ProgramUpdate()
        Dim strfile As String = "c:\users\public\documents\EvveNo\tenview.msi"

        Dim frmdownload As New frmFileDownalod("https://www.clubroster.example/download/DM/tenview.msi", strfile)
        If frmdownload.ShowDialog(Me) <> DialogResult.OK Then Return

        OpenDocument(strfile)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Compares the program's ProductVersion with the version text on the server as System.Version
    ''' values. Comparing by parts, 1.10.0 counts as newer than 1.9.0, where a plain string
    ''' comparison would rank it lower. Like CheckUpdate, any failure shows its message and
    ''' returns False.
    ''' </summary>
    Private Function CheckForUpdate() As Boolean

        Dim Newupdate As Boolean = False
        Dim Curversion As System.Version

        Dim fileurl As String = "https://www.clubroster.example/download/DM/tenview.version"
        Dim client As New WebClient
        Dim strversionavailable = String.Empty

        Try

            ' SecurityProtocol is a process-wide setting, so it also applies to the later
            ' WebClient downloads in CheckUpdate.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12
            strversionavailable = client.DownloadString(fileurl).Trim

            ' A ProductVersion that is not in dotted numeric form throws here, and the catch
            ' reports it and leaves the result False.
            Curversion = New System.Version(Application.ProductVersion)

            Newupdate = New System.Version(strversionavailable) > Curversion

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message)


        End Try

        Return Newupdate


    End Function

    ''' <summary>
    ''' Puts the highest member number above the query's threshold that has a callsign into the
    ''' status bar. Ordering descending makes row 0 that member. When no rows match, the previous
    ''' text stays.
    ''' </summary>
    Private Sub GetHighTen()
        Dim strSQL As String
        Dim dt As DataTable
        Dim dr As DataRow
        Dim strName As String
        Dim strCallsign As String
        Dim strTen As String
        Dim strIssueDate As String

        strSQL = "SELECT * FROM tenmaster where callsign !='' and ten > 78000 order by ten desc"

        dt = dbmaster.ExecuteQuery(strSQL)

        If dt.Rows.Count > 0 Then
            dr = dt.Rows(0)

            strCallsign = dr.Item("callsign").ToString
            strName = dr.Item("name").ToString
            strTen = dr.Item("ten").ToString

            strIssueDate = "Latest issued to: " & strName & " " & strCallsign & "," & strTen
            tsLastIssued.Text = strIssueDate

        End If
    End Sub

    Private Sub mnuColor_Click(sender As Object, e As EventArgs) Handles mnuColor.Click

        Dim cdsave As ColorDialog = New ColorDialog()
        cdsave.Color = BackColor

        If cdsave.ShowDialog(Me) = DialogResult.OK Then
            BackColor = cdsave.Color
        End If

    End Sub

    ''' <summary>
    ''' Enter clears and hides the pick list before searching, the same as btnSearch does.
    ''' </summary>
    Private Sub edSearch_KeyUp(sender As Object, e As KeyEventArgs) Handles edSearch.KeyUp

        If e.KeyCode = Keys.Enter Then
            cbxSearchResult.Items.Clear()
            cbxSearchResult.Visible = False
            lblMultiResult.Visible = False
            DoSearch(edSearch.Text)

        End If

    End Sub

    ''' <summary>
    ''' The input box is cleared first. The routing order decides ties: "!smith" goes to the name
    ''' search even with other characters present, and text with "@" goes to the email search before
    ''' the numeric test. Text that is neither "!", "@" nor numeric is treated as a callsign.
    ''' </summary>
    Private Sub DoSearch(strSearch As String)
        edSearch.Text = ""

        If strSearch.StartsWith("!") Then
            DoNameSearch(strSearch)
        ElseIf strSearch.Contains("@") Then
            DoEmailSearch(strSearch)
        ElseIf IsNumeric(strSearch) Then
            DoBrabeZaSearch(strSearch)
        Else
            DoCallSearch(strSearch)
        End If

    End Sub

    ''' <summary>
    ''' The text is matched with LIKE but no wildcards are added, so an exact callsign matches
    ''' unless the user types % or _ themselves. More than one row fills the pick list; exactly one
    ''' is displayed.
    ''' </summary>
    Private Sub DoCallSearch(strSearch As String)
        Dim strSQL As String = ""
        Dim dt As DataTable

        ' Single quotes are doubled so that a quote in the input stays inside the SQL string
        ' literal.
        strSQL = "select * from tenmaster where callsign like '" & strSearch.Replace("'", "''") & "'"

        dt = dbmaster.ExecuteQuery(strSQL)

        If dt.Rows.Count > 1 Then
            FillCombobox(dt)

        ElseIf dt.Rows.Count = 0 Then
            MessageBox.Show(Me, "No Record Found!", "Search Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else
            DisplayRecord(dt)
        End If

    End Sub

    ''' <summary>
    ''' Fills the detail fields from row 0 only; callers pass a table whose first row is the member
    ''' to show.
    ''' </summary>
    Private Sub DisplayRecord(dt As DataTable)
        Dim dr As DataRow
        Dim strPrevCall As String = ""
        Dim strfam As String = ""
        Dim strcountry As String
        Dim intcnt As Integer
        Dim strsql As String
        Dim strtmp As String
        Dim strTen As String

        dr = dt.Rows(0)

        Memo1.Text = ""
        edBrabeZa.Text = dr.Item("ten").ToString
        edCallsign.Text = dr.Item("callsign").ToString
        edName.Text = dr.Item("Name").ToString
        edAddress1.Text = dr.Item("Addr1").ToString
        edAddress2.Text = dr.Item("Addr2").ToString
        edCity.Text = dr.Item("City").ToString
        edState.Text = dr.Item("State").ToString
        edPostal.Text = dr.Item("Zip").ToString
        edExpireDate.Text = dr.Item("Expr").ToString
        edEmail.Text = dr.Item("Email").ToString
        strcountry = dr.Item("Cntry").ToString
        ' A blank country is displayed as "United States".
        If strcountry = "" Then
            edCountry.Text = "United States"
        Else
            edCountry.Text = strcountry
        End If

        MemberCode = dr.Item("member")
        ' MemberCodes, StatusCodes and NewsCodes are lookups indexed by the raw numeric codes from
        ' the row.
        edMemberType.Text = MemberCodes(MemberCode)

        edMemberStatus.Text = StatusCodes(dr.Item("status"))
        ' Assigning through the property, not missk, applies the red status colouring.
        isSK = dr.Item("Status") = 2
        edSKdate.Text = dr.Item("SKdate").ToString
        edLifeDate.Text = dr.Item("LifeDate").ToString
        edMailStatus.Text = NewsCodes(dr.Item("News"))
        edNewDate.Text = dr.Item("Cert").ToString
        edLastChange.Text = dr.Item("LstChange").ToString
        edCert.Text = dr.Item("Cert").ToString
        edLifeDate.Text = dr.Item("LifeDate").ToString


        strPrevCall = ""
        strfam = ""
        ' The record has five PrevCall and five Family columns, numbered 1 to 5, and the loop
        ' joins each set with spaces.
        For intcnt = 1 To 5

            strPrevCall = strPrevCall + dr.Item("PrevCall" & intcnt.ToString) + " "

            ' With ByCallsign off, the stored family entries are shown as they are. With it on,
            ' each non-blank entry is taken as a member number and replaced by that member's
            ' callsign.
            If Not ByCallsign Then
                strfam += dr.Item("Family" & intcnt.ToString) + " "
            Else
                strtmp = dr.Item("Family" & intcnt.ToString).ToString.Trim
                If Not strtmp = "" Then
                    ' SqlNumber leaves a numeric entry bare and quotes anything else, so text such
                    ' as "12a" becomes the literal '12a' in the query.
                    strsql = "Select callsign from tenmaster where ten=" & SqlNumber(strtmp)
                    strTen = dbmaster.ExecuteScalar(strsql)
                    strfam += strTen & " "
                End If
            End If

        Next

        edPreviousCall.Text = strPrevCall
        edFamily.Text = strfam

        edComments.Text = dr.Item("comment").ToString

        ' The notes database is keyed by the same number as tenmaster, so a member with no note
        ' shows whatever ExecuteScalar returns for no row.
        strsql = "Select NOTE from usernotes where ten=" & dr.Item("Ten").ToString
        Dim strNotes As String = dbnotes.ExecuteScalar(strsql)

        Memo1.Text = strNotes

    End Sub

    ''' <summary>
    ''' Each entry is "ten,callsign,name". cbxSearchResult_SelectedIndexChanged relies on the number
    ''' being the first comma-separated field.
    ''' </summary>
    Private Sub FillCombobox(dt As DataTable)
        Dim dr As DataRow
        Dim strResult As String

        lblMultiResult.Visible = True
        cbxSearchResult.Visible = True
        cbxSearchResult.Items.Clear()

        For Each dr In dt.Rows
            strResult = dr.Item("ten").ToString & "," & dr.Item("callsign").ToString & "," & dr.Item("name").ToString
            cbxSearchResult.Items.Add(strResult)
        Next

    End Sub

    ''' <summary>
    ''' Any row count other than zero goes to DisplayRecord, which shows the first row.
    ''' </summary>
    Private Sub DoBrabeZaSearch(strSearch As String)
        Dim strSQL As String = ""
        Dim dt As DataTable

        ' The text is inserted unquoted. DoSearch only sends text that passed IsNumeric, and the
        ' other callers pass edBrabeZa or the first field of a result row.
        strSQL = "select * from tenmaster where Ten=" & strSearch

        dt = dbmaster.ExecuteQuery(strSQL)

        If dt.Rows.Count = 0 Then
            MessageBox.Show(Me, "No Record Found!", "Search Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            DisplayRecord(dt)
        End If

    End Sub

    ''' <summary>
    ''' The address is matched with LIKE exactly as typed, so % or _ in the input act as wildcards.
    ''' Quotes are doubled as in DoCallSearch.
    ''' </summary>
    Private Sub DoEmailSearch(strSearch As String)
        Dim strSQL As String = ""
        Dim dt As DataTable

        strSQL = "select * from tenmaster where email like '" & strSearch.Replace("'", "''") & "'"

        dt = dbmaster.ExecuteQuery(strSQL)

        If dt.Rows.Count > 1 Then
            FillCombobox(dt)

        ElseIf dt.Rows.Count = 0 Then
            MessageBox.Show(Me, "No Record Found!", "Search Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else
            DisplayRecord(dt)
        End If

    End Sub

    ''' <summary>
    ''' The leading "!" is dropped and the rest is wrapped in %, so "!smith" becomes LIKE '%smith%'
    ''' and finds the text anywhere in the name.
    ''' </summary>
    Private Sub DoNameSearch(strSearch As String)
        Dim strSQL As String = ""
        Dim dt As DataTable
        Dim strFirstLast As String

        strFirstLast = "%" & strSearch.Substring(1).Replace("'", "''") & "%"
        strSQL = "select * from tenmaster where name like '" & strFirstLast & "'"

        dt = dbmaster.ExecuteQuery(strSQL)

        If dt.Rows.Count > 1 Then
            FillCombobox(dt)

        ElseIf dt.Rows.Count = 0 Then
            MessageBox.Show(Me, "No Record Found!", "Search Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else
            DisplayRecord(dt)
        End If

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        cbxSearchResult.Items.Clear()
        cbxSearchResult.Visible = False
        lblMultiResult.Visible = False

        DoSearch(edSearch.Text)
    End Sub

    ''' <summary>
    ''' The chosen "ten,callsign,name" entry is split on commas and the number is searched again.
    ''' The number passes IsNumeric, so DoSearch sends it to DoBrabeZaSearch. The pick list is not
    ''' cleared on this path, so it stays visible for further choices.
    ''' </summary>
    Private Sub cbxSearchResult_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxSearchResult.SelectedIndexChanged
        Dim strary() As String
        Dim strTmp As String

        strTmp = CStr(cbxSearchResult.SelectedItem)
        strary = strTmp.Split(","c)
        DoSearch(strary(0))
    End Sub

    Private Sub mnuAbout_Click(sender As Object, e As EventArgs) Handles mnuAbout.Click
        Dim aboutbox As New AboutBox()

        aboutbox.ShowDialog(Me)

    End Sub

    Private Sub mnuReadme_Click(sender As Object, e As EventArgs) Handles mnuReadme.Click

        OpenDocument(ApplicationFolder & "EvveNoer.pdf")

    End Sub


    Private Sub mnuTable_Click(sender As Object, e As EventArgs) Handles mnuTable.Click
        Dim tableview As New frmTableView()

        tableview.ShowDialog(Me)

    End Sub

    Private Sub mnuMonth_Click(sender As Object, e As EventArgs) Handles mnuMonth.Click
        Dim expireview As New frmExpire()

        expireview.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' Flipping the mode re-reads the displayed member so that the family field is rebuilt in the
    ''' new mode.
    ''' </summary>
    Private Sub mnuFamily_Click(sender As Object, e As EventArgs) Handles mnuFamily.Click
        ByCallsign = Not ByCallsign

        If Not edBrabeZa.Text = "" Then
            DoBrabeZaSearch(edBrabeZa.Text)
        End If

    End Sub


    ''' <summary>
    ''' Builds a membership card PDF in Workfolder for a number typed by the user. The folder and
    ''' file name are joined without a separator, so Workfolder is expected to end with one.
    ''' </summary>
    Private Sub mnuCard_Click(sender As Object, e As EventArgs) Handles mnuCard.Click

        Dim strCode As String
        Dim strFolder As String = Workfolder
        Dim strQuery As String
        Dim dt As DataTable
        Dim dr As DataRow
        Dim strName As String
        Dim strTen As String
        Dim memberlvl As Integer
        Dim strMember As String
        Dim strFile As String = ""
        Dim strExpire As String = ""
        Dim strTmp As String
        Dim msg As String
        Dim strary() As String


        ' InputBox returns an empty string on Cancel, which fails IsNumeric and shows the
        ' invalid-number message.
        strTen = InputBox("Enter a 10-10 number", "Get user 10-10 number").Trim

        If IsNumeric(strTen) Then

            strQuery = "select ten,callsign,name,member,Expr_Date from tenmaster where ten=" & strTen
            dt = dbmaster.ExecuteQuery(strQuery)
            If dt.Rows.Count = 0 Then
                MessageBox.Show(Me, "No Record Found!")
                edSearch.Focus()
                Exit Sub
            End If
            dr = dt.Rows(0)
            strName = dr.Item("Name").ToString & " " & dr.Item("Callsign").ToString & " " & dr.Item("Ten").ToString
            strMember = ""
            strTmp = dr.Item("Expr_Date").ToString
            ' Only the date part before the first space is kept, so "12/31/9999 00:00:00" gives
            ' "12/31/9999". That value leaves strExpire empty, and the card then has no expiry
            ' line.
            strary = strTmp.Split(" "c)
            If Not strary(0) = "12/31/9999" Then
                strExpire = "Expires: " & strary(0)
            End If

            memberlvl = dr.Item("Member")
            ' Codes 0 to 7 map to the labels below, and any other code is printed as "Removed".
            Select Case memberlvl
                Case 0
                    strMember = "Unassigned"
                Case 1
                    strMember = "Primary"
                Case 2
                    strMember = "Family"
                Case 3
                    strMember = "Life"
                Case 4
                    strMember = "Senior Life"
                Case 5
                    strMember = "Scocut"
                Case 6
                    strMember = "Club"
                Case 7
                    strMember = "Honaray"

                Case Else
                    strMember = "Removed"
            End Select

            strFile = strFolder & "Member_Card_" & strTen & ".pdf"
            PDFUtilities.Card(strFile, strName, strMember, strExpire)
            msg = "File has ben stored at: " & strFile
            MessageBox.Show(Me, msg)

        Else
            strCode = "Invalid 10-10 number, Try again"

            MessageBox.Show(Me, strCode)

        End If

        edSearch.Focus()

    End Sub

    ''' <summary>
    ''' Builds a certificate PDF for a typed member number, signed with an image loaded from
    ''' DefaultSignature.jpg, a path relative to the current directory.
    ''' </summary>
    Private Sub mnuCert_Click(sender As Object, e As EventArgs) Handles mnuCert.Click
        Dim strCode As String
        Dim strFolder As String = Workfolder
        Dim strQuery As String
        Dim dt As DataTable
        Dim dr As DataRow
        Dim strName As String
        Dim strTen As String
        Dim strNumber As String
        Dim strFile As String = ""
        Dim imgsig As Bitmap
        Dim bmpsig As Bitmap
        Dim msg As String

        imgsig = New Bitmap("DefaultSignature.jpg")

        strTen = InputBox("Enter a 10-10 number", "Get user 10-10 number")

        If IsNumeric(strTen) Then

            strQuery = "select ten,callsign,name from tenmaster where ten=" & strTen
            dt = dbmaster.ExecuteQuery(strQuery)
            If dt.Rows.Count = 0 Then
                ' The early exit disposes the signature here because the dispose at the end of the
                ' method is skipped.
                imgsig.Dispose()
                MessageBox.Show(Me, "No Record Found!")
                edSearch.Focus()
                Exit Sub
            End If
            dr = dt.Rows(0)
            strName = dr.Item("Name").ToString & "   " & dr.Item("Callsign").ToString
            strNumber = dr.Item("Ten").ToString
            ' The signature is redrawn as a 250 by 100 bitmap whatever its original size. That
            ' copy is disposed after the PDF is written.
            bmpsig = New Bitmap(imgsig, 250, 100)

            strFile = strFolder & "Member_Cert_" & strTen & ".pdf"
            PDFUtilities.Certificate(strFile, strName, strNumber, bmpsig)
            bmpsig.Dispose()
            msg = "File has ben stored at: " & strFile
            MessageBox.Show(Me, msg)

        Else
            strCode = "Invalid 10-10 number, Try again"

            MessageBox.Show(Me, strCode)

        End If

        imgsig.Dispose()
        edSearch.Focus()

    End Sub

    ''' <summary>
    ''' Returns True when the server's data timestamp is later than the local LastModifiedTime. Both
    ''' strings go through DateTime.Parse, so either one failing to parse is caught, shown, and
    ''' counts as no update.
    ''' </summary>
    Private Function CheckUpdate() As Boolean

        Dim Newupdate As Boolean = False

        Dim fileurl As String = "https://www.clubroster.example/download/DM/tenmaster.version"
        Dim client As New WebClient

        Dim dtserver As DateTime
        Dim dtlocal As DateTime
        Dim msg As String

        Try
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12
            Dim versiontext As String = client.DownloadString(fileurl).Trim()

            dtlocal = DateTime.Parse(modifieddate)
            dtserver = DateTime.Parse(versiontext)

            ' Compare is negative only when the local time is earlier, so equal timestamps report
            ' no update.
            Newupdate = DateTime.Compare(dtlocal, dtserver) < 0

        Catch ex As Exception
            msg = ex.Message
            MessageBox.Show(Me, msg)
        End Try


        Return Newupdate

    End Function

    Private Sub mnuUpdate_Click(sender As Object, e As EventArgs) Handles mnuUpdate.Click
        FetchData()
    End Sub

    Private Sub mnuN1MM_Click(sender As Object, e As EventArgs) Handles mnuN1MM.Click
        ExportN1MM()

    End Sub

    ''' <summary>
    ''' Writes one CSV line per member whose status is not 2 and who has both a callsign and a name,
    ''' in member-number order. The file at the fixed path is overwritten each time.
    ''' </summary>
    Private Sub ExportN1MM()
        Me.Cursor = Cursors.AppStarting
        Dim strFile As String
        Dim strQuery As String
        Dim lst As New List(Of String)
        Dim dt As DataTable
        Dim dr As DataRow
        Dim strCall As String
        Dim strName As String
        Dim strState As String
        Dim strTen As String
        Dim intMember As Integer

        strFile = "c:\users\public\documents\EvveNo\n1mm_brabeza.csv"
        strQuery = "select * from tenmaster where status !=2 order by ten"

        dt = dbmaster.ExecuteQuery(strQuery)

        For Each dr In dt.Rows

            intMember = dr.Item("member")
            strTen = dr.Item("ten").ToString
            strCall = dr.Item("callsign").ToString
            strName = dr.Item("name").ToString

            If Not strCall = "" And Not strName = "" Then
                ' Every member code except 6, which mnuCard labels "Club", keeps only the first
                ' word of the name. "John Smith" has its space at index 4, so Substring(0, 5)
                ' gives "John " and Trim gives "John". A name without a space gives IndexOf -1 and
                ' an empty name.
                If Not intMember = 6 Then

                    strName = strName.Substring(0, strName.IndexOf(" ") + 1).Trim
                End If

                ' A two-letter state is used as it is; otherwise the country is title-cased.
                ' ToTitleCase turns "new zealand" into "New Zealand" but leaves an all-capitals
                ' word unchanged.
                If dr.Item("state").ToString.Length = 2 Then
                    strState = dr.Item("state").ToString

                Else
                    strState = Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(dr.Item("cntry").ToString)

                End If

                lst.Add(strCall & "," & strName & "," & strState & "," & strTen)
            End If

        Next

        File.WriteAllLines(strFile, lst)
        Me.Cursor = Cursors.Default

        MessageBox.Show(Me, "Filed saved at " & strFile)

    End Sub

    ''' <summary>
    ''' Updates the member's note if a row exists and inserts one otherwise, so each member has at
    ''' most one note row.
    ''' </summary>
    Private Sub btnNoteUpdate_Click(sender As Object, e As EventArgs) Handles btnNoteUpdate.Click
        Dim strSQL As String

        ' edBrabeZa must hold the member currently displayed, because its text is used unquoted
        ' as the key.
        strSQL = "select * from usernotes where ten=" & edBrabeZa.Text
        Dim dt As DataTable = dbnotes.ExecuteQuery(strSQL)

        If dt.Rows.Count > 0 Then
            'updating existing record
            strSQL = "update usernotes set note='" & Memo1.Text.Replace("'", "''") & "' where ten=" & edBrabeZa.Text
            dbnotes.ExecuteNonQuery(strSQL)

        Else
            'inserting new record
            strSQL = "insert into usernotes values(" & edBrabeZa.Text & ",'" & Memo1.Text.Replace("'", "''") & "')"
            dbnotes.ExecuteNonQuery(strSQL)

        End If


    End Sub

    Private Sub btnNoteDelete_Click(sender As Object, e As EventArgs) Handles btnNoteDelete.Click
        ' The number is passed as a parameter here, unlike the concatenated text in
        ' btnNoteUpdate_Click.
        dbnotes.ExecuteNonQuery("delete from usernotes where ten=?", edBrabeZa.Text)
        Memo1.Text = ""
    End Sub

    Private Sub mnuQRZ_Click(sender As Object, e As EventArgs) Handles mnuQRZ.Click

        If Not edCallsign.Text = "" Then
            Dim strUrl As String = QRZLink & edCallsign.Text
            OpenDocument(strUrl)
        End If

    End Sub

    ''' <summary>
    ''' The lookup form opens only for callsigns starting with A, K, W or N. Other callsigns, and an
    ''' empty box, do nothing.
    ''' </summary>
    Private Sub mnuCallsearch_Click(sender As Object, e As EventArgs) Handles mnuCallsearch.Click
        Dim strCallsign As String
        Dim strFirst As Boolean

        strCallsign = edCallsign.Text
        strFirst = strCallsign.StartsWith("A") Or strCallsign.StartsWith("K") Or strCallsign.StartsWith("W") Or strCallsign.StartsWith("N")

        If strFirst Then
            Dim fccDisplay As New frmFccDisplay()
            fccDisplay.Execute(strCallsign)
            fccDisplay.ShowDialog(Me)
        End If

    End Sub

    ''' <summary>
    ''' Replaces the member database from a downloaded zip. The current file is first moved to a
    ''' .bak copy and a fresh DBFILE is opened for the import. On any failure the catch removes the
    ''' partial file and copies the backup back.
    ''' </summary>
    Private Sub FetchData()
        Dim strurl As String = REMOTEFILE
        Dim strzipfile As String = LOCALFILE


        ' The database must be closed before its file can be copied and deleted.
        dbmaster.CloseDatabase()

        ' Only one backup is kept; the previous one is removed so that File.Copy, which does not
        ' overwrite here, can write the new one.
        If File.Exists("c:\users\public\documents\EvveNo\tenmaster.db.bak") Then
            File.Delete("c:\users\public\documents\EvveNo\tenmaster.db.bak")
        End If

        If File.Exists(DBFILE) Then
            File.Copy(DBFILE, "c:\users\public\documents\EvveNo\tenmaster.db.bak")
            File.Delete(DBFILE)

        End If

        dbmaster.OpenDatabase(DBFILE)

        Dim frmdownload As New frmFileDownalod(strurl, strzipfile)

        Try
            ' A cancelled or failed download is turned into an exception so that it takes the same
            ' restore path as a failed import.
            If frmdownload.ShowDialog(Me) <> DialogResult.OK Then Throw New IOException("The data file was not downloaded")

            ' The entry is extracted to the very path that ProcessUpdate reads; the CSV and the zip
            ' are deleted once the import finishes.
            Using zip As ZipArchive = ZipFile.OpenRead(strzipfile)
                zip.GetEntry("tenmaster.csv").ExtractToFile("c:\users\public\documents\EvveNo\tenmaster.csv", True)
            End Using

            ProcessUpdate()
        Catch ex As Exception
            ' A failed download or import puts the backup back; closing the database first drops
            ' the import's open transaction.
            dbmaster.CloseDatabase()
            File.Delete(DBFILE)
            ProgressBar1.Visible = False
            MessageBox.Show(Me, ex.Message)
            ' On the first run there is no backup and so no database, and Form1_Load closes.
            If File.Exists("c:\users\public\documents\EvveNo\tenmaster.db.bak") = False Then Return
            File.Copy("c:\users\public\documents\EvveNo\tenmaster.db.bak", DBFILE)
            dbmaster.OpenDatabase(DBFILE)
        End Try

        ' Reached after success and after a restore from the backup; on the first-run failure path
        ' the catch returns before this.
        File.Delete(LOCALFILE)
        File.Delete("c:\users\public\documents\EvveNo\tenmaster.csv")

        ' Refreshes the status bar from whichever database is now open.
        GetHighTen()

    End Sub

    ''' <summary>
    ''' Imports the extracted CSV. It first runs the table script, then inserts every pipe-separated
    ''' line inside one transaction, and finally records the import time in the version table.
    ''' </summary>
    Private Sub ProcessUpdate()
        Dim strfile = "c:\users\public\documents\EvveNo\tenmaster.csv"
        Dim strSql As String
        Dim Linary() As String = File.ReadAllLines(strfile)

        ' The bar's maximum is the line count and it advances once per inserted line, so it is
        ' full when the loop ends.
        ProgressBar1.Maximum = Linary.Count()
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True

        ' Table.sql is read relative to the current directory and its CRLFs are removed, so the
        ' script runs as a single statement.
        strSql = File.ReadAllText("Table.sql")
        strSql = strSql.Replace(vbCrLf, "")
        dbmaster.ExecuteNonQuery(strSql)

        ' Grouping the inserts in one transaction means an exception before Commit leaves none of
        ' them committed once FetchData closes the database.
        dbmaster.ExecuteNonQuery("Begin Transaction")

        Dim Farry() As String
        For Each Rec As String In Linary
            ' Each line needs at least 39 fields. A shorter line throws on the index, which
            ' FetchData catches and handles by restoring the backup.
            Farry = Rec.Split("|"c)

            strSql = "insert into tenmaster values(" & SqlNumber(Farry(0))

            ' Fields 1 to 37 are stored as quoted text with single quotes doubled and double
            ' quotes removed. Fields 0 and 38 go through SqlNumber.
            For Cnt = 1 To 37
                strSql += ",'" & Farry(Cnt).Replace("'", "''").Replace("""", "") & "'"

            Next

            strSql += "," & SqlNumber(Farry(38)) & ")"

            dbmaster.ExecuteNonQuery(strSql)
            ProgressBar1.Value += 1
        Next

        dbmaster.ExecuteNonQuery("Commit")

        ProgressBar1.Visible = False

        ' The UTC import time becomes the LastModifiedTime that Form1_Load displays and
        ' CheckUpdate parses.
        strSql = "insert into Version values('" & DateTime.UtcNow.ToString("yyyy-MM-dd HH:mm:ss") & "')"
        dbmaster.ExecuteNonQuery(strSql)

    End Sub

    ''' <summary>
    ''' Returns a numeric SQL literal when the text parses as a number in the invariant culture, and
    ''' a quoted, quote-doubled string otherwise. " 007 " gives 7, "1.50" gives 1.50 because the
    ''' decimal keeps its scale, and "O'Neil" gives 'O''Neil'.
    ''' </summary>
    Private Shared Function SqlNumber(value As String) As String
        Dim number As Decimal
        If Decimal.TryParse(value.Trim(), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number) Then
            Return number.ToString(Globalization.CultureInfo.InvariantCulture)
        End If
        Return "'" & value.Replace("'", "''") & "'"
    End Function
End Class
