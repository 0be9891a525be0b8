' Test helper: a small event log store in a temporary folder, written through EventLog itself,
' and a Main form shown on it as the program shows it.
Public Class LogStore
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public ReadOnly Form As Main

    Public Sub New()
        Environment.SetEnvironmentVariable("MONO_EVENTLOG_TYPE", "local:" & Folder)
        EventLog.CreateEventSource("AlphaSource", "Alpha")
        EventLog.CreateEventSource("BetaSource", "Beta")
        For Each type As EventLogEntryType In {EventLogEntryType.Error, EventLogEntryType.Warning, EventLogEntryType.Information,
                                               EventLogEntryType.FailureAudit, EventLogEntryType.SuccessAudit, EventLogEntryType.Error}
            EventLog.WriteEntry("AlphaSource", type.ToString & " message", type, 100 + CInt(type))
        Next
        EventLog.WriteEntry("BetaSource", "Beta message", EventLogEntryType.Information, 7)
        Form = New Main()
        Form.Show()
    End Sub

    Public Function LogNode(ByVal name As String) As TreeNode
        Return Form.twlogs.Nodes(0).Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = name)
    End Function

    ' Runs answer on the first window that opens beside Main, once the program shows it modally.
    Public Shared Sub Answer(ByVal answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) Not TypeOf f Is Main AndAlso f.Visible)
                                   If dialog Is Nothing Then Exit Sub
                                   timer.Stop()
                                   answer(dialog)
                               End Sub
        timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Directory.Delete(Folder, True)
    End Sub
End Class
