' Declares four serializable data contracts for exchanging files with a remote service: a download
' result, the file payload that both downloads and upload requests embed, an upload request, and
' an upload receipt. Each class pairs a private backing field with a public property marked as a
' data member. DataContractSerializer reads and writes those properties, while binary
' serialization works on the optional fields. Every setter compares the incoming value with the
' stored one and, only when they differ, stores it and raises PropertyChanged with the property's
' name. No class validates or computes anything, and unknown incoming elements are kept in
' ExtensionData so they survive being read, changed and written back.
Namespace ServiceReference1
    
    ''' <summary>
    ''' DownloadFileInfo describes one downloadable file and nests its payload as a RemoteFileInfo.
    ''' The contract name and the namespace, built from two joined string pieces, must match the
    ''' service's schema exactly, because DataContractSerializer binds the root and member elements
    ''' by both name and namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DownloadFileInfo", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.W"& _ 
        "CF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class DownloadFileInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements found in incoming XML that match no member of this class. Being
        ''' NonSerialized, it is dropped by binary or SOAP formatter copies, so only
        ''' DataContractSerializer round trips keep it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a binary stream that lacks this field still deserialize. The field
        ''' then keeps its type default (Nothing, 0, False or Date.MinValue) instead of causing an
        ''' exception.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckSumField As String
        
        ''' <summary>
        ''' Carries the nested payload with the file's name, bytes and length. UploadRequest carries
        ''' the same type in UploadFileInfo.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DownloadedFileField As RemoteFileInfo
        
        ''' <summary>
        ''' RemoteFileInfo has its own ErrorInfo, separate from this one, and nothing here copies
        ''' one into the other. A reader looking for a reported error may have to check both levels.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileSubjectCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileSubjectDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileTypeCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileTypeDescriptionField As String
        
        ''' <summary>
        ''' An unset Date stays Date.MinValue. DataMember leaves EmitDefaultValue on, so that value
        ''' is still written out rather than omitted, and the same holds for LastDownloadDate and
        ''' SentDate.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileUpdateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastDownloadDateField As Date
        
        ''' <summary>
        ''' A Long holds counts above Integer.MaxValue. Zero is both the default and a possible
        ''' count, so an unset value cannot be told apart from zero records.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberOfRecordsForTextFilesField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SentDateField As Date
        
        ''' <summary>
        ''' Browsable(False) hides this from designer property grids. Unlike the data members, the
        ''' setter stores the value without comparing it or raising PropertyChanged, so replacing
        ''' extension data is never announced.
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
        ''' DataMember without Order makes the serializer write members alphabetically by name,
        ''' which here matches the declaration order. Renaming a property changes both its element
        ''' name and its position on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CheckSum() As String
            Get
                Return Me.CheckSumField
            End Get
            Set
                ' Strings are compared by identity, not content. Assigning a newly built string
                ' equal in text to the stored one still stores it and raises the event, while
                ' reassigning the same instance, or Nothing over Nothing, raises nothing.
                If (Object.ReferenceEquals(Me.CheckSumField, value) <> true) Then
                    Me.CheckSumField = value
                    ' The field is written before the event fires, so handlers that read CheckSum
                    ' see the new value. If a handler throws, the new value remains stored and the
                    ' exception reaches the caller of the setter.
                    Me.RaisePropertyChanged("CheckSum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DownloadedFile() As RemoteFileInfo
            Get
                Return Me.DownloadedFileField
            End Get
            Set
                ' Only the reference is compared. Changing properties inside the current
                ' RemoteFileInfo raises that object's own PropertyChanged, never DownloadedFile on
                ' this object.
                If (Object.ReferenceEquals(Me.DownloadedFileField, value) <> true) Then
                    Me.DownloadedFileField = value
                    Me.RaisePropertyChanged("DownloadedFile")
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
        Public Property FileSubjectCode() As String
            Get
                Return Me.FileSubjectCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileSubjectCodeField, value) <> true) Then
                    Me.FileSubjectCodeField = value
                    Me.RaisePropertyChanged("FileSubjectCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileSubjectDescription() As String
            Get
                Return Me.FileSubjectDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileSubjectDescriptionField, value) <> true) Then
                    Me.FileSubjectDescriptionField = value
                    Me.RaisePropertyChanged("FileSubjectDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileTypeCode() As String
            Get
                Return Me.FileTypeCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileTypeCodeField, value) <> true) Then
                    Me.FileTypeCodeField = value
                    Me.RaisePropertyChanged("FileTypeCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileTypeDescription() As String
            Get
                Return Me.FileTypeDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileTypeDescriptionField, value) <> true) Then
                    Me.FileTypeDescriptionField = value
                    Me.RaisePropertyChanged("FileTypeDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileUpdate() As Date
            Get
                Return Me.FileUpdateField
            End Get
            Set
                ' Date.Equals compares ticks and ignores Kind. Assigning a value that differs from
                ' the stored one only in Kind, such as a Utc value with the same ticks as a stored
                ' Local value, neither replaces the field nor raises the event, so the old Kind
                ' stays.
                If (Me.FileUpdateField.Equals(value) <> true) Then
                    Me.FileUpdateField = value
                    Me.RaisePropertyChanged("FileUpdate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastDownloadDate() As Date
            Get
                Return Me.LastDownloadDateField
            End Get
            Set
                If (Me.LastDownloadDateField.Equals(value) <> true) Then
                    Me.LastDownloadDateField = value
                    Me.RaisePropertyChanged("LastDownloadDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumberOfRecordsForTextFiles() As Long
            Get
                Return Me.NumberOfRecordsForTextFilesField
            End Get
            Set
                ' Worked example: with 120 stored, assigning 120 finds them equal and does
                ' nothing. Assigning 121 stores it and raises exactly one PropertyChanged named
                ' "NumberOfRecordsForTextFiles".
                If (Me.NumberOfRecordsForTextFilesField.Equals(value) <> true) Then
                    Me.NumberOfRecordsForTextFilesField = value
                    Me.RaisePropertyChanged("NumberOfRecordsForTextFiles")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Reference() As String
            Get
                Return Me.ReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReferenceField, value) <> true) Then
                    Me.ReferenceField = value
                    Me.RaisePropertyChanged("Reference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SentDate() As Date
            Get
                Return Me.SentDateField
            End Get
            Set
                ' SentDate follows the same tick-only comparison as FileUpdate, so a change of
                ' Kind alone is not recorded.
                If (Me.SentDateField.Equals(value) <> true) Then
                    Me.SentDateField = value
                    Me.RaisePropertyChanged("SentDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously inside the setter on the caller's thread, so a slow handler
        ''' delays the assignment call itself.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent checks for attached handlers itself, so with none attached this does nothing.
        ''' The name string is not checked against real properties, and Protected lets a derived
        ''' class raise notifications with the same names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' RemoteFileInfo is the file payload shared by downloads and uploads: a file name, a zip file
    ''' name, the raw bytes, a length and its own ErrorInfo. It uses the same contract namespace as
    ''' its siblings, so it binds wherever either parent nests it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RemoteFileInfo", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.W"& _ 
        "CF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class RemoteFileInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' Holds the whole file in memory. DataContractSerializer writes a Byte array as base64
        ''' text, so under a text encoding a 3,000 byte file becomes 4,000 characters in the
        ''' message.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileBytesField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        ''' <summary>
        ''' Kept independently of FileBytes, and nothing here derives one from the other. Code that
        ''' fills FileBytes must set Length as well if anything relies on the two agreeing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LengthField As Long
        
        ''' <summary>
        ''' Kept apart from FileName, with no link between the two enforced here and no check for
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ZipFileNameField As String
        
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
        Public Property FileBytes() As Byte()
            Get
                Return Me.FileBytesField
            End Get
            Set
                ' Arrays are compared by reference. Changing elements of the current array in
                ' place raises no PropertyChanged, and only assigning a different array instance
                ' notifies listeners.
                If (Object.ReferenceEquals(Me.FileBytesField, value) <> true) Then
                    Me.FileBytesField = value
                    Me.RaisePropertyChanged("FileBytes")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Length() As Long
            Get
                Return Me.LengthField
            End Get
            Set
                ' Compared by value. Setting 0 on a new instance raises nothing, because 0 is
                ' already the default.
                If (Me.LengthField.Equals(value) <> true) Then
                    Me.LengthField = value
                    Me.RaisePropertyChanged("Length")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ZipFileName() As String
            Get
                Return Me.ZipFileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ZipFileNameField, value) <> true) Then
                    Me.ZipFileNameField = value
                    Me.RaisePropertyChanged("ZipFileName")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RemoteFileInfo keeps its own event and raiser, so listeners on a parent object are
            ' not told when the payload's members change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' UploadRequest groups what one upload carries: the payload in UploadFileInfo, type and
    ''' subject codes, an SMS confirmation flag, and nested Business, Reporter and ReportedSoftware
    ''' contracts. Unlike the two result contracts, it carries only codes and no descriptions.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UploadRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.W"& _ 
        "CF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class UploadRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A nested contract compared by reference like the other object members. Editing the
        ''' current Business object in place does not raise Business here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BusinessField As Business
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        ''' <summary>
        ''' FileSubjectCode and FileTypeCode are plain strings sent as given, and empty or Nothing
        ''' values pass through unchecked.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileSubjectCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileTypeCodeField As String
        
        ''' <summary>
        ''' The default is False, and with EmitDefaultValue on, an unset flag is still sent as
        ''' false. A receiver cannot tell "not set" from "not required".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsSmsConfirmationRequiredField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportedSoftwareField As ReportedSoftware
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporterField As Reporter
        
        ''' <summary>
        ''' Reuses RemoteFileInfo, whose own ErrorInfo sits beside this class's ErrorInfo with
        ''' nothing keeping them consistent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UploadFileInfoField As RemoteFileInfo
        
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
                If (Object.ReferenceEquals(Me.BusinessField, value) <> true) Then
                    Me.BusinessField = value
                    Me.RaisePropertyChanged("Business")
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
        Public Property FileSubjectCode() As String
            Get
                Return Me.FileSubjectCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileSubjectCodeField, value) <> true) Then
                    Me.FileSubjectCodeField = value
                    Me.RaisePropertyChanged("FileSubjectCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileTypeCode() As String
            Get
                Return Me.FileTypeCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileTypeCodeField, value) <> true) Then
                    Me.FileTypeCodeField = value
                    Me.RaisePropertyChanged("FileTypeCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsSmsConfirmationRequired() As Boolean
            Get
                Return Me.IsSmsConfirmationRequiredField
            End Get
            Set
                ' Boolean.Equals compares values, so setting True twice in a row raises the event
                ' only on the first assignment.
                If (Me.IsSmsConfirmationRequiredField.Equals(value) <> true) Then
                    Me.IsSmsConfirmationRequiredField = value
                    Me.RaisePropertyChanged("IsSmsConfirmationRequired")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportedSoftware() As ReportedSoftware
            Get
                Return Me.ReportedSoftwareField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportedSoftwareField, value) <> true) Then
                    Me.ReportedSoftwareField = value
                    Me.RaisePropertyChanged("ReportedSoftware")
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UploadFileInfo() As RemoteFileInfo
            Get
                Return Me.UploadFileInfoField
            End Get
            Set
                ' Swapping in a different RemoteFileInfo raises UploadFileInfo even if its
                ' contents match the old one, because only identity is checked.
                If (Object.ReferenceEquals(Me.UploadFileInfoField, value) <> true) Then
                    Me.UploadFileInfoField = value
                    Me.RaisePropertyChanged("UploadFileInfo")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each class has its own copy of this raiser and no shared base class. A change to how
            ' notifications are raised has to be made in all four classes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' UploadReceive is a flat record about a file after upload: name, size, a numeric status with
    ''' its description, type and subject codes with descriptions, a record count, a reference and
    ''' the upload date. It nests no RemoteFileInfo, so it carries no file bytes. It shares several
    ''' member names with DownloadFileInfo but is a separate type, and nothing converts between
    ''' them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UploadReceive", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.W"& _ 
        "CF.BTLWCFB2BServices"),  _
     System.SerializableAttribute()>  _
    Public Class UploadReceive
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorInfoField As ErrorInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        ''' <summary>
        ''' A Long, distinct from RemoteFileInfo.Length, and nothing here ties the two together.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileSizeField As Long
        
        ''' <summary>
        ''' An Integer defaulting to 0. An unset status is serialized as 0 and is indistinguishable
        ''' from a real status of 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileStatusCodeField As Integer
        
        ''' <summary>
        ''' The description is stored separately from FileStatusCode, and nothing here keeps the
        ''' pair consistent when only one of them is assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileStatusDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileSubjectCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileSubjectDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileTypeCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileTypeDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberOfRecordsForTextFilesField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReferenceField As String
        
        ''' <summary>
        ''' Subject to the same tick-only Date comparison, so a change in Kind alone does not update
        ''' UploadDate.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UploadDateField As Date
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' As in the other contracts, this setter neither compares nor notifies, which
                ' keeps serializer writes to it silent.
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
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileSize() As Long
            Get
                Return Me.FileSizeField
            End Get
            Set
                If (Me.FileSizeField.Equals(value) <> true) Then
                    Me.FileSizeField = value
                    Me.RaisePropertyChanged("FileSize")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileStatusCode() As Integer
            Get
                Return Me.FileStatusCodeField
            End Get
            Set
                ' Integer.Equals compares values. Going from 0 to 2 raises one event, and
                ' assigning 2 again raises none.
                If (Me.FileStatusCodeField.Equals(value) <> true) Then
                    Me.FileStatusCodeField = value
                    Me.RaisePropertyChanged("FileStatusCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileStatusDescription() As String
            Get
                Return Me.FileStatusDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileStatusDescriptionField, value) <> true) Then
                    Me.FileStatusDescriptionField = value
                    Me.RaisePropertyChanged("FileStatusDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileSubjectCode() As String
            Get
                Return Me.FileSubjectCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileSubjectCodeField, value) <> true) Then
                    Me.FileSubjectCodeField = value
                    Me.RaisePropertyChanged("FileSubjectCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileSubjectDescription() As String
            Get
                Return Me.FileSubjectDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileSubjectDescriptionField, value) <> true) Then
                    Me.FileSubjectDescriptionField = value
                    Me.RaisePropertyChanged("FileSubjectDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileTypeCode() As String
            Get
                Return Me.FileTypeCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileTypeCodeField, value) <> true) Then
                    Me.FileTypeCodeField = value
                    Me.RaisePropertyChanged("FileTypeCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileTypeDescription() As String
            Get
                Return Me.FileTypeDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileTypeDescriptionField, value) <> true) Then
                    Me.FileTypeDescriptionField = value
                    Me.RaisePropertyChanged("FileTypeDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumberOfRecordsForTextFiles() As Long
            Get
                Return Me.NumberOfRecordsForTextFilesField
            End Get
            Set
                If (Me.NumberOfRecordsForTextFilesField.Equals(value) <> true) Then
                    Me.NumberOfRecordsForTextFilesField = value
                    Me.RaisePropertyChanged("NumberOfRecordsForTextFiles")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Reference() As String
            Get
                Return Me.ReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReferenceField, value) <> true) Then
                    Me.ReferenceField = value
                    Me.RaisePropertyChanged("Reference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UploadDate() As Date
            Get
                Return Me.UploadDateField
            End Get
            Set
                If (Me.UploadDateField.Equals(value) <> true) Then
                    Me.UploadDateField = value
                    Me.RaisePropertyChanged("UploadDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here see only changes made through this object's own setters, never
        ''' changes inside nested objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created for each raise, so handlers can safely
            ' keep the argument they receive.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
