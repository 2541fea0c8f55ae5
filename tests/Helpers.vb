<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the dialogs that a program path opens, from a timer that ticks inside their modal
''' loops: a MessageBox is noted and closed (or answered with Reply), an InputBox gets Input and
''' OK, and any other window goes to the handler, which must close it.
''' </summary>
Public Class Dialogs
    Public ReadOnly Messages As New List(Of String)
    Public Input As String
    Public Reply As DialogResult = DialogResult.OK
    Public Handler As Action(Of Form)

    Public Sub Run(action As Action)
        Dim seen As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Not f.Visible OrElse seen.Contains(f) Then Continue For
                    If f.GetType().Name = "MessageBoxForm" Then
                        seen.Add(f)
                        Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                        f.DialogResult = Reply
                    ElseIf f.GetType() Is GetType(Form) Then
                        seen.Add(f)
                        f.Controls.OfType(Of TextBox).First().Text = Input
                        CType(f.AcceptButton, Button).PerformClick()
                    ElseIf Handler IsNot Nothing AndAlso f.Modal AndAlso Not TypeOf f Is frmFileDownalod Then
                        seen.Add(f)
                        Handler(f)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
    End Sub
End Class

''' <summary>
''' The program in the tests' working folder, the output folder that stubs/prepare.sh laid the
''' font and FCC stand-ins in: the user folder's files are removed first, so Form1 starts as on a
''' first run and imports the roster from the download-site stand-in.
''' </summary>
Public Class Program
    Implements IDisposable

    Public Const UserFolder As String = "c:\users\public\documents\EvveNo\"
    Public Form As Form1

    Public Sub New(Optional start As Boolean = True)
        For Each f As String In Directory.GetFiles(".", UserFolder & "*")
            File.Delete(f)
        Next
        File.Delete("opened.log")
        If start Then Me.Start()
    End Sub

    Public Sub Start(Optional dialogs As Dialogs = Nothing)
        Form = Global.EvveNo.My.MyProject.Forms.Form1
        Dim d As Dialogs = If(dialogs, New Dialogs())
        d.Run(Sub() Form.Show())
    End Sub

    Public Sub [Exit]()
        Form.mnuExit.PerformClick()
        Global.EvveNo.My.MyProject.Forms.Form1 = Nothing
    End Sub

    Public Function Search(text As String) As Dialogs
        Dim d As New Dialogs()
        Form.edSearch.Text = text
        d.Run(Sub() Form.btnSearch.PerformClick())
        Return d
    End Function

    ''' <summary>
    ''' Waits for stubs/viewer.sh, the browser and PDF viewer stand-in, to note what it opened.
    ''' </summary>
    Public Shared Function Opened() As String()
        For i As Integer = 1 To 50
            If File.Exists("opened.log") Then Return File.ReadAllLines("opened.log")
            Threading.Thread.Sleep(100)
        Next
        Return {}
    End Function

    Public Shared Function Path(name As String) As String
        Return UserFolder & name
    End Function

    ''' <summary>
    ''' A file of the download-site stand-in, found from the tests' folder up.
    ''' </summary>
    Public Shared Function SiteFile(name As String) As String
        Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until Directory.Exists(IO.Path.Combine(dir.FullName, "stubs", "site", "www"))
            dir = dir.Parent
        Loop
        Return IO.Path.Combine(dir.FullName, "stubs", "site", "www", "download", name)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Form.IsDisposed Then [Exit]()
        Global.EvveNo.My.MyProject.Forms.Form1 = Nothing
        dbmaster.CloseDatabase()
        dbnotes.CloseDatabase()
        dbfcc.CloseDatabase()
    End Sub
End Class
