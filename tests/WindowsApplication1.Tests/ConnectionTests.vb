Public Class ConnectionTests
    <Fact>
    Public Sub ShowsTheServiceReplyToTheGreeting()
        StartStandIn()
        Dim box = Assert.Single(Dialogs(Sub() Call New FrmCtz().BdiktConnection()))
        Assert.Equal("בדיקת התחברות", box.Text)
        Assert.StartsWith("שלום רב מביטוח לאומי", MessageText(box))
    End Sub
End Class
