<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Info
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
        Me.lblinfo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblinfo
        '
        Me.lblinfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblinfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinfo.Location = New System.Drawing.Point(0, 0)
        Me.lblinfo.Name = "lblinfo"
        Me.lblinfo.Padding = New System.Windows.Forms.Padding(10)
        Me.lblinfo.Size = New System.Drawing.Size(404, 231)
        Me.lblinfo.TabIndex = 0
        Me.lblinfo.Text = "Run the program as an Administrator, or the event logs can't be read." & vbCrLf & vbCrLf & _
        "Pick a log in the tree on the left to list its entries; the title shows how many " & _
        "entries, errors and warnings it holds." & vbCrLf & vbCrLf & _
        "Double-click an entry to see its details." & vbCrLf & vbCrLf & _
        "Connect to Remote PC shows the logs of another computer; leave the name empty to " & _
        "come back to this one." & vbCrLf & vbCrLf & _
        "The Tools menu starts Windows' own repair tools and links to help pages."
        '
        'Info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 231)
        Me.Controls.Add(Me.lblinfo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Info"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quick Info"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblinfo As System.Windows.Forms.Label

End Class
