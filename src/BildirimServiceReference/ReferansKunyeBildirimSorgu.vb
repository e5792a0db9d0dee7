' Defines three serializable data contracts for talking to a remote service: ReferansKunyeDTO
' carries one record's fields, BildirimSorguIstek carries the query criteria sent out, and
' BildirimSorguCevap carries the reply, which holds a Bildirimler list of BildirimSorguDTO items
' plus HataKodu and Mesaj. All three classes follow one pattern. Each member has a private backing
' field and a public property marked as a data member, and each setter stores the value and raises
' PropertyChanged only when the new value differs from the stored one. Each class also keeps an
' ExtensionData bag, so elements the serializer does not recognise survive a read-then-write round
' trip. The instances share no state, and no method depends on another being called first.
Namespace BildirimServiceReference

    ''' <summary>
    ''' The data contract Name fixes the name used on the wire apart from the class name, so
    ''' renaming the class leaves messages unchanged. DebuggerStepThrough makes the debugger step
    ''' over these accessor bodies instead of into them. Serializable allows field-based
    ''' serialization next to the data contract path.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReferansKunyeDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.Model"),  _
     System.SerializableAttribute()>  _
    Public Class ReferansKunyeDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized keeps this bag out of field-based serialization. The data contract
        ''' serializer reaches it only through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets a field-based stream that lacks this field still deserialize, leaving
        ''' the field at its type default (False, 0, Nothing or Date.MinValue). The same rule holds
        ''' for every field marked this way below.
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
        Private MalinMiktariField As Double

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinSahibiTcKimlikVergiNoField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinTuruField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinTuruKodNoField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MiktarBirimIdField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MiktarBirimiAdField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UreticiTcKimlikVergiNoField As String

        ''' <summary>
        ''' The serializer fills this on read with any incoming elements that match no data member,
        ''' and writes them back out on write, so fields from a newer contract are not dropped when
        ''' the object is sent on. Browsable(False) hides it from property grids. Unlike the data
        ''' properties, its setter does no change check and raises no event.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(False)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' DataMember with no Name or Order uses the property name as the element name and places
        ''' members in alphabetical order, which matches the declaration order in this class.
        ''' Renaming a property changes its element name and may move its position. Because
        ''' IsRequired stays False, a missing element leaves the field at its default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnalizStatus() As Boolean
            Get
                Return Me.AnalizStatusField
            End Get
            Set
                ' Value-type setters compare with Equals, so assigning the current value again
                ' does nothing. For example, False over False raises no event, while False to True
                ' stores True and then raises "AnalizStatus".
                If (Me.AnalizStatusField.Equals(value) = False) Then
                    Me.AnalizStatusField = value
                    ' The event is raised after the field is written, so a handler that reads the
                    ' property sees the new value. The string must match the property name
                    ' exactly, because listeners match on that text.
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
                ' String setters compare references, not text. A different String instance holding
                ' the same characters, such as one built at run time, counts as a change and
                ' raises the event. Nothing assigned over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.AracPlakaNoField, value) = False) Then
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
                If (Object.ReferenceEquals(Me.BelgeNoField, value) = False) Then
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
                If (Me.BelgeTipiField.Equals(value) = False) Then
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
                ' Date.Equals compares ticks and ignores Kind. A value with the same ticks but a
                ' different Kind, such as Utc over Local, is treated as unchanged, so the field
                ' keeps its old Kind and no event fires.
                If (Me.BildirimTarihiField.Equals(value) = False) Then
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
                If (Me.BildirimTuruField.Equals(value) = False) Then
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
                If (Object.ReferenceEquals(Me.BildirimciTcKimlikVergiNoField, value) = False) Then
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
                If (Me.GidecekIsyeriIdField.Equals(value) = False) Then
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
                If (Me.GidecekYerTuruIdField.Equals(value) = False) Then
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
                ' Double.Equals treats NaN as equal to NaN, so assigning NaN over NaN raises no
                ' event, although the = operator would call them unequal. The same applies to
                ' MalinMiktari.
                If (Me.KalanMiktarField.Equals(value) = False) Then
                    Me.KalanMiktarField = value
                    Me.RaisePropertyChanged("KalanMiktar")
                End If
            End Set
        End Property

        ''' <summary>
        ''' KunyeNo is a 64-bit Long here and in BildirimSorguIstek. When the element is absent it
        ''' stays 0, and a caller cannot tell 0 apart from "not sent".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KunyeNo() As Long
            Get
                Return Me.KunyeNoField
            End Get
            Set
                If (Me.KunyeNoField.Equals(value) = False) Then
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
                ' Like the other string members, MalinAdi can hold Nothing after deserialization
                ' if the element is missing, so callers should check before using string methods
                ' on it.
                If (Object.ReferenceEquals(Me.MalinAdiField, value) = False) Then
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
                If (Me.MalinCinsKodNoField.Equals(value) = False) Then
                    Me.MalinCinsKodNoField = value
                    Me.RaisePropertyChanged("MalinCinsKodNo")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinCinsi() As String
            Get
                Return Me.MalinCinsiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MalinCinsiField, value) = False) Then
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
                If (Me.MalinKodNoField.Equals(value) = False) Then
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
                If (Me.MalinMiktariField.Equals(value) = False) Then
                    Me.MalinMiktariField = value
                    Me.RaisePropertyChanged("MalinMiktari")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The three identity-number properties in this class are plain strings with no length or
        ''' format check; any text, including empty or Nothing, is stored as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinSahibiTcKimlikVergiNo() As String
            Get
                Return Me.MalinSahibiTcKimlikVergiNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MalinSahibiTcKimlikVergiNoField, value) = False) Then
                    Me.MalinSahibiTcKimlikVergiNoField = value
                    Me.RaisePropertyChanged("MalinSahibiTcKimlikVergiNo")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinTuru() As String
            Get
                Return Me.MalinTuruField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MalinTuruField, value) = False) Then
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
                If (Me.MalinTuruKodNoField.Equals(value) = False) Then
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
                If (Me.MiktarBirimIdField.Equals(value) = False) Then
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
                If (Object.ReferenceEquals(Me.MiktarBirimiAdField, value) = False) Then
                    Me.MiktarBirimiAdField = value
                    Me.RaisePropertyChanged("MiktarBirimiAd")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UreticiTcKimlikVergiNo() As String
            Get
                Return Me.UreticiTcKimlikVergiNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UreticiTcKimlikVergiNoField, value) = False) Then
                    Me.UreticiTcKimlikVergiNoField = value
                    Me.RaisePropertyChanged("UreticiTcKimlikVergiNo")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VB's RaiseEvent does nothing when no handler is attached, so RaisePropertyChanged needs
        ''' no null check before raising.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a derived class can raise notifications for members it adds. Every call
        ''' allocates a new PropertyChangedEventArgs carrying the given name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This request contract and BildirimSorguCevap share one data contract namespace, which
    ''' differs from ReferansKunyeDTO's. The types therefore map to different XML namespaces even
    ''' though they sit in the same VB namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BildirimSorguIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class BildirimSorguIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Date fields start at Date.MinValue. Data members emit default values unless told
        ''' otherwise, so an unset BaslangicTarihi or BitisTarihi goes out as that minimum date
        ''' rather than being left out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BaslangicTarihiField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BitisTarihiField As Date

        ''' <summary>
        ''' A Boolean has no unset state. If the caller never assigns this flag, it is sent as
        ''' False, and the receiver cannot tell that apart from an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KalanMiktariSifirdanBuyukOlanlarField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KunyeNoField As Long

        ''' <summary>
        ''' KunyeTuru, like the other Integer members, defaults to 0 and is sent as 0 when never
        ''' assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KunyeTuruField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UniqueIdField As String

        <Global.System.ComponentModel.Browsable(False)>  _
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
                If (Me.BaslangicTarihiField.Equals(value) = False) Then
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
                If (Me.BitisTarihiField.Equals(value) = False) Then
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
                If (Me.KalanMiktariSifirdanBuyukOlanlarField.Equals(value) = False) Then
                    Me.KalanMiktariSifirdanBuyukOlanlarField = value
                    Me.RaisePropertyChanged("KalanMiktariSifirdanBuyukOlanlar")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KunyeNo() As Long
            Get
                Return Me.KunyeNoField
            End Get
            Set
                ' Assigning 0 to a fresh instance raises no event, because the field already holds
                ' 0.
                If (Me.KunyeNoField.Equals(value) = False) Then
                    Me.KunyeNoField = value
                    Me.RaisePropertyChanged("KunyeNo")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KunyeTuru() As Integer
            Get
                Return Me.KunyeTuruField
            End Get
            Set
                If (Me.KunyeTuruField.Equals(value) = False) Then
                    Me.KunyeTuruField = value
                    Me.RaisePropertyChanged("KunyeTuru")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UniqueId() As String
            Get
                Return Me.UniqueIdField
            End Get
            Set
                ' The comparison is by reference, so assigning an equal but distinct string raises
                ' "UniqueId" again.
                If (Object.ReferenceEquals(Me.UniqueIdField, value) = False) Then
                    Me.UniqueIdField = value
                    Me.RaisePropertyChanged("UniqueId")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The reply contract. A caller would read HataKodu and Mesaj next to Bildirimler to interpret
    ''' the result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BildirimSorguCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class BildirimSorguCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' The list starts as Nothing. If a reply carries no Bildirimler element it stays Nothing
        ''' rather than becoming an empty list, because the data contract serializer does not run
        ''' constructors or initializers, so callers must check for Nothing before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BildirimlerField As System.Collections.Generic.List(Of BildirimSorguDTO)

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String

        <Global.System.ComponentModel.Browsable(False)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Bildirimler() As System.Collections.Generic.List(Of BildirimSorguDTO)
            Get
                Return Me.BildirimlerField
            End Get
            Set
                ' Only replacing the whole list raises the event. Calling Add, Remove or Clear on
                ' the stored list changes its contents without going through this setter, so no
                ' notification fires.
                If (Object.ReferenceEquals(Me.BildirimlerField, value) = False) Then
                    Me.BildirimlerField = value
                    Me.RaisePropertyChanged("Bildirimler")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HataKodu() As Integer
            Get
                Return Me.HataKoduField
            End Get
            Set
                ' HataKodu is 0 both when the reply sends 0 and when it omits the element, since
                ' the field is never set in the second case.
                If (Me.HataKoduField.Equals(value) = False) Then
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
                ' Mesaj may be Nothing when the reply omits it. A reference comparison decides
                ' whether the event fires.
                If (Object.ReferenceEquals(Me.MesajField, value) = False) Then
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
End Namespace
