' Defines four message contracts, ForeignCitizen, Form100, ReportedSoftware and Scenario, that the
' data contract serializer turns to and from XML when this client talks to a remote service.
' Form100 is the aggregate: it holds a ForeignCitizen, a ReportedSoftware and a Scenario among its
' other members, so serializing a Form100 descends into each of them as nested elements. Every
' class follows the same pattern: a private backing field, a public property marked as a data
' member, and a setter that stores a value and calls RaisePropertyChanged only when the comparison
' says it differs. Each class also keeps an ExtensionData slot so that elements it does not
' recognise survive a read-then-write round trip. None of the classes validates or cross-checks
' its members, so whatever is assigned is sent as is.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ForeignCitizen", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ForeignCitizen
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Receives any elements in an incoming message that match no data member of this class;
        ''' the serializer fills it on read and writes its contents back on write. NonSerialized
        ''' keeps the separate Serializable-formatter path from persisting it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets the Serializable-formatter path read a stream that lacks this field
        ''' without failing. The field then keeps its default, Date.MinValue, and the BirthDay
        ''' setter treats that same value as unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BirthDayField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckSumField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalForeignCitizenIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirstNameHebrewField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirstNameLatinField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GenderField As String
        
        ''' <summary>
        ''' An Integer, so an absent value reads as 0 rather than Nothing, and 0 cannot be told
        ''' apart from a real zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdNumberField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastNameHebrewField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastNameLatinField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MaritalStatusField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PassportIdField As String
        
        ''' <summary>
        ''' Browsable(false) hides this from property grids. Unlike the data members, assigning it
        ''' raises no PropertyChanged. It carries no DataMember attribute, so only its captured
        ''' contents are written, never an element of its own.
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
        ''' No member of this class sets an Order, so the serializer writes them in alphabetical
        ''' order of name, which here matches the field order. IsRequired is left false, so a
        ''' message without this element still deserializes, with the default date.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BirthDay() As Date
            Get
                Return Me.BirthDayField
            End Get
            Set
                ' Date is a value type, so the setter compares with Equals: assigning the same
                ' date twice raises the event only the first time. DateTime.Equals compares ticks
                ' alone, so a value that differs only in Kind counts as unchanged and is not
                ' stored.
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
                ' Strings are compared by reference, not content. A new instance holding the same
                ' text, such as one built at run time, is stored and raises the event. Assigning
                ' Nothing when the field is already Nothing does neither.
                If (Object.ReferenceEquals(Me.CheckSumField, value) <> true) Then
                    Me.CheckSumField = value
                    Me.RaisePropertyChanged("CheckSum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return Me.CountryCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CountryCodeField, value) <> true) Then
                    Me.CountryCodeField = value
                    Me.RaisePropertyChanged("CountryCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' Only replacing the whole ErrorInfo object raises the event. Changing members
                ' inside the current object does not reach this setter.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExternalForeignCitizenID() As String
            Get
                Return Me.ExternalForeignCitizenIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExternalForeignCitizenIDField, value) <> true) Then
                    Me.ExternalForeignCitizenIDField = value
                    Me.RaisePropertyChanged("ExternalForeignCitizenID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirstNameHebrew() As String
            Get
                Return Me.FirstNameHebrewField
            End Get
            Set
                ' The Hebrew and Latin name pairs are independent members. Setting one never fills
                ' or checks the other.
                If (Object.ReferenceEquals(Me.FirstNameHebrewField, value) <> true) Then
                    Me.FirstNameHebrewField = value
                    Me.RaisePropertyChanged("FirstNameHebrew")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirstNameLatin() As String
            Get
                Return Me.FirstNameLatinField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FirstNameLatinField, value) <> true) Then
                    Me.FirstNameLatinField = value
                    Me.RaisePropertyChanged("FirstNameLatin")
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
                ' Example: on a new object IdNumberField is 0, so setting IdNumber to 0 raises
                ' nothing. Setting 123 stores it and raises "IdNumber" once. Setting 123 again is
                ' skipped.
                If (Me.IdNumberField.Equals(value) <> true) Then
                    Me.IdNumberField = value
                    Me.RaisePropertyChanged("IdNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastNameHebrew() As String
            Get
                Return Me.LastNameHebrewField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LastNameHebrewField, value) <> true) Then
                    Me.LastNameHebrewField = value
                    Me.RaisePropertyChanged("LastNameHebrew")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastNameLatin() As String
            Get
                Return Me.LastNameLatinField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LastNameLatinField, value) <> true) Then
                    Me.LastNameLatinField = value
                    Me.RaisePropertyChanged("LastNameLatin")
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
        Public Property PassportId() As String
            Get
                Return Me.PassportIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PassportIdField, value) <> true) Then
                    Me.PassportIdField = value
                    Me.RaisePropertyChanged("PassportId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden delegate field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly. Handlers run synchronously on the thread that
        ''' called the setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter passes its own property name as a literal. Renaming a property without
        ''' updating that string would make listeners that match by name miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local before testing it means a handler removed on another
            ' thread between the test and the call cannot turn the call into a null dereference.
            ' The local keeps the invocation list as it was read.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and nothing is raised, so a setter then
            ' costs only the comparison and the assignment.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this instance, so one handler attached to many objects can tell
                ' which one changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Form100", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Form100
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same round-trip store as in ForeignCitizen. Each contract class keeps its own, so
        ''' unknown elements nested inside a child stay with that child.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporterField As Reporter
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportedSoftwareField As ReportedSoftware
        
        ''' <summary>
        ''' The Citizen and ForeignCitizen slots sit side by side. Nothing in this class requires
        ''' either one to be set or prevents both from being set.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CitizenField As Citizen
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ForeignCitizenField As ForeignCitizen
        
        ''' <summary>
        ''' Two independent Phone references. The additional one is a separate member, not an entry
        ''' in a list.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConfirmationSMSPhoneField As Phone
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdditionalConfirmationSMSPhoneField As Phone
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportDataField As ReportData
        
        ''' <summary>
        ''' Both start-of-work dates default to Date.MinValue. Nothing here checks that the first is
        ''' not later than the last.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StartOfWorkDateFirstField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StartOfWorkDateLastField As Date
        
        ''' <summary>
        ''' Nothing and an empty array are distinct states here. Both are written, the first as a
        ''' nil element and the second as an empty one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeeMonthSalarys100Field() As EmployeeMonthSalary100
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ClientReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ScenarioField As Scenario
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckSumField As String
        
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
        ''' Reporter has no Order, so it is written before every ordered member; the rest follow by
        ''' ascending Order from 1 to 15. IsRequired is false throughout, so a reply that omits any
        ''' of them leaves that member at its default instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Reporter() As Reporter
            Get
                Return Me.ReporterField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReporterField, value) <> true) Then
                    Me.ReporterField = value
                    Me.RaisePropertyChanged("Reporter")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order fixes the position on the wire. Renumbering changes the element sequence, and a
        ''' receiver that expects a fixed sequence may then reject or misread the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property ReportedSoftware() As ReportedSoftware
            Get
                Return Me.ReportedSoftwareField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportedSoftwareField, value) <> true) Then
                    Me.ReportedSoftwareField = value
                    Me.RaisePropertyChanged("ReportedSoftware")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property Citizen() As Citizen
            Get
                Return Me.CitizenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CitizenField, value) <> true) Then
                    Me.CitizenField = value
                    Me.RaisePropertyChanged("Citizen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property ForeignCitizen() As ForeignCitizen
            Get
                Return Me.ForeignCitizenField
            End Get
            Set
                ' The ForeignCitizen assigned here is held by reference. Its own PropertyChanged
                ' events are not forwarded as changes of Form100.
                If (Object.ReferenceEquals(Me.ForeignCitizenField, value) <> true) Then
                    Me.ForeignCitizenField = value
                    Me.RaisePropertyChanged("ForeignCitizen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property ConfirmationSMSPhone() As Phone
            Get
                Return Me.ConfirmationSMSPhoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ConfirmationSMSPhoneField, value) <> true) Then
                    Me.ConfirmationSMSPhoneField = value
                    Me.RaisePropertyChanged("ConfirmationSMSPhone")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property AdditionalConfirmationSMSPhone() As Phone
            Get
                Return Me.AdditionalConfirmationSMSPhoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AdditionalConfirmationSMSPhoneField, value) <> true) Then
                    Me.AdditionalConfirmationSMSPhoneField = value
                    Me.RaisePropertyChanged("AdditionalConfirmationSMSPhone")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property ReportData() As ReportData
            Get
                Return Me.ReportDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportDataField, value) <> true) Then
                    Me.ReportDataField = value
                    Me.RaisePropertyChanged("ReportData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Example: a new Form100 has Date.MinValue here, so assigning Date.MinValue raises
        ''' nothing. Assigning any other date stores it and raises "StartOfWorkDateFirst".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property StartOfWorkDateFirst() As Date
            Get
                Return Me.StartOfWorkDateFirstField
            End Get
            Set
                If (Me.StartOfWorkDateFirstField.Equals(value) <> true) Then
                    Me.StartOfWorkDateFirstField = value
                    Me.RaisePropertyChanged("StartOfWorkDateFirst")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property StartOfWorkDateLast() As Date
            Get
                Return Me.StartOfWorkDateLastField
            End Get
            Set
                If (Me.StartOfWorkDateLastField.Equals(value) <> true) Then
                    Me.StartOfWorkDateLastField = value
                    Me.RaisePropertyChanged("StartOfWorkDateLast")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property EmployeeMonthSalarys100() As EmployeeMonthSalary100()
            Get
                Return Me.EmployeeMonthSalarys100Field
            End Get
            Set
                ' The setter compares the array reference. Replacing the array raises
                ' "EmployeeMonthSalarys100", but writing into an element of the array already held
                ' changes what will be sent without any notification.
                If (Object.ReferenceEquals(Me.EmployeeMonthSalarys100Field, value) <> true) Then
                    Me.EmployeeMonthSalarys100Field = value
                    Me.RaisePropertyChanged("EmployeeMonthSalarys100")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property Reference() As String
            Get
                Return Me.ReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReferenceField, value) <> true) Then
                    Me.ReferenceField = value
                    Me.RaisePropertyChanged("Reference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Property ClientReference() As String
            Get
                Return Me.ClientReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ClientReferenceField, value) <> true) Then
                    Me.ClientReferenceField = value
                    Me.RaisePropertyChanged("ClientReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public Property FormName() As String
            Get
                Return Me.FormNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FormNameField, value) <> true) Then
                    Me.FormNameField = value
                    Me.RaisePropertyChanged("FormName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ErrorInfo is an ordinary data member in every class here. The serializer treats it like
        ''' any other member and does not raise or throw on it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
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
        
        ''' <summary>
        ''' Sending a Form100 nests this Scenario's Id, Description and ErrorInfo under it as child
        ''' elements, in that order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public Property Scenario() As Scenario
            Get
                Return Me.ScenarioField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ScenarioField, value) <> true) Then
                    Me.ScenarioField = value
                    Me.RaisePropertyChanged("Scenario")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Written last, at Order 15. This class only carries the string; it neither computes it
        ''' from the other members nor checks it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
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
        
        ''' <summary>
        ''' Each contract class declares its own event and raiser. A listener must attach to every
        ''' object it wants to follow, because Form100 does not relay its children's events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same snapshot of the delegate as in ForeignCitizen, so a handler removed
            ' concurrently cannot cause a null dereference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Raised after the field is assigned, so a handler that reads the property back
                ' sees the new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportedSoftware", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ReportedSoftware
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same round-trip store as in the other contracts. Nested elements that this class does
        ''' not know are kept here, not in the parent Form100.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoftwareDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoftwareCodeIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoftwareVersionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompanySoftwareNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckSumField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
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
        ''' SoftwareDescription has no Order, so it is written first; the other members follow by
        ''' Order from 1 to 5.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SoftwareDescription() As String
            Get
                Return Me.SoftwareDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SoftwareDescriptionField, value) <> true) Then
                    Me.SoftwareDescriptionField = value
                    Me.RaisePropertyChanged("SoftwareDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property SoftwareCodeId() As String
            Get
                Return Me.SoftwareCodeIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SoftwareCodeIdField, value) <> true) Then
                    Me.SoftwareCodeIdField = value
                    Me.RaisePropertyChanged("SoftwareCodeId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String, so any version text passes through unparsed and is compared in the
        ''' setter by reference only.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property SoftwareVersion() As String
            Get
                Return Me.SoftwareVersionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SoftwareVersionField, value) <> true) Then
                    Me.SoftwareVersionField = value
                    Me.RaisePropertyChanged("SoftwareVersion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property CompanySoftwareName() As String
            Get
                Return Me.CompanySoftwareNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CompanySoftwareNameField, value) <> true) Then
                    Me.CompanySoftwareNameField = value
                    Me.RaisePropertyChanged("CompanySoftwareName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' As in Form100, only carried, not computed or verified against the other members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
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
        
        ''' <summary>
        ''' Separate from Form100's event. Replacing a Form100's ReportedSoftware raises there,
        ''' while editing this object raises only here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same snapshot pattern as above, so an unsubscribe on another thread cannot cause a
            ' null dereference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Scenario", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Scenario
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unknown elements inside a Scenario element land here and are written back on a later
        ''' send of the same object.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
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
        ''' Written first because it has no Order. Unlike ForeignCitizen.IdNumber it is a String, so
        ''' leading zeros and non-digit text survive unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As String
            Get
                Return Me.IdField
            End Get
            Set
                ' Assigning a different string instance with the same text still raises "Id",
                ' because the comparison is by reference.
                If (Object.ReferenceEquals(Me.IdField, value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Written last, after Description at Order 1. A reply that omits it leaves the field
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the hidden delegate field once, so the Nothing test and the call use the same
            ' snapshot.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run inline on the caller's thread, before the setter returns.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
