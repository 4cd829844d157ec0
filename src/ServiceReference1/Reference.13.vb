' Defines six data-contract classes that carry values to and from a service; they hold data only
' and perform no calculations. Each class stores its values in private fields behind public
' properties. When a message arrives, the serializer matches each incoming element to a property
' by its exact name. Any element that matches no property is kept in ExtensionData, so it can be
' written back out when the object is sent again. Form613 is the root of the deepest graph,
' holding a Reporter, a ReportData and an array of EmployeeHalat613, each of which holds a
' Citizen. No call order is required: callers may set the properties in any order, and each setter
' raises PropertyChanged only when the stored value actually changes.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' The Name and the two joined Namespace pieces must match the service's contract character for
    ''' character, or members are silently dropped on receipt. Joined, the pieces give
    ''' ".../ZALNOLIA.B2B.WCF.BTLWCFB2BServices". Form613 splits the same string at a different point, so
    ''' all six types here share one namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Column1Of6978", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCF"& _ 
        "B2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class Column1Of6978
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the elements of a received message that match none of this class's data members,
        ''' so a read-modify-send round trip still writes them back out. It is excluded from classic
        ''' Serializable-style serialization because the data-contract serializer reaches it through
        ''' IExtensibleDataObject rather than as a member.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets the classic Serializable path read a stream that lacks this field,
        ''' leaving it at 0 instead of failing. The data-contract path also leaves it at 0 when the
        ''' element is absent, so a value of 0 means either "sent as zero" or "not sent".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBL5Field As Integer
        
        ''' <summary>
        ''' A reference-typed member that stays Nothing when the element is missing from the
        ''' message, so readers must check for Nothing before reaching into it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NoOfPensionersInAdditionalWorkL6Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberOfPensionersL1Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaidPensionL2Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PensionAboveMaximumL4Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PensionInLessRateL7Field As Integer
        
        ''' <summary>
        ''' Hidden from property grids and designers. Unlike every other setter in this class, this
        ''' one neither compares values nor raises PropertyChanged, so assigning it is silent.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Overloads Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Name given, the wire element name is the property name itself, so renaming the
        ''' property changes the contract. With no Order given, members are written in alphabetical
        ''' order; the fields here are declared in that same order, DBL5 first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property DBL5() As Integer
            Get
                Return Me.DBL5Field
            End Get
            Set
                ' Integer.Equals compares by value. If the field is already 5, setting it to 5
                ' skips both the assignment and the event, while setting it to 6 does both.
                ' Deserialization can also fill the backing field directly, in which case no event
                ' fires at all.
                If (Me.DBL5Field.Equals(value) <> true) Then
                    Me.DBL5Field = value
                    ' The string passed here must match the property name exactly, because
                    ' bindings and listeners match change notifications by name, and a misspelling
                    ' would go unnoticed.
                    Me.RaisePropertyChanged("DBL5")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' ErrorInfo is compared by identity, not by contents. Assigning a different
                ' ErrorInfo instance with identical values still raises the event, while assigning
                ' Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Like every Integer member here, an absent element leaves this at 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property NoOfPensionersInAdditionalWorkL6() As Integer
            Get
                Return Me.NoOfPensionersInAdditionalWorkL6Field
            End Get
            Set
                If (Me.NoOfPensionersInAdditionalWorkL6Field.Equals(value) <> true) Then
                    Me.NoOfPensionersInAdditionalWorkL6Field = value
                    Me.RaisePropertyChanged("NoOfPensionersInAdditionalWorkL6")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property NumberOfPensionersL1() As Integer
            Get
                Return Me.NumberOfPensionersL1Field
            End Get
            Set
                If (Me.NumberOfPensionersL1Field.Equals(value) <> true) Then
                    Me.NumberOfPensionersL1Field = value
                    Me.RaisePropertyChanged("NumberOfPensionersL1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property PaidPensionL2() As Integer
            Get
                Return Me.PaidPensionL2Field
            End Get
            Set
                If (Me.PaidPensionL2Field.Equals(value) <> true) Then
                    Me.PaidPensionL2Field = value
                    Me.RaisePropertyChanged("PaidPensionL2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property PensionAboveMaximumL4() As Integer
            Get
                Return Me.PensionAboveMaximumL4Field
            End Get
            Set
                If (Me.PensionAboveMaximumL4Field.Equals(value) <> true) Then
                    Me.PensionAboveMaximumL4Field = value
                    Me.RaisePropertyChanged("PensionAboveMaximumL4")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property PensionInLessRateL7() As Integer
            Get
                Return Me.PensionInLessRateL7Field
            End Get
            Set
                If (Me.PensionInLessRateL7Field.Equals(value) <> true) Then
                    Me.PensionInLessRateL7Field = value
                    Me.RaisePropertyChanged("PensionInLessRateL7")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' RaiseEvent in Visual Basic does nothing when no handler is attached, so a setter never
        ''' fails for lack of listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Runs the handlers synchronously on the caller's thread, after the field has already been
        ''' updated. If a handler throws, the exception leaves the setter with the new value already
        ''' stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a subset of Column1Of6978's members under a different contract name and shares no
    ''' base class with it. The serializer therefore treats the two as unrelated types, and an
    ''' instance of one cannot stand in for the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Column2Of6978", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCF"& _ 
        "B2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class Column2Of6978
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' If a sender supplies elements this smaller type does not declare, they are stored here
        ''' instead of being lost, and are written out again on send.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBL5Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberOfPensionersL1Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaidPensionL2Field As Integer
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Overloads Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property DBL5() As Integer
            Get
                Return Me.DBL5Field
            End Get
            Set
                ' Value comparison, as in Column1Of6978: reassigning the same number raises no
                ' event.
                If (Me.DBL5Field.Equals(value) <> true) Then
                    Me.DBL5Field = value
                    Me.RaisePropertyChanged("DBL5")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' Identity comparison, so a fresh ErrorInfo object always counts as a change, even
                ' when its contents are equal.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property NumberOfPensionersL1() As Integer
            Get
                Return Me.NumberOfPensionersL1Field
            End Get
            Set
                If (Me.NumberOfPensionersL1Field.Equals(value) <> true) Then
                    Me.NumberOfPensionersL1Field = value
                    Me.RaisePropertyChanged("NumberOfPensionersL1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property PaidPensionL2() As Integer
            Get
                Return Me.PaidPensionL2Field
            End Get
            Set
                If (Me.PaidPensionL2Field.Equals(value) <> true) Then
                    Me.PaidPensionL2Field = value
                    Me.RaisePropertyChanged("PaidPensionL2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser, so a listener must subscribe to every
        ''' instance separately, including nested ones.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Its members overlap the other two column types only in DBL5 and ErrorInfo, and it adds
    ''' DiscountDBL6.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Column3Of6978", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCF"& _ 
        "B2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class Column3Of6978
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBL5Field As Integer
        
        ''' <summary>
        ''' In ordinal order "DBL5" sorts before "DiscountDBL6" because 'B' precedes 'i', so this
        ''' field is second on the wire, matching the declaration order.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DiscountDBL6Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Overloads Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property DBL5() As Integer
            Get
                Return Me.DBL5Field
            End Get
            Set
                If (Me.DBL5Field.Equals(value) <> true) Then
                    Me.DBL5Field = value
                    Me.RaisePropertyChanged("DBL5")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property DiscountDBL6() As Integer
            Get
                Return Me.DiscountDBL6Field
            End Get
            Set
                ' An unchanged value raises nothing. For example, 0 assigned over the default 0 is
                ' silent.
                If (Me.DiscountDBL6Field.Equals(value) <> true) Then
                    Me.DiscountDBL6Field = value
                    Me.RaisePropertyChanged("DiscountDBL6")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property ErrorInfo() As ErrorInfo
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
        ''' This event is implemented separately from the identical events in the sibling classes;
        ''' none of them forwards to another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same three members as EmployeeHalat613, but a different contract name. The two are
    ''' distinct on the wire and in code, and no conversion between them exists here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EmployeeRetirement6978", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCF"& _ 
        "B2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class EmployeeRetirement6978
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CitizenField As Citizen
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' An absent Index reads as 0, which cannot be told apart from a real index of 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexField As Integer
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Overloads Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property Citizen() As Citizen
            Get
                Return Me.CitizenField
            End Get
            Set
                ' Citizen is compared by identity. Changing a property inside the current Citizen
                ' raises nothing here; only assigning a different object, or Nothing, does.
                If (Object.ReferenceEquals(Me.CitizenField, value) <> true) Then
                    Me.CitizenField = value
                    Me.RaisePropertyChanged("Citizen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property ErrorInfo() As ErrorInfo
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
        Public Overloads Property Index() As Integer
            Get
                Return Me.IndexField
            End Get
            Set
                ' Value comparison: writing the same index twice raises a single event, on the
                ' first write.
                If (Me.IndexField.Equals(value) <> true) Then
                    Me.IndexField = value
                    Me.RaisePropertyChanged("Index")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The namespace here is split as "...B2BService" plus "s", which joins to the same string as
    ''' the column types. This keeps Form613 and EmployeeHalat613 in the same XML namespace as the
    ''' other four contracts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Form613", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BService"& _ 
        "s"),  _
     System.SerializableAttribute()>  _
    Public Class Form613
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The only Decimal member in the file. Its default is 0, and an absent element leaves it
        ''' there.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBEmployeeRateField As Decimal
        
        ''' <summary>
        ''' An array of EmployeeHalat613 that stays Nothing, not empty, when the element is absent,
        ''' so callers must check for Nothing before taking its Length.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeeHalats613Field() As EmployeeHalat613
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeeMinimumWageField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportDataField As ReportData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporterField As Reporter
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalDBField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalNumberOfMonthsToBePaydField As Integer
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Overloads Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property DBEmployeeRate() As Decimal
            Get
                Return Me.DBEmployeeRateField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. If 1.0 is stored,
                ' assigning 1.00 counts as no change, so the field keeps 1.0 and no event fires.
                If (Me.DBEmployeeRateField.Equals(value) <> true) Then
                    Me.DBEmployeeRateField = value
                    Me.RaisePropertyChanged("DBEmployeeRate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property EmployeeHalats613() As EmployeeHalat613()
            Get
                Return Me.EmployeeHalats613Field
            End Get
            Set
                ' Only replacing the whole array raises the event. Changing an element in place,
                ' as in EmployeeHalats613(0) = x, leaves the reference the same and raises
                ' nothing.
                If (Object.ReferenceEquals(Me.EmployeeHalats613Field, value) <> true) Then
                    Me.EmployeeHalats613Field = value
                    Me.RaisePropertyChanged("EmployeeHalats613")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property EmployeeMinimumWage() As Integer
            Get
                Return Me.EmployeeMinimumWageField
            End Get
            Set
                If (Me.EmployeeMinimumWageField.Equals(value) <> true) Then
                    Me.EmployeeMinimumWageField = value
                    Me.RaisePropertyChanged("EmployeeMinimumWage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property ErrorInfo() As ErrorInfo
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
        Public Overloads Property FormName() As String
            Get
                Return Me.FormNameField
            End Get
            Set
                ' Strings are compared by reference here, not by text. A string built at run time
                ' with the same characters as the stored one is a different instance, so it still
                ' raises FormName.
                If (Object.ReferenceEquals(Me.FormNameField, value) <> true) Then
                    Me.FormNameField = value
                    Me.RaisePropertyChanged("FormName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal ordering puts ReportData before Reporter, because 'D' sorts before 'e', matching
        ''' the declaration order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property ReportData() As ReportData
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property Reporter() As Reporter
            Get
                Return Me.ReporterField
            End Get
            Set
                ' Reporter is compared by identity, like the other nested objects.
                If (Object.ReferenceEquals(Me.ReporterField, value) <> true) Then
                    Me.ReporterField = value
                    Me.RaisePropertyChanged("Reporter")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property TotalDB() As Integer
            Get
                Return Me.TotalDBField
            End Get
            Set
                ' Value comparison: only a different total raises TotalDB.
                If (Me.TotalDBField.Equals(value) <> true) Then
                    Me.TotalDBField = value
                    Me.RaisePropertyChanged("TotalDB")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The property name, spelled exactly as it is, is also the wire element name. Changing the
        ''' spelling would make incoming values for this member go to ExtensionData, leaving this
        ''' property at 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property TotalNumberOfMonthsToBePayd() As Integer
            Get
                Return Me.TotalNumberOfMonthsToBePaydField
            End Get
            Set
                If (Me.TotalNumberOfMonthsToBePaydField.Equals(value) <> true) Then
                    Me.TotalNumberOfMonthsToBePaydField = value
                    Me.RaisePropertyChanged("TotalNumberOfMonthsToBePayd")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same synchronous raise as in the other classes: handlers run after the field is stored
        ''' and before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The element type of Form613.EmployeeHalats613. Each entry carries its own Citizen, Index and
    ''' ErrorInfo, and nothing here enforces unique or ordered Index values across the array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EmployeeHalat613", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BService"& _ 
        "s"),  _
     System.SerializableAttribute()>  _
    Public Class EmployeeHalat613
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CitizenField As Citizen
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' An absent element leaves Index at 0, so several entries can read as 0 at once.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexField As Integer
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Overloads Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property Citizen() As Citizen
            Get
                Return Me.CitizenField
            End Get
            Set
                ' Identity comparison: a new Citizen object always raises the event, even when it
                ' is equal in content to the old one.
                If (Object.ReferenceEquals(Me.CitizenField, value) <> true) Then
                    Me.CitizenField = value
                    Me.RaisePropertyChanged("Citizen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' Assigning the same ErrorInfo instance again raises nothing.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Overloads Property Index() As Integer
            Get
                Return Me.IndexField
            End Get
            Set
                ' An unchanged Index raises nothing.
                If (Me.IndexField.Equals(value) <> true) Then
                    Me.IndexField = value
                    Me.RaisePropertyChanged("Index")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' An entry's event fires only for changes to that entry. The Form613 holding the array is
        ''' not notified.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
