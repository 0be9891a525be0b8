<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LogView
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
        Me.lbltype = New System.Windows.Forms.Label()
        Me.txttype = New System.Windows.Forms.TextBox()
        Me.lbldate = New System.Windows.Forms.Label()
        Me.txtdate = New System.Windows.Forms.TextBox()
        Me.lbltime = New System.Windows.Forms.Label()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.lblsource = New System.Windows.Forms.Label()
        Me.txtsource = New System.Windows.Forms.TextBox()
        Me.lblid = New System.Windows.Forms.Label()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.lbluser = New System.Windows.Forms.Label()
        Me.txtuser = New System.Windows.Forms.TextBox()
        Me.lblcomputer = New System.Windows.Forms.Label()
        Me.txtcomputer = New System.Windows.Forms.TextBox()
        Me.lblcategory = New System.Windows.Forms.Label()
        Me.txtcategory = New System.Windows.Forms.TextBox()
        Me.lblmessage = New System.Windows.Forms.Label()
        Me.txtmessage = New System.Windows.Forms.TextBox()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbltype
        '
        Me.lbltype.AutoSize = True
        Me.lbltype.Location = New System.Drawing.Point(12, 15)
        Me.lbltype.Name = "lbltype"
        Me.lbltype.TabIndex = 0
        Me.lbltype.Text = "Type:"
        '
        'txttype
        '
        Me.txttype.Location = New System.Drawing.Point(100, 12)
        Me.txttype.Size = New System.Drawing.Size(372, 22)
        Me.txttype.Name = "txttype"
        Me.txttype.ReadOnly = True
        Me.txttype.TabIndex = 1
        '
        'lbldate
        '
        Me.lbldate.AutoSize = True
        Me.lbldate.Location = New System.Drawing.Point(12, 43)
        Me.lbldate.Name = "lbldate"
        Me.lbldate.TabIndex = 2
        Me.lbldate.Text = "Date:"
        '
        'txtdate
        '
        Me.txtdate.Location = New System.Drawing.Point(100, 40)
        Me.txtdate.Size = New System.Drawing.Size(372, 22)
        Me.txtdate.Name = "txtdate"
        Me.txtdate.ReadOnly = True
        Me.txtdate.TabIndex = 3
        '
        'lbltime
        '
        Me.lbltime.AutoSize = True
        Me.lbltime.Location = New System.Drawing.Point(12, 71)
        Me.lbltime.Name = "lbltime"
        Me.lbltime.TabIndex = 4
        Me.lbltime.Text = "Time:"
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(100, 68)
        Me.txttime.Size = New System.Drawing.Size(372, 22)
        Me.txttime.Name = "txttime"
        Me.txttime.ReadOnly = True
        Me.txttime.TabIndex = 5
        '
        'lblsource
        '
        Me.lblsource.AutoSize = True
        Me.lblsource.Location = New System.Drawing.Point(12, 99)
        Me.lblsource.Name = "lblsource"
        Me.lblsource.TabIndex = 6
        Me.lblsource.Text = "Source:"
        '
        'txtsource
        '
        Me.txtsource.Location = New System.Drawing.Point(100, 96)
        Me.txtsource.Size = New System.Drawing.Size(372, 22)
        Me.txtsource.Name = "txtsource"
        Me.txtsource.ReadOnly = True
        Me.txtsource.TabIndex = 7
        '
        'lblid
        '
        Me.lblid.AutoSize = True
        Me.lblid.Location = New System.Drawing.Point(12, 127)
        Me.lblid.Name = "lblid"
        Me.lblid.TabIndex = 8
        Me.lblid.Text = "Event ID:"
        '
        'txtid
        '
        Me.txtid.Location = New System.Drawing.Point(100, 124)
        Me.txtid.Size = New System.Drawing.Size(372, 22)
        Me.txtid.Name = "txtid"
        Me.txtid.ReadOnly = True
        Me.txtid.TabIndex = 9
        '
        'lbluser
        '
        Me.lbluser.AutoSize = True
        Me.lbluser.Location = New System.Drawing.Point(12, 155)
        Me.lbluser.Name = "lbluser"
        Me.lbluser.TabIndex = 10
        Me.lbluser.Text = "User:"
        '
        'txtuser
        '
        Me.txtuser.Location = New System.Drawing.Point(100, 152)
        Me.txtuser.Size = New System.Drawing.Size(372, 22)
        Me.txtuser.Name = "txtuser"
        Me.txtuser.ReadOnly = True
        Me.txtuser.TabIndex = 11
        '
        'lblcomputer
        '
        Me.lblcomputer.AutoSize = True
        Me.lblcomputer.Location = New System.Drawing.Point(12, 183)
        Me.lblcomputer.Name = "lblcomputer"
        Me.lblcomputer.TabIndex = 12
        Me.lblcomputer.Text = "Computer:"
        '
        'txtcomputer
        '
        Me.txtcomputer.Location = New System.Drawing.Point(100, 180)
        Me.txtcomputer.Size = New System.Drawing.Size(372, 22)
        Me.txtcomputer.Name = "txtcomputer"
        Me.txtcomputer.ReadOnly = True
        Me.txtcomputer.TabIndex = 13
        '
        'lblcategory
        '
        Me.lblcategory.AutoSize = True
        Me.lblcategory.Location = New System.Drawing.Point(12, 211)
        Me.lblcategory.Name = "lblcategory"
        Me.lblcategory.TabIndex = 14
        Me.lblcategory.Text = "Category:"
        '
        'txtcategory
        '
        Me.txtcategory.Location = New System.Drawing.Point(100, 208)
        Me.txtcategory.Size = New System.Drawing.Size(372, 22)
        Me.txtcategory.Name = "txtcategory"
        Me.txtcategory.ReadOnly = True
        Me.txtcategory.TabIndex = 15
        '
        'lblmessage
        '
        Me.lblmessage.AutoSize = True
        Me.lblmessage.Location = New System.Drawing.Point(12, 239)
        Me.lblmessage.Name = "lblmessage"
        Me.lblmessage.TabIndex = 16
        Me.lblmessage.Text = "Message:"
        '
        'txtmessage
        '
        Me.txtmessage.Location = New System.Drawing.Point(100, 236)
        Me.txtmessage.Multiline = True
        Me.txtmessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmessage.Size = New System.Drawing.Size(372, 150)
        Me.txtmessage.Name = "txtmessage"
        Me.txtmessage.ReadOnly = True
        Me.txtmessage.TabIndex = 17
        '
        'btnclose
        '
        Me.btnclose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnclose.Location = New System.Drawing.Point(382, 396)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(90, 30)
        Me.btnclose.TabIndex = 18
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = True
        '
        'LogView
        '
        Me.AcceptButton = Me.btnclose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnclose
        Me.ClientSize = New System.Drawing.Size(484, 438)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.txtmessage)
        Me.Controls.Add(Me.lblmessage)
        Me.Controls.Add(Me.txtcategory)
        Me.Controls.Add(Me.lblcategory)
        Me.Controls.Add(Me.txtcomputer)
        Me.Controls.Add(Me.lblcomputer)
        Me.Controls.Add(Me.txtuser)
        Me.Controls.Add(Me.lbluser)
        Me.Controls.Add(Me.txtid)
        Me.Controls.Add(Me.lblid)
        Me.Controls.Add(Me.txtsource)
        Me.Controls.Add(Me.lblsource)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.lbltime)
        Me.Controls.Add(Me.txtdate)
        Me.Controls.Add(Me.lbldate)
        Me.Controls.Add(Me.txttype)
        Me.Controls.Add(Me.lbltype)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LogView"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Event Details"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbltype As System.Windows.Forms.Label
    Friend WithEvents txttype As System.Windows.Forms.TextBox
    Friend WithEvents lbldate As System.Windows.Forms.Label
    Friend WithEvents txtdate As System.Windows.Forms.TextBox
    Friend WithEvents lbltime As System.Windows.Forms.Label
    Friend WithEvents txttime As System.Windows.Forms.TextBox
    Friend WithEvents lblsource As System.Windows.Forms.Label
    Friend WithEvents txtsource As System.Windows.Forms.TextBox
    Friend WithEvents lblid As System.Windows.Forms.Label
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents lbluser As System.Windows.Forms.Label
    Friend WithEvents txtuser As System.Windows.Forms.TextBox
    Friend WithEvents lblcomputer As System.Windows.Forms.Label
    Friend WithEvents txtcomputer As System.Windows.Forms.TextBox
    Friend WithEvents lblcategory As System.Windows.Forms.Label
    Friend WithEvents txtcategory As System.Windows.Forms.TextBox
    Friend WithEvents lblmessage As System.Windows.Forms.Label
    Friend WithEvents txtmessage As System.Windows.Forms.TextBox
    Friend WithEvents btnclose As System.Windows.Forms.Button

End Class
