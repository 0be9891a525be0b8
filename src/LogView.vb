Public Class LogView

    ' Shows one entry's details; the event ID is the InstanceId, as the list in Main shows it.
    Public Sub Populate(ByVal dEntry As EventLogEntry)
        txttype.Text = dEntry.EntryType.ToString
        txtdate.Text = dEntry.TimeGenerated.ToShortDateString
        txttime.Text = dEntry.TimeGenerated.ToShortTimeString
        txtsource.Text = dEntry.Source
        txtid.Text = dEntry.InstanceId
        txtuser.Text = dEntry.UserName
        txtcomputer.Text = dEntry.MachineName
        txtcategory.Text = dEntry.Category
        txtmessage.Text = dEntry.Message
    End Sub
End Class
