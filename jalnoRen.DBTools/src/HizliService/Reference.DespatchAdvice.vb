' Defines two message shapes that are exchanged with a web service through the
' DataContractSerializer. One is a single-note wrapper. The other is the input envelope for
' submitting a despatch advice, carrying routing identifiers, draft, preview and update flags, and
' the Irsaliye document itself. Both classes follow one pattern: each data member is a property
' over a private backing field, and its setter writes the field and raises PropertyChanged only
' when the new value differs. Both also keep an ExtensionDataObject, so members the service sends
' but these classes do not declare survive a read-then-write round trip.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace HizliService
    
    ''' <summary>
    ''' The Name and Namespace given to the data contract, not the class name, set the element names
    ''' seen on the wire. Renaming the class is therefore harmless, but changing these strings stops
    ''' the serializer from matching the service's messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="NoteModel", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Models.InvoiceMo"& _
        "dels")>  _
    Public Class NoteModel
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension data out of formatter-based serialization, which the
        ''' Serializable attribute enables. It takes part only in data-contract serialization,
        ''' through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this
        ''' field, leaving Note as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NoteField As String
        
        ''' <summary>
        ''' Hidden from property grids. On read, the serializer stores any unrecognised members
        ''' here, and on write it emits them again unchanged.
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
        Public Property Note() As String
            Get
                Return Me.NoteField
            End Get
            Set
                ' Strings are compared by reference, not content. Assigning the same instance
                ' again raises nothing, but an equal string held in a different instance still
                ' raises PropertyChanged.
                If (Object.ReferenceEquals(Me.NoteField, value) <> true) Then
                    Me.NoteField = value
                    Me.RaisePropertyChanged("Note")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' With no subscribers attached, RaiseEvent does nothing, so the setters cost little when
        ''' nobody listens. Being Protected, it is also available to derived classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<summary>
    '''İrsaliye için
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InputDespatchAdviceModel", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Services")>  _
    Public Class InputDespatchAdviceModel
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Filled and read back in the same way as the extension data in NoteModel, keeping unknown
        ''' service members across a round trip.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' When the element is absent on deserialization, this stays at the Integer default of 0,
        ''' which is indistinguishable from an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AppTypeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DestinationIdentifierField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DestinationUrnField As String
        
        ''' <summary>
        ''' The Boolean flags default to False when missing from the incoming message, so an absent
        ''' flag reads as off.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsDraftField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsDraftSendField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsPreviewField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LocalIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SourceUrnField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UpdateDocumentField As Boolean
        
        ''' <summary>
        ''' Holds the despatch document itself; it stays Nothing when the message does not carry
        ''' one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private irsaliyeField As Irsaliye
        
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
        Public Property AppType() As Integer
            Get
                Return Me.AppTypeField
            End Get
            Set
                ' Value types are compared with Equals. Setting IsDraft-style values from False to
                ' False raises no event, while False to True raises exactly one notification.
                If (Me.AppTypeField.Equals(value) <> true) Then
                    Me.AppTypeField = value
                    ' The string passed must match the property name exactly, because bindings and
                    ' listeners look up the changed property by this name.
                    Me.RaisePropertyChanged("AppType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DestinationIdentifier() As String
            Get
                Return Me.DestinationIdentifierField
            End Get
            Set
                ' Uses the same reference comparison as Note, so an equal-content string from
                ' another instance still counts as a change.
                If (Object.ReferenceEquals(Me.DestinationIdentifierField, value) <> true) Then
                    Me.DestinationIdentifierField = value
                    Me.RaisePropertyChanged("DestinationIdentifier")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DestinationUrn() As String
            Get
                Return Me.DestinationUrnField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DestinationUrnField, value) <> true) Then
                    Me.DestinationUrnField = value
                    Me.RaisePropertyChanged("DestinationUrn")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsDraft() As Boolean
            Get
                Return Me.IsDraftField
            End Get
            Set
                If (Me.IsDraftField.Equals(value) <> true) Then
                    Me.IsDraftField = value
                    Me.RaisePropertyChanged("IsDraft")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsDraftSend() As Boolean
            Get
                Return Me.IsDraftSendField
            End Get
            Set
                If (Me.IsDraftSendField.Equals(value) <> true) Then
                    Me.IsDraftSendField = value
                    Me.RaisePropertyChanged("IsDraftSend")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsPreview() As Boolean
            Get
                Return Me.IsPreviewField
            End Get
            Set
                If (Me.IsPreviewField.Equals(value) <> true) Then
                    Me.IsPreviewField = value
                    Me.RaisePropertyChanged("IsPreview")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LocalId() As String
            Get
                Return Me.LocalIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LocalIdField, value) <> true) Then
                    Me.LocalIdField = value
                    Me.RaisePropertyChanged("LocalId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SourceUrn() As String
            Get
                Return Me.SourceUrnField
            End Get
            Set
                ' Like DestinationUrn, this is a plain string passed through unchecked; any value,
                ' including Nothing, is stored and serialized as given.
                If (Object.ReferenceEquals(Me.SourceUrnField, value) <> true) Then
                    Me.SourceUrnField = value
                    Me.RaisePropertyChanged("SourceUrn")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UpdateDocument() As Boolean
            Get
                Return Me.UpdateDocumentField
            End Get
            Set
                If (Me.UpdateDocumentField.Equals(value) <> true) Then
                    Me.UpdateDocumentField = value
                    Me.RaisePropertyChanged("UpdateDocument")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A DataMember without a Name uses the property name as its element name. The lowercase
        ''' spelling irsaliye is therefore part of the wire contract and cannot be changed safely.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property irsaliye() As Irsaliye
            Get
                Return Me.irsaliyeField
            End Get
            Set
                ' Only replacing the Irsaliye object raises an event. Changing fields inside the
                ' existing object leaves this model silent.
                If (Object.ReferenceEquals(Me.irsaliyeField, value) <> true) Then
                    Me.irsaliyeField = value
                    Me.RaisePropertyChanged("irsaliye")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class funnels its notification through here, raising one event per
        ''' actual change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
