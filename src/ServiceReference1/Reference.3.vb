' Defines three data contract classes, Phone, ReportReference and BankDeal, that the
' DataContractSerializer maps to and from XML messages for a service client. ReportReference holds
' a BankDeal, and each of the three holds an ErrorInfo, so one reply can carry a nested object
' graph. Every class follows one pattern: a private backing field per member, a public property
' marked DataMember that the serializer reads and writes, and a setter that stores a value and
' raises PropertyChanged only when the new value differs from the old one. Each class also keeps
' an ExtensionDataObject so that elements it does not declare survive a receive-then-send round
' trip. No method here validates values, so ranges come only from the .NET types of the fields.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace ServiceReference1
    
    ''' <summary>
    ''' The Name and Namespace in DataContractAttribute fix the XML element identity on the wire,
    ''' not the VB class name. The class can be renamed without effect on messages, but changing
    ''' either string stops it matching the service's messages. The Namespace is one literal split
    ''' across two lines by the &amp; _ continuation. SerializableAttribute also lets the class pass
    ''' through formatter-based serialization, where the NonSerialized and OptionalField attributes
    ''' on the fields apply.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Phone", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BSer"& _ 
        "vices")>  _
    Public Class Phone
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from formatter-based serialization by NonSerializedAttribute. With the
        ''' DataContractSerializer it is filled through the ExtensionData property instead, holding
        ''' any incoming elements this contract does not declare.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalFieldAttribute lets a formatter deserialize an older stream that lacks this
        ''' field without throwing; the field then keeps its default, here Nothing. The same holds
        ''' for every OptionalField in this file, with 0, False or Date.MinValue for value types.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckSumField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrefixField As Short
        
        ''' <summary>
        ''' The serializer sets this after reading a message and reads it back when writing, which
        ''' is how undeclared members round-trip. BrowsableAttribute(false) only hides it from
        ''' designer property grids. Unlike the other setters, this one raises no change
        ''' notification.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because DataMemberAttribute sits on the property rather than the field, the serializer
        ''' goes through the getter and setter. Deserializing a message therefore runs this setter
        ''' for each element present. An element missing from the message leaves the field at its
        ''' default, because IsRequired is not set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CheckSum As String
            Get
                Return Me.CheckSumField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning a different String
                ' instance that holds the same text still stores it and raises the event.
                ' Reassigning the very same instance, or Nothing over Nothing, does nothing.
                If (Object.ReferenceEquals(Me.CheckSumField, value) <> true) Then
                    Me.CheckSumField = value
                    Me.RaisePropertyChanged("CheckSum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' Nested objects use the same reference test. Replacing this ErrorInfo with
                ' another instance raises PropertyChanged, but changing members of the current
                ' instance is never seen by this setter.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Number As Integer
            Get
                Return Me.NumberField
            End Get
            Set
                ' For value types Equals compares values. Setting Number from 5 to 5 raises
                ' nothing, while 5 to 6 stores 6 and raises PropertyChanged with "Number".
                If (Me.NumberField.Equals(value) <> true) Then
                    Me.NumberField = value
                    Me.RaisePropertyChanged("Number")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Prefix As Short
            Get
                Return Me.PrefixField
            End Get
            Set
                ' Prefix is a Short, so it holds -32768 through 32767. Under Option Strict an
                ' Integer must be converted explicitly, and CShort(40000) throws OverflowException
                ' before this setter runs. As a number it keeps no leading zeros, so a prefix
                ' entered as 050 is stored and sent as 50.
                If (Me.PrefixField.Equals(value) <> true) Then
                    Me.PrefixField = value
                    Me.RaisePropertyChanged("Prefix")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that calls the setter, after the new value is
        ''' already stored. An exception thrown by a handler propagates out of the setter but leaves
        ''' the field changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class calls this with its property name as a string literal, so
        ''' renaming a property without updating the literal makes listeners that filter by name
        ''' miss the change. RaiseEvent does nothing when no handler is attached, as on an object
        ''' the serializer has just created. Protected access lets a derived class notify for its
        ''' own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Largest contract in the file. Besides scalar fields it nests a BankDeal, a CreditDeal, an
    ''' ErrorInfo and an EmployeeSalary102, and it carries two byte-array buffers, so a single
    ''' instance can hold a sizable graph. Its wire name and namespace follow the same rules as
    ''' Phone's.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportReference", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCF"& _ 
        "B2BServices")>  _
    Public Class ReportReference
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BTLuserCheckSumField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BankDealField As BankDeal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BarCode128NumberField As String
        
        ''' <summary>
        ''' The getter hands out this same array object. A caller that edits its bytes changes what
        ''' this object serializes, without any PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BarCodeImageBufferField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BarCodeNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckSumField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CloseReferenceField As String
        
        ''' <summary>
        ''' The three credit amounts are Integer while DebitAmount is Long. Under Option Strict,
        ''' copying DebitAmount into one of them needs CInt, which throws OverflowException for
        ''' values above 2147483647.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditAmountField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditBusinessAmountField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditDealField As CreditDeal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditEmployeeAmountField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CurrentNoOfControllingHolderField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CurrentNoOfEmployeesField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DebitAmountField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        ''' <summary>
        ''' Boolean defaults to False, so a message that omits this element cannot be told apart
        ''' from one that sends false.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImprobabilityExplanationNeededField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KeyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NoOfControllingHolderField As Integer
        
        ''' <summary>
        ''' NoOfEmployees is a Long while CurrentNoOfEmployees and both controlling-holder counts
        ''' are Integer. Comparing them widens implicitly, but assigning NoOfEmployees to an Integer
        ''' member needs an explicit conversion that can overflow.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NoOfEmployeesField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OIDField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OnErrorEmployeeSalary102Field As EmployeeSalary102
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentReceiptOrVoucherBufferField() As Byte
        
        ''' <summary>
        ''' The default is #1/1/0001#, which is what a message lacking ReportDateTime leaves behind.
        ''' An unset value can therefore be detected only by comparing with Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportDateTimeField As Date
        
        ''' <summary>
        ''' TotalDBEmployees and TotalPaidSalary are Decimal, unlike the integer counts and amounts
        ''' above, so fractional values are kept exactly.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalDBEmployeesField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalPaidSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsedNumberField As Long
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Order given, members are written in ordinal order of their names. Uppercase
        ''' letters sort before lowercase ones, so BTLuserCheckSum ("BT") precedes BankDeal ("Ba"),
        ''' matching the declaration order here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BTLuserCheckSum As String
            Get
                Return Me.BTLuserCheckSumField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BTLuserCheckSumField, value) <> true) Then
                    Me.BTLuserCheckSumField = value
                    Me.RaisePropertyChanged("BTLuserCheckSum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BankDeal As BankDeal
            Get
                Return Me.BankDealField
            End Get
            Set
                ' Only replacement of the instance counts. Reassigning the same BankDeal raises
                ' nothing even if its contents changed, so a listener that needs inner changes
                ' must subscribe to the BankDeal's own PropertyChanged.
                If (Object.ReferenceEquals(Me.BankDealField, value) <> true) Then
                    Me.BankDealField = value
                    Me.RaisePropertyChanged("BankDeal")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BarCode128Number As String
            Get
                Return Me.BarCode128NumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BarCode128NumberField, value) <> true) Then
                    Me.BarCode128NumberField = value
                    Me.RaisePropertyChanged("BarCode128Number")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BarCodeImageBuffer As Byte()
            Get
                Return Me.BarCodeImageBufferField
            End Get
            Set
                ' Arrays are also compared by reference. Assigning a new array with identical
                ' bytes raises PropertyChanged. Editing the current array in place and assigning
                ' it back raises nothing.
                If (Object.ReferenceEquals(Me.BarCodeImageBufferField, value) <> true) Then
                    Me.BarCodeImageBufferField = value
                    Me.RaisePropertyChanged("BarCodeImageBuffer")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BarCodeNumber As String
            Get
                Return Me.BarCodeNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BarCodeNumberField, value) <> true) Then
                    Me.BarCodeNumberField = value
                    Me.RaisePropertyChanged("BarCodeNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CheckSum As String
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
        Public Property CloseReference As String
            Get
                Return Me.CloseReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CloseReferenceField, value) <> true) Then
                    Me.CloseReferenceField = value
                    Me.RaisePropertyChanged("CloseReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreditAmount As Integer
            Get
                Return Me.CreditAmountField
            End Get
            Set
                If (Me.CreditAmountField.Equals(value) <> true) Then
                    Me.CreditAmountField = value
                    Me.RaisePropertyChanged("CreditAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreditBusinessAmount As Integer
            Get
                Return Me.CreditBusinessAmountField
            End Get
            Set
                If (Me.CreditBusinessAmountField.Equals(value) <> true) Then
                    Me.CreditBusinessAmountField = value
                    Me.RaisePropertyChanged("CreditBusinessAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreditDeal As CreditDeal
            Get
                Return Me.CreditDealField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CreditDealField, value) <> true) Then
                    Me.CreditDealField = value
                    Me.RaisePropertyChanged("CreditDeal")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreditEmployeeAmount As Integer
            Get
                Return Me.CreditEmployeeAmountField
            End Get
            Set
                If (Me.CreditEmployeeAmountField.Equals(value) <> true) Then
                    Me.CreditEmployeeAmountField = value
                    Me.RaisePropertyChanged("CreditEmployeeAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CurrentNoOfControllingHolder As Integer
            Get
                Return Me.CurrentNoOfControllingHolderField
            End Get
            Set
                If (Me.CurrentNoOfControllingHolderField.Equals(value) <> true) Then
                    Me.CurrentNoOfControllingHolderField = value
                    Me.RaisePropertyChanged("CurrentNoOfControllingHolder")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CurrentNoOfEmployees As Integer
            Get
                Return Me.CurrentNoOfEmployeesField
            End Get
            Set
                If (Me.CurrentNoOfEmployeesField.Equals(value) <> true) Then
                    Me.CurrentNoOfEmployeesField = value
                    Me.RaisePropertyChanged("CurrentNoOfEmployees")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DebitAmount As Long
            Get
                Return Me.DebitAmountField
            End Get
            Set
                If (Me.DebitAmountField.Equals(value) <> true) Then
                    Me.DebitAmountField = value
                    Me.RaisePropertyChanged("DebitAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo As ErrorInfo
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
        Public Property FormName As String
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id As String
            Get
                Return Me.IdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdField, value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImprobabilityExplanationNeeded As Boolean
            Get
                Return Me.ImprobabilityExplanationNeededField
            End Get
            Set
                If (Me.ImprobabilityExplanationNeededField.Equals(value) <> true) Then
                    Me.ImprobabilityExplanationNeededField = value
                    Me.RaisePropertyChanged("ImprobabilityExplanationNeeded")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Key As String
            Get
                Return Me.KeyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KeyField, value) <> true) Then
                    Me.KeyField = value
                    Me.RaisePropertyChanged("Key")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NoOfControllingHolder As Integer
            Get
                Return Me.NoOfControllingHolderField
            End Get
            Set
                If (Me.NoOfControllingHolderField.Equals(value) <> true) Then
                    Me.NoOfControllingHolderField = value
                    Me.RaisePropertyChanged("NoOfControllingHolder")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NoOfEmployees As Long
            Get
                Return Me.NoOfEmployeesField
            End Get
            Set
                If (Me.NoOfEmployeesField.Equals(value) <> true) Then
                    Me.NoOfEmployeesField = value
                    Me.RaisePropertyChanged("NoOfEmployees")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OID As Long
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
        Public Property OnErrorEmployeeSalary102 As EmployeeSalary102
            Get
                Return Me.OnErrorEmployeeSalary102Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.OnErrorEmployeeSalary102Field, value) <> true) Then
                    Me.OnErrorEmployeeSalary102Field = value
                    Me.RaisePropertyChanged("OnErrorEmployeeSalary102")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaymentReceiptOrVoucherBuffer As Byte()
            Get
                Return Me.PaymentReceiptOrVoucherBufferField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PaymentReceiptOrVoucherBufferField, value) <> true) Then
                    Me.PaymentReceiptOrVoucherBufferField = value
                    Me.RaisePropertyChanged("PaymentReceiptOrVoucherBuffer")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportDateTime As Date
            Get
                Return Me.ReportDateTimeField
            End Get
            Set
                ' Date.Equals compares only the tick count and ignores Kind. Assigning the same
                ' instant with Kind Utc over a stored Unspecified value counts as no change: the
                ' old value and its Kind are kept, and no event is raised.
                If (Me.ReportDateTimeField.Equals(value) <> true) Then
                    Me.ReportDateTimeField = value
                    Me.RaisePropertyChanged("ReportDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalDBEmployees As Decimal
            Get
                Return Me.TotalDBEmployeesField
            End Get
            Set
                ' Decimal.Equals compares numeric value, not scale. With 1.0D stored, assigning
                ' 1.00D counts as equal, so the field keeps 1.0D, serializes with one decimal
                ' place, and no event fires.
                If (Me.TotalDBEmployeesField.Equals(value) <> true) Then
                    Me.TotalDBEmployeesField = value
                    Me.RaisePropertyChanged("TotalDBEmployees")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalPaidSalary As Decimal
            Get
                Return Me.TotalPaidSalaryField
            End Get
            Set
                If (Me.TotalPaidSalaryField.Equals(value) <> true) Then
                    Me.TotalPaidSalaryField = value
                    Me.RaisePropertyChanged("TotalPaidSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UsedNumber As Long
            Get
                Return Me.UsedNumberField
            End Get
            Set
                If (Me.UsedNumberField.Equals(value) <> true) Then
                    Me.UsedNumberField = value
                    Me.RaisePropertyChanged("UsedNumber")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification helper as in Phone. Each class declares its own, since the three
        ''' classes share no base type other than Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Payment details nested inside ReportReference. It in turn nests a BankAccount in
    ''' DebitBankAccount and its own ErrorInfo, and follows the same wire-identity rules as the
    ''' other two classes.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankDeal", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCF"& _ 
        "B2BServices")>  _
    Public Class BankDeal
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ZALNOLIAPaymentReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ClientReferenceField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DebitBankAccountField As BankAccount
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Last4Digits is a String rather than a number, so leading zeros such as those in 0042 are
        ''' kept, unlike Phone.Prefix.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Last4DigitsField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PayeeIdField As Long
        
        ''' <summary>
        ''' Payment is a Double, unlike the Decimal totals in ReportReference, so amounts are binary
        ''' floating point. For example, 0.1 + 0.2 gives 0.30000000000000004, which is not equal to
        ''' 0.3.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentDateField As Date
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Although declared first, this member is written last on the wire: with no Order given,
        ''' its name sorts after every other member name of this class in ordinal order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ZALNOLIAPaymentReference As String
            Get
                Return Me.ZALNOLIAPaymentReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ZALNOLIAPaymentReferenceField, value) <> true) Then
                    Me.ZALNOLIAPaymentReferenceField = value
                    Me.RaisePropertyChanged("ZALNOLIAPaymentReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ClientReference As Integer
            Get
                Return Me.ClientReferenceField
            End Get
            Set
                If (Me.ClientReferenceField.Equals(value) <> true) Then
                    Me.ClientReferenceField = value
                    Me.RaisePropertyChanged("ClientReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DebitBankAccount As BankAccount
            Get
                Return Me.DebitBankAccountField
            End Get
            Set
                ' Only a different BankAccount instance triggers notification; edits made through
                ' the current instance stay invisible to this object's listeners.
                If (Object.ReferenceEquals(Me.DebitBankAccountField, value) <> true) Then
                    Me.DebitBankAccountField = value
                    Me.RaisePropertyChanged("DebitBankAccount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo As ErrorInfo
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
        Public Property Last4Digits As String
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
        Public Property PayeeId As Long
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
        Public Property Payment As Double
            Get
                Return Me.PaymentField
            End Get
            Set
                ' Double.Equals treats NaN as equal to NaN, so setting NaN twice raises the event
                ' only once. It also treats 0.0 and -0.0 as equal, so switching between them
                ' stores nothing and raises nothing.
                If (Me.PaymentField.Equals(value) <> true) Then
                    Me.PaymentField = value
                    Me.RaisePropertyChanged("Payment")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaymentDate As Date
            Get
                Return Me.PaymentDateField
            End Get
            Set
                ' Same tick-only Date comparison as ReportReference.ReportDateTime: a change of
                ' Kind alone is ignored and not stored.
                If (Me.PaymentDateField.Equals(value) <> true) Then
                    Me.PaymentDateField = value
                    Me.RaisePropertyChanged("PaymentDate")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged for BankDeal's own properties only. A change inside the nested
        ''' DebitBankAccount or ErrorInfo is not reported here, because these setters see only
        ''' reference replacement.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
