' Defines the data contracts for a "102" form exchanged with a service: a Form102 record and three
' column-summary types whose values are mostly Long. Form102 holds one object of each column type,
' an array of EmployeeSalary102 rows, and checksum, name, explanation, error, report and reporter
' members. Every type keeps its values in private backing fields and exposes them as DataMember
' properties, which the DataContractSerializer reads and writes. Members the contract does not
' declare are kept in ExtensionData so they survive a receive-and-resend round trip. Setters raise
' PropertyChanged only when the stored value actually changes, and no call order is required:
' members can be filled in any sequence.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' The contract Name and Namespace, not the VB class name, identify this type on the wire, so
    ''' they must match what the service expects or its members will not be read. Serializable also
    ''' lets the runtime formatters persist the fields directly, and DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Form102", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class Form102
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this out of runtime-formatter output only. The
        ''' DataContractSerializer fills it with unrecognised incoming elements and writes them back
        ''' out, so extra members from a newer contract are not lost when an object is received and
        ''' resent.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a runtime-formatter stream that lacks this field still deserialize,
        ''' leaving the field at Nothing. The same attribute on each field below gives them all the
        ''' same tolerance.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckSumField As String
        
        ''' <summary>
        ''' Holds a reference to the column object, not a copy. If two forms are given the same
        ''' instance, a change made through one form is visible through the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Column1Of102Field As Column1Of102
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Column2Of102Field As Column2Of102
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Column3Of102Field As Column3Of102
        
        ''' <summary>
        ''' Stays Nothing until assigned, so code that reads it must handle both Nothing and an
        ''' empty array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeesSalary102Field() As EmployeeSalary102
        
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
        
        ''' <summary>
        ''' Browsable(False) hides this from designer property grids. Unlike the data properties,
        ''' its setter stores the value without raising PropertyChanged.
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
        ''' With no Name or Order given, the element name is the property name and members are
        ''' written in alphabetical order, which matches the field order here. Renaming a property
        ''' changes its wire name and breaks matching with the other side.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CheckSum() As String
            Get
                Return Me.CheckSumField
            End Get
            Set
                ' The comparison is by reference, not by content. Assigning "A" over a different
                ' String instance that also holds "A" still stores the value and raises the event.
                ' Assigning Nothing when the field is already Nothing does neither.
                If (Object.ReferenceEquals(Me.CheckSumField, value) <> true) Then
                    Me.CheckSumField = value
                    ' The string passed must match the property name exactly, because bindings
                    ' compare this name to decide which value to refresh.
                    Me.RaisePropertyChanged("CheckSum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Column1Of102() As Column1Of102
            Get
                Return Me.Column1Of102Field
            End Get
            Set
                ' Only replacing the whole column object raises this notification. Changing a
                ' total inside the existing Column1Of102 raises that object's own PropertyChanged
                ' instead, which listeners on the form do not receive.
                If (Object.ReferenceEquals(Me.Column1Of102Field, value) <> true) Then
                    Me.Column1Of102Field = value
                    Me.RaisePropertyChanged("Column1Of102")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Column2Of102() As Column2Of102
            Get
                Return Me.Column2Of102Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Column2Of102Field, value) <> true) Then
                    Me.Column2Of102Field = value
                    Me.RaisePropertyChanged("Column2Of102")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Column3Of102() As Column3Of102
            Get
                Return Me.Column3Of102Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Column3Of102Field, value) <> true) Then
                    Me.Column3Of102Field = value
                    Me.RaisePropertyChanged("Column3Of102")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Only assigning a different array raises the event. Replacing an element in place, such
        ''' as setting EmployeesSalary102(0), leaves the reference unchanged and notifies nobody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EmployeesSalary102() As EmployeeSalary102()
            Get
                Return Me.EmployeesSalary102Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmployeesSalary102Field, value) <> true) Then
                    Me.EmployeesSalary102Field = value
                    Me.RaisePropertyChanged("EmployeesSalary102")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The form carries its own ErrorInfo, and each column type carries one too, so error
        ''' details may arrive at either level. Callers that check only this member can miss errors
        ''' reported inside a column.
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
        Public Property FormName() As String
            Get
                Return Me.FormNameField
            End Get
            Set
                ' The setter compares by reference, as for CheckSum, so an equal string held in a
                ' new instance still counts as a change and raises the event.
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
                If (Object.ReferenceEquals(Me.ImprobabilityExplanationField, value) <> true) Then
                    Me.ImprobabilityExplanationField = value
                    Me.RaisePropertyChanged("ImprobabilityExplanation")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The form keeps only the reference, so later changes made through the same ReportData
        ''' object are visible here without reassignment and without any notification from this
        ''' form.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        ''' Each setter raises this event synchronously on the thread that called it. Handlers
        ''' attached by UI bindings must therefore be prepared to run on that thread.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter routes through here. In VB, RaiseEvent does nothing when no handler is
        ''' attached, so no null check is needed. The method is Protected so derived classes can
        ''' raise notifications for properties of their own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A column summary made of count and amount totals plus its own ErrorInfo. It differs from the
    ''' other two column types in two ways: NumberOfEmployeesL1 is an Integer rather than a Long,
    ''' and it adds NumberOfLessEmployeesL8.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Column1Of102", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class Column1Of102
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Numeric fields start at 0. Because EmitDefaultValue is left at its default, an unset
        ''' total is still written as 0, so the receiver cannot tell an unset value from a real
        ''' zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBFullBusinessL6Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBFullEmployeeL4Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBLessBusinessL5Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBLessEmployeeL3Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBTotalL7Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Declared Integer here, while the matching field in the other two column types is Long.
        ''' Under Option Strict, copying a Long value into it needs an explicit CInt, which throws
        ''' OverflowException above 2147483647.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberOfEmployeesL1Field As Integer
        
        ''' <summary>
        ''' This field is unique to Column1Of102 among the three column types, so member-by-member
        ''' copies from Column2Of102 or Column3Of102 have nothing to supply for it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberOfLessEmployeesL8Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaidSalaryL2Field As Long
        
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
        Public Property DBFullBusinessL6() As Long
            Get
                Return Me.DBFullBusinessL6Field
            End Get
            Set
                ' Value comparison via Equals: setting 5 when the field holds 5 does nothing,
                ' while setting 6 stores it and raises "DBFullBusinessL6". This avoids redundant
                ' notifications when a binding writes back the value it just read.
                If (Me.DBFullBusinessL6Field.Equals(value) <> true) Then
                    Me.DBFullBusinessL6Field = value
                    Me.RaisePropertyChanged("DBFullBusinessL6")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBFullEmployeeL4() As Long
            Get
                Return Me.DBFullEmployeeL4Field
            End Get
            Set
                If (Me.DBFullEmployeeL4Field.Equals(value) <> true) Then
                    Me.DBFullEmployeeL4Field = value
                    Me.RaisePropertyChanged("DBFullEmployeeL4")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBLessBusinessL5() As Long
            Get
                Return Me.DBLessBusinessL5Field
            End Get
            Set
                If (Me.DBLessBusinessL5Field.Equals(value) <> true) Then
                    Me.DBLessBusinessL5Field = value
                    Me.RaisePropertyChanged("DBLessBusinessL5")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBLessEmployeeL3() As Long
            Get
                Return Me.DBLessEmployeeL3Field
            End Get
            Set
                If (Me.DBLessEmployeeL3Field.Equals(value) <> true) Then
                    Me.DBLessEmployeeL3Field = value
                    Me.RaisePropertyChanged("DBLessEmployeeL3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBTotalL7() As Long
            Get
                Return Me.DBTotalL7Field
            End Get
            Set
                If (Me.DBTotalL7Field.Equals(value) <> true) Then
                    Me.DBTotalL7Field = value
                    Me.RaisePropertyChanged("DBTotalL7")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ErrorInfo is compared by reference, like the Form102 reference members, so assigning a
        ''' new object with identical content still raises the event.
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
        ''' Callers assigning from Long sources must convert explicitly, because the option settings
        ''' at the top reject implicit narrowing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumberOfEmployeesL1() As Integer
            Get
                Return Me.NumberOfEmployeesL1Field
            End Get
            Set
                If (Me.NumberOfEmployeesL1Field.Equals(value) <> true) Then
                    Me.NumberOfEmployeesL1Field = value
                    Me.RaisePropertyChanged("NumberOfEmployeesL1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumberOfLessEmployeesL8() As Long
            Get
                Return Me.NumberOfLessEmployeesL8Field
            End Get
            Set
                ' Long comparison by value. Assigning 0 to a freshly created object raises no
                ' event, because the field already holds 0.
                If (Me.NumberOfLessEmployeesL8Field.Equals(value) <> true) Then
                    Me.NumberOfLessEmployeesL8Field = value
                    Me.RaisePropertyChanged("NumberOfLessEmployeesL8")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaidSalaryL2() As Long
            Get
                Return Me.PaidSalaryL2Field
            End Get
            Set
                If (Me.PaidSalaryL2Field.Equals(value) <> true) Then
                    Me.PaidSalaryL2Field = value
                    Me.RaisePropertyChanged("PaidSalaryL2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each column object raises its own notifications. A listener on Form102 hears only that a
        ''' column reference was replaced, not that a total inside a column changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This copy behaves exactly like the one in Form102: it is a no-op without handlers and is
        ''' Protected for subclasses.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same members as Column1Of102 except NumberOfLessEmployeesL8, with NumberOfEmployeesL1 held
    ''' as a Long. Its distinct contract name means a Column1Of102 or Column3Of102 instance cannot
    ''' be placed in this slot, and values must be copied member by member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Column2Of102", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class Column2Of102
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like the other types, this keeps unknown members across a round trip only for the
        ''' DataContractSerializer, not for the runtime formatters.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBFullBusinessL6Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBFullEmployeeL4Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBLessBusinessL5Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBLessEmployeeL3Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBTotalL7Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Long here, unlike the Integer in Column1Of102, so a value copied from this member into
        ''' Column1Of102 needs a checked narrowing conversion.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberOfEmployeesL1Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaidSalaryL2Field As Long
        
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
        Public Property DBFullBusinessL6() As Long
            Get
                Return Me.DBFullBusinessL6Field
            End Get
            Set
                ' Equals on Long: 100 to 100 raises nothing, while 100 to 101 stores the value and
                ' notifies with the exact property name.
                If (Me.DBFullBusinessL6Field.Equals(value) <> true) Then
                    Me.DBFullBusinessL6Field = value
                    Me.RaisePropertyChanged("DBFullBusinessL6")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBFullEmployeeL4() As Long
            Get
                Return Me.DBFullEmployeeL4Field
            End Get
            Set
                If (Me.DBFullEmployeeL4Field.Equals(value) <> true) Then
                    Me.DBFullEmployeeL4Field = value
                    Me.RaisePropertyChanged("DBFullEmployeeL4")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBLessBusinessL5() As Long
            Get
                Return Me.DBLessBusinessL5Field
            End Get
            Set
                If (Me.DBLessBusinessL5Field.Equals(value) <> true) Then
                    Me.DBLessBusinessL5Field = value
                    Me.RaisePropertyChanged("DBLessBusinessL5")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBLessEmployeeL3() As Long
            Get
                Return Me.DBLessEmployeeL3Field
            End Get
            Set
                If (Me.DBLessEmployeeL3Field.Equals(value) <> true) Then
                    Me.DBLessEmployeeL3Field = value
                    Me.RaisePropertyChanged("DBLessEmployeeL3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBTotalL7() As Long
            Get
                Return Me.DBTotalL7Field
            End Get
            Set
                If (Me.DBTotalL7Field.Equals(value) <> true) Then
                    Me.DBTotalL7Field = value
                    Me.RaisePropertyChanged("DBTotalL7")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' Reference comparison: the same ErrorInfo instance reassigned is ignored, and a
                ' distinct one is stored and announced even if its content matches.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The Long type matches Column3Of102, so values copy between those two types without any
        ''' conversion.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumberOfEmployeesL1() As Long
            Get
                Return Me.NumberOfEmployeesL1Field
            End Get
            Set
                If (Me.NumberOfEmployeesL1Field.Equals(value) <> true) Then
                    Me.NumberOfEmployeesL1Field = value
                    Me.RaisePropertyChanged("NumberOfEmployeesL1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaidSalaryL2() As Long
            Get
                Return Me.PaidSalaryL2Field
            End Get
            Set
                If (Me.PaidSalaryL2Field.Equals(value) <> true) Then
                    Me.PaidSalaryL2Field = value
                    Me.RaisePropertyChanged("PaidSalaryL2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The event is declared per class rather than inherited, so each column object has to be
        ''' subscribed to separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Members and types are identical to Column2Of102, but the separate contract name makes it a
    ''' different type on the wire and in VB. Code shared between the two must be duplicated or
    ''' written against the individual members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Column3Of102", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class Column3Of102
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unknown incoming members for this column are kept here, separately from the form's own
        ''' ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBFullBusinessL6Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBFullEmployeeL4Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBLessBusinessL5Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBLessEmployeeL3Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DBTotalL7Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Long, matching Column2Of102 and differing from the Integer in Column1Of102.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberOfEmployeesL1Field As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaidSalaryL2Field As Long
        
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
        Public Property DBFullBusinessL6() As Long
            Get
                Return Me.DBFullBusinessL6Field
            End Get
            Set
                ' Value comparison: a repeated assignment of the same total produces no event, so
                ' handlers fire only on real changes.
                If (Me.DBFullBusinessL6Field.Equals(value) <> true) Then
                    Me.DBFullBusinessL6Field = value
                    Me.RaisePropertyChanged("DBFullBusinessL6")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBFullEmployeeL4() As Long
            Get
                Return Me.DBFullEmployeeL4Field
            End Get
            Set
                If (Me.DBFullEmployeeL4Field.Equals(value) <> true) Then
                    Me.DBFullEmployeeL4Field = value
                    Me.RaisePropertyChanged("DBFullEmployeeL4")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBLessBusinessL5() As Long
            Get
                Return Me.DBLessBusinessL5Field
            End Get
            Set
                If (Me.DBLessBusinessL5Field.Equals(value) <> true) Then
                    Me.DBLessBusinessL5Field = value
                    Me.RaisePropertyChanged("DBLessBusinessL5")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBLessEmployeeL3() As Long
            Get
                Return Me.DBLessEmployeeL3Field
            End Get
            Set
                If (Me.DBLessEmployeeL3Field.Equals(value) <> true) Then
                    Me.DBLessEmployeeL3Field = value
                    Me.RaisePropertyChanged("DBLessEmployeeL3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DBTotalL7() As Long
            Get
                Return Me.DBTotalL7Field
            End Get
            Set
                If (Me.DBTotalL7Field.Equals(value) <> true) Then
                    Me.DBTotalL7Field = value
                    Me.RaisePropertyChanged("DBTotalL7")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' By reference, as in the other types: identical content in a new ErrorInfo object
                ' still counts as a change.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumberOfEmployeesL1() As Long
            Get
                Return Me.NumberOfEmployeesL1Field
            End Get
            Set
                ' Assigning an Integer here widens implicitly to Long. Going the other way, into
                ' Column1Of102, requires an explicit narrowing conversion.
                If (Me.NumberOfEmployeesL1Field.Equals(value) <> true) Then
                    Me.NumberOfEmployeesL1Field = value
                    Me.RaisePropertyChanged("NumberOfEmployeesL1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaidSalaryL2() As Long
            Get
                Return Me.PaidSalaryL2Field
            End Get
            Set
                If (Me.PaidSalaryL2Field.Equals(value) <> true) Then
                    Me.PaidSalaryL2Field = value
                    Me.RaisePropertyChanged("PaidSalaryL2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers must attach to each Column3Of102 instance directly, because changes here are
        ''' not forwarded to the owning Form102.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in is placed unchanged into the event arguments, so misspelling it in a
        ''' setter silently breaks bindings to that property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
