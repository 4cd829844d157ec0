' Stand-in for the employer-reporting B2B web service, which can't be reached here. It serves on
' basicHttpBinding only the operations the program calls, checks against the small registry in
' Registry.txt and prints one line a call.

<ServiceContract()>
Public Interface IService
    <OperationContract(Action:="http://tempuri.org/IService/CheckZALNOLIAUser", ReplyAction:="http://tempuri.org/IService/CheckZALNOLIAUserResponse")>
    Function CheckZALNOLIAUser(ByVal zalnoliaUser As ZALNOLIAUser) As ZALNOLIAUser

    <OperationContract(Action:="http://tempuri.org/IService/CheckBusiness2", ReplyAction:="http://tempuri.org/IService/CheckBusiness2Response")>
    Function CheckBusiness2(ByVal zalnoliaUser As ZALNOLIAUser, ByVal business As Business) As Business

    <OperationContract(Action:="http://tempuri.org/IService/CheckCitizen2", ReplyAction:="http://tempuri.org/IService/CheckCitizen2Response")>
    Function CheckCitizen2(ByVal zalnoliaUser As ZALNOLIAUser, ByVal business As Business, ByVal citizen As Citizen) As Citizen

    <OperationContract(Action:="http://tempuri.org/IService/Hello", ReplyAction:="http://tempuri.org/IService/HelloResponse")>
    Function Hello(<MessageParameter(Name:="hello")> ByVal hello1 As String) As String
