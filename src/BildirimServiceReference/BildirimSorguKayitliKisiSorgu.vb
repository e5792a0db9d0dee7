' Defines four serializable data contracts that carry records between this program and a remote
' service, with no behavior beyond storing values and reporting changes. BildirimSorguDTO is a
' flat record of text, integer, floating-point, decimal and date members. KayitliKisiSorguIstek
' holds a list of strings, and KayitliKisiSorguCevap holds a HataKodu number, a Mesaj string and a
' list of KayitliKisiSorguDTO records, each pairing one TcKimlikVergiNo string with a flag and an
' integer list. Every class follows the same pattern: a private backing field, a DataMember
' property whose setter stores a new value and raises PropertyChanged only when it differs, and an
' ExtensionData slot for unknown wire members.
Namespace BildirimServiceReference
    
    ''' <summary>
    ''' The serializer matches on the DataContract Name and Namespace, not on the VB class name. The
    ''' class can therefore be renamed freely, but changing either attribute value breaks exchange
    ''' with the other side. Serializable also allows field-based binary serialization, where the
    ''' private fields below, not the properties, are what get written. DebuggerStepThrough makes
    ''' the debugger step over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BildirimSorguDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.Model"),  _
     System.SerializableAttribute()>  _
    Public Class BildirimSorguDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds received elements that match no DataMember here, so a read-modify-write round trip
        ''' through DataContractSerializer sends them back unchanged. NonSerialized keeps it out of
        ''' field-based binary serialization, which covers only the other fields.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets field-based binary deserialization accept a stream that lacks this
        ''' field, leaving it at its default (False here, 0, Date.MinValue or Nothing for the
        ''' others). Every field in this class carries it, so any subset may be absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnalizStatusField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AracPlakaNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeTipiField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BildirimTarihiField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BildirimTuruField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BildirimciTcKimlikVergiNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GidecekIsyeriIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GidecekYerTuruIdField As Integer
        
        ''' <summary>
        ''' Quantities use Double while the two price fields use Decimal, so quantities carry binary
        ''' rounding. For example, 0.1 + 0.2 gives 0.30000000000000004, which the setter's Equals
        ''' check then treats as different from 0.3.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KalanMiktarField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KunyeNoField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinCinsKodNoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinCinsiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinKodNoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinKoduField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinMiktariField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinSahibiTcKimlikVergiNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinSatisFiyatiField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinEskiFiyatiField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinTuruField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinTuruKodNoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MiktarBirimIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MiktarBirimiAdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RusumMiktariField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UniqueIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UreticiTcKimlikVergiNoField As String
        
        ''' <summary>
        ''' Browsable(False) hides this from property grids. Unlike the DataMember setters, this
        ''' setter raises no PropertyChanged, and the serializer fills it itself during reads.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember is set with no Name, Order or IsRequired. The wire element is named after the
        ''' property, a missing element on read leaves the field at its default, and defaults such
        ''' as False or 0 are still emitted on write. With no Order set, DataContractSerializer
        ''' writes members alphabetically, so the declaration order in this class has no effect on
        ''' the XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnalizStatus() As Boolean
            Get
                Return Me.AnalizStatusField
            End Get
            Set
                ' Value-type setters compare with Equals, so assigning the current value again
                ' does nothing: setting AnalizStatus to True twice raises PropertyChanged once.
                If (Me.AnalizStatusField.Equals(value) = false) Then
                    Me.AnalizStatusField = value
                    ' The literal must match the property name exactly. Renaming the property
                    ' without updating it leaves bindings listening for a name that is never
                    ' raised.
                    Me.RaisePropertyChanged("AnalizStatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AracPlakaNo() As String
            Get
                Return Me.AracPlakaNoField
            End Get
            Set
                ' String setters compare references, not contents. Assigning a different String
                ' instance with the same characters still replaces the field and raises
                ' PropertyChanged, while assigning Nothing over Nothing does not.
                If (Object.ReferenceEquals(Me.AracPlakaNoField, value) = false) Then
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
                If (Object.ReferenceEquals(Me.BelgeNoField, value) = false) Then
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
                If (Me.BelgeTipiField.Equals(value) = false) Then
                    Me.BelgeTipiField = value
                    Me.RaisePropertyChanged("BelgeTipi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BildirimTarihi() As Date
            Get
                Return Me.BildirimTarihiField
            End Get
            Set
                ' Date.Equals compares only ticks. A value that differs from the stored one only
                ' in Kind (Utc versus Local with the same ticks) counts as equal and is not
                ' stored, so the old Kind stays.
                If (Me.BildirimTarihiField.Equals(value) = false) Then
                    Me.BildirimTarihiField = value
                    Me.RaisePropertyChanged("BildirimTarihi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BildirimTuru() As Integer
            Get
                Return Me.BildirimTuruField
            End Get
            Set
                If (Me.BildirimTuruField.Equals(value) = false) Then
                    Me.BildirimTuruField = value
                    Me.RaisePropertyChanged("BildirimTuru")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BildirimciTcKimlikVergiNo() As String
            Get
                Return Me.BildirimciTcKimlikVergiNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BildirimciTcKimlikVergiNoField, value) = false) Then
                    Me.BildirimciTcKimlikVergiNoField = value
                    Me.RaisePropertyChanged("BildirimciTcKimlikVergiNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GidecekIsyeriId() As Integer
            Get
                Return Me.GidecekIsyeriIdField
            End Get
            Set
                If (Me.GidecekIsyeriIdField.Equals(value) = false) Then
                    Me.GidecekIsyeriIdField = value
                    Me.RaisePropertyChanged("GidecekIsyeriId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GidecekYerTuruId() As Integer
            Get
                Return Me.GidecekYerTuruIdField
            End Get
            Set
                If (Me.GidecekYerTuruIdField.Equals(value) = false) Then
                    Me.GidecekYerTuruIdField = value
                    Me.RaisePropertyChanged("GidecekYerTuruId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KalanMiktar() As Double
            Get
                Return Me.KalanMiktarField
            End Get
            Set
                ' Double.Equals treats NaN as equal to NaN, so assigning Double.NaN when NaN is
                ' already stored raises nothing. Likewise 0.0 and -0.0 compare equal, so a change
                ' in the sign of zero is dropped.
                If (Me.KalanMiktarField.Equals(value) = false) Then
                    Me.KalanMiktarField = value
                    Me.RaisePropertyChanged("KalanMiktar")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KunyeNo() As Long
            Get
                Return Me.KunyeNoField
            End Get
            Set
                If (Me.KunyeNoField.Equals(value) = false) Then
                    Me.KunyeNoField = value
                    Me.RaisePropertyChanged("KunyeNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinAdi() As String
            Get
                Return Me.MalinAdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MalinAdiField, value) = false) Then
                    Me.MalinAdiField = value
                    Me.RaisePropertyChanged("MalinAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinCinsKodNo() As Integer
            Get
                Return Me.MalinCinsKodNoField
            End Get
            Set
                If (Me.MalinCinsKodNoField.Equals(value) = false) Then
                    Me.MalinCinsKodNoField = value
                    Me.RaisePropertyChanged("MalinCinsKodNo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' MalinKodu is declared before MalinCinsi, but with alphabetical member ordering the
        ''' serializer writes MalinCinsi first. Moving declarations around changes nothing on the
        ''' wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinKodu() As String
            Get
                Return Me.MalinKoduField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MalinKoduField, value) = false) Then
                    Me.MalinKoduField = value
                    Me.RaisePropertyChanged("MalinKodu")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinCinsi() As String
            Get
                Return Me.MalinCinsiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MalinCinsiField, value) = false) Then
                    Me.MalinCinsiField = value
                    Me.RaisePropertyChanged("MalinCinsi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinKodNo() As Integer
            Get
                Return Me.MalinKodNoField
            End Get
            Set
                If (Me.MalinKodNoField.Equals(value) = false) Then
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
                If (Me.MalinMiktariField.Equals(value) = false) Then
                    Me.MalinMiktariField = value
                    Me.RaisePropertyChanged("MalinMiktari")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinSahibiTcKimlikVergiNo() As String
            Get
                Return Me.MalinSahibiTcKimlikVergiNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MalinSahibiTcKimlikVergiNoField, value) = false) Then
                    Me.MalinSahibiTcKimlikVergiNoField = value
                    Me.RaisePropertyChanged("MalinSahibiTcKimlikVergiNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinSatisFiyati() As Decimal
            Get
                Return Me.MalinSatisFiyatiField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. With 1.0D stored,
                ' assigning 1.00D counts as unchanged: the field keeps 1.0 and no event fires,
                ' which matters if the scale is later shown or sent.
                If (Me.MalinSatisFiyatiField.Equals(value) = false) Then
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
                If (Me.MalinEskiFiyatiField.Equals(value) = false) Then
                    Me.MalinEskiFiyatiField = value
                    Me.RaisePropertyChanged("MalinEskiFiyati")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinTuru() As String
            Get
                Return Me.MalinTuruField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MalinTuruField, value) = false) Then
                    Me.MalinTuruField = value
                    Me.RaisePropertyChanged("MalinTuru")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinTuruKodNo() As Integer
            Get
                Return Me.MalinTuruKodNoField
            End Get
            Set
                If (Me.MalinTuruKodNoField.Equals(value) = false) Then
                    Me.MalinTuruKodNoField = value
                    Me.RaisePropertyChanged("MalinTuruKodNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MiktarBirimId() As Integer
            Get
                Return Me.MiktarBirimIdField
            End Get
            Set
                If (Me.MiktarBirimIdField.Equals(value) = false) Then
                    Me.MiktarBirimIdField = value
                    Me.RaisePropertyChanged("MiktarBirimId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MiktarBirimiAd() As String
            Get
                Return Me.MiktarBirimiAdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MiktarBirimiAdField, value) = false) Then
                    Me.MiktarBirimiAdField = value
                    Me.RaisePropertyChanged("MiktarBirimiAd")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RusumMiktari() As Double
            Get
                Return Me.RusumMiktariField
            End Get
            Set
                If (Me.RusumMiktariField.Equals(value) = false) Then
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
                If (Object.ReferenceEquals(Me.UniqueIdField, value) = false) Then
                    Me.UniqueIdField = value
                    Me.RaisePropertyChanged("UniqueId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UreticiTcKimlikVergiNo() As String
            Get
                Return Me.UreticiTcKimlikVergiNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UreticiTcKimlikVergiNoField, value) = false) Then
                    Me.UreticiTcKimlikVergiNoField = value
                    Me.RaisePropertyChanged("UreticiTcKimlikVergiNo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by each DataMember setter after its field changes, carrying the property name as
        ''' a string. Handlers get the instance as sender and must read the new value from the
        ''' property itself.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise the same notification. RaiseEvent does nothing
        ''' when no handler is attached, so when the deserializer calls the setters on a fresh
        ''' object, the events go to an empty handler list.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries only a list of strings. It uses the same pattern as BildirimSorguDTO but sits in a
    ''' second XML namespace, shared with KayitliKisiSorguCevap, while the two DTO classes share the
    ''' first.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="KayitliKisiSorguIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class KayitliKisiSorguIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Starts as Nothing and the class never creates a list, so a caller must assign one before
        ''' adding items. An unset list is written as a nil element rather than an empty one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TcKimlikVergiNolarField As System.Collections.Generic.List(Of String)
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TcKimlikVergiNolar() As System.Collections.Generic.List(Of String)
            Get
                Return Me.TcKimlikVergiNolarField
            End Get
            Set
                ' Only replacing the list reference notifies. Add, Remove or Clear on the current
                ' list change it in place and raise nothing, since List(Of String) has no change
                ' events.
                If (Object.ReferenceEquals(Me.TcKimlikVergiNolarField, value) = false) Then
                    Me.TcKimlikVergiNolarField = value
                    Me.RaisePropertyChanged("TcKimlikVergiNolar")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds a HataKodu integer, a Mesaj string and a list of KayitliKisiSorguDTO records. Each
    ''' record carries its own TcKimlikVergiNo, whereas the list of the same name in
    ''' KayitliKisiSorguIstek holds bare strings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="KayitliKisiSorguCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class KayitliKisiSorguCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' An absent HataKodu element reads as 0, so code that branches on it cannot tell a missing
        ''' value from an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TcKimlikVergiNolarField As System.Collections.Generic.List(Of KayitliKisiSorguDTO)
        
        <Global.System.ComponentModel.Browsable(false)>  _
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
                If (Me.HataKoduField.Equals(value) = false) Then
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
                If (Object.ReferenceEquals(Me.MesajField, value) = false) Then
                    Me.MesajField = value
                    Me.RaisePropertyChanged("Mesaj")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Has the same member name as the list in KayitliKisiSorguIstek but a different element
        ''' type, and both names are fixed by the wire contract. The list is Nothing unless the
        ''' other side sent the element, so check for Nothing before iterating.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TcKimlikVergiNolar() As System.Collections.Generic.List(Of KayitliKisiSorguDTO)
            Get
                Return Me.TcKimlikVergiNolarField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TcKimlikVergiNolarField, value) = false) Then
                    Me.TcKimlikVergiNolarField = value
                    Me.RaisePropertyChanged("TcKimlikVergiNolar")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Record type for the list in KayitliKisiSorguCevap, in the same XML namespace as
    ''' BildirimSorguDTO.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="KayitliKisiSorguDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.Model"),  _
     System.SerializableAttribute()>  _
    Public Class KayitliKisiSorguDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KayitliKisiMiField As Boolean
        
        ''' <summary>
        ''' Like the other lists, starts as Nothing and notifies only when the whole list reference
        ''' is replaced, not when its items change.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SifatlariField As System.Collections.Generic.List(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TcKimlikVergiNoField As String
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads as False both when the element says False and when it is missing, since the field
        ''' defaults to False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KayitliKisiMi() As Boolean
            Get
                Return Me.KayitliKisiMiField
            End Get
            Set
                If (Me.KayitliKisiMiField.Equals(value) = false) Then
                    Me.KayitliKisiMiField = value
                    Me.RaisePropertyChanged("KayitliKisiMi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sifatlari() As System.Collections.Generic.List(Of Integer)
            Get
                Return Me.SifatlariField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SifatlariField, value) = false) Then
                    Me.SifatlariField = value
                    Me.RaisePropertyChanged("Sifatlari")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TcKimlikVergiNo() As String
            Get
                Return Me.TcKimlikVergiNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TcKimlikVergiNoField, value) = false) Then
                    Me.TcKimlikVergiNoField = value
                    Me.RaisePropertyChanged("TcKimlikVergiNo")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each of the four classes declares its own event and raiser with no shared base, so a
        ''' change to the notification pattern must be repeated in all four.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
