' Four data contract classes (RowOf6062, Employee6062, Citizen and Business) carry values to and
' from a service, all under one contract namespace. Each keeps its data in private backing fields
' and exposes them through DataMember properties. Each setter stores a changed value and then
' raises PropertyChanged with the property's own name. Members of an incoming message that a class
' does not declare are kept in ExtensionData and written back out. Employee6062 holds a Citizen, a
' Citizen can hold another Citizen as Partner, and all four hold an ErrorInfo. Instances share no
' state, and a handler must be attached before a setter runs in order to hear that change.
Option Strict On
Option Explicit On


Namespace ServiceReference1
''' <summary>
''' The serializer matches on the Name and Namespace given in DataContractAttribute, not on the
''' class name. Renaming the class therefore leaves the wire format alone, but editing either string
''' stops this type from matching the other side. SerializableAttribute also lets field-based
''' formatters handle the type, and DebuggerStepThroughAttribute makes the debugger step over these
''' accessors.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="RowOf6062", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
 System.SerializableAttribute()>  _
Public Class RowOf6062
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' NonSerializedAttribute keeps this field out of field-based formatting. The data contract
    ''' serializer reaches it only through the ExtensionData property, so unknown members survive a
    ''' data contract round trip but are dropped by a field-based one.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' OptionalFieldAttribute lets a field-based formatter read a stream that lacks this field
    ''' without throwing. The field then keeps its default, which is Nothing here.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ErrorInfoField As ErrorInfo
    
    ''' <summary>
    ''' Stays 0 when an incoming message omits NumberOfInsured, because the setter is then never
    ''' called. A missing value and an explicit 0 therefore look the same to callers.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NumberOfInsuredField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PaymentInsuredField As Decimal
    
    ''' <summary>
    ''' Held as a Long, so unlike PaymentInsured it carries no fractional part. Under Option Strict
    ''' On callers must convert explicitly, and CLng rounds half to even: CLng(2.5D) gives 2 and
    ''' CLng(3.5D) gives 4.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TotalPaymentInsuredField As Long
    
    ''' <summary>
    ''' The serializer fills this on read with any members the contract does not declare and writes
    ''' them back on write. BrowsableAttribute(false) hides it from property grids. Unlike the data
    ''' properties, its setter stores the value unconditionally and raises no PropertyChanged.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Compared by reference. Assigning the same ErrorInfo instance again is silent, while a
    ''' different instance, even one with identical contents, raises PropertyChanged("ErrorInfo").
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ErrorInfo() As ErrorInfo
        Get
            Return Me.ErrorInfoField
        End Get
        Set
            ' Object.ReferenceEquals(Nothing, Nothing) is True, so clearing an ErrorInfo that is
            ' already Nothing raises nothing. Clearing a non-Nothing value does raise the event.
            If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                Me.ErrorInfoField = value
                Me.RaisePropertyChanged("ErrorInfo")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NumberOfInsured() As Integer
        Get
            Return Me.NumberOfInsuredField
        End Get
        Set
            ' Value comparison through Integer.Equals. With 3 stored, setting 3 does nothing,
            ' while setting 4 stores it and raises PropertyChanged("NumberOfInsured") once.
            If (Me.NumberOfInsuredField.Equals(value) <> true) Then
                Me.NumberOfInsuredField = value
                ' The literal must match the property name exactly, because binding clients look
                ' properties up by this string. Renaming the property without updating the literal
                ' leaves bound views stale.
                Me.RaisePropertyChanged("NumberOfInsured")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PaymentInsured() As Decimal
        Get
            Return Me.PaymentInsuredField
        End Get
        Set
            ' Decimal.Equals compares numeric value and ignores scale. With 1.0D stored, assigning
            ' 1.00D counts as no change, so the field keeps 1.0D with its one-digit scale and no
            ' event fires.
            If (Me.PaymentInsuredField.Equals(value) <> true) Then
                Me.PaymentInsuredField = value
                Me.RaisePropertyChanged("PaymentInsured")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TotalPaymentInsured() As Long
        Get
            Return Me.TotalPaymentInsuredField
        End Get
        Set
            If (Me.TotalPaymentInsuredField.Equals(value) <> true) Then
                ' The field is written before the event is raised, so handlers already read the
                ' new value through the getter.
                Me.TotalPaymentInsuredField = value
                Me.RaisePropertyChanged("TotalPaymentInsured")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers run synchronously on the caller's thread, inside the setter and before it returns.
    ''' A handler that throws propagates out of the property assignment after the field has already
    ''' been updated.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can announce changes under any name. RaiseEvent does nothing
    ''' when no handler is attached, which is the case while the serializer fills a freshly created
    ''' object through these setters.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is allocated for each raise. The instance itself is
        ' passed as sender, so one handler can serve many objects.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps one Citizen together with an Index and an ErrorInfo. The Citizen is held by reference, so
''' edits to its own properties raise events on the Citizen and not on this Employee6062.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="Employee6062", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
 System.SerializableAttribute()>  _