End Interface

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, UseSynchronizationContext:=False)>
Public Class Service
    Implements IService

    Private ReadOnly LoginName As String
    Private ReadOnly Password As String
    Private ReadOnly Employers As New Dictionary(Of Long, String)
    Private ReadOnly People As New Dictionary(Of Integer, String())

    Shared Sub Main()
        Dim settings = Configuration.ConfigurationManager.AppSettings
        Start(settings("Address"), settings("LoginName"), settings("Password"))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Hosts the stand-in at address, accepting only the given sign-in pair.</summary>
    Public Shared Function Start(ByVal address As String, ByVal loginName As String, ByVal password As String) As ServiceHost
        Dim host As New ServiceHost(New Service(loginName, password), New Uri(address))
        host.AddServiceEndpoint(GetType(IService), New BasicHttpBinding(), "")
        host.Open()
        Console.WriteLine("ServiceStub listening on " & address)
        Return host
    End Function

    Private Sub New(ByVal loginName As String, ByVal password As String)
        Me.LoginName = loginName
        Me.Password = password
        For Each line In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Registry.txt"))
            Dim fields = line.Split("|"c)
            If fields(0) = "E" Then Employers(CLng(fields(1))) = fields(2)
            If fields(0) = "P" Then People(CInt(fields(1))) = fields
        Next
    End Sub

    Public Function CheckZALNOLIAUser(ByVal zalnoliaUser As ZALNOLIAUser) As ZALNOLIAUser Implements IService.CheckZALNOLIAUser
        Console.WriteLine("CheckZALNOLIAUser " & zalnoliaUser.LoginName)
        zalnoliaUser.ErrorInfo = New ErrorInfo()
        If zalnoliaUser.LoginName <> LoginName OrElse zalnoliaUser.Password <> Password Then
            Report(zalnoliaUser.ErrorInfo, 1, "שם המשתמש או הסיסמה שגויים", "יש לבדוק את שם המשתמש והסיסמה")
        End If
        Return zalnoliaUser
    End Function

    Public Function CheckBusiness2(ByVal zalnoliaUser As ZALNOLIAUser, ByVal business As Business) As Business Implements IService.CheckBusiness2
        Console.WriteLine("CheckBusiness2 " & business.IdNumber)
        business.ErrorInfo = New ErrorInfo()
        If Not Employers.ContainsKey(business.IdNumber) Then
            Report(business.ErrorInfo, 2, "תיק הניכויים " & business.IdNumber & " אינו רשום", "יש לתקן את מספר תיק הניכויים")
        End If
        Return business
    End Function

    Public Function CheckCitizen2(ByVal zalnoliaUser As ZALNOLIAUser, ByVal business As Business, ByVal citizen As Citizen) As Citizen Implements IService.CheckCitizen2
        Console.WriteLine("CheckCitizen2 " & citizen.IdNumber)
        Dim info As New ErrorInfo()
        citizen.ErrorInfo = info
        If Not IsValidId(citizen.IdNumber) Then
            Report(info, 3, "ספרת הביקורת של מספר הזהות " & citizen.IdNumber & " שגויה", "יש לתקן את מספר הזהות")
            Return citizen
        End If
        If Not People.ContainsKey(citizen.IdNumber) Then
            Report(info, 4, "מספר הזהות " & citizen.IdNumber & " אינו רשום", "יש לתקן את מספר הזהות")
            Return citizen
        End If
        Dim person = People(citizen.IdNumber)
        Dim birthDay = Date.ParseExact(person(4), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        If citizen.BirthDay.Date <> birthDay Then
            citizen.SuggestedBirthYear = CShort(birthDay.Year)
            citizen.SuggestedBirthMonth = CByte(birthDay.Month)
            citizen.SuggestedBirthDay = birthDay.Day
            Report(info, 5, "תאריך הלידה שגוי", "יש לתקן את תאריך הלידה ל-" & birthDay.ToString("dd/MM/yyyy"))
        End If
        If citizen.Gender <> person(5) Then
            citizen.SuggestedGender = person(5)
            Report(info, 6, "המין שגוי", "יש לתקן את המין ל-" & person(5))
        End If
        If citizen.LastName <> person(2) Then
            citizen.SuggestedLastName = person(2)
            Report(info, 7, "שם המשפחה אינו תואם את הרשום", "יש לתקן את שם המשפחה ל-" & person(2), True)
        End If
        If citizen.FirstName <> person(3) Then
            citizen.SuggestedFirstName = person(3)
            Report(info, 8, "השם הפרטי אינו תואם את הרשום", "יש לתקן את השם הפרטי ל-" & person(3), True)
        End If
        If citizen.MaritalStatus = person(6) Then
            citizen.SuggestedIsMaritalStatusMatche = 1
        ElseIf MaritalGroup(citizen.MaritalStatus) = MaritalGroup(person(6)) Then
            citizen.SuggestedIsMaritalStatusMatche = 2
        Else
            citizen.SuggestedIsMaritalStatusMatche = 3
        End If
        Return citizen
    End Function

    Public Function Hello(ByVal hello1 As String) As String Implements IService.Hello
        Console.WriteLine("Hello " & hello1)
        Return hello1 & " - " & Now.ToString("dd/MM/yyyy HH:mm:ss")
    End Function

    ''' <summary>Married and separated form one group; single, divorced and widowed the other.</summary>
    Private Shared Function MaritalGroup(ByVal code As String) As Integer
        If code = "נ" OrElse code = "פ" Then Return 1
        If code = "ר" OrElse code = "ג" OrElse code = "א" Then Return 2
        Return 0
    End Function

    ''' <summary>Israeli check digit: digits weighted 1,2,1,2..., two-digit products summed, total a multiple of 10.</summary>
    Private Shared Function IsValidId(ByVal id As Integer) As Boolean
        Dim digits = id.ToString("000000000")
        Dim sum = 0
        For i = 0 To 8
            Dim d = (AscW(digits(i)) - AscW("0"c)) * (i Mod 2 + 1)
            sum += d \ 10 + d Mod 10
        Next
        Return id > 0 AndAlso sum Mod 10 = 0
    End Function

    ''' <summary>Adds an error, or a caution, to info; the first one sets its Id, date and Number.</summary>
    Private Shared Sub Report(ByVal info As ErrorInfo, ByVal number As Long, ByVal text As String, ByVal solution As String, Optional ByVal caution As Boolean = False)
        If info.Number = 0 Then
            info.Number = number
            info.Id = Guid.NewGuid().ToString("N").Substring(0, 12)
            info.ErrorDateTime = Now
        End If
        If caution Then
            info.CautionExist = True
            info.CautionDescription = (info.CautionDescription & vbCrLf & text).TrimStart()
        Else
            info.Exists = True
            info.Description = (info.Description & vbCrLf & text).TrimStart()
        End If
        info.SuggestedSolution = (info.SuggestedSolution & vbCrLf & solution).TrimStart()
    End Sub
End Class
