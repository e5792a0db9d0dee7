' Defines the request and response objects exchanged with a remote service through data-contract
' serialization. The requests are HalIciIsyeriIstek and IsletmeTurleriIstek. Each response class
' (UlkelerCevap, HalIciIsyeriCevap, IsletmeTurleriCevap) carries an Integer HataKodu, a String
' Mesaj and a List of item objects, and UlkeDTO and HalIciIsyeriDTO describe the items. A request
' is written out by the serializer, and a reply is read into the matching response class, whose
' list is filled with the item type. Each class keeps unrecognized incoming members in
' ExtensionData and raises PropertyChanged through its own RaisePropertyChanged when a data setter
' stores a different value. No state is shared between the classes.
Option Strict On
Option Explicit On


Namespace GenelServiceReference
    
    ''' <summary>
    ''' The Name and Namespace arguments, not the class name, set the XML element name and namespace
    ''' the serializer matches. Renaming the class leaves the wire form alone, but editing either
    ''' argument stops replies from being read into this type. DebuggerStepThrough makes the
    ''' debugger step over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UlkelerCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.ServiceContract"),  _
     System.Serializable()>  _
    Public Class UlkelerCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this store out of formatter-based serialization, which the
        ''' Serializable attribute enables. The data-contract serializer reaches it only through the
        ''' ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this
        ''' field. If a data-contract reply omits HataKodu, the field stays at 0, so an absent value
        ''' and a real 0 look the same.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        ''' <summary>
        ''' A missing Mesaj element leaves this Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String
        
        ''' <summary>
        ''' If the Ulkeler element is missing, this stays Nothing rather than an empty list, so
        ''' readers must check for Nothing before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UlkelerField As System.Collections.Generic.List(Of UlkeDTO)
        
        ''' <summary>
        ''' Holds members the serializer found in incoming XML but could not map to a property.
        ''' Writing the object out again emits them, so a reply that is read and then resent keeps
        ''' data this class does not declare. Browsable(false) hides it from property grids, and its
        ''' setter raises no change event.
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
        ''' DataMember without a Name uses the property name as the element name, and members
        ''' without an Order are written alphabetically. Renaming HataKodu therefore changes its
        ''' element name and may change its position on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HataKodu() As Integer
            Get
                Return Me.HataKoduField
            End Get
            Set
                ' Integers compare by value. Setting 5 over 0 raises one "HataKodu" event, and
                ' setting 5 again raises none.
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
                ' Strings compare by reference, not by text. If Mesaj holds "abc" and a separately
                ' built string with the same characters is assigned, ReferenceEquals is False, so
                ' the field is replaced and the event fires. Assigning Nothing over Nothing raises
                ' nothing.
                If (Object.ReferenceEquals(Me.MesajField, value) <> true) Then
                    Me.MesajField = value
                    Me.RaisePropertyChanged("Mesaj")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ulkeler() As System.Collections.Generic.List(Of UlkeDTO)
            Get
                Return Me.UlkelerField
            End Get
            Set
                ' Replacing the list with a different instance raises "Ulkeler". Adding items to
                ' or removing them from the held list goes unnoticed here and raises no event.
                If (Object.ReferenceEquals(Me.UlkelerField, value) <> true) Then
                    Me.UlkelerField = value
                    Me.RaisePropertyChanged("Ulkeler")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers get the name of each data property whose setter stored a different value.
        ''' Changes to ExtensionData are never reported.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters behave the same with
            ' or without subscribers. The string passed must match the property name exactly,
            ' because listeners match on it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One item of the Ulkeler list. Its contract namespace ends in Model, not ServiceContract like
    ''' the response classes, and it must stay exactly as declared for list items to be read into
    ''' this type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UlkeDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.Model")>  _
    Public Class UlkeDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each item keeps its own extension store, so unknown members on every UlkeDTO survive a
        ''' round trip separately.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Id stays 0 when the incoming item has no Id element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UlkeAdiField As String
        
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
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' A changed Id, for example 12 to 13, raises "Id" once. Reassigning 13 raises
                ' nothing.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UlkeAdi() As String
            Get
                Return Me.UlkeAdiField
            End Get
            Set
                ' As with Mesaj, the same text in a new string instance still counts as a change
                ' here.
                If (Object.ReferenceEquals(Me.UlkeAdiField, value) <> true) Then
                    Me.UlkeAdiField = value
                    Me.RaisePropertyChanged("UlkeAdi")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class has its own copy of this helper, so the sender passed with the event is
        ''' always the instance whose setter ran.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request carrying one member, TcKimlikVergiNo. If it is still Nothing when serialized, the
    ''' member is written as a nil element rather than left out.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="HalIciIsyeriIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.ServiceContract"),  _
     System.Serializable()>  _
    Public Class HalIciIsyeriIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' No format check happens here, so whatever string is assigned is sent as is.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TcKimlikVergiNoField As String
        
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
        ''' HalIciIsyeriDTO has a member with the same name. The two are separate fields, and
        ''' nothing here links the request value to the returned items.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TcKimlikVergiNo() As String
            Get
                Return Me.TcKimlikVergiNoField
            End Get
            Set
                ' Only a new string reference triggers the store and the "TcKimlikVergiNo" event.
                If (Object.ReferenceEquals(Me.TcKimlikVergiNoField, value) <> true) Then
                    Me.TcKimlikVergiNoField = value
                    Me.RaisePropertyChanged("TcKimlikVergiNo")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for a HalIciIsyeriIstek, with the same three-member shape as UlkelerCevap but items
    ''' typed HalIciIsyeriDTO. Members are written alphabetically: HataKodu, Isyerleri, Mesaj.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="HalIciIsyeriCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.ServiceContract"),  _
     System.Serializable()>  _
    Public Class HalIciIsyeriCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to 0 when the reply has no HataKodu element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        ''' <summary>
        ''' Isyerleri is Nothing when the reply omits the element, and an empty list when the
        ''' element is present with no items. Readers must handle both cases.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsyerleriField As System.Collections.Generic.List(Of HalIciIsyeriDTO)
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HataKodu() As Integer
            Get
                Return Me.HataKoduField
            End Get
            Set
                ' Assigning 0 to a fresh instance raises nothing, because the field already starts
                ' at 0.
                If (Me.HataKoduField.Equals(value) <> true) Then
                    Me.HataKoduField = value
                    Me.RaisePropertyChanged("HataKodu")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Isyerleri() As System.Collections.Generic.List(Of HalIciIsyeriDTO)
            Get
                Return Me.IsyerleriField
            End Get
            Set
                ' Assigning the same list object back after editing it raises no event. To make
                ' listeners refresh, a caller must assign a different list instance.
                If (Object.ReferenceEquals(Me.IsyerleriField, value) <> true) Then
                    Me.IsyerleriField = value
                    Me.RaisePropertyChanged("Isyerleri")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Mesaj() As String
            Get
                Return Me.MesajField
            End Get
            Set
                ' Setting Mesaj to Nothing after it held a string raises "Mesaj", because the
                ' references differ.
                If (Object.ReferenceEquals(Me.MesajField, value) <> true) Then
                    Me.MesajField = value
                    Me.RaisePropertyChanged("Mesaj")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One item of Isyerleri, in the Model contract namespace. On the wire its members come
    ''' alphabetically as HalAdi, HalId, Id, IsyeriAdi, TcKimlikVergiNo, the same order as the field
    ''' declarations.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="HalIciIsyeriDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.Model")>  _
    Public Class HalIciIsyeriDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HalAdiField As String
        
        ''' <summary>
        ''' HalId and Id are separate Integer fields. Both default to 0 when missing, and nothing
        ''' here ties HalId to HalAdi.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HalIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsyeriAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TcKimlikVergiNoField As String
        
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
        Public Property HalAdi() As String
            Get
                Return Me.HalAdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HalAdiField, value) <> true) Then
                    Me.HalAdiField = value
                    Me.RaisePropertyChanged("HalAdi")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Renaming this property would rename its element, so incoming HalId values would no
        ''' longer reach it and it would stay 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HalId() As Integer
            Get
                Return Me.HalIdField
            End Get
            Set
                ' Moving HalId from 3 to 4 raises "HalId" once, independent of Id and its own
                ' event.
                If (Me.HalIdField.Equals(value) <> true) Then
                    Me.HalIdField = value
                    Me.RaisePropertyChanged("HalId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsyeriAdi() As String
            Get
                Return Me.IsyeriAdiField
            End Get
            Set
                ' String members here use the reference check, so setting IsyeriAdi to a rebuilt
                ' copy of its current text still raises "IsyeriAdi".
                If (Object.ReferenceEquals(Me.IsyeriAdiField, value) <> true) Then
                    Me.IsyeriAdiField = value
                    Me.RaisePropertyChanged("IsyeriAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TcKimlikVergiNo() As String
            Get
                Return Me.TcKimlikVergiNoField
            End Get
            Set
                ' This value is compared and stored independently of the request field with the
                ' same name.
                If (Object.ReferenceEquals(Me.TcKimlikVergiNoField, value) <> true) Then
                    Me.TcKimlikVergiNoField = value
                    Me.RaisePropertyChanged("TcKimlikVergiNo")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The event arguments carry only the name, not the old or new value, so listeners read the
        ''' current value back through the property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with no data members. It serializes to an empty element in its contract namespace
    ''' and carries only ExtensionData, which is Nothing unless an earlier deserialization filled
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IsletmeTurleriIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.ServiceContract"),  _
     System.Serializable()>  _
    Public Class IsletmeTurleriIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' This is the only member the serializer reads or writes for this class, and only through
        ''' the extension-data mechanism.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for IsletmeTurleriIstek, holding HataKodu, IsletmeTurleri and Mesaj in that
    ''' alphabetical wire order, with items typed IsletmeTuruDTO.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IsletmeTurleriCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.ServiceContract"),  _
     System.Serializable()>  _
    Public Class IsletmeTurleriCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        ''' <summary>
        ''' IsletmeTuruDTO sets the type each list item is read into. The field is Nothing when the
        ''' element is absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsletmeTurleriField As System.Collections.Generic.List(Of IsletmeTuruDTO)
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HataKodu() As Integer
            Get
                Return Me.HataKoduField
            End Get
            Set
                ' Reading a reply with HataKodu 2 assigns the field directly. Afterwards, only
                ' setter calls with a value other than 2 raise "HataKodu".
                If (Me.HataKoduField.Equals(value) <> true) Then
                    Me.HataKoduField = value
                    Me.RaisePropertyChanged("HataKodu")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsletmeTurleri() As System.Collections.Generic.List(Of IsletmeTuruDTO)
            Get
                Return Me.IsletmeTurleriField
            End Get
            Set
                ' Only a different list reference is stored and reported. Edits made through the
                ' returned list change the held data without any event.
                If (Object.ReferenceEquals(Me.IsletmeTurleriField, value) <> true) Then
                    Me.IsletmeTurleriField = value
                    Me.RaisePropertyChanged("IsletmeTurleri")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Mesaj() As String
            Get
                Return Me.MesajField
            End Get
            Set
                ' Text equality is not checked, so listeners may get "Mesaj" events for
                ' assignments that leave the visible text unchanged.
                If (Object.ReferenceEquals(Me.MesajField, value) <> true) Then
                    Me.MesajField = value
                    Me.RaisePropertyChanged("Mesaj")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed by each setter is the property's own name. It must match exactly for
        ''' listeners that filter on PropertyName.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
