''' <summary>
''' With the service host running, FrmCtz.BdiktConnection must open exactly one message box, with
''' the expected title and opening greeting; with the host stopped, its one box must give the
''' communication-failure text and leave the form's cursor at Default.
''' </summary>
Public Class ConnectionTests
    <Fact>
    Public Sub ShowsTheServiceReplyToTheGreeting()
        StartStandIn()
        Dim box = Assert.Single(Dialogs(Sub() Call New FrmCtz().BdiktConnection()))
        Assert.Equal("בדיקת התחברות", box.Text)
        Assert.StartsWith("שלום רב מביטוח לאומי", MessageText(box))
    End Sub

    <Fact>
    Public Sub UnreachableServiceShowsTheCommunicationMessage()
        StopStandIn()
        Dim form As New FrmCtz()
        Dim box = Assert.Single(Dialogs(Sub() form.BdiktConnection()))
        Assert.Equal("קיימת בעיית תקשורת, נא לבדוק חיבור לאינטרנט או לנסות שוב מאוחר יותר", MessageText(box))
        Assert.Equal(Cursors.Default, form.Cursor)
    End Sub
End Class
