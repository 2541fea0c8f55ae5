''' <summary>
''' Drives the main form's menu items to open child windows, works their controls, and checks the
''' results against the program's seeded records. OpenWindow clicks a menu item inside a Dialogs run
''' whose Handler receives the opened form, casts it to the expected type, hands it to the test's
''' callback and then closes it. Callbacks copy what they see into locals, and the assertions on
''' those locals run after the window has closed. The returned Dialogs exposes any messages shown
''' during the run. Each test works on its own Program inside Using.
''' </summary>
Public Class WindowTests

    Private Shared Function OpenWindow(Of T As Form)(p As Program, item As ToolStripMenuItem, use As Action(Of T)) As Dialogs
        Dim d As New Dialogs With {.Handler = Sub(f)
                                                  Try
                                                      use(CType(f, T))
                                                  Finally
                                                      ' Closing in Finally closes the window even when the
                                                      ' callback throws, so a failed assertion does not
                                                      ' leave it open.
                                                      f.Close()
                                                  End Try
                                              End Sub}
        d.Run(Sub() item.PerformClick())
        Return d
    End Function

    <Fact>
    Public Sub TableViewSearchesLeavesSilentKeysOutAndExports()
        Using p As New Program()
            ' A distinctive colour lets the test confirm that the table view takes the main form's
            ' BackColor.
            p.Form.BackColor = Color.LightBlue
            Dim rows As New List(Of Integer)
            Dim countries As New List(Of String)
            Dim exported As String() = Nothing
            Dim shown As New Dialogs()
            OpenWindow(Of frmTableView)(p, p.Form.mnuTable,
                Sub(t)
                    Assert.Equal(Color.LightBlue, t.BackColor)
                    countries.AddRange(t.cboCTY.Items.Cast(Of String))
                    t.rbCity.Checked = True
                    t.edSearch.Text = "Hart"
                    t.btnSearch.PerformClick()
                    rows.Add(t.dgv.Rows.Count)
                    Assert.Equal("Total Records: 2", t.lblRecords.Text)
                    t.rbName.Checked = True
                    t.edSearch.Text = "o"
                    t.btnSearch.PerformClick()
                    rows.Add(t.dgv.Rows.Count)
                    ' Checking cbSK drops the name search for "o" from 3 rows to 2.
                    t.cbSK.Checked = True
                    t.btnSearch.PerformClick()
                    rows.Add(t.dgv.Rows.Count)
                    t.rbLastChange.Checked = True
                    t.edSearch.Text = "2022-01-01 2024-12-31"
                    t.btnSearch.PerformClick()
                    rows.Add(t.dgv.Rows.Count)
                    ' A lone date with no end date triggers the format message instead of a
                    ' search. The separate shown collector captures that message.
                    t.edSearch.Text = "2022-01-01"
                    shown.Run(Sub() t.btnSearch.PerformClick())
                    t.rbCountry.Checked = True
                    t.cboCTY.SelectedItem = "CANADA"
                    t.btnSearch.PerformClick()
                    rows.Add(t.dgv.Rows.Count)
                    Dim d As New Dialogs()
                    ' The export runs inside its own Dialogs, so any dialog it raises is handled
                    ' there and not by the outer run.
                    d.Run(Sub() ExportDGVToCSV("table.csv", t.dgv))
                    exported = File.ReadAllLines("table.csv")
                End Sub)
            ' The country list is a blank entry followed by the single country in the data.
            Assert.Equal({"", "CANADA"}, countries)
            ' Row counts in order: city "Hart" 2, name "o" 3, the same search with cbSK checked 2,
            ' the date range 3, and CANADA 1.
            Assert.Equal({2, 3, 2, 3, 1}, rows)
            Assert.Equal({"Enter a start and end date (YYYY-MM-DD YYYY-MM-DD)"}, shown.Messages)
            ' The header row is followed by the one CANADA row, and the empty Addr2 shows as two
            ' adjacent commas.
            Assert.Equal({"Ten,CallSign,Name,Addr1,Addr2,City,State,Zip,Cntry", "78002,VE3ABC,Tom Brown,1 King St,,Toronto,ON,M5H 2N2,CANADA"}, exported)
        End Using
    End Sub

    <Fact>
    Public Sub ExpireViewListsAndCountsTheMembersOfTheMonth()
        Using p As New Program()
            Dim tens As String() = Nothing
            Dim count As String = ""
            OpenWindow(Of frmExpire)(p, p.Form.mnuMonth,
                Sub(x)
                    ' The day of the month does not matter here; the test expects three members
                    ' for January 2027.
                    x.dtpMonth.Value = New Date(2027, 1, 10)
                    x.btnSearch.PerformClick()
                    tens = x.dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Ten").Value.ToString()).ToArray()
                    count = x.lblRecords.Text
                End Sub)
            Assert.Equal({"1001", "1002", "78002"}, tens)
            Assert.Equal("Total Records: 3", count)
        End Using
    End Sub

    <Fact>
    Public Sub AboutBoxShowsVersionAndWindowsName()
        Using p As New Program()
            Dim texts As String() = Nothing
            OpenWindow(Of AboutBox)(p, p.Form.mnuAbout,
                Sub(a) texts = {a.LabelProductName.Text, a.LabelVersion.Text, a.LabelOS.Text})
            Assert.Equal({"BrabeZa Viewer", "Version 1.0.0.0", "Windows 10, Version 22H2 - Build 19045"}, texts)
        End Using
    End Sub

    <Fact>
    Public Sub FccLookupShowsTheActiveLicenceOrSaysNone()
        Using p As New Program()
            ' Search selects record 1001, and the lookup window uses that record's call sign.
            p.Search("1001")
            Dim shown As String() = Nothing
            OpenWindow(Of frmFccDisplay)(p, p.Form.mnuCallsearch,
                Sub(f) shown = {f.edCallsign.Text, f.edName.Text, f.edLicense.Text, f.edAddress.Text, f.edPreviousCall.Text})
            Assert.Equal({"W1AW", "John A Smith", "Extra", "12 Elm St", "WA1OLD"}, shown)

            p.Search("1003")
            ' Record 1003 has no FCC match. The window still opens with an empty call sign, and
            ' its message is collected in d.
            Dim d As Dialogs = OpenWindow(Of frmFccDisplay)(p, p.Form.mnuCallsearch, Sub(f) Assert.Equal("", f.edCallsign.Text))
            Assert.Equal({"No FCC record found for N2XYZ"}, d.Messages)
        End Using
    End Sub

End Class
