' Defines serializable data contracts for bank accounts, bank branches, addresses, banks and
' credit cards, so a client can send and receive them as service messages. Each class keeps its
' values in private backing fields and exposes them through properties marked as data members; the
' data contract serializer reads and writes through those properties. The types form a graph: an
' account points to its branch, a branch to its address and bank, a card to a Citizen, and every
' type carries an ErrorInfo. Each setter stores a value and raises PropertyChanged only when the
' value differs, so bound views can refresh. ExtensionData holds members the contract does not
' know, so they survive a read-then-write round trip.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankAccount", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class BankAccount
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds whatever the incoming message carried beyond the members declared below.
        ''' NonSerialized keeps it out of binary serialization, which the Serializable attribute on
        ''' the class enables, because that store belongs to the data contract serializer only.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a binary stream that lacks this field still deserialize, leaving it
        ''' at its default (0 for numbers, Nothing for references). It has no effect on the data
        ''' contract path, which goes through the DataMember properties.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AccountField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AccountNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AccountTypeField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BankBranchField As BankBranch
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckSumField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As Long
        
        ''' <summary>
        ''' Implements IExtensibleDataObject. On reading, the data contract serializer fills this
        ''' with unknown elements, and on writing it emits them again. Clearing or replacing it
        ''' drops those elements from the next message. Browsable(false) hides it from property
        ''' grids; unlike the other setters, this one raises no change event.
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
        ''' The DataMember name defaults to the property name, so renaming Account changes the
        ''' element name on the wire and breaks the match with the service contract. With no Order
        ''' given, members are written in alphabetical order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Account() As Long
            Get
                Return Me.AccountField
            End Get
            Set
                ' Value types compare by value, so assigning the stored number again does nothing.
                ' For example, with Account at 5, setting 5 raises no event, while setting 6
                ' stores 6 and raises PropertyChanged for "Account".
                If (Me.AccountField.Equals(value) <> true) Then
                    Me.AccountField = value
                    Me.RaisePropertyChanged("Account")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AccountName() As String
            Get
                Return Me.AccountNameField
            End Get
            Set
                ' Strings are compared by reference, not by content. A new string instance with
                ' the same text as the stored one still counts as a change, is stored, and raises
                ' the event. Assigning Nothing over a non-null value also raises it.
                If (Object.ReferenceEquals(Me.AccountNameField, value) <> true) Then
                    Me.AccountNameField = value
                    Me.RaisePropertyChanged("AccountName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AccountType() As Long
            Get
                Return Me.AccountTypeField
            End Get
            Set
                If (Me.AccountTypeField.Equals(value) <> true) Then
                    Me.AccountTypeField = value
                    Me.RaisePropertyChanged("AccountType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a reference to a BankBranch object, not a copy. Changes made inside that branch
        ''' raise the branch's own PropertyChanged, not this account's; only replacing the whole
        ''' reference raises "BankBranch" here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BankBranch() As BankBranch
            Get
                Return Me.BankBranchField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BankBranchField, value) <> true) Then
                    Me.BankBranchField = value
                    Me.RaisePropertyChanged("BankBranch")
                End If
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
        
        ''' <summary>
        ''' Every contract in this file has its own ErrorInfo member, so a service reply can report
        ''' a problem on any node of the graph, such as an account or its nested address. Callers
        ''' that need a full check must inspect each node.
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
        
        ''' <summary>
        ''' Name here is a Long, unlike the String Name on BankBranch and Bank. Callers assign a
        ''' number, and value comparison decides whether the event fires.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As Long
            Get
                Return Me.NameField
            End Get
            Set
                If (Me.NameField.Equals(value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With no handler attached, RaiseEvent does nothing. This also holds while the serializer
        ''' runs the setters during deserialization of a fresh object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the single point through which every setter reports a change. The name passed
        ''' must match the property's name exactly for data binding to refresh the right member.
        ''' Protected, so code in other parts of this partial class or in subclasses can also call
        ''' it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankBranch", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class BankBranch
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same role as in BankAccount: it carries unknown elements through deserialization and
        ''' reserialization, and is kept out of binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressField As Address
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BankField As Bank
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Short holds -32768 to 32767. Under Option Strict, assigning a wider value needs an
        ''' explicit conversion, and that conversion throws OverflowException when the value is out
        ''' of range.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        ''' <summary>
        ''' Telephon keeps that exact spelling because the member name is the wire element name;
        ''' correcting it would stop the value matching the service's element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TelephonField As String
        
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
        Public Property Address() As Address
            Get
                Return Me.AddressField
            End Get
            Set
                ' Address is a reference type, so the setter raises "Address" only when a
                ' different object or Nothing is assigned. Editing fields on the current Address
                ' raises events on that Address alone.
                If (Object.ReferenceEquals(Me.AddressField, value) <> true) Then
                    Me.AddressField = value
                    Me.RaisePropertyChanged("Address")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Bank() As Bank
            Get
                Return Me.BankField
            End Get
            Set
                ' Assigning the same Bank instance again raises nothing. A different Bank instance
                ' with identical content still counts as a change.
                If (Object.ReferenceEquals(Me.BankField, value) <> true) Then
                    Me.BankField = value
                    Me.RaisePropertyChanged("Bank")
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
        Public Property Id() As Short
            Get
                Return Me.IdField
            End Get
            Set
                ' For example, with Id at 12, setting 12 is ignored, while setting 13 stores 13
                ' and raises "Id". Id keeps its numeric default of 0 whenever a message omits it.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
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
        Public Property Telephon() As String
            Get
                Return Me.TelephonField
            End Get
            Set
                ' Uses the same reference comparison as the other string setters, so a fresh
                ' string with equal text still raises "Telephon".
                If (Object.ReferenceEquals(Me.TelephonField, value) <> true) Then
                    Me.TelephonField = value
                    Me.RaisePropertyChanged("Telephon")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own PropertyChanged event, so a listener must subscribe to every
        ''' object it cares about along the graph.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs on each call, then raises the event synchronously
        ''' on the caller's thread.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Address", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Address
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Survives a round trip of this Address even when it is nested inside a BankBranch,
        ''' because each contract object keeps its own extension store.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApartmentField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CityNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntranceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HouseLetterField As String
        
        ''' <summary>
        ''' HouseNumber is numeric while HouseLetter is a separate string. A house number and letter
        ''' travel as two members, and a missing HouseNumber reads as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HouseNumberField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private POboxField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private POboxCityNameField As String
        
        ''' <summary>
        ''' POboxZipCode and ZipCode are Integers, so any leading zeros in a code are not kept as
        ''' digits; only the numeric value travels.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private POboxZipCodeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StreetNameField As String
        
        ''' <summary>
        ''' ZipCode defaults to 0 when the message omits it, which the receiver cannot tell apart
        ''' from an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ZipCodeField As Integer
        
        ''' <summary>
        ''' Browsable(false) keeps this store out of designers. It is set only by the serializer or
        ''' by code that deliberately copies extension data between objects.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AddressType() As String
            Get
                Return Me.AddressTypeField
            End Get
            Set
                ' AddressType is free text; the setter accepts any string, including Nothing, and
                ' raises "AddressType" on any reference change.
                If (Object.ReferenceEquals(Me.AddressTypeField, value) <> true) Then
                    Me.AddressTypeField = value
                    Me.RaisePropertyChanged("AddressType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Apartment() As String
            Get
                Return Me.ApartmentField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ApartmentField, value) <> true) Then
                    Me.ApartmentField = value
                    Me.RaisePropertyChanged("Apartment")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CityName() As String
            Get
                Return Me.CityNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CityNameField, value) <> true) Then
                    Me.CityNameField = value
                    Me.RaisePropertyChanged("CityName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Entrance() As String
            Get
                Return Me.EntranceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EntranceField, value) <> true) Then
                    Me.EntranceField = value
                    Me.RaisePropertyChanged("Entrance")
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
        Public Property HouseLetter() As String
            Get
                Return Me.HouseLetterField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HouseLetterField, value) <> true) Then
                    Me.HouseLetterField = value
                    Me.RaisePropertyChanged("HouseLetter")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HouseNumber() As Short
            Get
                Return Me.HouseNumberField
            End Get
            Set
                ' Change detection uses Short.Equals, so for example 7 to 7 raises nothing and 7
                ' to 8 raises "HouseNumber".
                If (Me.HouseNumberField.Equals(value) <> true) Then
                    Me.HouseNumberField = value
                    Me.RaisePropertyChanged("HouseNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PObox() As String
            Get
                Return Me.POboxField
            End Get
            Set
                If (Object.ReferenceEquals(Me.POboxField, value) <> true) Then
                    Me.POboxField = value
                    Me.RaisePropertyChanged("PObox")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property POboxCityName() As String
            Get
                Return Me.POboxCityNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.POboxCityNameField, value) <> true) Then
                    Me.POboxCityNameField = value
                    Me.RaisePropertyChanged("POboxCityName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property POboxZipCode() As Integer
            Get
                Return Me.POboxZipCodeField
            End Get
            Set
                ' Value comparison means that resetting POboxZipCode to its current number,
                ' including 0, raises no event.
                If (Me.POboxZipCodeField.Equals(value) <> true) Then
                    Me.POboxZipCodeField = value
                    Me.RaisePropertyChanged("POboxZipCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StreetName() As String
            Get
                Return Me.StreetNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StreetNameField, value) <> true) Then
                    Me.StreetNameField = value
                    Me.RaisePropertyChanged("StreetName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ZipCode() As Integer
            Get
                Return Me.ZipCodeField
            End Get
            Set
                ' ZipCode follows the same rule: the event fires only when the new Integer differs
                ' from the stored one.
                If (Me.ZipCodeField.Equals(value) <> true) Then
                    Me.ZipCodeField = value
                    Me.RaisePropertyChanged("ZipCode")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the other classes: every Address setter routes through here with its own
        ''' property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Bank", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Bank
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Bank carries only ErrorInfo, Id and Name plus this extension store. Any further members
        ''' the service sends land here instead of being lost.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' IdField, like every other numeric field here, starts at 0 until the serializer or a
        ''' caller assigns it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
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
        Public Property Id() As Short
            Get
                Return Me.IdField
            End Get
            Set
                ' Short.Equals compares by value, so assigning the current Id again raises no
                ' event.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event for the Bank object alone; a BankBranch holding this Bank is not
        ''' notified.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CreditCard", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class CreditCard
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' CreditCard stands alone among these contracts: no other class shown here references it,
        ''' though it points to a Citizen through OnerId.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' CCV is held as an Integer and sent as a number. The setter applies no length or range
        ''' check.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CCVField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditCardCompanyIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditCardCompanyNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Month is a Byte, so it holds 0 to 255. Neither the setter nor the serializer restricts
        ''' it to a calendar range, and a missing value reads as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MonthField As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberField As Long
        
        ''' <summary>
        ''' OnerId holds a Citizen object rather than a plain identifier. The serializer nests that
        ''' whole object inside the card's message.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OnerIdField As Citizen
        
        ''' <summary>
        ''' Year is a Short and is kept apart from Month; the two are never combined or validated
        ''' together in this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YearField As Short
        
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
        ''' The CCV element is written with the other members in alphabetical order, because no
        ''' Order is given on any DataMember.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CCV() As Integer
            Get
                Return Me.CCVField
            End Get
            Set
                If (Me.CCVField.Equals(value) <> true) Then
                    Me.CCVField = value
                    Me.RaisePropertyChanged("CCV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreditCardCompanyId() As Integer
            Get
                Return Me.CreditCardCompanyIdField
            End Get
            Set
                If (Me.CreditCardCompanyIdField.Equals(value) <> true) Then
                    Me.CreditCardCompanyIdField = value
                    Me.RaisePropertyChanged("CreditCardCompanyId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreditCardCompanyName() As String
            Get
                Return Me.CreditCardCompanyNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CreditCardCompanyNameField, value) <> true) Then
                    Me.CreditCardCompanyNameField = value
                    Me.RaisePropertyChanged("CreditCardCompanyName")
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
        Public Property Month() As Byte
            Get
                Return Me.MonthField
            End Get
            Set
                ' For example, with Month at 3, setting 3 raises nothing, while setting 4 stores 4
                ' and raises "Month".
                If (Me.MonthField.Equals(value) <> true) Then
                    Me.MonthField = value
                    Me.RaisePropertyChanged("Month")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Number() As Long
            Get
                Return Me.NumberField
            End Get
            Set
                ' Number is a Long compared by value, so only a different number raises "Number".
                If (Me.NumberField.Equals(value) <> true) Then
                    Me.NumberField = value
                    Me.RaisePropertyChanged("Number")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OnerId() As Citizen
            Get
                Return Me.OnerIdField
            End Get
            Set
                ' Reference comparison means that assigning a different Citizen instance with the
                ' same content still raises "OnerId".
                If (Object.ReferenceEquals(Me.OnerIdField, value) <> true) Then
                    Me.OnerIdField = value
                    Me.RaisePropertyChanged("OnerId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Year() As Short
            Get
                Return Me.YearField
            End Get
            Set
                If (Me.YearField.Equals(value) <> true) Then
                    Me.YearField = value
                    Me.RaisePropertyChanged("Year")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name string passed by each setter is the only link between a change and the
            ' property it reports. A mistyped name here would tell listeners that the wrong member
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
