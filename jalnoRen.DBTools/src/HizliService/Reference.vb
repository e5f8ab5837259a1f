' Data contract classes that the data contract serializer maps to and from HizliService messages
' in the HizliWebApp.Services contract namespace. ResponseMessage carries the IsSucceeded flag and
' Message text common to every reply, and each derived class here adds a single payload property:
' a document array, file bytes, a user array, a single user or HTML content. The KnownType
' attributes on ResponseMessage let the serializer accept any listed class wherever a
' ResponseMessage is declared. Each property setter stores a value and raises PropertyChanged only
' when the value differs, and ExtensionData keeps any members not declared here so they survive
' being read and sent again.
Option Strict On
Option Explicit On


Namespace HizliService
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="ResponseMessage", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services"),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DocumentList)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DocumentContent)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(GibUserList)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(GibUserListAliasCreationList)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(GibUserListAliasCreation)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(GibUserListUserXml)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(OutputInvoiceModel)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(OutputDespatchAdviceModel)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(InvoiceIdAndDateModel)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(MailSendOut)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(EntResponseUser)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(KrediRaporOutput)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(CreditInfo))>  _
Partial Public Class ResponseMessage
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' NonSerialized keeps this field out of binary serialization; the data contract serializer
    ''' reaches it through the ExtensionData property instead.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' OptionalField lets binary deserialization succeed when the stream lacks this field, in which
    ''' case it stays False.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IsSucceededField As Boolean
    
    ''' <summary>
    ''' Nothing until it is set or deserialized. Cari reads it through a late-bound RESULT.Message.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MessageField As String
    
    ''' <summary>
    ''' Browsable(false) hides this property from property grids. The serializer fills it with
    ''' unrecognized elements when reading and writes them back out when writing.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            ' Unlike the data members, this setter raises no PropertyChanged.
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IsSucceeded() As Boolean
        Get
            Return Me.IsSucceededField
        End Get
        Set
            ' The Boolean is compared by value, so assigning True twice raises the event only
            ' once.
            If (Me.IsSucceededField.Equals(value) <> true) Then
                Me.IsSucceededField = value
                Me.RaisePropertyChanged("IsSucceeded")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Message() As String
        Get
            Return Me.MessageField
        End Get
        Set
            ' Strings are compared by reference. An equal string held in a different instance
            ' therefore counts as a change and raises the event, while assigning the same instance
            ' does not.
            If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                Me.MessageField = value
                Me.RaisePropertyChanged("Message")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Raised through RaisePropertyChanged, with the property's name, by every data member setter
    ''' in this file.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The handler is copied to a local first, so a handler removed by another thread between
        ' the Nothing check and the call cannot cause a call on Nothing.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' The sender is this instance, and the arguments carry only the property name, not the
            ' old or new value.
            propertyChanged(Me, New  System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="DocumentList", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")> _
Partial Public Class DocumentList
    Inherits ResponseMessage
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private documentsField() As Document
    
    ''' <summary>
    ''' The getter hands back the stored array itself, so changing its elements raises no
    ''' PropertyChanged.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property documents() As Document()
        Get
            Return Me.documentsField
        End Get
        Set
            ' Only assigning a different array reference raises the event.
            If (Object.ReferenceEquals(Me.documentsField, value) <> true) Then
                Me.documentsField = value
                Me.RaisePropertyChanged("documents")
            End If
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="DocumentContent", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")> _
Partial Public Class DocumentContent
    Inherits ResponseMessage
    
    ''' <summary>
    ''' The document file's raw bytes as they arrive in the reply.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private DocumentFileField() As Byte
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DocumentFile() As Byte()
        Get
            Return Me.DocumentFileField
        End Get
        Set
            ' The array is compared by reference, as for documents, so rewriting bytes in place
            ' goes unnoticed.
            If (Object.ReferenceEquals(Me.DocumentFileField, value) <> true) Then
                Me.DocumentFileField = value
                Me.RaisePropertyChanged("DocumentFile")
            End If
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="GibUserList", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")> _
Partial Public Class GibUserList
    Inherits ResponseMessage
    
    ''' <summary>
    ''' Cari.CariEFaturaMukellefSorgula reads Title, Type, Identifier and Alias from only the first
    ''' element of this array.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private gibUserListsField() As GibUser
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property gibUserLists() As GibUser()
        Get
            Return Me.gibUserListsField
        End Get
        Set
            ' Assigning the same array again raises no event.
            If (Object.ReferenceEquals(Me.gibUserListsField, value) <> true) Then
                Me.gibUserListsField = value
                Me.RaisePropertyChanged("gibUserLists")
            End If
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="GibUserListAliasCreationList", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")> _
Partial Public Class GibUserListAliasCreationList
    Inherits ResponseMessage
    
    ''' <summary>
    ''' This has the same member name, gibUserLists, as in GibUserList but holds
    ''' GibUserAliasCreation elements, so late-bound code reading gibUserLists binds to different
    ''' element types depending on which class arrived.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private gibUserListsField() As GibUserAliasCreation
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property gibUserLists() As GibUserAliasCreation()
        Get
            Return Me.gibUserListsField
        End Get
        Set
            ' Change detection works by reference, as in the other array properties.
            If (Object.ReferenceEquals(Me.gibUserListsField, value) <> true) Then
                Me.gibUserListsField = value
                Me.RaisePropertyChanged("gibUserLists")
            End If
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="GibUserListAliasCreation", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")> _
Partial Public Class GibUserListAliasCreation
    Inherits ResponseMessage
    
    ''' <summary>
    ''' This name is singular, gibUserList, yet it still holds an array, in this case of UserXml.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private gibUserListField() As UserXml
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property gibUserList() As UserXml()
        Get
            Return Me.gibUserListField
        End Get
        Set
            If (Object.ReferenceEquals(Me.gibUserListField, value) <> true) Then
                Me.gibUserListField = value
                Me.RaisePropertyChanged("gibUserList")
            End If
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="GibUserListUserXml", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")> _
Partial Public Class GibUserListUserXml
    Inherits ResponseMessage
    
    ''' <summary>
    ''' A single UserXml rather than an array, unlike the other user-list classes.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private gibUserField As UserXml
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property gibUser() As UserXml
        Get
            Return Me.gibUserField
        End Get
        Set
            ' Replacing the object with a different instance raises the event; changes inside the
            ' same instance do not.
            If (Object.ReferenceEquals(Me.gibUserField, value) <> true) Then
                Me.gibUserField = value
                Me.RaisePropertyChanged("gibUser")
            End If
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="OutputInvoiceModel", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")> _
Partial Public Class OutputInvoiceModel
    Inherits ResponseMessage
    
    ''' <summary>
    ''' Reply content delivered as one HTML string.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private HtmlContentField As String
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HtmlContent() As String
        Get
            Return Me.HtmlContentField
        End Get
        Set
            ' Reference comparison means an identical HTML string held in a new instance still
            ' raises the event.
            If (Object.ReferenceEquals(Me.HtmlContentField, value) <> true) Then
                Me.HtmlContentField = value
                Me.RaisePropertyChanged("HtmlContent")
            End If
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="OutputDespatchAdviceModel", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")> _
Partial Public Class OutputDespatchAdviceModel
    Inherits ResponseMessage
    
    ''' <summary>
    ''' Same shape as OutputInvoiceModel; the distinct contract name is what lets the serializer
    ''' tell the two replies apart.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private HtmlContentField As String
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HtmlContent() As String
        Get
            Return Me.HtmlContentField
        End Get
        Set
            ' Behaves like the invoice model's setter, raising PropertyChanged under the name
            ' HtmlContent.
            If (Object.ReferenceEquals(Me.HtmlContentField, value) <> true) Then
                Me.HtmlContentField = value
                Me.RaisePropertyChanged("HtmlContent")
            End If
        End Set
    End Property
End Class

End Namespace
