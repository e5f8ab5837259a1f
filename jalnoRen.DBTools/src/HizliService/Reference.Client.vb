Namespace HizliService
    
    ''' <summary>
    ''' The service contract, with the one operation the library calls (Cari.CariEFaturaMukellefSorgula).
    ''' The endpoint in the host's config names this contract as "HizliService.IHizliService".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="HizliService.IHizliService")>  _
    Public Interface IHizliService
        
        ''' <summary>
        ''' The Action and ReplyAction URIs must match what the service expects. WCF sends Action as
        ''' the request's SOAP action and matches the reply against ReplyAction, so changing either
        ''' string breaks the call even if the method keeps its name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IHizliService/GetGibUserList", ReplyAction:="http://tempuri.org/IHizliService/GetGibUserListResponse")>  _
        Function GetGibUserList(ByVal TIP As Integer, ByVal PK As String, ByVal VERGINO As String) As GibUserList
    End Interface
    
    ''' <summary>
    ''' Joins the contract with IClientChannel, so one reference from a ChannelFactory can both make
    ''' the call and be closed, aborted or disposed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Interface IHizliServiceChannel
        Inherits IHizliService, System.ServiceModel.IClientChannel
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class HizliServiceClient
        Inherits System.ServiceModel.ClientBase(Of IHizliService)
        Implements IHizliService
        
        ''' <summary>
        ''' Takes the endpoint for IHizliService from the application's config file.
        ''' </summary>
        Public Sub New()
            ' ClientBase looks up the config endpoint whose contract is
            ' "HizliService.IHizliService". If there is no such endpoint, or there are several,
            ' the constructor throws.
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Picks the config endpoint by its name attribute. Use this overload when the config
            ' holds more than one endpoint for this contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Builds the client from code alone, with no config lookup. Both the binding and the
            ' address must be given, so the URL can be decided at run time.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        Public Function GetGibUserList(ByVal TIP As Integer, ByVal PK As String, ByVal VERGINO As String) As GibUserList Implements IHizliService.GetGibUserList
            ' The channel is opened on first use, and each call is one blocking request-reply
            ' bounded by the binding's SendTimeout. A service fault reaches the caller as a
            ' FaultException. After a communication failure the channel is faulted, and further
            ' calls on this client fail. In that case Abort it and make a new one.
            Return MyBase.Channel.GetGibUserList(TIP, PK, VERGINO)
        End Function
    End Class
    
    ''' <summary>
    ''' One entry of GibUserList.gibUserLists. Cari reads Title, Type, Identifier and Alias of the
    ''' first entry by late binding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GibUser", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")>  _
    Partial Public Class GibUser
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' NonSerialized keeps this field out of binary serialization of the Serializable class.
        ''' The data-contract serializer reaches it through the ExtensionData property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds the elements the service sent that this contract does not declare, so they survive
        ''' if the object is serialized again. Browsable(False) hides it from property grids.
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
        ''' The brackets are only because Alias is a VB keyword; the wire name stays "Alias". With
        ''' no Order set, members are serialized alphabetically: Alias, Identifier, Title, Type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property [Alias]() As String
        
        ''' <summary>
        ''' No member has IsRequired set, so a missing element leaves its property Nothing rather
        ''' than failing deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Identifier() As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Title() As String
        
        ''' <summary>
        ''' Bracketed because Type is a VB keyword; the element name is still "Type".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property [Type]() As String
    End Class
    
    ''' <summary>
    ''' Element and base types named by the other parts; no member of them is used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Document", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")>  _
    Partial Public Class Document
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GibUserAliasCreation", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")>  _
    Partial Public Class GibUserAliasCreation
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UserXml", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")>  _
    Partial Public Class UserXml
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Irsaliye", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")>  _
    Partial Public Class Irsaliye
    End Class
    
    ''' <summary>
    ''' Responses listed as KnownType on ResponseMessage; no member of their own is used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InvoiceIdAndDateModel", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")>  _
    Partial Public Class InvoiceIdAndDateModel
        Inherits ResponseMessage
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MailSendOut", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")>  _
    Partial Public Class MailSendOut
        Inherits ResponseMessage
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EntResponseUser", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")>  _
    Partial Public Class EntResponseUser
        Inherits ResponseMessage
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="KrediRaporOutput", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")>  _
    Partial Public Class KrediRaporOutput
        Inherits ResponseMessage
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CreditInfo", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")>  _
    Partial Public Class CreditInfo
        Inherits ResponseMessage
    End Class
    
End Namespace
