' Defines three WCF data contracts that a service client serializes to and from a remote service:
' a document-cancellation request, a document-objection request and a buyer party record. Each
' class keeps its values in private backing fields and exposes them through DataMember properties.
' A setter raises PropertyChanged only when it actually replaces the stored value. Unknown XML
' members received from the service are kept in ExtensionData, so they survive a read, modify and
' send round trip. The classes share no state, and a caller only fills a new instance and passes
' it to the proxy, with no required call order.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace HizliService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CancelDocumentInput", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Models.EArsiv")>  _
    Partial Public Class CancelDocumentInput
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements the DataContractSerializer read but could not map to a property, and
        ''' writes them back on the next serialization; NonSerialized keeps it out of the path used
        ''' by formatters that honour SerializableAttribute.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a SerializableAttribute formatter accept a stream that lacks this
        ''' field, leaving it at its default: 0 for Integer and Nothing for the strings below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AppTypeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CancelDateField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CancelReasonField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentUuidField As String
        
        ''' <summary>
        ''' Browsable(False) hides this from property grids and design-time binding lists, since it
        ''' holds IExtensibleDataObject plumbing rather than user data.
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
        ''' With no Name, Order or IsRequired given, the member is sent as an element named
        ''' "AppType", is optional, and is ordered alphabetically among the members; renaming the
        ''' property renames the XML element the service must match.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AppType() As Integer
            Get
                Return Me.AppTypeField
            End Get
            Set
                ' Integers compare by value: setting 3 over a stored 3 does nothing, while setting
                ' 5 stores it and raises PropertyChanged("AppType"), so bindings see each real
                ' change once.
                If (Me.AppTypeField.Equals(value) <> true) Then
                    Me.AppTypeField = value
                    Me.RaisePropertyChanged("AppType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CancelDate() As String
            Get
                Return Me.CancelDateField
            End Get
            Set
                ' Strings compare by reference, not by content: assigning the same instance does
                ' nothing, but a separate string with identical text, or Nothing over a value, is
                ' stored and raises the event. No parsing or format check happens here, so any
                ' date text passes through as given.
                If (Object.ReferenceEquals(Me.CancelDateField, value) <> true) Then
                    Me.CancelDateField = value
                    Me.RaisePropertyChanged("CancelDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CancelReason() As String
            Get
                Return Me.CancelReasonField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CancelReasonField, value) <> true) Then
                    Me.CancelReasonField = value
                    Me.RaisePropertyChanged("CancelReason")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentUuid() As String
            Get
                Return Me.DocumentUuidField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DocumentUuidField, value) <> true) Then
                    Me.DocumentUuidField = value
                    Me.RaisePropertyChanged("DocumentUuid")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden PropertyChangedEvent delegate field, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Setters call this only after the field is updated, so a handler that reads the property
        ''' sees the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local before the Nothing test means a handler removed on
            ' another thread between the test and the call cannot turn the invocation into a null
            ' dereference.
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ObjectDocumentInput", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Models.EArsiv")>  _
    Partial Public Class ObjectDocumentInput
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Plays the same extension-data role as in CancelDocumentInput; each instance has its own
        ''' store, so unknown members read for one request are not carried into another.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AppTypeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentUuidField As String
        
        ''' <summary>
        ''' ObjectionDate and ObjectionDocumentNo are kept as plain text, so nothing in this class
        ''' converts, trims or validates them before they are sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ObjectionDateField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ObjectionDocumentNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ObjectionReasonField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ObjectionTypeField As String
        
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
                ' Uses the same value check as CancelDocumentInput.AppType, so assigning an
                ' unchanged number raises nothing.
                If (Me.AppTypeField.Equals(value) <> true) Then
                    Me.AppTypeField = value
                    Me.RaisePropertyChanged("AppType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentUuid() As String
            Get
                Return Me.DocumentUuidField
            End Get
            Set
                ' Because the comparison is by reference, reassigning a freshly built UUID string
                ' with the same text still raises PropertyChanged("DocumentUuid").
                If (Object.ReferenceEquals(Me.DocumentUuidField, value) <> true) Then
                    Me.DocumentUuidField = value
                    Me.RaisePropertyChanged("DocumentUuid")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ObjectionDate() As String
            Get
                Return Me.ObjectionDateField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ObjectionDateField, value) <> true) Then
                    Me.ObjectionDateField = value
                    Me.RaisePropertyChanged("ObjectionDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ObjectionDocumentNo() As String
            Get
                Return Me.ObjectionDocumentNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ObjectionDocumentNoField, value) <> true) Then
                    Me.ObjectionDocumentNoField = value
                    Me.RaisePropertyChanged("ObjectionDocumentNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ObjectionReason() As String
            Get
                Return Me.ObjectionReasonField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ObjectionReasonField, value) <> true) Then
                    Me.ObjectionReasonField = value
                    Me.RaisePropertyChanged("ObjectionReason")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ObjectionType() As String
            Get
                Return Me.ObjectionTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ObjectionTypeField, value) <> true) Then
                    Me.ObjectionTypeField = value
                    Me.RaisePropertyChanged("ObjectionType")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Handlers run synchronously on the setter's thread in subscription order, and an
            ' exception thrown by one propagates out of the property setter after the field has
            ' already changed.
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BuyerCustomerParty", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Models.InvoiceModels")>  _
    Partial Public Class BuyerCustomerParty
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This contract's Namespace differs from the two EArsiv inputs, so its elements are
        ''' qualified differently on the wire; the Name and Namespace attribute values, not the VB
        ''' class names, are what the service matches.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A fresh instance leaves all four strings as Nothing, which the DataContractSerializer
        ''' writes as nil elements because EmitDefaultValue is not turned off.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CityNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentificationIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartyNameField As String
        
        ''' <summary>
        ''' Exposes the per-instance extension store required by IExtensibleDataObject; the
        ''' serializer sets it during reads and reads it back during writes.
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
        Public Property CityName() As String
            Get
                Return Me.CityNameField
            End Get
            Set
                ' Assigning Nothing over a stored city name counts as a change and raises the
                ' event, and so does a new string equal in text to the old one.
                If (Object.ReferenceEquals(Me.CityNameField, value) <> true) Then
                    Me.CityNameField = value
                    Me.RaisePropertyChanged("CityName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CountryName() As String
            Get
                Return Me.CountryNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CountryNameField, value) <> true) Then
                    Me.CountryNameField = value
                    Me.RaisePropertyChanged("CountryName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IdentificationID is free text here; nothing checks its length, characters or digits
        ''' before serialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdentificationID() As String
            Get
                Return Me.IdentificationIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdentificationIDField, value) <> true) Then
                    Me.IdentificationIDField = value
                    Me.RaisePropertyChanged("IdentificationID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PartyName() As String
            Get
                Return Me.PartyNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PartyNameField, value) <> true) Then
                    Me.PartyNameField = value
                    Me.RaisePropertyChanged("PartyName")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Each raise builds new event arguments carrying the literal name passed by the
            ' setter, so renaming a property also requires updating that string, or listeners will
            ' watch a name that no longer exists.
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
