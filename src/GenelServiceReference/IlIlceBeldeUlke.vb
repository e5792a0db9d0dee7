Option Strict On
Option Explicit On


Namespace GenelServiceReference
    
    ''' <summary>
    ''' The service reference tool regenerates this file, so hand edits here are overwritten when
    ''' the reference is updated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IlDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.Model"),  _
     System.SerializableAttribute()>  _
    Public Class IlDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Binary serialization skips this field, so unknown members kept from a data contract read
        ''' are lost if the object goes through the formatter. The data contract path keeps them in
        ''' ExtensionData and writes them back out on send.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept a payload that lacks this field. In
        ''' that case Id stays at its default of 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IlAdiField As String
        
        ''' <summary>
        ''' Hidden from property browsers so only the contract members show when the object is
        ''' inspected or bound in designers.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns the bag of members the data contract serializer read but could not map
                ' to a property. On a newly constructed object it is Nothing until a read or a
                ' caller assigns it.
                Return Me.extensionDataField
            End Get
            Set
                ' Unlike the data members, assigning here raises no notice, so bindings never
                ' learn that the extension data changed. Assigning Nothing drops the kept members,
                ' and they are then not written back on the next send.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Name given, the wire name is the property name, so renaming this property
        ''' changes the contract. With no Order given, the data contract serializer writes members
        ''' alphabetically. That is why each class lists its members in alphabetical order, for
        ''' example BeldeAdi before Id.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                ' The getter only reads the field and never raises a notice. Both an object that
                ' was never set and a payload that left Id out read as 0.
                Return Me.IdField
            End Get
            Set
                ' Integer is compared by value. Writing the same number again neither stores it
                ' nor raises the notice.
                If (Me.IdField.Equals(value) <> true) Then
                    ' The field is written before the notice, so a handler that reads Id inside
                    ' its callback already sees the new value. For example, going from 5 to 7
                    ' stores 7 and then raises one "Id" notice, while 7 to 7 does neither.
                    Me.IdField = value
                    ' Handlers run synchronously on the thread that called the setter. If one of
                    ' them throws, the exception leaves the setter with the new value already
                    ' stored.
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' In ordinal order 'd' sorts before 'l', so Id is written before IlAdi and the element
        ''' order on the wire is Id, IlAdi.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IlAdi() As String
            Get
                Return Me.IlAdiField
            End Get
            Set
                ' Strings are compared by reference, not by text. A new string with the same
                ' characters still counts as a change and raises the notice. Setting Nothing over
                ' Nothing raises nothing.
                If (Object.ReferenceEquals(Me.IlAdiField, value) <> true) Then
                    ' Store first, notify second, as in the Id setter. For example, replacing
                    ' Nothing with a name raises exactly one "IlAdi" notice.
                    Me.IlAdiField = value
                    Me.RaisePropertyChanged("IlAdi")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers attached here are held by this object through the event's backing field, so
        ''' a long-lived IlDTO keeps its handlers reachable until they detach.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Listeners match on the name string, so it must equal the property name exactly, such as
        ''' "Id". A misspelt name raises a notice that no binding picks up.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler is copied to a local before the test, so a handler removed on another
            ' thread between the test and the call cannot leave a Nothing to invoke.
            ' PropertyChangedEvent is the backing field Visual Basic creates for the
            ' PropertyChanged event.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' A Nothing delegate means no handler is attached, and the call is skipped. The setter
            ' has already stored the value either way.
            If (Not (propertyChanged) Is Nothing) Then
                ' Me is passed as the sender, so one handler shared across several objects can
                ' tell which one changed. Each notice allocates a new event args object.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Request type with a single integer member, IlId. Its contract namespace ends in
    ''' ServiceContract, while the DTO item types use one ending in Model. Each class must keep the
    ''' namespace it has, or the serializer will not match the service's elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IlcelerIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class IlcelerIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in IlDTO, the binary formatter does not carry unknown members kept from a data
        ''' contract read.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The OptionalField attribute lets a binary payload without this field still load, with
        ''' IlId left at 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IlIdField As Integer
        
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
        ''' EmitDefaultValue is left at its default, so an unset IlId still goes out on the wire as
        ''' 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IlId() As Integer
            Get
                Return Me.IlIdField
            End Get
            Set
                ' Same value test as IlDTO.Id. For example, setting 3 over 3 skips both the store
                ' and the notice, while 0 to 3 stores 3 and raises "IlId" once.
                If (Me.IlIdField.Equals(value) <> true) Then
                    Me.IlIdField = value
                    Me.RaisePropertyChanged("IlId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Follows the same copy-then-test pattern as IlDTO. Within this class the only name passed
        ''' in is "IlId", which must match the property name exactly.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' An answer carries an error code, a message and a list of IlceDTO. Any of these may be
    ''' absent, and then it keeps its default: 0, Nothing or Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IlcelerCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class IlcelerCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unknown members of an answer are kept here on read and go out again if the same object
        ''' is serialized.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' HataKodu is an Integer, so without a payload value it holds 0, never Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        ''' <summary>
        ''' The getter returns this list itself, not a copy, so code that adds to or clears what it
        ''' gets back changes this answer object directly.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IlcelerField As System.Collections.Generic.List(Of IlceDTO)
        
        ''' <summary>
        ''' Mesaj stays Nothing when the answer has no Mesaj element, which is distinct from an
        ''' empty string sent by the service.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String
        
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
        ''' An answer that leaves out HataKodu reads as 0, which looks the same as an explicit 0
        ''' from the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HataKodu() As Integer
            Get
                Return Me.HataKoduField
            End Get
            Set
                ' Value comparison. For example, 0 to 0 is silent, and 0 to 2 stores 2 and raises
                ' "HataKodu" once.
                If (Me.HataKoduField.Equals(value) <> true) Then
                    Me.HataKoduField = value
                    Me.RaisePropertyChanged("HataKodu")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' An answer that leaves out Ilceler leaves this property as Nothing rather than an empty
        ''' list. Check it for Nothing before enumerating it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ilceler() As System.Collections.Generic.List(Of IlceDTO)
            Get
                ' Hands out the stored reference. Two reads return the same list object, so
                ' changes made through one are visible through the other.
                Return Me.IlcelerField
            End Get
            Set
                ' Only swapping in another list object raises the notice. Adding or removing items
                ' in the current list raises nothing, so listeners bound to Ilceler do not see
                ' those edits.
                If (Object.ReferenceEquals(Me.IlcelerField, value) <> true) Then
                    ' Assigning Nothing over a filled list counts as a change and raises
                    ' "Ilceler". Assigning the same list object back raises nothing, even after
                    ' its items were edited.
                    Me.IlcelerField = value
                    Me.RaisePropertyChanged("Ilceler")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' In ordinal order this answer is written as HataKodu, Ilceler, Mesaj, since 'H' sorts
        ''' before 'I' and 'I' before 'M'.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Mesaj() As String
            Get
                Return Me.MesajField
            End Get
            Set
                ' Same reference test as IlAdi. Replacing a message with Nothing raises "Mesaj"
                ' once, and replacing Nothing with Nothing raises no notice.
                If (Object.ReferenceEquals(Me.MesajField, value) <> true) Then
                    Me.MesajField = value
                    Me.RaisePropertyChanged("Mesaj")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in is one of "HataKodu", "Ilceler" or "Mesaj", each spelt exactly as its
        ''' property so that bindings match.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Item type for IlcelerCevap.Ilceler. It shares the Model contract namespace with IlDTO, and
    ''' list items on the wire are read against this name and namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IlceDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.Model"),  _
     System.SerializableAttribute()>  _
    Public Class IlceDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Without a value from the payload, Id stays at 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' Holds Nothing when the payload has no IlceAdi element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IlceAdiField As String
        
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
        ''' Id is written before IlceAdi because 'd' sorts before 'l', so the element order is Id,
        ''' IlceAdi.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Setting 12 over 12 is silent, and 12 to 15 stores 15 and raises "Id" once.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IlceAdi() As String
            Get
                Return Me.IlceAdiField
            End Get
            Set
                ' Compared by reference as in IlAdi, so a new string with equal text still raises
                ' "IlceAdi".
                If (Object.ReferenceEquals(Me.IlceAdiField, value) <> true) Then
                    Me.IlceAdiField = value
                    Me.RaisePropertyChanged("IlceAdi")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-test pattern as IlDTO. Handlers run before the calling setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Request type with a single integer member, IlceId. It shares the ServiceContract namespace
    ''' with the other request and answer classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BeldelerIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class BeldelerIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Binary reads that lack this field leave IlceId at 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IlceIdField As Integer
        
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
        ''' An unset IlceId goes out as 0, the same as an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IlceId() As Integer
            Get
                Return Me.IlceIdField
            End Get
            Set
                ' Value comparison. For example, 4 to 4 is silent, and 4 to 9 stores 9 and raises
                ' "IlceId".
                If (Me.IlceIdField.Equals(value) <> true) Then
                    Me.IlceIdField = value
                    Me.RaisePropertyChanged("IlceId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Here the only name passed in is "IlceId", which has to match the property exactly.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Answer type with the same three members as IlcelerCevap, but its list holds BeldeDTO items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BeldelerCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class BeldelerCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' As with Ilceler, the getter returns this same list object, not a copy.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BeldelerField As System.Collections.Generic.List(Of BeldeDTO)
        
        ''' <summary>
        ''' HataKodu reads 0 when the answer leaves it out, the same as an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        ''' <summary>
        ''' Nothing when the answer has no Mesaj element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String
        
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
        ''' As with Ilceler, this is Nothing when the answer carries no Beldeler element. Only
        ''' reassigning the list raises the notice.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Beldeler() As System.Collections.Generic.List(Of BeldeDTO)
            Get
                Return Me.BeldelerField
            End Get
            Set
                ' Replacing the list with another object, or with Nothing, raises "Beldeler".
                ' Edits inside the current list do not.
                If (Object.ReferenceEquals(Me.BeldelerField, value) <> true) Then
                    Me.BeldelerField = value
                    Me.RaisePropertyChanged("Beldeler")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' In ordinal order the answer is written as Beldeler, HataKodu, Mesaj, since 'B' sorts
        ''' before 'H' and 'H' before 'M'.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HataKodu() As Integer
            Get
                Return Me.HataKoduField
            End Get
            Set
                ' For example, 0 to 0 is silent, and 0 to 1 stores 1 and raises "HataKodu" once.
                If (Me.HataKoduField.Equals(value) <> true) Then
                    Me.HataKoduField = value
                    Me.RaisePropertyChanged("HataKodu")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Mesaj() As String
            Get
                Return Me.MesajField
            End Get
            Set
                ' Reference comparison as in IlAdi, so a message with equal text in a new string
                ' still raises "Mesaj".
                If (Object.ReferenceEquals(Me.MesajField, value) <> true) Then
                    Me.MesajField = value
                    Me.RaisePropertyChanged("Mesaj")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-test pattern as the other classes, with names limited to "Beldeler",
        ''' "HataKodu" and "Mesaj".
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Item type for BeldelerCevap.Beldeler. It sits in the Model contract namespace with IlDTO and
    ''' IlceDTO.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BeldeDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.Model"),  _
     System.SerializableAttribute()>  _
    Public Class BeldeDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Nothing when the payload has no BeldeAdi element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BeldeAdiField As String
        
        ''' <summary>
        ''' Stays 0 when a binary payload lacks this field.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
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
        Public Property BeldeAdi() As String
            Get
                Return Me.BeldeAdiField
            End Get
            Set
                ' A new string with equal text still counts as a change and raises "BeldeAdi".
                If (Object.ReferenceEquals(Me.BeldeAdiField, value) <> true) Then
                    Me.BeldeAdiField = value
                    Me.RaisePropertyChanged("BeldeAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' For example, 20 to 20 raises nothing, and 20 to 21 stores 21 and raises "Id".
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-test pattern as IlDTO. Handlers see the stored value because the setter
        ''' writes before it calls here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Request type with no data members, so on the wire it is an empty element apart from anything
    ''' kept in ExtensionData. It uses the ServiceContract namespace like the other requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UlkelerIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class UlkelerIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' In this class the extension data is the only state, so any members the service sends for
        ''' this type are carried only through it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Assigning here raises no notice and clears nothing else, because no other field
                ' exists in this class.
                Me.extensionDataField = value
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' A name passed as Nothing or an empty string goes into the event args unchanged, and WPF
        ''' bindings treat either one as a change to every property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
