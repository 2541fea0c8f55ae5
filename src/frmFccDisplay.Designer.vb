<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFccDisplay
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.layoutMain = New System.Windows.Forms.TableLayoutPanel()
        Me.layout1 = New System.Windows.Forms.TableLayoutPanel()
        Me.layout2 = New System.Windows.Forms.TableLayoutPanel()
        Me.layout3 = New System.Windows.Forms.TableLayoutPanel()
        Me.layout4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.edCallsign = New System.Windows.Forms.TextBox()
        Me.edPreviousCall = New System.Windows.Forms.TextBox()
        Me.edLicense = New System.Windows.Forms.TextBox()
        Me.edExpireDate = New System.Windows.Forms.TextBox()
        Me.edName = New System.Windows.Forms.TextBox()
        Me.edIssueDate = New System.Windows.Forms.TextBox()
        Me.edAddress = New System.Windows.Forms.TextBox()
        Me.edCity = New System.Windows.Forms.TextBox()
        Me.edState = New System.Windows.Forms.TextBox()
        Me.edCounty = New System.Windows.Forms.TextBox()
        Me.edPostal = New System.Windows.Forms.TextBox()
        Me.layoutMain.SuspendLayout()
        Me.layout1.SuspendLayout()
        Me.layout2.SuspendLayout()
        Me.layout3.SuspendLayout()
        Me.layout4.SuspendLayout()
        Me.SuspendLayout()
        '
        'layoutMain
        '
        Me.layoutMain.AutoSize = True
        Me.layoutMain.ColumnCount = 1
        Me.layoutMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.layoutMain.Controls.Add(Me.layout1, 0, 0)
        Me.layoutMain.Controls.Add(Me.layout2, 0, 1)
        Me.layoutMain.Controls.Add(Me.layout3, 0, 2)
        Me.layoutMain.Controls.Add(Me.layout4, 0, 3)
        Me.layoutMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.layoutMain.Location = New System.Drawing.Point(0, 0)
        Me.layoutMain.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.layoutMain.Name = "layoutMain"
        Me.layoutMain.RowCount = 4
        Me.layoutMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.layoutMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.layoutMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.layoutMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.layoutMain.Size = New System.Drawing.Size(584, 248)
        Me.layoutMain.TabIndex = 0
        '
        'layout1
        '
        Me.layout1.AutoSize = True
        Me.layout1.ColumnCount = 4
        Me.layout1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.layout1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.layout1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.layout1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.layout1.Controls.Add(Me.Label1, 0, 0)
        Me.layout1.Controls.Add(Me.Label2, 1, 0)
        Me.layout1.Controls.Add(Me.Label3, 2, 0)
        Me.layout1.Controls.Add(Me.Label4, 3, 0)
        Me.layout1.Controls.Add(Me.edCallsign, 0, 1)
        Me.layout1.Controls.Add(Me.edPreviousCall, 1, 1)
        Me.layout1.Controls.Add(Me.edLicense, 2, 1)
        Me.layout1.Controls.Add(Me.edExpireDate, 3, 1)
        Me.layout1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layout1.Location = New System.Drawing.Point(3, 3)
        Me.layout1.Name = "layout1"
        Me.layout1.RowCount = 2
        Me.layout1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.layout1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.layout1.Size = New System.Drawing.Size(578, 56)
        Me.layout1.TabIndex = 0
        '
        'layout2
        '
        Me.layout2.AutoSize = True
        Me.layout2.ColumnCount = 4
        Me.layout2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.layout2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.layout2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.layout2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.layout2.Controls.Add(Me.Label5, 0, 0)
        Me.layout2.Controls.Add(Me.Label6, 3, 0)
        Me.layout2.Controls.Add(Me.edName, 0, 1)
        Me.layout2.Controls.Add(Me.edIssueDate, 3, 1)
        Me.layout2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layout2.Location = New System.Drawing.Point(3, 65)
        Me.layout2.Name = "layout2"
        Me.layout2.RowCount = 2
        Me.layout2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.layout2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.layout2.Size = New System.Drawing.Size(578, 56)
        Me.layout2.TabIndex = 1
        '
        'layout3
        '
        Me.layout3.AutoSize = True
        Me.layout3.ColumnCount = 4
        Me.layout3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.layout3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.layout3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.layout3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.layout3.Controls.Add(Me.Label7, 0, 0)
        Me.layout3.Controls.Add(Me.edAddress, 0, 1)
        Me.layout3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layout3.Location = New System.Drawing.Point(3, 127)
        Me.layout3.Name = "layout3"
        Me.layout3.RowCount = 2
        Me.layout3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.layout3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.layout3.Size = New System.Drawing.Size(578, 56)
        Me.layout3.TabIndex = 2
        '
        'layout4
        '
        Me.layout4.AutoSize = True
        Me.layout4.ColumnCount = 4
        Me.layout4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.layout4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.layout4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.layout4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.layout4.Controls.Add(Me.Label8, 0, 0)
        Me.layout4.Controls.Add(Me.Label9, 1, 0)
        Me.layout4.Controls.Add(Me.Label10, 2, 0)
        Me.layout4.Controls.Add(Me.Label11, 3, 0)
        Me.layout4.Controls.Add(Me.edCity, 0, 1)
        Me.layout4.Controls.Add(Me.edState, 1, 1)
        Me.layout4.Controls.Add(Me.edCounty, 2, 1)
        Me.layout4.Controls.Add(Me.edPostal, 3, 1)
        Me.layout4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layout4.Location = New System.Drawing.Point(3, 189)
        Me.layout4.Name = "layout4"
        Me.layout4.RowCount = 2
        Me.layout4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.layout4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.layout4.Size = New System.Drawing.Size(578, 56)
        Me.layout4.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Callsign"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(149, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 21)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Previous Callsign"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(296, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 21)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "License Class"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(438, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 21)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Expiration Date"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 21)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Entity Name"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(435, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 21)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Issue Date"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(133, 21)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Mailing Address"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 21)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "City"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(147, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 21)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "State"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label10.AutoSize = True
        Me.Label10.Enabled = False
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(291, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 21)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "County"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(435, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 21)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Zipcode"
        '
        'edCallsign
        '
        Me.edCallsign.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edCallsign.Location = New System.Drawing.Point(3, 24)
        Me.edCallsign.Name = "edCallsign"
        Me.edCallsign.Size = New System.Drawing.Size(140, 29)
        Me.edCallsign.TabIndex = 4
        '
        'edPreviousCall
        '
        Me.edPreviousCall.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edPreviousCall.Location = New System.Drawing.Point(149, 24)
        Me.edPreviousCall.Name = "edPreviousCall"
        Me.edPreviousCall.Size = New System.Drawing.Size(141, 29)
        Me.edPreviousCall.TabIndex = 5
        '
        'edLicense
        '
        Me.edLicense.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLicense.Location = New System.Drawing.Point(296, 24)
        Me.edLicense.Name = "edLicense"
        Me.edLicense.Size = New System.Drawing.Size(136, 29)
        Me.edLicense.TabIndex = 6
        '
        'edExpireDate
        '
        Me.edExpireDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edExpireDate.Location = New System.Drawing.Point(438, 24)
        Me.edExpireDate.Name = "edExpireDate"
        Me.edExpireDate.Size = New System.Drawing.Size(137, 29)
        Me.edExpireDate.TabIndex = 7
        '
        'edName
        '
        Me.edName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.layout2.SetColumnSpan(Me.edName, 3)
        Me.edName.Location = New System.Drawing.Point(3, 24)
        Me.edName.Name = "edName"
        Me.edName.Size = New System.Drawing.Size(426, 29)
        Me.edName.TabIndex = 2
        '
        'edIssueDate
        '
        Me.edIssueDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edIssueDate.Location = New System.Drawing.Point(435, 24)
        Me.edIssueDate.Name = "edIssueDate"
        Me.edIssueDate.Size = New System.Drawing.Size(140, 29)
        Me.edIssueDate.TabIndex = 3
        '
        'edAddress
        '
        Me.edAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.layout3.SetColumnSpan(Me.edAddress, 4)
        Me.edAddress.Location = New System.Drawing.Point(3, 24)
        Me.edAddress.Name = "edAddress"
        Me.edAddress.Size = New System.Drawing.Size(572, 29)
        Me.edAddress.TabIndex = 1
        '
        'edCity
        '
        Me.edCity.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edCity.Location = New System.Drawing.Point(3, 24)
        Me.edCity.Name = "edCity"
        Me.edCity.Size = New System.Drawing.Size(138, 29)
        Me.edCity.TabIndex = 4
        '
        'edState
        '
        Me.edState.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edState.Location = New System.Drawing.Point(147, 24)
        Me.edState.Name = "edState"
        Me.edState.Size = New System.Drawing.Size(138, 29)
        Me.edState.TabIndex = 5
        '
        'edCounty
        '
        Me.edCounty.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edCounty.Enabled = False
        Me.edCounty.Location = New System.Drawing.Point(291, 24)
        Me.edCounty.Name = "edCounty"
        Me.edCounty.Size = New System.Drawing.Size(138, 29)
        Me.edCounty.TabIndex = 6
        '
        'edPostal
        '
        Me.edPostal.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edPostal.Location = New System.Drawing.Point(435, 24)
        Me.edPostal.Name = "edPostal"
        Me.edPostal.Size = New System.Drawing.Size(140, 29)
        Me.edPostal.TabIndex = 7
        '
        'frmFccDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(584, 309)
        Me.Controls.Add(Me.layoutMain)
        Me.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFccDisplay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Callsearch Display"
        Me.layoutMain.ResumeLayout(False)
        Me.layoutMain.PerformLayout()
        Me.layout1.ResumeLayout(False)
        Me.layout1.PerformLayout()
        Me.layout2.ResumeLayout(False)
        Me.layout2.PerformLayout()
        Me.layout3.ResumeLayout(False)
        Me.layout3.PerformLayout()
        Me.layout4.ResumeLayout(False)
        Me.layout4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents layoutMain As TableLayoutPanel
    Friend WithEvents layout1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents layout2 As TableLayoutPanel
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents layout3 As TableLayoutPanel
    Friend WithEvents Label7 As Label
    Friend WithEvents layout4 As TableLayoutPanel
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents edCallsign As TextBox
    Friend WithEvents edPreviousCall As TextBox
    Friend WithEvents edLicense As TextBox
    Friend WithEvents edExpireDate As TextBox
    Friend WithEvents edName As TextBox
    Friend WithEvents edIssueDate As TextBox
    Friend WithEvents edAddress As TextBox
    Friend WithEvents edCity As TextBox
    Friend WithEvents edState As TextBox
    Friend WithEvents edCounty As TextBox
    Friend WithEvents edPostal As TextBox
End Class
