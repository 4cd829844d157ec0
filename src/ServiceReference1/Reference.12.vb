' Defines the data contracts for two report forms and their column sections, which are exchanged
' with a service through DataContract serialization. Form612 holds three column objects plus error
' info, form name, explanation text, report data and reporter values; Form6978 has the same shape
' and adds an array of retirement entries. Each column class carries integer line values and its
' own ErrorInfo, so errors can be attached per section as well as per form. Every class stores
' data in private fields behind public properties. Each setter raises PropertyChanged only when
' the stored value actually changes, so bound views can track edits. Members the contract does not
' know about are kept in ExtensionData for round trips.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' The contract name and namespace in DataContractAttribute are what the other side matches on,
    ''' so they must stay identical to the service's definition even if the class is renamed.
    ''' SerializableAttribute additionally opts the type into field-based runtime serialization,
    ''' which reads the private fields rather than the properties.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Form612", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class Form612
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field is excluded from field-based serialization, so unknown members captured
        ''' during a DataContract read survive only through DataContract serialization and are
        ''' dropped by the runtime formatter.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization accept a stream that lacks this field,
        ''' leaving it at its default (Nothing here) instead of failing. The same rule applies to
        ''' every field marked this way below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Column1Of612Field As Column1Of612
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Column2Of612Field As Column2Of612
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Column3Of612Field As Column3Of612
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' The string fields are compared by reference in their setters, not by content; see the
        ''' setter of FormName.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImprobabilityExplanationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportDataField As ReportData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporterField As Reporter
        
        ''' <summary>
        ''' Hidden from property grids and designers, because it holds raw unknown contract data
        ''' rather than a user-editable value.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Unlike the data properties, this setter neither compares values nor raises
                ' PropertyChanged, so replacing the extension data is invisible to listeners.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Name given, the property name itself becomes the element name on the wire, so
        ''' renaming this property changes the contract and breaks matching with the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Column1Of612() As Column1Of612
            Get
                Return Me.Column1Of612Field
            End Get
            Set
                ' Reference comparison means assigning the same object instance again raises no
                ' event, and assigning Nothing when the field is already Nothing raises none
                ' either. Edits made inside the existing column object do not go through this
                ' setter, so they are not reported here.
                If (Object.ReferenceEquals(Me.Column1Of612Field, value) <> true) Then
                    Me.Column1Of612Field = value
                    ' The literal must equal the property name exactly, because listeners match on
                    ' it. If the property is renamed, this string has to change with it.
                    Me.RaisePropertyChanged("Column1Of612")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Column2Of612() As Column2Of612
            Get
                Return Me.Column2Of612Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Column2Of612Field, value) <> true) Then
                    Me.Column2Of612Field = value
                    Me.RaisePropertyChanged("Column2Of612")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Column3Of612() As Column3Of612
            Get
                Return Me.Column3Of612Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Column3Of612Field, value) <> true) Then
                    Me.Column3Of612Field = value
                    Me.RaisePropertyChanged("Column3Of612")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' ErrorInfo is replaced as a whole object. A listener sees a change only when a
                ' different instance (or Nothing) is assigned.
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
                ' For strings this compares instances, not text. Assigning a newly built string
                ' that holds the same characters as the current one still counts as a change and
                ' raises the event, while assigning the very same instance does not.
                If (Object.ReferenceEquals(Me.FormNameField, value) <> true) Then
                    Me.FormNameField = value
                    Me.RaisePropertyChanged("FormName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImprobabilityExplanation() As String
            Get
                Return Me.ImprobabilityExplanationField
            End Get
            Set
                ' Same reference rule as FormName: an equal but separately built string still
                ' counts as a change.
                If (Object.ReferenceEquals(Me.ImprobabilityExplanationField, value) <> true) Then
                    Me.ImprobabilityExplanationField = value
                    Me.RaisePropertyChanged("ImprobabilityExplanation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportData() As ReportData
            Get
                Return Me.ReportDataField
            End Get
            Set
                ' ReportData and Reporter are replaced by reference. Changing a member of the
                ' object already assigned raises nothing on this form.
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
                If (Object.ReferenceEquals(Me.ReporterField, value) <> true) Then
                    Me.ReporterField = value
                    Me.RaisePropertyChanged("Reporter")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attached here receive the property name of each real change. This class does
        ''' not use the event internally.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for their own members with the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters are safe to call
            ' before any view subscribes. Handlers run synchronously on the setter's thread before
            ' the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Column section with seven integer line values plus its own ErrorInfo. It shares no base type
    ''' with the other column classes, so moving data between sections means copying property by
    ''' property.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Column1Of612", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class Column1Of612
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Integer fields default to 0, so after deserialization a line the sender omitted cannot
        ''' be told apart from one the sender set to zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBL6Field As Integer
        
        ''' <summary>
        ''' Separate from the form-level ErrorInfo, so an error can be reported for this section
        ''' alone.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExemptIncomeDBL3Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NoOfEmployeesInAdditionalWorkL7Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberOfEmployeesL1Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaidSalaryL2Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SalaryAboveMaximumL5Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SalaryInLessRateL8Field As Integer
        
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
        Public Property DBL6() As Integer
            Get
                Return Me.DBL6Field
            End Get
            Set
                ' Integer setters compare by value. If DBL6 is 0 and 0 is assigned, nothing
                ' happens; assigning 12 stores it and raises "DBL6"; assigning 12 again raises
                ' nothing.
                If (Me.DBL6Field.Equals(value) <> true) Then
                    Me.DBL6Field = value
                    Me.RaisePropertyChanged("DBL6")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' The one reference-typed member here follows the reference rule rather than the
                ' value rule used by the integer lines.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExemptIncomeDBL3() As Integer
            Get
                Return Me.ExemptIncomeDBL3Field
            End Get
            Set
                If (Me.ExemptIncomeDBL3Field.Equals(value) <> true) Then
                    Me.ExemptIncomeDBL3Field = value
                    Me.RaisePropertyChanged("ExemptIncomeDBL3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NoOfEmployeesInAdditionalWorkL7() As Integer
            Get
                Return Me.NoOfEmployeesInAdditionalWorkL7Field
            End Get
            Set
                ' Same value comparison: only a different number stores and notifies.
                If (Me.NoOfEmployeesInAdditionalWorkL7Field.Equals(value) <> true) Then
                    Me.NoOfEmployeesInAdditionalWorkL7Field = value
                    Me.RaisePropertyChanged("NoOfEmployeesInAdditionalWorkL7")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumberOfEmployeesL1() As Integer
            Get
                Return Me.NumberOfEmployeesL1Field
            End Get
            Set
                ' Setting 0 when the field already holds its default 0 raises no event, so an
                ' explicit zero leaves no trace for listeners.
                If (Me.NumberOfEmployeesL1Field.Equals(value) <> true) Then
                    Me.NumberOfEmployeesL1Field = value
                    Me.RaisePropertyChanged("NumberOfEmployeesL1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaidSalaryL2() As Integer
            Get
                Return Me.PaidSalaryL2Field
            End Get
            Set
                ' Example: PaidSalaryL2 goes from 0 to 5000, then 5000 is assigned again. The
                ' first assignment raises "PaidSalaryL2" and the second is ignored.
                If (Me.PaidSalaryL2Field.Equals(value) <> true) Then
                    Me.PaidSalaryL2Field = value
                    Me.RaisePropertyChanged("PaidSalaryL2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SalaryAboveMaximumL5() As Integer
            Get
                Return Me.SalaryAboveMaximumL5Field
            End Get
            Set
                If (Me.SalaryAboveMaximumL5Field.Equals(value) <> true) Then
                    Me.SalaryAboveMaximumL5Field = value
                    Me.RaisePropertyChanged("SalaryAboveMaximumL5")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SalaryInLessRateL8() As Integer
            Get
                Return Me.SalaryInLessRateL8Field
            End Get
            Set
                ' The last value line of this section follows the same value rule as the others.
                If (Me.SalaryInLessRateL8Field.Equals(value) <> true) Then
                    Me.SalaryInLessRateL8Field = value
                    Me.RaisePropertyChanged("SalaryInLessRateL8")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class declares its own event and raiser, so a handler must be attached to each
        ''' section object separately; form-level handlers do not hear section changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Column section holding five of the members found in Column1Of612: DBL6, ErrorInfo,
    ''' ExemptIncomeDBL3, NumberOfEmployeesL1 and PaidSalaryL2. The lines with suffixes L5, L7 and
    ''' L8 do not exist here, so code that fills all sections from one source must skip those lines
    ''' for this one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Column2Of612", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class Column2Of612
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Same integer default rule: a line missing from the stream reads as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBL6Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExemptIncomeDBL3Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberOfEmployeesL1Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaidSalaryL2Field As Integer
        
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
        Public Property DBL6() As Integer
            Get
                Return Me.DBL6Field
            End Get
            Set
                ' Value comparison, as in the first section: an equal number stores nothing and
                ' raises nothing.
                If (Me.DBL6Field.Equals(value) <> true) Then
                    Me.DBL6Field = value
                    Me.RaisePropertyChanged("DBL6")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' This section's own error slot, replaced by reference.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExemptIncomeDBL3() As Integer
            Get
                Return Me.ExemptIncomeDBL3Field
            End Get
            Set
                If (Me.ExemptIncomeDBL3Field.Equals(value) <> true) Then
                    Me.ExemptIncomeDBL3Field = value
                    Me.RaisePropertyChanged("ExemptIncomeDBL3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumberOfEmployeesL1() As Integer
            Get
                Return Me.NumberOfEmployeesL1Field
            End Get
            Set
                ' Notification fires only when the employee count actually changes value.
                If (Me.NumberOfEmployeesL1Field.Equals(value) <> true) Then
                    Me.NumberOfEmployeesL1Field = value
                    Me.RaisePropertyChanged("NumberOfEmployeesL1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaidSalaryL2() As Integer
            Get
                Return Me.PaidSalaryL2Field
            End Get
            Set
                ' Example: 3000 to 3000 is ignored, and 3000 to 3100 stores and raises
                ' "PaidSalaryL2".
                If (Me.PaidSalaryL2Field.Equals(value) <> true) Then
                    Me.PaidSalaryL2Field = value
                    Me.RaisePropertyChanged("PaidSalaryL2")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' A separate raiser per class. Subscribers of Form612 are not told when a value inside
        ''' this section changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Smallest section of Form612, carrying only DiscountDBL7 and its own ErrorInfo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Column3Of612", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class Column3Of612
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to 0 when absent from the stream, like the other integer lines.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DiscountDBL7Field As Integer
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DiscountDBL7() As Integer
            Get
                Return Me.DiscountDBL7Field
            End Get
            Set
                ' Value comparison: only a different discount number stores and notifies.
                If (Me.DiscountDBL7Field.Equals(value) <> true) Then
                    Me.DiscountDBL7Field = value
                    Me.RaisePropertyChanged("DiscountDBL7")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' Replaced by reference, as in the other sections.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Notifies only listeners attached to this section object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Form with the same members as Form612, but built from its own column types, plus an array of
    ''' retirement entries. The two form classes share no base type, so code handling both must
    ''' address each class separately.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Form6978", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class Form6978
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Column1Of6978Field As Column1Of6978
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Column2Of6978Field As Column2Of6978
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Column3Of6978Field As Column3Of6978
        
        ''' <summary>
        ''' Array field. It defaults to Nothing, not an empty array, when the stream omits it, so
        ''' readers must check for Nothing before looping.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeeRetirements6978Field() As EmployeeRetirement6978
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImprobabilityExplanationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportDataField As ReportData
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Column1Of6978() As Column1Of6978
            Get
                Return Me.Column1Of6978Field
            End Get
            Set
                ' Reference rule: re-assigning the current column object raises nothing, and
                ' neither do edits inside it.
                If (Object.ReferenceEquals(Me.Column1Of6978Field, value) <> true) Then
                    Me.Column1Of6978Field = value
                    Me.RaisePropertyChanged("Column1Of6978")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Column2Of6978() As Column2Of6978
            Get
                Return Me.Column2Of6978Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Column2Of6978Field, value) <> true) Then
                    Me.Column2Of6978Field = value
                    Me.RaisePropertyChanged("Column2Of6978")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Column3Of6978() As Column3Of6978
            Get
                Return Me.Column3Of6978Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Column3Of6978Field, value) <> true) Then
                    Me.Column3Of6978Field = value
                    Me.RaisePropertyChanged("Column3Of6978")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The property exposes the stored array itself, so a caller that changes elements through
        ''' the getter changes the form's data without passing through the setter.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EmployeeRetirements6978() As EmployeeRetirement6978()
            Get
                Return Me.EmployeeRetirements6978Field
            End Get
            Set
                ' Only a different array instance counts as a change. Replacing elements in the
                ' existing array, for example arr(0) = newEntry, raises no event, while assigning
                ' a new array with the same contents does.
                If (Object.ReferenceEquals(Me.EmployeeRetirements6978Field, value) <> true) Then
                    Me.EmployeeRetirements6978Field = value
                    Me.RaisePropertyChanged("EmployeeRetirements6978")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' Form-level error slot, independent of the error slots inside the three column
                ' objects.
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
                ' Same string-instance comparison as in Form612: equal text in a different
                ' instance still raises "FormName".
                If (Object.ReferenceEquals(Me.FormNameField, value) <> true) Then
                    Me.FormNameField = value
                    Me.RaisePropertyChanged("FormName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImprobabilityExplanation() As String
            Get
                Return Me.ImprobabilityExplanationField
            End Get
            Set
                ' Reference comparison on the string, so the same text built anew still notifies.
                If (Object.ReferenceEquals(Me.ImprobabilityExplanationField, value) <> true) Then
                    Me.ImprobabilityExplanationField = value
                    Me.RaisePropertyChanged("ImprobabilityExplanation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportData() As ReportData
            Get
                Return Me.ReportDataField
            End Get
            Set
                ' Replacing ReportData notifies listeners; changing fields inside the current
                ' object does not.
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
                ' Reporter follows the same reference rule as ReportData.
                If (Object.ReferenceEquals(Me.ReporterField, value) <> true) Then
                    Me.ReporterField = value
                    Me.RaisePropertyChanged("Reporter")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Carries only notifications for this form's own members.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived types can raise the same event for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs handlers synchronously, and does nothing when no handler is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
