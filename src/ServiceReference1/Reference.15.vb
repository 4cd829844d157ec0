' Defines the client side of a request/response service contract. It has data contract types that
' travel in messages, plus ServiceClient, which forwards each contract call to the channel held by
' ClientBase. A caller fills a data object such as FileListToDownload and passes it, usually with
' a user object, to a ServiceClient method. The service's answer arrives as a new object read from
' the reply. Each data class follows one pattern: private backing fields, properties marked
' DataMember, an ExtensionData slot for message elements the class does not know, and a
' PropertyChanged event raised only when a setter detects a change. One ServiceClient instance
' reuses a single channel for all its calls, so that channel's state is shared by every call made
' through the instance.
Option Strict On
Option Explicit On

Imports System

Namespace ServiceReference1
    
    ''' <summary>
    ''' Each member crosses the wire by its name, because no EnumMemberAttribute here sets a Value.
    ''' Renaming a member changes the message text, and the other side will no longer match it. The
    ''' numbers 0 to 18 matter only inside this process. The Name and Namespace pair must equal the
    ''' contract on the service side, or this enum will not bind. An incoming name that is not one
    ''' of these members makes deserialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EmploymentTerminationCodeEnum", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices")>  _
    Public Enum EmploymentTerminationCodeEnum
        
        ''' <summary>
        ''' zEmpty is 0, so any field of this enum type that was never assigned holds zEmpty, and
        ''' that is the name written to the message for it.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        zEmpty = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Chalat = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ChalatMeratzon = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ChalatLoMeratzon = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ChalatHatava = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Chalad = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Piturin = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SegiratEsek = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TomTekufatNisaun = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Petira = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Hitpatrut = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Perisha = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PerishaMeratzon = 12
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PerishaLoMeratzon = 13
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PegiaaBaavoda = 14
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ShnatShabaton = 15
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Otzer = 16
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TomChoze = 17
        
        ''' <summary>
        ''' LoYadua is the highest value, 18. Converting another integer such as 19 into this enum
        ''' is accepted by Visual Basic, but the serializer has no member name for 19 and throws
        ''' when writing the message.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        LoYadua = 18
    End Enum
    
    ''' <summary>
    ''' The same type is both the argument and the return type of GetDownloadFilesInfo, so one shape
    ''' serves request and reply. DebuggerStepThrough makes the debugger step over these property
    ''' bodies. Serializable, together with OptionalField on each field, lets runtime formatters
    ''' load older streams that lack a field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FileListToDownload", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class FileListToDownload
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps the incoming message elements that this class has no member for, so sending the
        ''' same instance back preserves them. NonSerialized keeps it out of runtime formatter
        ''' output; the data contract serializer handles it through IExtensibleDataObject instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds Nothing until it is assigned or received. Code that loops over DownloadFilesInfo
        ''' must allow for Nothing as well as for an empty array, and the serializer keeps those two
        ''' cases distinct on the wire.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DownloadFilesInfoField() As DownloadFileInfo
        
        ''' <summary>
        ''' A Byte, so its range is 0 to 255. Its default is 0, and there is no separate flag to
        ''' tell an unset pattern from an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DownloadedPatternField As Byte
        
        ''' <summary>
        ''' Holds Nothing unless the caller assigns it or a reply carries it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' A Date defaults to Date.MinValue. DataMemberAttribute() leaves EmitDefaultValue at True,
        ''' so a FromDate that was never set still goes out with that minimum value instead of being
        ''' left out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FromDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RequestedSoftwareField As ReportedSoftware
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RequesterField As Reporter
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ToDateField As Date
        
        ''' <summary>
        ''' Unlike the data properties, this one has no change check and raises no PropertyChanged.
        ''' The serializer sets it while reading a message and reads it while writing one.
        ''' Browsable(false) hides it from property grids.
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
        Public Property DownloadFilesInfo() As DownloadFileInfo()
            Get
                Return Me.DownloadFilesInfoField
            End Get
            Set
                ' The test is reference identity. Assigning a new array with the same elements
                ' still raises the event, while changing an element inside the current array
                ' raises nothing. Listeners hear about a change only when the whole array is
                ' replaced.
                If (Object.ReferenceEquals(Me.DownloadFilesInfoField, value) <> true) Then
                    Me.DownloadFilesInfoField = value
                    Me.RaisePropertyChanged("DownloadFilesInfo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DownloadedPattern() As Byte
            Get
                Return Me.DownloadedPatternField
            End Get
            Set
                ' Byte values compare by value. With the field at 0, setting 3 raises one
                ' notification, and setting 3 again raises none.
                If (Me.DownloadedPatternField.Equals(value) <> true) Then
                    Me.DownloadedPatternField = value
                    Me.RaisePropertyChanged("DownloadedPattern")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorInfo() As ErrorInfo
            Get
                Return Me.ErrorInfoField
            End Get
            Set
                ' Swapping in a different ErrorInfo object raises the event. Changing members of
                ' the current ErrorInfo through this getter does not.
                If (Object.ReferenceEquals(Me.ErrorInfoField, value) <> true) Then
                    Me.ErrorInfoField = value
                    Me.RaisePropertyChanged("ErrorInfo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FromDate() As Date
            Get
                Return Me.FromDateField
            End Get
            Set
                ' Date.Equals compares only the tick count. A new value with equal ticks but a
                ' different Kind (Local versus Utc) counts as unchanged, so the stored Kind stays
                ' as before. The serialized form depends on that Kind.
                If (Me.FromDateField.Equals(value) <> true) Then
                    Me.FromDateField = value
                    Me.RaisePropertyChanged("FromDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RequestedSoftware() As ReportedSoftware
            Get
                Return Me.RequestedSoftwareField
            End Get
            Set
                ' Reference comparison, as with ErrorInfo: only replacing the ReportedSoftware
                ' object notifies, not editing the one already held.
                If (Object.ReferenceEquals(Me.RequestedSoftwareField, value) <> true) Then
                    Me.RequestedSoftwareField = value
                    Me.RaisePropertyChanged("RequestedSoftware")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Requester() As Reporter
            Get
                Return Me.RequesterField
            End Get
            Set
                ' Editing the current Reporter's own members raises nothing here, because only a
                ' different object reference passes this test.
                If (Object.ReferenceEquals(Me.RequesterField, value) <> true) Then
                    Me.RequesterField = value
                    Me.RaisePropertyChanged("Requester")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ToDate() As Date
            Get
                Return Me.ToDateField
            End Get
            Set
                ' Same tick-only comparison as FromDate. Nothing here checks that ToDate comes
                ' after FromDate, so the pair is sent exactly as set.
                If (Me.ToDateField.Equals(value) <> true) Then
                    Me.ToDateField = value
                    Me.RaisePropertyChanged("ToDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic stores this event's handlers in a hidden field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copying the delegate into a local before the Nothing test means that a handler removed
        ''' on another thread between the test and the call cannot cause a call through Nothing. The
        ''' method is Protected, so a derived class can raise the event for its own properties. The
        ''' name is passed on as given, with no check that a property of that name exists.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no handlers there is nothing to do. An instance created by deserialization
            ' starts with no handlers, so setters run by the serializer notify no one.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Returned by GetPlannedDownTime. It holds a DownTimePeriod array and an ErrorInfo side by
    ''' side, so one reply can carry both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PlannedDownTime", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class PlannedDownTime
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds Nothing until it is assigned or received. Readers must allow for Nothing as well
        ''' as for an empty array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DownTimePeriodsField() As DownTimePeriod
        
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
        Public Property DownTimePeriods() As DownTimePeriod()
            Get
                Return Me.DownTimePeriodsField
            End Get
            Set
                ' Reference identity again: replacing the array notifies, while editing one of its
                ' DownTimePeriod items does not.
                If (Object.ReferenceEquals(Me.DownTimePeriodsField, value) <> true) Then
                    Me.DownTimePeriodsField = value
                    Me.RaisePropertyChanged("DownTimePeriods")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-invoke pattern as in FileListToDownload. Each data class carries its own
        ''' copy, because none of them shares a base class other than Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' One window inside PlannedDownTime.DownTimePeriods: a description with a start and an end
    ''' instant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DownTimePeriod", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class DownTimePeriod
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A String field, so it holds Nothing until set; an empty string and Nothing are different
        ''' values on the wire.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DownTimeDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FromDateTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ToDateTimeField As Date
        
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
        Public Property DownTimeDescription() As String
            Get
                Return Me.DownTimeDescriptionField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning an equal string
                ' built separately, for example one read again from a reply, still raises
                ' PropertyChanged even though the text is the same.
                If (Object.ReferenceEquals(Me.DownTimeDescriptionField, value) <> true) Then
                    Me.DownTimeDescriptionField = value
                    Me.RaisePropertyChanged("DownTimeDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FromDateTime() As Date
            Get
                Return Me.FromDateTimeField
            End Get
            Set
                ' Date.Equals ignores Kind, so a value with the same ticks but a different Kind
                ' leaves the stored Kind in place and raises nothing.
                If (Me.FromDateTimeField.Equals(value) <> true) Then
                    Me.FromDateTimeField = value
                    Me.RaisePropertyChanged("FromDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ToDateTime() As Date
            Get
                Return Me.ToDateTimeField
            End Get
            Set
                ' Nothing here requires FromDateTime to come before ToDateTime. A period with the
                ' two reversed is kept and serialized as it is.
                If (Me.ToDateTimeField.Equals(value) <> true) Then
                    Me.ToDateTimeField = value
                    Me.RaisePropertyChanged("ToDateTime")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Each IService member is implemented by forwarding to ClientBase's Channel, which is created
    ''' for the contract on first use and opened automatically. Once a call faults that channel,
    ''' later calls on the same instance fail, so the faulted client should be aborted and a new
    ''' ServiceClient created. Dispose on ClientBase calls Close, and Close throws when the channel
    ''' is faulted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ServiceClient
        Inherits System.ServiceModel.ClientBase(Of ServiceReference1.IService)
        Implements ServiceReference1.IService
        
        ''' <summary>
        ''' Reads the endpoint for IService from the application configuration. ClientBase throws
        ''' InvalidOperationException when no endpoint, or more than one endpoint, matches the
        ''' contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, which is how to choose when several
        ''' elements serve the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named endpoint but replaces its address with
        ''' remoteAddress, which must be a valid absolute URI string or construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the String overload, but the caller supplies a ready EndpointAddress, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no endpoint element from configuration. Binding and address both come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Like every method here, this passes zalnoliaUser and the form through unchanged and does no
        ''' local validation. Any error comes from the service or the channel.
        ''' </summary>
        Public Function CheckReport6062(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form6062 As ServiceReference1.Form6062) As ServiceReference1.ReportReference Implements ServiceReference1.IService.CheckReport6062
            ' The method has no ByRef parameters, so the service's result reaches the caller only
            ' as the returned ReportReference.
            Return MyBase.Channel.CheckReport6062(zalnoliaUser, form6062)
        End Function
        
        Public Function Report659(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form659 As ServiceReference1.Form659) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report659
            ' Report659 and CheckReport659 take the same arguments and return the same type, and
            ' only the operation called differs. Picking the wrong one still compiles.
            Return MyBase.Channel.Report659(zalnoliaUser, form659)
        End Function
        
        Public Function CheckReport659(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form659 As ServiceReference1.Form659) As ServiceReference1.ReportReference Implements ServiceReference1.IService.CheckReport659
            Return MyBase.Channel.CheckReport659(zalnoliaUser, form659)
        End Function
        
        Public Function CheckReport659Form(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form659 As ServiceReference1.Form659) As ServiceReference1.Form659 Implements ServiceReference1.IService.CheckReport659Form
            ' Unlike CheckReport659, this returns a Form659. Callers that keep working on the form
            ' should continue with the returned object rather than the one they passed in.
            Return MyBase.Channel.CheckReport659Form(zalnoliaUser, form659)
        End Function
        
        Public Function IsReport659Exist(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal reportData As ServiceReference1.ReportData, ByVal totalRefundAmount As Integer) As ServiceReference1.ReportData Implements ServiceReference1.IService.IsReport659Exist
            ' totalRefundAmount is an Integer, so only values from -2,147,483,648 to 2,147,483,647
            ' can be sent. With Option Strict On, a Long must be narrowed explicitly, and CInt
            ' throws OverflowException beyond that range.
            Return MyBase.Channel.IsReport659Exist(zalnoliaUser, reportData, totalRefundAmount)
        End Function
        
        Public Function CalcEmployeeRefunds659Db(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form659 As ServiceReference1.Form659, ByVal actionMode As String) As ServiceReference1.Form659 Implements ServiceReference1.IService.CalcEmployeeRefunds659Db
            ' actionMode is free text passed on as given. No enum restricts it, so a misspelled
            ' mode reaches the service unchanged.
            Return MyBase.Channel.CalcEmployeeRefunds659Db(zalnoliaUser, form659, actionMode)
        End Function
        
        Public Function Report100(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form100 As ServiceReference1.Form100) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report100
            ' Report100 returns a ReportReference, while CheckReport100 and IsReport100Exist both
            ' return a Form100.
            Return MyBase.Channel.Report100(zalnoliaUser, form100)
        End Function
        
        Public Function CheckReport100(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form100 As ServiceReference1.Form100) As ServiceReference1.Form100 Implements ServiceReference1.IService.CheckReport100
            Return MyBase.Channel.CheckReport100(zalnoliaUser, form100)
        End Function
        
        Public Function IsReport100Exist(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form100 As ServiceReference1.Form100) As ServiceReference1.Form100 Implements ServiceReference1.IService.IsReport100Exist
            ' Unlike the other IsReport…Exist calls, which take ReportData plus an Integer total,
            ' this one takes the whole Form100.
            Return MyBase.Channel.IsReport100Exist(zalnoliaUser, form100)
        End Function
        
        Public Function CheckPopulationCode(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal reporter As ServiceReference1.Reporter, ByVal reportData As ServiceReference1.ReportData, ByVal citizen As ServiceReference1.Citizen, ByVal populationCode As Byte) As ServiceReference1.Citizen Implements ServiceReference1.IService.CheckPopulationCode
            ' populationCode is a Byte. Under Option Strict a wider integer must be converted
            ' explicitly, and CByte(256) throws OverflowException before any call is made.
            Return MyBase.Channel.CheckPopulationCode(zalnoliaUser, reporter, reportData, citizen, populationCode)
        End Function
        
        Public Function AddDescriptionAttributesToXmlForm(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal xmlForm As String) As String Implements ServiceReference1.IService.AddDescriptionAttributesToXmlForm
            ' xmlForm travels as plain text. It is neither parsed nor checked here, so malformed
            ' XML is sent as it is, and the result comes back as another string.
            Return MyBase.Channel.AddDescriptionAttributesToXmlForm(zalnoliaUser, xmlForm)
        End Function
        
        Public Function Report6631AndPayByCredit(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form6631 As ServiceReference1.Form6631, ByVal creditDeal As ServiceReference1.CreditDeal) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report6631AndPayByCredit
            ' The only operation in this client that takes a Form6631. It has no plain Report6631
            ' or CheckReport6631 beside it.
            Return MyBase.Channel.Report6631AndPayByCredit(zalnoliaUser, form6631, creditDeal)
        End Function
        
        Public Function TestConnection(ByVal dummyEnumClass As ServiceReference1.DummyEnumClass) As String Implements ServiceReference1.IService.TestConnection
            ' Needs no user object, so it can be called before any user data exists. Like every
            ' call, it still opens the channel on first use and can throw communication errors.
            Return MyBase.Channel.TestConnection(dummyEnumClass)
        End Function
        
        Public Function SendPaymentRequestBySms(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal paymentRequest As ServiceReference1.PaymentRequest) As ServiceReference1.PaymentRequest Implements ServiceReference1.IService.SendPaymentRequestBySms
            ' Returns a PaymentRequest, so any fields the service fills in must be read from the
            ' returned instance.
            Return MyBase.Channel.SendPaymentRequestBySms(zalnoliaUser, paymentRequest)
        End Function
        
        Public Function CheckExistCreditDeal(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal creditDeal As ServiceReference1.CreditDeal, ByVal paymentType As String) As ServiceReference1.CreditDeal Implements ServiceReference1.IService.CheckExistCreditDeal
            ' paymentType is free text sent unchanged. The CreditDeal result comes back as a new
            ' object.
            Return MyBase.Channel.CheckExistCreditDeal(zalnoliaUser, creditDeal, paymentType)
        End Function
        
        Public Function GetAccountDebitAuthorizationvForm(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal accountDebitAuthorization As ServiceReference1.AccountDebitAuthorization) As ServiceReference1.AccountDebitAuthorization Implements ServiceReference1.IService.GetAccountDebitAuthorizationvForm
            ' The method name must match IService.GetAccountDebitAuthorizationvForm exactly,
            ' because the Implements clause binds to that member.
            Return MyBase.Channel.GetAccountDebitAuthorizationvForm(zalnoliaUser, accountDebitAuthorization)
        End Function
        
        Public Function GetStatementStatusReport(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal statementStatusReport As ServiceReference1.StatementStatusReport) As ServiceReference1.StatementStatusReport Implements ServiceReference1.IService.GetStatementStatusReport
            Return MyBase.Channel.GetStatementStatusReport(zalnoliaUser, statementStatusReport)
        End Function
        
        Public Function Report102(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form102 As ServiceReference1.Form102, ByVal employeesSalary102() As ServiceReference1.EmployeeSalary102) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report102
            ' The salary rows travel as a separate array beside form102. Report102,
            ' CheckReport102, Report102AndPayByBank and Report102AndPayByCredit all take the same
            ' first three arguments. A Nothing array and an empty array are serialized
            ' differently.
            Return MyBase.Channel.Report102(zalnoliaUser, form102, employeesSalary102)
        End Function
        
        Public Function CheckReport102(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form102 As ServiceReference1.Form102, ByVal employeesSalary102() As ServiceReference1.EmployeeSalary102) As ServiceReference1.ReportReference Implements ServiceReference1.IService.CheckReport102
            Return MyBase.Channel.CheckReport102(zalnoliaUser, form102, employeesSalary102)
        End Function
        
        Public Function Report102AndPayByBank(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form102 As ServiceReference1.Form102, ByVal employeesSalary102() As ServiceReference1.EmployeeSalary102, ByVal bankDeal As ServiceReference1.BankDeal) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report102AndPayByBank
            ' The only difference from Report102AndPayByCredit is the payment argument: a BankDeal
            ' here, a CreditDeal there.
            Return MyBase.Channel.Report102AndPayByBank(zalnoliaUser, form102, employeesSalary102, bankDeal)
        End Function
        
        Public Function Report102AndPayByCredit(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form102 As ServiceReference1.Form102, ByVal employeesSalary102() As ServiceReference1.EmployeeSalary102, ByVal creditDeal As ServiceReference1.CreditDeal) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report102AndPayByCredit
            Return MyBase.Channel.Report102AndPayByCredit(zalnoliaUser, form102, employeesSalary102, creditDeal)
        End Function
        
        Public Function IsReport102Exist(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal reportData As ServiceReference1.ReportData, ByVal DBTotalL7 As Integer) As ServiceReference1.ReportData Implements ServiceReference1.IService.IsReport102Exist
            ' DBTotalL7 is a 32-bit Integer passed unchanged, with the same range limit as the
            ' other totals.
            Return MyBase.Channel.IsReport102Exist(zalnoliaUser, reportData, DBTotalL7)
        End Function
        
        Public Function CalcReport102(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form102 As ServiceReference1.Form102) As ServiceReference1.Form102 Implements ServiceReference1.IService.CalcReport102
            ' Takes no salary array, unlike the four Report102 variants. The computed form comes
            ' back as the return value.
            Return MyBase.Channel.CalcReport102(zalnoliaUser, form102)
        End Function
        
        Public Function Report612(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form612 As ServiceReference1.Form612) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report612
            ' The 612 calls mirror the 102 family without the salary array: Report, AndPayByBank,
            ' AndPayByCredit, IsExist and Check, with every Report and Check call returning a
            ' ReportReference.
            Return MyBase.Channel.Report612(zalnoliaUser, form612)
        End Function
        
        Public Function Report612AndPayByBank(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form612 As ServiceReference1.Form612, ByVal bankDeal As ServiceReference1.BankDeal) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report612AndPayByBank
            Return MyBase.Channel.Report612AndPayByBank(zalnoliaUser, form612, bankDeal)
        End Function
        
        Public Function Report612AndPayByCredit(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form612 As ServiceReference1.Form612, ByVal creditDeal As ServiceReference1.CreditDeal) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report612AndPayByCredit
            Return MyBase.Channel.Report612AndPayByCredit(zalnoliaUser, form612, creditDeal)
        End Function
        
        Public Function IsReport612Exist(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal reportData As ServiceReference1.ReportData, ByVal DBTotal As Integer) As ServiceReference1.ReportData Implements ServiceReference1.IService.IsReport612Exist
            ' DBTotal is an Integer; values outside Int32 range must be narrowed by the caller,
            ' which throws on overflow.
            Return MyBase.Channel.IsReport612Exist(zalnoliaUser, reportData, DBTotal)
        End Function
        
        Public Function CheckReport612(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form612 As ServiceReference1.Form612) As ServiceReference1.ReportReference Implements ServiceReference1.IService.CheckReport612
            Return MyBase.Channel.CheckReport612(zalnoliaUser, form612)
        End Function
        
        Public Function Report6978(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form6978 As ServiceReference1.Form6978) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report6978
            ' Same five-call shape as the 612 family, with Form6978 in place of Form612.
            Return MyBase.Channel.Report6978(zalnoliaUser, form6978)
        End Function
        
        Public Function Report6978AndPayByBank(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form6978 As ServiceReference1.Form6978, ByVal bankDeal As ServiceReference1.BankDeal) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report6978AndPayByBank
            Return MyBase.Channel.Report6978AndPayByBank(zalnoliaUser, form6978, bankDeal)
        End Function
        
        Public Function Report6978AndPayByCredit(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form6978 As ServiceReference1.Form6978, ByVal creditDeal As ServiceReference1.CreditDeal) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report6978AndPayByCredit
            Return MyBase.Channel.Report6978AndPayByCredit(zalnoliaUser, form6978, creditDeal)
        End Function
        
        Public Function IsReport6978Exist(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal reportData As ServiceReference1.ReportData, ByVal DBTotal As Integer) As ServiceReference1.ReportData Implements ServiceReference1.IService.IsReport6978Exist
            ' Returns ReportData like the other IsReport…Exist calls; the answer is in the
            ' returned object.
            Return MyBase.Channel.IsReport6978Exist(zalnoliaUser, reportData, DBTotal)
        End Function
        
        Public Function CheckReport6978(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form6978 As ServiceReference1.Form6978) As ServiceReference1.ReportReference Implements ServiceReference1.IService.CheckReport6978
            Return MyBase.Channel.CheckReport6978(zalnoliaUser, form6978)
        End Function
        
        Public Function Report613(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form613 As ServiceReference1.Form613) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report613
            ' Same five-call shape again, for Form613.
            Return MyBase.Channel.Report613(zalnoliaUser, form613)
        End Function
        
        Public Function Report613AndPayByBank(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form613 As ServiceReference1.Form613, ByVal bankDeal As ServiceReference1.BankDeal) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report613AndPayByBank
            Return MyBase.Channel.Report613AndPayByBank(zalnoliaUser, form613, bankDeal)
        End Function
        
        Public Function Report613AndPayByCredit(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form613 As ServiceReference1.Form613, ByVal creditDeal As ServiceReference1.CreditDeal) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report613AndPayByCredit
            Return MyBase.Channel.Report613AndPayByCredit(zalnoliaUser, form613, creditDeal)
        End Function
        
        Public Function IsReport613Exist(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal reportData As ServiceReference1.ReportData, ByVal DBTotal As Integer) As ServiceReference1.ReportData Implements ServiceReference1.IService.IsReport613Exist
            Return MyBase.Channel.IsReport613Exist(zalnoliaUser, reportData, DBTotal)
        End Function
        
        Public Function CheckReport613(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form613 As ServiceReference1.Form613) As ServiceReference1.ReportReference Implements ServiceReference1.IService.CheckReport613
            Return MyBase.Channel.CheckReport613(zalnoliaUser, form613)
        End Function
        
        Public Function Report6062(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form6062 As ServiceReference1.Form6062) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report6062
            ' Completes the 6062 set together with CheckReport6062 near the top of the class and
            ' IsReport6062Exist below.
            Return MyBase.Channel.Report6062(zalnoliaUser, form6062)
        End Function
        
        Public Function Report6062AndPayByBank(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form6062 As ServiceReference1.Form6062, ByVal bankDeal As ServiceReference1.BankDeal) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report6062AndPayByBank
            Return MyBase.Channel.Report6062AndPayByBank(zalnoliaUser, form6062, bankDeal)
        End Function
        
        Public Function Report6062AndPayByCredit(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal form6062 As ServiceReference1.Form6062, ByVal creditDeal As ServiceReference1.CreditDeal) As ServiceReference1.ReportReference Implements ServiceReference1.IService.Report6062AndPayByCredit
            Return MyBase.Channel.Report6062AndPayByCredit(zalnoliaUser, form6062, creditDeal)
        End Function
        
        Public Function IsReport6062Exist(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal reportData As ServiceReference1.ReportData, ByVal DBTotal As Integer) As ServiceReference1.ReportData Implements ServiceReference1.IService.IsReport6062Exist
            Return MyBase.Channel.IsReport6062Exist(zalnoliaUser, reportData, DBTotal)
        End Function
        
        ''' <summary>
        ''' zalnoLiaUser and b2bZalnoliaUser share a type, so passing them in swapped order still compiles.
        ''' Only the parameter position tells them apart. The same applies to UploadFile,
        ''' GetDownloadFilesInfo, UpdateDownloadDate and GetUploadFileInfo.
        ''' </summary>
        Public Function DownloadFile(ByVal zalnoLiaUser As ServiceReference1.ZALNOLIAUser, ByVal b2bZalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal downloadFileInfo As ServiceReference1.DownloadFileInfo, ByVal SetLastDownloadDate As Boolean, ByVal DonloadAsZip As Boolean) As ServiceReference1.DownloadFileInfo Implements ServiceReference1.IService.DownloadFile
            ' SetLastDownloadDate and DonloadAsZip are adjacent Booleans, so swapping them also
            ' compiles. Visual Basic named arguments such as DonloadAsZip:=True keep each flag
            ' tied to its parameter.
            Return MyBase.Channel.DownloadFile(zalnoLiaUser, b2bZalnoliaUser, downloadFileInfo, SetLastDownloadDate, DonloadAsZip)
        End Function
        
        Public Function UploadFile(ByVal zalnoLiaUser As ServiceReference1.ZALNOLIAUser, ByVal b2bZalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal uploadRequest As ServiceReference1.UploadRequest) As ServiceReference1.UploadReceive Implements ServiceReference1.IService.UploadFile
            ' Returns an UploadReceive, the same type that GetUploadFileInfo returns for a
            ' FileReference string.
            Return MyBase.Channel.UploadFile(zalnoLiaUser, b2bZalnoliaUser, uploadRequest)
        End Function
        
        Public Function GetDownloadFilesInfo(ByVal zalnoLiaUser As ServiceReference1.ZALNOLIAUser, ByVal b2bZalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal fileListToDownload As ServiceReference1.FileListToDownload) As ServiceReference1.FileListToDownload Implements ServiceReference1.IService.GetDownloadFilesInfo
            ' fileListToDownload is both sent and returned. Handlers attached to the instance
            ' passed in will not fire for the reply, which is a different object.
            Return MyBase.Channel.GetDownloadFilesInfo(zalnoLiaUser, b2bZalnoliaUser, fileListToDownload)
        End Function
        
        Public Function UpdateDownloadDate(ByVal zalnoLiaUser As ServiceReference1.ZALNOLIAUser, ByVal b2bZalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal downloadFileInfo As ServiceReference1.DownloadFileInfo) As ServiceReference1.DownloadFileInfo Implements ServiceReference1.IService.UpdateDownloadDate
            ' Takes and returns a DownloadFileInfo like DownloadFile, but without the two Boolean
            ' flags.
            Return MyBase.Channel.UpdateDownloadDate(zalnoLiaUser, b2bZalnoliaUser, downloadFileInfo)
        End Function
        
        Public Function GetUploadFileInfo(ByVal zalnoLiaUser As ServiceReference1.ZALNOLIAUser, ByVal b2bZalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal FileReference As String) As ServiceReference1.UploadReceive Implements ServiceReference1.IService.GetUploadFileInfo
            ' FileReference is a plain String passed unchanged, with no local check for Nothing or
            ' empty text.
            Return MyBase.Channel.GetUploadFileInfo(zalnoLiaUser, b2bZalnoliaUser, FileReference)
        End Function
        
        Public Function Hello(ByVal hello1 As String) As String Implements ServiceReference1.IService.Hello
            ' Takes no user object; the string goes out and a string comes back.
            Return MyBase.Channel.Hello(hello1)
        End Function
        
        Public Function GetZalnoliaDate() As Date Implements ServiceReference1.IService.GetZalnoliaDate
            ' Unlike Date.Now, each call costs a round trip and can throw communication
            ' exceptions. The value is whatever the service returns.
            Return MyBase.Channel.GetZalnoliaDate
        End Function
        
        Public Function GetVersion() As Decimal Implements ServiceReference1.IService.GetVersion
            ' The version arrives as a Decimal, so it compares numerically rather than as text.
            Return MyBase.Channel.GetVersion
        End Function
        
        Public Function GetEnvironmentNameCode() As String Implements ServiceReference1.IService.GetEnvironmentNameCode
            ' Takes no arguments and returns a String. GetEnvironmentDescription below has the
            ' same shape.
            Return MyBase.Channel.GetEnvironmentNameCode
        End Function
        
        Public Function GetEnvironmentDescription() As String Implements ServiceReference1.IService.GetEnvironmentDescription
            Return MyBase.Channel.GetEnvironmentDescription
        End Function
        
        Public Function GetPlannedDownTime(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal longDurationInMinutes As Integer) As ServiceReference1.PlannedDownTime Implements ServiceReference1.IService.GetPlannedDownTime
            ' longDurationInMinutes is passed unchecked, so 0 or a negative number reaches the
            ' service as it is.
            Return MyBase.Channel.GetPlannedDownTime(zalnoliaUser, longDurationInMinutes)
        End Function
        
        ''' <summary>
        ''' This call and CheckCitizen2 both return a separate Citizen. The "2" variant also sends
        ''' zalnoliaUser and business. The same pairing holds for the foreign citizen, business,
        ''' reporter, credit card and bank account checks below.
        ''' </summary>
        Public Function CheckCitizen(ByVal citizen As ServiceReference1.Citizen) As ServiceReference1.Citizen Implements ServiceReference1.IService.CheckCitizen
            Return MyBase.Channel.CheckCitizen(citizen)
        End Function
        
        Public Function CheckCitizen2(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal business As ServiceReference1.Business, ByVal citizen As ServiceReference1.Citizen) As ServiceReference1.Citizen Implements ServiceReference1.IService.CheckCitizen2
            Return MyBase.Channel.CheckCitizen2(zalnoliaUser, business, citizen)
        End Function
        
        Public Function CheckForeignCitizen(ByVal foreignCitizen As ServiceReference1.ForeignCitizen) As ServiceReference1.ForeignCitizen Implements ServiceReference1.IService.CheckForeignCitizen
            Return MyBase.Channel.CheckForeignCitizen(foreignCitizen)
        End Function
        
        Public Function CheckForeignCitizen2(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal business As ServiceReference1.Business, ByVal foreignCitizen As ServiceReference1.ForeignCitizen) As ServiceReference1.ForeignCitizen Implements ServiceReference1.IService.CheckForeignCitizen2
            Return MyBase.Channel.CheckForeignCitizen2(zalnoliaUser, business, foreignCitizen)
        End Function
        
        Public Function CheckBusiness(ByVal business As ServiceReference1.Business) As ServiceReference1.Business Implements ServiceReference1.IService.CheckBusiness
            Return MyBase.Channel.CheckBusiness(business)
        End Function
        
        Public Function CheckBusiness2(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal business As ServiceReference1.Business) As ServiceReference1.Business Implements ServiceReference1.IService.CheckBusiness2
            Return MyBase.Channel.CheckBusiness2(zalnoliaUser, business)
        End Function
        
        Public Function CheckReporter(ByVal reporter As ServiceReference1.Reporter) As ServiceReference1.Reporter Implements ServiceReference1.IService.CheckReporter
            Return MyBase.Channel.CheckReporter(reporter)
        End Function
        
        Public Function CheckReporter2(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal reporter As ServiceReference1.Reporter) As ServiceReference1.Reporter Implements ServiceReference1.IService.CheckReporter2
            Return MyBase.Channel.CheckReporter2(zalnoliaUser, reporter)
        End Function
        
        Public Function CheckZALNOLIAUser(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser) As ServiceReference1.ZALNOLIAUser Implements ServiceReference1.IService.CheckZALNOLIAUser
            ' Takes and returns the user object itself, so it has no "2" variant. The result is a
            ' separate ZALNOLIAUser instance.
            Return MyBase.Channel.CheckZALNOLIAUser(zalnoliaUser)
        End Function
        
        Public Function CheckCreditCard(ByVal creditCard As ServiceReference1.CreditCard) As ServiceReference1.CreditCard Implements ServiceReference1.IService.CheckCreditCard
            Return MyBase.Channel.CheckCreditCard(creditCard)
        End Function
        
        Public Function CheckCreditCard2(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal creditCard As ServiceReference1.CreditCard) As ServiceReference1.CreditCard Implements ServiceReference1.IService.CheckCreditCard2
            Return MyBase.Channel.CheckCreditCard2(zalnoliaUser, creditCard)
        End Function
        
        Public Function CheckBankAccount(ByVal debitBankAccount As ServiceReference1.BankAccount) As ServiceReference1.BankAccount Implements ServiceReference1.IService.CheckBankAccount
            Return MyBase.Channel.CheckBankAccount(debitBankAccount)
        End Function
        
        Public Function CheckBankAccount2(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal debitBankAccount As ServiceReference1.BankAccount) As ServiceReference1.BankAccount Implements ServiceReference1.IService.CheckBankAccount2
            Return MyBase.Channel.CheckBankAccount2(zalnoliaUser, debitBankAccount)
        End Function
        
        Public Function CheckExistBusinessBankAccountToDebit(ByVal business As ServiceReference1.Business, ByVal debitBankAccount As ServiceReference1.BankAccount) As ServiceReference1.BankAccount Implements ServiceReference1.IService.CheckExistBusinessBankAccountToDebit
            ' Arguments go business first, then the account. The "2" variant below puts
            ' zalnoliaUser in front of the same pair.
            Return MyBase.Channel.CheckExistBusinessBankAccountToDebit(business, debitBankAccount)
        End Function
        
        Public Function CheckExistBusinessBankAccountToDebit2(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal business As ServiceReference1.Business, ByVal debitBankAccount As ServiceReference1.BankAccount) As ServiceReference1.BankAccount Implements ServiceReference1.IService.CheckExistBusinessBankAccountToDebit2
            Return MyBase.Channel.CheckExistBusinessBankAccountToDebit2(zalnoliaUser, business, debitBankAccount)
        End Function
        
        Public Function CheckExistCitizenBankAccountToDebit(ByVal citizen As ServiceReference1.Citizen, ByVal debitBankAccount As ServiceReference1.BankAccount) As ServiceReference1.BankAccount Implements ServiceReference1.IService.CheckExistCitizenBankAccountToDebit
            ' Same check as the business form, keyed on a Citizen instead of a Business.
            Return MyBase.Channel.CheckExistCitizenBankAccountToDebit(citizen, debitBankAccount)
        End Function
        
        Public Function CheckExistCitizenBankAccountToDebit2(ByVal zalnoliaUser As ServiceReference1.ZALNOLIAUser, ByVal citizen As ServiceReference1.Citizen, ByVal debitBankAccount As ServiceReference1.BankAccount) As ServiceReference1.BankAccount Implements ServiceReference1.IService.CheckExistCitizenBankAccountToDebit2
            ' Last of the paired checks. zalnoliaUser comes first, then citizen, then the account,
            ' and the result is returned as a BankAccount.
            Return MyBase.Channel.CheckExistCitizenBankAccountToDebit2(zalnoliaUser, citizen, debitBankAccount)
        End Function
    End Class
End Namespace
