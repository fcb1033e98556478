''' <summary>
''' Crash dialog that can send the error details, the trace log and the settings to a crash-report
''' service. The continue button is disabled while dd_loading is set. Sending first closes the trace
''' so its file can be read, then posts the encoded report and shows whether the reply signalled an
''' error.
''' </summary>
Public Class hata

    Private Sub hata_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Icon = My.Resources.appicon
        ' Continuing is not offered while loading is still in progress.
        If dd_loading Then devam.Enabled = False
    End Sub

    Private Sub rapor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rapor.Click
        ' Closes tracing first so the file at dd_trace can be opened and read in full.
        Trace.Close()
        Dim sr As New IO.StreamReader(dd_trace)
        Dim izler As String = sr.ReadToEnd
        sr.Close()

        izler &= vbCrLf & vbCrLf & dd_ayar.GetAllText()

        rapor.Enabled = False
        rapor.Text = "Sending..."
        ' Refresh repaints the disabled button before the request blocks the UI thread.
        rapor.Refresh()

        Dim data As New System.Text.StringBuilder
        data.Append("data[app]=" & My.Application.Info.Version.ToString)
        ' The confirm field is the lowercase SHA-1 of a fixed prefix joined to the application
        ' version.
        data.Append("&data[confirm]=" & GetSHA1("CONFIRM_SALT_PLACEHOLDER" & My.Application.Info.Version.ToString).ToLower)
        ' The details and trace are encoded the same way as the .dat export.
        data.Append("&data[info]=" & Web.HttpUtility.UrlEncode(CreaEncode(Base64Encode(detay.Text & vbCrLf & izler))))

        Dim cevap As String = WebRequest("http://crashreports.example/reportCrash", data.ToString)

        ' Any reply containing "error" counts as a failure. The button stays disabled either way,
        ' so each dialog sends at most one report.
        If cevap.Contains("error") Then
            rapor.Text = "Sending Fail"
            Trace.WriteLine("Hata Raporu Gönderilemedi")
        Else
            rapor.Text = "Report Sent"
            Trace.WriteLine("Hata Raporu Gönderildi")
        End If
    End Sub
    Private Sub kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kapat.Click
        ' Returns OK to the code that showed the dialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

End Class
