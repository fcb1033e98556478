Imports BlackBox

''' <summary>
''' Opens the main form on fresh settings and checks its tabs, menu and default refresh of 1500. A
''' close while the refresh worker is busy must be refused and must leave tracing working. A later
''' real close must set dd_close.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormLoadsAndCloses()
        Dim Settings As String = NewSettings()
        Dim Form As gövde = Open(Settings)
        Assert.True(Form.Tabs.Visible)
        Assert.True(Form.menü.Visible)
        Assert.Equal(6, Form.Tabs.TabCount)
        Assert.Equal("1500", dd_ayar.GetValue("refresh"))
        ' A close while the refresh runs is cancelled and leaves the trace log open.
        Dim Log As New TextWriterTraceListener(New IO.StringWriter)
        Trace.Listeners.Add(Log)
        Pump(Function() Form.bw_performans.IsBusy)
        Form.Close()
        Trace.WriteLine("after the cancelled close")
        Trace.Listeners.Remove(Log)
        Assert.True(Form.Visible)
        Assert.Contains("after the cancelled close", CStr(Log.Writer?.ToString))
        Close(Form)
        Assert.True(dd_close)
    End Sub

End Class
