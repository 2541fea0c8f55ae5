' Downloads one URL to a local file inside a progress dialog using WebClient. The constructor
' takes the URL and target path and shows both. Load then sets process-wide TLS 1.2 and
' certificate-check settings, and Shown starts the asynchronous download. Progress events update
' the byte labels and progress bar, and the completion event sets DialogResult, which closes a
' modal dialog.
Imports System.Net
Imports System.ComponentModel
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates

Public Class frmFileDownalod
    Dim req_url, req_filename As String
    Dim WithEvents Client As WebClient
    Public finished As Boolean = False
    Dim mtotalbytes As Long = 0
    Dim mbytesrcvd As Integer = 0
    Public Property TotalBytesRcvd() As Long
        Get
            Return mtotalbytes
        End Get
        Set(value As Long)
            mtotalbytes = value
            ' Application.DoEvents lets the label repaint between progress events; BytesRcvd's
            ' setter does the same.
            TotalBytes.Text = value.ToString + " Bytes"
            Application.DoEvents()
        End Set
    End Property
    Sub New(_url As String, filename As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        req_filename = filename
        req_url = _url
        lblReqFile.Text = _url
        lblLocalFile.Text = filename

    End Sub
    Public Property BytesRcvd() As Integer
        Get
            Return mbytesrcvd
        End Get
        Set(value As Integer)
            mbytesrcvd = value
            Transfered.Text = value.ToString + " Bytes"
            Application.DoEvents()
        End Set
    End Property

    Private Sub frmFileDownalod_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Form1.BackColor
        ' ServicePointManager settings are process-wide, so they also apply to every later HTTPS
        ' request in the application.
        ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateCertificate
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
    End Sub


    ''' <summary>
    ''' Accepts the certificate only when no SSL policy error is reported; for example, a host-name
    ''' mismatch makes the download complete with an error.
    ''' </summary>
    Private Function ValidateCertificate(ByVal sender As Object, ByVal certificate As X509Certificate, ByVal chain As X509Chain, ByVal sslPolicyErrors As SslPolicyErrors) As Boolean
        Return sslPolicyErrors = SslPolicyErrors.None
    End Function

    Private Sub Client_DownloadProgressChanged(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs) Handles Client.DownloadProgressChanged
        ' WebClient reports -1 here when the server sends no content length.
        Me.TotalBytesRcvd = e.TotalBytesToReceive
        ' BytesRcvd is an Integer, so CInt needs the received count to stay within Integer range.
        Me.BytesRcvd = CInt(e.BytesReceived)
        ProgressBar1.Value = e.ProgressPercentage
    End Sub

    Private Sub Client_DownloadFileCompleted(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs) Handles Client.DownloadFileCompleted
        ' A failed download shows its error and closes the dialog with Abort, so the caller uses
        ' no missing or partial file.
        If e.Error IsNot Nothing Then
            MessageBox.Show(Me, e.Error.Message)
            DialogResult = DialogResult.Abort
            Return
        End If
        ' finished stays True after the dialog closes, so the caller can check for success.
        finished = True
        DialogResult = DialogResult.OK
    End Sub

    Private Sub frmFileDownalod_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        finished = False
        Client = New WebClient()
        ' The cache policy and no-cache header together make each download come from the server.
        Client.CachePolicy = New System.Net.Cache.RequestCachePolicy(System.Net.Cache.RequestCacheLevel.NoCacheNoStore)
        Client.Headers.Add("Cache-Control", "no-cache")
        ' The Uri is built outside the Try, so a malformed URL throws from this handler.
        Dim Uri As New System.Uri(req_url)
        Try
            ' Only errors raised while starting the download are caught here; transfer failures
            ' arrive in DownloadFileCompleted.
            Client.DownloadFileAsync(Uri, req_filename)
        Catch Ex As System.Exception
            MessageBox.Show(Me, Ex.Message)
        End Try
    End Sub
End Class
