' Declares data-contract classes that carry monthly salary reports, per-item salary values and a
' form record between a client and a remote service through DataContractSerializer. Each class
' keeps its state in private backing fields and exposes it through properties whose setters raise
' PropertyChanged only when the stored value actually changes, so bound views refresh only on real
' edits. Every class implements IExtensibleDataObject, so XML elements the local contract does not
' recognise are kept in ExtensionData on read and written back on send. EmployeeMonthSalary100
' owns an array of EmployeeSalaryProperty items, and both can carry an ErrorInfo object alongside
' their data.
Namespace ServiceReference1
    
    ''' <summary>
    ''' The DataContract Name and Namespace together set the XML element identity on the wire; both
    ''' must match what the service expects exactly, or incoming elements will not bind to these
    ''' properties and will end up in ExtensionData instead. DebuggerStepThrough makes the debugger
    ''' step over the property bodies of this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EmployeeMonthSalary100", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class EmployeeMonthSalary100
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements that arrived without a matching data member. It is marked NonSerialized,
        ''' so the SerializableAttribute path leaves it out, and only DataContractSerializer carries
        ''' it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets serialization driven by SerializableAttribute read older payloads
        ''' that lack this field without failing; a missing value stays at its default (0 here,
        ''' False for Booleans, Nothing for references).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SalaryYearField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SalaryMonthField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private JobTypeCodeField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResidencyCodeField As Short
        
        ''' <summary>
        ''' The array is held by reference and never copied, so a caller that keeps the array it
        ''' assigned can still change its elements afterwards.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeeSalaryPropertysField() As EmployeeSalaryProperty
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DeletePreviousReportedMonthField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' The setter stores the value without raising PropertyChanged, unlike every data member
        ''' below, so a view bound to it is not told when it changes.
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
        ''' This member has no Order, so the serializer writes it before the ordered members below,
        ''' which follow in ascending Order from 1 to 7.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SalaryYear() As Integer
            Get
                Return Me.SalaryYearField
            End Get
            Set
                ' Integer.Equals compares values, so assigning the current year again (for example
                ' 2020 over 2020) leaves the field as it is and raises no event.
                If (Me.SalaryYearField.Equals(value) <> true) Then
                    Me.SalaryYearField = value
                    Me.RaisePropertyChanged("SalaryYear")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 places this element second on the wire, right after SalaryYear; changing any
        ''' Order value reorders the XML the service receives.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property SalaryMonth() As Integer
            Get
                Return Me.SalaryMonthField
            End Get
            Set
                If (Me.SalaryMonthField.Equals(value) <> true) Then
                    Me.SalaryMonthField = value
                    Me.RaisePropertyChanged("SalaryMonth")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property JobTypeCode() As Short
            Get
                Return Me.JobTypeCodeField
            End Get
            Set
                If (Me.JobTypeCodeField.Equals(value) <> true) Then
                    Me.JobTypeCodeField = value
                    Me.RaisePropertyChanged("JobTypeCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property ResidencyCode() As Short
            Get
                Return Me.ResidencyCodeField
            End Get
            Set
                If (Me.ResidencyCodeField.Equals(value) <> true) Then
                    Me.ResidencyCodeField = value
                    Me.RaisePropertyChanged("ResidencyCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The setter checks identity only, so changing an element inside the existing array, or
        ''' assigning the same array again after editing it, raises no PropertyChanged; only
        ''' assigning a different array instance, or Nothing, notifies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property EmployeeSalaryPropertys() As EmployeeSalaryProperty()
            Get
                Return Me.EmployeeSalaryPropertysField
            End Get
            Set
                ' ReferenceEquals is True when both sides are Nothing, so clearing an already
                ' empty array raises no event.
                If (Object.ReferenceEquals(Me.EmployeeSalaryPropertysField, value) <> true) Then
                    Me.EmployeeSalaryPropertysField = value
                    Me.RaisePropertyChanged("EmployeeSalaryPropertys")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property DeletePreviousReportedMonth() As Boolean
            Get
                Return Me.DeletePreviousReportedMonthField
            End Get
            Set
                If (Me.DeletePreviousReportedMonthField.Equals(value) <> true) Then
                    Me.DeletePreviousReportedMonthField = value
                    Me.RaisePropertyChanged("DeletePreviousReportedMonth")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Holds an ErrorInfo object as one more data member; the setter compares references, so
        ''' only a different instance or Nothing raises the event.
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
        ''' When no handler is attached, RaiseEvent does nothing, so the setters work without any
        ''' subscriber.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every changing setter in this class calls this method with its own property name as a
        ''' literal, so renaming a property without updating its string leaves listeners watching a
        ''' name that is never raised.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the thread that called the setter, before the setter
            ' returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one salary item with several typed value slots (string, Boolean, date, integer,
    ''' decimal) plus unit, period, description and error members, under the same XML namespace as
    ''' EmployeeMonthSalary100. Which slot the receiver reads is not decided by this class; it only
    ''' carries all of them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EmployeeSalaryProperty", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class EmployeeSalaryProperty
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unrecognised elements from the payload so they survive a read-and-resend cycle;
        ''' binary serialization skips it because of NonSerialized.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodeNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueBoolField As Boolean
        
        ''' <summary>
        ''' A Date that is never set stays at the language default of midnight, January 1 of year 1,
        ''' which the serializer still writes out, so an unset date and that date cannot be told
        ''' apart.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueDateTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueIntField As Integer
        
        ''' <summary>
        ''' Decimal defaults to 0 and, like the other value-type slots, is always written, so 0 and
        ''' an unset value are indistinguishable to the receiver.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueDecimalField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UnitCodeField As String
        
        ''' <summary>
        ''' This is the enum counterpart of the string UnitCode; the two are separate members, and
        ''' the setters never copy one into the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UnitCodeEnumField As UnitCodeEnum
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PeriodRequiredField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FromDatePeriodField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ToDatePeriodField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GetDescriptionField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CidField As String
        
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
        ''' CodeName and ValueString have no Order, so both come before the ordered members, and the
        ''' serializer puts them in alphabetical order among themselves: CodeName first, then
        ''' ValueString, then ValueBool at Order 2 onward up to Cid at 16.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodeName() As String
            Get
                Return Me.CodeNameField
            End Get
            Set
                ' String members compare references, not text, so assigning a different String
                ' instance that holds the same characters still replaces the field and raises
                ' PropertyChanged; Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.CodeNameField, value) <> true) Then
                    Me.CodeNameField = value
                    Me.RaisePropertyChanged("CodeName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ValueString() As String
            Get
                Return Me.ValueStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ValueStringField, value) <> true) Then
                    Me.ValueStringField = value
                    Me.RaisePropertyChanged("ValueString")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No member uses Order 1 here; Order values only need to rise, so gaps do not change the
        ''' result, and ValueBool simply follows the two unordered members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property ValueBool() As Boolean
            Get
                Return Me.ValueBoolField
            End Get
            Set
                If (Me.ValueBoolField.Equals(value) <> true) Then
                    Me.ValueBoolField = value
                    Me.RaisePropertyChanged("ValueBool")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property ValueDateTime() As Date
            Get
                Return Me.ValueDateTimeField
            End Get
            Set
                ' DateTime.Equals compares only ticks and ignores Kind, so setting a value with
                ' the same ticks but a different Kind (Utc versus Local) is treated as no change,
                ' and the stored Kind is not updated.
                If (Me.ValueDateTimeField.Equals(value) <> true) Then
                    Me.ValueDateTimeField = value
                    Me.RaisePropertyChanged("ValueDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property ValueInt() As Integer
            Get
                Return Me.ValueIntField
            End Get
            Set
                If (Me.ValueIntField.Equals(value) <> true) Then
                    Me.ValueIntField = value
                    Me.RaisePropertyChanged("ValueInt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property ValueDecimal() As Decimal
            Get
                Return Me.ValueDecimalField
            End Get
            Set
                ' Decimal.Equals ignores scale, so assigning 1.00 when 1.0 is stored counts as
                ' equal, keeps the old scale and raises no event.
                If (Me.ValueDecimalField.Equals(value) <> true) Then
                    Me.ValueDecimalField = value
                    Me.RaisePropertyChanged("ValueDecimal")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property ValueType() As String
            Get
                Return Me.ValueTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ValueTypeField, value) <> true) Then
                    Me.ValueTypeField = value
                    Me.RaisePropertyChanged("ValueType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property UnitCode() As String
            Get
                Return Me.UnitCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UnitCodeField, value) <> true) Then
                    Me.UnitCodeField = value
                    Me.RaisePropertyChanged("UnitCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property UnitCodeEnum() As UnitCodeEnum
            Get
                Return Me.UnitCodeEnumField
            End Get
            Set
                ' Enum Equals compares the underlying numbers, so assigning the stored member
                ' again raises nothing.
                If (Me.UnitCodeEnumField.Equals(value) <> true) Then
                    Me.UnitCodeEnumField = value
                    Me.RaisePropertyChanged("UnitCodeEnum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property PeriodRequired() As Boolean
            Get
                Return Me.PeriodRequiredField
            End Get
            Set
                If (Me.PeriodRequiredField.Equals(value) <> true) Then
                    Me.PeriodRequiredField = value
                    Me.RaisePropertyChanged("PeriodRequired")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' FromDatePeriod and ToDatePeriod are written in that order (10 and 11), right after
        ''' PeriodRequired at 9; the setters do not check them against each other, so a from date
        ''' later than the to date is stored as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property FromDatePeriod() As Date
            Get
                Return Me.FromDatePeriodField
            End Get
            Set
                If (Me.FromDatePeriodField.Equals(value) <> true) Then
                    Me.FromDatePeriodField = value
                    Me.RaisePropertyChanged("FromDatePeriod")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Property ToDatePeriod() As Date
            Get
                Return Me.ToDatePeriodField
            End Get
            Set
                If (Me.ToDatePeriodField.Equals(value) <> true) Then
                    Me.ToDatePeriodField = value
                    Me.RaisePropertyChanged("ToDatePeriod")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This Index belongs to the item and is separate from the Index of the
        ''' EmployeeMonthSalary100 that holds it; nothing here checks that item indexes are unique
        ''' within the array.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public Property GetDescription() As Boolean
            Get
                Return Me.GetDescriptionField
            End Get
            Set
                If (Me.GetDescriptionField.Equals(value) <> true) Then
                    Me.GetDescriptionField = value
                    Me.RaisePropertyChanged("GetDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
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
        ''' Cid has the highest Order (16), so it is always the last element written for an item.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public Property Cid() As String
            Get
                Return Me.CidField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CidField, value) <> true) Then
                    Me.CidField = value
                    Me.RaisePropertyChanged("Cid")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds a form record made of a Citizen beneficiary, a Reporter, a form name and an ErrorInfo,
    ''' all reference-typed, so every setter compares by reference.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Form6631", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class Form6631
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BeneficiaryField As Citizen
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormNameField As String
        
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
        ''' None of this class's data members set Order, so the serializer writes them in
        ''' alphabetical order: Beneficiary, ErrorInfo, FormName, Reporter; renaming a property
        ''' therefore also moves its element on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Beneficiary() As Citizen
            Get
                Return Me.BeneficiaryField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BeneficiaryField, value) <> true) Then
                    Me.BeneficiaryField = value
                    Me.RaisePropertyChanged("Beneficiary")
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
        ''' Since the comparison is by reference, reassigning an equal but distinct String raises
        ''' PropertyChanged, while the same instance does not.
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
        ''' Works like the matching methods in the other classes: one synchronous event per real
        ''' change, named by the literal passed in by each setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has three enum-typed members and no other data; since it is a data contract like the others,
    ''' any operation that takes or returns it exposes those three enum types on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DummyEnumClass", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class DummyEnumClass
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' An enum field that is never assigned holds the underlying value 0, and the serializer
        ''' writes that value, which has to match a member of the enum for serialization to succeed.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmploymentTerminationCodeEnumField As EmploymentTerminationCodeEnum
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PropertyCodeNameEnumField As PropertyCodeNameEnum
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UnitCodeField As UnitCodeEnum
        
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
        Public Property EmploymentTerminationCodeEnum() As EmploymentTerminationCodeEnum
            Get
                Return Me.EmploymentTerminationCodeEnumField
            End Get
            Set
                If (Me.EmploymentTerminationCodeEnumField.Equals(value) <> true) Then
                    Me.EmploymentTerminationCodeEnumField = value
                    Me.RaisePropertyChanged("EmploymentTerminationCodeEnum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PropertyCodeNameEnum() As PropertyCodeNameEnum
            Get
                Return Me.PropertyCodeNameEnumField
            End Get
            Set
                If (Me.PropertyCodeNameEnumField.Equals(value) <> true) Then
                    Me.PropertyCodeNameEnumField = value
                    Me.RaisePropertyChanged("PropertyCodeNameEnum")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The property is named UnitCode but is typed as UnitCodeEnum, unlike
        ''' EmployeeSalaryProperty, where UnitCode is a String and the enum is a separate member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UnitCode() As UnitCodeEnum
            Get
                Return Me.UnitCodeField
            End Get
            Set
                If (Me.UnitCodeField.Equals(value) <> true) Then
                    Me.UnitCodeField = value
                    Me.RaisePropertyChanged("UnitCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own PropertyChanged event and RaisePropertyChanged method, so
        ''' handlers are attached per object, and setting a property on one object never raises the
        ''' event of another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a subclass can raise change notifications with the same event arguments;
        ''' the string passed in is forwarded without being checked.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
