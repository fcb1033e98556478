Imports BlackBox

Public Class StartTests

    <Fact>
    Public Sub MainFormLoadsAndCloses()
        Dim Settings As String = NewSettings()
        Dim Form As gövde = Open(Settings)
        Assert.True(Form.Tabs.Visible)
        Assert.True(Form.menü.Visible)
        Assert.Equal(6, Form.Tabs.TabCount)
        Assert.Equal("1500", dd_ayar.GetValue("refresh"))
        Close(Form)
        Assert.True(dd_close)
    End Sub

End Class
