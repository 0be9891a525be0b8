''' <summary>
''' Opens entry details and the Quick Info window from Main, each test on its own LogStore. OpenRow
''' selects one row and arms LogStore.Answer to capture and close the LogView that appears. It then
''' raises the list's double-click by calling the protected OnDoubleClick through reflection. The
''' modal window's loop lets the timer fire before that call returns, so OpenRow can hand back the
''' window.
''' </summary>
Public Class WindowTests

    ' Selects row alone, double-clicks the list as a user does, and returns the LogView that opens.
    Private Shared Function OpenRow(ByVal store As LogStore, ByVal row As Integer) As LogView
        ' Clearing first leaves only the chosen row selected when the double-click is handled.
        store.Form.listevent.SelectedItems.Clear()
        store.Form.listevent.Items(row).Selected = True
        Dim shown As LogView = Nothing
        LogStore.Answer(Sub(dialog)
                            shown = dialog
                            dialog.Close()
                        End Sub)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(store.Form.listevent, {EventArgs.Empty})
        Return shown
    End Function

    <Fact>
    Public Sub DoubleClickingAnEntryShowsItsDetails()
        Using store As New LogStore()
            store.Form.twlogs.SelectedNode = store.LogNode("Alpha")
            Dim shown = OpenRow(store, 1)
            Assert.Equal("AlphaSource", shown.txtsource.Text)
            ' 102 is 100 plus Warning's enum value 2, as LogStore wrote it.
            Assert.Equal("102", shown.txtid.Text)
            Assert.Equal("Warning message", shown.txtmessage.Text)
            Assert.Equal("Warning", shown.txttype.Text)

            ' Unticking Information hides that row alone, and the rows after it still open their own entries.
            store.Form.chkinfo.Checked = False
            Assert.Equal({"Error", "Warning", "FailureAudit", "SuccessAudit", "Error"}, store.Form.listevent.Items.Cast(Of ListViewItem)().Select(Function(r) r.Text))
            ' With Information hidden, visible row 2 is FailureAudit, the fourth entry written, so
            ' a row index must map to its own entry.
            Assert.Equal("FailureAudit message", OpenRow(store, 2).txtmessage.Text)
        End Using
    End Sub

    <Fact>
    Public Sub QuickInfoOpensTheInfoWindow()
        Using store As New LogStore()
            store.Form.QuickInfoToolStripMenuItem.PerformClick()
            ' No timer is armed, so the click must return with Info already shown and exactly one
            ' of it open.
            Dim info = Application.OpenForms.OfType(Of Info)().Single()
            Assert.True(info.Visible)
            Assert.Equal("Quick Info", info.Text)
            info.Close()
        End Using
    End Sub
End Class
