' Declares the data contracts exchanged with a remote service: a list-of-types reply, an empty
' request and a list reply for the items named Sifat, the two item records, and a registration
' request that groups several nested records. DataContractSerializer reads and writes each class
' through its DataMember properties, and each class keeps an ExtensionDataObject so that elements
' it does not declare survive being read in and sent back out. Every property setter stores the
' value and raises PropertyChanged only when the stored value actually changes, so bound UI sees
' one notification per real change. No member depends on the order of calls. No class checks its
' values, so ranges and required fields are left to the service.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace BildirimServiceReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BildirimTurleriCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Partial Public Class BildirimTurleriCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The serializer fills this through the IExtensibleDataObject property with any incoming
        ''' elements this contract does not declare, and writes them back out when the object is
        ''' sent again. NonSerialized keeps it out of the field-based formatters that
        ''' SerializableAttribute enables.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a field-based formatter read a stream that lacks this field without
        ''' failing. When the element is absent, the list stays Nothing rather than becoming an
        ''' empty list, so readers must check for Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BildirimTurleriField As System.Collections.Generic.List(Of BildirimTuruDTO)
        
        ''' <summary>
        ''' An absent element leaves this at 0, so a reply with no error code cannot be told apart
        ''' from one that explicitly sends 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String
        
        ''' <summary>
        ''' Browsable(false) hides this plumbing property from property grids and designers. It has
        ''' no change notification because it is not a data value callers bind to.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = Value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BildirimTurleri() As System.Collections.Generic.List(Of BildirimTuruDTO)
            Get
                Return Me.BildirimTurleriField
            End Get
            Set
                ' The comparison is by reference. Assigning the same list instance again does
                ' nothing, while a different list with identical contents raises the event. Adding
                ' to or removing from the current list is never reported, since the setter is not
                ' involved.
                If (Object.ReferenceEquals(Me.BildirimTurleriField, value) <> true) Then
                    Me.BildirimTurleriField = value
                    Me.RaisePropertyChanged("BildirimTurleri")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HataKodu() As Integer
            Get
                Return Me.HataKoduField
            End Get
            Set
                ' Integers compare by value here. If HataKodu is already 5, setting 5 again raises
                ' nothing, and setting 7 stores 7 and raises one HataKodu notification.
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
                ' Strings compare by reference, not by content. Assigning "abc" built at run time
                ' over an equal "abc" from another source can still raise the event. Assigning
                ' Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.MesajField, value) <> true) Then
                    Me.MesajField = value
                    Me.RaisePropertyChanged("Mesaj")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring this event gives the class a hidden PropertyChangedEvent delegate field, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler list is copied to a local before the Nothing check. If another thread
            ' removes the last handler between the check and the call, the local copy still holds
            ' a delegate and no NullReferenceException occurs.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The object itself is passed as sender and the property name as text. A
                ' misspelled name passed here would reach listeners unnoticed, because nothing
                ' checks it against the real properties.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BildirimTuruDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.Model"),  _
     System.SerializableAttribute()>  _
    Partial Public Class BildirimTuruDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in the reply classes, this holds undeclared incoming elements for the serializer and
        ''' is skipped by field-based formatters.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Without the element in the incoming data, the name stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BildirimTuruAdiField As String
        
        ''' <summary>
        ''' An absent element leaves the Id at 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = Value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BildirimTuruAdi() As String
            Get
                Return Me.BildirimTuruAdiField
            End Get
            Set
                ' Reference comparison here means an equal but separate string instance still
                ' triggers a notification.
                If (Object.ReferenceEquals(Me.BildirimTuruAdiField, value) <> true) Then
                    Me.BildirimTuruAdiField = value
                    Me.RaisePropertyChanged("BildirimTuruAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Value comparison, so writing the same number twice produces a single
                ' notification at most.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-invoke pattern as the other classes, so a handler removed concurrently
        ''' cannot cause a null call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Name:="SifatIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute()>  _
    Partial Public Class SifatIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This request declares no data members. Its serialized form carries only whatever
        ''' extension data it holds, and an instance received from the wire keeps any elements it
        ''' did not recognise for a later send.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = Value
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept for the same notification pattern as its sibling classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Name:="SifatCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute()>  _
    Partial Public Class SifatCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stores elements of a newer contract version that this class does not declare, so they
        ''' can be returned unchanged.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to 0 when the reply omits it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String
        
        ''' <summary>
        ''' Stays Nothing, not empty, if the reply omits the list.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SifatlarField As System.Collections.Generic.List(Of SifatDTO)
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = Value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HataKodu() As Integer
            Get
                Return Me.HataKoduField
            End Get
            Set
                ' Value comparison: the event fires only when the code really changes.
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
                ' Compared by reference, so an identical message text held in a new string
                ' instance still raises the event.
                If (Object.ReferenceEquals(Me.MesajField, value) <> true) Then
                    Me.MesajField = value
                    Me.RaisePropertyChanged("Mesaj")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sifatlar() As System.Collections.Generic.List(Of SifatDTO)
            Get
                Return Me.SifatlarField
            End Get
            Set
                ' Replacing the list with a new instance notifies listeners, but editing the
                ' existing list in place does not.
                If (Object.ReferenceEquals(Me.SifatlarField, value) <> true) Then
                    Me.SifatlarField = value
                    Me.RaisePropertyChanged("Sifatlar")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the delegate first, so a concurrent unsubscribe between the test and the call
        ''' cannot leave a null delegate to invoke.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SifatDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.Model"),  _
     System.SerializableAttribute()>  _
    Partial Public Class SifatDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Filled only by the data contract serializer and ignored by field-based formatters.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Left at 0 when the element is missing from the incoming data.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' Left as Nothing when the element is missing from the incoming data.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SifatAdiField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = Value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Integer value comparison avoids notifications when the same Id is written again.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SifatAdi() As String
            Get
                Return Me.SifatAdiField
            End Get
            Set
                ' Reference comparison: a new string with the same text still counts as a change.
                If (Object.ReferenceEquals(Me.SifatAdiField, value) <> true) Then
                    Me.SifatAdiField = value
                    Me.RaisePropertyChanged("SifatAdi")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Invoked from each setter only after the field has already been updated, so handlers read
        ''' the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BildirimKayitIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Partial Public Class BildirimKayitIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps any request elements this contract does not declare, so a request read and re-sent
        ''' loses none of them.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds a reference to a nested record, not a copy. Changes made later inside that record
        ''' are visible through this request but raise no PropertyChanged here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BildirimMalBilgileriField As BildirimMalBilgileriDTO
        
        ''' <summary>
        ''' A plain integer code. When it is unset or absent, it is 0 and goes out as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BildirimTuruField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BildirimciBilgileriField As BildirimciBilgileriDTO
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IkinciKisiBilgileriField As IkinciKisiBilgileriDTO
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MalinGidecekYerBilgileriField As MalinGidecekYerBilgileriDTO
        
        ''' <summary>
        ''' A 64-bit number that defaults to 0 when absent, so 0 cannot signal "set" as distinct
        ''' from "not given".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReferansBildirimKunyeNoField As Long
        
        ''' <summary>
        ''' Sent as given. Nothing here generates, trims or validates it, and it stays Nothing until
        ''' a caller assigns it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UniqueIdField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = Value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BildirimMalBilgileri() As BildirimMalBilgileriDTO
            Get
                Return Me.BildirimMalBilgileriField
            End Get
            Set
                ' Only assigning a different object instance notifies listeners. Reassigning the
                ' same nested record is ignored.
                If (Object.ReferenceEquals(Me.BildirimMalBilgileriField, value) <> true) Then
                    Me.BildirimMalBilgileriField = value
                    Me.RaisePropertyChanged("BildirimMalBilgileri")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BildirimTuru() As Integer
            Get
                Return Me.BildirimTuruField
            End Get
            Set
                ' Value comparison on the integer code, so writing the current code again is
                ' silent.
                If (Me.BildirimTuruField.Equals(value) <> true) Then
                    Me.BildirimTuruField = value
                    Me.RaisePropertyChanged("BildirimTuru")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BildirimciBilgileri() As BildirimciBilgileriDTO
            Get
                Return Me.BildirimciBilgileriField
            End Get
            Set
                ' Same reference rule as the other nested records: mutating the assigned record
                ' does not raise a notification.
                If (Object.ReferenceEquals(Me.BildirimciBilgileriField, value) <> true) Then
                    Me.BildirimciBilgileriField = value
                    Me.RaisePropertyChanged("BildirimciBilgileri")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IkinciKisiBilgileri() As IkinciKisiBilgileriDTO
            Get
                Return Me.IkinciKisiBilgileriField
            End Get
            Set
                ' Assigning Nothing over a set record counts as a change and raises the event.
                ' Nothing over Nothing does not.
                If (Object.ReferenceEquals(Me.IkinciKisiBilgileriField, value) <> true) Then
                    Me.IkinciKisiBilgileriField = value
                    Me.RaisePropertyChanged("IkinciKisiBilgileri")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MalinGidecekYerBilgileri() As MalinGidecekYerBilgileriDTO
            Get
                Return Me.MalinGidecekYerBilgileriField
            End Get
            Set
                ' Notification depends on object identity, not on the record's contents.
                If (Object.ReferenceEquals(Me.MalinGidecekYerBilgileriField, value) <> true) Then
                    Me.MalinGidecekYerBilgileriField = value
                    Me.RaisePropertyChanged("MalinGidecekYerBilgileri")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReferansBildirimKunyeNo() As Long
            Get
                Return Me.ReferansBildirimKunyeNoField
            End Get
            Set
                ' Long.Equals compares by value, so writing 0 over the default 0 raises nothing.
                If (Me.ReferansBildirimKunyeNoField.Equals(value) <> true) Then
                    Me.ReferansBildirimKunyeNoField = value
                    Me.RaisePropertyChanged("ReferansBildirimKunyeNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UniqueId() As String
            Get
                Return Me.UniqueIdField
            End Get
            Set
                ' The UniqueId is compared by reference, so an equal string built separately still
                ' notifies.
                If (Object.ReferenceEquals(Me.UniqueIdField, value) <> true) Then
                    Me.UniqueIdField = value
                    Me.RaisePropertyChanged("UniqueId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter above calls this after storing its field. It is Protected, so code in
        ''' another part of this partial class or in a derived class can also raise notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
