' Handles the main form's menu, tray icon, link, popup and closing events, and shows the result of
' the upload worker. Most menu handlers store a choice in dd_ayar and tick one item in its group.
' The language items also reload dd_lang and redraw the version labels, and the refresh items
' start bw_performans again when refresh was off. The save items fill dd_dataxml or dd_text
' through func_xml or func_txt before writing the chosen file. Closing is refused while any of the
' five background workers is busy; otherwise the counters, the SDK instance and tracing are shut
' down in that order.
Partial Public Class gövde
    Inherits System.Windows.Forms.Form

    Friend WithEvents hwmania_l As System.Windows.Forms.Label
    Friend WithEvents hwmania As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' Runs on the UI thread. An error saved by the worker in bw_upload_hata opens the crash
    ''' dialog and is cleared, so the next upload starts clean.
    ''' </summary>
    Private Sub bw_upload_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bw_upload.RunWorkerCompleted
        ' Stops the busy animation and hides the label for every outcome, before any dialog opens.
        animasyon.Enabled = False
        up_run_l.Visible = False

        If bw_upload_hata IsNot Nothing Then
            ' Wraps the saved message in a new Exception so ErrorDialog gets the usual
            ' thread-exception arguments.
            Dim dd_hata As New Exception(bw_upload_hata)
            bw_upload_hata = Nothing
            ErrorDialog(Me, New Threading.ThreadExceptionEventArgs(dd_hata))
            Exit Sub
        End If

        ' A non-empty dd_uploadmesaj takes precedence and is shown as it is; the server reply in
        ' dd_uploadresult is examined only when the message is empty.
        If dd_uploadmesaj = "" Then
            ' Any reply containing "error" counts as a coded failure. Codes 01 to 03 each get
            ' their own localized message, and anything else, such as "error 04", gets the generic
            ' one.
            If dd_uploadresult.Contains("error") Then
                Trace.WriteLine("Yüklemede sunucu iletişim hatası")
                Select Case dd_uploadresult
                    Case "error 01"
                        MessageBox.Show(dd_lang("upload_crash"), "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Case "error 02"
                        MessageBox.Show(dd_lang("upload_server"), "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Case "error 03"
                        MessageBox.Show(dd_lang("upload_response"), "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Case Else
                        MessageBox.Show(dd_lang("upload_unexpected"), "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End Select
            Else
                ' Any other reply is parsed as XML, and the root element's success attribute
                ' decides the outcome; LoadXml throws on a reply that is not well-formed.
                Dim dd_uploadxml As New Xml.XmlDocument
                dd_uploadxml.LoadXml(dd_uploadresult)

                If dd_uploadxml.DocumentElement.Attributes("success").Value = 1 Then
                    Trace.WriteLine("Yükleme başarılı")

                    ' On success, the current time and the id returned by the server are stored in
                    ' the settings.
                    dd_ayar.SetValue("lastupdate", Now())
                    dd_ayar.SetValue("id", dd_uploadxml.DocumentElement.Attributes("id").Value)

                    MessageBox.Show(dd_lang("upload_success"), "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    Trace.WriteLine("Yükleme başarısız")
                    MessageBox.Show(dd_lang("upload_fail"), "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
        Else
            MessageBox.Show(dd_uploadmesaj, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

#Region "Olaylar"
#Region "Menü"
    Private Sub menü_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü.Click
        ' Clearing Tag makes the screenshot item capture this form; any other Tag value makes it
        ' capture dd_ocp instead.
        menü_shot.Tag = ""
        ' Opens the menu 10 pixels right of and below the cursor.
        context.Show(MousePosition.X + 10, MousePosition.Y + 10)
    End Sub

    ''' <summary>
    ''' Shared by all six language items. Each item's Tag holds the language code that is saved here
    ''' and later compared with "tr".
    ''' </summary>
    Private Sub menü_arayüz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü_en.Click, menü_de.Click, menü_tr.Click, menü_fr.Click, menü_cn.Click, menü_it.Click
        Trace.WriteLine("Arayüz değiştirme: " & sender.Tag)

        ' Unticks every language item and then ticks the sender, so exactly one stays checked.
        For Each item As ToolStripMenuItem In menü_arayüz.DropDownItems
            item.Checked = False
        Next
        sender.Checked = True

        dd_ayar.SetValue("arayüz", sender.Tag)
        ' Rebuilds the string table for the new language; every dd_lang lookup below depends on
        ' this step running first.
        dd_lang = RenderTextField(Me)

        ' Resets the tab size and redraws the tabs so the headers take the new captions.
        Tabs.ItemSize = New Drawing.Size(104, 30)
        Tabs.Refresh()

        dd_sdk.DllVersion(dd_sürüm)
        sürüm.Text = dd_lang("sürüm") & ": " & My.Application.Info.Version.ToString
        ' Build numbers below 5 are also shown in brackets; with dd_sürüm 3 the label ends in "
        ' [3]".
        If dd_sürüm < 5 Then sürüm.Text &= " [" & dd_sürüm.ToString & "]"
        sdksürüm.Text = dd_lang("derleme") & ": " & dd_sürüm

        ' The Turkish interface uses the link Tag as it is; every other language appends "/en".
        If dd_ayar.GetValue("arayüz") = "tr" Then
            hwmania.Text = hwmania.Tag
        Else
            hwmania.Text = hwmania.Tag & "/en"
        End If

        winsat_start()
    End Sub

    Private Sub menü_shot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü_shot.Click
        context.Hide()

        ' menü_click clears Tag, so opening this item from the main menu captures the selected tab
        ' under its own caption.
        If menü_shot.Tag = "" Then
            CaptureForm(Me, Tabs.SelectedTab.Text)
        Else
            CaptureForm(dd_ocp, "OC Panel")
        End If
    End Sub

    Private Sub menü_ocp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü_ocp.Click
        Trace.WriteLine("OC Panel")
        ' A new panel is created on each click. Disabling the item afterwards keeps this handler
        ' from opening a second panel while this form is hidden.
        dd_ocp = New OverclockPanel
        dd_ocp.Text = Me.Text & " " & dd_ocp.Text
        dd_ocp.Show()
        Me.Hide()
        menü_ocp.Enabled = False
    End Sub

    Private Sub menü_dosya_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles menü_dosya.Click
        Trace.WriteLine("Dosyaya kaydetme")

        save_file.DefaultExt = "dat"
        save_file.Filter = dd_lang("hwmfile") & "|*.dat"
        save_file.FileName = "bb"

        If save_file.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' func_xml must run first because it fills dd_dataxml. That XML is then
            ' Base64-encoded, passed through CreaEncode and URL-encoded before it is written.
            Call func_xml()
            Dim sw As IO.StreamWriter
            sw = IO.File.CreateText(save_file.FileName)
            sw.Write(Web.HttpUtility.UrlEncode(CreaEncode(Base64Encode(dd_dataxml.InnerXml))))
            sw.Close()
        End If
    End Sub
    Private Sub menü_xml_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles menü_xml.Click
        Trace.WriteLine("XML'e kaydetme")

        save_file.DefaultExt = "xml"
        save_file.Filter = dd_lang("xmlfile") & "|*.xml"
        ' The dialog is shared by all three exports; clearing FileName stops the .dat default "bb"
        ' or an earlier name from being offered again.
        save_file.FileName = ""

        If save_file.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call func_xml()
            ' Saves dd_dataxml as plain XML, unlike the encoded .dat export.
            dd_dataxml.Save(save_file.FileName)
        End If
    End Sub
    Private Sub menü_metin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles menü_metin.Click
        Trace.WriteLine("TXT'e kaydetme")

        save_file.DefaultExt = "txt"
        save_file.Filter = dd_lang("txtfile") & "|*.txt"
        save_file.FileName = ""

        If save_file.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' func_txt fills dd_text, which is written out unchanged.
            Call func_txt()
            Dim sw As IO.StreamWriter
            sw = IO.File.CreateText(save_file.FileName)
            sw.Write(dd_text.ToString)
            sw.Close()
        End If
    End Sub

    ''' <summary>
    ''' The refresh setting holds an interval in milliseconds, or -1 when off. Each rate item
    ''' unticks the whole group and ticks itself.
    ''' </summary>
    Private Sub menü_refresh_kapalı_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü_refresh_kapalı.Click
        For Each item As ToolStripMenuItem In menü_refresh.DropDownItems
            item.Checked = False
        Next
        sender.Checked = True

        dd_ayar.SetValue("refresh", -1)
    End Sub
    Private Sub menü_refresh_yavaş_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü_refresh_yavaş.Click
        For Each item As ToolStripMenuItem In menü_refresh.DropDownItems
            item.Checked = False
        Next
        sender.Checked = True

        ' The previous value is read before it is overwritten. The worker starts only when refresh
        ' was -1 and the worker is not busy; switching between active rates just changes the
        ' stored interval.
        Dim lastrun As Integer = dd_ayar.GetValue("refresh")
        dd_ayar.SetValue("refresh", 5000)
        If lastrun = -1 AndAlso Not bw_performans.IsBusy Then bw_performans.RunWorkerAsync()
    End Sub
    Private Sub menü_refresh_normal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü_refresh_normal.Click
        For Each item As ToolStripMenuItem In menü_refresh.DropDownItems
            item.Checked = False
        Next
        sender.Checked = True

        Dim lastrun As Integer = dd_ayar.GetValue("refresh")
        dd_ayar.SetValue("refresh", 1500)
        If lastrun = -1 AndAlso Not bw_performans.IsBusy Then bw_performans.RunWorkerAsync()
    End Sub
    Private Sub menü_refresh_hızlı_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü_refresh_hızlı.Click
        For Each item As ToolStripMenuItem In menü_refresh.DropDownItems
            item.Checked = False
        Next
        sender.Checked = True

        Dim lastrun As Integer = dd_ayar.GetValue("refresh")
        dd_ayar.SetValue("refresh", 500)
        If lastrun = -1 AndAlso Not bw_performans.IsBusy Then bw_performans.RunWorkerAsync()
    End Sub
    Private Sub menü_refresh_gerçek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü_refresh_gerçek.Click
        For Each item As ToolStripMenuItem In menü_refresh.DropDownItems
            item.Checked = False
        Next
        sender.Checked = True

        Dim lastrun As Integer = dd_ayar.GetValue("refresh")
        ' Stores a zero interval. As with the other rates, the worker is started only when coming
        ' from -1.
        dd_ayar.SetValue("refresh", 0)
        If lastrun = -1 AndAlso Not bw_performans.IsBusy Then bw_performans.RunWorkerAsync()
    End Sub

    Private Sub menü_gadget_kapalı_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü_gadget_kapalı.Click
        menü_gadget_açık.Checked = False
        menü_gadget_kapalı.Checked = True
        ' Stores an empty value for off and "ok" for on; only turning it on calls gadget_start.
        dd_ayar.SetValue("gadget", "")
    End Sub
    Private Sub menü_gadget_açık_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü_gadget_açık.Click
        menü_gadget_açık.Checked = True
        menü_gadget_kapalı.Checked = False

        dd_ayar.SetValue("gadget", "ok")
        gadget_start()
    End Sub

    Private Sub menü_sayaç_kapalı_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü_sayaç_kapalı.Click
        menü_sayaç_açık.Checked = False
        menü_sayaç_kapalı.Checked = True
        ' The stored sense is the reverse of the gadget setting: "no" when off and an empty value
        ' when on.
        dd_ayar.SetValue("sayaç", "no")
    End Sub
    Private Sub menü_sayaç_açık_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü_sayaç_açık.Click
        menü_sayaç_açık.Checked = True
        menü_sayaç_kapalı.Checked = False
        dd_ayar.SetValue("sayaç", "")
    End Sub

    Private Sub menü_proxy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles menü_proxy.Click
        Trace.WriteLine("Proxy ayarları")

        ' Gives the proxy dialog localized labels before showing it modally.
        Dim ayar As New proxy
        ayar.Text = Me.Text & " " & menü_proxy.Text
        ayar.sunucu_l.Text = dd_lang("proxy_sunucu")
        ayar.port_l.Text = dd_lang("proxy_port")
        ayar.login_l.Text = dd_lang("proxy_login")
        ayar.local.Text = dd_lang("proxy_local")
        ayar.kaydet.Text = dd_lang("proxy_kaydet")
        ayar.kapat.Text = dd_lang("proxy_kapat")
        ayar.ShowDialog()
    End Sub
    Private Sub menü_kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menü_kapat.Click
        Me.Close()
    End Sub

#End Region
    Friend Sub notify_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles notify.MouseDoubleClick
        ' Double-clicking the tray icon toggles the main form between hidden and shown.
        If Me.Visible Then
            Trace.WriteLine("Notify hide")
            Me.Hide()
        Else
            Trace.WriteLine("Notify show")
            Me.Show()
        End If
    End Sub

    ''' <summary>
    ''' Each listed control keeps its target in Tag, and Process.Start opens it; a failure is only
    ''' written to the trace.
    ''' </summary>
    Private Sub ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles hwmania.LinkClicked, _
                                                                                        logo.Click, _
                                                                                        up_register.LinkClicked, _
                                                                                        up_forget.LinkClicked, _
                                                                                        valid.Click, bar_novalid.Click, bar_valid.Click, top10logo.Click
        Try
            Process.Start(sender.Tag)
        Catch ex As Exception
            Trace.WriteLine("ClickEvent: " & ex.GetBaseException.ToString)
        End Try
    End Sub

    Private Sub PopupMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles valid.MouseMove, ram_performans_i.MouseMove
        ' The text is set only when the popup first appears, so moving within the same control
        ' does not reassign it.
        If popup.Visible = False Then
            popup.Visible = True
            popup.BringToFront()
            popup.Text = sender.Tag
        End If

        dd_popup = Me.PointToClient(Cursor.Position)
        ' Flips the popup to the left of the cursor when less than its width remains to the right.
        ' With form width 800, cursor X 700 and popup width 150, it is placed at X 547.
        If Me.Width - dd_popup.X < popup.Width Then
            popup.Location = New Point((dd_popup.X) - popup.Width - 3, (dd_popup.Y) - 10)
        Else
            popup.Location = New Point((dd_popup.X) + 10, (dd_popup.Y) - 10)
        End If
    End Sub
    Private Sub PopupMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles valid.MouseLeave, ram_performans_i.MouseLeave
        popup.Visible = False
    End Sub

    Private Sub gövde_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Set before the busy checks, so it stays True even when the close is cancelled.
        dd_close = True

        If bw_performans.IsBusy Then e.Cancel = True
        If bw_upload.IsBusy Then e.Cancel = True
        If bw_web.IsBusy Then e.Cancel = True
        If bw_winsat.IsBusy Then e.Cancel = True
        If bw_yükleme.IsBusy Then e.Cancel = True
        ' A cancelled close keeps the counters, the library and the trace log for the running workers.
        If e.Cancel Then Exit Sub

        ' Skips null entries in dd_counter.
        For i As Integer = 0 To dd_counter.Length - 1
            If dd_counter(i) IsNot Nothing Then dd_counter(i).Close()
        Next

        If dd_sdk IsNot Nothing Then
            ' Closes the SDK before destroying its instance.
            dd_sdk.Close()
            dd_sdk.DestroyInstance()
        End If
        ' Closes tracing last, after the counters and the SDK.
        Trace.Close()
    End Sub

    Private Sub gövde_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Hides the tray icon so it does not remain after the form has closed.
        notify.Visible = False
    End Sub
#End Region

End Class
