' Defines the shapes a service client exchanges with a remote product service: data contract
' classes that DataContractSerializer maps to XML, and message contract classes that fix the SOAP
' body layout for two request and reply pairs. The Istek classes carry query input. The Cevap
' classes return HataKodu, Mesaj and a list of DTO items, each DTO describing one entry of that
' list. Every data contract class keeps unknown incoming elements in ExtensionData, so they
' survive a read-then-write round trip, and the ones with data members raise PropertyChanged from
' their setters so bound UI can refresh. The BaseRequestMessageOf classes wrap an Istek with three
' credential strings as ordered body elements, and the BaseResponseMessageOf classes wrap a Sonuc
' with HataKodlari and IslemKodu.
Namespace UrunServiceReference
    
    ''' <summary>
    ''' Has no data members of its own, so it serializes as an empty UretimSekilleriIstek element
    ''' plus anything ExtensionData picked up. The Name and Namespace in the attribute must stay
    ''' identical to what the service expects, or the peer sees a different type.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="UretimSekilleriIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Urun.ServiceContract"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute()>  _
    Public Class UretimSekilleriIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Marked NonSerialized so that binary serialization through the SerializableAttribute path
        ''' skips it. Only DataContractSerializer fills and writes it, through the ExtensionData
        ''' property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' While reading, DataContractSerializer stores every incoming element that matches no data
        ''' member here. It writes them back out when this object is serialized again, so members
        ''' the service adds later are not lost on a round trip. Browsable(false) hides the property
        ''' from property grids.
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
        ''' Raised only from RaisePropertyChanged. With no handlers attached, RaiseEvent does
        ''' nothing, so setters cost little when nothing is bound.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a subclass can notify for its own members. The name passed must match the
        ''' property name exactly, or data bindings listening for that name will not refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the UretimSekilleri query. No member sets Order, so DataContractSerializer writes
    ''' them alphabetically (HataKodu, Mesaj, UretimSekilleri), which here matches declaration
    ''' order. Renaming a property changes both its element name and its position on the wire.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="UretimSekilleriCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Urun.ServiceContract"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute()>  _
    Public Class UretimSekilleriCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a stream without this field deserialize without error, leaving the
        ''' default 0. A reply with no HataKodu element also leaves 0, so 0 cannot be told apart
        ''' from an absent value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String
        
        ''' <summary>
        ''' Stays Nothing until it is assigned or read from an element that is present. The class
        ''' never creates an empty list itself, so code iterating UretimSekilleri must allow for
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimSekilleriField As System.Collections.Generic.List(Of UretimSekliDTO)
        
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
        ''' DataMember sits on the property, so the serializer reads and writes through Get and Set.
        ''' During deserialization the setter runs and raises PropertyChanged, though handlers are
        ''' usually not attached yet.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HataKodu() As Integer
            Get
                Return Me.HataKoduField
            End Get
            Set
                ' Integer value comparison. With HataKodu at 0, assigning 0 again changes nothing
                ' and raises no event, while assigning 5 stores it and raises PropertyChanged with
                ' "HataKodu".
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
                ' Strings are compared by reference, not by content. If Mesaj holds "abc" and a
                ' different String instance with the same text is assigned, the field is replaced
                ' and PropertyChanged fires anyway. Assigning Nothing over Nothing is
                ' reference-equal and raises nothing.
                If (Object.ReferenceEquals(Me.MesajField, value) <> true) Then
                    Me.MesajField = value
                    Me.RaisePropertyChanged("Mesaj")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the list itself, not a copy, so callers that Add or Remove items change this
        ''' object's state directly and no notification is raised.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UretimSekilleri() As System.Collections.Generic.List(Of UretimSekliDTO)
            Get
                Return Me.UretimSekilleriField
            End Get
            Set
                ' Only replacing the list instance raises PropertyChanged. A new List holding the
                ' same three items fires the event, while reassigning the same instance does not.
                If (Object.ReferenceEquals(Me.UretimSekilleriField, value) <> true) Then
                    Me.UretimSekilleriField = value
                    Me.RaisePropertyChanged("UretimSekilleri")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One item of UretimSekilleriCevap.UretimSekilleri. It uses the Model namespace rather than
    ''' the ServiceContract namespace of the Istek and Cevap classes, so its elements are qualified
    ''' differently from the list that holds them. Both namespace strings must stay as the service
    ''' defines them.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="UretimSekliDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Urun.Model"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute()>  _
    Public Class UretimSekliDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Reads as 0 when the element is absent, like any other missing Integer member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimSekliAdiField As String
        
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
                ' Same rule as HataKodu: an equal Integer is ignored, so setting Id from 7 to 7
                ' raises nothing.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UretimSekliAdi() As String
            Get
                Return Me.UretimSekliAdiField
            End Get
            Set
                ' Reference comparison, as with Mesaj. Changing from Nothing to any string always
                ' raises the event.
                If (Object.ReferenceEquals(Me.UretimSekliAdiField, value) <> true) Then
                    Me.UretimSekliAdiField = value
                    Me.RaisePropertyChanged("UretimSekliAdi")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a single Integer, UrunId, as its only data member. A caller that never sets it sends
    ''' 0, because an Integer has no empty state.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UrunCinsleriIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Urun.ServiceContract"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute()>  _
    Public Class UrunCinsleriIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrunIdField As Integer
        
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
        Public Property UrunId() As Integer
            Get
                Return Me.UrunIdField
            End Get
            Set
                ' Raises PropertyChanged with "UrunId" only when the new value differs, for
                ' example from 0 to 42.
                If (Me.UrunIdField.Equals(value) <> true) Then
                    Me.UrunIdField = value
                    Me.RaisePropertyChanged("UrunId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as UretimSekilleriCevap, except that the list is UrunCinsleri of UrunCinsiDTO.
    ''' HataKodu, Mesaj and UrunCinsleri are again written in alphabetical order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UrunCinsleriCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Urun.ServiceContract"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute()>  _
    Public Class UrunCinsleriCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String
        
        ''' <summary>
        ''' Nothing until set or read from a reply, so code reading UrunCinsleri must allow for
        ''' that.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrunCinsleriField As System.Collections.Generic.List(Of UrunCinsiDTO)
        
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
                If (Object.ReferenceEquals(Me.MesajField, value) <> true) Then
                    Me.MesajField = value
                    Me.RaisePropertyChanged("Mesaj")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UrunCinsleri() As System.Collections.Generic.List(Of UrunCinsiDTO)
            Get
                Return Me.UrunCinsleriField
            End Get
            Set
                ' Reference comparison on the list, so in-place changes to its items raise no
                ' event.
                If (Object.ReferenceEquals(Me.UrunCinsleriField, value) <> true) Then
                    Me.UrunCinsleriField = value
                    Me.RaisePropertyChanged("UrunCinsleri")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Item type of UrunCinsleriCevap.UrunCinsleri, in the Model namespace. Without Order values,
    ''' its six members are written in ordinal alphabetical order: Id, Ithalmi, UretimSekliId,
    ''' UrunCinsiAdi, UrunId, UrunKodu. A new member would be placed by its name within that
    ''' sequence.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="UrunCinsiDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Urun.Model"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute()>  _
    Public Class UrunCinsiDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' A Boolean has no absent state, so a missing Ithalmi element reads as False, which cannot
        ''' be told apart from an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IthalmiField As Boolean
        
        ''' <summary>
        ''' A plain Integer. Nothing in this class checks it against any UretimSekliDTO.Id.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimSekliIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrunCinsiAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrunIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrunKoduField As String
        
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
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ithalmi() As Boolean
            Get
                Return Me.IthalmiField
            End Get
            Set
                ' Toggling from False to True raises PropertyChanged with "Ithalmi". Assigning
                ' False when it is already False does not.
                If (Me.IthalmiField.Equals(value) <> true) Then
                    Me.IthalmiField = value
                    Me.RaisePropertyChanged("Ithalmi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UretimSekliId() As Integer
            Get
                Return Me.UretimSekliIdField
            End Get
            Set
                If (Me.UretimSekliIdField.Equals(value) <> true) Then
                    Me.UretimSekliIdField = value
                    Me.RaisePropertyChanged("UretimSekliId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UrunCinsiAdi() As String
            Get
                Return Me.UrunCinsiAdiField
            End Get
            Set
                ' Reference comparison, so an equal text held in a different String instance still
                ' replaces the field and raises the event.
                If (Object.ReferenceEquals(Me.UrunCinsiAdiField, value) <> true) Then
                    Me.UrunCinsiAdiField = value
                    Me.RaisePropertyChanged("UrunCinsiAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UrunId() As Integer
            Get
                Return Me.UrunIdField
            End Get
            Set
                If (Me.UrunIdField.Equals(value) <> true) Then
                    Me.UrunIdField = value
                    Me.RaisePropertyChanged("UrunId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UrunKodu() As String
            Get
                Return Me.UrunKoduField
            End Get
            Set
                ' Same reference rule as UrunCinsiAdi. Setting UrunKodu to Nothing when it holds a
                ' string raises the event.
                If (Object.ReferenceEquals(Me.UrunKoduField, value) <> true) Then
                    Me.UrunKoduField = value
                    Me.RaisePropertyChanged("UrunKodu")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A message contract rather than a data contract. With IsWrapped true, the four body members
    ''' are written inside one element named by WrapperName in WrapperNamespace. Their Order values
    ''' 0 to 3 fix the element sequence, so Istek comes first and UserName last.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_MalinNiteligiIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class BaseRequestMessageOf_MalinNiteligiIstek
        
        ''' <summary>
        ''' Order 0 puts Istek first in the wrapper. Changing any Order value changes the sequence
        ''' the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As MalinNiteligiIstek
        
        ''' <summary>
        ''' Password, ServicePassword and UserName travel as body elements next to Istek, not as
        ''' message headers.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public Password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public ServicePassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
        Public UserName As String
        
        ''' <summary>
        ''' Leaves all four public fields Nothing until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the four arguments into the like-named fields without any check, so Nothing for
        ''' any argument is stored and sent as is.
        ''' </summary>
        Public Sub New(ByVal Istek As MalinNiteligiIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply counterpart of the request wrapper: HataKodlari, IslemKodu and Sonuc are read from the
    ''' wrapper element in Order 0 to 2. They are public fields, so assigning them raises no event.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_MalinNiteligiCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class BaseResponseMessageOf_MalinNiteligiCevap
        
        ''' <summary>
        ''' Can be Nothing if the reply omits the element, because the class never creates an empty
        ''' list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        ''' <summary>
        ''' Nothing here links Sonuc to HataKodlari or IslemKodu, so deciding whether a call failed
        ''' is left to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As MalinNiteligiCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the three arguments directly, with no validation and Nothing allowed for each.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As MalinNiteligiCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    ''' <summary>
    ''' Same wrapper layout as BaseRequestMessageOf_MalinNiteligiIstek, with an UrunlerIstek in
    ''' Istek. The two request wrappers share one WrapperNamespace and differ only by WrapperName
    ''' and the type of Istek.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_UrunlerIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class BaseRequestMessageOf_UrunlerIstek
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As UrunlerIstek
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public Password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public ServicePassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
        Public UserName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the arguments as given. Order 0 to 3 then puts them in the body as Istek,
        ''' Password, ServicePassword, UserName, regardless of parameter order.
        ''' </summary>
        Public Sub New(ByVal Istek As UrunlerIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for the UrunlerIstek request. Its fields are read in Order 0 to 2 from the
    ''' element named BaseResponseMessageOf_UrunlerCevap.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_UrunlerCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class BaseResponseMessageOf_UrunlerCevap
        
        ''' <summary>
        ''' Like the other response wrapper, this list stays Nothing if the reply omits it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As UrunlerCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns HataKodlari, IslemKodu and Sonuc without checks. Only the Sonuc type differs
        ''' from the MalinNiteligi reply wrapper.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As UrunlerCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
End Namespace
