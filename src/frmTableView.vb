''' <summary>
''' Lets the user search the database in one of several modes chosen with radio buttons, and shows
''' the matching rows in a grid with a record count. Each mode's click handler sets the prompt and
''' shows either the free-text box or the country drop-down. DoSearch then reads whichever mode is
''' checked, fills that mode's shared SQL template with the user's input, runs it through dbmaster
''' and binds the result to the grid. The country drop-down is filled from the distinct countries in
''' tenmaster when the form loads and on refresh, and the grid's current contents can be exported to
''' CSV.
''' </summary>
Public Class frmTableView


    ''' <summary>
    ''' Each mode handler follows this pattern: it sets the prompt, shows the text box, hides the
    ''' state controls and clears earlier search text so it is not carried into a different kind of
    ''' query.
    ''' </summary>
    Private Sub rbZipCode_Click(sender As Object, e As EventArgs) Handles rbZipCode.Click
        lblCaption.Text = "Enter a zipcode or part of a zipcode"
        cboCTY.Visible = False
        edSearch.Visible = True
        lblState.Visible = False
        cboState.Visible = False
        edSearch.Text = ""
    End Sub

    Private Sub rbCity_Click(sender As Object, e As EventArgs) Handles rbCity.Click
        lblCaption.Text = "Enter a City name or part of a city name"
        cboCTY.Visible = False
        edSearch.Visible = True
        lblState.Visible = False
        cboState.Visible = False
        edSearch.Text = ""
    End Sub

    Private Sub rbName_Click(sender As Object, e As EventArgs) Handles rbName.Click
        lblCaption.Text = "Enter a persons name or part of a persons name"
        cboCTY.Visible = False
        edSearch.Visible = True
        lblState.Visible = False
        cboState.Visible = False
        edSearch.Text = ""
    End Sub

    Private Sub rbLastChange_Click(sender As Object, e As EventArgs) Handles rbLastChange.Click
        lblCaption.Text = "Enter a start and end date (YYYY-MM-DD YYYY-MM-DD)"
        cboCTY.Visible = False
        edSearch.Visible = True
        lblState.Visible = False
        cboState.Visible = False
        edSearch.Text = ""
    End Sub

    Private Sub rbPreviousCall_Click(sender As Object, e As EventArgs) Handles rbPreviousCall.Click
        lblCaption.Text = "Enter a complete call sign"
        cboCTY.Visible = False
        edSearch.Visible = True
        lblState.Visible = False
        cboState.Visible = False
        edSearch.Text = ""
    End Sub

    ''' <summary>
    ''' Country mode swaps the text box for the country drop-down, which DoSearch reads instead of
    ''' edSearch.
    ''' </summary>
    Private Sub rbCountry_Click(sender As Object, e As EventArgs) Handles rbCountry.Click
        lblCaption.Text = "'Select a country from the Drop Down"
        cboCTY.Visible = True
        edSearch.Visible = False
        lblState.Visible = False
        cboState.Visible = False
        edSearch.Text = ""
    End Sub

    Private Sub frmTableView_Load(sender As Object, e As EventArgs) Handles Me.Load
        FillCountry()
        Me.BackColor = Form1.BackColor
    End Sub
    ''' <summary>
    ''' Rebuilds the drop-down from the distinct countries in tenmaster; clearing first keeps a
    ''' refresh from adding duplicate entries.
    ''' </summary>
    Private Sub FillCountry()
        Dim qry As String = "select distinct(cntry) from tenmaster order by cntry"
        Dim dt As DataTable = dbmaster.ExecuteQuery(qry)

        cboCTY.Items.Clear()
        For Each dr As DataRow In dt.Rows
            cboCTY.Items.Add(dr("cntry").ToString)
        Next
    End Sub
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        DoSearch()
    End Sub
    Private Sub DoSearch()
        Dim qry As String = ""
        ' Doubling single quotes keeps an apostrophe in the search text inside the quoted SQL
        ' literal that replaces the *** marker.
        Dim srchstr As String = edSearch.Text.Replace("'", "''")
        Dim parms As String()
        If rbZipCode.Checked = True Then
            ' In every mode except last change, a checked cbSK selects the NoSK variant of that
            ' mode's query.
            If cbSK.Checked = True Then
                ' Zip, city, prefix and country patterns end with % for a starts-with match, name
                ' puts % on both sides for a contains match, and previous call uses the exact
                ' text.
                qry = zipSQLNoSK.Replace("***", "'" & srchstr & "%'")
            Else
                qry = zipSQL.Replace("***", "'" & srchstr & "%'")

            End If
        ElseIf rbPreviousCall.Checked Then
            If cbSK.Checked = True Then
                qry = PrevCallSQLNoSK.Replace("***", "'" & srchstr & "'")
            Else
                qry = PrevCallSQL.Replace("***", "'" & srchstr & "'")
            End If
        ElseIf rbCity.Checked Then
            If cbSK.Checked = True Then
                qry = citySQLNoSK.Replace("***", "'" & srchstr & "%'")
            Else
                qry = citySQL.Replace("***", "'" & srchstr & "%'")
            End If

        ElseIf rbName.Checked Then
            If cbSK.Checked = True Then
                qry = nameSQLNoSK.Replace("***", "'%" & srchstr & "%'")
            Else
                qry = nameSQL.Replace("***", "'%" & srchstr & "%'")
            End If

        ElseIf rbLastChange.Checked Then
            ' The text is split on single spaces, and the first two parts replace *** and &&&.
            ' Extra parts are ignored, and consecutive spaces produce empty parts. With fewer than
            ' two parts the prompt is shown and no query runs.
            parms = srchstr.Split(" "c)
            If parms.Length < 2 Then
                MessageBox.Show(Me, "Enter a start and end date (YYYY-MM-DD YYYY-MM-DD)")
                Exit Sub
            End If
            qry = LastChgSQL.Replace("***", "'" & parms(0) & "'").Replace("&&&", "'" & parms(1) & "'")
        ElseIf rbPrefix.Checked Then
            If cbSK.Checked = True Then
                qry = PrefixSQLNoSK.Replace("***", "'" & srchstr & "%'")
            Else
                qry = PrefixSQL.Replace("***", "'" & srchstr & "%'")
            End If

        ElseIf rbCountry.Checked Then
            If cbSK.Checked = True Then
                qry = CntrySQLNoSk.Replace("***", "'" & Replace(CStr(cboCTY.SelectedItem), "'", "''") & "%'")
            Else
                qry = CntrySQL.Replace("***", "'" & Replace(CStr(cboCTY.SelectedItem), "'", "''") & "%'")
            End If

        Else

            ' When no mode is checked, the grid and record count keep their previous contents.
            Exit Sub
        End If

        Dim dt As DataTable = dbmaster.ExecuteQuery(qry)
        ' The grid shows the table from the most recent search, and the export button writes out
        ' whatever the grid currently holds.
        dgv.DataSource = dt
        lblRecords.Text = "Total Records: " & dt.Rows.Count.ToString

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Reloads the country list so that it picks up countries added to tenmaster since the form
        ' loaded.
        FillCountry()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ExportCSV(dgv)
    End Sub

    Private Sub rbPrefix_Click(sender As Object, e As EventArgs) Handles rbPrefix.Click
        lblCaption.Text = "Enter a Prefix"
        cboCTY.Visible = False
        edSearch.Visible = True
        lblState.Visible = False
        cboState.Visible = False
        edSearch.Text = ""
    End Sub


End Class
