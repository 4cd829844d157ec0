Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace ServiceReference1
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ErrorInfo", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BSer"& _ 
        "vices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ErrorInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Members the service sends that this contract does not declare are kept here and written
        ''' back unchanged when the object is sent again. NonSerialized keeps the field out of
        ''' binary serialization under the Serializable attribute, while DataContractSerializer
        ''' fills it through IExtensibleDataObject. The contract Name and Namespace above must match
        ''' the service's exactly. With no Order set, members are written in alphabetical order of
        ''' their names.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field, leaving
        ''' its default instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CautionDescriptionField As String
        
        ''' <summary>
        ''' When a binary stream lacks this field, it is left False. A message that omits the
        ''' element also leaves it False. So a missing value cannot be told apart from an explicit
        ''' False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CautionExistField As Boolean
        
        ''' <summary>
        ''' Description, Source, SuggestedSolution and SystemErrors are separate strings. None has a
        ''' length or format rule in this class, so each may hold Nothing, an empty string or any
        ''' text.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        ''' <summary>
        ''' Until a value arrives, this holds Date.MinValue with Kind Unspecified. A check for an
        ''' unset time therefore compares against Date.MinValue rather than against Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorDateTimeField As Date
        
        ''' <summary>
        ''' Exists and CautionExist are independent flags. Setting one never changes the other, and
        ''' nothing here ties either flag to whether Description or CautionDescription holds text.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExistsField As Boolean
        
        ''' <summary>
        ''' Id is a String, so any letters or leading zeros are kept exactly as received, and no
        ''' numeric range applies.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        ''' <summary>
        ''' A Long holds values up to 9,223,372,036,854,775,807. A larger number in the message
        ''' makes deserialization throw instead of wrapping around.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SourceField As String
        
        ''' <summary>
        ''' SuggestedSolution is stored and sent as given. Nothing in this class fills it from
        ''' Description or any other member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuggestedSolutionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SystemErrorsField As String
        
        ''' <summary>
        ''' Browsable(false) hides this from property grids and designers. Unlike the data members,
        ''' its setter raises no event.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns the stored object itself. When writing, DataContractSerializer reads
                ' this getter and replays the unknown members it holds. Nothing means there is
                ' nothing extra to write.
                Return Me.extensionDataField
            End Get
            Set
                ' DataContractSerializer sets this while reading a message. Assigning Nothing here
                ' by hand discards the unknown members, so the next send leaves them out.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The DataMember has no IsRequired, so an element missing from the message leaves the
        ''' default: Nothing for strings and objects, False, 0 or Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CautionDescription() As String
            Get
                ' Returns the field as stored. Strings are immutable, so a caller cannot change
                ' this text through the returned reference.
                Return Me.CautionDescriptionField
            End Get
            Set
                ' ReferenceEquals compares string instances, not text. A new string with the same
                ' characters counts as a change, is stored and raises the event, while assigning
                ' Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.CautionDescriptionField, value) <> true) Then
                    Me.CautionDescriptionField = value
                    ' The event fires after the field is set, so a handler reading the property
                    ' sees the new value. The string must match the property name exactly, because
                    ' listeners match on it; renaming the property without this string leaves them
                    ' unaware of changes.
                    Me.RaisePropertyChanged("CautionDescription")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in these classes follows one pattern: compare, store, then raise with the
        ''' literal property name. A property added here needs all three steps, or listeners never
        ''' hear of its changes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CautionExist() As Boolean
            Get
                Return Me.CautionExistField
            End Get
            Set
                ' Value types compare by value, so assigning the value already held raises
                ' nothing; setting True over True is a no-op.
                If (Me.CautionExistField.Equals(value) <> true) Then
                    ' The field is assigned before the event is raised. If a handler throws, the
                    ' exception leaves the setter after the new value is already stored, so the
                    ' object keeps it.
                    Me.CautionExistField = value
                    Me.RaisePropertyChanged("CautionExist")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                ' An empty string and Nothing are different references. Switching from one to the
                ' other stores the new value and raises Description, even though both read as no
                ' text.
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ErrorDateTime does no time-zone handling of its own. Whatever Kind the caller supplies
        ''' is what the serializer later writes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorDateTime() As Date
            Get
                Return Me.ErrorDateTimeField
            End Get
            Set
                ' DateTime.Equals compares ticks only and ignores Kind. A value with the same
                ' ticks but another Kind is therefore not stored: the old Kind stays and no event
                ' is raised.
                If (Me.ErrorDateTimeField.Equals(value) <> true) Then
                    Me.ErrorDateTimeField = value
                    Me.RaisePropertyChanged("ErrorDateTime")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Like every member in these classes, Exists sets neither IsRequired nor EmitDefaultValue.
        ''' False is therefore still written into the message rather than left out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Exists() As Boolean
            Get
                Return Me.ExistsField
            End Get
            Set
                If (Me.ExistsField.Equals(value) <> true) Then
                    Me.ExistsField = value
                    Me.RaisePropertyChanged("Exists")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As String
            Get
                Return Me.IdField
            End Get
            Set
                ' Because references are compared, copying Id from one ErrorInfo to another stores
                ' the same string instance in both. Strings are immutable, so neither copy can
                ' change through the other.
                If (Object.ReferenceEquals(Me.IdField, value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Number() As Long
            Get
                ' Returns a Long. Assigning it to an Integer elsewhere needs an explicit narrowing
                ' conversion under Option Strict.
                Return Me.NumberField
            End Get
            Set
                ' Number is Long here but Integer on ReportData. Under Option Strict, moving it
                ' across needs CInt, which throws OverflowException above 2,147,483,647.
                If (Me.NumberField.Equals(value) <> true) Then
                    Me.NumberField = value
                    Me.RaisePropertyChanged("Number")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Source() As String
            Get
                Return Me.SourceField
            End Get
            Set
                ' Source follows the same reference check as the other strings, so reassigning the
                ' exact instance already held raises nothing.
                If (Object.ReferenceEquals(Me.SourceField, value) <> true) Then
                    Me.SourceField = value
                    Me.RaisePropertyChanged("Source")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SuggestedSolution() As String
            Get
                Return Me.SuggestedSolutionField
            End Get
            Set
                ' Setting SuggestedSolution raises only its own name, even if a handler shows it
                ' next to Description.
                If (Object.ReferenceEquals(Me.SuggestedSolutionField, value) <> true) Then
                    Me.SuggestedSolutionField = value
                    Me.RaisePropertyChanged("SuggestedSolution")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' SystemErrors is one String, so several errors arrive as a single text in whatever layout
        ''' the service used. Nothing here splits or counts them.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SystemErrors() As String
            Get
                Return Me.SystemErrorsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SystemErrorsField, value) <> true) Then
                    Me.SystemErrorsField = value
                    Me.RaisePropertyChanged("SystemErrors")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on whichever thread runs the setter, before the setter
        ''' returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected lets a derived class raise the event for its own members through the same
        ''' null-safe path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event's hidden backing field is copied to a local first, so a handler removed on
            ' another thread between the check and the call cannot make the call run on Nothing.
            ' With no subscribers this method does nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Form6062", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BSer"& _ 
        "vices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Form6062
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every nested object and the array may be Nothing after deserialization, so each level
        ''' needs a check before use. ErrorInfo also appears on ReportData and Reporter, and each is
        ''' a separate reference.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' This is Nothing when the element is absent, and an empty array when the element is
        ''' present with no items. Code that loops over Employees6062 has to handle both cases.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Employees6062Field() As Employee6062
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' FormName is plain text held on the object. Nothing in this class checks it against the
        ''' contract name Form6062.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormNameField As String
        
        ''' <summary>
        ''' The ReportData held here carries its own ErrorInfo. Error details can therefore sit at
        ''' Form6062.ErrorInfo, at ReportData.ErrorInfo or at Reporter.ErrorInfo, and a full check
        ''' reads all three.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportDataField As ReportData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporterField As Reporter
        
        ''' <summary>
        ''' The two RowOf6062 members share a type but are filled from separate elements. Each gets
        ''' its own object when read, and either may be Nothing independently of the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RowMaternityBranchField As RowOf6062
        
        ''' <summary>
        ''' If one RowOf6062 instance is assigned to both properties, the serializer's default
        ''' settings write it twice. The receiving side then reads two separate copies, so the
        ''' sharing does not survive a round trip.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RowWorkInjuryBranchField As RowOf6062
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Unknown members found directly inside a Form6062 element land here. Unknown
                ' members inside nested objects go to the ExtensionData of those objects instead.
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Employees6062() As Employee6062()
            Get
                ' Returns the held array itself, not a copy. A caller that writes into it changes
                ' this object's contents without raising PropertyChanged.
                Return Me.Employees6062Field
            End Get
            Set
                ' Only assigning a different array raises the event. Replacing or editing elements
                ' inside the array already held raises nothing, so a view bound to this property
                ' does not see such changes.
                If (Object.ReferenceEquals(Me.Employees6062Field, value) <> true) Then
                    ' The caller's array reference is stored as is, so later writes through the
                    ' caller's variable show up here too.
                    Me.Employees6062Field = value
                    Me.RaisePropertyChanged("Employees6062")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                ' The result may be Nothing even when ReportData or Reporter carry an ErrorInfo,
                ' because each of the three is a separate member.
                Return Me.ErrorInfoField
            End Get
            Set
                ' Changes made inside the ErrorInfo object raise events on that object only and do
                ' not reach this one; only replacing the reference raises ErrorInfo here.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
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
        Public Property ReportData() As ReportData
            Get
                Return Me.ReportDataField
            End Get
            Set
                ' Replacing ReportData raises only ReportData. Listeners bound to a member such as
                ' ReportData.Month must attach to the new object themselves to hear its later
                ' changes.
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
                ' Assigning Nothing removes the Reporter, and the next serialization writes the
                ' element as nil instead of dropping it, because EmitDefaultValue is left at its
                ' default.
                If (Object.ReferenceEquals(Me.ReporterField, value) <> true) Then
                    Me.ReporterField = value
                    Me.RaisePropertyChanged("Reporter")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RowMaternityBranch() As RowOf6062
            Get
                Return Me.RowMaternityBranchField
            End Get
            Set
                ' RowMaternityBranch and RowWorkInjuryBranch raise under different names, so a
                ' listener can tell which row was replaced.
                If (Object.ReferenceEquals(Me.RowMaternityBranchField, value) <> true) Then
                    Me.RowMaternityBranchField = value
                    Me.RaisePropertyChanged("RowMaternityBranch")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RowWorkInjuryBranch() As RowOf6062
            Get
                Return Me.RowWorkInjuryBranchField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RowWorkInjuryBranchField, value) <> true) Then
                    Me.RowWorkInjuryBranchField = value
                    Me.RaisePropertyChanged("RowWorkInjuryBranch")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent. AddHandler and
        ''' RemoveHandler update that field, and RaisePropertyChanged reads it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is a separate copy of the same null-safe raise used in ErrorInfo. A handler on a
        ''' Form6062 hears only Form6062's own members, never those of the nested objects.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Not binds more loosely than Is, so this reads as Not (propertyChanged Is Nothing).
            ' It is True when at least one handler is attached.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invoking the multicast delegate runs the attached handlers in turn. If one
                ' throws, the exception propagates out of the setter.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportData", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BSer"& _ 
        "vices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ReportData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is filled only with members that are unknown at the ReportData level. The Business
        ''' and ErrorInfo objects below keep their own extension data.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A ReportData without a Business is valid here; nothing in this class requires it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BusinessField As Business
        
        ''' <summary>
        ''' Short is the narrowest numeric member here. A value outside -32768 to 32767 in an
        ''' incoming message makes deserialization throw rather than truncate.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodeField As Short
        
        ''' <summary>
        ''' This is separate from Form6062.ErrorInfo. Setting one never fills or clears the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MonthField As Integer
        
        ''' <summary>
        ''' This Number is an Integer, while ErrorInfo.Number is a Long. They are separate fields
        ''' that share a name but not a type.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberField As Integer
        
        ''' <summary>
        ''' Reference is held as text with no format rule, so an empty string is stored and sent
        ''' just like any other value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportDateTimeField As Date
        
        ''' <summary>
        ''' Year is stored alone, with no check against Month, so a pair such as Month 13 with Year
        ''' 0 passes through unchanged.
        ''' </summary>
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Business() As Business
            Get
                Return Me.BusinessField
            End Get
            Set
                ' Assigning Nothing over an existing Business raises Business once; assigning
                ' Nothing again raises nothing, because both references are then Nothing.
                If (Object.ReferenceEquals(Me.BusinessField, value) <> true) Then
                    Me.BusinessField = value
                    Me.RaisePropertyChanged("Business")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Code() As Short
            Get
                Return Me.CodeField
            End Get
            Set
                ' Code is a Short, -32768 to 32767. Under Option Strict, an Integer must go
                ' through CShort, which throws OverflowException outside that range, so 40000
                ' cannot be stored.
                If (Me.CodeField.Equals(value) <> true) Then
                    Me.CodeField = value
                    Me.RaisePropertyChanged("Code")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                ' The result may be Nothing when the service sent no error block for this part of
                ' the report.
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
        Public Property Month() As Integer
            Get
                Return Me.MonthField
            End Get
            Set
                ' Month and Year take any Integer with no range check here, so 0 or 13 is stored
                ' and sent as given.
                If (Me.MonthField.Equals(value) <> true) Then
                    Me.MonthField = value
                    Me.RaisePropertyChanged("Month")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Number() As Integer
            Get
                ' Returns the Integer as stored. A value received here is never widened to match
                ' ErrorInfo.Number automatically.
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
        Public Property Reference() As String
            Get
                Return Me.ReferenceField
            End Get
            Set
                ' Reference follows the reference check, so a newly built string with the same
                ' text still raises Reference.
                If (Object.ReferenceEquals(Me.ReferenceField, value) <> true) Then
                    Me.ReferenceField = value
                    Me.RaisePropertyChanged("Reference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportDateTime() As Date
            Get
                Return Me.ReportDateTimeField
            End Get
            Set
                ' An absent ReportDateTime reads as Date.MinValue, not Nothing, because Date is a
                ' value type.
                If (Me.ReportDateTimeField.Equals(value) <> true) Then
                    ' Kind is ignored by the equality check. A ReportDateTime assigned again with
                    ' the same ticks keeps the Kind already stored.
                    Me.ReportDateTimeField = value
                    Me.RaisePropertyChanged("ReportDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Year() As Integer
            Get
                Return Me.YearField
            End Get
            Set
                ' Month and Year are stored and raised separately. Setting Month and then Year
                ' gives two events, and a handler run after the first sees the new Month with the
                ' old Year.
                If (Me.YearField.Equals(value) <> true) Then
                    Me.YearField = value
                    Me.RaisePropertyChanged("Year")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class holds its own copy of this method, so a handler attached to a ReportData
        ''' hears only ReportData members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Reporter", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BSer"& _ 
        "vices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Reporter
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The four Phone properties are independent references. Assigning one Phone instance to
        ''' two of them shares it, so a change through one shows through the other.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The receipt flags AddCopyFormToTheReceipt, AddVoucherToTheReceipt,
        ''' GenerateReceiptToReportReference and SendMeReceiptsToMyMmail all start False. They are
        ''' sent even when False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddCopyFormToTheReceiptField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddVoucherToTheReceiptField As Boolean
        
        ''' <summary>
        ''' Member order on the wire follows ordinal name comparison. Uppercase C (0x43) and V
        ''' (0x56) sort before lowercase i (0x69), so AddCopyFormToTheReceipt, then
        ''' AddVoucherToTheReceipt, then AdditionalPhone.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdditionalPhoneField As Phone
        
        ''' <summary>
        ''' The CheckSum text is held independently of every other member. Changing CompanyName or
        ''' Email does not update it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckSumField As String
        
        ''' <summary>
        ''' Citizen may be Nothing after deserialization, so code reading its members needs a check
        ''' first.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CitizenField As Citizen
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ClarificationPhoneField As Phone
        
        ''' <summary>
        ''' CompanyName is plain text. An empty string and Nothing are stored as different values
        ''' and raise events as such.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompanyNameField As String
        
        ''' <summary>
        ''' Email has no format check here, so text without an @ is stored and sent as given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailField As String
        
        ''' <summary>
        ''' This is separate from Form6062.ErrorInfo and ReportData.ErrorInfo. Clearing one leaves
        ''' the others as they were.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FaxPhoneField As Phone
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GenerateReceiptToReportReferenceField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SendMeReceiptsToMyMmailField As Boolean
        
        ''' <summary>
        ''' SmsPhone, FaxPhone, ClarificationPhone and AdditionalPhone are each compared by
        ''' reference. Assigning an equal but separate Phone raises the event.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SmsPhoneField As Phone
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' As in the other classes, this setter raises no event. A binding never learns
                ' that ExtensionData was replaced.
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AddCopyFormToTheReceipt() As Boolean
            Get
                Return Me.AddCopyFormToTheReceiptField
            End Get
            Set
                If (Me.AddCopyFormToTheReceiptField.Equals(value) <> true) Then
                    Me.AddCopyFormToTheReceiptField = value
                    ' Only a change from True to False or back raises AddCopyFormToTheReceipt.
                    ' Assigning the value already held leaves the field and listeners untouched.
                    Me.RaisePropertyChanged("AddCopyFormToTheReceipt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AddVoucherToTheReceipt() As Boolean
            Get
                Return Me.AddVoucherToTheReceiptField
            End Get
            Set
                If (Me.AddVoucherToTheReceiptField.Equals(value) <> true) Then
                    Me.AddVoucherToTheReceiptField = value
                    Me.RaisePropertyChanged("AddVoucherToTheReceipt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AdditionalPhone() As Phone
            Get
                Return Me.AdditionalPhoneField
            End Get
            Set
                ' Storing a Phone already held by another property makes both properties point to
                ' it. Changes made inside that Phone raise no event on this Reporter.
                If (Object.ReferenceEquals(Me.AdditionalPhoneField, value) <> true) Then
                    Me.AdditionalPhoneField = value
                    Me.RaisePropertyChanged("AdditionalPhone")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' CheckSum is stored and sent as given; nothing in this class computes or checks it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CheckSum() As String
            Get
                ' Returns the CheckSum string exactly as received or assigned. No trimming or case
                ' change is applied.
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
        Public Property Citizen() As Citizen
            Get
                Return Me.CitizenField
            End Get
            Set
                ' Replacing Citizen raises Citizen once. Edits made inside the Citizen object
                ' afterwards are not reported here.
                If (Object.ReferenceEquals(Me.CitizenField, value) <> true) Then
                    Me.CitizenField = value
                    Me.RaisePropertyChanged("Citizen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ClarificationPhone() As Phone
            Get
                Return Me.ClarificationPhoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ClarificationPhoneField, value) <> true) Then
                    Me.ClarificationPhoneField = value
                    Me.RaisePropertyChanged("ClarificationPhone")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CompanyName() As String
            Get
                Return Me.CompanyNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CompanyNameField, value) <> true) Then
                    Me.CompanyNameField = value
                    Me.RaisePropertyChanged("CompanyName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Email() As String
            Get
                Return Me.EmailField
            End Get
            Set
                ' A newly built string equal in text to the current Email still counts as a
                ' change, because only references are compared.
                If (Object.ReferenceEquals(Me.EmailField, value) <> true) Then
                    Me.EmailField = value
                    Me.RaisePropertyChanged("Email")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' Assigning the same ErrorInfo instance already held raises nothing, even if its
                ' contents changed in the meantime.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FaxPhone() As Phone
            Get
                Return Me.FaxPhoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FaxPhoneField, value) <> true) Then
                    Me.FaxPhoneField = value
                    Me.RaisePropertyChanged("FaxPhone")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GenerateReceiptToReportReference() As Boolean
            Get
                Return Me.GenerateReceiptToReportReferenceField
            End Get
            Set
                ' GenerateReceiptToReportReference is independent of Reference on ReportData.
                ' Setting the flag does not read or change that string.
                If (Me.GenerateReceiptToReportReferenceField.Equals(value) <> true) Then
                    Me.GenerateReceiptToReportReferenceField = value
                    Me.RaisePropertyChanged("GenerateReceiptToReportReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The member name, spelling included, is the element name on the wire. Changing it would
        ''' stop the value matching the service's element, and it would fall back to the default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SendMeReceiptsToMyMmail() As Boolean
            Get
                Return Me.SendMeReceiptsToMyMmailField
            End Get
            Set
                ' The event name passed below uses the same spelling as the property, so listeners
                ' match on SendMeReceiptsToMyMmail as written.
                If (Me.SendMeReceiptsToMyMmailField.Equals(value) <> true) Then
                    Me.SendMeReceiptsToMyMmailField = value
                    Me.RaisePropertyChanged("SendMeReceiptsToMyMmail")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SmsPhone() As Phone
            Get
                Return Me.SmsPhoneField
            End Get
            Set
                ' After a change, the field is assigned before the event, so a handler reading
                ' SmsPhone sees the new Phone or Nothing.
                If (Object.ReferenceEquals(Me.SmsPhoneField, value) <> true) Then
                    Me.SmsPhoneField = value
                    Me.RaisePropertyChanged("SmsPhone")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here are held by this Reporter only. Nested Phone, Citizen and
        ''' ErrorInfo objects raise their own events separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The backing field is copied first, so removing the last handler on another thread
            ' cannot make the call below run on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender passed is this Reporter, which lets one handler attached to several
                ' Reporter objects tell them apart.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
