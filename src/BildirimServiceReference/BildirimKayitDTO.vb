Option Strict On
Option Explicit On


Namespace BildirimServiceReference

    ''' <summary>
    ''' The parts of a notification (BildirimKayitIstek): the goods, the notifier, the second party
    ''' and where the goods go. Only the members the program sets are here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BildirimMalBilgileriDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Partial Public Class BildirimMalBilgileriDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds any members of an incoming message that match no DataMember in this class, so the
        ''' data contract serializer can write them back out when the object is sent again.
        ''' NonSerialized only keeps it out of binary serialization driven by the Serializable
        ''' attribute, and the data contract serializer reaches it through the ExtensionData
        ''' property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization of a stream that lacks this field succeed,
        ''' leaving it False. The same holds for every field below: a missing Integer stays 0 and a
        ''' missing Double stays 0.0, so an absent value cannot be told apart from an explicit zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnalizeGonderilecekMiField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GelenUlkeIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinCinsiIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinKodNoField As Integer
        
        ''' <summary>
        ''' A Double, so a quantity such as 0.1 is held as the nearest binary value rather than
        ''' exactly.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinMiktariField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinNiteligiField As Integer
        
        ''' <summary>
        ''' Also a Double, while BildirimSorguDTO carries its price as a Decimal under the different
        ''' name MalinSatisFiyati. Under Option Strict On, assigning this Double to that Decimal
        ''' needs an explicit conversion such as CDec.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinSatisFiyatField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MiktarBirimIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimBeldeIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimIlIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimIlceIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UretimSekliField As Integer
        
        ''' <summary>
        ''' Unlike the data members, this setter neither compares nor raises PropertyChanged.
        ''' Replacing or clearing the value drops the unknown members kept from the last read, so
        ''' the next send omits them.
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
        ''' No Name is given, so the element name on the wire is the property name, and renaming the
        ''' property changes the message. EmitDefaultValue is also left at its default, so a False
        ''' value is still written rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnalizeGonderilecekMi() As Boolean
            Get
                Return Me.AnalizeGonderilecekMiField
            End Get
            Set
                ' Starting from the default False, assigning False stores nothing and raises
                ' nothing. Assigning True stores it first and then raises one event, so a handler
                ' that reads the property already sees True.
                If (Me.AnalizeGonderilecekMiField.Equals(value) = false) Then
                    Me.AnalizeGonderilecekMiField = value
                    ' The name is a plain literal the compiler does not check. If the property is
                    ' renamed and this string is not, the event still fires but carries the old
                    ' name, and bindings on the new name stop updating.
                    Me.RaisePropertyChanged("AnalizeGonderilecekMi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GelenUlkeId() As Integer
            Get
                Return Me.GelenUlkeIdField
            End Get
            Set
                ' An unset id stays 0 and is still sent as 0, because the member is always
                ' written.
                If (Me.GelenUlkeIdField.Equals(value) = false) Then
                    Me.GelenUlkeIdField = value
                    Me.RaisePropertyChanged("GelenUlkeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinCinsiId() As Integer
            Get
                Return Me.MalinCinsiIdField
            End Get
            Set
                If (Me.MalinCinsiIdField.Equals(value) = false) Then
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
                ' Double.Equals treats 0.0 and -0.0 as equal, so assigning -0.0 over 0.0 keeps the
                ' stored 0.0 and raises nothing. Assigning NaN over NaN raises nothing either.
                If (Me.MalinMiktariField.Equals(value) = false) Then
                    Me.MalinMiktariField = value
                    Me.RaisePropertyChanged("MalinMiktari")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinNiteligi() As Integer
            Get
                Return Me.MalinNiteligiField
            End Get
            Set
                If (Me.MalinNiteligiField.Equals(value) = false) Then
                    Me.MalinNiteligiField = value
                    Me.RaisePropertyChanged("MalinNiteligi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinSatisFiyat() As Double
            Get
                Return Me.MalinSatisFiyatField
            End Get
            Set
                ' The same Double.Equals rules apply to the price: -0.0 over 0.0 and NaN over NaN
                ' are both ignored.
                If (Me.MalinSatisFiyatField.Equals(value) = false) Then
                    Me.MalinSatisFiyatField = value
                    Me.RaisePropertyChanged("MalinSatisFiyat")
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
        Public Property UretimBeldeId() As Integer
            Get
                Return Me.UretimBeldeIdField
            End Get
            Set
                If (Me.UretimBeldeIdField.Equals(value) = false) Then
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
                ' Each location id is an independent field. Changing UretimIlId does not clear or
                ' check UretimIlceId or UretimBeldeId, and each setter raises only its own event.
                If (Me.UretimIlIdField.Equals(value) = false) Then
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
                If (Me.UretimIlceIdField.Equals(value) = false) Then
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
                If (Me.UretimSekliField.Equals(value) = false) Then
                    Me.UretimSekliField = value
                    Me.RaisePropertyChanged("UretimSekli")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB keeps the handlers of this event in a hidden field named PropertyChangedEvent, and
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each data member setter calls this only after storing a changed value. It is Protected,
        ''' so code outside the class and its subclasses cannot raise the event for it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handlers are copied into a local first. If another thread removes the last
            ' handler between the test and the call, the local still holds the old delegate, and
            ' the call does not land on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Is binds tighter than Not, so this reads as Not (propertyChanged Is Nothing). With
            ' no handler attached, the setter only stores the value.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, in the order they subscribed.
                ' An exception from a handler leaves the setter after the field has already
                ' changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BildirimciBilgileriDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Partial Public Class BildirimciBilgileriDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same role as in the class above: unknown members of the incoming message are kept here
        ''' so they can be sent back, and binary serialization skips the field.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The only data member besides ExtensionData. When it is never set, it is sent as 0 rather
        ''' than left out, since the member is always written.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KisiSifatField As Integer
        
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
        ''' IkinciKisiBilgileriDTO declares its own KisiSifat. The two are separate contracts, so a
        ''' value set on one never reaches the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KisiSifat() As Integer
            Get
                Return Me.KisiSifatField
            End Get
            Set
                If (Me.KisiSifatField.Equals(value) = false) Then
                    Me.KisiSifatField = value
                    Me.RaisePropertyChanged("KisiSifat")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged for KisiSifat in the same way as the class above: the handler
        ''' delegate is copied into a local before the Nothing check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Is is evaluated before Not, so the handlers run only when the copied delegate is not
            ' Nothing.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IkinciKisiBilgileriDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Partial Public Class IkinciKisiBilgileriDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unknown members from the service message for round-tripping. Binary serialization
        ''' skips it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Strings default to Nothing. Because the member is always written, a Nothing string goes
        ''' out as a nil element rather than being left out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdSoyadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CepTelField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EpostaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KisiSifatField As Integer
        
        ''' <summary>
        ''' Held as a String with no format check in this class. Any text, including an empty
        ''' string, is stored and sent exactly as given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TcKimlikVergiNoField As String
        
        ''' <summary>
        ''' Defaults to False, both when never set and when the field is missing from a binary
        ''' stream.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YurtDisiMiField As Boolean
        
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
        Public Property AdSoyad() As String
            Get
                Return Me.AdSoyadField
            End Get
            Set
                ' Strings compare by reference. Assigning the same literal twice raises once,
                ' because literals are interned. An equal string built at run time, for example by
                ' concatenation, is a different instance and raises again. Replacing Nothing with
                ' an empty string also raises.
                If (Object.ReferenceEquals(Me.AdSoyadField, value) = false) Then
                    Me.AdSoyadField = value
                    Me.RaisePropertyChanged("AdSoyad")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CepTel() As String
            Get
                Return Me.CepTelField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CepTelField, value) = false) Then
                    Me.CepTelField = value
                    Me.RaisePropertyChanged("CepTel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Eposta() As String
            Get
                Return Me.EpostaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EpostaField, value) = false) Then
                    Me.EpostaField = value
                    Me.RaisePropertyChanged("Eposta")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KisiSifat() As Integer
            Get
                Return Me.KisiSifatField
            End Get
            Set
                ' The same value check as the other Integer members: setting the current value
                ' again raises no event.
                If (Me.KisiSifatField.Equals(value) = false) Then
                    Me.KisiSifatField = value
                    Me.RaisePropertyChanged("KisiSifat")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TcKimlikVergiNo() As String
            Get
                Return Me.TcKimlikVergiNoField
            End Get
            Set
                ' The setter stores the reference unchanged, with no trimming or validation.
                ' Leading or trailing spaces are therefore sent as they are.
                If (Object.ReferenceEquals(Me.TcKimlikVergiNoField, value) = false) Then
                    Me.TcKimlikVergiNoField = value
                    Me.RaisePropertyChanged("TcKimlikVergiNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property YurtDisiMi() As Boolean
            Get
                Return Me.YurtDisiMiField
            End Get
            Set
                ' Switching from False to True raises one event. Setting True again raises
                ' nothing.
                If (Me.YurtDisiMiField.Equals(value) = false) Then
                    Me.YurtDisiMiField = value
                    Me.RaisePropertyChanged("YurtDisiMi")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged for this class's data members, using the same local delegate copy
        ''' and Nothing check as the other classes here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Reads as Not (propertyChanged Is Nothing), so the event is skipped when no handler
            ' is attached.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MalinGidecekYerBilgileriDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Partial Public Class MalinGidecekYerBilgileriDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stores unknown incoming members so they survive a later send. Binary serialization skips
        ''' it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to Nothing, and a Nothing plate number is sent as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AracPlakaNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeNoField As String
        
        ''' <summary>
        ''' BelgeTipi and BelgeNo are set independently. Nothing here keeps a document type
        ''' consistent with its number, and changing one leaves the other as it was.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeTipiField As Integer
        
        ''' <summary>
        ''' An unset workplace id goes out as 0, not as a missing element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GidecekIsyeriIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GidecekUlkeIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GidecekYerBeldeIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GidecekYerIlIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GidecekYerIlceIdField As Integer
        
        ''' <summary>
        ''' Named differently from GidecekYerTuruId in BildirimSorguDTO. Element names follow
        ''' property names, so the two travel as distinct elements.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GidecekYerIsletmeTuruIdField As Integer
        
        ''' <summary>
        ''' The setter stores the value without a check or event. Clearing it drops the members kept
        ''' from the last read.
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
                ' Reference comparison: an equal plate string held in another instance still
                ' raises the event, while Nothing assigned over Nothing raises nothing.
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
                ' The same reference rule applies to the document number string.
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
                ' Value comparison: setting the current type again is ignored.
                If (Me.BelgeTipiField.Equals(value) = false) Then
                    Me.BelgeTipiField = value
                    Me.RaisePropertyChanged("BelgeTipi")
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
        Public Property GidecekUlkeId() As Integer
            Get
                Return Me.GidecekUlkeIdField
            End Get
            Set
                If (Me.GidecekUlkeIdField.Equals(value) = false) Then
                    Me.GidecekUlkeIdField = value
                    Me.RaisePropertyChanged("GidecekUlkeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GidecekYerBeldeId() As Integer
            Get
                Return Me.GidecekYerBeldeIdField
            End Get
            Set
                If (Me.GidecekYerBeldeIdField.Equals(value) = false) Then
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
                ' Changing the province id leaves the district and town ids as they were, and
                ' raises only GidecekYerIlId.
                If (Me.GidecekYerIlIdField.Equals(value) = false) Then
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
                If (Me.GidecekYerIlceIdField.Equals(value) = false) Then
                    ' Changing the district id raises only GidecekYerIlceId. The province and town
                    ' ids keep their values.
                    Me.GidecekYerIlceIdField = value
                    Me.RaisePropertyChanged("GidecekYerIlceId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GidecekYerIsletmeTuruId() As Integer
            Get
                Return Me.GidecekYerIsletmeTuruIdField
            End Get
            Set
                If (Me.GidecekYerIsletmeTuruIdField.Equals(value) = false) Then
                    ' The string passed must match the property name exactly, because bindings
                    ' compare it with the name they watch.
                    Me.GidecekYerIsletmeTuruIdField = value
                    Me.RaisePropertyChanged("GidecekYerIsletmeTuruId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The handlers live in the hidden PropertyChangedEvent field, which the method below
        ''' reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called only by setters that changed a value, and always after the field has been
        ''' updated.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the handlers into a local prevents a handler removed on another thread
            ' between the test and the call from making the invocation hit Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously and in subscription order. An exception from one
                ' leaves the setter after the store has already happened.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
