''' <summary>
''' Holds the shared state and helpers for the citizen check. Its constants supply the login
''' identity that FrmCtz_Load sends to CheckZALNOLIAUser. Its public string fields carry the values
''' parsed from the command line into BdiktPrtCitizen, which must run after those fields are set.
''' BdiktPrtCitizen sends the citizen to CheckCitizen2, reports a marital-status mismatch, and
''' always shows the returned ErrorInfo through FrmCtz.DisplayErrorInfo. SetNewCurrentLanguage
''' separately locates the Hebrew and English keyboard layouts.
''' </summary>
Module Module1
    Public Const ConstLoginName As String = "<LOGIN_NAME>"
    Public Const ConstPassword As String = "<PASSWORD>"
    Public Const ConstLoginId As String = "<LOGIN_ID>"
    Public Const ConstIsProductionFalse As Boolean = False
    Public Const ConstIsProductionTrue As Boolean = True
    Public Const ConstCheckSum As String = ""
    Public Const ConstSoftwareDescription As String = "אלפא שכר"
    Public Const ConstAppVersion As String = "1.39"
    Public Const ConstCompanySoftwareName As String = "אלפא מערכות בע''מ"
    Public Const ConstSoftwareCodeId As String = "<SOFTWARE_CODE_ID>"
    Public IsProduction As Boolean = True

    ''' <summary>
    ''' Set by FrmCtz_Load from the command-line fields; these first six are cleared again after
    ''' BdiktPrtCitizen returns.
    ''' </summary>
    Public StIdCitizen As String = Nothing
    Public StFamilyName As String = Nothing
    Public StPrivateName As String = Nothing
    Public StBirthDay As String = Nothing
    Public StGender As String = Nothing
    Public StMaritalStatus As String
    ''' <summary>
    ''' Business numbers and name from the command line; FrmCtz_Load converts them into the Business
    ''' sent to CheckBusiness2, and they are not cleared afterwards.
    ''' </summary>
    Public StTikNikuyimBmas As String = Nothing
    Public StTikNekuyemDoch As String = Nothing
    Public StNameMaasikDoch As String = Nothing
    Public StNumYshut As String = Nothing
    Public StNumPenkas As String = Nothing

    ''' <summary>
    ''' Expects zalnoliaUser and business to be the objects returned by CheckZALNOLIAUser and CheckBusiness2.
    ''' </summary>
    Public Sub BdiktPrtCitizen(ByVal zalnoliaUser As Object, ByVal business As Object)
        Dim str As String

        On Error GoTo ErrorHandler

        Dim client As New ServiceReference1.ServiceClient
        Dim CitzCheck As New ServiceReference1.Citizen


        FrmCtz.Cursor = Cursors.WaitCursor
        str = ""
        ' The id must fit in an Integer. Any runtime error jumps to ErrorHandler.
        CitzCheck.IdNumber = CInt(StIdCitizen)
        CitzCheck.LastName = StFamilyName
        CitzCheck.FirstName = StPrivateName
        CitzCheck.BirthDay = StBirthDay
        CitzCheck.Gender = StGender
        CitzCheck.MaritalStatus = StMaritalStatus



        ' The returned Citizen replaces the request, and the client is closed at once, so the
        ' dialogs below run with no open connection.
        CitzCheck = client.CheckCitizen2(zalnoliaUser, business, CitzCheck)
        client.Close()

        str = ""

        ' Only codes 2 and 3 produce a message; any other value leaves str empty and no box is
        ' shown. The title starts with the code, so code 3 shows 3 before the title text.
        Select Case CitzCheck.SuggestedIsMaritalStatusMatche
            Case 2   'מצב משפחתי נבדק ונמצא שאינו תואם אבל משתייך לאותה קבוצה
                str = "מצב משפחתי נבדק ונמצא שאינו תואם אבל משתייך לאותה קבוצה"
            Case 3   'מצב משפחתי נבדק ונמצא שאינו תואם
                str = "מצב משפחתי נבדק ונמצא שאינו תואם"
        End Select
        If str <> "" Then
            MsgBox(str, MsgBoxStyle.MsgBoxRtlReading Or MsgBoxStyle.MsgBoxRight, CitzCheck.SuggestedIsMaritalStatusMatche & "   המלצה לבירור")
        End If


        ' Called even when nothing is wrong: with no error and no caution, DisplayErrorInfo shows
        ' its success notice instead.
        FrmCtz.DisplayErrorInfo(CitzCheck.ErrorInfo)


        FrmCtz.Cursor = Cursors.Default

        Exit Sub

ErrorHandler:
        ' Abort rather than Close, since after a failed call the channel may already be faulted.
        client.Abort()
        FrmCtz.Cursor = Cursors.Default
        ' Error 5 shows the communication message. Any other error shows its own description.
        If Err.Number = 5 Then
            MsgBox("קיימת בעיית תקשורת, נא לבדוק חיבור לאינטרנט או לנסות שוב מאוחר יותר", MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Critical, "")
        Else
            MsgBox(Err.Description, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Critical, "")
        End If
    End Sub

    Public HebrewInput As InputLanguage
    Public EnglishInput As InputLanguage
    ''' <summary>
    ''' Both fields start at the current input language, so each keeps that value when no installed
    ''' layout matches its tag; if several layouts match, the last one in the list wins.
    ''' </summary>
    Public Sub SetNewCurrentLanguage()
        Dim i As Integer
        HebrewInput = InputLanguage.CurrentInputLanguage
        EnglishInput = InputLanguage.CurrentInputLanguage
        For i = 0 To InputLanguage.InstalledInputLanguages.Count - 1 Step 1
            If InputLanguage.InstalledInputLanguages(i).Culture.IetfLanguageTag = "he-IL" Then
                HebrewInput = InputLanguage.InstalledInputLanguages(i)
            Else
                If InputLanguage.InstalledInputLanguages(i).Culture.IetfLanguageTag = "en-US" Then
                    EnglishInput = InputLanguage.InstalledInputLanguages(i)
                End If
            End If
        Next
    End Sub

End Module
