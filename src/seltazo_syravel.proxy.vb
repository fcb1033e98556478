''' <summary>
''' Edits the proxy settings held by dd_ayar: on load the fields are filled from the stored keys,
''' and Save writes every field back under the same keys and then closes the form.
''' </summary>
Public Class proxy

    Private Sub proxy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sunucu.Text = dd_ayar.GetValue("proxy")
        ' The optional keys are applied only when non-empty, so missing values keep the designer
        ' defaults; "proxy" itself is assigned unconditionally.
        If dd_ayar.GetValue("proxy port") <> "" Then port.Text = dd_ayar.GetValue("proxy port")
        ' The stored string is converted to Boolean for Checked.
        If dd_ayar.GetValue("proxy local") <> "" Then local.Checked = dd_ayar.GetValue("proxy local")
        If dd_ayar.GetValue("proxy ad") <> "" Then ad.Text = dd_ayar.GetValue("proxy ad")
        If dd_ayar.GetValue("proxy parola") <> "" Then parola.Text = dd_ayar.GetValue("proxy parola")
    End Sub

    Private Sub kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kaydet.Click
        dd_ayar.SetValue("proxy", sunucu.Text)
        dd_ayar.SetValue("proxy port", port.Text)
        ' All five keys are written even when empty, matching what load reads back.
        dd_ayar.SetValue("proxy local", local.Checked)
        dd_ayar.SetValue("proxy ad", ad.Text)
        dd_ayar.SetValue("proxy parola", parola.Text)
        Me.Close()
    End Sub
End Class
