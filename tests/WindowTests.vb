Public Class WindowTests

    <Fact>
    Public Sub DoubleClickingAnEntryShowsItsDetails()
        Using store As New LogStore()
            store.Form.twlogs.SelectedNode = store.LogNode("Alpha")
            store.Form.listevent.Items(1).Selected = True
            Dim shown As LogView = Nothing
            LogStore.Answer(Sub(dialog)
                                shown = dialog
                                dialog.Close()
                            End Sub)
            GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(store.Form.listevent, {EventArgs.Empty})
            Assert.Equal("AlphaSource", shown.txtsource.Text)
            Assert.Equal("102", shown.txtid.Text)
            Assert.Equal("Warning message", shown.txtmessage.Text)
            Assert.Equal("Warning", shown.txttype.Text)
        End Using
    End Sub

    <Fact>
    Public Sub QuickInfoOpensTheInfoWindow()
        Using store As New LogStore()
            store.Form.QuickInfoToolStripMenuItem.PerformClick()
            Dim info = Application.OpenForms.OfType(Of Info)().Single()
            Assert.True(info.Visible)
            Assert.Equal("Quick Info", info.Text)
            info.Close()
        End Using
    End Sub
End Class
