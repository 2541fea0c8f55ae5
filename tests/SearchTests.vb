''' <summary>
''' Searches the roster that Form1 imports on a first start and checks what the form shows: by
''' number, by name after "!", and by email or callsign with % as a wildcard, plus the Silent Key
''' display and notes stored per member. Each test starts its own Program, so notes and settings
''' begin empty.
''' </summary>
Public Class SearchTests

    <Fact>
    Public Sub FirstStartImportsTheRosterFromTheSite()
        Using p As New Program()
            ' The revision date is today's UTC date, set by the import on this start.
            Assert.StartsWith("Data Revision: " & DateTime.UtcNow.ToString("yyyy-MM-dd"), p.Form.tsRevision.Text)
            ' The latest issued is the member with the largest number in the roster.
            Assert.Equal("Latest issued to: Tom Brown VE3ABC,78002", p.Form.tsLastIssued.Text)
            Assert.True(p.Form.mnuCallsearch.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub NumberShowsEveryFieldOfOneMember()
        Using p As New Program()
            p.Search("1003")
            Dim f As Form1 = p.Form
            Assert.Equal("N2XYZ", f.edCallsign.Text)
            Assert.Equal("Robert Jones", f.edName.Text)
            Assert.Equal("Primary", f.edMemberType.Text)
            ' A Silent Key status brings the SK label, a red status box and the SK date.
            Assert.Equal("Silent Key", f.edMemberStatus.Text)
            Assert.True(f.lbSK.Visible)
            Assert.Equal(Color.Red, f.edMemberStatus.BackColor)
            Assert.Equal("Mail", f.edMailStatus.Text)
            Assert.Equal("01-10-2024", f.edSKdate.Text)
            p.Search("1001")
            ' The label is hidden again for a living member, so each search resets it.
            Assert.False(f.lbSK.Visible)
            Assert.Equal("WA1OLD", f.edPreviousCall.Text.Trim())
            ' By default the family field lists member numbers.
            Assert.Equal("1002", f.edFamily.Text.Trim())
            Assert.Equal("Charter member", f.edComments.Text)
            Assert.Equal("United States", f.edCountry.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NameEmailAndCallsignSearchesFillTheListOrShowOne()
        Using p As New Program()
            Dim f As Form1 = p.Form
            p.Search("!Smith")
            Assert.True(f.cbxSearchResult.Visible)
            ' Each list item is number, callsign and name, joined by commas.
            Assert.Equal({"1001,W1AW,John Smith", "1002,K1ABC,Mary Smith"}, f.cbxSearchResult.Items.Cast(Of String).ToArray())
            Dim d As New Dialogs()
            ' Choosing an item loads that member; it is set inside Dialogs in case a box opens.
            d.Run(Sub() f.cbxSearchResult.SelectedIndex = 1)
            Assert.Equal("K1ABC", f.edCallsign.Text)

            ' An exact email with one hit fills the form directly.
            p.Search("bob@example.org")
            Assert.Equal("1003", f.edBrabeZa.Text)
            p.Search("%@example.com")
            Assert.Equal(2, f.cbxSearchResult.Items.Count)
            ' A single hit from a wildcard shows the member and hides the result list.
            p.Search("KD9%")
            Assert.Equal("Anna Lee", f.edName.Text)
            Assert.False(f.cbxSearchResult.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SearchWithoutHitSaysNoRecordFound()
        Using p As New Program()
            ' A callsign, a number and a name search each give one not-found message.
            Assert.Equal({"No Record Found!"}, p.Search("ZZ9ZZZ").Messages)
            Assert.Equal({"No Record Found!"}, p.Search("4242").Messages)
            Assert.Equal({"No Record Found!"}, p.Search("!Nobody").Messages)
        End Using
    End Sub

    <Fact>
    Public Sub FamilyAsCallsignsIsKeptAfterARestart()
        Using p As New Program()
            p.Search("1001")
            ' Switches the family field to callsigns.
            p.Form.mnuFamily.PerformClick()
            Assert.Equal("K1ABC", p.Form.edFamily.Text.Trim())
            Assert.True(p.Form.mnuFamily.Checked)
            p.Exit()
            p.Start()
            ' The choice is saved on Exit and read again on the next start.
            Assert.True(p.Form.mnuFamily.Checked)
            p.Search("1001")
            Assert.Equal("K1ABC", p.Form.edFamily.Text.Trim())
            p.Form.mnuFamily.PerformClick()
            ' A second click returns to numbers.
            Assert.Equal("1002", p.Form.edFamily.Text.Trim())
        End Using
    End Sub

    <Fact>
    Public Sub NoteIsSavedUpdatedAndShownAgain()
        Using p As New Program()
            p.Search("1001")
            p.Form.Memo1.Text = "Met at Field Day"
            p.Form.btnNoteUpdate.PerformClick()
            p.Search("1002")
            ' Another member without a note shows an empty memo.
            Assert.Equal("", p.Form.Memo1.Text)
            p.Search("1001")
            Assert.Equal("Met at Field Day", p.Form.Memo1.Text)
            p.Form.Memo1.Text = "Owes a QSL card"
            ' Saving again for the same member replaces the note rather than adding one.
            p.Form.btnNoteUpdate.PerformClick()
            p.Search("1001")
            Assert.Equal("Owes a QSL card", p.Form.Memo1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesOnlyTheNoteOfTheMemberShown()
        Using p As New Program()
            p.Search("1002")
            p.Form.Memo1.Text = "Keep me"
            p.Form.btnNoteUpdate.PerformClick()
            p.Search("1001")
            p.Form.Memo1.Text = "Delete me"
            p.Form.btnNoteUpdate.PerformClick()
            ' Deleting clears the memo and removes only the note of the member shown.
            p.Form.btnNoteDelete.PerformClick()
            Assert.Equal("", p.Form.Memo1.Text)
            p.Search("1001")
            Assert.Equal("", p.Form.Memo1.Text)
            p.Search("1002")
            Assert.Equal("Keep me", p.Form.Memo1.Text)
        End Using
    End Sub

End Class
