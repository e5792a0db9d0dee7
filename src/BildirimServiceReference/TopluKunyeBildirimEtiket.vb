' Five serializable data-contract types carry messages between this program and a remote service.
' Two request types hold the values a caller fills in. Two response types each carry an Integer, a
' String and a list of item records, and TopluKunyeDTO is the item type of the TopluKunyeCevap
' list. Each type keeps its values in private fields behind properties. Apart from ExtensionData,
' each setter stores a value and raises PropertyChanged only when the new value differs from the
' old one, and ExtensionData keeps unrecognized incoming members so they survive a read-then-write
' round trip. The types call nothing on one another; they are linked only through the element
' types of the two response lists.
Option Strict On
Option Explicit On


Namespace BildirimServiceReference
    
    ''' <summary>
    ''' Name and Namespace set the element name and XML namespace this type has on the wire.
    ''' DataContractSerializer matches incoming XML against these strings, so changing either one
    ''' stops a service message from mapping onto this class. SerializableAttribute also admits the
    ''' type to formatter-based serialization, and DebuggerStepThrough makes the debugger step over
    ''' its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TopluKunyeIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContr"& _ 
        "act")>  _
    Public Class TopluKunyeIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members that the data-contract serializer read but had no property for.
        ''' NonSerialized keeps this object out of formatter-based serialization; only the
        ''' data-contract path fills and writes it, through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization of a stream that lacks this field
        ''' succeed, leaving it Nothing. The DataMember on the property is not marked required
        ''' either, so a data-contract message that omits AracPlakaNo also leaves it Nothing, not an
        ''' empty string.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AracPlakaNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeNoField As String
        
        ''' <summary>
        ''' Because this is a Date, an omitted value stays Date.MinValue rather than Nothing, so
        ''' this field alone can't tell an omitted date from the minimum date.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BildirimTarihiField As Date
        
        ''' <summary>
        ''' Implements IExtensibleDataObject. When reading, DataContractSerializer stores
        ''' unrecognized elements here, and it writes them back when the same object is serialized
        ''' again, so members added on the service side are not lost on a round trip.
        ''' Browsable(false) hides it from property grids. Unlike the other setters, this one raises
        ''' no PropertyChanged.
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
        ''' A DataMember without a Name makes the property name the wire element name, so renaming
        ''' the property changes the message format. With no Order given, the serializer writes
        ''' members alphabetically, which here matches the declaration order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AracPlakaNo() As String
            Get
                Return Me.AracPlakaNoField
            End Get
            Set
                ' The comparison is by reference, not by text. Assigning a different String
                ' instance with the same characters still stores it and raises the event.
                ' Assigning the same instance, such as the same interned literal twice, or Nothing
                ' when the field is already Nothing, changes nothing.
                If (Object.ReferenceEquals(Me.AracPlakaNoField, value) <> true) Then
                    Me.AracPlakaNoField = value
                    ' The event is raised after the field is stored, so a handler that reads
                    ' AracPlakaNo sees the new value.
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
        Public Property BildirimTarihi() As Date
            Get
                Return Me.BildirimTarihiField
            End Get
            Set
                ' DateTime.Equals compares ticks and ignores Kind. A value with the same ticks but
                ' a different Kind (Local versus Utc) counts as unchanged, so the field keeps its
                ' old Kind and no event fires.
                If (Me.BildirimTarihiField.Equals(value) <> true) Then
                    Me.BildirimTarihiField = value
                    Me.RaisePropertyChanged("BildirimTarihi")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that executes the setter. If no handler is
        ''' attached, RaiseEvent does nothing, so setters work on an instance nobody listens to.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every change-raising setter in this class goes through here. It is Protected so a
        ''' subclass can raise the event as well, and it does not check that propertyName names a
        ''' real property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built per call, and Me is the sender, so one
            ' handler attached to several instances can tell which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declared in the same contract namespace as TopluKunyeIstek. Its Kunyeler list holds
    ''' TopluKunyeDTO items, whose contract sits in a different namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TopluKunyeCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContr"& _ 
        "act")>  _
    Public Class TopluKunyeCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' An Integer, so a message without HataKodu deserializes to 0, exactly like an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        ''' <summary>
        ''' Stays Nothing when the message has no Kunyeler element, while an element with no items
        ''' yields an empty list. Code that iterates it has to allow for both cases.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KunyelerField As System.Collections.Generic.List(Of TopluKunyeDTO)
        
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
                ' Integer.Equals compares values. Setting HataKodu from 0 to 0, including on a
                ' fresh instance, raises nothing, while 0 to 5 stores 5 and raises "HataKodu"
                ' once.
                If (Me.HataKoduField.Equals(value) <> true) Then
                    Me.HataKoduField = value
                    Me.RaisePropertyChanged("HataKodu")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored list object itself, so Add, Remove or Clear on the result
        ''' change this instance's contents without passing through the setter.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Kunyeler() As System.Collections.Generic.List(Of TopluKunyeDTO)
            Get
                Return Me.KunyelerField
            End Get
            Set
                ' Only replacement of the whole list is detected. A different List instance raises
                ' "Kunyeler", but adding to or clearing the current list raises nothing, so a
                ' binding on this property won't see item changes.
                If (Object.ReferenceEquals(Me.KunyelerField, value) <> true) Then
                    Me.KunyelerField = value
                    Me.RaisePropertyChanged("Kunyeler")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other String members, an omitted Mesaj stays Nothing, distinct from an empty
        ''' string.
        ''' </summary>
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
    ''' This contract's namespace differs from the ServiceContract namespace used by the other four
    ''' types. The serializer needs this exact namespace to recognize the items inside
    ''' TopluKunyeCevap.Kunyeler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TopluKunyeDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.Model")>  _
    Public Class TopluKunyeDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same role as in the other types: unrecognized item members land here and are written
        ''' back if this item is serialized again.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AracPlakaNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeNoField As String
        
        ''' <summary>
        ''' BelgeTipi and BelgeTipiAdi are separate members filled independently from the message,
        ''' and nothing in this class keeps them consistent with each other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeTipiField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeTipiAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BildirimciField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GidecekYerIsletenTcKimlikVergiNoField As String
        
        ''' <summary>
        ''' An omitted KayitTarihi stays Date.MinValue. The tick comparison in its setter means
        ''' values one tick apart count as changed.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KayitTarihiField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinAdiField As String
        
        ''' <summary>
        ''' A Long holds values up to 9,223,372,036,854,775,807, so numbers above Integer's
        ''' 2,147,483,647 still fit. An omitted value is 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinKunyeNoField As Long
        
        ''' <summary>
        ''' An omitted MalinMiktar stays 0.0, and the Double keeps fractional quantities as sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinMiktarField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinSahibAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinSahibiTcVergiNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MiktarBirimAdField As String
        
        ''' <summary>
        ''' MiktarBirimId and MiktarBirimAd arrive as independent members, so changing one does not
        ''' update the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MiktarBirimIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NeredenField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NereyeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TcKimlikVergiNoField As String
        
        ''' <summary>
        ''' Filled by the data-contract serializer when reading a message; assigning it raises no
        ''' PropertyChanged.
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
        Public Property AracPlakaNo() As String
            Get
                Return Me.AracPlakaNoField
            End Get
            Set
                ' Same reference test as the other String setters. A value rebuilt at run time,
                ' for example by concatenation, is a new instance and raises the event again even
                ' when its text is unchanged.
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
                If (Me.BelgeTipiField.Equals(value) <> true) Then
                    Me.BelgeTipiField = value
                    Me.RaisePropertyChanged("BelgeTipi")
                End If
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
        Public Property Bildirimci() As String
            Get
                Return Me.BildirimciField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BildirimciField, value) <> true) Then
                    Me.BildirimciField = value
                    Me.RaisePropertyChanged("Bildirimci")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GidecekYerIsletenTcKimlikVergiNo() As String
            Get
                Return Me.GidecekYerIsletenTcKimlikVergiNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GidecekYerIsletenTcKimlikVergiNoField, value) <> true) Then
                    Me.GidecekYerIsletenTcKimlikVergiNoField = value
                    Me.RaisePropertyChanged("GidecekYerIsletenTcKimlikVergiNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KayitTarihi() As Date
            Get
                Return Me.KayitTarihiField
            End Get
            Set
                ' Ticks are compared, so two KayitTarihi values one tick (100 ns) apart count as
                ' different and raise "KayitTarihi".
                If (Me.KayitTarihiField.Equals(value) <> true) Then
                    Me.KayitTarihiField = value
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
                If (Object.ReferenceEquals(Me.MalinAdiField, value) <> true) Then
                    Me.MalinAdiField = value
                    Me.RaisePropertyChanged("MalinAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinKunyeNo() As Long
            Get
                Return Me.MalinKunyeNoField
            End Get
            Set
                ' Long.Equals compares values. On a fresh instance the field is 0, so assigning 0
                ' stores nothing and raises no event, while assigning 42 raises "MalinKunyeNo"
                ' once.
                If (Me.MalinKunyeNoField.Equals(value) <> true) Then
                    Me.MalinKunyeNoField = value
                    Me.RaisePropertyChanged("MalinKunyeNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinMiktar() As Double
            Get
                Return Me.MalinMiktarField
            End Get
            Set
                ' Double.Equals treats NaN as equal to NaN, so assigning NaN twice raises the
                ' event once. It also treats 0.0 and -0.0 as equal, so switching between them
                ' leaves the stored sign unchanged and raises nothing.
                If (Me.MalinMiktarField.Equals(value) <> true) Then
                    Me.MalinMiktarField = value
                    Me.RaisePropertyChanged("MalinMiktar")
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
        Public Property MalinSahibiTcVergiNo() As String
            Get
                Return Me.MalinSahibiTcVergiNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MalinSahibiTcVergiNoField, value) <> true) Then
                    Me.MalinSahibiTcVergiNoField = value
                    Me.RaisePropertyChanged("MalinSahibiTcVergiNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MiktarBirimAd() As String
            Get
                Return Me.MiktarBirimAdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MiktarBirimAdField, value) <> true) Then
                    Me.MiktarBirimAdField = value
                    Me.RaisePropertyChanged("MiktarBirimAd")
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
                    ' Integer value comparison. Setting the same MiktarBirimId again, for example
                    ' 3 then 3, raises only for the first assignment, and only if the field was
                    ' not already 3.
                    Me.MiktarBirimIdField = value
                    Me.RaisePropertyChanged("MiktarBirimId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Nereden() As String
            Get
                Return Me.NeredenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NeredenField, value) <> true) Then
                    Me.NeredenField = value
                    Me.RaisePropertyChanged("Nereden")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Nereye() As String
            Get
                Return Me.NereyeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NereyeField, value) <> true) Then
                    Me.NereyeField = value
                    Me.RaisePropertyChanged("Nereye")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TcKimlikVergiNo() As String
            Get
                Return Me.TcKimlikVergiNoField
            End Get
            Set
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
    ''' Shares AracPlakaNo, BelgeNo and BildirimTarihi with TopluKunyeIstek but is a separate
    ''' contract with its own Name. It adds three Integer ids and a String, and none of these values
    ''' are checked against each other here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BildirimEtiketIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContr"& _ 
        "act")>  _
    Public Class BildirimEtiketIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unknown request members for round trips, as in the other types.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AracPlakaNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BildirimTarihiField As Date
        
        ''' <summary>
        ''' The three id fields default to 0 when omitted or never set, so 0 is sent on the wire
        ''' unless the caller assigns another value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GidecekYerBeldeIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GidecekYerIlIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GidecekYerIlceIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinSahibiTcKimlikNoField As String
        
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
        Public Property AracPlakaNo() As String
            Get
                Return Me.AracPlakaNoField
            End Get
            Set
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
        Public Property BildirimTarihi() As Date
            Get
                Return Me.BildirimTarihiField
            End Get
            Set
                If (Me.BildirimTarihiField.Equals(value) <> true) Then
                    Me.BildirimTarihiField = value
                    Me.RaisePropertyChanged("BildirimTarihi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GidecekYerBeldeId() As Integer
            Get
                Return Me.GidecekYerBeldeIdField
            End Get
            Set
                ' Each id setter compares only its own field. Setting GidecekYerBeldeId from 0 to
                ' 7 raises "GidecekYerBeldeId" alone, and the other two ids keep their values.
                If (Me.GidecekYerBeldeIdField.Equals(value) <> true) Then
                    Me.GidecekYerBeldeIdField = value
                    Me.RaisePropertyChanged("GidecekYerBeldeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GidecekYerIlId() As Integer
            Get
                Return Me.GidecekYerIlIdField
            End Get
            Set
                If (Me.GidecekYerIlIdField.Equals(value) <> true) Then
                    ' Integer value comparison, so reassigning the current GidecekYerIlId raises
                    ' nothing.
                    Me.GidecekYerIlIdField = value
                    Me.RaisePropertyChanged("GidecekYerIlId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GidecekYerIlceId() As Integer
            Get
                Return Me.GidecekYerIlceIdField
            End Get
            Set
                If (Me.GidecekYerIlceIdField.Equals(value) <> true) Then
                    Me.GidecekYerIlceIdField = value
                    Me.RaisePropertyChanged("GidecekYerIlceId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a String, so leading zeros and any formatting the caller supplies go out as
        ''' given. No length or digit check is made here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinSahibiTcKimlikNo() As String
            Get
                Return Me.MalinSahibiTcKimlikNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MalinSahibiTcKimlikNoField, value) <> true) Then
                    Me.MalinSahibiTcKimlikNoField = value
                    Me.RaisePropertyChanged("MalinSahibiTcKimlikNo")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same member layout as TopluKunyeCevap, but its Name differs and its list holds
    ''' BildirimEtiketDTO, so the serializer will not treat one response type as the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BildirimEtiketCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContr"& _ 
        "act")>  _
    Public Class BildirimEtiketCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' An Integer defaulting to 0 when the message omits HataKodu, as in TopluKunyeCevap.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        ''' <summary>
        ''' Nothing when the Kunyeler element is absent, and an empty list when the element is
        ''' present with no items.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KunyelerField As System.Collections.Generic.List(Of BildirimEtiketDTO)
        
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
                If (Me.HataKoduField.Equals(value) <> true) Then
                    Me.HataKoduField = value
                    Me.RaisePropertyChanged("HataKodu")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored list object, so changes made through the returned reference show up
        ''' in this instance.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Kunyeler() As System.Collections.Generic.List(Of BildirimEtiketDTO)
            Get
                Return Me.KunyelerField
            End Get
            Set
                ' A new list instance raises "Kunyeler"; changes to the items of the current list
                ' raise nothing.
                If (Object.ReferenceEquals(Me.KunyelerField, value) <> true) Then
                    Me.KunyelerField = value
                    Me.RaisePropertyChanged("Kunyeler")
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
        
        ''' <summary>
        ''' Raised synchronously from the setters of this class; it does nothing when no handler is
        ''' attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every change-raising setter in this class, and Protected so a subclass can use
        ''' it too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as the sender with a new event-args object per call, so handlers receive
            ' the exact property name string the setter supplied.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
