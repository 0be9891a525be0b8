' Windows Forms window that lists the event logs of the local machine or a remote one and shows
' their entries. On load, an administrator check either calls LoadLogs for the local machine or
' ends the application. LoadLogs fills the tree with one node per log and records the machine in
' currentcomp. Selecting a log node passes its log name to DisplayLog, which opens that log on
' currentcomp, fills the list with one row per entry and keeps each EventLogEntry in its row's Tag
' for the detail dialog. Other handlers filter rows, set a row limit from radio buttons and launch
' Windows tools or web pages.
Imports System.Diagnostics
Imports System.Security.Principal
Imports System.Drawing


Public Class Main

    ''' <summary>
    ''' Machine whose logs are listed. LoadLogs sets it and DisplayLog opens every log on it, so a
    ''' selected log comes from the machine named in the label.
    ''' </summary>
    Dim currentcomp As String

    ' The current EventLog.
    Dim thelogs As EventLog

    ''' <summary>
    ''' Row limit chosen through the radio buttons in filtermax: 50, 100, 500 or the number typed
    ''' for the custom option. Choosing the all option leaves it as it was.
    ''' </summary>
    Dim MaxFilter As Integer

    ' The Entry.
    Dim dEntry As EventLogEntry

    ' Our counters.
    Dim i As Integer
    ''' <summary>
    ''' Row being filled for the current entry in DisplayLog.
    ''' </summary>
    Dim lItem As ListViewItem

    ''' <summary>
    ''' The administrator check also loads the local logs when it passes, so the tree is filled
    ''' before the form first shows.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsUserAdministrator()
        picsearch.Image = imlIcons.Images(7)
    End Sub

    ''' <summary>
    ''' Returns whether the current Windows user is in the built-in Administrators role, and acts on
    ''' the answer. An administrator gets the local machine's logs loaded; anyone else gets an error
    ''' box whose OK ends the application. Any exception raised during the check is shown in a
    ''' message box and counted as not an administrator, without exiting.
    ''' </summary>
    Public Function IsUserAdministrator() As Boolean
        Try
            Dim identity As WindowsIdentity = WindowsIdentity.GetCurrent()
            Dim principal As New WindowsPrincipal(identity)

            Dim result As Boolean = principal.IsInRole(WindowsBuiltInRole.Administrator)
            If result = True Then
                Call LoadLogs(System.Environment.MachineName)
            End If
            If result = False Then
                Dim dResult As DialogResult = MessageBox.Show("You are currently logged into Windows as a Standard User. Log into Windows as an Administrator to view System Event Logs", "Message", MessageBoxButtons.OK, MessageBoxIcon.Error)

                If dResult = System.Windows.Forms.DialogResult.OK Then
                    Application.Exit()
                End If
            End If
            Return result
        Catch ex As UnauthorizedAccessException
            MessageBox.Show(ex.Message)
            Return False
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Lists the event logs of the named machine as children of a single root node and empties the
    ''' entry list, so no rows from the previous machine remain. If GetEventLogs fails, control
    ''' jumps to the handler before the label or tree change, and currentcomp is then reset to the
    ''' local machine.
    ''' </summary>
    Sub LoadLogs(ByVal compname As String)
        Try

            ' Gets a list of all the local Event Logs.
            Dim elLogs() As EventLog = EventLog.GetEventLogs(compname)
            ' Loop through them and spit out their names.
            currentcomp = compname
            lblpc.Text = "Viewing logs on:  " & currentcomp
            twlogs.Nodes.Clear()
            listevent.Items.Clear()

            Dim ndxRoot As TreeNode
            ndxRoot = twlogs.Nodes.Add("Available Event logs:")

            ' Image 1 marks the root; each log node below it uses image 0.
            ndxRoot.ImageIndex = 1
            ndxRoot.SelectedImageIndex = 1


            For Each elCurrent As EventLog In elLogs
                ' The node text is the log's display name, and its Name is the log name that
                ' selecting the node passes to DisplayLog.
                ndxRoot.Nodes.Add(elCurrent.Log, elCurrent.LogDisplayName, 0, 0)
            Next

            ndxRoot.Expand()


        Catch ex As Exception
            MessageBox.Show("You have typed an invalid PC Name or access was denied to that PC." + vbLf + "Make sure you typed the name correctly and try again." + vbLf + vbLf + "Error message: " + ex.Message, "Error:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' After a failed connect, the local machine's logs are loaded again and later logs are
            ' opened there.
            currentcomp = System.Environment.MachineName
            ' The comparison stops the retry from recursing. A mistyped remote name fails, the box
            ' shows, and the local logs are listed again. If the local machine itself fails, the
            ' error is shown once and the method stops.
            If compname <> System.Environment.MachineName Then LoadLogs(System.Environment.MachineName)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Fills the list with every entry of the named log on currentcomp, hiding the list behind a
    ''' wait label and progress bar while it loads. It then puts the entry count and the Error and
    ''' Warning counts in the window title. Exceptions from opening or reading the log pass to the
    ''' caller; the tree's select handler catches them.
    ''' </summary>
    Sub DisplayLog(ByVal sLogName As String)


        ' Create an EventLog variable to retrieve the log entries, and release the previous one.
        If thelogs IsNot Nothing Then thelogs.Dispose()
        thelogs = New EventLog(sLogName, currentcomp)
        ' Clear the list        
        listevent.Items.Clear()
        ' Copy the Entries into the list.
        Me.Text = thelogs.Entries.Count & " Entries Found "


        ' Set up the progress bar.
        listevent.Items.Clear()
        ' The bar runs from 0 to the entry count but advances only on entries whose Index is a
        ' multiple of 25.
        prbload.Value = 0
        prbload.Maximum = thelogs.Entries.Count
        prbload.Minimum = 0

        ' Make sure the progress bar is visible.
        prbload.Visible = True

        listevent.Visible = False
        lblwait.Visible = True
        lblwait.Text = "Loading Event Logs Please Wait"
        ' Repaints now so the wait label and bar appear before the loop. The loop runs on the UI
        ' thread, so the form does not repaint on its own until it ends.
        Me.Refresh()
        ' Get all the entries in the log and spit them out to the ListView.

        Dim i As Integer

        ' The loop variable is the dEntry field, so after the loop it still holds the log's last
        ' entry.
        For Each dEntry In thelogs.Entries
            If dEntry.Index Mod 25 = 0 Then prbload.PerformStep()
            ' Picks the row's icon: Error 6, Information 2, Warning 5, FailureAudit 3,
            ' SuccessAudit 4. The local i is declared once before the loop, so a type not listed
            ' here keeps the previous row's image, or 0 on the first row.
            Select Case dEntry.EntryType
                Case EventLogEntryType.Error
                    i = 6
                Case EventLogEntryType.Information
                    i = 2
                Case EventLogEntryType.Warning
                    i = 5
                Case EventLogEntryType.FailureAudit
                    i = 3
                Case EventLogEntryType.SuccessAudit
                    i = 4
            End Select
            ' The first column holds the type name as text, for example "Error", which the counts
            ' below and the Information filter match on. The later columns are date, time,
            ' instance ID, source and user name.
            lItem = listevent.Items.Add(dEntry.EntryType.ToString)
            Try
                lItem.SubItems.Add(dEntry.TimeGenerated.ToShortDateString)
                lItem.SubItems.Add(dEntry.TimeGenerated.ToShortTimeString)
            Catch ex As System.NullReferenceException
                lItem.SubItems.Add("NA")
            End Try
            lItem.SubItems.Add(dEntry.InstanceId)
            lItem.SubItems.Add(dEntry.Source)
            lItem.SubItems.Add(dEntry.UserName)
            lItem.ImageIndex = i
            lItem.Tag = dEntry


        Next

        ' Counts rows, not log entries, by matching the type text in the first column, so it must
        ' run after the loop has filled the list. For instance, 120 entries with 3 Error rows and
        ' 1 Warning row give a title of "120 Entries Found : 3 Error/s Found", a line break, then
        ' ": 1 Warning/s Found".
        Dim ErrorCount As Integer = Aggregate item As ListViewItem In listevent.Items _
        Where item.SubItems(0).Text = "Error" _
        Into Count()

        Dim WarningCount As Integer = Aggregate item As ListViewItem In listevent.Items _
        Where item.SubItems(0).Text = "Warning" _
        Into Count()

        ' Update the window title to let them know we're done.
        Me.Text = Me.Text & ": " & String.Format("{0} Error/s Found " & vbCrLf & ": {1} Warning/s Found", _
                ErrorCount, WarningCount)
        ' Set the list's visibility to true and hide the progress bar.
        listevent.Visible = True
        prbload.Visible = False
        lblwait.Visible = False

    End Sub

    'Create a function allows all radio buttons to work individually.


    Private Sub filtermax()
        ' Reads whichever option is checked, unticks the other four and sets MaxFilter from it.
        ' For the custom option the text is converted to Integer only when it is numeric, so "250"
        ' gives 250 and anything else keeps the previous limit.
        If rball.Checked Then
            rb50.Checked = False
            rb100.Checked = False
            rb500.Checked = False
            rbcustom.Checked = False
        ElseIf rb50.Checked Then
            rball.Checked = False
            rb100.Checked = False
            rb500.Checked = False
            rbcustom.Checked = False
            MaxFilter = 50
        ElseIf rb100.Checked Then
            rb50.Checked = False
            rball.Checked = False
            rb500.Checked = False
            rbcustom.Checked = False
            MaxFilter = 100
        ElseIf rb500.Checked Then
            rb50.Checked = False
            rb100.Checked = False
            rball.Checked = False
            rbcustom.Checked = False
            MaxFilter = 500
        ElseIf rbcustom.Checked Then
            rb50.Checked = False
            rb100.Checked = False
            rb500.Checked = False
            rball.Checked = False
            If IsNumeric(txtamount.Text) Then
                MaxFilter = txtamount.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking the root node, which has no parent, only shows the no-entries message. A log node
    ''' passes its Name, the log name set in LoadLogs, to DisplayLog. If DisplayLog throws, for
    ''' example when the log cannot be read on that machine, the list is hidden behind the same
    ''' message.
    ''' </summary>
    Private Sub tvwLogs_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles twlogs.AfterSelect
        Try
            If e.Node.Parent Is Nothing Then
                Me.Text = "No Accessible Entries to Display"
                listevent.Items.Clear()
                listevent.Visible = True
                lblwait.Visible = True
                lblwait.Text = "No Accessible Entries to Display"
                Exit Sub
            End If

            listevent.Items.Clear()
            DisplayLog(e.Node.Name)

        Catch ex As Exception
            Me.Text = "No Accessible Entries to Display"
            listevent.Items.Clear()
            listevent.Visible = False
            lblwait.Visible = True
            lblwait.Text = "No Accessible Entries to Display"

        End Try


    End Sub


    ''' <summary>
    ''' ToList copies the matching rows first, because removing from listevent.Items while
    ''' enumerating it directly would break the enumeration. Ticking the box again does not bring
    ''' the rows back; they reappear only when DisplayLog reloads the log.
    ''' </summary>
    Private Sub chkinfo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkinfo.CheckedChanged
        ' The box starts ticked; unticking it hides the listed Information rows.
        If chkinfo.Checked = False Then
            ' Matching on Text, the first column, relies on DisplayLog writing the entry type name
            ' there.
            For Each item As ListViewItem In listevent.Items.Cast(Of ListViewItem)().Where(Function(r) r.Text = "Information").ToList()
                listevent.Items.Remove(item)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Each option's handler runs filtermax, which works out the checked option itself, so it does
    ''' not matter which button raised the event.
    ''' </summary>
    Private Sub rb50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb50.CheckedChanged
        filtermax()
    End Sub

    Private Sub rb100_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb100.CheckedChanged
        filtermax()
    End Sub

    Private Sub rb500_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb500.CheckedChanged
        filtermax()
    End Sub

    Private Sub rbcustom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbcustom.CheckedChanged
        filtermax()
    End Sub

    ''' <summary>
    ''' Clears any text that is not numeric. Setting the text to empty raises this event again;
    ''' empty text is not numeric, so it is set to empty again, which changes nothing and raises no
    ''' further event.
    ''' </summary>
    Private Sub txtamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtamount.TextChanged
        If Not IsNumeric(txtamount.Text) Then
            txtamount.Text = ""
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Toggles the prompt. Clicking the grey italic prompt empties the box for typing in regular
    ''' black, and clicking an empty box puts the prompt back.
    ''' </summary>
    Private Sub txtsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearch.Click
        If txtsearch.Text = "Search for Entry" Then

            txtsearch.Text = ""
            txtsearch.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Regular)
            txtsearch.ForeColor = Color.Black
        ElseIf txtsearch.Text = "" Then
            txtsearch.Text = "Search for Entry"
            txtsearch.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Italic)
            txtsearch.ForeColor = Color.Gray
        End If
    End Sub

    Private Sub txtsearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearch.TextChanged

    End Sub

    ''' <summary>
    ''' Opens the selected row's entry in a LogView dialog. ShowDialog keeps this window blocked
    ''' until the dialog closes.
    ''' </summary>
    Private Sub listevent_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listevent.DoubleClick
        Dim newView As LogView
        newView = New LogView()

        ' Get the entry in our entry list. Each row keeps its entry in Tag, so a row still opens
        ' its own entry after other rows are removed.

        newView.Populate(listevent.SelectedItems(0).Tag)
        newView.ShowDialog()

    End Sub

    Private Sub listevent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listevent.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' InputBox returns an empty string when the user cancels or types nothing, so both cases
    ''' reload the local machine.
    ''' </summary>
    Private Sub btnconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnconnect.Click
        Dim value As String = InputBox("Type the name of the PC you wish to connect to. NOTE: You must be a member of the 'Administrators' group on the remote PC.", "Remote Event List")
        If value = "" Then
            value = System.Environment.MachineName
        End If
        LoadLogs(value)
    End Sub

    ''' <summary>
    ''' Opens a web page in the default browser; the other link handlers below do the same with
    ''' their own pages.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Process.Start("http://www.mivaren.com")

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=donations@author.example&item_name=Image//www.paypal.com/cgi-bin/webscr?cmd=_donations&business=donations@author.example&item_name=Event Viewer Plus Donation Page    Thank You for your Contribution&&no_shipping=0&no_note=0&currency_code=USD&lc=US&bn=PP%2dDonationsBF&charset=UTF%2d8")

    End Sub

    ''' <summary>
    ''' Starts the Windows memory diagnostic scheduler.
    ''' </summary>
    Private Sub MemoryDiagnosticsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemoryDiagnosticsToolStripMenuItem.Click
        Process.Start("MdSched.exe")
    End Sub

    Private Sub PerformanceMonitorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerformanceMonitorToolStripMenuItem.Click
        Process.Start("perfmon.msc")

    End Sub


    Private Sub OpenSystemFileCheckerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shell runs the command through cmd in a minimized window and returns without waiting for
        ' it to finish.
        Dim result As String = Shell("cmd /c sfc /scanonce", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub ProblemStepsRecorderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProblemStepsRecorderToolStripMenuItem.Click
        Process.Start("psr")
    End Sub

    Private Sub SystemFileCheckerSFCScanNowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemFileCheckerSFCScanNowToolStripMenuItem.Click
        Dim result As String = Shell("cmd /c sfc /scannow", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub CheckDiskToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckDiskToolStripMenuItem.Click
        'Need to get a drive letter from user to see what drive to check for problems
        Dim driveletter As String = InputBox("Type the Drive Letter for the Drive you wish to Check for Errors For Example: Type D for Drive D", "")
        ' Only a single letter gets through, so the command run is always of the form "chkdsk D:"
        ' and nothing else typed is passed to cmd. Cancelling returns an empty string, which fails
        ' the length test.
        If driveletter.Length = 1 AndAlso Char.IsLetter(driveletter, 0) Then
            Dim result As String = Shell("cmd /c chkdsk " & driveletter & ":", AppWinStyle.MinimizedFocus)
        End If
    End Sub

    Private Sub MivaRenFixWinUtilityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MivaRenFixWinUtilityToolStripMenuItem.Click
        Process.Start("http://www.mivaren.com/repair-fix-windows-7-vista-problems-with-fixwin-utility")
    End Sub

    Private Sub MivaRenForumsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MivaRenForumsToolStripMenuItem.Click
        Process.Start("http://forum.mivaren.com/")
    End Sub

    Private Sub MicrosoftSupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MicrosoftSupportToolStripMenuItem.Click
        Process.Start("http://support.microsoft.com/")
    End Sub

    Private Sub MicrosoftFixitCenterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MicrosoftFixitCenterToolStripMenuItem.Click
        Process.Start("http://support.microsoft.com/fixit/")
    End Sub

    Private Sub VisitMivaRenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitMivaRenToolStripMenuItem.Click
        Process.Start("http://www.mivaren.com/")
    End Sub

    Private Sub VisitMyDeviantartPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitMyDeviantartPageToolStripMenuItem.Click
        Process.Start("http://gallery.author.example/")
    End Sub

    Private Sub DonateViaPayPalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonateViaPayPalToolStripMenuItem.Click
        Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=donations@author.example&item_name=Image//www.paypal.com/cgi-bin/webscr?cmd=_donations&business=donations@author.example&item_name=Event Viewer Plus Donation Page    Thank You for your Contribution&&no_shipping=0&no_note=0&currency_code=USD&lc=US&bn=PP%2dDonationsBF&charset=UTF%2d8")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Ends the application, closing all of its open forms.
        Application.Exit()

    End Sub

    Private Sub QuickInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickInfoToolStripMenuItem.Click
        Info.Show()
    End Sub
End Class