Public Class Employee6062
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Excluded from field-based formatting just as in RowOf6062, so only the data contract path
    ''' round-trips unknown members.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' Stays Nothing when the message carries no Citizen element, so readers must check it before
    ''' reaching into its members.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CitizenField As Citizen
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ErrorInfoField As ErrorInfo
    
    ''' <summary>
    ''' Defaults to 0 when absent, which cannot be told apart from an explicit Index of 0.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IndexField As Integer
    
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Citizen() As Citizen
        Get
            Return Me.CitizenField
        End Get
        Set
            ' Only replacing the Citizen with another instance raises PropertyChanged("Citizen").
            ' Changing fields of the current Citizen in place is not seen here, because only the
            ' reference is compared.
            If (Object.ReferenceEquals(Me.CitizenField, value) <> true) Then
                Me.CitizenField = value
                Me.RaisePropertyChanged("Citizen")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ErrorInfo() As ErrorInfo
        Get
            Return Me.ErrorInfoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                Me.ErrorInfoField = value
                Me.RaisePropertyChanged("ErrorInfo")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Index() As Integer
        Get
            Return Me.IndexField
        End Get
        Set
            ' With Index 2 stored, assigning 2 is silent and assigning 5 stores it and notifies
            ' "Index".
            If (Me.IndexField.Equals(value) <> true) Then
                Me.IndexField = value
                Me.RaisePropertyChanged("Index")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Each Employee6062 has its own handler list. Subscribing here does not subscribe to the
    ''' contained Citizen, so listening to both needs a separate subscription on the Citizen.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds identity, name and date fields, several Boolean flags and a group of Suggested members.
''' Partner is typed as Citizen, so one instance can nest another to any depth. The contract does
''' not set IsReference, so each nested Partner is written out in full, and two Citizens naming each
''' other as Partner form a cycle that the data contract serializer refuses to write.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="Citizen", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
 System.SerializableAttribute()>  _
