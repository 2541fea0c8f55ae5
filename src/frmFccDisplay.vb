''' <summary>
''' Looks up a callsign with Execute and fills the form's text boxes from the first row returned, or
''' shows a message when nothing matches.
''' </summary>
Public Class frmFccDisplay
    Private Sub frmFccDisplay_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Takes Form1's background colour so this window matches it.
        Me.BackColor = Form1.BackColor
    End Sub

    Public Sub Execute(callsign As String)
        ' Doubling each single quote keeps a callsign containing an apostrophe inside the quoted
        ' literal that the trailing quote closes.
        Dim mstr = sql_template & Replace(callsign, "'", "''") & "'"
        Dim dt As DataTable = dbfcc.ExecuteQuery(mstr)
        If dt.Rows.Count = 0 Then
            MessageBox.Show("No FCC record found for " & callsign)
        Else
            ' Only the first matching row is shown, and any further rows are ignored.
            Dim dr As DataRow = dt.Rows(0)
            edCallsign.Text = dr.Item("call_sign").ToString
            edPreviousCall.Text = dr.Item("previous_callsign").ToString
            edLicense.Text = Module1.ConvertClass(dr.Item("operator_class").ToString)
            edExpireDate.Text = dr.Item("expired_date").ToString
            edIssueDate.Text = dr.Item("grant_date").ToString
            ' A row with an empty last_name shows entity_name instead of the joined personal name.
            If dr.Item("last_name").ToString = "" Then
                edName.Text = dr.Item("entity_name").ToString
            Else
                edName.Text = dr.Item("first_name").ToString & " " & dr.Item("mi").ToString & " " & dr.Item("last_name").ToString
            End If

            ' With no street address, "PO Box " plus po_box is shown, which leaves just "PO Box "
            ' if po_box is empty too.
            If dr.Item("street_address").ToString = "" Then
                edAddress.Text = "PO Box " & dr.Item("po_box").ToString
            Else
                edAddress.Text = dr.Item("street_address").ToString
            End If
            edCity.Text = dr.Item("city").ToString
            edState.Text = dr.Item("state").ToString
            edPostal.Text = dr.Item("zip_code").ToString

        End If
    End Sub
End Class
