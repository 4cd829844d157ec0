' Defines two data contracts, CreditDeal and EmployeeSalary102, whose values travel between this
' program and a service through DataContractSerializer. Each class keeps one private backing field
' per member and exposes it through a property marked DataMember, so the serializer reads and
' writes through the property accessors. Every setter except ExtensionData stores a value only
' when it differs from the current one, then calls its class's RaisePropertyChanged, which fires
' PropertyChanged for data-bound listeners. Elements the contract does not know are kept in
' ExtensionData, so a received object can be sent back without losing them. The two classes share
' no state, only the same layout.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' The Name and Namespace given to DataContractAttribute set the XML element name and namespace
    ''' used on the wire, and they must match the service's contract character for character or
    ''' incoming elements will not bind to this type. The namespace is written as two literals
    ''' joined with &amp;, which the compiler folds into one constant, so the split has no effect on
    ''' the value. DataContractSerializer follows the DataContract attributes ahead of Serializable,
    ''' and DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CreditDeal", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServic"& _ 
        "es")>  _
    Public Class CreditDeal
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension data out of formatter-based serialization;
        ''' DataContractSerializer fills and writes it through the IExtensibleDataObject interface
        ''' instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter-based deserializer accept a stream that lacks this field
        ''' and leave it at its default, here Nothing; the same holds for every field marked this
        ''' way below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdditionalConfirmationSMSPhoneField As Phone
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ZALNOLIAPaymentReferenceField As String
        
        ''' <summary>
        ''' As a value type this cannot be Nothing, so a message that omits the element leaves 0,
        ''' which cannot be told apart from a 0 that was actually sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ClientReferenceField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConfirmationSMSPhoneField As Phone
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditCardToDebbitField As CreditCard
        
        ''' <summary>
        ''' Long, like the other numeric fields, defaults to 0 when the element is absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditPaymentReferenceField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Double default is 0.0 when the element is missing from the message.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirstPaymentField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Last4DigitsField As String
        
        ''' <summary>
        ''' SByte holds -128 to 127; under Option Strict a caller must convert explicitly, and
        ''' CSByte(200) throws OverflowException rather than wrapping to a negative count.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberOfPaymentsField As SByte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PayeeIdField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentField As Double
        
        ''' <summary>
        ''' When the element is absent the field keeps Date.MinValue, the default for Date.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentsCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentsCodeDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RestOfPaymentsField As Double
        
        ''' <summary>
        ''' When reading, the serializer stores here any elements it cannot map to a DataMember and
        ''' writes them back when this object is serialized again, so a received deal can be
        ''' returned without dropping fields this contract lacks. Browsable(false) hides it from
        ''' property grids, and unlike the other setters this one raises no PropertyChanged.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember with no Name uses the property name as the element name, and with no Order
        ''' the serializer sorts members by name, not by declaration order, so moving properties
        ''' within this class does not change the XML. Because the attribute sits on the property,
        ''' deserializing also runs these setters, including the equality check and
        ''' RaisePropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AdditionalConfirmationSMSPhone() As Phone
            Get
                Return Me.AdditionalConfirmationSMSPhoneField
            End Get
            Set
                ' Reference-type members are compared by identity: assigning a different Phone
                ' instance with identical content still stores it and raises the event, while
                ' assigning the same instance again does nothing.
                If (Object.ReferenceEquals(Me.AdditionalConfirmationSMSPhoneField, value) <> true) Then
                    Me.AdditionalConfirmationSMSPhoneField = value
                    ' The notification comes after the field is updated, so a handler that reads
                    ' the property back sees the new value.
                    Me.RaisePropertyChanged("AdditionalConfirmationSMSPhone")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ZALNOLIAPaymentReference() As String
            Get
                Return Me.ZALNOLIAPaymentReferenceField
            End Get
            Set
                ' Strings are compared by reference here, not by text: two distinct String objects
                ' holding the same characters count as a change and raise PropertyChanged, whereas
                ' Nothing assigned over Nothing does not.
                If (Object.ReferenceEquals(Me.ZALNOLIAPaymentReferenceField, value) <> true) Then
                    Me.ZALNOLIAPaymentReferenceField = value
                    Me.RaisePropertyChanged("ZALNOLIAPaymentReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ClientReference() As Integer
            Get
                Return Me.ClientReferenceField
            End Get
            Set
                ' Value types compare by value, so setting 5 when the field already holds 5 stores
                ' nothing and raises nothing.
                If (Me.ClientReferenceField.Equals(value) <> true) Then
                    Me.ClientReferenceField = value
                    Me.RaisePropertyChanged("ClientReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        ''' <summary>
        ''' The element name on the wire is the property name exactly as spelled, so renaming this
        ''' property changes the contract the service sees.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreditCardToDebbit() As CreditCard
            Get
                Return Me.CreditCardToDebbitField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CreditCardToDebbitField, value) <> true) Then
                    Me.CreditCardToDebbitField = value
                    Me.RaisePropertyChanged("CreditCardToDebbit")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreditPaymentReference() As Long
            Get
                Return Me.CreditPaymentReferenceField
            End Get
            Set
                ' Long.Equals compares values, so reassigning the same reference number is
                ' ignored.
                If (Me.CreditPaymentReferenceField.Equals(value) <> true) Then
                    Me.CreditPaymentReferenceField = value
                    Me.RaisePropertyChanged("CreditPaymentReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type; in an As clause the name resolves to the
        ''' type, so both can coexist inside the class.
        ''' </summary>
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
        Public Property FirstPayment() As Double
            Get
                Return Me.FirstPaymentField
            End Get
            Set
                ' Double.Equals treats NaN as equal to NaN, so a second NaN is ignored; it also
                ' treats 0.0 and -0.0 as equal, so assigning -0.0 over 0.0 leaves the old zero
                ' stored and raises nothing.
                If (Me.FirstPaymentField.Equals(value) <> true) Then
                    Me.FirstPaymentField = value
                    Me.RaisePropertyChanged("FirstPayment")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Last4Digits() As String
            Get
                Return Me.Last4DigitsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Last4DigitsField, value) <> true) Then
                    Me.Last4DigitsField = value
                    Me.RaisePropertyChanged("Last4Digits")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumberOfPayments() As SByte
            Get
                Return Me.NumberOfPaymentsField
            End Get
            Set
                ' SByte values compare numerically, so setting 12 over 12 leaves the field and
                ' listeners untouched.
                If (Me.NumberOfPaymentsField.Equals(value) <> true) Then
                    Me.NumberOfPaymentsField = value
                    Me.RaisePropertyChanged("NumberOfPayments")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PayeeId() As Long
            Get
                Return Me.PayeeIdField
            End Get
            Set
                If (Me.PayeeIdField.Equals(value) <> true) Then
                    Me.PayeeIdField = value
                    Me.RaisePropertyChanged("PayeeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Payment() As Double
            Get
                Return Me.PaymentField
            End Get
            Set
                ' Follows the same Double rules as FirstPayment, including NaN and signed-zero
                ' handling.
                If (Me.PaymentField.Equals(value) <> true) Then
                    Me.PaymentField = value
                    Me.RaisePropertyChanged("Payment")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaymentDate() As Date
            Get
                Return Me.PaymentDateField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind, so assigning the same instant
                ' with a different Kind, such as Utc over Unspecified, keeps the old value and its
                ' Kind, and that stored Kind is what the serializer writes.
                If (Me.PaymentDateField.Equals(value) <> true) Then
                    Me.PaymentDateField = value
                    Me.RaisePropertyChanged("PaymentDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaymentsCode() As String
            Get
                Return Me.PaymentsCodeField
            End Get
            Set
                ' Same reference comparison as the other strings: an equal but separately built
                ' string still counts as a change.
                If (Object.ReferenceEquals(Me.PaymentsCodeField, value) <> true) Then
                    Me.PaymentsCodeField = value
                    Me.RaisePropertyChanged("PaymentsCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaymentsCodeDescription() As String
            Get
                Return Me.PaymentsCodeDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PaymentsCodeDescriptionField, value) <> true) Then
                    Me.PaymentsCodeDescriptionField = value
                    Me.RaisePropertyChanged("PaymentsCodeDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RestOfPayments() As Double
            Get
                Return Me.RestOfPaymentsField
            End Get
            Set
                ' Double comparison again; a value that differs only in the last bit counts as a
                ' change and raises the event.
                If (Me.RestOfPaymentsField.Equals(value) <> true) Then
                    Me.RestOfPaymentsField = value
                    Me.RaisePropertyChanged("RestOfPayments")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden delegate field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter in this class calls this with its own property name, and the string must
        ''' match that name exactly because binding listeners match on it. Being Protected, it lets
        ''' derived classes raise notifications for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means that if the last handler is removed on
            ' another thread between the check and the call, the local copy is still invoked
            ' rather than Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, after the field is stored; an
                ' exception thrown by a handler passes back out through the setter to whoever
                ' assigned the property.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as CreditDeal, with its own wire Name under the same contract namespace; the
    ''' Name must stay exactly as the service spells it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EmployeeSalary102", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServic"& _ 
        "es")>  _
    Public Class EmployeeSalary102
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in CreditDeal, the extension data is excluded from formatter-based serialization and
        ''' handled by DataContractSerializer through the interface.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' SByte limits this to -128 to 127; an absent element leaves 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AbsenceDaysField As SByte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdditionalJobField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckPopulationCodeField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CitizenField As Citizen
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ControllingHolderField As Boolean
        
        ''' <summary>
        ''' Decimal fields default to 0D when missing from the message, which is indistinguishable
        ''' from a sent zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CordinationDBFullField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CordinationDBLessField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBBusinessField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBEmployeeField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBFullBusinessField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBFullEmployeeField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBLessBusinessField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBLessEmployeeField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DoNotCheckBusinessDBField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DoNotCheckEmployeeDBField As Boolean
        
        ''' <summary>
        ''' Byte is unsigned, 0 to 255; CByte(-1) or CByte(256) throws OverflowException under
        ''' Option Strict's required explicit conversion.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeeTypeField As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Integer default 0 applies when the element is not sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsNotWorkingMonthField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MonthWorkingDaysField As Byte
        
        ''' <summary>
        ''' Short holds -32768 to 32767, so an hours total above that cannot be stored and must fail
        ''' at the caller's conversion.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MonthWorkingHoursField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaidSalaryField As Decimal
        
        ''' <summary>
        ''' No range check exists beyond what Byte itself allows, 0 to 255.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PercentageJobPartField As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PopulationCodeField As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuggestedDBBusinessField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuggestedDBEmployeeField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuggestedDBFullBusinessField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuggestedDBFullEmployeeField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuggestedDBLessBusinessField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuggestedDBLessEmployeeField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalPaidSalaryFromJanuaryField As Decimal
        
        ''' <summary>
        ''' Holds an array reference; Nothing and an empty array are different states, and the
        ''' serializer writes each element in order.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WageComponentsField() As WageComponent
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WeekEmployingDaysField As Byte
        
        ''' <summary>
        ''' Unknown elements from the service are kept here and written back on the next
        ''' serialization; no change notification is raised for it.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As in CreditDeal, the property name is the element name and members are ordered by name
        ''' on the wire regardless of where they appear here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AbsenceDays() As SByte
            Get
                Return Me.AbsenceDaysField
            End Get
            Set
                If (Me.AbsenceDaysField.Equals(value) <> true) Then
                    Me.AbsenceDaysField = value
                    Me.RaisePropertyChanged("AbsenceDays")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AdditionalJob() As Boolean
            Get
                Return Me.AdditionalJobField
            End Get
            Set
                ' A Boolean member absent from the message reads as False, the same as an explicit
                ' False.
                If (Me.AdditionalJobField.Equals(value) <> true) Then
                    Me.AdditionalJobField = value
                    Me.RaisePropertyChanged("AdditionalJob")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CheckPopulationCode() As Boolean
            Get
                Return Me.CheckPopulationCodeField
            End Get
            Set
                If (Me.CheckPopulationCodeField.Equals(value) <> true) Then
                    Me.CheckPopulationCodeField = value
                    Me.RaisePropertyChanged("CheckPopulationCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Citizen() As Citizen
            Get
                Return Me.CitizenField
            End Get
            Set
                ' Identity comparison: assigning an equal but separate Citizen instance still
                ' raises PropertyChanged.
                If (Object.ReferenceEquals(Me.CitizenField, value) <> true) Then
                    Me.CitizenField = value
                    Me.RaisePropertyChanged("Citizen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ControllingHolder() As Boolean
            Get
                Return Me.ControllingHolderField
            End Get
            Set
                If (Me.ControllingHolderField.Equals(value) <> true) Then
                    Me.ControllingHolderField = value
                    Me.RaisePropertyChanged("ControllingHolder")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CordinationDBFull() As Decimal
            Get
                Return Me.CordinationDBFullField
            End Get
            Set
                ' Decimal.Equals ignores scale, so 1.0 and 1.00 are equal: assigning 1.00 over 1.0
                ' keeps the stored 1.0 and raises nothing.
                If (Me.CordinationDBFullField.Equals(value) <> true) Then
                    Me.CordinationDBFullField = value
                    Me.RaisePropertyChanged("CordinationDBFull")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CordinationDBLess() As Decimal
            Get
                Return Me.CordinationDBLessField
            End Get
            Set
                If (Me.CordinationDBLessField.Equals(value) <> true) Then
                    Me.CordinationDBLessField = value
                    Me.RaisePropertyChanged("CordinationDBLess")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBBusiness() As Decimal
            Get
                Return Me.DBBusinessField
            End Get
            Set
                If (Me.DBBusinessField.Equals(value) <> true) Then
                    Me.DBBusinessField = value
                    Me.RaisePropertyChanged("DBBusiness")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBEmployee() As Decimal
            Get
                Return Me.DBEmployeeField
            End Get
            Set
                If (Me.DBEmployeeField.Equals(value) <> true) Then
                    Me.DBEmployeeField = value
                    Me.RaisePropertyChanged("DBEmployee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBFullBusiness() As Decimal
            Get
                Return Me.DBFullBusinessField
            End Get
            Set
                If (Me.DBFullBusinessField.Equals(value) <> true) Then
                    Me.DBFullBusinessField = value
                    Me.RaisePropertyChanged("DBFullBusiness")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBFullEmployee() As Decimal
            Get
                Return Me.DBFullEmployeeField
            End Get
            Set
                If (Me.DBFullEmployeeField.Equals(value) <> true) Then
                    Me.DBFullEmployeeField = value
                    Me.RaisePropertyChanged("DBFullEmployee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBLessBusiness() As Decimal
            Get
                Return Me.DBLessBusinessField
            End Get
            Set
                If (Me.DBLessBusinessField.Equals(value) <> true) Then
                    Me.DBLessBusinessField = value
                    Me.RaisePropertyChanged("DBLessBusiness")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBLessEmployee() As Decimal
            Get
                Return Me.DBLessEmployeeField
            End Get
            Set
                If (Me.DBLessEmployeeField.Equals(value) <> true) Then
                    Me.DBLessEmployeeField = value
                    Me.RaisePropertyChanged("DBLessEmployee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DoNotCheckBusinessDB() As Boolean
            Get
                Return Me.DoNotCheckBusinessDBField
            End Get
            Set
                ' Boolean comparison means toggling to the same value is a no-op, and only a real
                ' flip notifies listeners.
                If (Me.DoNotCheckBusinessDBField.Equals(value) <> true) Then
                    Me.DoNotCheckBusinessDBField = value
                    Me.RaisePropertyChanged("DoNotCheckBusinessDB")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DoNotCheckEmployeeDB() As Boolean
            Get
                Return Me.DoNotCheckEmployeeDBField
            End Get
            Set
                If (Me.DoNotCheckEmployeeDBField.Equals(value) <> true) Then
                    Me.DoNotCheckEmployeeDBField = value
                    Me.RaisePropertyChanged("DoNotCheckEmployeeDB")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EmployeeType() As Byte
            Get
                Return Me.EmployeeTypeField
            End Get
            Set
                ' Byte comparison by value; reassigning the current type code raises nothing.
                If (Me.EmployeeTypeField.Equals(value) <> true) Then
                    Me.EmployeeTypeField = value
                    Me.RaisePropertyChanged("EmployeeType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' Only a different ErrorInfo instance counts as a change; editing the existing
                ' instance's contents notifies nothing here.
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
                ' Integer comparison by value, as with ClientReference in CreditDeal.
                If (Me.IndexField.Equals(value) <> true) Then
                    Me.IndexField = value
                    Me.RaisePropertyChanged("Index")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsNotWorkingMonth() As Boolean
            Get
                Return Me.IsNotWorkingMonthField
            End Get
            Set
                If (Me.IsNotWorkingMonthField.Equals(value) <> true) Then
                    Me.IsNotWorkingMonthField = value
                    Me.RaisePropertyChanged("IsNotWorkingMonth")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MonthWorkingDays() As Byte
            Get
                Return Me.MonthWorkingDaysField
            End Get
            Set
                If (Me.MonthWorkingDaysField.Equals(value) <> true) Then
                    Me.MonthWorkingDaysField = value
                    Me.RaisePropertyChanged("MonthWorkingDays")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MonthWorkingHours() As Short
            Get
                Return Me.MonthWorkingHoursField
            End Get
            Set
                ' Short values compare numerically; setting 186 over 186 leaves the field
                ' unchanged.
                If (Me.MonthWorkingHoursField.Equals(value) <> true) Then
                    Me.MonthWorkingHoursField = value
                    Me.RaisePropertyChanged("MonthWorkingHours")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaidSalary() As Decimal
            Get
                Return Me.PaidSalaryField
            End Get
            Set
                ' Scale is ignored here too: 5000.00 over 5000 keeps the original 5000 in the
                ' field.
                If (Me.PaidSalaryField.Equals(value) <> true) Then
                    Me.PaidSalaryField = value
                    Me.RaisePropertyChanged("PaidSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PercentageJobPart() As Byte
            Get
                Return Me.PercentageJobPartField
            End Get
            Set
                ' Byte comparison; the stored value is whatever the caller converted, with no
                ' clamping.
                If (Me.PercentageJobPartField.Equals(value) <> true) Then
                    Me.PercentageJobPartField = value
                    Me.RaisePropertyChanged("PercentageJobPart")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PopulationCode() As Byte
            Get
                Return Me.PopulationCodeField
            End Get
            Set
                If (Me.PopulationCodeField.Equals(value) <> true) Then
                    Me.PopulationCodeField = value
                    Me.RaisePropertyChanged("PopulationCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SuggestedDBBusiness() As Decimal
            Get
                Return Me.SuggestedDBBusinessField
            End Get
            Set
                ' Each Suggested value is held apart from its matching DB value; setting one never
                ' touches the other.
                If (Me.SuggestedDBBusinessField.Equals(value) <> true) Then
                    Me.SuggestedDBBusinessField = value
                    Me.RaisePropertyChanged("SuggestedDBBusiness")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SuggestedDBEmployee() As Decimal
            Get
                Return Me.SuggestedDBEmployeeField
            End Get
            Set
                If (Me.SuggestedDBEmployeeField.Equals(value) <> true) Then
                    Me.SuggestedDBEmployeeField = value
                    Me.RaisePropertyChanged("SuggestedDBEmployee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SuggestedDBFullBusiness() As Decimal
            Get
                Return Me.SuggestedDBFullBusinessField
            End Get
            Set
                If (Me.SuggestedDBFullBusinessField.Equals(value) <> true) Then
                    Me.SuggestedDBFullBusinessField = value
                    Me.RaisePropertyChanged("SuggestedDBFullBusiness")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SuggestedDBFullEmployee() As Decimal
            Get
                Return Me.SuggestedDBFullEmployeeField
            End Get
            Set
                If (Me.SuggestedDBFullEmployeeField.Equals(value) <> true) Then
                    Me.SuggestedDBFullEmployeeField = value
                    Me.RaisePropertyChanged("SuggestedDBFullEmployee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SuggestedDBLessBusiness() As Decimal
            Get
                Return Me.SuggestedDBLessBusinessField
            End Get
            Set
                If (Me.SuggestedDBLessBusinessField.Equals(value) <> true) Then
                    Me.SuggestedDBLessBusinessField = value
                    Me.RaisePropertyChanged("SuggestedDBLessBusiness")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SuggestedDBLessEmployee() As Decimal
            Get
                Return Me.SuggestedDBLessEmployeeField
            End Get
            Set
                If (Me.SuggestedDBLessEmployeeField.Equals(value) <> true) Then
                    Me.SuggestedDBLessEmployeeField = value
                    Me.RaisePropertyChanged("SuggestedDBLessEmployee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalPaidSalaryFromJanuary() As Decimal
            Get
                Return Me.TotalPaidSalaryFromJanuaryField
            End Get
            Set
                ' Same Decimal rules as PaidSalary: equal values of different scale are not
                ' stored.
                If (Me.TotalPaidSalaryFromJanuaryField.Equals(value) <> true) Then
                    Me.TotalPaidSalaryFromJanuaryField = value
                    Me.RaisePropertyChanged("TotalPaidSalaryFromJanuary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property WageComponents() As WageComponent()
            Get
                Return Me.WageComponentsField
            End Get
            Set
                ' Only the array reference is compared, so changing an element in place raises
                ' nothing; listeners hear of a change only when a different array is assigned,
                ' even one holding the same elements.
                If (Object.ReferenceEquals(Me.WageComponentsField, value) <> true) Then
                    Me.WageComponentsField = value
                    Me.RaisePropertyChanged("WageComponents")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property WeekEmployingDays() As Byte
            Get
                Return Me.WeekEmployingDaysField
            End Get
            Set
                ' Byte comparison; an absent element leaves 0 here.
                If (Me.WeekEmployingDaysField.Equals(value) <> true) Then
                    Me.WeekEmployingDaysField = value
                    Me.RaisePropertyChanged("WeekEmployingDays")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Backed, as in CreditDeal, by the hidden PropertyChangedEvent field that
        ''' RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter in this class except ExtensionData, with a name that must match
        ''' the property exactly for bindings to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy keeps a concurrent handler removal from leaving Nothing to invoke
            ' after the check.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously after the field has been stored, so an exception from
                ' a handler surfaces from the setter while the new value stays in place.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
