''' <summary>
''' Runs a one-shot citizen check driven by the command line and shows the service's error reports
''' in a dialog. On load it logs in with CheckZALNOLIAUser and splits the command text into
''' module-level fields. It then builds a Business from those fields, validates it with
''' CheckBusiness2, and hands both returned objects to BdiktPrtCitizen, which makes the citizen
''' call. Every failure reported by the service shows DisplayErrorInfo and then ends the process,
''' and the normal path also ends with End. DisplayErrorInfo is shared and builds its own ErrorForm,
''' so Module1 calls it through the class name. BdiktConnection is a separate reachability test
''' against the same service.
''' </summary>
Public Class FrmCtz
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' All work happens in this handler, and every path through it that does not throw finishes
    ''' with End, which terminates the application.
    ''' </summary>
    Private Sub FrmCtz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim StCommand As String = Nothing
        Dim StWorkerInfaArr(10) As String
        Dim client As New ServiceReference1.ServiceClient
        ' Command() returns the command-line text after the program name; an empty string skips
        ' the whole check and goes straight to the final close.
        StCommand = Command()

        Dim ZalnoliaUserInfo As New ServiceReference1.ZALNOLIAUser
        ZalnoliaUserInfo.LoginName = ConstLoginName
        ZalnoliaUserInfo.Password = ConstPassword
        ZalnoliaUserInfo.LoginId = ConstLoginId
        ZalnoliaUserInfo.IsProduction = True
        ZalnoliaUserInfo.CheckSum = ConstCheckSum
        ZalnoliaUserInfo.SoftwareDescription = ConstSoftwareDescription
        ZalnoliaUserInfo.SoftwareVersion = ConstAppVersion
        ZalnoliaUserInfo.CompanySoftwareName = ConstCompanySoftwareName
        ZalnoliaUserInfo.SoftwareCodeId = ConstSoftwareCodeId
        ' The reply replaces the request object, and this returned instance is the one passed to
        ' CheckBusiness2 and BdiktPrtCitizen, so its IsProduction value, not the True set above,
        ' picks the NotebookId branch below.
        ZalnoliaUserInfo = client.CheckZALNOLIAUser(ZalnoliaUserInfo)
        ' On a login error the dialog is shown modally first, and only after the user closes it is
        ' the client closed and the application stopped by End.
        If ZalnoliaUserInfo.ErrorInfo.Exists Then
            FrmCtz.DisplayErrorInfo(ZalnoliaUserInfo.ErrorInfo)
            client.Close()
            CloseServiceClient(client)
            End
        End If


        If StCommand <> "" Then

            ' Fields are backslash-separated in a fixed order: citizen id, family name, private
            ' name, birth date, gender, marital status, then IRS number, business id, business
            ' name, entity id and notebook value; with fewer than eleven fields an index below
            ' raises IndexOutOfRangeException.
            StWorkerInfaArr = Split(StCommand, "\")
            Cursor = Cursors.AppStarting

            StIdCitizen = StWorkerInfaArr(0)
            StFamilyName = Trim(StWorkerInfaArr(1))
            StPrivateName = Trim(StWorkerInfaArr(2))
            ' CDate parses the text with the current culture and throws on text that is not a
            ' date; the result is stored as text in a String field.
            StBirthDay = CDate(StWorkerInfaArr(3))
            StGender = Trim(StWorkerInfaArr(4))
            StMaritalStatus = Trim(StWorkerInfaArr(5))
            StTikNikuyimBmas = Trim(StWorkerInfaArr(6))
            StTikNekuyemDoch = Trim(StWorkerInfaArr(7))
            StNameMaasikDoch = Trim(StWorkerInfaArr(8))
            StNumYshut = Trim(StWorkerInfaArr(9))
            StNumPenkas = Trim(StWorkerInfaArr(10))

            Dim BusinessInfo As New ServiceReference1.Business

            ' Empty business numbers become 0; any other text goes through Convert.ToInt64, which
            ' throws on non-digits, and that exception leaves this handler.
            If String.IsNullOrEmpty(StTikNekuyemDoch) Then
                BusinessInfo.IdNumber = 0
            Else
                BusinessInfo.IdNumber = Convert.ToInt64(StTikNekuyemDoch)
            End If

            BusinessInfo.Name = StNameMaasikDoch

            If String.IsNullOrEmpty(StNumYshut) Then
                BusinessInfo.EntityID = 0
            Else
                BusinessInfo.EntityID = Convert.ToInt64(StNumYshut)
            End If
            If String.IsNullOrEmpty(StTikNikuyimBmas) Then
                BusinessInfo.IRSIdNumber = 0
            Else
                BusinessInfo.IRSIdNumber = Convert.ToInt64(StTikNikuyimBmas)
            End If

            ' In production the notebook value is the last command-line field; otherwise it is
            ' derived from the business IdNumber, padded to 11 digits and cut at offset 5 for 6
            ' characters, so 123456789 becomes 00123456789 and yields 456789.
            If ZalnoliaUserInfo.IsProduction Then
                BusinessInfo.NotebookId = StNumPenkas
            Else
                BusinessInfo.NotebookId = String.Format("{0:00000000000}", BusinessInfo.IdNumber).Substring(5, 6)
            End If

            ' The returned Business, with any values the server filled in, replaces the local one
            ' and is what BdiktPrtCitizen receives.
            BusinessInfo = client.CheckBusiness2(ZalnoliaUserInfo, BusinessInfo)
            If BusinessInfo.ErrorInfo.Exists Then
                CloseServiceClient(client)
                FrmCtz.DisplayErrorInfo(BusinessInfo.ErrorInfo)
                client.Close()
                CloseServiceClient(client)

                End
            End If
            ' BdiktPrtCitizen reads the citizen values from the module-level fields set above, so
            ' they must be assigned before this call.
            BdiktPrtCitizen(ZalnoliaUserInfo, BusinessInfo)

            Cursor = Cursors.Default
            ' The six citizen fields are cleared after the check; the business fields parsed above
            ' keep their values.
            StIdCitizen = ""
            StFamilyName = ""
            StPrivateName = ""
            StBirthDay = ""
            StGender = ""
            StMaritalStatus = ""


        End If

        ' Reached when the command line is empty or the citizen check has returned; the
        ' application ends here as well.
        CloseServiceClient(client)
        End
    End Sub


    ''' <summary>
    ''' Connectivity check that calls Hello and shows the reply. Any error shows the communication message.
    ''' </summary>
    Public Sub BdiktConnection()
        Dim client As New ServiceReference1.ServiceClient
        Dim StReply As String = Nothing

        ' From here any runtime error, including a failed Hello call, jumps to ErrorHandler.
        On Error GoTo ErrorHandler

        Cursor = Cursors.AppStarting
        StReply = client.Hello("שלום רב מביטוח לאומי")


        MsgBox(StReply, MsgBoxStyle.MsgBoxRtlReading, "בדיקת התחברות")

        client.Close()
        Cursor = Cursors.Default

        Exit Sub
ErrorHandler:
        ' Abort drops the channel without the graceful shutdown that Close attempts, which a
        ' faulted channel would refuse.
        client.Abort()
        Cursor = Cursors.Default
        MsgBox("קיימת בעיית תקשורת, נא לבדוק חיבור לאינטרנט או לנסות שוב מאוחר יותר", MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Critical, "")
    End Sub


    ''' <summary>
    ''' Closes the client without letting a failure escape: if Close throws, Dispose is tried, and
    ''' an exception from that is swallowed too, so callers can always go on to End.
    ''' </summary>
    Private Sub CloseServiceClient(ByVal Service As ServiceReference1.ServiceClient)
        Try
            Service.Close()
        Catch
            Try
                CType(Service, IDisposable).Dispose()
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Fills a fresh ErrorForm from errorInfo and shows it modally. Each optional row is removed
    ''' when its field is empty, and the remaining rows are stacked top-down by offsetY, which
    ''' starts at 7 and grows by the row's text box height plus spaceY. Each label sits
    ''' deltaLabelTextY (3) pixels below the top of its text box. The argument is returned
    ''' unchanged.
    ''' </summary>
    Public Shared Function DisplayErrorInfo(ByVal errorInfo As ServiceReference1.ErrorInfo) As ServiceReference1.ErrorInfo
        Dim errorForm As New ErrorForm()
        Dim offsetY As Integer = 7
        Dim spaceY As Integer = 7
        Dim deltaLabelTextY As Integer = 3
        errorForm.Text = ""
        ' Id and date form one row and are dropped together when Id is empty; otherwise both sit
        ' at offsetY 7.
        If String.IsNullOrEmpty(errorInfo.Id) Then
            errorForm.Controls.RemoveByKey("textBoxId")
            errorForm.Controls.RemoveByKey("labelId")
            errorForm.Controls.RemoveByKey("textDate")
            errorForm.Controls.RemoveByKey("labelDate")
        Else
            errorForm.Controls("textBoxId").Text = errorInfo.Id
            errorForm.Controls("textBoxId").Location = New System.Drawing.Point(errorForm.Controls("textBoxId").Location.X, offsetY)
            errorForm.Controls("labelId").Location = New System.Drawing.Point(errorForm.Controls("labelId").Location.X, offsetY + deltaLabelTextY)
            errorForm.Controls("textDate").Text = errorInfo.ErrorDateTime.ToString("dd/MM/yyyy HH:mm:ss")
            errorForm.Controls("textDate").Location = New System.Drawing.Point(errorForm.Controls("textDate").Location.X, offsetY)
            errorForm.Controls("labelDate").Location = New System.Drawing.Point(errorForm.Controls("labelDate").Location.X, offsetY + deltaLabelTextY)
        End If

        ' Number shares that first row, also at offsetY 7, and is dropped when it is 0.
        If errorInfo.Number = 0 Then
            errorForm.Controls.RemoveByKey("textBoxNumber")
            errorForm.Controls.RemoveByKey("labelNumber")
        Else
            errorForm.Controls("textBoxNumber").Text = errorInfo.Number.ToString()
            errorForm.Controls("textBoxNumber").Location = New System.Drawing.Point(errorForm.Controls("textBoxNumber").Location.X, offsetY)
            errorForm.Controls("labelNumber").Location = New System.Drawing.Point(errorForm.Controls("labelNumber").Location.X, offsetY + deltaLabelTextY)
        End If
        ' Only one first-row height is added: the Id box when Id exists, else the Number box, else
        ' printButton when both are absent. With a 20-pixel Id box, the next row starts at 7 + 20
        ' + 7 = 34.
        If errorInfo.Number <> 0 OrElse Not String.IsNullOrEmpty(errorInfo.Id) Then
            offsetY += (errorForm.Controls(If(String.IsNullOrEmpty(errorInfo.Id), "textBoxNumber", "textBoxId")).Height + spaceY)
        Else
            offsetY += (errorForm.Controls("printButton").Height + spaceY)
        End If
        If String.IsNullOrEmpty(errorInfo.Description) Then
            errorForm.Controls.RemoveByKey("textBoxDescription")
            errorForm.Controls.RemoveByKey("labelDescription")
        Else
            errorForm.Controls("textBoxDescription").Text = errorInfo.Description
            errorForm.Controls("textBoxDescription").Location = New System.Drawing.Point(errorForm.Controls("textBoxDescription").Location.X, offsetY)
            errorForm.Controls("labelDescription").Location = New System.Drawing.Point(errorForm.Controls("labelDescription").Location.X, offsetY + deltaLabelTextY)
            offsetY += (errorForm.Controls("textBoxDescription").Height + spaceY)
            ' The title gains one word each for a present description and a present caution, with
            ' a slash between them when both appear; with neither, it stays empty unless the
            ' success branch below sets it.
            If Not String.IsNullOrEmpty(errorForm.Text) Then
                errorForm.Text += "/"
            End If
            errorForm.Text += "שגיאה"
        End If

        If String.IsNullOrEmpty(errorInfo.SuggestedSolution) Then
            errorForm.Controls.RemoveByKey("textBoxSuggestedSolution")
            errorForm.Controls.RemoveByKey("labelSuggestedSolution")
        Else
            errorForm.Controls("textBoxSuggestedSolution").Text = errorInfo.SuggestedSolution
            errorForm.Controls("textBoxSuggestedSolution").Location = New System.Drawing.Point(errorForm.Controls("textBoxSuggestedSolution").Location.X, offsetY)
            errorForm.Controls("labelSuggestedSolution").Location = New System.Drawing.Point(errorForm.Controls("labelSuggestedSolution").Location.X, offsetY + deltaLabelTextY)
            offsetY += (errorForm.Controls("textBoxSuggestedSolution").Height + spaceY)
        End If

        If String.IsNullOrEmpty(errorInfo.CautionDescription) Then
            errorForm.Controls.RemoveByKey("textBoxCautionDescription")
            errorForm.Controls.RemoveByKey("labelCautionDescription")
        Else
            errorForm.Controls("textBoxCautionDescription").Text = errorInfo.CautionDescription
            errorForm.Controls("textBoxCautionDescription").Location = New System.Drawing.Point(errorForm.Controls("textBoxCautionDescription").Location.X, offsetY)
            errorForm.Controls("labelCautionDescription").Location = New System.Drawing.Point(errorForm.Controls("labelCautionDescription").Location.X, offsetY + deltaLabelTextY)
            offsetY += (errorForm.Controls("textBoxCautionDescription").Height + spaceY)
            If Not String.IsNullOrEmpty(errorForm.Text) Then
                errorForm.Text += "/"
            End If
            errorForm.Text += "התראה"
        End If

        If String.IsNullOrEmpty(errorInfo.Source) Then
            errorForm.Controls.RemoveByKey("textBoxSource")
            errorForm.Controls.RemoveByKey("labelSource")
        Else
            errorForm.Controls("textBoxSource").Text = errorInfo.Source
            errorForm.Controls("textBoxSource").Location = New System.Drawing.Point(errorForm.Controls("textBoxSource").Location.X, offsetY)
            errorForm.Controls("labelSource").Location = New System.Drawing.Point(errorForm.Controls("labelSource").Location.X, offsetY + deltaLabelTextY)
            offsetY += (errorForm.Controls("textBoxSource").Height + spaceY)
        End If

        If String.IsNullOrEmpty(errorInfo.SystemErrors) Then
            errorForm.Controls.RemoveByKey("labelSystemErrorsDes")
            errorForm.Controls.RemoveByKey("labelSystemErrors")
            errorForm.Controls.RemoveByKey("textSystemErrorsDes")
        Else
            ' The label and the text box get the same text. The text box then takes the label's
            ' location and height, and the label is removed, so the label serves only to size this
            ' row.
            errorForm.Controls("labelSystemErrorsDes").Text = errorInfo.SystemErrors
            errorForm.Controls("textSystemErrorsDes").Text = errorInfo.SystemErrors

            errorForm.Controls("labelSystemErrorsDes").Location = New System.Drawing.Point(errorForm.Controls("labelSystemErrorsDes").Location.X, offsetY)
            errorForm.Controls("labelSystemErrors").Location = New System.Drawing.Point(errorForm.Controls("labelSystemErrors").Location.X, offsetY)
            offsetY += (errorForm.Controls("labelSystemErrorsDes").Height + spaceY)

            errorForm.Controls("textSystemErrorsDes").Location = errorForm.Controls("labelSystemErrorsDes").Location

            errorForm.Size = New System.Drawing.Size(10, 10)

            errorForm.Controls("textSystemErrorsDes").Height = errorForm.Controls("labelSystemErrorsDes").Height
            errorForm.Controls.RemoveByKey("labelSystemErrorsDes")
        End If

        errorForm.Size = New System.Drawing.Size(10, 10)
        ' The OK button goes at x 10, just below the last placed row.
        errorForm.Controls("buttonOK").Location = New System.Drawing.Point(10, offsetY)
        errorForm.Refresh()

        ' With neither an error nor a caution, the dialog becomes a short success notice: print is
        ' hidden, the title is fixed, OK moves to (25,25), and the form is sized from the button,
        ' so a 75 by 23 button gives a 140 by 113 form.
        If Not errorInfo.Exists AndAlso Not errorInfo.CautionExist Then
            errorForm.Controls("printButton").Visible = False
            errorForm.Text = "נתוני אזרח תקינים"
            errorForm.Controls("buttonOK").Location = New Point(25, 25)

            errorForm.Size = New System.Drawing.Size(errorForm.Controls("buttonOK").Size.Width + 65, errorForm.Controls("buttonOK").Size.Height + 90)
        End If
        System.Media.SystemSounds.Beep.Play()

        ' ShowDialog blocks until the user closes the form, so callers continue only after that.
        errorForm.ShowDialog()


        Return errorInfo

    End Function
End Class
