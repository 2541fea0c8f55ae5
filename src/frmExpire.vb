Public Class frmExpire
    Private Sub frmExpire_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.BackColor = Form1.BackColor
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        DoSearch()
    End Sub

    ''' <summary>
    ''' Expr_Date is text in MM/DD/YYYY form, at times with a time after a space, so the month is
    ''' its first two characters and the year the four from the seventh.
    ''' </summary>
    Private Sub DoSearch()
        Dim qry As String = "select Ten,CallSign,Name,Addr1,Addr2,City,State,zip,Cntry,Expr_Date from tenmaster where substr(Expr_Date, 1, 2) = ? and substr(Expr_Date, 7, 4) = ? order by ten"
        Dim dt As DataTable = dbmaster.ExecuteQuery(qry, dtpMonth.Value.ToString("MM"), dtpMonth.Value.ToString("yyyy"))
        dgv.DataSource = dt
        lblRecords.Text = "Total Records: " & dt.Rows.Count.ToString
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ExportCSV(dgv)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
