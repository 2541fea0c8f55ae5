<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTableView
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblState = New System.Windows.Forms.Label()
        Me.cboState = New System.Windows.Forms.ComboBox()
        Me.rbUSCounty = New System.Windows.Forms.RadioButton()
        Me.edSearch = New System.Windows.Forms.TextBox()
        Me.cboCTY = New System.Windows.Forms.ComboBox()
        Me.lblCaption = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.cbSK = New System.Windows.Forms.CheckBox()
        Me.lblRecords = New System.Windows.Forms.Label()
        Me.rbPrefix = New System.Windows.Forms.RadioButton()
        Me.rbCountry = New System.Windows.Forms.RadioButton()
        Me.rbPreviousCall = New System.Windows.Forms.RadioButton()
        Me.rbLastChange = New System.Windows.Forms.RadioButton()
        Me.rbName = New System.Windows.Forms.RadioButton()
        Me.rbCity = New System.Windows.Forms.RadioButton()
        Me.rbZipCode = New System.Windows.Forms.RadioButton()
        Me.dgv = New System.Windows.Forms.DataGridView()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblState)
        Me.GroupBox1.Controls.Add(Me.cboState)
        Me.GroupBox1.Controls.Add(Me.rbUSCounty)
        Me.GroupBox1.Controls.Add(Me.edSearch)
        Me.GroupBox1.Controls.Add(Me.cboCTY)
        Me.GroupBox1.Controls.Add(Me.lblCaption)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Controls.Add(Me.btnRefresh)
        Me.GroupBox1.Controls.Add(Me.btnExport)
        Me.GroupBox1.Controls.Add(Me.btnSearch)
        Me.GroupBox1.Controls.Add(Me.cbSK)
        Me.GroupBox1.Controls.Add(Me.lblRecords)
        Me.GroupBox1.Controls.Add(Me.rbPrefix)
        Me.GroupBox1.Controls.Add(Me.rbCountry)
        Me.GroupBox1.Controls.Add(Me.rbPreviousCall)
        Me.GroupBox1.Controls.Add(Me.rbLastChange)
        Me.GroupBox1.Controls.Add(Me.rbName)
        Me.GroupBox1.Controls.Add(Me.rbCity)
        Me.GroupBox1.Controls.Add(Me.rbZipCode)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Size = New System.Drawing.Size(888, 137)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblState.Location = New System.Drawing.Point(527, 16)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(124, 21)
        Me.lblState.TabIndex = 19
        Me.lblState.Text = "Select US State"
        Me.lblState.Visible = False
        '
        'cboState
        '
        Me.cboState.FormattingEnabled = True
        Me.cboState.Location = New System.Drawing.Point(531, 44)
        Me.cboState.Name = "cboState"
        Me.cboState.Size = New System.Drawing.Size(110, 29)
        Me.cboState.TabIndex = 18
        Me.cboState.Visible = False
        '
        'rbUSCounty
        '
        Me.rbUSCounty.AutoSize = True
        Me.rbUSCounty.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbUSCounty.Location = New System.Drawing.Point(404, 44)
        Me.rbUSCounty.Name = "rbUSCounty"
        Me.rbUSCounty.Size = New System.Drawing.Size(108, 25)
        Me.rbUSCounty.TabIndex = 17
        Me.rbUSCounty.TabStop = True
        Me.rbUSCounty.Text = "US County"
        Me.rbUSCounty.UseVisualStyleBackColor = True
        Me.rbUSCounty.Visible = False
        '
        'edSearch
        '
        Me.edSearch.Location = New System.Drawing.Point(10, 102)
        Me.edSearch.Name = "edSearch"
        Me.edSearch.Size = New System.Drawing.Size(500, 29)
        Me.edSearch.TabIndex = 16
        '
        'cboCTY
        '
        Me.cboCTY.FormattingEnabled = True
        Me.cboCTY.Location = New System.Drawing.Point(10, 102)
        Me.cboCTY.Name = "cboCTY"
        Me.cboCTY.Size = New System.Drawing.Size(497, 29)
        Me.cboCTY.TabIndex = 15
        Me.cboCTY.Visible = False
        '
        'lblCaption
        '
        Me.lblCaption.AutoSize = True
        Me.lblCaption.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaption.Location = New System.Drawing.Point(19, 75)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(18, 21)
        Me.lblCaption.TabIndex = 14
        Me.lblCaption.Text = "  "
        '
        'btnClose
        '
        Me.btnClose.AutoSize = True
        Me.btnClose.Location = New System.Drawing.Point(764, 97)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 31)
        Me.btnClose.TabIndex = 12
        Me.btnClose.Text = "Dismiss"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.AutoSize = True
        Me.btnRefresh.Location = New System.Drawing.Point(683, 97)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 31)
        Me.btnRefresh.TabIndex = 11
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.AutoSize = True
        Me.btnExport.Location = New System.Drawing.Point(602, 97)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(75, 31)
        Me.btnExport.TabIndex = 10
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.AutoSize = True
        Me.btnSearch.Location = New System.Drawing.Point(521, 97)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 31)
        Me.btnSearch.TabIndex = 9
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'cbSK
        '
        Me.cbSK.AutoSize = True
        Me.cbSK.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSK.Location = New System.Drawing.Point(670, 66)
        Me.cbSK.Name = "cbSK"
        Me.cbSK.Size = New System.Drawing.Size(182, 25)
        Me.cbSK.TabIndex = 8
        Me.cbSK.Text = "Excluder Silent Keys"
        Me.cbSK.UseVisualStyleBackColor = True
        '
        'lblRecords
        '
        Me.lblRecords.AutoSize = True
        Me.lblRecords.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecords.Location = New System.Drawing.Point(680, 36)
        Me.lblRecords.Name = "lblRecords"
        Me.lblRecords.Size = New System.Drawing.Size(129, 21)
        Me.lblRecords.TabIndex = 7
        Me.lblRecords.Text = "Total Records: 0"
        '
        'rbPrefix
        '
        Me.rbPrefix.AutoSize = True
        Me.rbPrefix.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPrefix.Location = New System.Drawing.Point(151, 44)
        Me.rbPrefix.Name = "rbPrefix"
        Me.rbPrefix.Size = New System.Drawing.Size(73, 25)
        Me.rbPrefix.TabIndex = 6
        Me.rbPrefix.TabStop = True
        Me.rbPrefix.Text = "Prefix"
        Me.rbPrefix.UseVisualStyleBackColor = True
        '
        'rbCountry
        '
        Me.rbCountry.AutoSize = True
        Me.rbCountry.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCountry.Location = New System.Drawing.Point(404, 12)
        Me.rbCountry.Name = "rbCountry"
        Me.rbCountry.Size = New System.Drawing.Size(90, 25)
        Me.rbCountry.TabIndex = 5
        Me.rbCountry.TabStop = True
        Me.rbCountry.Text = "Country"
        Me.rbCountry.UseVisualStyleBackColor = True
        '
        'rbPreviousCall
        '
        Me.rbPreviousCall.AutoSize = True
        Me.rbPreviousCall.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPreviousCall.Location = New System.Drawing.Point(266, 44)
        Me.rbPreviousCall.Name = "rbPreviousCall"
        Me.rbPreviousCall.Size = New System.Drawing.Size(127, 25)
        Me.rbPreviousCall.TabIndex = 4
        Me.rbPreviousCall.TabStop = True
        Me.rbPreviousCall.Text = "Previous Call"
        Me.rbPreviousCall.UseVisualStyleBackColor = True
        '
        'rbLastChange
        '
        Me.rbLastChange.AutoSize = True
        Me.rbLastChange.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLastChange.Location = New System.Drawing.Point(266, 12)
        Me.rbLastChange.Name = "rbLastChange"
        Me.rbLastChange.Size = New System.Drawing.Size(120, 25)
        Me.rbLastChange.TabIndex = 3
        Me.rbLastChange.TabStop = True
        Me.rbLastChange.Text = "Last Change"
        Me.rbLastChange.UseVisualStyleBackColor = True
        '
        'rbName
        '
        Me.rbName.AutoSize = True
        Me.rbName.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbName.Location = New System.Drawing.Point(150, 12)
        Me.rbName.Name = "rbName"
        Me.rbName.Size = New System.Drawing.Size(74, 25)
        Me.rbName.TabIndex = 2
        Me.rbName.TabStop = True
        Me.rbName.Text = "Name"
        Me.rbName.UseVisualStyleBackColor = True
        '
        'rbCity
        '
        Me.rbCity.AutoSize = True
        Me.rbCity.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCity.Location = New System.Drawing.Point(23, 44)
        Me.rbCity.Name = "rbCity"
        Me.rbCity.Size = New System.Drawing.Size(58, 25)
        Me.rbCity.TabIndex = 1
        Me.rbCity.TabStop = True
        Me.rbCity.Text = "City"
        Me.rbCity.UseVisualStyleBackColor = True
        '
        'rbZipCode
        '
        Me.rbZipCode.AutoSize = True
        Me.rbZipCode.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbZipCode.Location = New System.Drawing.Point(23, 12)
        Me.rbZipCode.Name = "rbZipCode"
        Me.rbZipCode.Size = New System.Drawing.Size(96, 25)
        Me.rbZipCode.TabIndex = 0
        Me.rbZipCode.TabStop = True
        Me.rbZipCode.Text = "Zip Code"
        Me.rbZipCode.UseVisualStyleBackColor = True
        '
        'dgv
        '
        Me.dgv.AllowUserToAddRows = False
        Me.dgv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv.Location = New System.Drawing.Point(0, 137)
        Me.dgv.Name = "dgv"
        Me.dgv.RowHeadersVisible = False
        Me.dgv.Size = New System.Drawing.Size(888, 324)
        Me.dgv.TabIndex = 1
        '
        'frmTableView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(888, 461)
        Me.Controls.Add(Me.dgv)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmTableView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Table Viewer"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbPrefix As System.Windows.Forms.RadioButton
    Friend WithEvents rbCountry As System.Windows.Forms.RadioButton
    Friend WithEvents rbPreviousCall As System.Windows.Forms.RadioButton
    Friend WithEvents rbLastChange As System.Windows.Forms.RadioButton
    Friend WithEvents rbName As System.Windows.Forms.RadioButton
    Friend WithEvents rbCity As System.Windows.Forms.RadioButton
    Friend WithEvents rbZipCode As System.Windows.Forms.RadioButton
    Friend WithEvents cbSK As System.Windows.Forms.CheckBox
    Friend WithEvents lblRecords As System.Windows.Forms.Label
    Friend WithEvents cboCTY As System.Windows.Forms.ComboBox
    Friend WithEvents lblCaption As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
    Friend WithEvents edSearch As System.Windows.Forms.TextBox
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents cboState As System.Windows.Forms.ComboBox
    Friend WithEvents rbUSCounty As System.Windows.Forms.RadioButton
End Class
