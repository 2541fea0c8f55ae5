Imports UglyToad.PdfPig
Imports UglyToad.PdfPig.Geometry

Public Class FileTests

    ''' <summary>
    ''' Joins the words of page one with single spaces, so each expectation compares the whole page
    ''' text in reading order.
    ''' </summary>
    Private Shared Function PdfText(name As String) As String
        Using doc As PdfDocument = PdfDocument.Open(Program.Path(name))
            Return String.Join(" ", doc.GetPage(1).GetWords().Select(Function(w) w.Text))
        End Using
    End Function

    ' The words that the signature, the last image drawn on the page, covers.
    Private Shared Function Hidden(name As String) As String
        Using doc As PdfDocument = PdfDocument.Open(Program.Path(name))
            Dim page = doc.GetPage(1)
            ' Last throws when the page holds no image, so each PDF checked this way must carry at
            ' least one.
            Dim signature = page.GetImages().Last().BoundingBox
            ' An empty result means no word's box overlaps the signature's box.
            Return String.Join(" ", page.GetWords().Where(Function(w) w.BoundingBox.IntersectsWith(signature)).Select(Function(w) w.Text))
        End Using
    End Function

    <Fact>
    Public Sub MemberCardHoldsNameCallNumberTypeAndExpiry()
        Using p As New Program()
            ' Input is typed into the InputBox that asks for the member number.
            Dim d As New Dialogs With {.Input = "1001"}
            d.Run(Sub() p.Form.mnuCard.PerformClick())
            Assert.Equal({"File has ben stored at: " & Program.Path("Member_Card_1001.pdf")}, d.Messages)
            Assert.Equal("John Smith W1AW 1001 Primary Expires: 01/31/2027", PdfText("Member_Card_1001.pdf"))
            Assert.Equal("", Hidden("Member_Card_1001.pdf"))
            ' Opened polls for the viewer's log for up to about five seconds, so this also checks
            ' that the saved card was opened.
            Assert.Equal({Program.Path("Member_Card_1001.pdf")}, Program.Opened())

            d = New Dialogs With {.Input = "78001"}
            d.Run(Sub() p.Form.mnuCard.PerformClick())
            ' A Life member's card has no expiry, so the text ends with the member type.
            Assert.Equal("Anna Lee KD9NEW 78001 Life", PdfText("Member_Card_78001.pdf"))

            d = New Dialogs With {.Input = "W1AW"}
            d.Run(Sub() p.Form.mnuCard.PerformClick())
            ' Text that is not a number gets its own message rather than the not-found one.
            Assert.Equal({"Invalid 10-10 number, Try again"}, d.Messages)

            d = New Dialogs With {.Input = "99999"}
            d.Run(Sub() p.Form.mnuCard.PerformClick())
            ' A well-formed number without a row gives only the not-found message and no file
            ' notice.
            Assert.Equal({"No Record Found!"}, d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub MemberCertificateHoldsNameCallAndNumber()
        Using p As New Program()
            Dim d As New Dialogs With {.Input = "1002"}
            d.Run(Sub() p.Form.mnuCert.PerformClick())
            Assert.Equal({"File has ben stored at: " & Program.Path("Member_Cert_1002.pdf")}, d.Messages)
            Assert.Equal("Mary Smith K1ABC 1002", PdfText("Member_Cert_1002.pdf"))
            Assert.Equal("", Hidden("Member_Cert_1002.pdf"))
            Assert.Equal({Program.Path("Member_Cert_1002.pdf")}, Program.Opened())

            d = New Dialogs With {.Input = "99999"}
            d.Run(Sub() p.Form.mnuCert.PerformClick())
            Assert.Equal({"No Record Found!"}, d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub QrzOpensThePageOfTheCallsignShown()
        Using p As New Program()
            p.Search("1002")
            p.Form.mnuQRZ.PerformClick()
            ' The page opened is chosen by the callsign of the member shown, K1ABC for number
            ' 1002.
            Assert.Equal({"http://www.qrz.com/db/K1ABC"}, Program.Opened())
        End Using
    End Sub

    <Fact>
    Public Sub ReadmeOpensThePdfBesideTheProgram()
        ' The folder defaults to the startup path with a trailing separator, so file names are
        ' appended directly.
        Assert.Equal(Application.StartupPath & IO.Path.DirectorySeparatorChar, ApplicationFolder)
        Dim startup As String = ApplicationFolder
        ' Under the test host the program's folder is the host's, so it points at the build output.
        ApplicationFolder = Environment.CurrentDirectory & IO.Path.DirectorySeparatorChar
        Try
            Using p As New Program()
                p.Form.mnuReadme.PerformClick()
                Assert.Equal({ApplicationFolder & "EvveNoer.pdf"}, Program.Opened())
            End Using
        Finally
            ' Restored in Finally so later tests see the default folder even when an assertion
            ' fails.
            ApplicationFolder = startup
        End Try
    End Sub

    <Fact>
    Public Sub N1mmExportLeavesSilentKeysOut()
        Using p As New Program()
            Dim d As New Dialogs()
            d.Run(Sub() p.Form.mnuN1MM.PerformClick())
            ' Each line holds callsign, name, state and number, in number order; the Silent Key
            ' member 1003 is the one row of the five that is left out.
            Assert.Equal({"W1AW,John,CT,1001", "K1ABC,Mary,CT,1002", "KD9NEW,Anna,IL,78001", "VE3ABC,Tom Brown,ON,78002"}, File.ReadAllLines(Program.Path("n1mm_brabeza.csv")))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateDataFileKeepsABackupAndImportsAgain()
        Using p As New Program()
            p.Search("1001")
            p.Form.Memo1.Text = "Still here"
            p.Form.btnNoteUpdate.PerformClick()
            Dim d As New Dialogs()
            d.Run(Sub() p.Form.mnuUpdate.PerformClick())
            ' The update leaves a .bak copy of the database and no unpacked CSV behind.
            Assert.True(File.Exists(Program.Path("tenmaster.db.bak")))
            Assert.False(File.Exists(Program.Path("tenmaster.csv")))
            Assert.Equal("5", dbmaster.ExecuteScalar("select count(*) from tenmaster"))
            p.Search("1001")
            Assert.Equal("W1AW", p.Form.edCallsign.Text)
            ' The note saved before the update is still shown, so notes survive a reimport.
            Assert.Equal("Still here", p.Form.Memo1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateDataFileThatFailsKeepsTheData()
        ' Moving the site's zip aside makes every download of it fail with a 404.
        Dim zip As String = Program.SiteFile("tenmaster.csv.zip")
        Dim failed As String() = {"The remote server returned an error: (404) Not Found.", "The data file was not downloaded"}
        File.Move(zip, zip & ".keep")
        Try
            ' start:=False lets the first start run under a Dialogs that records its messages.
            Using p As New Program(start:=False)
                ' A first start that can't download closes, and the next start downloads again.
                Dim d As New Dialogs()
                p.Start(d)
                Assert.Equal(failed, d.Messages)
                ' Lets the queued close run before the form is checked.
                Application.DoEvents()
                Assert.True(p.Form.IsDisposed)
                Assert.False(File.Exists(Program.Path("tenmaster.db")))
                File.Move(zip & ".keep", zip)
                p.Start()
                File.Move(zip, zip & ".keep")

                d = New Dialogs()
                d.Run(Sub() p.Form.mnuUpdate.PerformClick())
                Assert.Equal(failed, d.Messages)

                ' A line short of fields stops the import.
                Using archive As ZipArchive = ZipFile.Open(zip, ZipArchiveMode.Create), w As New StreamWriter(archive.CreateEntry("tenmaster.csv").Open())
                    ' One record with only two fields, short of what a row needs.
                    w.WriteLine("1004|N0BAD")
                End Using
                d = New Dialogs()
                d.Run(Sub() p.Form.mnuUpdate.PerformClick())
                Assert.Equal(1, d.Messages.Count)
                ' Still five rows and the old callsign, so the bad archive replaced nothing.
                Assert.Equal("5", dbmaster.ExecuteScalar("select count(*) from tenmaster"))
                p.Search("1001")
                Assert.Equal("W1AW", p.Form.edCallsign.Text)
            End Using
        Finally
            ' Runs only when the zip is still moved aside; the archive the test wrote is deleted
            ' before the kept one returns.
            If File.Exists(zip & ".keep") Then
                File.Delete(zip)
                File.Move(zip & ".keep", zip)
            End If
        End Try
    End Sub

    <Fact>
    Public Sub ExitKeepsPlaceSizeAndColourForTheNextStart()
        Using p As New Program()
            ' Exit writes these bounds and the colour to EvveNo.cfg, and the next start reads them
            ' back.
            p.Form.SetBounds(40, 30, 820, 800)
            p.Form.BackColor = Color.LightGreen
            p.Exit()
            ' Contains on the line array needs a whole line equal to "Color=" followed by the ARGB
            ' value as a decimal integer.
            Assert.Contains("Color=" & Color.LightGreen.ToArgb(), File.ReadAllLines(Program.Path("EvveNo.cfg")))
            p.Start()
            Assert.Equal(New Rectangle(40, 30, 820, 800), p.Form.Bounds)
            ' Compared as ARGB because Color equality also compares how the colour was made, so a
            ' colour rebuilt from a number differs from a named one.
            Assert.Equal(Color.LightGreen.ToArgb(), p.Form.BackColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub NewerProgramOnTheSiteIsDownloadedStartedAndTheProgramCloses()
        Dim version As String = Program.SiteFile("DM/tenview.version")
        Dim d As New Dialogs With {.Reply = DialogResult.Yes}
        File.WriteAllText(version, "99.0.0")
        Try
            Using p As New Program(start:=False)
                p.Start(d)
                Assert.Equal({"A new version exists.  Would you like to download and install it?"}, d.Messages)
                ' The installer is downloaded into the user folder with the same content as on the
                ' site.
                Assert.Equal(File.ReadAllText(Program.SiteFile("DM/tenview.msi")), File.ReadAllText(Program.Path("tenview.msi")))
                Assert.Equal({Program.Path("tenview.msi")}, Program.Opened())
                ' The form is hidden once the installer has been started.
                Assert.False(p.Form.Visible)
            End Using
        Finally
            File.WriteAllText(version, "1.0.0" & vbLf)
        End Try
    End Sub

    <Fact>
    Public Sub ProgramCheckOrDownloadThatFailsLeavesTheProgramRunning()
        Dim version As String = Program.SiteFile("DM/tenview.version")
        Dim msi As String = Program.SiteFile("DM/tenview.msi")
        ' With no version file the check itself fails with a 404.
        File.Move(version, version & ".keep")
        Try
            Using p As New Program(start:=False)
                Dim d As New Dialogs()
                p.Start(d)
                Assert.Equal({"The remote server returned an error: (404) Not Found."}, d.Messages)
                Assert.True(p.Form.Visible)
                ' Exit sets the default Form1 to Nothing, so the second Start gets a new form.
                p.Exit()

                File.WriteAllText(version, "99.0.0")
                ' Now the check succeeds and offers the update, but the installer download fails.
                File.Move(msi, msi & ".keep")
                d = New Dialogs With {.Reply = DialogResult.Yes}
                p.Start(d)
                Assert.Equal({"A new version exists.  Would you like to download and install it?", "The remote server returned an error: (404) Not Found."}, d.Messages)
                Assert.Empty(Program.Opened())
                Assert.True(p.Form.Visible)
            End Using
        Finally
            ' The version file the test wrote is replaced by the kept one; the installer is moved
            ' back only if it was moved aside.
            File.Delete(version)
            File.Move(version & ".keep", version)
            If File.Exists(msi & ".keep") Then File.Move(msi & ".keep", msi)
        End Try
    End Sub

End Class