Public Class Citizen
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' Short holds -32768 to 32767. Under Option Strict On callers must convert explicitly, and
    ''' CShort(40000) throws OverflowException.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AliyaYearField As Short
    
    ''' <summary>
    ''' Stays Date.MinValue (1 January 0001) when the message omits BirthDay, so that value also
    ''' stands for "not received".
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BirthDayField As Date
    
    ''' <summary>
    ''' Passed through as received. Nothing in this class computes or checks it.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CheckSumField As String
    
    ''' <summary>
    ''' These Boolean members default to False when never set, and a default-valued member is still
    ''' written out, so such a client sends False for each.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private DoNotCheckBirthYearOnTheTestEenvironmentField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private DoNotCheckNicknameField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private DoNotReturnDtlErrorMessageField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private EntitlementAgeField As Date
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ErrorInfoField As ErrorInfo
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ExternalCitizenIDField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FatherNameField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FirstNameField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private GenderField As String
    
    ''' <summary>
    ''' Integer here, while Business.IdNumber is Long. Values above 2,147,483,647 cannot be stored
    ''' in this one.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IdNumberField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LastNameField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MaritalStatusField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private OIDField As Long
    
    ''' <summary>
    ''' A nested Citizen with the same shape as this one, including its own Partner and ErrorInfo.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PartnerField As Citizen
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PassAwayField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RetirementAgeField As Date
    
    ''' <summary>
    ''' The suggested birth date is spread over three members of different widths: day as Integer,
    ''' month as Byte (0 to 255) and year as Short. Nothing here checks that they form a valid date,
    ''' so a month of 13 is stored as given.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuggestedBirthDayField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuggestedBirthMonthField As Byte
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuggestedBirthYearField As Short
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuggestedErrorFieldNameField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuggestedFieldNameField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuggestedFirstNameField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuggestedGenderField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuggestedIdNumberField As Integer
    
    ''' <summary>
    ''' Typed Integer rather than Boolean, so any Integer value received is kept as is.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuggestedIsMaritalStatusMatcheField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuggestedLastNameField As String
    
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AliyaYear() As Short
        Get
            Return Me.AliyaYearField
        End Get
        Set
            If (Me.AliyaYearField.Equals(value) <> true) Then
                Me.AliyaYearField = value
                Me.RaisePropertyChanged("AliyaYear")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BirthDay() As Date
        Get
            Return Me.BirthDayField
        End Get
        Set
            ' DateTime.Equals compares tick counts and ignores Kind. Assigning a value with the
            ' same ticks but a different Kind therefore counts as no change, and the stored Kind
            ' stays.
            If (Me.BirthDayField.Equals(value) <> true) Then
                Me.BirthDayField = value
                Me.RaisePropertyChanged("BirthDay")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CheckSum() As String
        Get
            Return Me.CheckSumField
        End Get
        Set
            ' Strings are compared by reference, not by content. A separately built string with
            ' the same characters is still stored and raises PropertyChanged("CheckSum"), while
            ' reassigning the identical instance, such as the same literal, is silent.
            If (Object.ReferenceEquals(Me.CheckSumField, value) <> true) Then
                Me.CheckSumField = value
                Me.RaisePropertyChanged("CheckSum")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DoNotCheckBirthYearOnTheTestEenvironment() As Boolean
        Get
            Return Me.DoNotCheckBirthYearOnTheTestEenvironmentField
        End Get
        Set
            ' Only a flip between True and False stores the value and notifies.
            If (Me.DoNotCheckBirthYearOnTheTestEenvironmentField.Equals(value) <> true) Then
                Me.DoNotCheckBirthYearOnTheTestEenvironmentField = value
                Me.RaisePropertyChanged("DoNotCheckBirthYearOnTheTestEenvironment")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DoNotCheckNickname() As Boolean
        Get
            Return Me.DoNotCheckNicknameField
        End Get
        Set
            If (Me.DoNotCheckNicknameField.Equals(value) <> true) Then
                Me.DoNotCheckNicknameField = value
                Me.RaisePropertyChanged("DoNotCheckNickname")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DoNotReturnDtlErrorMessage() As Boolean
        Get
            Return Me.DoNotReturnDtlErrorMessageField
        End Get
        Set
            If (Me.DoNotReturnDtlErrorMessageField.Equals(value) <> true) Then
                Me.DoNotReturnDtlErrorMessageField = value
                Me.RaisePropertyChanged("DoNotReturnDtlErrorMessage")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EntitlementAge() As Date
        Get
            Return Me.EntitlementAgeField
        End Get
        Set
            If (Me.EntitlementAgeField.Equals(value) <> true) Then
                Me.EntitlementAgeField = value
                Me.RaisePropertyChanged("EntitlementAge")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ErrorInfo() As ErrorInfo
        Get
            Return Me.ErrorInfoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                Me.ErrorInfoField = value
                Me.RaisePropertyChanged("ErrorInfo")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ExternalCitizenID() As String
        Get
            Return Me.ExternalCitizenIDField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ExternalCitizenIDField, value) <> true) Then
                Me.ExternalCitizenIDField = value
                Me.RaisePropertyChanged("ExternalCitizenID")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FatherName() As String
        Get
            Return Me.FatherNameField
        End Get
        Set
            If (Object.ReferenceEquals(Me.FatherNameField, value) <> true) Then
                Me.FatherNameField = value
                Me.RaisePropertyChanged("FatherName")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FirstName() As String
        Get
            Return Me.FirstNameField
        End Get
        Set
            If (Object.ReferenceEquals(Me.FirstNameField, value) <> true) Then
                Me.FirstNameField = value
                Me.RaisePropertyChanged("FirstName")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Gender() As String
        Get
            Return Me.GenderField
        End Get
        Set
            If (Object.ReferenceEquals(Me.GenderField, value) <> true) Then
                Me.GenderField = value
                Me.RaisePropertyChanged("Gender")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IdNumber() As Integer
        Get
            Return Me.IdNumberField
        End Get
        Set
            If (Me.IdNumberField.Equals(value) <> true) Then
                Me.IdNumberField = value
                Me.RaisePropertyChanged("IdNumber")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LastName() As String
        Get
            Return Me.LastNameField
        End Get
        Set
            If (Object.ReferenceEquals(Me.LastNameField, value) <> true) Then
                Me.LastNameField = value
                Me.RaisePropertyChanged("LastName")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MaritalStatus() As String
        Get
            Return Me.MaritalStatusField
        End Get
        Set
            If (Object.ReferenceEquals(Me.MaritalStatusField, value) <> true) Then
                Me.MaritalStatusField = value
                Me.RaisePropertyChanged("MaritalStatus")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OID() As Long
        Get
            Return Me.OIDField
        End Get
        Set
            If (Me.OIDField.Equals(value) <> true) Then
                Me.OIDField = value
                Me.RaisePropertyChanged("OID")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Partner() As Citizen
        Get
            Return Me.PartnerField
        End Get
        Set
            ' Assigning the same Partner instance is silent. Assigning a different instance raises
            ' PropertyChanged("Partner") on this Citizen only; the partner object raises nothing.
            If (Object.ReferenceEquals(Me.PartnerField, value) <> true) Then
                Me.PartnerField = value
                Me.RaisePropertyChanged("Partner")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PassAway() As Boolean
        Get
            Return Me.PassAwayField
        End Get
        Set
            If (Me.PassAwayField.Equals(value) <> true) Then
                Me.PassAwayField = value
                Me.RaisePropertyChanged("PassAway")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RetirementAge() As Date
        Get
            Return Me.RetirementAgeField
        End Get
        Set
            If (Me.RetirementAgeField.Equals(value) <> true) Then
                Me.RetirementAgeField = value
                Me.RaisePropertyChanged("RetirementAge")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SuggestedBirthDay() As Integer
        Get
            Return Me.SuggestedBirthDayField
        End Get
        Set
            If (Me.SuggestedBirthDayField.Equals(value) <> true) Then
                Me.SuggestedBirthDayField = value
                Me.RaisePropertyChanged("SuggestedBirthDay")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SuggestedBirthMonth() As Byte
        Get
            Return Me.SuggestedBirthMonthField
        End Get
        Set
            ' Byte.Equals comparison: with 4 stored, assigning CByte(4) is silent and CByte(12)
            ' notifies "SuggestedBirthMonth".
            If (Me.SuggestedBirthMonthField.Equals(value) <> true) Then
                Me.SuggestedBirthMonthField = value
                Me.RaisePropertyChanged("SuggestedBirthMonth")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SuggestedBirthYear() As Short
        Get
            Return Me.SuggestedBirthYearField
        End Get
        Set
            If (Me.SuggestedBirthYearField.Equals(value) <> true) Then
                Me.SuggestedBirthYearField = value
                Me.RaisePropertyChanged("SuggestedBirthYear")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SuggestedErrorFieldName() As String
        Get
            Return Me.SuggestedErrorFieldNameField
        End Get
        Set
            If (Object.ReferenceEquals(Me.SuggestedErrorFieldNameField, value) <> true) Then
                Me.SuggestedErrorFieldNameField = value
                Me.RaisePropertyChanged("SuggestedErrorFieldName")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SuggestedFieldName() As String
        Get
            Return Me.SuggestedFieldNameField
        End Get
        Set
            If (Object.ReferenceEquals(Me.SuggestedFieldNameField, value) <> true) Then
                Me.SuggestedFieldNameField = value
                Me.RaisePropertyChanged("SuggestedFieldName")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SuggestedFirstName() As String
        Get
            Return Me.SuggestedFirstNameField
        End Get
        Set
            If (Object.ReferenceEquals(Me.SuggestedFirstNameField, value) <> true) Then
                Me.SuggestedFirstNameField = value
                Me.RaisePropertyChanged("SuggestedFirstName")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SuggestedGender() As String
        Get
            Return Me.SuggestedGenderField
        End Get
        Set
            If (Object.ReferenceEquals(Me.SuggestedGenderField, value) <> true) Then
                Me.SuggestedGenderField = value
                Me.RaisePropertyChanged("SuggestedGender")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SuggestedIdNumber() As Integer
        Get
            Return Me.SuggestedIdNumberField
        End Get
        Set
            If (Me.SuggestedIdNumberField.Equals(value) <> true) Then
                Me.SuggestedIdNumberField = value
                Me.RaisePropertyChanged("SuggestedIdNumber")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SuggestedIsMaritalStatusMatche() As Integer
        Get
            Return Me.SuggestedIsMaritalStatusMatcheField
        End Get
        Set
            If (Me.SuggestedIsMaritalStatusMatcheField.Equals(value) <> true) Then
                Me.SuggestedIsMaritalStatusMatcheField = value
                Me.RaisePropertyChanged("SuggestedIsMaritalStatusMatche")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SuggestedLastName() As String
        Get
            Return Me.SuggestedLastNameField
        End Get
        Set
            If (Object.ReferenceEquals(Me.SuggestedLastNameField, value) <> true) Then
                Me.SuggestedLastNameField = value
                Me.RaisePropertyChanged("SuggestedLastName")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by every DataMember property setter of Citizen when its value changes, each time with
    ''' that property's exact name. ExtensionData never raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Linked to the other types only through ErrorInfo; nothing here refers to Citizen or
''' Employee6062. Its numeric identifiers IdNumber, IRSIdNumber, EntityID and OID are all Long, and
''' SuggestedNames is a string array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="Business", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
 System.SerializableAttribute()>  _
Public Class Business
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CheckSumField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private EntityIDField As Long
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ErrorInfoField As ErrorInfo
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ExternalBusinesIDField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IRSIdNumberField As Long
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IdNumberField As Long
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NameField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NotebookIdField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private OIDField As Long
    
    ''' <summary>
    ''' Stays Nothing when the message omits the member, while an empty element yields a zero-length
    ''' array. Callers need to handle both cases.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuggestedNamesField() As String
    
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CheckSum() As String
        Get
            Return Me.CheckSumField
        End Get
        Set
            If (Object.ReferenceEquals(Me.CheckSumField, value) <> true) Then
                Me.CheckSumField = value
                Me.RaisePropertyChanged("CheckSum")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EntityID() As Long
        Get
            Return Me.EntityIDField
        End Get
        Set
            If (Me.EntityIDField.Equals(value) <> true) Then
                Me.EntityIDField = value
                Me.RaisePropertyChanged("EntityID")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ErrorInfo() As ErrorInfo
        Get
            Return Me.ErrorInfoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                Me.ErrorInfoField = value
                Me.RaisePropertyChanged("ErrorInfo")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ExternalBusinesID() As String
        Get
            Return Me.ExternalBusinesIDField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ExternalBusinesIDField, value) <> true) Then
                Me.ExternalBusinesIDField = value
                Me.RaisePropertyChanged("ExternalBusinesID")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IRSIdNumber() As Long
        Get
            Return Me.IRSIdNumberField
        End Get
        Set
            If (Me.IRSIdNumberField.Equals(value) <> true) Then
                Me.IRSIdNumberField = value
                Me.RaisePropertyChanged("IRSIdNumber")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IdNumber() As Long
        Get
            Return Me.IdNumberField
        End Get
        Set
            If (Me.IdNumberField.Equals(value) <> true) Then
                Me.IdNumberField = value
                Me.RaisePropertyChanged("IdNumber")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me.NameField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                Me.NameField = value
                Me.RaisePropertyChanged("Name")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NotebookId() As String
        Get
            Return Me.NotebookIdField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NotebookIdField, value) <> true) Then
                Me.NotebookIdField = value
                Me.RaisePropertyChanged("NotebookId")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OID() As Long
        Get
            Return Me.OIDField
        End Get
        Set
            If (Me.OIDField.Equals(value) <> true) Then
                Me.OIDField = value
                Me.RaisePropertyChanged("OID")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SuggestedNames() As String()
        Get
            Return Me.SuggestedNamesField
        End Get
        Set
            ' Only replacing the array instance notifies. The getter hands out the stored array
            ' itself, so writing SuggestedNames(0) = "x" changes this object's data in place and
            ' raises nothing.
            If (Object.ReferenceEquals(Me.SuggestedNamesField, value) <> true) Then
                Me.SuggestedNamesField = value
                Me.RaisePropertyChanged("SuggestedNames")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every class here carries its own copy of this raiser with no shared base type. Any change to
    ''' how notifications are raised has to be made in all four classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
