Imports System.IO

''' <summary>
''' The trace window (Ctrl+T): shows the trace log, read-only.
''' </summary>
Public Class tracer
    Inherits Form

    Friend WithEvents metin As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill}

    Public Sub New()
        Text = "Trace"
        Size = New Size(640, 480)
        Icon = My.Resources.appicon
        Controls.Add(metin)
        ' Pushes buffered trace lines into the log file, so the text read below ends with the
        ' latest entry.
        Trace.Flush()
        ' Main's trace listener keeps the log open for writing, so this read must share write
        ' access or the open fails.
        Using Reader As New StreamReader(New FileStream(dd_trace, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            metin.Text = Reader.ReadToEnd
        End Using
    End Sub
End Class
