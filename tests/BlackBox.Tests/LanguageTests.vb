Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports System.Xml
Imports BlackBox

Public Class LanguageTests

    ''' <summary>
    ''' Resource suffixes checked below; "gövde_" plus each one must exist as a string resource for
    ''' the key comparison to read it.
    ''' </summary>
    Private Shared ReadOnly Languages As String() = {"tr", "en", "de", "fr", "it", "cn"}

    <Fact>
    Public Sub MenuSwitchesTheLanguage()
        ' The folder is kept so the saved language can be reread here and the form reopened in it
        ' at the end.
        Dim Settings As String = NewSettings("en")
        Dim Form As gövde = Open(Settings)
        Assert.True(Form.menü_en.Checked)
        Assert.Equal("Processor", Form.tab_cpu.Text)

        Form.menü_de.PerformClick()
        Assert.Equal("Prozessor", Form.tab_cpu.Text)
        Assert.Equal("Sprache", Form.menü_arayüz.Text)
        Assert.Equal("Kern", Form.cpu_çekirdek_c.Text)
        Assert.Equal("Starten", Form.winsat_run.Text)
        Assert.Equal("Stopp", dd_lang("durdur"))
        Assert.Equal("SDK-Build: 7", Form.sdksürüm.Text)
        ' Under German the link shows its Tag with "/en" appended; under Turkish it shows the Tag
        ' unchanged, as checked after the next click.
        Assert.Equal(Form.hwmania.Tag & "/en", Form.hwmania.Text)
        ' The performance rows are built again in the new language.
        Assert.Equal("Prozessor", Form.winsat_test.Items(0).Text)
        Assert.Equal("Komprimierung", Form.winsat_test.Items(0).SubItems(1).Text)
        Assert.True(Form.menü_de.Checked)
        Assert.False(Form.menü_en.Checked)
        ' A new CreaSet on the same folder shows that the choice reached config.xml, not only the
        ' in-memory dd_ayar.
        Assert.Equal("de", New CreaSet(Settings).GetValue("arayüz"))

        ' Turkish alone keeps the link as it is.
        Form.menü_tr.PerformClick()
        Assert.Equal(Form.hwmania.Tag, Form.hwmania.Text)
        Assert.StartsWith("Sürüm: ", Form.sürüm.Text)
        ' Closing and reopening on the same settings makes the form start from the saved "arayüz"
        ' value.
        Close(Form)

        ' The next start opens in the chosen language.
        Form = Open(Settings)
        Assert.Equal("İşlemci", Form.tab_cpu.Text)
        Assert.True(Form.menü_tr.Checked)
        Close(Form)
    End Sub

    ''' <summary>
    ''' A form whose members stand for a caption with a key, one without, a menu item and a column
    ''' header (found by its field name).
    ''' </summary>
    Private Class Captions
        Inherits Form
        ''' <summary>
        ''' RenderTextField matches these Name values against the language keys; no_such_caption has
        ''' no key.
        ''' </summary>
        Friend Known As New Label With {.Name = "tab_cpu", .Text = "-"}
        Friend Unknown As New Label With {.Name = "no_such_caption", .Text = "-"}
        Friend Item As New ToolStripMenuItem With {.Name = "menü_arayüz", .Text = "-"}
        ''' <summary>
        ''' A column header has no Name here, so its key comes from the field name with the leading
        ''' underscore trimmed (cpu_hız_c), as in the key-coverage test below.
        ''' </summary>
        Friend _cpu_hız_c As New ColumnHeader With {.Text = "-"}
    End Class

    <Fact>
    Public Sub CaptionWithoutKeyStays()
        ' The test relies on RenderTextField taking the language from dd_ayar, so dd_ayar is
        ' pointed at German settings first.
        dd_ayar = New CreaSet(NewSettings("de"))
        Using Form As New Captions
            ' Besides filling captions, the call returns the messages as a table keyed by message
            ' name, for example "çalıştır".
            Dim Messages As Hashtable = RenderTextField(Form)
            Assert.Equal("Prozessor", Form.Known.Text)
            Assert.Equal("-", Form.Unknown.Text)
            Assert.Equal("Sprache", Form.Item.Text)
            Assert.Equal("Takt", Form._cpu_hız_c.Text)
            Assert.Equal("Starten", Messages("çalıştır"))
        End Using
    End Sub

    ''' <summary>
    ''' Every language file holds the same captions and messages, none empty, and each caption names
    ''' a control, menu item or column of the main form.
    ''' </summary>
    <Fact>
    Public Sub LanguageFilesHoldTheSameKeys()
        ' dd_ayar is set before the form is built, as Open does; the form is only constructed to
        ' collect its member names, never shown.
        dd_ayar = New CreaSet(NewSettings())
        Dim Names As New HashSet(Of String)
        Using Form As New gövde
            ' Public and non-public instance fields are both read, so designer members are found
            ' whatever their access level.
            For Each Field As Reflection.FieldInfo In GetType(gövde).GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
                Dim Value As Object = Field.GetValue(Form)
                If TypeOf Value Is Control OrElse TypeOf Value Is ToolStripItem Then Names.Add(Value.Name)
                If TypeOf Value Is ColumnHeader Then Names.Add(Field.Name.TrimStart("_"c))
            Next
        End Using
        Dim First As String() = Nothing
        For Each Language As String In Languages
            Dim File As New XmlDocument
            File.LoadXml(CStr(Global.BlackBox.My.Resources.ResourceManager.GetObject("gövde_" & Language)))
            Dim Keys As New List(Of String)
            For Each Node As XmlNode In File.DocumentElement.ChildNodes
                If Node.NodeType <> XmlNodeType.Element Then Continue For
                ' The key is the element name plus its name attribute, or its key attribute when
                ' name is missing, e.g. "control tab_cpu"; an element with neither throws and
                ' fails the test.
                Dim Key As String = Node.Name & " " & If(Node.Attributes("name"), Node.Attributes("key")).Value
                Assert.False(Node.InnerText.Trim = "", Language & ": " & Key & " is empty")
                ' Only control entries have to name a form member; message entries are checked for
                ' text alone.
                If Node.Name = "control" Then Assert.True(Names.Contains(Node.Attributes("name").Value), Language & ": " & Key & " names nothing on the form")
                Keys.Add(Key)
            Next
            ' Sorting makes the order inside a file irrelevant; the arrays are compared whole, so
            ' a duplicated key also fails.
            Keys.Sort()
            ' The first language ("tr") sets the reference list; every later language must match
            ' it exactly.
            If First Is Nothing Then First = Keys.ToArray Else Assert.Equal(First, Keys.ToArray)
        Next
    End Sub

    ''' <summary>
    ''' The first start takes the language from the culture; later starts keep the saved one.
    ''' </summary>
    <Fact>
    Public Sub FirstStartTakesTheCulture()
        ' The thread's culture is restored in Finally so later tests on this thread do not inherit
        ' it.
        Dim Culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Try
            ' Each pair is a culture and the language it should give; it-IT expects "en", so an
            ' Italian culture does not pick "it" on a first start.
            For Each Pair As String() In {({"tr-TR", "tr"}), ({"de-CH", "de"}), ({"fr-CA", "fr"}), ({"zh-CN", "cn"}), ({"it-IT", "en"})}
                ' A fresh path with no config.xml, so CreaSet takes the first-start path.
                Dim Folder As String = Path.Combine(Harness.Folder, Guid.NewGuid.ToString("N")) & Path.DirectorySeparatorChar
                Thread.CurrentThread.CurrentCulture = New CultureInfo(Pair(0))
                Assert.Equal(Pair(1), New CreaSet(Folder).GetValue("arayüz"))
                ' The culture is switched to one that would give another language (tr-TR when "cn"
                ' is expected, zh-CN otherwise). If the value stays the same, it came from the
                ' saved settings and was not derived again; e.g. de-CH gives "de", then zh-CN
                ' still reads "de".
                Thread.CurrentThread.CurrentCulture = New CultureInfo(If(Pair(1) = "cn", "tr-TR", "zh-CN"))
                Assert.Equal(Pair(1), New CreaSet(Folder).GetValue("arayüz"))
            Next
        Finally
            Thread.CurrentThread.CurrentCulture = Culture
        End Try
    End Sub

End Class
