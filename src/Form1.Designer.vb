<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNotes = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuN1MM = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTable = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFamily = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCard = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCert = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuQRZ = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCallsearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReadme = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tsDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsRevision = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsLastIssued = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.gbInput = New System.Windows.Forms.GroupBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.cbxSearchResult = New System.Windows.Forms.ComboBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.edSearch = New System.Windows.Forms.TextBox()
        Me.lblMultiResult = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbOutput = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.edCert = New System.Windows.Forms.TextBox()
        Me.edLastChange = New System.Windows.Forms.TextBox()
        Me.edEmail = New System.Windows.Forms.TextBox()
        Me.edCountry = New System.Windows.Forms.TextBox()
        Me.edComments = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.edSKdate = New System.Windows.Forms.TextBox()
        Me.edLifeDate = New System.Windows.Forms.TextBox()
        Me.edNewDate = New System.Windows.Forms.TextBox()
        Me.edMailStatus = New System.Windows.Forms.TextBox()
        Me.edMemberStatus = New System.Windows.Forms.TextBox()
        Me.edMemberType = New System.Windows.Forms.TextBox()
        Me.edFamily = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.edPreviousCall = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.edPostal = New System.Windows.Forms.TextBox()
        Me.edState = New System.Windows.Forms.TextBox()
        Me.edCity = New System.Windows.Forms.TextBox()
        Me.edAddress2 = New System.Windows.Forms.TextBox()
        Me.edAddress1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbSK = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.edExpireDate = New System.Windows.Forms.TextBox()
        Me.edName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.edCallsign = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.edBrabeZa = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnNoteDelete = New System.Windows.Forms.Button()
        Me.btnNoteUpdate = New System.Windows.Forms.Button()
        Me.Memo1 = New System.Windows.Forms.TextBox()
        Me.LayoutUserNotes = New System.Windows.Forms.TableLayoutPanel()
        Me.LayoutDisplay = New System.Windows.Forms.TableLayoutPanel()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.gbInput.SuspendLayout()
        Me.gbOutput.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.LayoutUserNotes.SuspendLayout()
        Me.LayoutDisplay.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuOptions, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(9, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUpdate, Me.mnuNotes, Me.mnuN1MM, Me.ToolStripMenuItem1, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 19)
        Me.mnuFile.Text = "File"
        '
        'mnuUpdate
        '
        Me.mnuUpdate.Image = My.Resources.Resources.edit_redo
        Me.mnuUpdate.Name = "mnuUpdate"
        Me.mnuUpdate.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.mnuUpdate.Size = New System.Drawing.Size(223, 22)
        Me.mnuUpdate.Text = "Update Data File"
        '
        'mnuNotes
        '
        Me.mnuNotes.Enabled = False
        Me.mnuNotes.Image = My.Resources.Resources.edit_undo
        Me.mnuNotes.Name = "mnuNotes"
        Me.mnuNotes.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNotes.Size = New System.Drawing.Size(223, 22)
        Me.mnuNotes.Text = "Export Notes"
        '
        'mnuN1MM
        '
        Me.mnuN1MM.Image = My.Resources.Resources.finish
        Me.mnuN1MM.Name = "mnuN1MM"
        Me.mnuN1MM.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuN1MM.Size = New System.Drawing.Size(223, 22)
        Me.mnuN1MM.Text = "Export N1MM"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(220, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Image = My.Resources.Resources.application_exit
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.mnuExit.Size = New System.Drawing.Size(223, 22)
        Me.mnuExit.Text = "Exit"
        '
        'mnuOptions
        '
        Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTable, Me.mnuMonth, Me.mnuColor, Me.mnuFamily, Me.mnuCard, Me.mnuCert, Me.ToolStripMenuItem3, Me.mnuQRZ, Me.mnuCallsearch})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(61, 19)
        Me.mnuOptions.Text = "Options"
        '
        'mnuTable
        '
        Me.mnuTable.Image = My.Resources.Resources.gnome_applications
        Me.mnuTable.Name = "mnuTable"
        Me.mnuTable.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.mnuTable.Size = New System.Drawing.Size(250, 22)
        Me.mnuTable.Text = "View by Table"
        '
        'mnuMonth
        '
        Me.mnuMonth.Image = My.Resources.Resources.appointment_soon
        Me.mnuMonth.Name = "mnuMonth"
        Me.mnuMonth.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.mnuMonth.Size = New System.Drawing.Size(250, 22)
        Me.mnuMonth.Text = "View by Expire Month"
        '
        'mnuColor
        '
        Me.mnuColor.Image = My.Resources.Resources.gnome_graphics
        Me.mnuColor.Name = "mnuColor"
        Me.mnuColor.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.mnuColor.Size = New System.Drawing.Size(250, 22)
        Me.mnuColor.Text = "Set Background Color"
        '
        'mnuFamily
        '
        Me.mnuFamily.Image = My.Resources.Resources.gtk_home
        Me.mnuFamily.Name = "mnuFamily"
        Me.mnuFamily.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuFamily.Size = New System.Drawing.Size(250, 22)
        Me.mnuFamily.Text = "Toggle Family Members"
        '
        'mnuCard
        '
        Me.mnuCard.Image = My.Resources.Resources.semi_starred
        Me.mnuCard.Name = "mnuCard"
        Me.mnuCard.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.mnuCard.Size = New System.Drawing.Size(250, 22)
        Me.mnuCard.Text = "Print Member Card"
        '
        'mnuCert
        '
        Me.mnuCert.Image = My.Resources.Resources.semi_starred_rtl
        Me.mnuCert.Name = "mnuCert"
        Me.mnuCert.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys)
        Me.mnuCert.Size = New System.Drawing.Size(250, 22)
        Me.mnuCert.Text = "Print Memebr Certificate"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(247, 6)
        '
        'mnuQRZ
        '
        Me.mnuQRZ.Name = "mnuQRZ"
        Me.mnuQRZ.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuQRZ.Size = New System.Drawing.Size(250, 22)
        Me.mnuQRZ.Text = "Lookup QRZ"
        '
        'mnuCallsearch
        '
        Me.mnuCallsearch.Name = "mnuCallsearch"
        Me.mnuCallsearch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.mnuCallsearch.Size = New System.Drawing.Size(250, 22)
        Me.mnuCallsearch.Text = "Lookup Callsearch"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReadme, Me.ToolStripMenuItem2, Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 19)
        Me.mnuHelp.Text = "Help"
        '
        'mnuReadme
        '
        Me.mnuReadme.Image = My.Resources.Resources.help
        Me.mnuReadme.Name = "mnuReadme"
        Me.mnuReadme.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuReadme.Size = New System.Drawing.Size(158, 22)
        Me.mnuReadme.Text = "Readme"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(155, 6)
        '
        'mnuAbout
        '
        Me.mnuAbout.Image = My.Resources.Resources.help_about
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuAbout.Size = New System.Drawing.Size(158, 22)
        Me.mnuAbout.Text = "About"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsDate, Me.tsTime, Me.tsRevision, Me.tsLastIssued})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 720)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(2, 0, 21, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 26)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsDate
        '
        Me.tsDate.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsDate.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.tsDate.Name = "tsDate"
        Me.tsDate.Size = New System.Drawing.Size(137, 21)
        Me.tsDate.Text = "ToolStripStatusLabel1"
        '
        'tsTime
        '
        Me.tsTime.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsTime.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.tsTime.Name = "tsTime"
        Me.tsTime.Size = New System.Drawing.Size(137, 21)
        Me.tsTime.Text = "ToolStripStatusLabel2"
        '
        'tsRevision
        '
        Me.tsRevision.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsRevision.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.tsRevision.Name = "tsRevision"
        Me.tsRevision.Size = New System.Drawing.Size(216, 21)
        Me.tsRevision.Text = "Data Revision: 2025-05-16 14:54:26"
        '
        'tsLastIssued
        '
        Me.tsLastIssued.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsLastIssued.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.tsLastIssued.Name = "tsLastIssued"
        Me.tsLastIssued.Size = New System.Drawing.Size(271, 21)
        Me.tsLastIssued.Spring = True
        Me.tsLastIssued.Text = "ToolStripStatusLabel4"
        Me.tsLastIssued.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'gbInput
        '
        Me.gbInput.Controls.Add(Me.ProgressBar1)
        Me.gbInput.Controls.Add(Me.cbxSearchResult)
        Me.gbInput.Controls.Add(Me.btnSearch)
        Me.gbInput.Controls.Add(Me.edSearch)
        Me.gbInput.Controls.Add(Me.lblMultiResult)
        Me.gbInput.Controls.Add(Me.Label1)
        Me.gbInput.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbInput.Location = New System.Drawing.Point(0, 25)
        Me.gbInput.Name = "gbInput"
        Me.gbInput.Size = New System.Drawing.Size(784, 108)
        Me.gbInput.TabIndex = 2
        Me.gbInput.TabStop = False
        Me.gbInput.Text = "Input Selections"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(14, 85)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(760, 17)
        Me.ProgressBar1.TabIndex = 5
        Me.ProgressBar1.Visible = False
        '
        'cbxSearchResult
        '
        Me.cbxSearchResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxSearchResult.FormattingEnabled = True
        Me.cbxSearchResult.Location = New System.Drawing.Point(442, 50)
        Me.cbxSearchResult.Name = "cbxSearchResult"
        Me.cbxSearchResult.Size = New System.Drawing.Size(332, 29)
        Me.cbxSearchResult.TabIndex = 4
        Me.cbxSearchResult.Visible = False
        '
        'btnSearch
        '
        Me.btnSearch.AutoSize = True
        Me.btnSearch.Location = New System.Drawing.Point(364, 50)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 31)
        Me.btnSearch.TabIndex = 3
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'edSearch
        '
        Me.edSearch.Location = New System.Drawing.Point(14, 50)
        Me.edSearch.Name = "edSearch"
        Me.edSearch.Size = New System.Drawing.Size(344, 29)
        Me.edSearch.TabIndex = 2
        '
        'lblMultiResult
        '
        Me.lblMultiResult.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMultiResult.AutoSize = True
        Me.lblMultiResult.Location = New System.Drawing.Point(588, 26)
        Me.lblMultiResult.Name = "lblMultiResult"
        Me.lblMultiResult.Size = New System.Drawing.Size(186, 21)
        Me.lblMultiResult.TabIndex = 1
        Me.lblMultiResult.Text = "Multiple Results Detected"
        Me.lblMultiResult.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(442, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter a 10-10 #, Callsign, Email address or Last Name (!Smith)."
        '
        'gbOutput
        '
        Me.gbOutput.AutoSize = True
        Me.gbOutput.Controls.Add(Me.LayoutDisplay)
        Me.gbOutput.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbOutput.Location = New System.Drawing.Point(0, 133)
        Me.gbOutput.Name = "gbOutput"
        Me.gbOutput.Size = New System.Drawing.Size(784, 473)
        Me.gbOutput.TabIndex = 3
        Me.gbOutput.TabStop = False
        Me.gbOutput.Text = "Output Display"
        '
        'Label23
        '
        Me.Label23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label23, 2)
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(651, 112)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(124, 21)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Cert Date"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label22, 2)
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(525, 112)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 21)
        Me.Label22.TabIndex = 43
        Me.Label22.Text = "Last Change"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label21, 2)
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(273, 112)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 21)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "Email Address"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 112)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 21)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "Country"
        '
        'edCert
        '
        Me.LayoutDisplay.SetColumnSpan(Me.edCert, 2)
        Me.edCert.Location = New System.Drawing.Point(651, 136)
        Me.edCert.Name = "edCert"
        Me.edCert.Size = New System.Drawing.Size(124, 29)
        Me.edCert.TabIndex = 40
        '
        'edLastChange
        '
        Me.edLastChange.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutDisplay.SetColumnSpan(Me.edLastChange, 2)
        Me.edLastChange.Location = New System.Drawing.Point(525, 136)
        Me.edLastChange.Name = "edLastChange"
        Me.edLastChange.Size = New System.Drawing.Size(120, 29)
        Me.edLastChange.TabIndex = 39
        '
        'edEmail
        '
        Me.edEmail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutDisplay.SetColumnSpan(Me.edEmail, 4)
        Me.edEmail.Location = New System.Drawing.Point(273, 136)
        Me.edEmail.Name = "edEmail"
        Me.edEmail.Size = New System.Drawing.Size(246, 29)
        Me.edEmail.TabIndex = 38
        '
        'edCountry
        '
        Me.edCountry.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutDisplay.SetColumnSpan(Me.edCountry, 4)
        Me.edCountry.Location = New System.Drawing.Point(3, 136)
        Me.edCountry.Name = "edCountry"
        Me.edCountry.Size = New System.Drawing.Size(264, 29)
        Me.edCountry.TabIndex = 37
        '
        'edComments
        '
        Me.edComments.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutDisplay.SetColumnSpan(Me.edComments, 12)
        Me.edComments.Location = New System.Drawing.Point(3, 381)
        Me.edComments.Multiline = True
        Me.edComments.Name = "edComments"
        Me.edComments.Size = New System.Drawing.Size(772, 61)
        Me.edComments.TabIndex = 36
        '
        'Label19
        '
        Me.Label19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label19, 2)
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 357)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(138, 21)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Comments"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label18, 2)
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(651, 280)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(124, 42)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "SK Date"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label17, 2)
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(525, 280)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 42)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Life Date"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label16, 2)
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(399, 280)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 42)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "New Date"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label15, 2)
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(273, 280)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 42)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Mail Status"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label14, 2)
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(147, 280)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 42)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Member Status"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label13, 2)
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 280)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(138, 42)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Member Type"
        '
        'edSKdate
        '
        Me.edSKdate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edSKdate.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edSKdate, 2)
        Me.edSKdate.Location = New System.Drawing.Point(651, 325)
        Me.edSKdate.Name = "edSKdate"
        Me.edSKdate.ReadOnly = True
        Me.edSKdate.Size = New System.Drawing.Size(124, 29)
        Me.edSKdate.TabIndex = 28
        '
        'edLifeDate
        '
        Me.edLifeDate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLifeDate.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edLifeDate, 2)
        Me.edLifeDate.Location = New System.Drawing.Point(525, 325)
        Me.edLifeDate.Name = "edLifeDate"
        Me.edLifeDate.ReadOnly = True
        Me.edLifeDate.Size = New System.Drawing.Size(120, 29)
        Me.edLifeDate.TabIndex = 27
        '
        'edNewDate
        '
        Me.edNewDate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edNewDate.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edNewDate, 2)
        Me.edNewDate.Location = New System.Drawing.Point(399, 325)
        Me.edNewDate.Name = "edNewDate"
        Me.edNewDate.ReadOnly = True
        Me.edNewDate.Size = New System.Drawing.Size(120, 29)
        Me.edNewDate.TabIndex = 26
        '
        'edMailStatus
        '
        Me.edMailStatus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edMailStatus.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edMailStatus, 2)
        Me.edMailStatus.Location = New System.Drawing.Point(273, 325)
        Me.edMailStatus.Name = "edMailStatus"
        Me.edMailStatus.ReadOnly = True
        Me.edMailStatus.Size = New System.Drawing.Size(120, 29)
        Me.edMailStatus.TabIndex = 25
        '
        'edMemberStatus
        '
        Me.edMemberStatus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edMemberStatus.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edMemberStatus, 2)
        Me.edMemberStatus.Location = New System.Drawing.Point(147, 325)
        Me.edMemberStatus.Name = "edMemberStatus"
        Me.edMemberStatus.ReadOnly = True
        Me.edMemberStatus.Size = New System.Drawing.Size(120, 29)
        Me.edMemberStatus.TabIndex = 24
        '
        'edMemberType
        '
        Me.edMemberType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edMemberType.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edMemberType, 2)
        Me.edMemberType.Location = New System.Drawing.Point(3, 325)
        Me.edMemberType.Name = "edMemberType"
        Me.edMemberType.ReadOnly = True
        Me.edMemberType.Size = New System.Drawing.Size(138, 29)
        Me.edMemberType.TabIndex = 23
        '
        'edFamily
        '
        Me.edFamily.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edFamily.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edFamily, 12)
        Me.edFamily.Location = New System.Drawing.Point(3, 248)
        Me.edFamily.Name = "edFamily"
        Me.edFamily.ReadOnly = True
        Me.edFamily.Size = New System.Drawing.Size(772, 29)
        Me.edFamily.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label12, 12)
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 224)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(772, 21)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Family Members (Press F2 to toggle between callsign and 10-10 Number)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'edPreviousCall
        '
        Me.edPreviousCall.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edPreviousCall.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edPreviousCall, 12)
        Me.edPreviousCall.Location = New System.Drawing.Point(3, 192)
        Me.edPreviousCall.Name = "edPreviousCall"
        Me.edPreviousCall.ReadOnly = True
        Me.edPreviousCall.Size = New System.Drawing.Size(772, 29)
        Me.edPreviousCall.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label11, 4)
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 168)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(264, 21)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Previous Callsigns"
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(399, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 21)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "City"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label9, 2)
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(210, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 21)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Address 2"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label8, 2)
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(138, 21)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Address 1"
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(588, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 21)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "State"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label5, 2)
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(651, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 21)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Postal Code"
        '
        'edPostal
        '
        Me.edPostal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edPostal.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edPostal, 2)
        Me.edPostal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.edPostal.Location = New System.Drawing.Point(651, 80)
        Me.edPostal.Name = "edPostal"
        Me.edPostal.ReadOnly = True
        Me.edPostal.Size = New System.Drawing.Size(124, 29)
        Me.edPostal.TabIndex = 13
        '
        'edState
        '
        Me.edState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edState.BackColor = System.Drawing.Color.White
        Me.edState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.edState.Location = New System.Drawing.Point(588, 80)
        Me.edState.Name = "edState"
        Me.edState.ReadOnly = True
        Me.edState.Size = New System.Drawing.Size(57, 29)
        Me.edState.TabIndex = 12
        '
        'edCity
        '
        Me.edCity.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edCity.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edCity, 3)
        Me.edCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.edCity.Location = New System.Drawing.Point(399, 80)
        Me.edCity.Name = "edCity"
        Me.edCity.ReadOnly = True
        Me.edCity.Size = New System.Drawing.Size(183, 29)
        Me.edCity.TabIndex = 11
        '
        'edAddress2
        '
        Me.edAddress2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edAddress2.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edAddress2, 3)
        Me.edAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.edAddress2.Location = New System.Drawing.Point(210, 80)
        Me.edAddress2.Name = "edAddress2"
        Me.edAddress2.ReadOnly = True
        Me.edAddress2.Size = New System.Drawing.Size(183, 29)
        Me.edAddress2.TabIndex = 10
        '
        'edAddress1
        '
        Me.edAddress1.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edAddress1, 3)
        Me.edAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.edAddress1.Location = New System.Drawing.Point(3, 80)
        Me.edAddress1.Name = "edAddress1"
        Me.edAddress1.ReadOnly = True
        Me.edAddress1.Size = New System.Drawing.Size(201, 29)
        Me.edAddress1.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label6, 2)
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(588, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 21)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Expire Date"
        '
        'lbSK
        '
        Me.lbSK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSK.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.lbSK, 2)
        Me.lbSK.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSK.ForeColor = System.Drawing.Color.Red
        Me.lbSK.Location = New System.Drawing.Point(496, 0)
        Me.lbSK.Name = "lbSK"
        Me.lbSK.Size = New System.Drawing.Size(86, 21)
        Me.lbSK.TabIndex = 7
        Me.lbSK.Text = "Silent Key"
        Me.lbSK.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(210, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 21)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Name"
        '
        'edExpireDate
        '
        Me.edExpireDate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edExpireDate.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edExpireDate, 3)
        Me.edExpireDate.Location = New System.Drawing.Point(588, 24)
        Me.edExpireDate.Name = "edExpireDate"
        Me.edExpireDate.ReadOnly = True
        Me.edExpireDate.Size = New System.Drawing.Size(187, 29)
        Me.edExpireDate.TabIndex = 5
        '
        'edName
        '
        Me.edName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edName.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edName, 6)
        Me.edName.Location = New System.Drawing.Point(210, 24)
        Me.edName.Name = "edName"
        Me.edName.ReadOnly = True
        Me.edName.Size = New System.Drawing.Size(372, 29)
        Me.edName.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.LayoutDisplay.SetColumnSpan(Me.Label3, 2)
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(84, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 21)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Callsign"
        '
        'edCallsign
        '
        Me.edCallsign.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edCallsign.BackColor = System.Drawing.Color.White
        Me.LayoutDisplay.SetColumnSpan(Me.edCallsign, 2)
        Me.edCallsign.Location = New System.Drawing.Point(84, 24)
        Me.edCallsign.Name = "edCallsign"
        Me.edCallsign.ReadOnly = True
        Me.edCallsign.Size = New System.Drawing.Size(120, 29)
        Me.edCallsign.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 21)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "BrabeZa"
        '
        'edBrabeZa
        '
        Me.edBrabeZa.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edBrabeZa.BackColor = System.Drawing.Color.White
        Me.edBrabeZa.Location = New System.Drawing.Point(3, 24)
        Me.edBrabeZa.Name = "edBrabeZa"
        Me.edBrabeZa.ReadOnly = True
        Me.edBrabeZa.Size = New System.Drawing.Size(75, 29)
        Me.edBrabeZa.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LayoutUserNotes)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 606)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(784, 115)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "User Notes"
        '
        'btnNoteDelete
        '
        Me.btnNoteDelete.AutoSize = True
        Me.btnNoteDelete.Location = New System.Drawing.Point(699, 46)
        Me.btnNoteDelete.Name = "btnNoteDelete"
        Me.btnNoteDelete.Size = New System.Drawing.Size(75, 31)
        Me.btnNoteDelete.TabIndex = 2
        Me.btnNoteDelete.Text = "Delete"
        Me.btnNoteDelete.UseVisualStyleBackColor = True
        '
        'btnNoteUpdate
        '
        Me.btnNoteUpdate.AutoSize = True
        Me.btnNoteUpdate.Location = New System.Drawing.Point(699, 3)
        Me.btnNoteUpdate.Name = "btnNoteUpdate"
        Me.btnNoteUpdate.Padding = New System.Windows.Forms.Padding(3)
        Me.btnNoteUpdate.Size = New System.Drawing.Size(76, 37)
        Me.btnNoteUpdate.TabIndex = 1
        Me.btnNoteUpdate.Text = "Update"
        Me.btnNoteUpdate.UseVisualStyleBackColor = True
        '
        'Memo1
        '
        Me.Memo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Memo1.Location = New System.Drawing.Point(3, 3)
        Me.Memo1.Multiline = True
        Me.Memo1.Name = "Memo1"
        Me.LayoutUserNotes.SetRowSpan(Me.Memo1, 2)
        Me.Memo1.Size = New System.Drawing.Size(690, 74)
        Me.Memo1.TabIndex = 0
        '
        'LayoutUserNotes
        '
        Me.LayoutUserNotes.AutoSize = True
        Me.LayoutUserNotes.ColumnCount = 2
        Me.LayoutUserNotes.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutUserNotes.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.LayoutUserNotes.Controls.Add(Me.btnNoteUpdate, 1, 0)
        Me.LayoutUserNotes.Controls.Add(Me.Memo1, 0, 0)
        Me.LayoutUserNotes.Controls.Add(Me.btnNoteDelete, 1, 1)
        Me.LayoutUserNotes.Dock = System.Windows.Forms.DockStyle.Top
        Me.LayoutUserNotes.Location = New System.Drawing.Point(3, 25)
        Me.LayoutUserNotes.Name = "LayoutUserNotes"
        Me.LayoutUserNotes.RowCount = 2
        Me.LayoutUserNotes.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutUserNotes.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutUserNotes.Size = New System.Drawing.Size(778, 80)
        Me.LayoutUserNotes.TabIndex = 3
        '
        'LayoutDisplay
        '
        Me.LayoutDisplay.ColumnCount = 12
        Me.LayoutDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.LayoutDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.LayoutDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.LayoutDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.LayoutDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.LayoutDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.LayoutDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.LayoutDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.LayoutDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.LayoutDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.LayoutDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.LayoutDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.LayoutDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.LayoutDisplay.Controls.Add(Me.Label2, 0, 0)
        Me.LayoutDisplay.Controls.Add(Me.edEmail, 4, 5)
        Me.LayoutDisplay.Controls.Add(Me.Label19, 0, 12)
        Me.LayoutDisplay.Controls.Add(Me.Label21, 4, 4)
        Me.LayoutDisplay.Controls.Add(Me.edSKdate, 10, 11)
        Me.LayoutDisplay.Controls.Add(Me.Label18, 10, 10)
        Me.LayoutDisplay.Controls.Add(Me.Label22, 8, 4)
        Me.LayoutDisplay.Controls.Add(Me.Label17, 8, 10)
        Me.LayoutDisplay.Controls.Add(Me.edLifeDate, 8, 11)
        Me.LayoutDisplay.Controls.Add(Me.Label20, 0, 4)
        Me.LayoutDisplay.Controls.Add(Me.Label16, 6, 10)
        Me.LayoutDisplay.Controls.Add(Me.Label23, 10, 4)
        Me.LayoutDisplay.Controls.Add(Me.edNewDate, 6, 11)
        Me.LayoutDisplay.Controls.Add(Me.Label15, 4, 10)
        Me.LayoutDisplay.Controls.Add(Me.edLastChange, 8, 5)
        Me.LayoutDisplay.Controls.Add(Me.Label14, 2, 10)
        Me.LayoutDisplay.Controls.Add(Me.edMailStatus, 4, 11)
        Me.LayoutDisplay.Controls.Add(Me.edBrabeZa, 0, 1)
        Me.LayoutDisplay.Controls.Add(Me.Label13, 0, 10)
        Me.LayoutDisplay.Controls.Add(Me.edCallsign, 1, 1)
        Me.LayoutDisplay.Controls.Add(Me.edMemberStatus, 2, 11)
        Me.LayoutDisplay.Controls.Add(Me.Label3, 1, 0)
        Me.LayoutDisplay.Controls.Add(Me.edExpireDate, 9, 1)
        Me.LayoutDisplay.Controls.Add(Me.Label6, 9, 0)
        Me.LayoutDisplay.Controls.Add(Me.edMemberType, 0, 11)
        Me.LayoutDisplay.Controls.Add(Me.Label4, 3, 0)
        Me.LayoutDisplay.Controls.Add(Me.edName, 3, 1)
        Me.LayoutDisplay.Controls.Add(Me.lbSK, 7, 0)
        Me.LayoutDisplay.Controls.Add(Me.Label8, 0, 2)
        Me.LayoutDisplay.Controls.Add(Me.edAddress1, 0, 3)
        Me.LayoutDisplay.Controls.Add(Me.edPreviousCall, 0, 7)
        Me.LayoutDisplay.Controls.Add(Me.Label9, 3, 2)
        Me.LayoutDisplay.Controls.Add(Me.Label11, 0, 6)
        Me.LayoutDisplay.Controls.Add(Me.edAddress2, 3, 3)
        Me.LayoutDisplay.Controls.Add(Me.Label10, 6, 2)
        Me.LayoutDisplay.Controls.Add(Me.edCity, 6, 3)
        Me.LayoutDisplay.Controls.Add(Me.Label7, 9, 2)
        Me.LayoutDisplay.Controls.Add(Me.edState, 9, 3)
        Me.LayoutDisplay.Controls.Add(Me.Label5, 10, 2)
        Me.LayoutDisplay.Controls.Add(Me.edPostal, 10, 3)
        Me.LayoutDisplay.Controls.Add(Me.edCert, 10, 5)
        Me.LayoutDisplay.Controls.Add(Me.edCountry, 0, 5)
        Me.LayoutDisplay.Controls.Add(Me.Label12, 0, 8)
        Me.LayoutDisplay.Controls.Add(Me.edFamily, 0, 9)
        Me.LayoutDisplay.Controls.Add(Me.edComments, 0, 13)
        Me.LayoutDisplay.Dock = System.Windows.Forms.DockStyle.Top
        Me.LayoutDisplay.Location = New System.Drawing.Point(3, 25)
        Me.LayoutDisplay.Name = "LayoutDisplay"
        Me.LayoutDisplay.RowCount = 14
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayoutDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutDisplay.Size = New System.Drawing.Size(778, 445)
        Me.LayoutDisplay.TabIndex = 45
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(784, 746)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbOutput)
        Me.Controls.Add(Me.gbInput)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MinimumSize = New System.Drawing.Size(800, 785)
        Me.Name = "Form1"
        Me.Text = "BrabeZa Viewer"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.gbInput.ResumeLayout(False)
        Me.gbInput.PerformLayout()
        Me.gbOutput.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.LayoutUserNotes.ResumeLayout(False)
        Me.LayoutUserNotes.PerformLayout()
        Me.LayoutDisplay.ResumeLayout(False)
        Me.LayoutDisplay.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents mnuFile As ToolStripMenuItem
    Friend WithEvents mnuUpdate As ToolStripMenuItem
    Friend WithEvents mnuNotes As ToolStripMenuItem
    Friend WithEvents mnuN1MM As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents mnuExit As ToolStripMenuItem
    Friend WithEvents mnuOptions As ToolStripMenuItem
    Friend WithEvents mnuTable As ToolStripMenuItem
    Friend WithEvents mnuMonth As ToolStripMenuItem
    Friend WithEvents mnuColor As ToolStripMenuItem
    Friend WithEvents mnuFamily As ToolStripMenuItem
    Friend WithEvents mnuCard As ToolStripMenuItem
    Friend WithEvents mnuCert As ToolStripMenuItem
    Friend WithEvents mnuHelp As ToolStripMenuItem
    Friend WithEvents mnuReadme As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents mnuAbout As ToolStripMenuItem
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents tsDate As ToolStripStatusLabel
    Friend WithEvents tsTime As ToolStripStatusLabel
    Friend WithEvents tsRevision As ToolStripStatusLabel
    Friend WithEvents tsLastIssued As ToolStripStatusLabel
    Friend WithEvents Timer1 As Timer
    Friend WithEvents gbInput As GroupBox
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents cbxSearchResult As ComboBox
    Friend WithEvents btnSearch As Button
    Friend WithEvents edSearch As TextBox
    Friend WithEvents lblMultiResult As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents gbOutput As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents lbSK As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents edExpireDate As TextBox
    Friend WithEvents edName As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents edCallsign As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents edBrabeZa As TextBox
    Friend WithEvents edComments As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents edSKdate As TextBox
    Friend WithEvents edLifeDate As TextBox
    Friend WithEvents edNewDate As TextBox
    Friend WithEvents edMailStatus As TextBox
    Friend WithEvents edMemberStatus As TextBox
    Friend WithEvents edMemberType As TextBox
    Friend WithEvents edFamily As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents edPreviousCall As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents edPostal As TextBox
    Friend WithEvents edState As TextBox
    Friend WithEvents edCity As TextBox
    Friend WithEvents edAddress2 As TextBox
    Friend WithEvents edAddress1 As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnNoteDelete As Button
    Friend WithEvents btnNoteUpdate As Button
    Friend WithEvents Memo1 As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents edCert As TextBox
    Friend WithEvents edLastChange As TextBox
    Friend WithEvents edEmail As TextBox
    Friend WithEvents edCountry As TextBox
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents mnuQRZ As ToolStripMenuItem
    Friend WithEvents mnuCallsearch As ToolStripMenuItem
    Friend WithEvents LayoutDisplay As TableLayoutPanel
    Friend WithEvents LayoutUserNotes As TableLayoutPanel
End Class
