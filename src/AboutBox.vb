Public Class AboutBox
    Private Sub AboutBox_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Takes the main window's current colour through Form1's default instance.
        Me.BackColor = Form1.BackColor
        Me.Text = "About " & My.Application.Info.ProductName
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelOS.Text = osName
        TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
