' Defines three serializable data contract classes for a service: BildirimKayitCevap,
' ReferansKunyeIstek and ReferansKunyeCevap. Each class keeps its values in private backing fields
' and exposes them through properties marked as data members, so DataContractSerializer reads and
' writes the properties, not the fields. Each property setter compares the new value with the
' stored one, stores it only when it differs, and then raises PropertyChanged through the class's
' own RaisePropertyChanged. Each class also implements IExtensibleDataObject, so elements it does
' not recognise are kept in ExtensionData and written back out if the same instance is serialized
' again. ReferansKunyeCevap shares no state with the other two classes; it only holds a list of
' ReferansKunyeDTO.
Option Strict On
Option Explicit On


Namespace BildirimServiceReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BildirimKayitCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Partial Public Class BildirimKayitCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds message elements that match no data member of this class, so they can be
        ''' round-tripped; NonSerialized keeps it out of SerializableAttribute-based serialization,
        ''' where it plays no part.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets SerializableAttribute-based deserialization accept data that lacks
        ''' this field; a missing field keeps its type default, so Nothing for strings and 0 for
        ''' numbers.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AracPlakaNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeNoField As String
        
        ''' <summary>
        ''' An Integer field cannot tell a 0 that was sent apart from a member that was absent,
        ''' because both read back as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeTipiField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        ''' <summary>
        ''' If the message carries no value, this stays at Date.MinValue rather than Nothing,
        ''' because Date is a value type.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KayitTarihiField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinCinsiIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinKodNoField As Integer
        
        ''' <summary>
        ''' Stored as Double, so quantities are binary floating point; a value such as 0.1 is held
        ''' only approximately.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinMiktariField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinSahibAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MiktarBirimIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RusumMiktariField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UniqueIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UreticisininAdUnvaniField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimBeldeIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimIlIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimIlceIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimSekliField As Integer
        
        ''' <summary>
        ''' Typed as Long, unlike the Integer id fields, so this value can exceed Integer.MaxValue
        ''' (2147483647) without overflowing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YeniKunyeNoField As Long
        
        ''' <summary>
        ''' Filled by DataContractSerializer with unknown elements during a read and written back
        ''' during a write; Browsable(False) only hides it from property grids and designers.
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
        ''' DataMember with no Name makes the property name the element name, so renaming this
        ''' property changes the wire format; with no Order set, the serializer writes members in
        ''' alphabetical order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AracPlakaNo() As String
            Get
                Return Me.AracPlakaNoField
            End Get
            Set
                ' Strings are compared by reference, not by content, so assigning a different
                ' string instance with the same text still stores it and raises the event;
                ' assigning the same instance, or Nothing when the field is already Nothing, does
                ' neither.
                If (Object.ReferenceEquals(Me.AracPlakaNoField, value) <> true) Then
                    Me.AracPlakaNoField = value
                    Me.RaisePropertyChanged("AracPlakaNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BelgeNo() As String
            Get
                Return Me.BelgeNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BelgeNoField, value) <> true) Then
                    Me.BelgeNoField = value
                    Me.RaisePropertyChanged("BelgeNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BelgeTipi() As Integer
            Get
                Return Me.BelgeTipiField
            End Get
            Set
                ' Value types are compared with Equals, so assigning the value already stored, for
                ' example 5 over 5, raises no PropertyChanged.
                If (Me.BelgeTipiField.Equals(value) <> true) Then
                    Me.BelgeTipiField = value
                    Me.RaisePropertyChanged("BelgeTipi")
                End If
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
        Public Property KayitTarihi() As Date
            Get
                Return Me.KayitTarihiField
            End Get
            Set
                ' Date.Equals compares only ticks and ignores Kind, so assigning the same instant
                ' with a different Kind, Local instead of Utc, is treated as no change and the
                ' stored Kind is not updated.
                If (Me.KayitTarihiField.Equals(value) <> true) Then
                    Me.KayitTarihiField = value
                    Me.RaisePropertyChanged("KayitTarihi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinCinsiId() As Integer
            Get
                Return Me.MalinCinsiIdField
            End Get
            Set
                If (Me.MalinCinsiIdField.Equals(value) <> true) Then
                    Me.MalinCinsiIdField = value
                    Me.RaisePropertyChanged("MalinCinsiId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinKodNo() As Integer
            Get
                Return Me.MalinKodNoField
            End Get
            Set
                If (Me.MalinKodNoField.Equals(value) <> true) Then
                    Me.MalinKodNoField = value
                    Me.RaisePropertyChanged("MalinKodNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinMiktari() As Double
            Get
                Return Me.MalinMiktariField
            End Get
            Set
                ' Double.Equals treats NaN as equal to NaN, so assigning NaN twice raises the
                ' event only the first time, although NaN = NaN is False.
                If (Me.MalinMiktariField.Equals(value) <> true) Then
                    Me.MalinMiktariField = value
                    Me.RaisePropertyChanged("MalinMiktari")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinSahibAdi() As String
            Get
                Return Me.MalinSahibAdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MalinSahibAdiField, value) <> true) Then
                    Me.MalinSahibAdiField = value
                    Me.RaisePropertyChanged("MalinSahibAdi")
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
        Public Property MiktarBirimId() As Integer
            Get
                Return Me.MiktarBirimIdField
            End Get
            Set
                If (Me.MiktarBirimIdField.Equals(value) <> true) Then
                    Me.MiktarBirimIdField = value
                    Me.RaisePropertyChanged("MiktarBirimId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RusumMiktari() As Double
            Get
                Return Me.RusumMiktariField
            End Get
            Set
                ' Follows the same Double rule as MalinMiktari: 0.0 and -0.0 compare equal here,
                ' so switching between them changes nothing and raises no event.
                If (Me.RusumMiktariField.Equals(value) <> true) Then
                    Me.RusumMiktariField = value
                    Me.RaisePropertyChanged("RusumMiktari")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UniqueId() As String
            Get
                Return Me.UniqueIdField
            End Get
            Set
                ' Uses the same reference rule as the other strings; a UniqueId re-read from a new
                ' message is usually a new instance, so the event fires even when the text is
                ' unchanged.
                If (Object.ReferenceEquals(Me.UniqueIdField, value) <> true) Then
                    Me.UniqueIdField = value
                    Me.RaisePropertyChanged("UniqueId")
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
        Public Property UretimBeldeId() As Integer
            Get
                Return Me.UretimBeldeIdField
            End Get
            Set
                If (Me.UretimBeldeIdField.Equals(value) <> true) Then
                    Me.UretimBeldeIdField = value
                    Me.RaisePropertyChanged("UretimBeldeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UretimIlId() As Integer
            Get
                Return Me.UretimIlIdField
            End Get
            Set
                If (Me.UretimIlIdField.Equals(value) <> true) Then
                    Me.UretimIlIdField = value
                    Me.RaisePropertyChanged("UretimIlId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UretimIlceId() As Integer
            Get
                Return Me.UretimIlceIdField
            End Get
            Set
                If (Me.UretimIlceIdField.Equals(value) <> true) Then
                    Me.UretimIlceIdField = value
                    Me.RaisePropertyChanged("UretimIlceId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UretimSekli() As Integer
            Get
                Return Me.UretimSekliField
            End Get
            Set
                If (Me.UretimSekliField.Equals(value) <> true) Then
                    Me.UretimSekliField = value
                    Me.RaisePropertyChanged("UretimSekli")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property YeniKunyeNo() As Long
            Get
                Return Me.YeniKunyeNoField
            End Get
            Set
                ' Long.Equals compares the 64-bit values exactly, so any change, even in the high
                ' bits, is stored and announced.
                If (Me.YeniKunyeNoField.Equals(value) <> true) Then
                    Me.YeniKunyeNoField = value
                    Me.RaisePropertyChanged("YeniKunyeNo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised after a setter has stored a new value, never before, so handlers reading the
        ''' property see the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed; being
        ''' Protected, it can also be called from other partial parts or subclasses that add
        ''' members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReferansKunyeIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ReferansKunyeIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Plays the same round-trip role for this request class as in BildirimKayitCevap, so
        ''' unknown elements survive if a received request is sent on.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' When not set, this is Date.MinValue, and it is sent as that value, not left out, because
        ''' the data member carries no EmitDefaultValue setting.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BaslangicTarihiField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BitisTarihiField As Date
        
        ''' <summary>
        ''' The Boolean defaults to False, so a request built without setting it is sent with False
        ''' explicitly.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KalanMiktariSifirdanBuyukOlanlarField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KisiSifatField As Integer
        
        ''' <summary>
        ''' Stored as Long, matching YeniKunyeNo in BildirimKayitCevap in width.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KunyeNoField As Long
        
        ''' <summary>
        ''' Unlike the numeric fields, this is Nothing until set; such a member is written as a nil
        ''' element rather than left out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinSahibiTcKimlikVergiNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrunIdField As Integer
        
        ''' <summary>
        ''' Same contract as the ExtensionData of the other classes; it is not raised through
        ''' PropertyChanged when replaced.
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
        Public Property BaslangicTarihi() As Date
            Get
                Return Me.BaslangicTarihiField
            End Get
            Set
                ' Assigning a Date equal in ticks to the stored one raises nothing; the order of
                ' BaslangicTarihi and BitisTarihi is not checked here, so an end date before the
                ' start date is accepted.
                If (Me.BaslangicTarihiField.Equals(value) <> true) Then
                    Me.BaslangicTarihiField = value
                    Me.RaisePropertyChanged("BaslangicTarihi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BitisTarihi() As Date
            Get
                Return Me.BitisTarihiField
            End Get
            Set
                If (Me.BitisTarihiField.Equals(value) <> true) Then
                    Me.BitisTarihiField = value
                    Me.RaisePropertyChanged("BitisTarihi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KalanMiktariSifirdanBuyukOlanlar() As Boolean
            Get
                Return Me.KalanMiktariSifirdanBuyukOlanlarField
            End Get
            Set
                ' For a Boolean, Equals means only a real flip from False to True, or back, raises
                ' the event.
                If (Me.KalanMiktariSifirdanBuyukOlanlarField.Equals(value) <> true) Then
                    Me.KalanMiktariSifirdanBuyukOlanlarField = value
                    Me.RaisePropertyChanged("KalanMiktariSifirdanBuyukOlanlar")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KisiSifat() As Integer
            Get
                Return Me.KisiSifatField
            End Get
            Set
                If (Me.KisiSifatField.Equals(value) <> true) Then
                    Me.KisiSifatField = value
                    Me.RaisePropertyChanged("KisiSifat")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KunyeNo() As Long
            Get
                Return Me.KunyeNoField
            End Get
            Set
                If (Me.KunyeNoField.Equals(value) <> true) Then
                    Me.KunyeNoField = value
                    Me.RaisePropertyChanged("KunyeNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinSahibiTcKimlikVergiNo() As String
            Get
                Return Me.MalinSahibiTcKimlikVergiNoField
            End Get
            Set
                ' Reference comparison again: a number typed again as a new string counts as a
                ' change even with identical digits.
                If (Object.ReferenceEquals(Me.MalinSahibiTcKimlikVergiNoField, value) <> true) Then
                    Me.MalinSahibiTcKimlikVergiNoField = value
                    Me.RaisePropertyChanged("MalinSahibiTcKimlikVergiNo")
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
        
        ''' <summary>
        ''' Each class declares its own event, so handlers attached to a ReferansKunyeIstek do not
        ''' hear changes on the other classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Passes the property name as given; a misspelt name in a setter would still raise, but
        ''' listeners would match no property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReferansKunyeCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ReferansKunyeCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unknown response elements, so data added to the response is not lost during a read
        ''' and rewrite.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String
        
        ''' <summary>
        ''' When the response has no list element, this stays Nothing rather than an empty list, so
        ''' callers must check for Nothing before looping.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReferansKunyelerField As System.Collections.Generic.List(Of ReferansKunyeDTO)
        
        ''' <summary>
        ''' Same getter and setter pattern as in the other two classes, with no change notification.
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
        ''' An Integer compared with Equals; whether 0 means success cannot be told from this class
        ''' alone.
        ''' </summary>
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
        Public Property ReferansKunyeler() As System.Collections.Generic.List(Of ReferansKunyeDTO)
            Get
                Return Me.ReferansKunyelerField
            End Get
            Set
                ' Only replacing the list instance raises PropertyChanged; adding or removing
                ' ReferansKunyeDTO items in the existing list changes its contents without any
                ' event.
                If (Object.ReferenceEquals(Me.ReferansKunyelerField, value) <> true) Then
                    Me.ReferansKunyelerField = value
                    Me.RaisePropertyChanged("ReferansKunyeler")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Declared through INotifyPropertyChanged, so binding code sees it as the standard change
        ''' notification for this response.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Creates a new PropertyChangedEventArgs on each call; it is raised only from setters that
        ''' saw a change, so deserialization that assigns unchanged defaults raises nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
