Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Management
Imports System.Net.NetworkInformation
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports Microsoft.Win32

''' <summary>
''' Program-wide state, the start and the shared helpers of every form.
''' </summary>
Module modul

#Region "Alanlar"
    Friend dd_ayar As CreaSet
    Public dd_sdk As CPUIDSDK
    Public dd_gövde As gövde
    Public dd_ocp As OverclockPanel
    Public dd_lang As Hashtable
    Public dd_soft As String = "blackbox"
    Public dd_derleme As Derleme = Derleme.Final
    Public dd_windows As WindowsType
    Public dd_render As Boolean = True
    Public dd_aero As Boolean
    Public dd_margin As Integer
    Public dd_probe As Boolean
    Public dd_loading As Boolean = True
    Public dd_first As Boolean
    Public dd_close As Boolean
    Public dd_trace As String
    Public dd_apppath As String = AppDomain.CurrentDomain.BaseDirectory
    Public dd_dynamic As New StringBuilder
    Public dd_text As StringBuilder
    Public dd_textitems As New List(Of String())
    Public dd_dataxml As XmlDocument
    <ThreadStatic()> Public dd_win32 As ManagementObject
    Public dd_cpucore As Integer
    Public dd_cpumax As Single
    Public dd_rammax As Single
    Public dd_sürüm As Integer
    Public dd_gfx As XmlNode
    Public dd_gfxxml As XmlDocument
    Public dd_hdd As XmlNode
    Public dd_hddxml As XmlDocument
    Public dd_network As XmlDocument
    Public dd_winsat As XmlDocument
    Public dd_infobar As XmlNodeList
    ''' <summary>
    ''' Logo keys in match order: the first key found in the mainboard vendor wins.
    ''' </summary>
    Public dd_mbologo() As String = {"abit", "acer", "asrock", "asus", "biostar", "dell", "dfi", "ecs", "epox", "foxconn", "fujitsu", "gigabyte", "hp", "intel", "lenovo", "micro_star", "palit", "sapphire", "toshiba", "vaio"}
    ''' <summary>
    ''' Slot 0 total processor time, slot 1 memory, slots 2 and up one per core.
    ''' </summary>
    Public dd_counter(1) As PerformanceCounter
    Public dd_registry As RegistryKey
    Public dd_cmd As Process
    Public dd_popup As Point
    Public dd_uploadmesaj As String
    Public dd_uploadresult As String

    Public sensor_cputmp As sensor
    Public sensor_cpufan As sensor
    Public sensor_cputdp As sensor
    Public sensor_mbotmp As sensor
    Public sensor_mbofan As sensor
    Public sensor_hddtmp As sensor
    Public sensor_hdd() As sensor

    Public Enum Derleme
        Beta
        RMA
        Final
    End Enum

    Public Enum WindowsType
        XP
        Vista
        Win7
    End Enum

    ''' <summary>
    ''' The DWM MARGINS structure, in its field order.
    ''' </summary>
    Public Structure AeroMargins
        Public aero_left As Integer
        Public aero_right As Integer
        Public aero_top As Integer
        Public aero_bottom As Integer
    End Structure

    <DllImport("dwmapi.dll")> _
    Public Sub DwmIsCompositionEnabled(ByRef Enabled As Boolean)
    End Sub

    <DllImport("dwmapi.dll")> _
    Public Sub DwmExtendFrameIntoClientArea(ByVal Handle As IntPtr, ByRef Margins As AeroMargins)
    End Sub
#End Region

