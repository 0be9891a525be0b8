<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.listevent = New System.Windows.Forms.ListView()
        Me.clmtype = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmdate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmtime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmid = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmsource = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmuser = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.imlIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.rb50 = New System.Windows.Forms.RadioButton()
        Me.twlogs = New System.Windows.Forms.TreeView()
        Me.lblpc = New System.Windows.Forms.Label()
        Me.prbload = New System.Windows.Forms.ProgressBar()
        Me.rb100 = New System.Windows.Forms.RadioButton()
        Me.rb500 = New System.Windows.Forms.RadioButton()
        Me.rball = New System.Windows.Forms.RadioButton()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.tips = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.chkinfo = New System.Windows.Forms.CheckBox()
        Me.chkwarning = New System.Windows.Forms.CheckBox()
        Me.chkerror = New System.Windows.Forms.CheckBox()
        Me.chksuccess = New System.Windows.Forms.CheckBox()
        Me.chkfail = New System.Windows.Forms.CheckBox()
        Me.rbcustom = New System.Windows.Forms.RadioButton()
        Me.txtsearch = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnfilter = New System.Windows.Forms.Button()
        Me.lblwait = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnconnect = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.picsearch = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckDiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemoryDiagnosticsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PerformanceMonitorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProblemStepsRecorderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemFileCheckerSFCScanNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResourceLinksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftFixitCenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MivaRenForumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MivaRenFixWinUtilityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuickInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitMivaRenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitMyDeviantartPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DonateViaPayPalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picsearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'listevent
        '
        Me.listevent.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clmtype, Me.clmdate, Me.clmtime, Me.clmid, Me.clmsource, Me.clmuser})
        Me.listevent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listevent.FullRowSelect = True
        Me.listevent.GridLines = True
        Me.listevent.Location = New System.Drawing.Point(257, 43)
        Me.listevent.Name = "listevent"
        Me.listevent.Size = New System.Drawing.Size(675, 435)
        Me.listevent.SmallImageList = Me.imlIcons
        Me.listevent.TabIndex = 2
        Me.listevent.UseCompatibleStateImageBehavior = False
        Me.listevent.View = System.Windows.Forms.View.Details
        '
        'clmtype
        '
        Me.clmtype.Text = "Type"
        Me.clmtype.Width = 115
        '
        'clmdate
        '
        Me.clmdate.Text = "Date"
        Me.clmdate.Width = 95
        '
        'clmtime
        '
        Me.clmtime.Text = "Time"
        Me.clmtime.Width = 75
        '
        'clmid
        '
        Me.clmid.Text = "Event ID"
        Me.clmid.Width = 93
        '
        'clmsource
        '
        Me.clmsource.Text = "Source"
        Me.clmsource.Width = 185
        '
        'clmuser
        '
        Me.clmuser.Text = "UserName"
        Me.clmuser.Width = 90
        '
        'imlIcons
        '
        Me.imlIcons.ImageStream = CType(resources.GetObject("imlIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.imlIcons.Images.SetKeyName(0, "doc.jpg")
        Me.imlIcons.Images.SetKeyName(1, "comp.jpg")
        Me.imlIcons.Images.SetKeyName(2, "Information.png")
        Me.imlIcons.Images.SetKeyName(3, "Audit Failure.png")
        Me.imlIcons.Images.SetKeyName(4, "Audit Success.png")
        Me.imlIcons.Images.SetKeyName(5, "Warning.png")
        Me.imlIcons.Images.SetKeyName(6, "Error.png")
        Me.imlIcons.Images.SetKeyName(7, "search.jpg")
        '
        'rb50
        '
        Me.rb50.AutoSize = True
        Me.rb50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb50.Location = New System.Drawing.Point(75, 23)
        Me.rb50.Name = "rb50"
        Me.rb50.Size = New System.Drawing.Size(40, 20)
        Me.rb50.TabIndex = 9
        Me.rb50.Text = "50"
        Me.rb50.UseVisualStyleBackColor = True
        '
        'twlogs
        '
        Me.twlogs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.twlogs.ImageIndex = 0
        Me.twlogs.ImageList = Me.imlIcons
        Me.twlogs.Location = New System.Drawing.Point(10, 50)
        Me.twlogs.Name = "twlogs"
        Me.twlogs.SelectedImageIndex = 0
        Me.twlogs.Size = New System.Drawing.Size(241, 190)
        Me.twlogs.TabIndex = 11
        '
        'lblpc
        '
        Me.lblpc.BackColor = System.Drawing.Color.White
        Me.lblpc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblpc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpc.Location = New System.Drawing.Point(10, 24)
        Me.lblpc.Name = "lblpc"
        Me.lblpc.Size = New System.Drawing.Size(241, 23)
        Me.lblpc.TabIndex = 12
        Me.lblpc.Text = "Viewing Logs for: "
        Me.lblpc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'prbload
        '
        Me.prbload.Location = New System.Drawing.Point(257, 455)
        Me.prbload.Name = "prbload"
        Me.prbload.Size = New System.Drawing.Size(675, 23)
        Me.prbload.TabIndex = 13
        '
        'rb100
        '
        Me.rb100.AutoSize = True
        Me.rb100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb100.Location = New System.Drawing.Point(121, 23)
        Me.rb100.Name = "rb100"
        Me.rb100.Size = New System.Drawing.Size(47, 20)
        Me.rb100.TabIndex = 14
        Me.rb100.Text = "100"
        Me.rb100.UseVisualStyleBackColor = True
        '
        'rb500
        '
        Me.rb500.AutoSize = True
        Me.rb500.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb500.Location = New System.Drawing.Point(174, 23)
        Me.rb500.Name = "rb500"
        Me.rb500.Size = New System.Drawing.Size(47, 20)
        Me.rb500.TabIndex = 15
        Me.rb500.Text = "500"
        Me.rb500.UseVisualStyleBackColor = True
        '
        'rball
        '
        Me.rball.AutoSize = True
        Me.rball.Checked = True
        Me.rball.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rball.Location = New System.Drawing.Point(15, 23)
        Me.rball.Name = "rball"
        Me.rball.Size = New System.Drawing.Size(41, 20)
        Me.rball.TabIndex = 16
        Me.rball.TabStop = True
        Me.rball.Text = "All"
        Me.rball.UseVisualStyleBackColor = True
        '
        'txtamount
        '
        Me.txtamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtamount.Location = New System.Drawing.Point(143, 50)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(78, 22)
        Me.txtamount.TabIndex = 17
        Me.tips.SetToolTip(Me.txtamount, "Besides choosing an option for amount of logs to display, you can also enter a cu" & _
        "stom amount")
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Donate
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(10, 435)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(78, 51)
        Me.PictureBox2.TabIndex = 37
        Me.PictureBox2.TabStop = False
        Me.tips.SetToolTip(Me.PictureBox2, "Donate Via Paypal. Donations go to further my projects and are not affiliated wit" & _
        "h MivaRen")
        '
        'chkinfo
        '
        Me.chkinfo.AutoSize = True
        Me.chkinfo.Checked = True
        Me.chkinfo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkinfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkinfo.Location = New System.Drawing.Point(15, 23)
        Me.chkinfo.Name = "chkinfo"
        Me.chkinfo.Size = New System.Drawing.Size(92, 20)
        Me.chkinfo.TabIndex = 19
        Me.chkinfo.Text = "Information"
        Me.chkinfo.UseVisualStyleBackColor = True
        '
        'chkwarning
        '
        Me.chkwarning.AutoSize = True
        Me.chkwarning.Checked = True
        Me.chkwarning.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkwarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkwarning.Location = New System.Drawing.Point(15, 47)
        Me.chkwarning.Name = "chkwarning"
        Me.chkwarning.Size = New System.Drawing.Size(77, 20)
        Me.chkwarning.TabIndex = 20
        Me.chkwarning.Text = "Warning"
        Me.chkwarning.UseVisualStyleBackColor = True
        '
        'chkerror
        '
        Me.chkerror.AutoSize = True
        Me.chkerror.Checked = True
        Me.chkerror.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkerror.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkerror.Location = New System.Drawing.Point(15, 73)
        Me.chkerror.Name = "chkerror"
        Me.chkerror.Size = New System.Drawing.Size(56, 20)
        Me.chkerror.TabIndex = 21
        Me.chkerror.Text = "Error"
        Me.chkerror.UseVisualStyleBackColor = True
        '
        'chksuccess
        '
        Me.chksuccess.AutoSize = True
        Me.chksuccess.Checked = True
        Me.chksuccess.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chksuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksuccess.Location = New System.Drawing.Point(126, 23)
        Me.chksuccess.Name = "chksuccess"
        Me.chksuccess.Size = New System.Drawing.Size(112, 20)
        Me.chksuccess.TabIndex = 22
        Me.chksuccess.Text = "Audit Success"
        Me.chksuccess.UseVisualStyleBackColor = True
        '
        'chkfail
        '
        Me.chkfail.AutoSize = True
        Me.chkfail.Checked = True
        Me.chkfail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkfail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkfail.Location = New System.Drawing.Point(126, 49)
        Me.chkfail.Name = "chkfail"
        Me.chkfail.Size = New System.Drawing.Size(101, 20)
        Me.chkfail.TabIndex = 23
        Me.chkfail.Text = "Audit Failure"
        Me.chkfail.UseVisualStyleBackColor = True
        '
        'rbcustom
        '
        Me.rbcustom.AutoSize = True
        Me.rbcustom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbcustom.Location = New System.Drawing.Point(15, 51)
        Me.rbcustom.Name = "rbcustom"
        Me.rbcustom.Size = New System.Drawing.Size(122, 20)
        Me.rbcustom.TabIndex = 24
        Me.rbcustom.Text = "Custom Number"
        Me.rbcustom.UseVisualStyleBackColor = True
        '
        'txtsearch
        '
        Me.txtsearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsearch.ForeColor = System.Drawing.Color.Gray
        Me.txtsearch.Location = New System.Drawing.Point(746, 12)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(186, 22)
        Me.txtsearch.TabIndex = 26
        Me.txtsearch.Text = "Search for Entry"
        Me.txtsearch.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rball)
        Me.GroupBox1.Controls.Add(Me.rb50)
        Me.GroupBox1.Controls.Add(Me.rb100)
        Me.GroupBox1.Controls.Add(Me.rbcustom)
        Me.GroupBox1.Controls.Add(Me.rb500)
        Me.GroupBox1.Controls.Add(Me.txtamount)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(959, 123)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(238, 87)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Max Entries to Display"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkfail)
        Me.GroupBox2.Controls.Add(Me.chkinfo)
        Me.GroupBox2.Controls.Add(Me.chkwarning)
        Me.GroupBox2.Controls.Add(Me.chksuccess)
        Me.GroupBox2.Controls.Add(Me.chkerror)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(959, 217)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(238, 97)
        Me.GroupBox2.TabIndex = 28
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Filter Entries by Type"
        '
        'btnfilter
        '
        Me.btnfilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfilter.Location = New System.Drawing.Point(983, 27)
        Me.btnfilter.Name = "btnfilter"
        Me.btnfilter.Size = New System.Drawing.Size(83, 40)
        Me.btnfilter.TabIndex = 29
        Me.btnfilter.Text = "Filter Logs"
        Me.btnfilter.UseVisualStyleBackColor = True
        Me.btnfilter.Visible = False
        '
        'lblwait
        '
        Me.lblwait.AutoSize = True
        Me.lblwait.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwait.Location = New System.Drawing.Point(385, 223)
        Me.lblwait.Name = "lblwait"
        Me.lblwait.Size = New System.Drawing.Size(479, 37)
        Me.lblwait.TabIndex = 32
        Me.lblwait.Text = "Loading Event Logs Please Wait"
        Me.lblwait.Visible = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(162, 435)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 40)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "Export Logs"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'btnconnect
        '
        Me.btnconnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnconnect.Location = New System.Drawing.Point(156, 435)
        Me.btnconnect.Name = "btnconnect"
        Me.btnconnect.Size = New System.Drawing.Size(93, 40)
        Me.btnconnect.TabIndex = 35
        Me.btnconnect.Text = "Connect to Remote PC"
        Me.btnconnect.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(10, 264)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(235, 140)
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'picsearch
        '
        Me.picsearch.BackColor = System.Drawing.SystemColors.Window
        Me.picsearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picsearch.Location = New System.Drawing.Point(911, 15)
        Me.picsearch.Name = "picsearch"
        Me.picsearch.Size = New System.Drawing.Size(20, 18)
        Me.picsearch.TabIndex = 31
        Me.picsearch.TabStop = False
        Me.picsearch.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(944, 24)
        Me.MenuStrip1.TabIndex = 39
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.AutoToolTip = True
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckDiskToolStripMenuItem, Me.MemoryDiagnosticsToolStripMenuItem, Me.PerformanceMonitorToolStripMenuItem, Me.ProblemStepsRecorderToolStripMenuItem, Me.SystemFileCheckerSFCScanNowToolStripMenuItem, Me.ResourceLinksToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        Me.ToolsToolStripMenuItem.ToolTipText = "If you're having alot of errors and warnings, try using Windows Built-In Solution" & _
        "s or visit the resource links to get help"
        '
        'CheckDiskToolStripMenuItem
        '
        Me.CheckDiskToolStripMenuItem.Name = "CheckDiskToolStripMenuItem"
        Me.CheckDiskToolStripMenuItem.Size = New System.Drawing.Size(323, 22)
        Me.CheckDiskToolStripMenuItem.Text = "Check Disk"
        '
        'MemoryDiagnosticsToolStripMenuItem
        '
        Me.MemoryDiagnosticsToolStripMenuItem.Name = "MemoryDiagnosticsToolStripMenuItem"
        Me.MemoryDiagnosticsToolStripMenuItem.Size = New System.Drawing.Size(323, 22)
        Me.MemoryDiagnosticsToolStripMenuItem.Text = "Memory Diagnostics"
        '
        'PerformanceMonitorToolStripMenuItem
        '
        Me.PerformanceMonitorToolStripMenuItem.Name = "PerformanceMonitorToolStripMenuItem"
        Me.PerformanceMonitorToolStripMenuItem.Size = New System.Drawing.Size(323, 22)
        Me.PerformanceMonitorToolStripMenuItem.Text = "Performance Monitor"
        '
        'ProblemStepsRecorderToolStripMenuItem
        '
        Me.ProblemStepsRecorderToolStripMenuItem.Name = "ProblemStepsRecorderToolStripMenuItem"
        Me.ProblemStepsRecorderToolStripMenuItem.Size = New System.Drawing.Size(323, 22)
        Me.ProblemStepsRecorderToolStripMenuItem.Text = "Problem Steps Recorder"
        '
        'SystemFileCheckerSFCScanNowToolStripMenuItem
        '
        Me.SystemFileCheckerSFCScanNowToolStripMenuItem.Name = "SystemFileCheckerSFCScanNowToolStripMenuItem"
        Me.SystemFileCheckerSFCScanNowToolStripMenuItem.Size = New System.Drawing.Size(323, 22)
        Me.SystemFileCheckerSFCScanNowToolStripMenuItem.Text = "System File Checker SFC /ScanNow Command "
        '
        'ResourceLinksToolStripMenuItem
        '
        Me.ResourceLinksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MicrosoftSupportToolStripMenuItem, Me.MicrosoftFixitCenterToolStripMenuItem, Me.MivaRenForumsToolStripMenuItem, Me.MivaRenFixWinUtilityToolStripMenuItem})
        Me.ResourceLinksToolStripMenuItem.Name = "ResourceLinksToolStripMenuItem"
        Me.ResourceLinksToolStripMenuItem.Size = New System.Drawing.Size(323, 22)
        Me.ResourceLinksToolStripMenuItem.Text = "Resource Links"
        '
        'MicrosoftSupportToolStripMenuItem
        '
        Me.MicrosoftSupportToolStripMenuItem.Name = "MicrosoftSupportToolStripMenuItem"
        Me.MicrosoftSupportToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.MicrosoftSupportToolStripMenuItem.Text = "Microsoft Support"
        '
        'MicrosoftFixitCenterToolStripMenuItem
        '
        Me.MicrosoftFixitCenterToolStripMenuItem.Name = "MicrosoftFixitCenterToolStripMenuItem"
        Me.MicrosoftFixitCenterToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.MicrosoftFixitCenterToolStripMenuItem.Text = "Microsoft Fixit Center"
        '
        'MivaRenForumsToolStripMenuItem
        '
        Me.MivaRenForumsToolStripMenuItem.Name = "MivaRenForumsToolStripMenuItem"
        Me.MivaRenForumsToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.MivaRenForumsToolStripMenuItem.Text = "MivaRen Forums"
        '
        'MivaRenFixWinUtilityToolStripMenuItem
        '
        Me.MivaRenFixWinUtilityToolStripMenuItem.Name = "MivaRenFixWinUtilityToolStripMenuItem"
        Me.MivaRenFixWinUtilityToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.MivaRenFixWinUtilityToolStripMenuItem.Text = "MivaRen FixWin Utility"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuickInfoToolStripMenuItem, Me.VisitMivaRenToolStripMenuItem, Me.VisitMyDeviantartPageToolStripMenuItem, Me.DonateViaPayPalToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'QuickInfoToolStripMenuItem
        '
        Me.QuickInfoToolStripMenuItem.Name = "QuickInfoToolStripMenuItem"
        Me.QuickInfoToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.QuickInfoToolStripMenuItem.Text = "Quick Info"
        '
        'VisitMivaRenToolStripMenuItem
        '
        Me.VisitMivaRenToolStripMenuItem.Name = "VisitMivaRenToolStripMenuItem"
        Me.VisitMivaRenToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.VisitMivaRenToolStripMenuItem.Text = "Visit MivaRen"
        '
        'VisitMyDeviantartPageToolStripMenuItem
        '
        Me.VisitMyDeviantartPageToolStripMenuItem.Name = "VisitMyDeviantartPageToolStripMenuItem"
        Me.VisitMyDeviantartPageToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.VisitMyDeviantartPageToolStripMenuItem.Text = "Visit My Deviantart Page"
        '
        'DonateViaPayPalToolStripMenuItem
        '
        Me.DonateViaPayPalToolStripMenuItem.Name = "DonateViaPayPalToolStripMenuItem"
        Me.DonateViaPayPalToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.DonateViaPayPalToolStripMenuItem.Text = "Donate Via PayPal"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(944, 490)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnconnect)
        Me.Controls.Add(Me.btnfilter)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblwait)
        Me.Controls.Add(Me.picsearch)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtsearch)
        Me.Controls.Add(Me.prbload)
        Me.Controls.Add(Me.lblpc)
        Me.Controls.Add(Me.twlogs)
        Me.Controls.Add(Me.listevent)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Windows Event Viewer Plus Beta"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picsearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents listevent As System.Windows.Forms.ListView
    Friend WithEvents clmtype As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmdate As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmid As System.Windows.Forms.ColumnHeader
    Friend WithEvents rb50 As System.Windows.Forms.RadioButton
    Friend WithEvents twlogs As System.Windows.Forms.TreeView
    Friend WithEvents lblpc As System.Windows.Forms.Label
    Friend WithEvents imlIcons As System.Windows.Forms.ImageList
    Friend WithEvents clmsource As System.Windows.Forms.ColumnHeader
    Friend WithEvents prbload As System.Windows.Forms.ProgressBar
    Friend WithEvents rb100 As System.Windows.Forms.RadioButton
    Friend WithEvents rb500 As System.Windows.Forms.RadioButton
    Friend WithEvents rball As System.Windows.Forms.RadioButton
    Friend WithEvents txtamount As System.Windows.Forms.TextBox
    Friend WithEvents tips As System.Windows.Forms.ToolTip
    Friend WithEvents chkinfo As System.Windows.Forms.CheckBox
    Friend WithEvents chkwarning As System.Windows.Forms.CheckBox
    Friend WithEvents chkerror As System.Windows.Forms.CheckBox
    Friend WithEvents chksuccess As System.Windows.Forms.CheckBox
    Friend WithEvents chkfail As System.Windows.Forms.CheckBox
    Friend WithEvents rbcustom As System.Windows.Forms.RadioButton
    Friend WithEvents txtsearch As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnfilter As System.Windows.Forms.Button
    Friend WithEvents picsearch As System.Windows.Forms.PictureBox
    Friend WithEvents lblwait As System.Windows.Forms.Label
    Friend WithEvents clmtime As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmuser As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnconnect As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemFileCheckerSFCScanNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitMivaRenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitMyDeviantartPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonateViaPayPalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemoryDiagnosticsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PerformanceMonitorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProblemStepsRecorderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckDiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResourceLinksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftSupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MivaRenForumsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MivaRenFixWinUtilityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftFixitCenterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
