' Defines the data contracts and message contracts that a System.ServiceModel client sends to and
' receives from a SOAP service. The data-contract classes keep payload values in private fields
' behind properties. Each setter stores a new value and raises PropertyChanged only when the value
' counts as different. Each of these classes also keeps an ExtensionData slot, so incoming
' elements it does not know survive a round trip. The message-contract classes wrap one request
' payload together with UserName, Password and ServicePassword, or one response payload together
' with HataKodlari and IslemKodu, as public fields in a fixed Order. BelgeTipleriCevap nests a
' list of BelgeTipiDTO, and the other payload types appear only by name.
Option Strict On
Option Explicit On

Namespace BildirimServiceReference
    
    ''' <summary>
    ''' Its twelve DataMember properties carry no Name or Order. DataContractSerializer therefore
    ''' writes them under their property names in ordinal alphabetical order: KayitTarihi, MalinAdi,
    ''' MalinCinsAdi, MalinEskiFiyati, MalinKodu, MalinKunyeNo, MalinSatisFiyati,
    ''' UreticisininAdUnvani, UretimSekliAdi, UretimSekliId, UretimTarihi, UretimYeri. Renaming a
    ''' property changes its element name and can move its position, so the XML no longer matches
    ''' the service's. DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BildirimEtiketDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.Model"),  _
     System.SerializableAttribute()>  _
    Public Class BildirimEtiketDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension data out of binary serialization of this Serializable
        ''' class. DataContractSerializer reaches the same object through the ExtensionData property
        ''' instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field and
        ''' leave it at its default, which is Date.MinValue here. Every payload field below carries
        ''' the same attribute for the same reason.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KayitTarihiField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinKoduField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinSatisFiyatiField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinEskiFiyatiField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinCinsAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinKunyeNoField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UreticisininAdUnvaniField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimSekliAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimSekliIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimTarihiField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimYeriField As String
        
        ''' <summary>
        ''' Holds elements the deserializer read that match no DataMember, and writes them back when
        ''' the object is serialized again. This way data the class does not model is not lost when
        ''' an instance is passed on. Browsable(False) hides the property from property grids.
        ''' Unlike the payload setters, this setter raises no PropertyChanged.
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
        Public Property KayitTarihi() As Date
            Get
                Return Me.KayitTarihiField
            End Get
            Set
                ' Date.Equals compares only the tick count. Assigning the same instant with a
                ' different DateTimeKind counts as unchanged, so the field keeps its old Kind and
                ' no event fires.
                If (Me.KayitTarihiField.Equals(value) <> true) Then
                    Me.KayitTarihiField = value
                    ' The literal must match the property name exactly, because listeners such as
                    ' data bindings look the property up by this string. If the property is
                    ' renamed and this literal is not, bound views stop refreshing for it.
                    Me.RaisePropertyChanged("KayitTarihi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinAdi() As String
            Get
                Return Me.MalinAdiField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning a separately built
                ' string with the same text still replaces the field and raises PropertyChanged.
                ' Assigning the very same instance, or Nothing over Nothing, raises nothing.
                If (Object.ReferenceEquals(Me.MalinAdiField, value) <> true) Then
                    Me.MalinAdiField = value
                    Me.RaisePropertyChanged("MalinAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinKodu() As String
            Get
                Return Me.MalinKoduField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MalinKoduField, value) <> true) Then
                    Me.MalinKoduField = value
                    Me.RaisePropertyChanged("MalinKodu")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The price is held and serialized as Decimal, so it reads back the same under any culture.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinSatisFiyati() As Decimal
            Get
                Return Me.MalinSatisFiyatiField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. Changing 12.5 to 12.50
                ' therefore counts as no change: the field keeps 12.5 with its one-digit scale and
                ' no event fires.
                If (Me.MalinSatisFiyatiField.Equals(value) <> true) Then
                    Me.MalinSatisFiyatiField = value
                    Me.RaisePropertyChanged("MalinSatisFiyati")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinEskiFiyati() As Decimal
            Get
                Return Me.MalinEskiFiyatiField
            End Get
            Set
                ' Uses the same value test as MalinSatisFiyati. Going from the default 0 to 9.99
                ' raises PropertyChanged once, and assigning 9.99 again raises nothing.
                If (Me.MalinEskiFiyatiField.Equals(value) <> true) Then
                    Me.MalinEskiFiyatiField = value
                    Me.RaisePropertyChanged("MalinEskiFiyati")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinCinsAdi() As String
            Get
                Return Me.MalinCinsAdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MalinCinsAdiField, value) <> true) Then
                    Me.MalinCinsAdiField = value
                    Me.RaisePropertyChanged("MalinCinsAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinKunyeNo() As Long
            Get
                Return Me.MalinKunyeNoField
            End Get
            Set
                ' Long.Equals compares the full 64-bit value. On a fresh instance, assigning 0
                ' leaves the default in place and raises no event, so listeners see no difference
                ' between "never set" and "set to 0".
                If (Me.MalinKunyeNoField.Equals(value) <> true) Then
                    Me.MalinKunyeNoField = value
                    Me.RaisePropertyChanged("MalinKunyeNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UreticisininAdUnvani() As String
            Get
                Return Me.UreticisininAdUnvaniField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UreticisininAdUnvaniField, value) <> true) Then
                    Me.UreticisininAdUnvaniField = value
                    Me.RaisePropertyChanged("UreticisininAdUnvani")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UretimSekliAdi() As String
            Get
                Return Me.UretimSekliAdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UretimSekliAdiField, value) <> true) Then
                    Me.UretimSekliAdiField = value
                    Me.RaisePropertyChanged("UretimSekliAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UretimSekliId() As Integer
            Get
                Return Me.UretimSekliIdField
            End Get
            Set
                ' Example: on a fresh instance the field holds 0. Setting 3 stores it and raises
                ' one PropertyChanged named UretimSekliId, and setting 3 again is skipped.
                If (Me.UretimSekliIdField.Equals(value) <> true) Then
                    Me.UretimSekliIdField = value
                    Me.RaisePropertyChanged("UretimSekliId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UretimTarihi() As Date
            Get
                Return Me.UretimTarihiField
            End Get
            Set
                If (Me.UretimTarihiField.Equals(value) <> true) Then
                    Me.UretimTarihiField = value
                    Me.RaisePropertyChanged("UretimTarihi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UretimYeri() As String
            Get
                Return Me.UretimYeriField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UretimYeriField, value) <> true) Then
                    Me.UretimYeriField = value
                    Me.RaisePropertyChanged("UretimYeri")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that called the setter, before that setter
        ''' returns. A slow or throwing handler therefore delays or aborts the assignment's caller,
        ''' although the field has already been updated by then.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Forwards the name without checking it. RaiseEvent does nothing when no handler is
        ''' attached, so setters on unobserved objects only pay for the comparison. The method is
        ''' Protected so a derived class can report its own properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A request data contract with no DataMember: it serializes as an empty element in its
    ''' contract namespace. It keeps the same notification and extension shape as the other
    ''' contracts in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BelgeTipleriIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class BelgeTipleriIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' With no data members, ExtensionData is the only place where content the sender adds to
        ''' this element can be kept.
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
    ''' A response data contract whose members go on the wire in alphabetical order: BelgeTipleri,
    ''' HataKodu, Mesaj. It shares its contract namespace with BelgeTipleriIstek and BelgeTipiDTO.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BelgeTipleriCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class BelgeTipleriCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' If the reply omits this element, the field stays Nothing, so readers need to check it
        ''' before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeTipleriField As System.Collections.Generic.List(Of BelgeTipiDTO)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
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
        Public Property BelgeTipleri() As System.Collections.Generic.List(Of BelgeTipiDTO)
            Get
                Return Me.BelgeTipleriField
            End Get
            Set
                ' Only replacing the list object raises PropertyChanged. Calling Add, Remove or
                ' Clear on the list already held changes its contents without any notification
                ' from this class.
                If (Object.ReferenceEquals(Me.BelgeTipleriField, value) <> true) Then
                    Me.BelgeTipleriField = value
                    Me.RaisePropertyChanged("BelgeTipleri")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HataKodu() As Integer
            Get
                Return Me.HataKoduField
            End Get
            Set
                ' HataKodu starts at 0, so a reply that omits it reads the same as an explicit 0.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The item type of BelgeTipleriCevap.BelgeTipleri, serialized as BelgeTipiAdi followed by Id.
    ''' The serializer matches types by contract name and namespace together. This namespace differs
    ''' from the one on BildirimEtiketDTO, and changing either Name or Namespace breaks matching
    ''' with the service's XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BelgeTipiDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class BelgeTipiDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeTipiAdiField As String
        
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
        Public Property BelgeTipiAdi() As String
            Get
                Return Me.BelgeTipiAdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BelgeTipiAdiField, value) <> true) Then
                    Me.BelgeTipiAdiField = value
                    Me.RaisePropertyChanged("BelgeTipiAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Integer equality. Setting Id to its current value, including 0 on a fresh
                ' instance, neither stores nor notifies.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A message contract for one call. IsWrapped puts the body members inside an element named by
    ''' WrapperName, and they follow by their Order values: Istek (0), Password (1), ServicePassword
    ''' (2), UserName (3). The credentials travel as body elements next to the payload, not as SOAP
    ''' headers, so every request built from this class carries them in the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_BildirimTurleriIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseRequestMessageOf_BildirimTurleriIstek
        
        ''' <summary>
        ''' These are public fields rather than properties: no change notification, and assignment
        ''' is direct.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As BildirimTurleriIstek
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public Password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public ServicePassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
        Public UserName As String
        
        ''' <summary>
        ''' Leaves all four fields Nothing until they are assigned one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters have the same names as the fields, so Me. is what selects the field.
        ''' Without it, each line would assign a parameter to itself and the fields would stay
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal Istek As BildirimTurleriIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper holding HataKodlari (Order 0), IslemKodu (1) and Sonuc (2). Any of the
    ''' three can be Nothing when the reply omits it, so a caller checks HataKodlari and Sonuc
    ''' before use instead of relying on Sonuc alone.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_BildirimTurleriCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseResponseMessageOf_BildirimTurleriCevap
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As BildirimTurleriCevap
        
        ''' <summary>
        ''' Leaves HataKodlari, IslemKodu and Sonuc all Nothing until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given list reference as it is. Later changes the caller makes to that list
        ''' show up in this message too.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As BildirimTurleriCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same layout and credential fields as the BildirimTurleriIstek request. Only the
    ''' wrapper name and the SifatIstek payload at Order 0 differ.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_SifatIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseRequestMessageOf_SifatIstek
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As SifatIstek
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public Password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public ServicePassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
        Public UserName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Istek As SifatIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same three-part layout as the other response wrappers, with SifatCevap as the Order
    ''' 2 result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_SifatCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseResponseMessageOf_SifatCevap
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As SifatCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As SifatCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    ''' <summary>
    ''' Istek here is a List of BildirimKayitIstek, so one message carries several items inside a
    ''' single wrapped body, in list order. The credentials are still sent only once per message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_ListOf_BildirimKayitIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseRequestMessageOf_ListOf_BildirimKayitIstek
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As System.Collections.Generic.List(Of BildirimKayitIstek)
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public Password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public ServicePassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
        Public UserName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Istek As System.Collections.Generic.List(Of BildirimKayitIstek), ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    ''' <summary>
    ''' Sonuc is a list of BildirimKayitCevap. Nothing in this class ties its entries to the request
    ''' items, so the caller does any matching by position or by content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_ListOf_BildirimKayitCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseResponseMessageOf_ListOf_BildirimKayitCevap
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As System.Collections.Generic.List(Of BildirimKayitCevap)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As System.Collections.Generic.List(Of BildirimKayitCevap))
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    ''' <summary>
    ''' Follows the single-payload request layout, with ReferansKunyeIstek at Order 0 ahead of
    ''' Password, ServicePassword and UserName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_ReferansKunyeIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseRequestMessageOf_ReferansKunyeIstek
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As ReferansKunyeIstek
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public Password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public ServicePassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
        Public UserName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Istek As ReferansKunyeIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    ''' <summary>
    ''' Follows the common response layout, with ReferansKunyeCevap at Order 2 after HataKodlari and
    ''' IslemKodu.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_ReferansKunyeCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseResponseMessageOf_ReferansKunyeCevap
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As ReferansKunyeCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the fields in the same order as their Order values. Only the wire order follows
        ''' Order, though, not the order of these assignments.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As ReferansKunyeCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
End Namespace
