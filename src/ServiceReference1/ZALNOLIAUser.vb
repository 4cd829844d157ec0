Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' Data contract sent to and returned by CheckZALNOLIAUser. Its Name and Namespace must match the
    ''' service contract, or members are not read from the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ZALNOLIAUser", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BService"& _ 
        "s"),  _
     System.SerializableAttribute()>  _
    Public Class ZALNOLIAUser
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members the service sends that this class does not declare. They travel back when
        ''' the same object is sent again, as FrmCtz_Load does with the returned ZALNOLIAUser.
        ''' NonSerialized keeps this field out of binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept data where this field is absent,
        ''' leaving its default value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActivityListCodesField As String
        
        ''' <summary>
        ''' Like every backing field here, this one is read and written by the data contract
        ''' serializer only through its DataMember property. OptionalField matters only for binary
        ''' serialization.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckSumField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompanySoftwareNameField As String
        
        ''' <summary>
        ''' Filled by the service. FrmCtz_Load reads its Exists flag to decide whether to stop.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' This field starts as False. A user object that never sets it still sends false, because
        ''' EmitDefaultValue is left at its default of true and the default value is written rather
        ''' than omitted.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsProductionField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LoginIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LoginNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PasswordField As String
        
        ''' <summary>
        ''' An Integer that is never set is sent as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SmsConfirmationNoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoftwareCodeIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoftwareDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoftwareVersionField As String
        
        ''' <summary>
        ''' Every string field starts as Nothing. Until a setter runs, the message carries a nil
        ''' element for that member instead of leaving it out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As String
        
        ''' <summary>
        ''' Browsable(False) hides the property from designer property grids.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' This returns Nothing until a data contract deserialization fills it with the
                ' reply's unknown members. The serializer then writes those members back out
                ' whenever this object is serialized again.
                Return Me.extensionDataField
            End Get
            Set
                ' Assigning Nothing drops the kept unknown members, so the next message sent
                ' carries only the declared ones.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember without a Name uses the property name on the wire, so renaming the property
        ''' changes the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ActivityListCodes() As String
            Get
                Return Me.ActivityListCodesField
            End Get
            Set
                ' Strings are compared by reference, so assigning equal text held in a different
                ' instance still counts as a change and raises PropertyChanged.
                If (Object.ReferenceEquals(Me.ActivityListCodesField, value) <> true) Then
                    ' The field is stored before the event is raised, so handlers that read the
                    ' property see the new value.
                    Me.ActivityListCodesField = value
                    ' The name is a string literal that is not tied to the property. Renaming the
                    ' property without also changing this text makes handlers receive a name that
                    ' no longer exists on the class.
                    Me.RaisePropertyChanged("ActivityListCodes")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Members with no Order are written alphabetically by name. So ActivityListCodes comes
        ''' first and UserId last, whatever order the properties are declared in.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CheckSum() As String
            Get
                Return Me.CheckSumField
            End Get
            Set
                ' Nothing assigned over Nothing is the same reference and raises nothing. Nothing
                ' assigned over text, or text over Nothing, is a change and raises the event.
                If (Object.ReferenceEquals(Me.CheckSumField, value) <> true) Then
                    Me.CheckSumField = value
                    Me.RaisePropertyChanged("CheckSum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CompanySoftwareName() As String
            Get
                Return Me.CompanySoftwareNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CompanySoftwareNameField, value) <> true) Then
                    Me.CompanySoftwareNameField = value
                    Me.RaisePropertyChanged("CompanySoftwareName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' Only the reference is checked. Setting a different ErrorInfo object raises
                ' PropertyChanged even when its contents match, and changing members of the object
                ' already held raises nothing from this class.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsProduction() As Boolean
            Get
                Return Me.IsProductionField
            End Get
            Set
                ' Value types are compared with Equals, so assigning the same value raises
                ' nothing.
                If (Me.IsProductionField.Equals(value) <> true) Then
                    ' This store and the event below run only on a real flip. For example, False
                    ' to True raises once, and a second True raises nothing.
                    Me.IsProductionField = value
                    Me.RaisePropertyChanged("IsProduction")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LoginId() As String
            Get
                Return Me.LoginIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LoginIdField, value) <> true) Then
                    Me.LoginIdField = value
                    Me.RaisePropertyChanged("LoginId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LoginName() As String
            Get
                Return Me.LoginNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LoginNameField, value) <> true) Then
                    Me.LoginNameField = value
                    Me.RaisePropertyChanged("LoginName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The setter keeps the text exactly as given, with no trimming or checking. It is sent as
        ''' the Password element like any other member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Password() As String
            Get
                Return Me.PasswordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PasswordField, value) <> true) Then
                    Me.PasswordField = value
                    Me.RaisePropertyChanged("Password")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SmsConfirmationNo() As Integer
            Get
                Return Me.SmsConfirmationNoField
            End Get
            Set
                ' For example, with the field at 0, setting 0 raises nothing. Setting 4711 stores
                ' it and raises PropertyChanged once, and setting 4711 again raises nothing.
                If (Me.SmsConfirmationNoField.Equals(value) <> true) Then
                    Me.SmsConfirmationNoField = value
                    Me.RaisePropertyChanged("SmsConfirmationNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SoftwareCodeId() As String
            Get
                Return Me.SoftwareCodeIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SoftwareCodeIdField, value) <> true) Then
                    Me.SoftwareCodeIdField = value
                    Me.RaisePropertyChanged("SoftwareCodeId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired is not set, so a reply without this element leaves the property at Nothing
        ''' instead of failing deserialization. The same holds for every member here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SoftwareDescription() As String
            Get
                Return Me.SoftwareDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SoftwareDescriptionField, value) <> true) Then
                    Me.SoftwareDescriptionField = value
                    Me.RaisePropertyChanged("SoftwareDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SoftwareVersion() As String
            Get
                Return Me.SoftwareVersionField
            End Get
            Set
                ' This follows the same store-then-raise order as the other string setters. Code
                ' that listens for "SoftwareVersion" depends on this exact literal.
                If (Object.ReferenceEquals(Me.SoftwareVersionField, value) <> true) Then
                    Me.SoftwareVersionField = value
                    Me.RaisePropertyChanged("SoftwareVersion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserId() As String
            Get
                Return Me.UserIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserIdField, value) <> true) Then
                    Me.UserIdField = value
                    Me.RaisePropertyChanged("UserId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter raises this event only when its check finds a change. The sender is always
        ''' this object, and the argument carries just the property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' With no subscribers, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the thread that called the setter, before the setter
            ' returns. A handler that throws passes its exception to the caller of the assignment,
            ' yet the field has already been updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
