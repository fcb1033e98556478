' Keeps string settings as item elements with key and value attributes under a configuration root
' in a config.xml file, loading that file or creating it when the object is built. Both
' constructors set the folder path and then call the loader. Every SetValue writes the whole
' document back to disk. A newly created file starts with an interface-language entry chosen from
' the current culture.
Imports System.Xml
Imports System.IO

Class CreaSet
    Dim dd_xml As XmlDocument
    Dim dd_path As String

    Sub New()
        Trace.WriteLine("Create Settings")
        dd_path = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & My.Application.Info.ProductName & "\"
        fonksiyon_load()
    End Sub

    Sub New(ByVal ConfigPath As String)
        Trace.WriteLine("Create Settings")
        ' The file name is appended directly, so ConfigPath must end with a directory separator.
        dd_path = ConfigPath
        fonksiyon_load()
    End Sub

    Private Sub fonksiyon_load()
        If Directory.Exists(dd_path) = False Then Directory.CreateDirectory(dd_path)

        dd_xml = New XmlDocument()
        ' With no resolver, the loader does not fetch external resources such as DTDs referenced
        ' by the file.
        dd_xml.XmlResolver = Nothing
        If File.Exists(dd_path & "config.xml") Then
            dd_xml.Load(dd_path & "config.xml")
        Else
            dd_xml.AppendChild(dd_xml.CreateXmlDeclaration("1.0", "utf-8", vbNullString))
            Dim docEl As XmlNode = dd_xml.CreateElement("configuration")
            ' The root must be appended before the SetValue calls below, because SetValue looks
            ' items up under DocumentElement.
            dd_xml.AppendChild(docEl)
            ' Only exact names match; for example "de-CH" gives "de", while "zh" or "en-US" fall
            ' to "en".
            Select Case System.Globalization.CultureInfo.CurrentCulture.Name
                'Türkiye
                Case "tr", "tr-TR"
                    SetValue("arayüz", "tr")

                'Almanya / Avusturya
                Case "de", "de-DE", "de-AT", "de-LI", "de-LU", "de-CH"
                    SetValue("arayüz", "de")

                'Fransa / Belçika
                Case "fr", "fr-FR", "fr-BE", "fr-CA", "fr-LU", "fr-MC", "fr-CH"
                    SetValue("arayüz", "fr")

                'Çin
                Case "zh-CN", "zh-HK", "zh-MO", "zh-CHS", "zh-SG", "zh-TW", "zh-CHT"
                    SetValue("arayüz", "cn")

                Case Else
                    SetValue("arayüz", "en")
            End Select
            dd_xml.Save(dd_path & "config.xml")
        End If
    End Sub

    Public Function GetValue(ByVal Key As String) As String
        Dim xnet As XmlNode = dd_xml.DocumentElement.SelectSingleNode("item[@key=""" & Key & """]")

        ' A missing key and an empty stored value both come back as "".
        If xnet Is Nothing Then Return ""

        Return xnet.Attributes.GetNamedItem("value").Value
    End Function

    Public Sub SetValue(ByVal Key As String, ByVal Value As String)
        Dim xnet As XmlElement = dd_xml.DocumentElement.SelectSingleNode("item[@key=""" & Key & """]")

        If xnet Is Nothing Then
            xnet = dd_xml.CreateElement("item")
            xnet.SetAttribute("key", Key)
            xnet.SetAttribute("value", Value)
            dd_xml.DocumentElement.AppendChild(xnet)
        Else
            xnet.Attributes.GetNamedItem("value").Value = Value
        End If

        ' Saving on each call keeps the file current, but a batch of updates rewrites it once per
        ' key.
        dd_xml.Save(dd_path & "config.xml")
    End Sub

    Public Function GetAllXml() As String
        Return dd_xml.DocumentElement.InnerXml
    End Function

    Public Function GetAllText() As String
        Dim yapici As New System.Text.StringBuilder
        For Each xsat As XmlNode In dd_xml.DocumentElement.ChildNodes
            ' For example, the item with key arayüz and value tr becomes the line "arayüz: tr".
            yapici.AppendLine(xsat.Attributes.GetNamedItem("key").Value & ": " & xsat.Attributes.GetNamedItem("value").Value)
        Next
        Return yapici.ToString
    End Function

End Class
