' Defines two data contract classes that carry refund figures between this client and a WCF
' service. One has a count, NoOfEmployees, and a few totals; the other has many Decimal
' components, grouped by name into Full/Less and Business/Employee/Health variants. The
' DataContractSerializer reads and writes each public property marked DataMember, using its getter
' when sending and its setter when receiving, and the private backing fields hold all the state.
' Every setter compares the incoming value with the stored one and raises PropertyChanged only
' when it differs. Members the service sends but these classes do not declare are kept in
' ExtensionData and written back on the next send. No call order is needed beyond assigning
' properties before the object is serialized.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' The DataContract Name and Namespace strings, not the VB class name, decide the type name and
    ''' XML namespace on the wire, so the class can be renamed but either string must keep matching
    ''' the service. Because DataContract is present, the DataContractSerializer uses only the
    ''' DataMember properties and ignores Serializable. Serializable matters only to field-based
    ''' formatters such as BinaryFormatter. DebuggerStepThrough makes the debugger step over these
    ''' accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EmployeeCollectionRefund659", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class EmployeeCollectionRefund659
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Receives the XML members that the service sends and this class does not declare, so a
        ''' newer contract can round-trip through this client without losing them. NonSerialized
        ''' keeps the object out of field-based binary serialization; the DataContractSerializer
        ''' still fills and reads it through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization accept a stream where this field is
        ''' absent. For the data contract path, the DataMember is not IsRequired, so a missing
        ''' ErrorInfo element simply leaves the field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Integer fields start at 0, so after deserialization a missing Index element cannot be
        ''' told apart from an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexField As Integer
        
        ''' <summary>
        ''' No setter in this class checks ranges, so a negative NoOfEmployees is stored and sent as
        ''' given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NoOfEmployeesField As Integer
        
        ''' <summary>
        ''' Decimal members serialize as xs:decimal, so values keep their exact base-10 digits on
        ''' the wire instead of picking up binary floating-point error.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaydDBNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaydDBOriginSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RefundAmountField As Decimal
        
        ''' <summary>
        ''' Short holds -32768 to 32767; an incoming value outside that range makes deserialization
        ''' fail instead of wrapping around.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RefundExplanationCodeField As Short
        
        ''' <summary>
        ''' SByte holds -128 to 127. Nothing here limits RefundMonth to calendar months, so 0 or 13
        ''' is stored and sent unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RefundMonthField As SByte
        
        ''' <summary>
        ''' A four-digit year fits well within Short's 32767 maximum; as with RefundMonth, no
        ''' validation is applied.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RefundYearField As Short
        
        ''' <summary>
        ''' Browsable(false) hides this from property grids. The serializer assigns it during
        ''' reading. Setting it to Nothing discards any unknown members, so they will not be sent
        ''' back on the next write.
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
        ''' Because DataMember sits on the property, the serializer goes through this setter when
        ''' reading. A freshly deserialized object has no handlers attached in this code, so the
        ''' notification it raises then reaches no one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' Reference types are compared by identity. Assigning a different ErrorInfo
                ' instance with identical contents still replaces the field and raises the event.
                ' Reassigning the same instance, or Nothing over Nothing, does nothing.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Without Order values, the serializer writes and expects elements in ordinal alphabetical
        ''' order of member names. A new member therefore takes its wire position from its name, not
        ''' from where it is declared here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Index() As Integer
            Get
                Return Me.IndexField
            End Get
            Set
                ' Value types use Equals. Setting Index to 3 when it already holds 3 neither
                ' writes nor notifies; setting 3 over 4 writes and raises "Index" once.
                If (Me.IndexField.Equals(value) <> true) Then
                    Me.IndexField = value
                    Me.RaisePropertyChanged("Index")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NoOfEmployees() As Integer
            Get
                Return Me.NoOfEmployeesField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' NoOfEmployees inside PropertyChanged sees the new value.
                If (Me.NoOfEmployeesField.Equals(value) <> true) Then
                    Me.NoOfEmployeesField = value
                    Me.RaisePropertyChanged("NoOfEmployees")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaydDBNewSalary() As Decimal
            Get
                Return Me.PaydDBNewSalaryField
            End Get
            Set
                ' Decimal.Equals compares numeric value, not scale. If the field holds 100.0 and
                ' 100.00 is assigned, Equals returns True, so the field keeps 100.0, no event
                ' fires, and a later send writes 100.0.
                If (Me.PaydDBNewSalaryField.Equals(value) <> true) Then
                    Me.PaydDBNewSalaryField = value
                    Me.RaisePropertyChanged("PaydDBNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaydDBOriginSalary() As Decimal
            Get
                Return Me.PaydDBOriginSalaryField
            End Get
            Set
                ' PaydDBOriginSalary and PaydDBNewSalary are linked only by name; the class
                ' computes nothing from either, so any difference between them must be worked out
                ' by the caller or the service.
                If (Me.PaydDBOriginSalaryField.Equals(value) <> true) Then
                    Me.PaydDBOriginSalaryField = value
                    Me.RaisePropertyChanged("PaydDBOriginSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RefundAmount() As Decimal
            Get
                Return Me.RefundAmountField
            End Get
            Set
                ' Stored exactly as given; the class does not derive RefundAmount from the salary
                ' fields or check its sign.
                If (Me.RefundAmountField.Equals(value) <> true) Then
                    Me.RefundAmountField = value
                    Me.RaisePropertyChanged("RefundAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RefundExplanationCode() As Short
            Get
                Return Me.RefundExplanationCodeField
            End Get
            Set
                If (Me.RefundExplanationCodeField.Equals(value) <> true) Then
                    Me.RefundExplanationCodeField = value
                    ' The string passed to RaisePropertyChanged must match the property name
                    ' exactly, because binding frameworks look up the property by it. Renaming the
                    ' property therefore also needs this literal updated.
                    Me.RaisePropertyChanged("RefundExplanationCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RefundMonth() As SByte
            Get
                Return Me.RefundMonthField
            End Get
            Set
                If (Me.RefundMonthField.Equals(value) <> true) Then
                    Me.RefundMonthField = value
                    ' Assigning SByte from an Integer needs an explicit conversion under Option
                    ' Strict On; CSByte(200) throws OverflowException before the setter ever runs.
                    Me.RaisePropertyChanged("RefundMonth")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RefundYear() As Short
            Get
                Return Me.RefundYearField
            End Get
            Set
                If (Me.RefundYearField.Equals(value) <> true) Then
                    Me.RefundYearField = value
                    Me.RaisePropertyChanged("RefundYear")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Implementing INotifyPropertyChanged lets data binding watch instances. Handlers run
        ''' synchronously on whichever thread called the setter, before the setter returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own properties. RaiseEvent
        ''' does nothing when no handler is attached, so setters work without listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is allocated for each actual change; unchanged
            ' assignments never reach here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same contract namespace as EmployeeCollectionRefund659 and repeats its Index,
    ''' ErrorInfo, refund period, RefundAmount and PaydDB total members under identical names, so
    ''' values can be copied between the two by name. All other members exist only in this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EmployeeRefund659", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class EmployeeRefund659
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each instance keeps its own extension data; nothing is shared with the other class or
        ''' between instances.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Boolean fields default to False, so an absent element and an explicit false deserialize
        ''' to the same state.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdditionalJobNewSalaryField As Boolean
        
        ''' <summary>
        ''' Citizen and ForeignCitizen are independent reference fields. The class allows both to be
        ''' set, both to be Nothing, or one of each.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CitizenField As Citizen
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ControllingHolderField As Boolean
        
        ''' <summary>
        ''' The two Cordination fields are Integer while their neighbours are Decimal. A fractional
        ''' value in incoming XML fails to parse. From VB, a Decimal must be converted explicitly,
        ''' and CInt(12.5D) gives 12 because it rounds half to even.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CordinationDBFullNewSalaryField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CordinationDBLessNewSalaryField As Integer
        
        ''' <summary>
        ''' The DB, Salary and Siur groups come in Full/Less and Business/Employee/Health variants.
        ''' Each is stored on its own, and no sum or ratio between them is enforced here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBFullBusinessNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBFullEmployeeNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBFullHealthEmployeeNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBHealthEmployeeNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBLessBusinessNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBLessEmployeeNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBLessHealthEmployeeNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Defaults to Nothing, like Citizen; its type is not a value type, so its setter compares
        ''' by reference.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ForeignCitizenField As ForeignCitizen
        
        ''' <summary>
        ''' Nothing here makes Index unique across instances or ties it to Index in
        ''' EmployeeCollectionRefund659.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OriginSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaydDBBusinessNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaydDBBusinessOriginSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaydDBEmployeeHealthNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaydDBEmployeeHealthOriginSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaydDBEmployeeNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaydDBEmployeeOriginSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaydDBNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaydDBOriginSalaryField As Decimal
        
        ''' <summary>
        ''' Byte is unsigned, 0 to 255; a negative or larger number in incoming XML makes
        ''' deserialization fail.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PopulationCodeField As Byte
        
        ''' <summary>
        ''' RefundAmount and its Business, Employee and EmployeeHealth parts are four separate
        ''' fields with no computed link between them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RefundAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RefundBusinessAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RefundEmployeeAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RefundEmployeeHealthAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RefundExplanationCodeField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RefundMonthField As SByte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RefundYearField As Short
        
        ''' <summary>
        ''' The Salary group mirrors the DB group's Full/Less and Business/Employee split under
        ''' separate fields; changing one never updates the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SalaryFullBusinessNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SalaryFullEmployeeNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SalaryLessBusinessNewSalaryField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SalaryLessEmployeeNewSalaryField As Decimal
        
        ''' <summary>
        ''' SiurFullEmployeeAndBusiness and SiurLessEmployeeAndBusiness are stored values, not sums
        ''' that are worked out when read.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SiurFullBusinessField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SiurFullEmployeeField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SiurFullEmployeeAndBusinessField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SiurHealthFullEmployeeField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SiurHealthLessEmployeeField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SiurLessBusinessField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SiurLessEmployeeField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SiurLessEmployeeAndBusinessField As Decimal
        
        ''' <summary>
        ''' Same extension-data role as in EmployeeCollectionRefund659. The serializer sets it on
        ''' read and reads it on write, so it should be left alone to keep unknown members
        ''' round-tripping.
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
        Public Property AdditionalJobNewSalary() As Boolean
            Get
                Return Me.AdditionalJobNewSalaryField
            End Get
            Set
                ' Boolean.Equals compares values: changing False to True raises the event once,
                ' and assigning True again is ignored.
                If (Me.AdditionalJobNewSalaryField.Equals(value) <> true) Then
                    Me.AdditionalJobNewSalaryField = value
                    Me.RaisePropertyChanged("AdditionalJobNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Citizen() As Citizen
            Get
                Return Me.CitizenField
            End Get
            Set
                ' As with ErrorInfo, replacing the Citizen object with an equal-content copy still
                ' counts as a change and raises "Citizen".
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
        Public Property CordinationDBFullNewSalary() As Integer
            Get
                Return Me.CordinationDBFullNewSalaryField
            End Get
            Set
                ' Both Cordination setters compare Integer values, so only a different whole
                ' number triggers a write and a notification.
                If (Me.CordinationDBFullNewSalaryField.Equals(value) <> true) Then
                    Me.CordinationDBFullNewSalaryField = value
                    Me.RaisePropertyChanged("CordinationDBFullNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CordinationDBLessNewSalary() As Integer
            Get
                Return Me.CordinationDBLessNewSalaryField
            End Get
            Set
                If (Me.CordinationDBLessNewSalaryField.Equals(value) <> true) Then
                    Me.CordinationDBLessNewSalaryField = value
                    Me.RaisePropertyChanged("CordinationDBLessNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBFullBusinessNewSalary() As Decimal
            Get
                Return Me.DBFullBusinessNewSalaryField
            End Get
            Set
                ' These DB setters share the Decimal scale behaviour: 50.0 over 50.00 is treated
                ' as unchanged and keeps the earlier scale.
                If (Me.DBFullBusinessNewSalaryField.Equals(value) <> true) Then
                    Me.DBFullBusinessNewSalaryField = value
                    Me.RaisePropertyChanged("DBFullBusinessNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBFullEmployeeNewSalary() As Decimal
            Get
                Return Me.DBFullEmployeeNewSalaryField
            End Get
            Set
                If (Me.DBFullEmployeeNewSalaryField.Equals(value) <> true) Then
                    Me.DBFullEmployeeNewSalaryField = value
                    Me.RaisePropertyChanged("DBFullEmployeeNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBFullHealthEmployeeNewSalary() As Decimal
            Get
                Return Me.DBFullHealthEmployeeNewSalaryField
            End Get
            Set
                If (Me.DBFullHealthEmployeeNewSalaryField.Equals(value) <> true) Then
                    Me.DBFullHealthEmployeeNewSalaryField = value
                    Me.RaisePropertyChanged("DBFullHealthEmployeeNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBHealthEmployeeNewSalary() As Decimal
            Get
                Return Me.DBHealthEmployeeNewSalaryField
            End Get
            Set
                If (Me.DBHealthEmployeeNewSalaryField.Equals(value) <> true) Then
                    Me.DBHealthEmployeeNewSalaryField = value
                    Me.RaisePropertyChanged("DBHealthEmployeeNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBLessBusinessNewSalary() As Decimal
            Get
                Return Me.DBLessBusinessNewSalaryField
            End Get
            Set
                If (Me.DBLessBusinessNewSalaryField.Equals(value) <> true) Then
                    Me.DBLessBusinessNewSalaryField = value
                    Me.RaisePropertyChanged("DBLessBusinessNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBLessEmployeeNewSalary() As Decimal
            Get
                Return Me.DBLessEmployeeNewSalaryField
            End Get
            Set
                If (Me.DBLessEmployeeNewSalaryField.Equals(value) <> true) Then
                    Me.DBLessEmployeeNewSalaryField = value
                    Me.RaisePropertyChanged("DBLessEmployeeNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBLessHealthEmployeeNewSalary() As Decimal
            Get
                Return Me.DBLessHealthEmployeeNewSalaryField
            End Get
            Set
                If (Me.DBLessHealthEmployeeNewSalaryField.Equals(value) <> true) Then
                    Me.DBLessHealthEmployeeNewSalaryField = value
                    Me.RaisePropertyChanged("DBLessHealthEmployeeNewSalary")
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
        Public Property ForeignCitizen() As ForeignCitizen
            Get
                Return Me.ForeignCitizenField
            End Get
            Set
                ' Setting ForeignCitizen does not clear Citizen or the reverse; callers that want
                ' only one set must assign Nothing to the other themselves.
                If (Object.ReferenceEquals(Me.ForeignCitizenField, value) <> true) Then
                    Me.ForeignCitizenField = value
                    Me.RaisePropertyChanged("ForeignCitizen")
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
        Public Property NewSalary() As Decimal
            Get
                Return Me.NewSalaryField
            End Get
            Set
                ' NewSalary and OriginSalary are independent; no property here derives either one
                ' from the other or from the PaydDB values.
                If (Me.NewSalaryField.Equals(value) <> true) Then
                    Me.NewSalaryField = value
                    Me.RaisePropertyChanged("NewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OriginSalary() As Decimal
            Get
                Return Me.OriginSalaryField
            End Get
            Set
                If (Me.OriginSalaryField.Equals(value) <> true) Then
                    Me.OriginSalaryField = value
                    Me.RaisePropertyChanged("OriginSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaydDBBusinessNewSalary() As Decimal
            Get
                Return Me.PaydDBBusinessNewSalaryField
            End Get
            Set
                ' The PaydDB Business, EmployeeHealth and Employee pairs are not summed into
                ' PaydDBNewSalary or PaydDBOriginSalary; each is kept as assigned.
                If (Me.PaydDBBusinessNewSalaryField.Equals(value) <> true) Then
                    Me.PaydDBBusinessNewSalaryField = value
                    Me.RaisePropertyChanged("PaydDBBusinessNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaydDBBusinessOriginSalary() As Decimal
            Get
                Return Me.PaydDBBusinessOriginSalaryField
            End Get
            Set
                If (Me.PaydDBBusinessOriginSalaryField.Equals(value) <> true) Then
                    Me.PaydDBBusinessOriginSalaryField = value
                    Me.RaisePropertyChanged("PaydDBBusinessOriginSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaydDBEmployeeHealthNewSalary() As Decimal
            Get
                Return Me.PaydDBEmployeeHealthNewSalaryField
            End Get
            Set
                If (Me.PaydDBEmployeeHealthNewSalaryField.Equals(value) <> true) Then
                    Me.PaydDBEmployeeHealthNewSalaryField = value
                    Me.RaisePropertyChanged("PaydDBEmployeeHealthNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaydDBEmployeeHealthOriginSalary() As Decimal
            Get
                Return Me.PaydDBEmployeeHealthOriginSalaryField
            End Get
            Set
                If (Me.PaydDBEmployeeHealthOriginSalaryField.Equals(value) <> true) Then
                    Me.PaydDBEmployeeHealthOriginSalaryField = value
                    Me.RaisePropertyChanged("PaydDBEmployeeHealthOriginSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaydDBEmployeeNewSalary() As Decimal
            Get
                Return Me.PaydDBEmployeeNewSalaryField
            End Get
            Set
                If (Me.PaydDBEmployeeNewSalaryField.Equals(value) <> true) Then
                    Me.PaydDBEmployeeNewSalaryField = value
                    Me.RaisePropertyChanged("PaydDBEmployeeNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaydDBEmployeeOriginSalary() As Decimal
            Get
                Return Me.PaydDBEmployeeOriginSalaryField
            End Get
            Set
                If (Me.PaydDBEmployeeOriginSalaryField.Equals(value) <> true) Then
                    Me.PaydDBEmployeeOriginSalaryField = value
                    Me.RaisePropertyChanged("PaydDBEmployeeOriginSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaydDBNewSalary() As Decimal
            Get
                Return Me.PaydDBNewSalaryField
            End Get
            Set
                If (Me.PaydDBNewSalaryField.Equals(value) <> true) Then
                    Me.PaydDBNewSalaryField = value
                    Me.RaisePropertyChanged("PaydDBNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaydDBOriginSalary() As Decimal
            Get
                Return Me.PaydDBOriginSalaryField
            End Get
            Set
                If (Me.PaydDBOriginSalaryField.Equals(value) <> true) Then
                    Me.PaydDBOriginSalaryField = value
                    Me.RaisePropertyChanged("PaydDBOriginSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PopulationCode() As Byte
            Get
                Return Me.PopulationCodeField
            End Get
            Set
                ' CByte(300) throws OverflowException under Option Strict On, so out-of-range
                ' codes fail at conversion before reaching this setter.
                If (Me.PopulationCodeField.Equals(value) <> true) Then
                    Me.PopulationCodeField = value
                    Me.RaisePropertyChanged("PopulationCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RefundAmount() As Decimal
            Get
                Return Me.RefundAmountField
            End Get
            Set
                ' If a caller sets the three parts to 10, 20 and 5, RefundAmount stays at its
                ' previous value, 0 on a new object, until it is assigned directly.
                If (Me.RefundAmountField.Equals(value) <> true) Then
                    Me.RefundAmountField = value
                    Me.RaisePropertyChanged("RefundAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RefundBusinessAmount() As Decimal
            Get
                Return Me.RefundBusinessAmountField
            End Get
            Set
                If (Me.RefundBusinessAmountField.Equals(value) <> true) Then
                    Me.RefundBusinessAmountField = value
                    Me.RaisePropertyChanged("RefundBusinessAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RefundEmployeeAmount() As Decimal
            Get
                Return Me.RefundEmployeeAmountField
            End Get
            Set
                If (Me.RefundEmployeeAmountField.Equals(value) <> true) Then
                    Me.RefundEmployeeAmountField = value
                    Me.RaisePropertyChanged("RefundEmployeeAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RefundEmployeeHealthAmount() As Decimal
            Get
                Return Me.RefundEmployeeHealthAmountField
            End Get
            Set
                If (Me.RefundEmployeeHealthAmountField.Equals(value) <> true) Then
                    Me.RefundEmployeeHealthAmountField = value
                    Me.RaisePropertyChanged("RefundEmployeeHealthAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RefundExplanationCode() As Short
            Get
                Return Me.RefundExplanationCodeField
            End Get
            Set
                If (Me.RefundExplanationCodeField.Equals(value) <> true) Then
                    Me.RefundExplanationCodeField = value
                    Me.RaisePropertyChanged("RefundExplanationCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RefundMonth() As SByte
            Get
                Return Me.RefundMonthField
            End Get
            Set
                ' Same SByte range as in EmployeeCollectionRefund659; no check ties RefundMonth
                ' and RefundYear to a valid period.
                If (Me.RefundMonthField.Equals(value) <> true) Then
                    Me.RefundMonthField = value
                    Me.RaisePropertyChanged("RefundMonth")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RefundYear() As Short
            Get
                Return Me.RefundYearField
            End Get
            Set
                If (Me.RefundYearField.Equals(value) <> true) Then
                    Me.RefundYearField = value
                    Me.RaisePropertyChanged("RefundYear")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SalaryFullBusinessNewSalary() As Decimal
            Get
                Return Me.SalaryFullBusinessNewSalaryField
            End Get
            Set
                ' Each Salary setter raises only its own property name, so a listener watching one
                ' Salary value is not notified when its Full or Less counterpart changes.
                If (Me.SalaryFullBusinessNewSalaryField.Equals(value) <> true) Then
                    Me.SalaryFullBusinessNewSalaryField = value
                    Me.RaisePropertyChanged("SalaryFullBusinessNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SalaryFullEmployeeNewSalary() As Decimal
            Get
                Return Me.SalaryFullEmployeeNewSalaryField
            End Get
            Set
                If (Me.SalaryFullEmployeeNewSalaryField.Equals(value) <> true) Then
                    Me.SalaryFullEmployeeNewSalaryField = value
                    Me.RaisePropertyChanged("SalaryFullEmployeeNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SalaryLessBusinessNewSalary() As Decimal
            Get
                Return Me.SalaryLessBusinessNewSalaryField
            End Get
            Set
                If (Me.SalaryLessBusinessNewSalaryField.Equals(value) <> true) Then
                    Me.SalaryLessBusinessNewSalaryField = value
                    Me.RaisePropertyChanged("SalaryLessBusinessNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SalaryLessEmployeeNewSalary() As Decimal
            Get
                Return Me.SalaryLessEmployeeNewSalaryField
            End Get
            Set
                If (Me.SalaryLessEmployeeNewSalaryField.Equals(value) <> true) Then
                    Me.SalaryLessEmployeeNewSalaryField = value
                    Me.RaisePropertyChanged("SalaryLessEmployeeNewSalary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SiurFullBusiness() As Decimal
            Get
                Return Me.SiurFullBusinessField
            End Get
            Set
                If (Me.SiurFullBusinessField.Equals(value) <> true) Then
                    Me.SiurFullBusinessField = value
                    Me.RaisePropertyChanged("SiurFullBusiness")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SiurFullEmployee() As Decimal
            Get
                Return Me.SiurFullEmployeeField
            End Get
            Set
                If (Me.SiurFullEmployeeField.Equals(value) <> true) Then
                    Me.SiurFullEmployeeField = value
                    Me.RaisePropertyChanged("SiurFullEmployee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SiurFullEmployeeAndBusiness() As Decimal
            Get
                Return Me.SiurFullEmployeeAndBusinessField
            End Get
            Set
                ' Not recomputed from SiurFullEmployee and SiurFullBusiness: after those are set
                ' to 40 and 60, this keeps its previous value unless 100 is assigned explicitly.
                If (Me.SiurFullEmployeeAndBusinessField.Equals(value) <> true) Then
                    Me.SiurFullEmployeeAndBusinessField = value
                    Me.RaisePropertyChanged("SiurFullEmployeeAndBusiness")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SiurHealthFullEmployee() As Decimal
            Get
                Return Me.SiurHealthFullEmployeeField
            End Get
            Set
                If (Me.SiurHealthFullEmployeeField.Equals(value) <> true) Then
                    Me.SiurHealthFullEmployeeField = value
                    Me.RaisePropertyChanged("SiurHealthFullEmployee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SiurHealthLessEmployee() As Decimal
            Get
                Return Me.SiurHealthLessEmployeeField
            End Get
            Set
                ' SiurHealthFullEmployee and SiurHealthLessEmployee are separate Decimal fields;
                ' setting one leaves the other and every DBHealth field untouched.
                If (Me.SiurHealthLessEmployeeField.Equals(value) <> true) Then
                    Me.SiurHealthLessEmployeeField = value
                    Me.RaisePropertyChanged("SiurHealthLessEmployee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SiurLessBusiness() As Decimal
            Get
                Return Me.SiurLessBusinessField
            End Get
            Set
                If (Me.SiurLessBusinessField.Equals(value) <> true) Then
                    Me.SiurLessBusinessField = value
                    Me.RaisePropertyChanged("SiurLessBusiness")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SiurLessEmployee() As Decimal
            Get
                Return Me.SiurLessEmployeeField
            End Get
            Set
                If (Me.SiurLessEmployeeField.Equals(value) <> true) Then
                    Me.SiurLessEmployeeField = value
                    Me.RaisePropertyChanged("SiurLessEmployee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SiurLessEmployeeAndBusiness() As Decimal
            Get
                Return Me.SiurLessEmployeeAndBusinessField
            End Get
            Set
                ' Like the Full total, SiurLessEmployeeAndBusiness is never derived from
                ' SiurLessEmployee and SiurLessBusiness; the caller or the service must keep them
                ' consistent.
                If (Me.SiurLessEmployeeAndBusinessField.Equals(value) <> true) Then
                    Me.SiurLessEmployeeAndBusinessField = value
                    Me.RaisePropertyChanged("SiurLessEmployeeAndBusiness")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser, with no shared base type, so handlers must
        ''' be attached separately to each instance of each type.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Passes one specific property name per call and never signals a whole-object refresh, so
        ''' listeners learn about each changed member individually.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
