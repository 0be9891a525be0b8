<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests of Main's log tree and entry list, each building its own fresh LogStore and disposing it
''' at the end.
''' </summary>
Public Class MainTests

    <Fact>
    Public Sub StartListsTheStoresLogsUnderTheMachine()
        Using store As New LogStore()
            ' The expected label keeps two spaces after the colon.
            Assert.Equal("Viewing logs on:  " & Environment.MachineName, store.Form.lblpc.Text)
            Dim root = store.Form.twlogs.Nodes.Cast(Of TreeNode)().Single()
            Assert.Equal("Available Event logs:", root.Text)
            ' Names are sorted before comparing, so the order of the log nodes under the root
            ' doesn't matter.
            Assert.Equal({"Alpha", "Beta"}, root.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).OrderBy(Function(t) t))
        End Using
    End Sub

    <Fact>
    Public Sub SelectingALogListsItsEntriesWithIconsAndCounts()
        Using store As New LogStore()
            ' On Windows a log's display name can differ from its log name; the node shows the former.
            Dim alpha = store.LogNode("Alpha")
            ' All the row checks below run after this rename, so they must not depend on the node
            ' text being the log's name.
            alpha.Text = "Alpha Events"
            store.Form.twlogs.SelectedNode = alpha
            Dim rows = store.Form.listevent.Items.Cast(Of ListViewItem)()
            Assert.Equal({"Error", "Warning", "Information", "FailureAudit", "SuccessAudit", "Error"}, rows.Select(Function(r) r.Text))
            ' Image index follows the entry type: Error 6, Warning 5, Information 2, FailureAudit
            ' 3, SuccessAudit 4, matching the six entries LogStore writes.
            Assert.Equal({6, 5, 2, 3, 4, 6}, rows.Select(Function(r) r.ImageIndex))
            Assert.Equal("AlphaSource", rows(0).SubItems(4).Text)
            ' Six entries, two of them Error and one Warning, give this caption, with a CRLF
            ' inside it.
            Assert.Equal("6 Entries Found : 2 Error/s Found " & vbCrLf & ": 1 Warning/s Found", store.Form.Text)

            ' The root node is no log, so selecting it must empty the list and set the empty-state
            ' caption.
            store.Form.twlogs.SelectedNode = store.Form.twlogs.Nodes(0)
            Assert.Equal("No Accessible Entries to Display", store.Form.Text)
            Assert.Empty(store.Form.listevent.Items)
        End Using
    End Sub
End Class
