' Defines four data contracts, PaymentRequest, AccountDebitAuthorization, StatementStatusReport
' and ReportStatus, that the DataContractSerializer reads and writes when this client exchanges
' messages with a service. Each class keeps its values in private backing fields and exposes them
' through properties. Each setter stores a new value and raises PropertyChanged only when the
' value differs from the current one: reference types are compared by identity and value types by
' Equals. Each class also holds an ExtensionDataObject, so elements the contract does not
' recognise survive a read-then-write round trip. StatementStatusReport holds ReportStatus objects
' in its ReportStatuses array. Otherwise the classes share no state, and no call order is required
' beyond setting properties before serializing.
Option Strict On
Option Explicit On

Imports System

Namespace ServiceReference1
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PaymentRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class PaymentRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps binary serialization, enabled by the Serializable attribute on the
        ''' class, from writing this field. Only the data-contract serializer fills and writes it,
        ''' through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a binary stream that lacks this field still deserialize, leaving the
        ''' field at its default. Every data field in the four classes carries the same attribute.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporterField As Reporter
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportedSoftwareField As ReportedSoftware
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportDataField As ReportData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SendToSmsPhoneField As Phone
        
        ''' <summary>
        ''' When the Payment element is absent on deserialization, this field stays 0. This class
        ''' alone cannot tell a payment of 0 from one that was never sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' CheckSum is carried as a plain string. Nothing in this class computes or verifies it, so
        ''' any checksum handling has to happen before sending or after receiving.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckSumField As String
        
        ''' <summary>
        ''' Browsable(false) hides the property from designers and property grids. Unlike the data
        ''' properties, its setter assigns directly and never raises PropertyChanged, so listeners
        ''' are not told when the extension data is replaced.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returning the stored object lets the serializer write any unrecognised elements
                ' back out when this instance is serialized again.
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DataMember without Order takes the default order, so Reporter is written before the
        ''' members numbered 1 to 8. The wire sequence is therefore Reporter, ReportedSoftware,
        ''' ReportData, SendToSmsPhone, Payment, PaymentMessage, Email, ErrorInfo, CheckSum, and
        ''' changing any Order value changes that sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Reporter() As Reporter
            Get
                Return Me.ReporterField
            End Get
            Set
                ' ReferenceEquals compares identity, not content. Assigning the same object again
                ' raises nothing. Assigning a different object with identical data, or Nothing
                ' over a set value, stores it and raises PropertyChanged. The same rule holds for
                ' every reference-typed setter in this file.
                If (Object.ReferenceEquals(Me.ReporterField, value) <> true) Then
                    Me.ReporterField = value
                    ' The event is raised after the field is updated, so a handler that reads
                    ' Reporter already sees the new value.
                    Me.RaisePropertyChanged("Reporter")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places ReportedSoftware directly after Reporter. The numbering here runs without
        ''' gaps up to 8.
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
        ''' SendToSmsPhone is element 3. It is written even when Nothing, because the attribute
        ''' leaves EmitDefaultValue at its default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property SendToSmsPhone() As Phone
            Get
                Return Me.SendToSmsPhoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SendToSmsPhoneField, value) <> true) Then
                    Me.SendToSmsPhoneField = value
                    Me.RaisePropertyChanged("SendToSmsPhone")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Payment is element 4 and follows the four reference-typed members on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property Payment() As Double
            Get
                Return Me.PaymentField
            End Get
            Set
                ' Double.Equals differs from the = operator on edge values. NaN.Equals(NaN) is
                ' True, so repeated NaN assignments raise the event only once. 0.0.Equals(-0.0) is
                ' also True, so setting -0.0 over 0.0 neither stores the new sign nor raises the
                ' event.
                If (Me.PaymentField.Equals(value) <> true) Then
                    Me.PaymentField = value
                    Me.RaisePropertyChanged("Payment")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property PaymentMessage() As String
            Get
                Return Me.PaymentMessageField
            End Get
            Set
                ' Strings are compared by reference here. Setting PaymentMessage to a different
                ' string instance with the same text, for example one built by concatenation,
                ' still stores it and raises PropertyChanged. Reassigning the same instance does
                ' not.
                If (Object.ReferenceEquals(Me.PaymentMessageField, value) <> true) Then
                    Me.PaymentMessageField = value
                    Me.RaisePropertyChanged("PaymentMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property Email() As String
            Get
                Return Me.EmailField
            End Get
            Set
                ' Email is neither validated nor trimmed. Whatever string is assigned is
                ' serialized as given.
                If (Object.ReferenceEquals(Me.EmailField, value) <> true) Then
                    Me.EmailField = value
                    Me.RaisePropertyChanged("Email")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' All four classes carry an ErrorInfo member. Nothing in this file sets it, so it holds a
        ''' value only when a caller assigns one or deserialization supplies it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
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
        ''' Order 8 is the highest, so CheckSum is the last element written for a PaymentRequest.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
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
        ''' Handlers receive this instance as sender and the property name as a string that matches
        ''' the property name exactly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no null check
        ''' is needed. Handlers run synchronously on the thread that called the setter. The method
        ''' is Protected, so a subclass can raise notifications for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each raise allocates new event arguments carrying the name the setter passed. The
            ' name is not checked against real properties, so a mistyped name would be raised
            ' unchanged.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AccountDebitAuthorization", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class AccountDebitAuthorization
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' None of this class's members sets Order, so the serializer writes them alphabetically:
        ''' Address, AuthorizationType, BankAccount, Business, CurrentBankAccount, ErrorInfo,
        ''' FileBuffer, Reporter. That sequence matches the declaration order here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressField As Address
        
        ''' <summary>
        ''' AuthorizationType is a bare Integer with no named values and no range check, so any
        ''' Integer is accepted. A missing element deserializes as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthorizationTypeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BankAccountField As BankAccount
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BusinessField As Business
        
        ''' <summary>
        ''' CurrentBankAccount has the same type as BankAccount but is a separate field. Setting one
        ''' never touches the other, and both may refer to the same object.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CurrentBankAccountField As BankAccount
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' The property returns this array itself. A caller that changes bytes in place alters what
        ''' will be serialized, and no PropertyChanged is raised.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileBufferField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporterField As Reporter
        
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
        ''' Element names come from the property names because no Name is given. Renaming a property
        ''' therefore changes its wire name and can move it in the alphabetical order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Address() As Address
            Get
                Return Me.AddressField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AddressField, value) <> true) Then
                    Me.AddressField = value
                    Me.RaisePropertyChanged("Address")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AuthorizationType() As Integer
            Get
                Return Me.AuthorizationTypeField
            End Get
            Set
                ' For an Integer, Equals is a plain value comparison. Setting AuthorizationType
                ' from 0 to 0 raises nothing, while setting it from 0 to 2 stores 2 and raises
                ' once.
                If (Me.AuthorizationTypeField.Equals(value) <> true) Then
                    Me.AuthorizationTypeField = value
                    Me.RaisePropertyChanged("AuthorizationType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BankAccount() As BankAccount
            Get
                Return Me.BankAccountField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BankAccountField, value) <> true) Then
                    Me.BankAccountField = value
                    Me.RaisePropertyChanged("BankAccount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Business() As Business
            Get
                Return Me.BusinessField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BusinessField, value) <> true) Then
                    Me.BusinessField = value
                    Me.RaisePropertyChanged("Business")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CurrentBankAccount() As BankAccount
            Get
                Return Me.CurrentBankAccountField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CurrentBankAccountField, value) <> true) Then
                    Me.CurrentBankAccountField = value
                    Me.RaisePropertyChanged("CurrentBankAccount")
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
        
        ''' <summary>
        ''' The DataContractSerializer writes a Byte array as base64 text, so a 3-byte buffer
        ''' becomes 4 characters on the wire. A Nothing buffer is written as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileBuffer() As Byte()
            Get
                Return Me.FileBufferField
            End Get
            Set
                ' Only replacing the array instance counts as a change. Filling or editing the
                ' existing array raises nothing.
                If (Object.ReferenceEquals(Me.FileBufferField, value) <> true) Then
                    Me.FileBufferField = value
                    Me.RaisePropertyChanged("FileBuffer")
                End If
            End Set
        End Property
        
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the same pattern as PaymentRequest: no handler is required, and handlers run
        ''' inline in the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StatementStatusReport", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class StatementStatusReport
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BusinessField As Business
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Date fields default to Date.MinValue when their elements are absent. A caller must
        ''' compare against that value explicitly to spot a date that was not sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FromDateField As Date
        
        ''' <summary>
        ''' ReportStatuses holds ReportStatus objects, defined below. It stays Nothing when the
        ''' element is absent, so callers should check for Nothing before looping.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportStatusesField() As ReportStatus
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ToDateField As Date
        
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
        ''' The alphabetical wire order for this class is Business, ErrorInfo, FromDate,
        ''' ReportStatuses, StatusDate, ToDate.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Business() As Business
            Get
                Return Me.BusinessField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BusinessField, value) <> true) Then
                    Me.BusinessField = value
                    Me.RaisePropertyChanged("Business")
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
        Public Property FromDate() As Date
            Get
                Return Me.FromDateField
            End Get
            Set
                ' Date.Equals compares tick counts and ignores Kind. Assigning a Utc value with
                ' the same ticks over a Local one raises nothing and keeps the old Kind, and the
                ' serializer then writes that old Kind.
                If (Me.FromDateField.Equals(value) <> true) Then
                    Me.FromDateField = value
                    Me.RaisePropertyChanged("FromDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportStatuses() As ReportStatus()
            Get
                Return Me.ReportStatusesField
            End Get
            Set
                ' Replacing an element inside ReportStatuses leaves the array reference unchanged,
                ' so no notification is raised. Assign a new array when listeners must be told.
                If (Object.ReferenceEquals(Me.ReportStatusesField, value) <> true) Then
                    Me.ReportStatusesField = value
                    Me.RaisePropertyChanged("ReportStatuses")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatusDate() As Date
            Get
                Return Me.StatusDateField
            End Get
            Set
                ' StatusDate follows the same tick-only comparison as FromDate.
                If (Me.StatusDateField.Equals(value) <> true) Then
                    Me.StatusDateField = value
                    Me.RaisePropertyChanged("StatusDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ToDate() As Date
            Get
                Return Me.ToDateField
            End Get
            Set
                ' Nothing here checks that ToDate is on or after FromDate. A range such as
                ' FromDate = 1 March and ToDate = 1 February is stored and sent unchanged.
                If (Me.ToDateField.Equals(value) <> true) Then
                    Me.ToDateField = value
                    Me.RaisePropertyChanged("ToDate")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ReportStatus
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Code is a Short, with a range of -32768 to 32767. Under Option Strict On, an Integer
        ''' must be converted explicitly, for example with CShort, and CShort(40000) throws
        ''' OverflowException before the setter runs.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodeField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodeDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Index, Month, Number and Year are plain Integers with no range checks, so values such as
        ''' Month = 13 are stored and serialized as given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MonthField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportPopulationCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportPopulationDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportStstusCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportStstusDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YearField As Integer
        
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
        ''' The members are written alphabetically by ordinal comparison: Code, CodeDescription,
        ''' ErrorInfo, Index, Month, Number, ReportPopulationCode, ReportPopulationDescription,
        ''' ReportStstusCode, ReportStstusDescription, Year.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Code() As Short
            Get
                Return Me.CodeField
            End Get
            Set
                ' Short.Equals compares values, so setting Code to 5 when it is already 5 raises
                ' nothing.
                If (Me.CodeField.Equals(value) <> true) Then
                    Me.CodeField = value
                    Me.RaisePropertyChanged("Code")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodeDescription() As String
            Get
                Return Me.CodeDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CodeDescriptionField, value) <> true) Then
                    Me.CodeDescriptionField = value
                    Me.RaisePropertyChanged("CodeDescription")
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
                If (Me.IndexField.Equals(value) <> true) Then
                    Me.IndexField = value
                    Me.RaisePropertyChanged("Index")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Month() As Integer
            Get
                Return Me.MonthField
            End Get
            Set
                ' Month is compared by value. Setting it from 0 to 12 stores 12 and raises
                ' PropertyChanged once.
                If (Me.MonthField.Equals(value) <> true) Then
                    Me.MonthField = value
                    Me.RaisePropertyChanged("Month")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Number() As Integer
            Get
                Return Me.NumberField
            End Get
            Set
                If (Me.NumberField.Equals(value) <> true) Then
                    Me.NumberField = value
                    Me.RaisePropertyChanged("Number")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportPopulationCode() As String
            Get
                Return Me.ReportPopulationCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportPopulationCodeField, value) <> true) Then
                    Me.ReportPopulationCodeField = value
                    Me.RaisePropertyChanged("ReportPopulationCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportPopulationDescription() As String
            Get
                Return Me.ReportPopulationDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportPopulationDescriptionField, value) <> true) Then
                    Me.ReportPopulationDescriptionField = value
                    Me.RaisePropertyChanged("ReportPopulationDescription")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is taken from the property name exactly as spelled, so renaming this
        ''' property stops it from matching the element the service sends.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportStstusCode() As String
            Get
                Return Me.ReportStstusCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportStstusCodeField, value) <> true) Then
                    Me.ReportStstusCodeField = value
                    Me.RaisePropertyChanged("ReportStstusCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportStstusDescription() As String
            Get
                Return Me.ReportStstusDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportStstusDescriptionField, value) <> true) Then
                    Me.ReportStstusDescriptionField = value
                    Me.RaisePropertyChanged("ReportStstusDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Year() As Integer
            Get
                Return Me.YearField
            End Get
            Set
                ' A missing Year element leaves the field at 0, which a caller can use to spot an
                ' absent year.
                If (Me.YearField.Equals(value) <> true) Then
                    Me.YearField = value
                    Me.RaisePropertyChanged("Year")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the same event pattern as in the other three classes: the event is raised after
        ''' the field changes and is a no-op when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
