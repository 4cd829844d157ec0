Public Class CitizenTests
    Private Function CheckEmployee(ByVal birthYear As Integer, ByVal lastName As String, ByVal maritalStatus As String) As List(Of Form)
        StartStandIn()
        StIdCitizen = "123456782"
        StFamilyName = lastName
        StPrivateName = "משה"
        StBirthDay = CStr(New Date(birthYear, 5, 17))
        StGender = "ז"
        StMaritalStatus = maritalStatus
        Return Dialogs(Sub() BdiktPrtCitizen(New ZALNOLIAUser With {.LoginName = ConstLoginName}, New Business With {.IdNumber = 912345678}))
    End Function

    <Fact>
    Public Sub RegisteredEmployeeGetsConfirmation()
        Dim forms = CheckEmployee(1980, "כהן", "נ")
        Assert.Contains("CheckCitizen2 123456782", StandInLog.ToString())
        Assert.IsType(Of ErrorForm)(Assert.Single(forms))
        Assert.Equal("נתוני אזרח תקינים", forms(0).Text)
    End Sub

    <Theory>
    <InlineData("פ", 2, "מצב משפחתי נבדק ונמצא שאינו תואם אבל משתייך לאותה קבוצה")>
    <InlineData("ר", 3, "מצב משפחתי נבדק ונמצא שאינו תואם")>
    Public Sub MaritalStatusMessageBeforeTheDialog(ByVal maritalStatus As String, ByVal match As Integer, ByVal message As String)
        Dim forms = CheckEmployee(1980, "כהן", maritalStatus)
        Assert.Equal(2, forms.Count)
        Assert.Equal(match & "   המלצה לבירור", forms(0).Text)
        Assert.Equal(message, MessageText(forms(0)))
        Assert.IsType(Of ErrorForm)(forms(1))
    End Sub

    <Theory>
    <InlineData(1981, "כהן", "שגיאה", "textBoxDescription", "תאריך הלידה שגוי")>
    <InlineData(1980, "כהנא", "התראה", "textBoxCautionDescription", "שם המשפחה אינו תואם את הרשום")>
    Public Sub ErrorAgainstCaution(ByVal birthYear As Integer, ByVal lastName As String, ByVal title As String, ByVal shown As String, ByVal text As String)
        Dim form = Assert.Single(CheckEmployee(birthYear, lastName, "נ"))
        Assert.Equal(title, form.Text)
        Assert.Equal(text, form.Controls(shown).Text)
        ' Only one description box may remain, so the form must drop the row for the kind, error
        ' or caution, that was not reported.
        Assert.Single(form.Controls.OfType(Of TextBox)().Where(Function(c) c.Name.EndsWith("Description")))
    End Sub

    <Fact>
    Public Sub IdThatIsNoNumberShowsTheErrorAndRestoresTheCursor()
        StIdCitizen = "12345678x"
        Dim box = Assert.Single(Dialogs(Sub() BdiktPrtCitizen(New ZALNOLIAUser, New Business)))
        Assert.Contains("12345678x", MessageText(box))
        Assert.Equal(Cursors.Default, WindowsApplication1.My.MyProject.Forms.FrmCtz.Cursor)
    End Sub
End Class
