' Declares the client side of one remote service, which the program reaches through WCF. Each
' method maps to one SOAP operation through its Action string. The method serializes its
' arguments, sends them, and blocks until a reply or a fault comes back. Most operations take a
' ZALNOLIAUser first, then the form, entity or file descriptor they act on, and return a newly
' deserialized object. Report operations are grouped by form number: a submit, a check, an
' existence query and, for several numbers, submit-and-pay variants by bank or by credit. Option
' Strict On makes callers write explicit conversions, such as CInt or CByte, before passing
' narrower parameter types.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ServiceModel


Namespace ServiceReference1
    
    ''' <summary>
    ''' The ConfigurationName "ServiceReference1.IService" is the text a client endpoint's contract
    ''' setting must match. Renaming the namespace or the interface leaves endpoint lookup intact,
    ''' but editing this string breaks it. No Namespace argument is given, so the contract uses
    ''' WCF's default namespace. That default is the prefix every Action below starts with, and
    ''' setting a namespace here would change the namespace of every wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServiceReference1.IService")>  _
    Public Interface IService
        
        ''' <summary>
        ''' Each Action and ReplyAction string must match the service character for character,
        ''' because the service dispatches on it and a mismatch fails the call at run time rather
        ''' than at compile time. FaultException(Of ValidationFault) is produced only while Name and
        ''' Namespace match what the server writes into the fault detail. The same Name and
        ''' Namespace repeat on every operation except GetZalnoliaDate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckReport6062", ReplyAction:="http://tempuri.org/IService/CheckReport6062Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckReport6062ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckReport6062(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form6062 As Form6062) As ReportReference
        
        ''' <summary>
        ''' Report659 has exactly the same parameters and return type as CheckReport659 below. Only
        ''' the method name and Action separate the two, so an Action pasted into the wrong one
        ''' still compiles and silently calls the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report659", ReplyAction:="http://tempuri.org/IService/Report659Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report659ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report659(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form659 As Form659) As ReportReference
        
        ''' <summary>
        ''' This returns a ReportReference, like Report659. CheckReport659Form below takes the same
        ''' inputs but returns a whole Form659, so callers choose between the two by which result
        ''' type they need.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckReport659", ReplyAction:="http://tempuri.org/IService/CheckReport659Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckReport659ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckReport659(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form659 As Form659) As ReportReference
        
        ''' <summary>
        ''' The Form659 that comes back is a separate object built from the reply. Any values the
        ''' service fills in or corrects exist only on the return value, never on the form that was
        ''' passed in.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckReport659Form", ReplyAction:="http://tempuri.org/IService/CheckReport659FormResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckReport659FormValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckReport659Form(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form659 As Form659) As Form659
        
        ''' <summary>
        ''' totalRefundAmount is an Int32 (-2147483648 to 2147483647). Under Option Strict, a Long
        ''' or Decimal needs CInt first. CInt(3000000000L) throws OverflowException before anything
        ''' is sent, and CInt(2.5D) gives 2 because of banker's rounding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/IsReport659Exist", ReplyAction:="http://tempuri.org/IService/IsReport659ExistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/IsReport659ExistValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function IsReport659Exist(ByVal zalnoliaUser As ZALNOLIAUser, ByVal reportData As ReportData, ByVal totalRefundAmount As Integer) As ReportData
        
        ''' <summary>
        ''' actionMode is a free String, so nothing at compile time limits which values reach the
        ''' service. A misspelt mode compiles and is sent exactly as written, and only the service's
        ''' reply or fault shows the problem.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CalcEmployeeRefunds659Db", ReplyAction:="http://tempuri.org/IService/CalcEmployeeRefunds659DbResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CalcEmployeeRefunds659DbValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CalcEmployeeRefunds659Db(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form659 As Form659, ByVal actionMode As String) As Form659
        
        ''' <summary>
        ''' Form 100 has only three operations in this contract: Report100, CheckReport100 and
        ''' IsReport100Exist. Unlike the 102, 612, 613, 6062 and 6978 groups, it has no AndPayByBank
        ''' or AndPayByCredit variant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report100", ReplyAction:="http://tempuri.org/IService/Report100Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report100ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report100(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form100 As Form100) As ReportReference
        
        ''' <summary>
        ''' CheckReport100 returns a Form100, while CheckReport102, CheckReport612, CheckReport613
        ''' and CheckReport6978 return a ReportReference. Code written for one group cannot read the
        ''' check result of another the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckReport100", ReplyAction:="http://tempuri.org/IService/CheckReport100Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckReport100ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckReport100(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form100 As Form100) As Form100
        
        ''' <summary>
        ''' Unlike the other IsReportNNNExist operations, which take a ReportData plus an Integer
        ''' total, this one takes the whole Form100 and returns a Form100. It shares its signature
        ''' with CheckReport100 and differs from it only by Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/IsReport100Exist", ReplyAction:="http://tempuri.org/IService/IsReport100ExistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/IsReport100ExistValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function IsReport100Exist(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form100 As Form100) As Form100
        
        ''' <summary>
        ''' populationCode is a Byte, range 0 to 255. A literal that fits, such as 5, converts
        ''' without a cast. An Integer variable needs CByte under Option Strict, and CByte(256)
        ''' throws OverflowException on the client before the call is made.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckPopulationCode", ReplyAction:="http://tempuri.org/IService/CheckPopulationCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckPopulationCodeValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckPopulationCode(ByVal zalnoliaUser As ZALNOLIAUser, ByVal reporter As Reporter, ByVal reportData As ReportData, ByVal citizen As Citizen, ByVal populationCode As Byte) As Citizen
        
        ''' <summary>
        ''' The XML form travels as an ordinary String value. It is written with its markup escaped
        ''' as text inside the message, not embedded as XML nodes, and the result comes back as a
        ''' String that the caller must parse again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/AddDescriptionAttributesToXmlForm", ReplyAction:="http://tempuri.org/IService/AddDescriptionAttributesToXmlFormResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/AddDescriptionAttributesToXmlFormValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function AddDescriptionAttributesToXmlForm(ByVal zalnoliaUser As ZALNOLIAUser, ByVal xmlForm As String) As String
        
        ''' <summary>
        ''' In this interface, form 6631 appears only in this combined submit-and-pay-by-credit
        ''' operation. It takes the same CreditDeal type that CheckExistCreditDeal returns and that
        ''' the other AndPayByCredit operations accept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report6631AndPayByCredit", ReplyAction:="http://tempuri.org/IService/Report6631AndPayByCreditResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report6631AndPayByCreditValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report6631AndPayByCredit(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form6631 As Form6631, ByVal creditDeal As CreditDeal) As ReportReference
        
        ''' <summary>
        ''' This is the only report-area operation that takes no ZALNOLIAUser, so it can be called before
        ''' any user is set up. Its single argument is typed DummyEnumClass and is sent as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/TestConnection", ReplyAction:="http://tempuri.org/IService/TestConnectionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/TestConnectionValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function TestConnection(ByVal dummyEnumClass As DummyEnumClass) As String
        
        ''' <summary>
        ''' The PaymentRequest is sent by value, and the one returned is a new instance. Any status
        ''' the service records is visible only on the returned object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/SendPaymentRequestBySms", ReplyAction:="http://tempuri.org/IService/SendPaymentRequestBySmsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/SendPaymentRequestBySmsValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function SendPaymentRequestBySms(ByVal zalnoliaUser As ZALNOLIAUser, ByVal paymentRequest As PaymentRequest) As PaymentRequest
        
        ''' <summary>
        ''' paymentType is an unconstrained String, like actionMode above. The CreditDeal returned
        ''' has the same type that the AndPayByCredit operations take, so a caller can pass the
        ''' returned object straight into one of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckExistCreditDeal", ReplyAction:="http://tempuri.org/IService/CheckExistCreditDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckExistCreditDealValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckExistCreditDeal(ByVal zalnoliaUser As ZALNOLIAUser, ByVal creditDeal As CreditDeal, ByVal paymentType As String) As CreditDeal
        
        ''' <summary>
        ''' The odd spelling GetAccountDebitAuthorizationvForm appears in both the method name and
        ''' the Action. With the default wrapped message style, the method name also becomes the
        ''' request's wrapper element, so correcting the spelling in either place changes what is
        ''' sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/GetAccountDebitAuthorizationvForm", ReplyAction:="http://tempuri.org/IService/GetAccountDebitAuthorizationvFormResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/GetAccountDebitAuthorizationvFormValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function GetAccountDebitAuthorizationvForm(ByVal zalnoliaUser As ZALNOLIAUser, ByVal accountDebitAuthorization As AccountDebitAuthorization) As AccountDebitAuthorization
        
        ''' <summary>
        ''' The StatementStatusReport argument goes out and a separate StatementStatusReport comes
        ''' back. The caller should read status values from the return value, because the argument
        ''' is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/GetStatementStatusReport", ReplyAction:="http://tempuri.org/IService/GetStatementStatusReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/GetStatementStatusReportValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function GetStatementStatusReport(ByVal zalnoliaUser As ZALNOLIAUser, ByVal statementStatusReport As StatementStatusReport) As StatementStatusReport
        
        ''' <summary>
        ''' The 102 operations are the only report calls that also take an EmployeeSalary102 array.
        ''' The whole array is serialized into every request, so the message grows with the employee
        ''' count and counts against the binding's message-size limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report102", ReplyAction:="http://tempuri.org/IService/Report102Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report102ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report102(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form102 As Form102, ByVal employeesSalary102() As EmployeeSalary102) As ReportReference
        
        ''' <summary>
        ''' CheckReport102 has exactly the same parameter list and return type as Report102. Only
        ''' the Action chooses between them, so mixing up the two method names at a call site still
        ''' compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckReport102", ReplyAction:="http://tempuri.org/IService/CheckReport102Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckReport102ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckReport102(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form102 As Form102, ByVal employeesSalary102() As EmployeeSalary102) As ReportReference
        
        ''' <summary>
        ''' This takes the same first three arguments as Report102 plus a BankDeal in fourth place.
        ''' Those arguments are bound by position, so the BankDeal must come after the salary array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report102AndPayByBank", ReplyAction:="http://tempuri.org/IService/Report102AndPayByBankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report102AndPayByBankValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report102AndPayByBank(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form102 As Form102, ByVal employeesSalary102() As EmployeeSalary102, ByVal bankDeal As BankDeal) As ReportReference
        
        ''' <summary>
        ''' This mirrors Report102AndPayByBank, with a CreditDeal in place of the BankDeal. The two
        ''' differ in Action and in that last argument's type, so passing the wrong deal type is a
        ''' compile error rather than a misrouted call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report102AndPayByCredit", ReplyAction:="http://tempuri.org/IService/Report102AndPayByCreditResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report102AndPayByCreditValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report102AndPayByCredit(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form102 As Form102, ByVal employeesSalary102() As EmployeeSalary102, ByVal creditDeal As CreditDeal) As ReportReference
        
        ''' <summary>
        ''' The Integer here is named DBTotalL7, while IsReport612Exist, IsReport613Exist,
        ''' IsReport6062Exist and IsReport6978Exist call it DBTotal. Parameter names become element
        ''' names in the request, so the names are not interchangeable between these operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/IsReport102Exist", ReplyAction:="http://tempuri.org/IService/IsReport102ExistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/IsReport102ExistValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function IsReport102Exist(ByVal zalnoliaUser As ZALNOLIAUser, ByVal reportData As ReportData, ByVal DBTotalL7 As Integer) As ReportData
        
        ''' <summary>
        ''' CalcReport102 takes only the Form102, with no salary array, and returns a new Form102.
        ''' Any computed values are present only on the returned object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CalcReport102", ReplyAction:="http://tempuri.org/IService/CalcReport102Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CalcReport102ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CalcReport102(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form102 As Form102) As Form102
        
        ''' <summary>
        ''' Form 612 has five operations here: Report612, the AndPayByBank and AndPayByCredit
        ''' variants, IsReport612Exist and CheckReport612. All of them except IsReport612Exist
        ''' return a ReportReference.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report612", ReplyAction:="http://tempuri.org/IService/Report612Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report612ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report612(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form612 As Form612) As ReportReference
        
        ''' <summary>
        ''' The BankDeal is the last argument here, after the form. Every AndPayByBank operation in
        ''' this interface follows the same form-then-deal order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report612AndPayByBank", ReplyAction:="http://tempuri.org/IService/Report612AndPayByBankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report612AndPayByBankValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report612AndPayByBank(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form612 As Form612, ByVal bankDeal As BankDeal) As ReportReference
        
        ''' <summary>
        ''' This has the same shape as Report612AndPayByBank with a CreditDeal in place of the
        ''' BankDeal. Each has its own Action, so the service tells the two payment routes apart by
        ''' Action, not by inspecting the argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report612AndPayByCredit", ReplyAction:="http://tempuri.org/IService/Report612AndPayByCreditResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report612AndPayByCreditValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report612AndPayByCredit(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form612 As Form612, ByVal creditDeal As CreditDeal) As ReportReference
        
        ''' <summary>
        ''' The DBTotal Integer must fit Int32, and a Long or Decimal needs CInt under Option
        ''' Strict. The ReportData that comes back is a new instance rather than the argument
        ''' updated in place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/IsReport612Exist", ReplyAction:="http://tempuri.org/IService/IsReport612ExistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/IsReport612ExistValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function IsReport612Exist(ByVal zalnoliaUser As ZALNOLIAUser, ByVal reportData As ReportData, ByVal DBTotal As Integer) As ReportData
        
        ''' <summary>
        ''' CheckReport612 matches Report612 in parameters and return type, so only its Action
        ''' separates a check from a submission.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckReport612", ReplyAction:="http://tempuri.org/IService/CheckReport612Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckReport612ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckReport612(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form612 As Form612) As ReportReference
        
        ''' <summary>
        ''' Form 6978 follows exactly the five-operation pattern of form 612: submit, pay by bank,
        ''' pay by credit, existence query and check. Only the form type and the Action strings
        ''' differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report6978", ReplyAction:="http://tempuri.org/IService/Report6978Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report6978ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report6978(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form6978 As Form6978) As ReportReference
        
        ''' <summary>
        ''' This has the same form-then-BankDeal argument order as Report612AndPayByBank, with
        ''' Form6978 as the form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report6978AndPayByBank", ReplyAction:="http://tempuri.org/IService/Report6978AndPayByBankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report6978AndPayByBankValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report6978AndPayByBank(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form6978 As Form6978, ByVal bankDeal As BankDeal) As ReportReference
        
        ''' <summary>
        ''' This has the same form-then-CreditDeal argument order as the other AndPayByCredit
        ''' operations, and it returns a ReportReference.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report6978AndPayByCredit", ReplyAction:="http://tempuri.org/IService/Report6978AndPayByCreditResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report6978AndPayByCreditValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report6978AndPayByCredit(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form6978 As Form6978, ByVal creditDeal As CreditDeal) As ReportReference
        
        ''' <summary>
        ''' This has the same ReportData-plus-DBTotal signature as IsReport612Exist, so only the
        ''' Action decides which form's existence is queried.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/IsReport6978Exist", ReplyAction:="http://tempuri.org/IService/IsReport6978ExistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/IsReport6978ExistValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function IsReport6978Exist(ByVal zalnoliaUser As ZALNOLIAUser, ByVal reportData As ReportData, ByVal DBTotal As Integer) As ReportData
        
        ''' <summary>
        ''' This check returns a ReportReference and has exactly the same signature as Report6978.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckReport6978", ReplyAction:="http://tempuri.org/IService/CheckReport6978Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckReport6978ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckReport6978(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form6978 As Form6978) As ReportReference
        
        ''' <summary>
        ''' Form 613 repeats the five-operation pattern of forms 612 and 6978, with Form613 as the
        ''' form type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report613", ReplyAction:="http://tempuri.org/IService/Report613Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report613ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report613(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form613 As Form613) As ReportReference
        
        ''' <summary>
        ''' This has the form-then-BankDeal order used by every AndPayByBank operation in this
        ''' interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report613AndPayByBank", ReplyAction:="http://tempuri.org/IService/Report613AndPayByBankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report613AndPayByBankValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report613AndPayByBank(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form613 As Form613, ByVal bankDeal As BankDeal) As ReportReference
        
        ''' <summary>
        ''' This has the form-then-CreditDeal order used by every AndPayByCredit operation in this
        ''' interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report613AndPayByCredit", ReplyAction:="http://tempuri.org/IService/Report613AndPayByCreditResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report613AndPayByCreditValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report613AndPayByCredit(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form613 As Form613, ByVal creditDeal As CreditDeal) As ReportReference
        
        ''' <summary>
        ''' The signature is identical to the 612, 6062 and 6978 existence queries: a ReportData and
        ''' an Int32 DBTotal going in, and a new ReportData coming back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/IsReport613Exist", ReplyAction:="http://tempuri.org/IService/IsReport613ExistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/IsReport613ExistValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function IsReport613Exist(ByVal zalnoliaUser As ZALNOLIAUser, ByVal reportData As ReportData, ByVal DBTotal As Integer) As ReportData
        
        ''' <summary>
        ''' This has the same signature as Report613. The Action alone marks it as the check rather
        ''' than the submission.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckReport613", ReplyAction:="http://tempuri.org/IService/CheckReport613Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckReport613ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckReport613(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form613 As Form613) As ReportReference
        
        ''' <summary>
        ''' The form 6062 group is split across the interface, because CheckReport6062 is declared
        ''' first, near the top. WCF dispatches by Action, not by declaration order, so moving
        ''' methods within the interface does not change any call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report6062", ReplyAction:="http://tempuri.org/IService/Report6062Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report6062ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report6062(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form6062 As Form6062) As ReportReference
        
        ''' <summary>
        ''' This has the form-then-BankDeal order shared by every AndPayByBank operation here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report6062AndPayByBank", ReplyAction:="http://tempuri.org/IService/Report6062AndPayByBankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report6062AndPayByBankValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report6062AndPayByBank(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form6062 As Form6062, ByVal bankDeal As BankDeal) As ReportReference
        
        ''' <summary>
        ''' This has the form-then-CreditDeal order shared by every AndPayByCredit operation here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Report6062AndPayByCredit", ReplyAction:="http://tempuri.org/IService/Report6062AndPayByCreditResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/Report6062AndPayByCreditValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Report6062AndPayByCredit(ByVal zalnoliaUser As ZALNOLIAUser, ByVal form6062 As Form6062, ByVal creditDeal As CreditDeal) As ReportReference
        
        ''' <summary>
        ''' This has the same ReportData-plus-DBTotal signature as the other existence queries, and
        ''' it returns a new ReportData.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/IsReport6062Exist", ReplyAction:="http://tempuri.org/IService/IsReport6062ExistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/IsReport6062ExistValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function IsReport6062Exist(ByVal zalnoliaUser As ZALNOLIAUser, ByVal reportData As ReportData, ByVal DBTotal As Integer) As ReportData
        
        ''' <summary>
        ''' Parameter names become element names in the request, so SetLastDownloadDate and
        ''' DonloadAsZip must keep their exact spelling. A renamed parameter is no longer matched by
        ''' the service. zalnoLiaUser and b2bZalnoliaUser share one type, so swapping them at a call site
        ''' still compiles but sends each user under the other's name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/DownloadFile", ReplyAction:="http://tempuri.org/IService/DownloadFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/DownloadFileValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function DownloadFile(ByVal zalnoLiaUser As ZALNOLIAUser, ByVal b2bZalnoliaUser As ZALNOLIAUser, ByVal downloadFileInfo As DownloadFileInfo, ByVal SetLastDownloadDate As Boolean, ByVal DonloadAsZip As Boolean) As DownloadFileInfo
        
        ''' <summary>
        ''' The two ZALNOLIAUser arguments are told apart only by position. Pass them in the declared
        ''' order, or the service receives the users the wrong way round with no compile-time
        ''' warning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/UploadFile", ReplyAction:="http://tempuri.org/IService/UploadFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/UploadFileValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function UploadFile(ByVal zalnoLiaUser As ZALNOLIAUser, ByVal b2bZalnoliaUser As ZALNOLIAUser, ByVal uploadRequest As UploadRequest) As UploadReceive
        
        ''' <summary>
        ''' This takes the same two ZALNOLIAUser arguments in the same order as DownloadFile and
        ''' UploadFile. The FileListToDownload that comes back is a newly deserialized object, so
        ''' read results from the return value, not from the argument passed in.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/GetDownloadFilesInfo", ReplyAction:="http://tempuri.org/IService/GetDownloadFilesInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/GetDownloadFilesInfoValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function GetDownloadFilesInfo(ByVal zalnoLiaUser As ZALNOLIAUser, ByVal b2bZalnoliaUser As ZALNOLIAUser, ByVal fileListToDownload As FileListToDownload) As FileListToDownload
        
        ''' <summary>
        ''' This takes the same DownloadFileInfo type that DownloadFile returns, so a caller can
        ''' pass a DownloadFile result straight back in. The updated DownloadFileInfo is a separate
        ''' object from the argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/UpdateDownloadDate", ReplyAction:="http://tempuri.org/IService/UpdateDownloadDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/UpdateDownloadDateValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function UpdateDownloadDate(ByVal zalnoLiaUser As ZALNOLIAUser, ByVal b2bZalnoliaUser As ZALNOLIAUser, ByVal downloadFileInfo As DownloadFileInfo) As DownloadFileInfo
        
        ''' <summary>
        ''' FileReference is spelled with a capital F. Because parameter names become element names,
        ''' that spelling is part of the request. The UploadReceive returned has the same type that
        ''' UploadFile returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/GetUploadFileInfo", ReplyAction:="http://tempuri.org/IService/GetUploadFileInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/GetUploadFileInfoValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function GetUploadFileInfo(ByVal zalnoLiaUser As ZALNOLIAUser, ByVal b2bZalnoliaUser As ZALNOLIAUser, ByVal FileReference As String) As UploadReceive
        
        ''' <summary>
        ''' In Visual Basic, a parameter named hello would clash with the function name Hello, since
        ''' names are case-insensitive and a function's name also serves as its return variable. The
        ''' parameter is therefore called hello1, and MessageParameterAttribute restores "hello" as
        ''' the element name sent on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Hello", ReplyAction:="http://tempuri.org/IService/HelloResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/HelloValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function Hello(<System.ServiceModel.MessageParameterAttribute(Name:="hello")> ByVal hello1 As String) As String
        
        ''' <summary>
        ''' GetZalnoliaDate declares no FaultContract. If the service returns a ValidationFault
        ''' here, WCF cannot map it to FaultException(Of ValidationFault), so it reaches the caller
        ''' only as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/GetZalnoliaDate", ReplyAction:="http://tempuri.org/IService/GetZalnoliaDateResponse")>  _
        Function GetZalnoliaDate() As Date
        
        ''' <summary>
        ''' This takes no arguments and no ZALNOLIAUser. It returns a Decimal, so values keep their
        ''' exact decimal digits rather than being rounded as floating point would.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/GetVersion", ReplyAction:="http://tempuri.org/IService/GetVersionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/GetVersionValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function GetVersion() As Decimal
        
        ''' <summary>
        ''' This is a parameterless String call. It needs no user, so it can be made at any point,
        ''' including before a ZALNOLIAUser exists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/GetEnvironmentNameCode", ReplyAction:="http://tempuri.org/IService/GetEnvironmentNameCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/GetEnvironmentNameCodeValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function GetEnvironmentNameCode() As String
        
        ''' <summary>
        ''' This is a parameterless String call like GetEnvironmentNameCode, with its own Action. It
        ''' declares the same ValidationFault contract even though there is no input to validate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/GetEnvironmentDescription", ReplyAction:="http://tempuri.org/IService/GetEnvironmentDescriptionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/GetEnvironmentDescriptionValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function GetEnvironmentDescription() As String
        
        ''' <summary>
        ''' longDurationInMinutes is an Int32 measured in minutes. For example, 90 means one and a
        ''' half hours, and a TimeSpan must be converted with CInt(ts.TotalMinutes) under Option
        ''' Strict, which rounds rather than truncates.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/GetPlannedDownTime", ReplyAction:="http://tempuri.org/IService/GetPlannedDownTimeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/GetPlannedDownTimeValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function GetPlannedDownTime(ByVal zalnoliaUser As ZALNOLIAUser, ByVal longDurationInMinutes As Integer) As PlannedDownTime
        
        ''' <summary>
        ''' This sends only the Citizen, with no user or business context. The returned Citizen is a
        ''' separate instance, and any values the service sets appear only there.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckCitizen", ReplyAction:="http://tempuri.org/IService/CheckCitizenResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckCitizenValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckCitizen(ByVal citizen As Citizen) As Citizen
        
        ''' <summary>
        ''' Each operation ending in 2 adds a ZALNOLIAUser argument, and here a Business as well, ahead
        ''' of the item being checked. The versions without the suffix send only the item. Both
        ''' kinds return a new object rather than updating the argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckCitizen2", ReplyAction:="http://tempuri.org/IService/CheckCitizen2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckCitizen2ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckCitizen2(ByVal zalnoliaUser As ZALNOLIAUser, ByVal business As Business, ByVal citizen As Citizen) As Citizen
        
        ''' <summary>
        ''' This is the contextless form of the foreign-citizen check. It takes just the
        ''' ForeignCitizen and returns a new one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckForeignCitizen", ReplyAction:="http://tempuri.org/IService/CheckForeignCitizenResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckForeignCitizenValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckForeignCitizen(ByVal foreignCitizen As ForeignCitizen) As ForeignCitizen
        
        ''' <summary>
        ''' This takes the same leading ZALNOLIAUser and Business as CheckCitizen2, in the same order.
        ''' The returned ForeignCitizen is a separate instance from the one passed in.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckForeignCitizen2", ReplyAction:="http://tempuri.org/IService/CheckForeignCitizen2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckForeignCitizen2ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckForeignCitizen2(ByVal zalnoliaUser As ZALNOLIAUser, ByVal business As Business, ByVal foreignCitizen As ForeignCitizen) As ForeignCitizen
        
        ''' <summary>
        ''' This takes only a Business and returns a new Business. The user-scoped variant is
        ''' CheckBusiness2, just below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckBusiness", ReplyAction:="http://tempuri.org/IService/CheckBusinessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckBusinessValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckBusiness(ByVal business As Business) As Business
        
        ''' <summary>
        ''' This has the same ZALNOLIAUser-first pattern as the other operations with the 2 suffix,
        ''' followed by the Business being checked.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckBusiness2", ReplyAction:="http://tempuri.org/IService/CheckBusiness2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckBusiness2ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckBusiness2(ByVal zalnoliaUser As ZALNOLIAUser, ByVal business As Business) As Business
        
        ''' <summary>
        ''' This is the contextless check, taking only the Reporter. Values the service sets come
        ''' back only on the returned Reporter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckReporter", ReplyAction:="http://tempuri.org/IService/CheckReporterResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckReporterValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckReporter(ByVal reporter As Reporter) As Reporter
        
        ''' <summary>
        ''' This is the user-scoped form of CheckReporter, with the ZALNOLIAUser placed ahead of the
        ''' Reporter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckReporter2", ReplyAction:="http://tempuri.org/IService/CheckReporter2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckReporter2ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckReporter2(ByVal zalnoliaUser As ZALNOLIAUser, ByVal reporter As Reporter) As Reporter
        
        ''' <summary>
        ''' The ZALNOLIAUser that comes back is a separate deserialized object. Code that keeps the
        ''' original instance will not see any values the service sets.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckZALNOLIAUser", ReplyAction:="http://tempuri.org/IService/CheckZALNOLIAUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckZALNOLIAUserValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckZALNOLIAUser(ByVal zalnoliaUser As ZALNOLIAUser) As ZALNOLIAUser
        
        ''' <summary>
        ''' The CreditCard is serialized whole into the request, so every field it carries is sent
        ''' to the service on this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckCreditCard", ReplyAction:="http://tempuri.org/IService/CheckCreditCardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckCreditCardValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckCreditCard(ByVal creditCard As CreditCard) As CreditCard
        
        ''' <summary>
        ''' This is the user-scoped form of CheckCreditCard, with the ZALNOLIAUser first and then
        ''' the card.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckCreditCard2", ReplyAction:="http://tempuri.org/IService/CheckCreditCard2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckCreditCard2ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckCreditCard2(ByVal zalnoliaUser As ZALNOLIAUser, ByVal creditCard As CreditCard) As CreditCard
        
        ''' <summary>
        ''' The parameter is named debitBankAccount rather than bankAccount. That name becomes the
        ''' request element, so renaming the parameter changes the message the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckBankAccount", ReplyAction:="http://tempuri.org/IService/CheckBankAccountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckBankAccountValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckBankAccount(ByVal debitBankAccount As BankAccount) As BankAccount
        
        ''' <summary>
        ''' This is the user-scoped form of CheckBankAccount. It keeps the parameter name
        ''' debitBankAccount for the same wire reason.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckBankAccount2", ReplyAction:="http://tempuri.org/IService/CheckBankAccount2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckBankAccount2ValidationFaultFault", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckBankAccount2(ByVal zalnoliaUser As ZALNOLIAUser, ByVal debitBankAccount As BankAccount) As BankAccount
        
        ''' <summary>
        ''' The fault Action is split across two lines and joined with the &amp; operator. The two
        ''' pieces must join with nothing between them: the first ends with
        ''' "...ValidationFaultFault" and the second is an empty string, so an added space would
        ''' make the fault Action no longer match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckExistBusinessBankAccountToDebit", ReplyAction:="http://tempuri.org/IService/CheckExistBusinessBankAccountToDebitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckExistBusinessBankAccountToDebitValidationFaultFault"& _ 
            "", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckExistBusinessBankAccountToDebit(ByVal business As Business, ByVal debitBankAccount As BankAccount) As BankAccount
        
        ''' <summary>
        ''' The split here comes mid-word: "...ValidationFaultFa" joined to "ult" yields
        ''' "...ValidationFaultFault". Both pieces must be kept as written, or typed fault mapping
        ''' for this operation stops working.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckExistBusinessBankAccountToDebit2", ReplyAction:="http://tempuri.org/IService/CheckExistBusinessBankAccountToDebit2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckExistBusinessBankAccountToDebit2ValidationFaultFa"& _ 
            "ult", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckExistBusinessBankAccountToDebit2(ByVal zalnoliaUser As ZALNOLIAUser, ByVal business As Business, ByVal debitBankAccount As BankAccount) As BankAccount
        
        ''' <summary>
        ''' The split here is "...ValidationFaultFau" plus "lt". This is the citizen counterpart of
        ''' CheckExistBusinessBankAccountToDebit, with a Citizen as the owner in place of a
        ''' Business.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckExistCitizenBankAccountToDebit", ReplyAction:="http://tempuri.org/IService/CheckExistCitizenBankAccountToDebitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckExistCitizenBankAccountToDebitValidationFaultFau"& _ 
            "lt", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckExistCitizenBankAccountToDebit(ByVal citizen As Citizen, ByVal debitBankAccount As BankAccount) As BankAccount
        
        ''' <summary>
        ''' The split here is "...ValidationFaultFa" plus "ult". This is the user-scoped form of the
        ''' citizen account check, taking the ZALNOLIAUser, then the Citizen, then the BankAccount,
        ''' in that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/CheckExistCitizenBankAccountToDebit2", ReplyAction:="http://tempuri.org/IService/CheckExistCitizenBankAccountToDebit2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ValidationFault), Action:="http://tempuri.org/IService/CheckExistCitizenBankAccountToDebit2ValidationFaultFa"& _ 
            "ult", Name:="ValidationFault", Namespace:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validation")>  _
        Function CheckExistCitizenBankAccountToDebit2(ByVal zalnoliaUser As ZALNOLIAUser, ByVal citizen As Citizen, ByVal debitBankAccount As BankAccount) As BankAccount
        
    End Interface
    
End Namespace
