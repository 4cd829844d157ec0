Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' One wage component for a month and year. Every member is optional on the wire. A value-type
    ''' member the sender leaves out arrives as its default (0 for Amount, Month, Quantity and
    ''' Year), so an absent value cannot be told apart from a real zero.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="WageComponent", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BService"& _ 
        "s"),  _
     System.SerializableAttribute()>  _
    Public Class WageComponent
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements received that this contract does not declare, so they go back out
        ''' unchanged when the same object is sent again. NonSerialized keeps it out of binary
        ''' serialization; only the data contract serializer round-trips it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization of a stream that lacks this field succeed,
        ''' leaving the default. It has no effect on the data contract serializer, where every
        ''' member here is already optional.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Integer
        
        ''' <summary>
        ''' Code is Nothing when the sender omits it, because the data contract serializer fills no
        ''' default for a reference member. An empty string is a separate value, so callers that
        ''' treat both as "no code" must test for each.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodeField As String
        
        ''' <summary>
        ''' ErrorInfo is a reference to an object whose members are not defined in this class. It
        ''' stays Nothing unless the received message carries the element or a caller assigns one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Byte allows 0 to 255, so nothing in the type keeps Month within 1 to 12. An absent Month
        ''' reads as 0, which is not a valid month.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MonthField As Byte
        
        ''' <summary>
        ''' Decimal keeps fractional quantities exactly in base ten. A value such as 0.1 therefore
        ''' does not pick up the binary rounding a Double would add.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private QuantityField As Decimal
        
        ''' <summary>
        ''' Short holds -32768 to 32767. No range check is done here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YearField As Short
        
        ''' <summary>
        ''' Browsable(false) hides this from the PropertyGrid and from columns a DataGridView
        ''' generates. Its setter raises no PropertyChanged.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns whatever the serializer stored during the last deserialization into this
                ' instance. An object built in code and never filled from a message returns
                ' Nothing.
                Return Me.extensionDataField
            End Get
            Set
                ' The serializer calls this setter while it reads a message. Assigning Nothing
                ' discards the unknown elements, so a later send carries only the declared
                ' members.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Name or Order given, the element name is the property name and members are
        ''' written in alphabetical order. Renaming a property therefore renames the wire element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Integer
            Get
                ' An Amount missing from the received message reads as 0, the same as an Amount
                ' sent as zero.
                Return Me.AmountField
            End Get
            Set
                ' Value comparison: assigning the amount already held raises no event.
                If (Me.AmountField.Equals(value) <> true) Then
                    ' The field is assigned before the event is raised. A handler that reads
                    ' Amount back inside PropertyChanged therefore sees the new value, for example
                    ' 120 after 100 was replaced.
                    Me.AmountField = value
                    Me.RaisePropertyChanged("Amount")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element is named Code. Because members are written alphabetically, Code goes out
        ''' after Amount and before ErrorInfo.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Code() As String
            Get
                ' Returns the stored reference, which is Nothing if the element was absent or the
                ' property was never set.
                Return Me.CodeField
            End Get
            Set
                ' Strings compare by reference here. An equal string held in a different instance
                ' still raises PropertyChanged; only the very same instance is skipped.
                If (Object.ReferenceEquals(Me.CodeField, value) <> true) Then
                    ' ReferenceEquals(Nothing, Nothing) is True, so clearing a Code that is
                    ' already Nothing raises nothing. Clearing a set Code stores Nothing and
                    ' raises "Code".
                    Me.CodeField = value
                    Me.RaisePropertyChanged("Code")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element is named ErrorInfo and is written after Code and before Month.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                ' The getter hands out the held object itself, not a copy. A caller that edits its
                ' members changes this WageComponent's data with no notification.
                Return Me.ErrorInfoField
            End Get
            Set
                ' Only replacing the whole ErrorInfo notifies. Changing members of the held object
                ' raises nothing on this class.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    ' Raised only after the new reference is stored, so handlers that read
                    ' ErrorInfo get the replacement object.
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element is named Month and is written between ErrorInfo and Quantity.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Month() As Byte
            Get
                Return Me.MonthField
            End Get
            Set
                ' Byte.Equals compares values. Assigning 5 while 5 is held changes nothing.
                ' Assigning 6 over 5 stores 6 and raises "Month".
                If (Me.MonthField.Equals(value) <> true) Then
                    Me.MonthField = value
                    Me.RaisePropertyChanged("Month")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element is named Quantity and is written after Month and before Year.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Quantity() As Decimal
            Get
                Return Me.QuantityField
            End Get
            Set
                ' Decimal.Equals ignores scale. With 1.0 stored, assigning 1.00 counts as equal,
                ' so the field keeps 1.0 and no event is raised.
                If (Me.QuantityField.Equals(value) <> true) Then
                    ' The incoming value is stored with its own scale. For example, 2 replaced by
                    ' 2.5 stores 2.5 and raises "Quantity".
                    Me.QuantityField = value
                    Me.RaisePropertyChanged("Quantity")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Year is the last element written for this type, because its name sorts after every other
        ''' member name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Year() As Short
            Get
                Return Me.YearField
            End Get
            Set
                ' Short.Equals compares values, so only a number that actually differs is stored
                ' and announced.
                If (Me.YearField.Equals(value) <> true) Then
                    Me.YearField = value
                    Me.RaisePropertyChanged("Year")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Any number of handlers may attach, and each raise invokes them in the order they were
        ''' added. The instance keeps every subscriber reachable until that subscriber removes its
        ''' handler.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached. Handlers run synchronously on the
        ''' setter's thread after the field is assigned. If a handler throws, the exception leaves
        ''' the setter and the new value stays. Bound Windows Forms controls must therefore be
        ''' updated from the UI thread.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each raise builds a fresh PropertyChangedEventArgs carrying the literal name the
            ' setter passed. A misspelled literal would make listeners refresh the wrong property,
            ' or none at all.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Fault detail carrying validation errors. Its namespace differs from the wage types, so it is
    ''' matched as a separate contract. Details is null when the sender omits it, and that differs
    ''' from an empty array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ValidationFault", [Namespace]:="http://www.microsoft.com/practices/EnterpriseLibrary/2007/01/wcf/validat"& _ 
        "ion"),  _
     System.SerializableAttribute()>  _
    Public Class ValidationFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field plays the same role as in WageComponent: it holds the unknown elements of a
        ''' received fault and is reached through ExtensionData below.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The array can hold Nothing entries when the sender marks an item nil. Code that loops
        ''' over Details should test each item before reading Key, Message or Tag.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DetailsField() As ValidationDetail
        
        ''' <summary>
        ''' Like the other ExtensionData members, this is hidden from designers and grids, and its
        ''' setter stores the value without raising PropertyChanged.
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
        ''' The element is named Details and holds one child element per ValidationDetail. An empty
        ''' array writes an empty wrapper, while Nothing is written as a nil element, so the
        ''' receiver can tell the two apart.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Details() As ValidationDetail()
            Get
                ' Returns the live array, not a copy. Assigning Details(0) = x replaces an item in
                ' this fault's data and raises nothing.
                Return Me.DetailsField
            End Get
            Set
                ' Only the array reference is compared. Editing elements of the current array, or
                ' members of a ValidationDetail in it, raises nothing. Assigning a new array
                ' always raises, even when its contents are equal.
                If (Object.ReferenceEquals(Me.DetailsField, value) <> true) Then
                    ' Only the reference is stored, so this fault shares the caller's array. Later
                    ' edits the caller makes to that array show through Details.
                    Me.DetailsField = value
                    Me.RaisePropertyChanged("Details")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Details is the only property whose setter raises this event. ExtensionData changes are
        ''' silent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Follows the same pattern as WageComponent: a new event-args object carrying the
            ' given name is built on each raise, and the handlers run on the calling thread.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One validation message. Key, Message and Tag are plain strings with no checks here, and each
    ''' is Nothing when the sender leaves it out.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ValidationDetail", [Namespace]:="http://schemas.datacontract.org/2004/07/Microsoft.Practices.EnterpriseLib"& _ 
        "rary.Validation.Integration.WCF"),  _
     System.SerializableAttribute()>  _
    Public Class ValidationDetail
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds unknown elements of a received ValidationDetail so they can be written back out.
        ''' Binary serialization leaves this field out.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Key has no format or length rule here. Nothing and an empty string are kept as distinct
        ''' values.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KeyField As String
        
        ''' <summary>
        ''' Message is stored exactly as received or assigned, with no trimming and no length limit.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageField As String
        
        ''' <summary>
        ''' Tag is stored like Key and Message and is Nothing when omitted.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TagField As String
        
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
        ''' Key, Message and Tag are already in alphabetical order, so the order declared here
        ''' matches the order written on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Key() As String
            Get
                Return Me.KeyField
            End Get
            Set
                ' Strings are compared by reference. Setting Key to an equal string built at run
                ' time, for example by concatenation, still raises "Key" even though the text is
                ' unchanged.
                If (Object.ReferenceEquals(Me.KeyField, value) <> true) Then
                    Me.KeyField = value
                    Me.RaisePropertyChanged("Key")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Message() As String
            Get
                Return Me.MessageField
            End Get
            Set
                ' Assigning Nothing over an existing message counts as a different reference. It
                ' stores Nothing and raises "Message".
                If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                    Me.MessageField = value
                    Me.RaisePropertyChanged("Message")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tag() As String
            Get
                Return Me.TagField
            End Get
            Set
                ' The same reference test as Key applies. Reassigning the exact instance already
                ' held is the only assignment that stays silent.
                If (Object.ReferenceEquals(Me.TagField, value) <> true) Then
                    Me.TagField = value
                    Me.RaisePropertyChanged("Tag")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The setters of Key, Message and Tag are the only places that raise this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously before the setter returns. If a handler throws, the
            ' exception reaches the caller after the new string is already stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The whole report: identifiers, reporter, report data, two employee arrays and totals. Totals
    ''' hold exactly what was received or assigned. Nothing here computes them from the rows or
    ''' checks that they agree; for example, TotalNoOfEmployees is not tied to the length of
    ''' EmployeeRefunds659.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Form659", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BService"& _ 
        "s"),  _
     System.SerializableAttribute()>  _
    Public Class Form659
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds unknown elements of a received Form659. They go back out unchanged only when this
        ''' same instance is sent again through the data contract serializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' ClientReference is a free string with no format or length check. It is Nothing when the
        ''' sender omits it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ClientReferenceField As String
        
        ''' <summary>
        ''' This array is independent of the other one. Nothing here keeps its length, order or
        ''' contents in step with EmployeeRefunds659.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeeCollectionRefund659Field() As EmployeeCollectionRefund659
        
        ''' <summary>
        ''' The field is Nothing when the element is omitted, which differs from an empty array.
        ''' Code that counts rows must handle Nothing before reading Length.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeeRefunds659Field() As EmployeeRefund659
        
        ''' <summary>
        ''' Holds its own ErrorInfo reference, separate from the ErrorInfo of any WageComponent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' FormName is stored as given. Nothing checks that it matches FormReference or any other
        ''' member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormNameField As String
        
        ''' <summary>
        ''' FormReference is a plain string reference, and its setter compares it by reference like
        ''' the other strings.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormReferenceField As String
        
        ''' <summary>
        ''' ReportData is held by reference. Edits made through the object returned by the getter
        ''' change this form's data without notification.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportDataField As ReportData
        
        ''' <summary>
        ''' Reporter is held by reference in the same way as ReportData, and it is Nothing when the
        ''' element is absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporterField As Reporter
        
        ''' <summary>
        ''' All decimal totals default to 0 when absent, so a zero total may mean either "sent as
        ''' zero" or "not sent".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalDBFullBusinessNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalDBFullEmployeeNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalDBLessBusinessNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalDBLessEmployeeNewSalaryField As Decimal
        
        ''' <summary>
        ''' TotalNewSalary is stored independently. Setting any of the other new-salary totals
        ''' leaves it unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalNewSalaryField As Decimal
        
        ''' <summary>
        ''' The only integer total; the others are Decimal.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalNoOfEmployeesField As Integer
        
        ''' <summary>
        ''' TotalOriginSalary is not derived from any of the origin-salary totals under TotalPaydDB.
        ''' Each total keeps only its own value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalOriginSalaryField As Decimal
        
        ''' <summary>
        ''' Property names are the wire element names, so they must stay spelled exactly as they are
        ''' for the service to match them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalPaydDBBusinessNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalPaydDBBusinessOriginSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalPaydDBEmployeeHealthNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalPaydDBEmployeeHealthOriginSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalPaydDBEmployeeNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalPaydDBEmployeeOriginSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalPaydDBNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalPaydDBOriginSalaryField As Decimal
        
        ''' <summary>
        ''' For example, on a new instance, setting TotalRefundBusinessAmount to 300 and
        ''' TotalRefundEmployeesAmount to 200 leaves TotalRefundAmount at 0, not 500.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalRefundAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalRefundBusinessAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalRefundEmployeesAmountField As Decimal
        
        ''' <summary>
        ''' TotalRefundEmployeesHealthAmount is a separate field. Changing
        ''' TotalRefundEmployeesAmount does not move it, and the reverse is also true.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalRefundEmployeesHealthAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalSalaryFullBusinessNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalSalaryFullEmployeeNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalSalaryLessBusinessNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalSalaryLessEmployeeNewSalaryField As Decimal
        
        ''' <summary>
        ''' Hidden from designers and grids. Assigning it raises no PropertyChanged, unlike every
        ''' data member setter in this class.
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
        ''' ClientReference is written first, because its name sorts before every other member name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ClientReference() As String
            Get
                Return Me.ClientReferenceField
            End Get
            Set
                ' Strings are compared by reference, so an equal string held in another instance
                ' still stores the new instance and raises "ClientReference".
                If (Object.ReferenceEquals(Me.ClientReferenceField, value) <> true) Then
                    Me.ClientReferenceField = value
                    Me.RaisePropertyChanged("ClientReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The property and the element share the name of the array's item type. The element is
        ''' written second, right after ClientReference.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EmployeeCollectionRefund659() As EmployeeCollectionRefund659()
            Get
                ' Returns the live array. Items replaced through it are part of the next
                ' serialization, but bound controls are not told.
                Return Me.EmployeeCollectionRefund659Field
            End Get
            Set
                ' Setting items of the current array raises nothing. Assign a new array for bound
                ' controls to see a change.
                If (Object.ReferenceEquals(Me.EmployeeCollectionRefund659Field, value) <> true) Then
                    Me.EmployeeCollectionRefund659Field = value
                    Me.RaisePropertyChanged("EmployeeCollectionRefund659")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The wire element takes the plural property name EmployeeRefunds659, not the item type
        ''' name EmployeeRefund659. Renaming the property would change what the service receives.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EmployeeRefunds659() As EmployeeRefund659()
            Get
                ' Returns the stored array as is, which is Nothing when the element was absent.
                Return Me.EmployeeRefunds659Field
            End Get
            Set
                ' Same reference rule as the other array. Replacing this array does not touch
                ' EmployeeCollectionRefund659.
                If (Object.ReferenceEquals(Me.EmployeeRefunds659Field, value) <> true) Then
                    Me.EmployeeRefunds659Field = value
                    Me.RaisePropertyChanged("EmployeeRefunds659")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                ' Returns the held ErrorInfo, which is Nothing when the message carried none.
                Return Me.ErrorInfoField
            End Get
            Set
                ' Replacing the whole ErrorInfo notifies; changing the held object's members does
                ' not.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' FormName is written after ErrorInfo and before FormReference in alphabetical order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        ''' Elements are matched by name and order when read. One that arrives out of the
        ''' alphabetical sequence is not bound to its member: it ends up in ExtensionData and the
        ''' member keeps its default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FormReference() As String
            Get
                Return Me.FormReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FormReferenceField, value) <> true) Then
                    Me.FormReferenceField = value
                    Me.RaisePropertyChanged("FormReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ReportData is written before Reporter because, in ordinal order, the "D" after the
        ''' shared "Report" sorts before "e".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportData() As ReportData
            Get
                Return Me.ReportDataField
            End Get
            Set
                ' Only a different ReportData instance is stored and announced. Reassigning the
                ' same object raises nothing.
                If (Object.ReferenceEquals(Me.ReportDataField, value) <> true) Then
                    Me.ReportDataField = value
                    Me.RaisePropertyChanged("ReportData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Reporter() As Reporter
            Get
                Return Me.ReporterField
            End Get
            Set
                ' Reporter is compared by reference in the same way. Editing the held Reporter's
                ' members does not reach this form's listeners.
                If (Object.ReferenceEquals(Me.ReporterField, value) <> true) Then
                    Me.ReporterField = value
                    Me.RaisePropertyChanged("Reporter")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' TotalDBFullBusinessNewSalary is the first of the totals in written order, because "DB"
        ''' sorts before "New", "NoOf" and the rest.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalDBFullBusinessNewSalary() As Decimal
            Get
                Return Me.TotalDBFullBusinessNewSalaryField
            End Get
            Set
                ' Decimal comparison ignores scale. For example, 250.50 replacing 250.5 raises no
                ' event and the stored scale stays 250.5.
                If (Me.TotalDBFullBusinessNewSalaryField.Equals(value) <> true) Then
                    Me.TotalDBFullBusinessNewSalaryField = value
                    Me.RaisePropertyChanged("TotalDBFullBusinessNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalDBFullEmployeeNewSalary() As Decimal
            Get
                Return Me.TotalDBFullEmployeeNewSalaryField
            End Get
            Set
                ' Values are compared, so assigning 0 over the default 0 of a new form raises
                ' nothing. The first nonzero assignment raises "TotalDBFullEmployeeNewSalary".
                If (Me.TotalDBFullEmployeeNewSalaryField.Equals(value) <> true) Then
                    Me.TotalDBFullEmployeeNewSalaryField = value
                    Me.RaisePropertyChanged("TotalDBFullEmployeeNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalDBLessBusinessNewSalary() As Decimal
            Get
                Return Me.TotalDBLessBusinessNewSalaryField
            End Get
            Set
                If (Me.TotalDBLessBusinessNewSalaryField.Equals(value) <> true) Then
                    Me.TotalDBLessBusinessNewSalaryField = value
                    Me.RaisePropertyChanged("TotalDBLessBusinessNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalDBLessEmployeeNewSalary() As Decimal
            Get
                Return Me.TotalDBLessEmployeeNewSalaryField
            End Get
            Set
                If (Me.TotalDBLessEmployeeNewSalaryField.Equals(value) <> true) Then
                    Me.TotalDBLessEmployeeNewSalaryField = value
                    Me.RaisePropertyChanged("TotalDBLessEmployeeNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalNewSalary() As Decimal
            Get
                Return Me.TotalNewSalaryField
            End Get
            Set
                ' A changed value is stored and announced even when it is negative. No setter in
                ' this class restricts a total's sign or range.
                If (Me.TotalNewSalaryField.Equals(value) <> true) Then
                    Me.TotalNewSalaryField = value
                    Me.RaisePropertyChanged("TotalNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalNoOfEmployees() As Integer
            Get
                ' An Integer total holds up to 2,147,483,647. A count absent from the message
                ' reads as 0.
                Return Me.TotalNoOfEmployeesField
            End Get
            Set
                ' Value comparison: writing the same count again raises no event.
                If (Me.TotalNoOfEmployeesField.Equals(value) <> true) Then
                    Me.TotalNoOfEmployeesField = value
                    Me.RaisePropertyChanged("TotalNoOfEmployees")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalOriginSalary() As Decimal
            Get
                Return Me.TotalOriginSalaryField
            End Get
            Set
                ' TotalOriginSalary is written after TotalNoOfEmployees and before the TotalPaydDB
                ' totals.
                If (Me.TotalOriginSalaryField.Equals(value) <> true) Then
                    Me.TotalOriginSalaryField = value
                    Me.RaisePropertyChanged("TotalOriginSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalPaydDBBusinessNewSalary() As Decimal
            Get
                Return Me.TotalPaydDBBusinessNewSalaryField
            End Get
            Set
                ' The TotalPaydDB totals are written as one alphabetical run, beginning with the
                ' two Business totals.
                If (Me.TotalPaydDBBusinessNewSalaryField.Equals(value) <> true) Then
                    Me.TotalPaydDBBusinessNewSalaryField = value
                    Me.RaisePropertyChanged("TotalPaydDBBusinessNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalPaydDBBusinessOriginSalary() As Decimal
            Get
                Return Me.TotalPaydDBBusinessOriginSalaryField
            End Get
            Set
                If (Me.TotalPaydDBBusinessOriginSalaryField.Equals(value) <> true) Then
                    Me.TotalPaydDBBusinessOriginSalaryField = value
                    Me.RaisePropertyChanged("TotalPaydDBBusinessOriginSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalPaydDBEmployeeHealthNewSalary() As Decimal
            Get
                Return Me.TotalPaydDBEmployeeHealthNewSalaryField
            End Get
            Set
                ' TotalPaydDBEmployeeHealthNewSalary is written before
                ' TotalPaydDBEmployeeNewSalary because "H" sorts before "N".
                If (Me.TotalPaydDBEmployeeHealthNewSalaryField.Equals(value) <> true) Then
                    Me.TotalPaydDBEmployeeHealthNewSalaryField = value
                    Me.RaisePropertyChanged("TotalPaydDBEmployeeHealthNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalPaydDBEmployeeHealthOriginSalary() As Decimal
            Get
                Return Me.TotalPaydDBEmployeeHealthOriginSalaryField
            End Get
            Set
                If (Me.TotalPaydDBEmployeeHealthOriginSalaryField.Equals(value) <> true) Then
                    Me.TotalPaydDBEmployeeHealthOriginSalaryField = value
                    Me.RaisePropertyChanged("TotalPaydDBEmployeeHealthOriginSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalPaydDBEmployeeNewSalary() As Decimal
            Get
                Return Me.TotalPaydDBEmployeeNewSalaryField
            End Get
            Set
                ' The same value test applies. A new value is stored first and then announced
                ' under the exact property name.
                If (Me.TotalPaydDBEmployeeNewSalaryField.Equals(value) <> true) Then
                    Me.TotalPaydDBEmployeeNewSalaryField = value
                    Me.RaisePropertyChanged("TotalPaydDBEmployeeNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalPaydDBEmployeeOriginSalary() As Decimal
            Get
                Return Me.TotalPaydDBEmployeeOriginSalaryField
            End Get
            Set
                If (Me.TotalPaydDBEmployeeOriginSalaryField.Equals(value) <> true) Then
                    Me.TotalPaydDBEmployeeOriginSalaryField = value
                    Me.RaisePropertyChanged("TotalPaydDBEmployeeOriginSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalPaydDBNewSalary() As Decimal
            Get
                Return Me.TotalPaydDBNewSalaryField
            End Get
            Set
                ' TotalPaydDBNewSalary is stored on its own. Nothing sums the business and
                ' employee paid totals into it.
                If (Me.TotalPaydDBNewSalaryField.Equals(value) <> true) Then
                    Me.TotalPaydDBNewSalaryField = value
                    Me.RaisePropertyChanged("TotalPaydDBNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalPaydDBOriginSalary() As Decimal
            Get
                Return Me.TotalPaydDBOriginSalaryField
            End Get
            Set
                If (Me.TotalPaydDBOriginSalaryField.Equals(value) <> true) Then
                    Me.TotalPaydDBOriginSalaryField = value
                    Me.RaisePropertyChanged("TotalPaydDBOriginSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalRefundAmount() As Decimal
            Get
                Return Me.TotalRefundAmountField
            End Get
            Set
                ' Decimal.Equals decides whether anything happens. For example, replacing 500 with
                ' 500.00 leaves 500 stored and raises no event.
                If (Me.TotalRefundAmountField.Equals(value) <> true) Then
                    Me.TotalRefundAmountField = value
                    Me.RaisePropertyChanged("TotalRefundAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalRefundBusinessAmount() As Decimal
            Get
                Return Me.TotalRefundBusinessAmountField
            End Get
            Set
                If (Me.TotalRefundBusinessAmountField.Equals(value) <> true) Then
                    Me.TotalRefundBusinessAmountField = value
                    Me.RaisePropertyChanged("TotalRefundBusinessAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalRefundEmployeesAmount() As Decimal
            Get
                Return Me.TotalRefundEmployeesAmountField
            End Get
            Set
                ' TotalRefundEmployeesAmount is written before TotalRefundEmployeesHealthAmount
                ' because "A" sorts before "H".
                If (Me.TotalRefundEmployeesAmountField.Equals(value) <> true) Then
                    Me.TotalRefundEmployeesAmountField = value
                    Me.RaisePropertyChanged("TotalRefundEmployeesAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalRefundEmployeesHealthAmount() As Decimal
            Get
                Return Me.TotalRefundEmployeesHealthAmountField
            End Get
            Set
                If (Me.TotalRefundEmployeesHealthAmountField.Equals(value) <> true) Then
                    Me.TotalRefundEmployeesHealthAmountField = value
                    Me.RaisePropertyChanged("TotalRefundEmployeesHealthAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalSalaryFullBusinessNewSalary() As Decimal
            Get
                Return Me.TotalSalaryFullBusinessNewSalaryField
            End Get
            Set
                ' The TotalSalary totals are written last, because "Salary" sorts after "Refund"
                ' and every other total prefix.
                If (Me.TotalSalaryFullBusinessNewSalaryField.Equals(value) <> true) Then
                    Me.TotalSalaryFullBusinessNewSalaryField = value
                    Me.RaisePropertyChanged("TotalSalaryFullBusinessNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalSalaryFullEmployeeNewSalary() As Decimal
            Get
                Return Me.TotalSalaryFullEmployeeNewSalaryField
            End Get
            Set
                If (Me.TotalSalaryFullEmployeeNewSalaryField.Equals(value) <> true) Then
                    Me.TotalSalaryFullEmployeeNewSalaryField = value
                    Me.RaisePropertyChanged("TotalSalaryFullEmployeeNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalSalaryLessBusinessNewSalary() As Decimal
            Get
                Return Me.TotalSalaryLessBusinessNewSalaryField
            End Get
            Set
                If (Me.TotalSalaryLessBusinessNewSalaryField.Equals(value) <> true) Then
                    Me.TotalSalaryLessBusinessNewSalaryField = value
                    Me.RaisePropertyChanged("TotalSalaryLessBusinessNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalSalaryLessEmployeeNewSalary() As Decimal
            Get
                Return Me.TotalSalaryLessEmployeeNewSalaryField
            End Get
            Set
                ' TotalSalaryLessEmployeeNewSalary is the final element written for Form659.
                If (Me.TotalSalaryLessEmployeeNewSalaryField.Equals(value) <> true) Then
                    Me.TotalSalaryLessEmployeeNewSalaryField = value
                    Me.RaisePropertyChanged("TotalSalaryLessEmployeeNewSalary")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only by the setters above. ExtensionData changes and changes inside referenced
        ''' objects or arrays never reach listeners through this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' No handler attached means no effect. A handler that throws leaves the new value already
        ''' stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A fresh PropertyChangedEventArgs carrying the literal name is built on each raise.
            ' Handlers run synchronously on the setter's thread.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
