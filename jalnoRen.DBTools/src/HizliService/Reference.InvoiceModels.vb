' Defines three data contracts that DataContractSerializer (the serializer WCF uses) reads and
' writes in the datacontract.org InvoiceModels namespace: a customer identification, an item
' identification and a per-line tax record. Each class keeps its values in private backing fields
' and exposes them through DataMember properties, and those properties are what go on the wire.
' Each setter stores the value and raises PropertyChanged only when it sees a change, so bound UI
' or listeners are told about real edits only. ExtensionData holds any incoming members these
' classes do not declare, so they survive a read and write-back.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace HizliService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Customer_Identification", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Models.InvoiceModels"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Customer_Identification
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this field out of binary [Serializable] serialization;
        ''' DataContractSerializer reaches the unknown members through the ExtensionData property
        ''' instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field and
        ''' leave it Nothing instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchemeIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueField As String
        
        ''' <summary>
        ''' During deserialization the serializer stores here any elements with no matching
        ''' DataMember, and it writes them back when this object is serialized again. Assigning it
        ''' raises no PropertyChanged, and Browsable(false) hides it from property grids.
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
        Public Property SchemeID() As String
            Get
                Return Me.SchemeIDField
            End Get
            Set
                ' The test is reference identity, not string content. Assigning a separately built
                ' string equal to the current one, such as "ABC" made by concatenation, still
                ' replaces the field and raises the event. Assigning Nothing over Nothing does
                ' neither.
                If (Object.ReferenceEquals(Me.SchemeIDField, value) <> true) Then
                    Me.SchemeIDField = value
                    Me.RaisePropertyChanged("SchemeID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Value() As String
            Get
                Return Me.ValueField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ValueField, value) <> true) Then
                    Me.ValueField = value
                    Me.RaisePropertyChanged("Value")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only from RaisePropertyChanged, after the backing field already holds the new
        ''' value, so handlers that read the property see the updated value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed here must match the property name exactly, so listeners can resolve it.
        ''' When no handler is attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ItemIdentification", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Models.InvoiceModels"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ItemIdentification
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueField As String
        
        ''' <summary>
        ''' This field and its property are spelled with a lowercase "s", unlike SchemeID on
        ''' Customer_Identification.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private schemeIDField As String
        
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
        Public Property Value() As String
            Get
                Return Me.ValueField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ValueField, value) <> true) Then
                    Me.ValueField = value
                    Me.RaisePropertyChanged("Value")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With no Name given, the data member takes the property name "schemeID", so this element
        ''' is spelled differently from Customer_Identification's "SchemeID". XML element names are
        ''' case-sensitive, so renaming either property changes what the serializer expects on the
        ''' wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property schemeID() As String
            Get
                Return Me.schemeIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.schemeIDField, value) <> true) Then
                    Me.schemeIDField = value
                    ' This literal has to follow the lowercase property name. A listener that
                    ' checks for "SchemeID" would never match it.
                    Me.RaisePropertyChanged("schemeID")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LineTax", [Namespace]:="http://schemas.datacontract.org/2004/07/HizliWebApp.Models.InvoiceModels"),  _
     System.SerializableAttribute()>  _
    Partial Public Class LineTax
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The Decimal fields start at 0, not Nothing, so a LineTax whose tax values were never set
        ''' still carries zeros for amount, base and percentage. A missing value cannot be told
        ''' apart from a real zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Tax_AmntField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Tax_BaseField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Tax_CodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Tax_ExemField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Tax_Exem_CodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Tax_NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Tax_PercField As Decimal
        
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
        Public Property Tax_Amnt() As Decimal
            Get
                Return Me.Tax_AmntField
            End Get
            Set
                ' Decimal.Equals compares numeric value, so changing 10.5 to 10.50 counts as no
                ' change. The field keeps the old value with its old scale, and no event is
                ' raised.
                If (Me.Tax_AmntField.Equals(value) <> true) Then
                    Me.Tax_AmntField = value
                    Me.RaisePropertyChanged("Tax_Amnt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tax_Base() As Decimal
            Get
                Return Me.Tax_BaseField
            End Get
            Set
                ' The base uses the same value comparison, so re-assigning an equal base, such as
                ' from a recalculation, leaves listeners unnotified.
                If (Me.Tax_BaseField.Equals(value) <> true) Then
                    Me.Tax_BaseField = value
                    Me.RaisePropertyChanged("Tax_Base")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tax_Code() As String
            Get
                Return Me.Tax_CodeField
            End Get
            Set
                ' The tax code, exemption, exemption code and name setters below use reference
                ' identity, as the string setters in the other classes do, unlike the value
                ' comparison on the Decimal members.
                If (Object.ReferenceEquals(Me.Tax_CodeField, value) <> true) Then
                    Me.Tax_CodeField = value
                    Me.RaisePropertyChanged("Tax_Code")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tax_Exem() As String
            Get
                Return Me.Tax_ExemField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Tax_ExemField, value) <> true) Then
                    Me.Tax_ExemField = value
                    Me.RaisePropertyChanged("Tax_Exem")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tax_Exem_Code() As String
            Get
                Return Me.Tax_Exem_CodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Tax_Exem_CodeField, value) <> true) Then
                    Me.Tax_Exem_CodeField = value
                    Me.RaisePropertyChanged("Tax_Exem_Code")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tax_Name() As String
            Get
                Return Me.Tax_NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Tax_NameField, value) <> true) Then
                    Me.Tax_NameField = value
                    Me.RaisePropertyChanged("Tax_Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tax_Perc() As Decimal
            Get
                Return Me.Tax_PercField
            End Get
            Set
                ' For example, going from 18 to 18.00 raises nothing because the values are equal,
                ' while going from 18 to 8 stores 8 and raises "Tax_Perc". Nothing here
                ' recalculates Tax_Amnt from Tax_Base and Tax_Perc, so callers must keep the three
                ' values consistent themselves.
                If (Me.Tax_PercField.Equals(value) <> true) Then
                    Me.Tax_PercField = value
                    Me.RaisePropertyChanged("Tax_Perc")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class declares its own copy of this helper and event, because the three classes
        ''' share no base type beyond Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
