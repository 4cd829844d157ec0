''' <summary>
''' Opens the program's error dialog straight from a hand-built ErrorInfo, without the service, and
''' checks what it shows and how it lays it out. Show passes the info to DisplayErrorInfo, catches
''' the single modal form with Dialogs and hands it to onOpen while it is still open. The dialog is
''' expected to remove the rows for empty fields and to stack the rest 7 pixels apart. Its title is
''' expected to follow whether Exists, CautionExist or neither is set.
''' </summary>
Public Class ErrorFormTests
    Private Shared Function Show(ByVal info As ErrorInfo, Optional ByVal onOpen As Action(Of Form) = Nothing) As ErrorForm
        Return DirectCast(Assert.Single(Dialogs(Sub() FrmCtz.DisplayErrorInfo(info), onOpen)), ErrorForm)
    End Function

    <Fact>
    Public Sub PrintButtonPrintsTheDialog()
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf").Length, 0)
        Show(New ErrorInfo With {.Exists = True, .Id = "1", .Number = 5, .Description = "שגיאה"},
             Sub(form) DirectCast(form.Controls("printButton"), Button).PerformClick())
        Dim deadline = Now.AddSeconds(60)
        ' AndAlso binds tighter than OrElse, so polling ends once a new PDF appears or after 60
        ' seconds; counting the files before the click keeps older PDFs from passing the test.
        Do Until Directory.Exists(folder) AndAlso Directory.GetFiles(folder, "*.pdf").Length > before OrElse Now > deadline
            Threading.Thread.Sleep(500)
        Loop
        Assert.True(Directory.GetFiles(folder, "*.pdf").Length > before)
    End Sub

    <Fact>
    Public Sub EmptyFieldsLoseTheirRowsAndTheRestStack()
        Dim form = Show(New ErrorInfo With {.Exists = True, .Id = "1", .Number = 5, .Description = "שגיאה", .Source = "מקור"})
        For Each name In {"textBoxSuggestedSolution", "labelSuggestedSolution", "textBoxCautionDescription", "labelCautionDescription", "textSystemErrorsDes", "labelSystemErrors"}
            Assert.False(form.Controls.ContainsKey(name), name)
        Next
        Assert.Equal(form.Controls("textBoxId").Bottom + 7, form.Controls("textBoxDescription").Top)
        Assert.Equal(form.Controls("textBoxDescription").Bottom + 7, form.Controls("textBoxSource").Top)
        Assert.Equal(form.Controls("textBoxSource").Bottom + 7, form.Controls("buttonOK").Top)
        Assert.Equal("שגיאה", form.Text)
    End Sub

    <Fact>
    Public Sub TitleJoinsErrorAndCaution()
        Dim form = Show(New ErrorInfo With {.Exists = True, .CautionExist = True, .Id = "1", .Description = "שגיאה", .CautionDescription = "התראה"})
        Assert.False(form.Controls.ContainsKey("textBoxNumber"))
        Assert.Equal("שגיאה/התראה", form.Text)
    End Sub

    <Fact>
    Public Sub NumberWithoutIdKeepsTheFirstRow()
        Dim form = Show(New ErrorInfo With {.Exists = True, .Number = 5, .Description = "שגיאה"})
        Assert.False(form.Controls.ContainsKey("textBoxId"))
        Assert.Equal(form.Controls("textBoxNumber").Bottom + 7, form.Controls("textBoxDescription").Top)
    End Sub

    <Fact>
    Public Sub ConfirmationWhenNeitherErrorNorCaution()
        Dim printShown As Boolean = True
        ' Visible is read inside onOpen because the form is already closed when Show returns;
        ' starting at True makes the assertion fail if onOpen never ran.
        Dim form = Show(New ErrorInfo(), Sub(f) printShown = f.Controls("printButton").Visible)
        Assert.False(printShown)
        Assert.Equal("נתוני אזרח תקינים", form.Text)
        Assert.Equal(New Point(25, 25), form.Controls("buttonOK").Location)
    End Sub
End Class