#Region "Başlangıç"
    ''' <summary>
    ''' Starts the trace log and the settings, then runs the main form. The switch /probe shows the
    ''' probe window after loading. Unhandled errors open the crash dialog.
    ''' </summary>
    Public Sub Main(ByVal Args() As String)
        dd_trace = dd_apppath & "trace.log"
        Trace.Listeners.Add(New TextWriterTraceListener(New StreamWriter(New FileStream(dd_trace, FileMode.Create, FileAccess.Write, FileShare.ReadWrite))))
        Trace.AutoFlush = True
        Trace.WriteLine("BlackBox " & My.Application.Info.Version.ToString & " " & Now)
        dd_probe = Array.IndexOf(Args, "/probe") >= 0
        dd_ayar = New CreaSet()
        Application.EnableVisualStyles()
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
        AddHandler Application.ThreadException, AddressOf ErrorDialog
        Application.Run(New gövde)
    End Sub

    ''' <summary>
    ''' Close ends the program; Continue returns to it.
    ''' </summary>
    Public Sub ErrorDialog(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        Trace.WriteLine("Hata: " & e.Exception.ToString)
        Dim Dialog As New hata
        Dialog.detay.Text = e.Exception.ToString
        If Dialog.ShowDialog() = DialogResult.OK Then Application.Exit()
    End Sub
#End Region

#Region "Veri gösterimi"
    ''' <summary>
    ''' The text DataBind shows: Value (formatted with Format when it is a number) and Suffix, or
    ''' "-" when there is no value: Nothing, an empty text, or the SDK's undefined zero. An
    ''' XmlAttribute is replaced by its value.
    ''' </summary>
    Private Function BindText(ByRef Value As Object, ByVal Suffix As String, ByVal Format As String) As String
        If TypeOf Value Is XmlAttribute Then Value = DirectCast(Value, XmlAttribute).Value
        If Value Is Nothing OrElse CStr(Value) = "" OrElse (Not TypeOf Value Is String AndAlso IsNumeric(Value) AndAlso CDbl(Value) = 0) Then Return "-"
        If Format <> "" AndAlso IsNumeric(Value) Then Return CDbl(Value).ToString(Format) & Suffix
        Return CStr(Value) & Suffix
    End Function

    ''' <summary>
    ''' Shows a value in Target (see BindText) and keeps the raw value in Tag.
    ''' </summary>
    <Extension()> _
    Public Sub DataBind(ByVal Target As TextBox, ByVal Value As Object, Optional ByVal Suffix As String = "", Optional ByVal Format As String = "")
        Target.Text = BindText(Value, Suffix, Format)
        Target.Tag = Value
    End Sub

    <Extension()> _
    Public Sub DataBind(ByVal Target As Label, ByVal Value As Object, Optional ByVal Suffix As String = "", Optional ByVal Format As String = "")
        Target.Text = BindText(Value, Suffix, Format)
        Target.Tag = Value
    End Sub

    <Extension()> _
    Public Sub DataBind(ByVal Target As ListViewItem, ByVal Value As Object, Optional ByVal Suffix As String = "", Optional ByVal Format As String = "")
        Target.Text = BindText(Value, Suffix, Format)
        Target.Tag = Value
    End Sub

    <Extension()> _
    Public Sub DataBind(ByVal Target As ListViewItem.ListViewSubItem, ByVal Value As Object, Optional ByVal Suffix As String = "", Optional ByVal Format As String = "")
        Target.Text = BindText(Value, Suffix, Format)
    End Sub

    ''' <summary>
    ''' DataBind for live readings; each reading is also written to the refresh log.
    ''' </summary>
    <Extension()> _
    Public Sub DynamicDataBind(ByVal Target As TextBox, ByVal Value As Object, Optional ByVal Suffix As String = "", Optional ByVal Format As String = "")
        DataBind(Target, Value, Suffix, Format)
        dd_dynamic.AppendLine(Target.Name & ": " & Target.Text)
    End Sub

    <Extension()> _
    Public Sub DynamicDataBind(ByVal Target As ListViewItem.ListViewSubItem, ByVal Value As Object, Optional ByVal Suffix As String = "", Optional ByVal Format As String = "")
        DataBind(Target, Value, Suffix, Format)
        dd_dynamic.AppendLine(Target.Text)
    End Sub

    ''' <summary>
    ''' How far Current is above or below Stock, in percent; red above stock.
    ''' </summary>
    <Extension()> _
    Public Sub OCDrawing(ByVal Target As TextBox, ByVal Current As Double, ByVal Stock As Double)
        If Current = 0 OrElse Stock = 0 Then
            Target.Text = "-"
            Target.ForeColor = SystemColors.HotTrack
            Exit Sub
        End If
        Dim Percent As Double = (Current - Stock) / Stock * 100
        Target.Text = Percent.ToString("+#0.00;-#0.00;0.00") & " %"
        Target.ForeColor = If(Percent > 0, Color.Red, SystemColors.HotTrack)
    End Sub

    Public Sub CounterCreate(ByVal Slot As Integer, ByVal Category As String, ByVal Counter As String, ByVal Instance As String)
        If dd_counter.Length <= Slot Then ReDim Preserve dd_counter(Slot)
        Try
            dd_counter(Slot) = New PerformanceCounter(Category, Counter, Instance, True)
            dd_counter(Slot).NextValue()
        Catch ex As Exception
            dd_counter(Slot) = Nothing
            Trace.WriteLine("Counter " & Category & "/" & Counter & "/" & Instance & ": " & ex.GetBaseException.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The counter's value in percent, "-" without a counter.
    ''' </summary>
    Private Function CounterText(ByVal Slot As Integer) As String
        If Slot >= dd_counter.Length OrElse dd_counter(Slot) Is Nothing Then Return "-"
        Try
            Return dd_counter(Slot).NextValue().ToString("#0") & " %"
        Catch ex As Exception
            Return "-"
        End Try
    End Function

    <Extension()> _
    Public Sub CounterBind(ByVal Target As TextBox, ByVal Slot As Integer)
        Target.Text = CounterText(Slot)
    End Sub

    <Extension()> _
    Public Sub CounterBind(ByVal Target As ListViewItem.ListViewSubItem, ByVal Slot As Integer)
        Target.Text = CounterText(Slot)
    End Sub

    Public Function ZeroAddForName(ByVal Number As Integer, ByVal Width As Integer) As String
        Return CStr(Number).PadLeft(Width, "0"c)
    End Function

    ''' <summary>
    ''' A timing in ns times the clock in GHz gives clock cycles, rounded up to a whole cycle.
    ''' </summary>
    Public Function MathSPD(ByVal Timing As Double, ByVal Factor As Double) As Integer
        Return CInt(Math.Ceiling(Math.Round(Timing * Factor, 1)))
    End Function

    Public Function MathWinsat(ByVal Score As Single, ByVal Best As Single, ByVal Width As Integer) As Integer
        If Best = 0 Then Return 0
        Return CInt(Score / Best * Width)
    End Function
#End Region

#Region "WMI"
    Public Function GetManagementClass(ByVal ClassName As String) As ManagementClass
        Return New ManagementClass(ClassName)
    End Function

    Public Function GetManagementObject(ByVal ClassName As String, ByVal Index As Integer) As ManagementObject
        Try
            Dim Count As Integer = 0
            For Each Instance As ManagementObject In GetManagementClass(ClassName).GetInstances()
                If Count = Index Then Return Instance
                Count += 1
            Next
        Catch ex As Exception
            Trace.WriteLine("WMI " & ClassName & ": " & ex.GetBaseException.Message)
        End Try
        Return Nothing
    End Function

    Public Function GetWin32String(ByVal Name As String) As String
        Try
            If dd_win32 IsNot Nothing AndAlso dd_win32(Name) IsNot Nothing Then Return CStr(dd_win32(Name)).Trim
        Catch ex As Exception
            Trace.WriteLine("WMI " & Name & ": " & ex.GetBaseException.Message)
        End Try
        Return ""
    End Function

    Public Function GetWin32Integer(ByVal Name As String) As Long
        Dim Value As String = GetWin32String(Name)
        If IsNumeric(Value) Then Return CLng(Value)
        Return 0
    End Function

    ''' <summary>
    ''' The system slots, one line: "PCI-E x16 (In Use), PCI (Available)".
    ''' </summary>
    Public Function GetWin32Slots() As String
        Dim Slots As New List(Of String)
        Try
            For Each Slot As ManagementObject In GetManagementClass("Win32_SystemSlot").GetInstances()
                Slots.Add(CStr(Slot("SlotDesignation")) & If(Slot("CurrentUsage") Is Nothing, "", " (" & CStr(Slot("CurrentUsage")) & ")"))
            Next
        Catch ex As Exception
            Trace.WriteLine("WMI Win32_SystemSlot: " & ex.GetBaseException.Message)
        End Try
        Return String.Join(", ", Slots.ToArray)
    End Function

    ''' <summary>
    ''' Real adapters that are up; loopback and tunnels are left out.
    ''' </summary>
    Public Function AdapterCheck(ByVal Adapter As NetworkInterface) As Boolean
        Return Adapter.OperationalStatus = OperationalStatus.Up AndAlso Adapter.NetworkInterfaceType <> NetworkInterfaceType.Loopback AndAlso Adapter.NetworkInterfaceType <> NetworkInterfaceType.Tunnel
    End Function
#End Region

#Region "Web ve kodlama"
    ''' <summary>
    ''' POSTs Data (form-encoded) when given, GETs otherwise, through the saved proxy settings, and
    ''' returns the body. A failure returns "error " and the reason.
    ''' </summary>
    Public Function WebRequest(ByVal Url As String, ByVal Data As String) As String
        Try
            Dim Request As Net.HttpWebRequest = Net.WebRequest.Create(Url)
            If dd_ayar.GetValue("proxy") <> "" Then
                Dim Port As Integer = 80
                If IsNumeric(dd_ayar.GetValue("proxy port")) Then Port = CInt(dd_ayar.GetValue("proxy port"))
                Dim Proxy As New Net.WebProxy(dd_ayar.GetValue("proxy"), Port)
                Proxy.BypassProxyOnLocal = dd_ayar.GetValue("proxy local") = "True"
                If dd_ayar.GetValue("proxy ad") <> "" Then Proxy.Credentials = New Net.NetworkCredential(dd_ayar.GetValue("proxy ad"), dd_ayar.GetValue("proxy parola"))
                Request.Proxy = Proxy
            End If
            If Data <> "" Then
                Dim Bytes As Byte() = Encoding.UTF8.GetBytes(Data)
                Request.Method = "POST"
                Request.ContentType = "application/x-www-form-urlencoded"
                Request.ContentLength = Bytes.Length
                Using Body As Stream = Request.GetRequestStream()
                    Body.Write(Bytes, 0, Bytes.Length)
                End Using
            End If
            Using Response As Net.WebResponse = Request.GetResponse(), Reader As New StreamReader(Response.GetResponseStream(), Encoding.UTF8)
                Return Reader.ReadToEnd
            End Using
        Catch ex As Exception
            Trace.WriteLine("WebRequest " & Url & ": " & ex.GetBaseException.Message)
            Return "error " & ex.GetBaseException.Message
        End Try
    End Function

    Public Function Base64Encode(ByVal Text As String) As String
        Return Convert.ToBase64String(Encoding.UTF8.GetBytes(Text))
    End Function

    Public Function Base64Decode(ByVal Text As String) As String
        Return Encoding.UTF8.GetString(Convert.FromBase64String(Text))
    End Function

    Private Const dd_base64 As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789+/"

    ''' <summary>
    ''' The data-file encoding of Base64 text: each Base64 character moves Shift places along the
    ''' Base64 alphabet; padding stays.
    ''' </summary>
    Private Function CreaShift(ByVal Text As String, ByVal Shift As Integer) As String
        Dim Result As New StringBuilder(Text.Length)
        For Each Character As Char In Text
            Dim Index As Integer = dd_base64.IndexOf(Character)
            Result.Append(If(Index < 0, Character, dd_base64((Index + Shift + 64) Mod 64)))
        Next
        Return Result.ToString
    End Function

    Public Function CreaEncode(ByVal Text As String) As String
        Return CreaShift(Text, 13)
    End Function

    Public Function CreaDecode(ByVal Text As String) As String
        Return CreaShift(Text, -13)
    End Function

    Private Function HexDigest(ByVal Algorithm As HashAlgorithm, ByVal Text As String) As String
        Dim Result As New StringBuilder
        For Each Value As Byte In Algorithm.ComputeHash(Encoding.UTF8.GetBytes(Text))
            Result.Append(Value.ToString("x2"))
        Next
        Return Result.ToString
    End Function

    Public Function GetSHA1(ByVal Text As String) As String
        Return HexDigest(SHA1.Create(), Text)
    End Function

    Public Function GetMD5(ByVal Text As String) As String
        Return HexDigest(MD5.Create(), Text)
    End Function

    Public Function HtmlEncode(ByVal Text As String) As String
        Return Web.HttpUtility.HtmlEncode(Text)
    End Function
#End Region

#Region "Arayüz"
    ''' <summary>
    ''' Saves a picture of Form as a PNG on the Desktop, named from Name and the time.
    ''' </summary>
    Public Sub CaptureForm(ByVal Form As Form, ByVal Name As String)
        Dim Picture As New Bitmap(Form.Width, Form.Height)
        ' A copy of the screen (Mono's DrawToBitmap paints the form's background without its
        ' controls), after repainting what a closed menu covered.
        Form.Refresh()
        Application.DoEvents()
        Using Canvas As Graphics = Graphics.FromImage(Picture)
            Canvas.CopyFromScreen(Form.Location, Point.Empty, Form.Size)
        End Using
        Dim Dosya As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.Desktop, Name & "-" & Now.Year & "-" & ZeroAddForName(Now.Month, 2) & "-" & ZeroAddForName(Now.Day, 2) & "-" & ZeroAddForName(Now.Hour, 2) & "-" & ZeroAddForName(Now.Minute, 2) & "-" & ZeroAddForName(Now.Second, 2) & ".png")
        Trace.WriteLine("Ekran görüntüsü: " & Dosya)
        Picture.Save(Dosya, Imaging.ImageFormat.Png)
        Picture.Dispose()
    End Sub

    ''' <summary>
    ''' Loads the language file of the setting "arayüz": each control element sets the caption of
    ''' the controls and menu items of that Name, and of the column header of that field name; the
    ''' item elements are the messages, returned by their key.
    ''' </summary>
    Public Function RenderTextField(ByVal Form As Form) As Hashtable
        Dim Language As New XmlDocument
        Language.LoadXml(CStr(My.Resources.ResourceManager.GetObject("gövde_" & dd_ayar.GetValue("arayüz"))))
        Dim Captions As New Hashtable
        For Each Caption As XmlNode In Language.DocumentElement.SelectNodes("control")
            Captions(Caption.Attributes("name").Value) = Caption.InnerText
        Next
        For Each Field As Reflection.FieldInfo In Form.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
            Dim Value As Object = Field.GetValue(Form)
            Dim Key As String
            If TypeOf Value Is ListView Then
                RemoveHandler DirectCast(Value, ListView).VisibleChanged, AddressOf ListShown
                AddHandler DirectCast(Value, ListView).VisibleChanged, AddressOf ListShown
            End If
            If TypeOf Value Is Control OrElse TypeOf Value Is ToolStripItem Then
                Key = Value.Name
            ElseIf TypeOf Value Is ColumnHeader Then
                Key = Field.Name.TrimStart("_"c)
            Else
                Continue For
            End If
            If Captions.ContainsKey(Key) Then Value.Text = Captions(Key)
        Next
        Dim Texts As New Hashtable
        For Each Item As XmlNode In Language.DocumentElement.SelectNodes("item")
            Texts(Item.Attributes("key").Value) = Item.InnerText
        Next
        Return Texts
    End Function

    ''' <summary>
    ''' Under Mono a list's column headers that change while the list sits on a hidden tab are drawn
    ''' blank when the tab is shown again; hiding and showing the header control repaints them.
    ''' </summary>
    Private Sub ListShown(ByVal sender As Object, ByVal e As EventArgs)
        Dim Field As Reflection.FieldInfo = GetType(ListView).GetField("header_control", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        If Field Is Nothing OrElse Not sender.Visible Then Exit Sub
        Dim Header As Control = Field.GetValue(sender)
        If Header.Visible Then Header.Visible = False : Header.Visible = True
    End Sub

    ''' <summary>
    ''' Appends a "label: value" line to dd_text and the pair to dd_textitems (func_xml reads the
    ''' pairs: labels and values may hold ": " themselves).
    ''' </summary>
    Public Sub TextCollect(ByVal Label As String, ByVal Value As String)
        dd_text.AppendLine(Label & ": " & Value)
        dd_textitems.Add(New String() {Label, Value})
    End Sub

    Public Sub TextCollect(ByVal Row As ListViewItem)
        TextCollect(Row.Text & " / " & Row.SubItems(1).Text, Row.SubItems(2).Text)
    End Sub

    ''' <summary>
    ''' Adds a row to the performance list: group and test from the language file (a test that is no
    ''' key is shown as it is) and an empty result.
    ''' </summary>
    Public Sub CreateWinsatItem(ByVal Image As Integer, ByVal GroupKey As String, ByVal TestKey As String)
        Dim Row As New ListViewItem(CStr(dd_lang(GroupKey)), Image)
        Row.SubItems.Add(If(dd_lang.ContainsKey(TestKey), CStr(dd_lang(TestKey)), TestKey))
        Row.SubItems.Add("")
        dd_gövde.winsat_test.Items.Add(Row)
    End Sub

    ''' <summary>
    ''' Writes the value of that node of the results file and its unit into the row's result column.
    ''' </summary>
    Public Sub GetWinsatMetric(ByVal Row As Integer, ByVal XPath As String, Optional ByVal Unit As String = "")
        Dim Node As XmlNode = dd_winsat.DocumentElement.SelectSingleNode(XPath)
        If Node Is Nothing Then Exit Sub
        If Unit = "" AndAlso Node.Attributes("units") IsNot Nothing Then Unit = Node.Attributes("units").Value
        dd_gövde.winsat_test.Items(Row).SubItems(2).Text = Node.InnerText.Trim & " " & Unit
    End Sub

    Public Function GetWinsatScore(ByVal XPath As String) As Single
        Dim Node As XmlNode = dd_winsat.DocumentElement.SelectSingleNode(XPath)
        Dim Score As Single
        If Node IsNot Nothing AndAlso Single.TryParse(Node.InnerText.Trim, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Score) Then Return Score
        Return 0
    End Function
#End Region

End Module
