' Defines the message and record shapes exchanged with a remote service through
' DataContractSerializer: two request classes that each carry a single TcKimlikVergiNo string, two
' response classes that carry a list of records plus HataKodu and Mesaj, and three record classes.
' DepolarCevap holds its records as DepoDTO items and SubelerCevap holds SubeDTO items, while
' IsletmeTuruDTO stands alone. Every class keeps private backing fields behind DataMember
' properties. Each setter stores only a changed value and then raises PropertyChanged with the
' property name. An ExtensionData slot keeps elements the contract does not know, so they survive
' a read and write cycle. No state is shared between instances, and members may be set in any
' order.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace GenelServiceReference
    
    ''' <summary>
    ''' The DataContract Name and Namespace set the XML element name and namespace the serializer
    ''' reads and writes, so they must stay equal to what the other side uses. The namespace is
    ''' built from two literals joined with &amp;, and any edit must keep the joined text identical.
    ''' DebuggerStepThrough makes the debugger step over these members. Serializable also admits
    ''' field-based formatters, which is why the fields carry OptionalField and NonSerialized.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IsletmeTuruDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO."& _ 
        "Genel.Model"),  _
     System.SerializableAttribute()>  _
    Public Class IsletmeTuruDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized makes field-based formatters skip this slot. Only DataContractSerializer
        ''' uses it, filling it through ExtensionData with members it cannot map and writing them
        ''' back out unchanged when the object is serialized again.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a field-based formatter read data that lacks this field. The field is
        ''' left at 0 instead of the read failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsletmeTuruAdiField As String
        
        ''' <summary>
        ''' Browsable(false) hides this slot from property grids. Unlike the data members, its
        ''' setter raises no PropertyChanged and compares nothing. Assigning Nothing simply drops
        ''' any unknown members held so far.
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
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Integer Equals compares values. If Id holds 5, assigning 5 again stores nothing
                ' and raises no event, while assigning 7 stores 7 and raises PropertyChanged once
                ' with "Id".
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    ' The event is raised after the assignment, so a handler reading Id sees the
                    ' new value. The string must match the property name exactly, or bound
                    ' controls will not refresh.
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsletmeTuruAdi() As String
            Get
                Return Me.IsletmeTuruAdiField
            End Get
            Set
                ' Strings are compared by reference, not by text. Suppose the field holds a string
                ' read from a message and an equal string built elsewhere is assigned. Those are
                ' two objects, so the setter stores it and raises the event even though the text
                ' did not change. Assigning Nothing when the field is already Nothing raises
                ' nothing.
                If (Object.ReferenceEquals(Me.IsletmeTuruAdiField, value) <> true) Then
                    Me.IsletmeTuruAdiField = value
                    Me.RaisePropertyChanged("IsletmeTuruAdi")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on whichever thread calls a setter. That includes setters the
        ''' serializer calls while reading a message, because DataMember sits on the properties here
        ''' rather than on the fields.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This method is Protected so derived types can signal changes too. When no handler is
        ''' attached, RaiseEvent does nothing, so the setters need no check before calling it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This request shape holds only TcKimlikVergiNo. Its contract namespace differs from the
    ''' record types, which end in Model rather than ServiceContract, so the two namespace strings
    ''' are not interchangeable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DepolarIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO."& _ 
        "Genel.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class DepolarIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The field stays Nothing until set. DataMember leaves EmitDefaultValue at its default of
        ''' True, so a Nothing value is still written as a nil element rather than omitted.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TcKimlikVergiNo() As String
            Get
                Return Me.TcKimlikVergiNoField
            End Get
            Set
                ' The value is stored exactly as given. This setter does no trimming and no length
                ' or format check.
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
    ''' This response shape carries Depolar together with HataKodu and Mesaj. Nothing in this class
    ''' ties HataKodu's value to whether Depolar is filled, so each must be read on its own.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DepolarCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO."& _ 
        "Genel.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class DepolarCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The list is held and handed out by reference. It stays Nothing when the incoming message
        ''' has no Depolar element, and becomes an empty list when the element is present but has no
        ''' items.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DepolarField As System.Collections.Generic.List(Of DepoDTO)
        
        ''' <summary>
        ''' The field defaults to 0 when the message omits it. On this side, a sent 0 therefore
        ''' looks the same as an absent value.
        ''' </summary>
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
        Public Property Depolar() As System.Collections.Generic.List(Of DepoDTO)
            Get
                Return Me.DepolarField
            End Get
            Set
                ' Only the list reference is compared. Calling Add or Remove on the list returned
                ' by the getter changes its contents with no PropertyChanged. Only assigning a
                ' different list instance raises the event.
                If (Object.ReferenceEquals(Me.DepolarField, value) <> true) Then
                    Me.DepolarField = value
                    Me.RaisePropertyChanged("Depolar")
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
    ''' This record lives in the Model namespace. It carries an address, a name, the Boolean
    ''' Halicimi and four Integer identifiers. Each is an independent field, and no member checks
    ''' one against another.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DepoDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.Mo"& _ 
        "del"),  _
     System.SerializableAttribute()>  _
    Public Class DepoDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdresField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BeldeIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DepoAdiField As String
        
        ''' <summary>
        ''' A Boolean defaults to False. A message without Halicimi therefore reads back the same as
        ''' one that sends False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HalicimiField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' IlId, IlceId and BeldeId are stored as separate integers. No setter checks that they
        ''' agree with one another.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IlIdField As Integer
        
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
        ''' DataMember gives no Order, so DataContractSerializer writes members in ordinal name
        ''' order: Adres, BeldeId, DepoAdi, Halicimi, Id, IlId, IlceId. Renaming a property changes
        ''' both its element name and its position on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Adres() As String
            Get
                Return Me.AdresField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AdresField, value) <> true) Then
                    Me.AdresField = value
                    Me.RaisePropertyChanged("Adres")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BeldeId() As Integer
            Get
                Return Me.BeldeIdField
            End Get
            Set
                If (Me.BeldeIdField.Equals(value) <> true) Then
                    Me.BeldeIdField = value
                    Me.RaisePropertyChanged("BeldeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DepoAdi() As String
            Get
                Return Me.DepoAdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DepoAdiField, value) <> true) Then
                    Me.DepoAdiField = value
                    Me.RaisePropertyChanged("DepoAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Halicimi() As Boolean
            Get
                Return Me.HalicimiField
            End Get
            Set
                ' Boolean Equals compares values. Setting True twice in a row stores once and
                ' raises one event, not two.
                If (Me.HalicimiField.Equals(value) <> true) Then
                    Me.HalicimiField = value
                    Me.RaisePropertyChanged("Halicimi")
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
        Public Property IlId() As Integer
            Get
                Return Me.IlIdField
            End Get
            Set
                If (Me.IlIdField.Equals(value) <> true) Then
                    Me.IlIdField = value
                    Me.RaisePropertyChanged("IlId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IlceId() As Integer
            Get
                Return Me.IlceIdField
            End Get
            Set
                If (Me.IlceIdField.Equals(value) <> true) Then
                    Me.IlceIdField = value
                    Me.RaisePropertyChanged("IlceId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class has the same layout as DepolarIstek but a distinct contract Name. The serializer
    ''' treats the two as unrelated types, so one cannot be read where the other is expected.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SubelerIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO."& _ 
        "Genel.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class SubelerIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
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
    ''' This response has the same layout as DepolarCevap, with the list typed to SubeDTO. The
    ''' member names HataKodu, Mesaj and Subeler set the element order the serializer uses, since no
    ''' Order is given.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SubelerCevap", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO."& _ 
        "Genel.ServiceContract"),  _
     System.SerializableAttribute()>  _
    Public Class SubelerCevap
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataKoduField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String
        
        ''' <summary>
        ''' This holds SubeDTO items. An empty Subeler element yields an empty list, while a missing
        ''' element leaves this Nothing. Readers of the response therefore meet two different
        ''' no-result states.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SubelerField As System.Collections.Generic.List(Of SubeDTO)
        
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
        Public Property Subeler() As System.Collections.Generic.List(Of SubeDTO)
            Get
                Return Me.SubelerField
            End Get
            Set
                ' Reassigning the same list instance, for example after editing it in place,
                ' raises nothing. Assigning a new list raises the event, even if its items equal
                ' the old ones.
                If (Object.ReferenceEquals(Me.SubelerField, value) <> true) Then
                    Me.SubelerField = value
                    Me.RaisePropertyChanged("Subeler")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This record is like DepoDTO, but with SubeAdi in place of DepoAdi and an Integer IsyeriTuru
    ''' where DepoDTO has the Boolean flag. Both records share the Model namespace, yet their
    ''' distinct contract Names keep them separate types on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SubeDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Genel.Mo"& _ 
        "del"),  _
     System.SerializableAttribute()>  _
    Public Class SubeDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdresField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BeldeIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IlIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IlceIdField As Integer
        
        ''' <summary>
        ''' IsyeriTuru is a plain Integer with no range check. 0 is both its default and what an
        ''' absent element produces.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsyeriTuruField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SubeAdiField As String
        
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
        Public Property Adres() As String
            Get
                Return Me.AdresField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AdresField, value) <> true) Then
                    Me.AdresField = value
                    Me.RaisePropertyChanged("Adres")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BeldeId() As Integer
            Get
                Return Me.BeldeIdField
            End Get
            Set
                If (Me.BeldeIdField.Equals(value) <> true) Then
                    Me.BeldeIdField = value
                    Me.RaisePropertyChanged("BeldeId")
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
        Public Property IlId() As Integer
            Get
                Return Me.IlIdField
            End Get
            Set
                If (Me.IlIdField.Equals(value) <> true) Then
                    Me.IlIdField = value
                    Me.RaisePropertyChanged("IlId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IlceId() As Integer
            Get
                Return Me.IlceIdField
            End Get
            Set
                If (Me.IlceIdField.Equals(value) <> true) Then
                    Me.IlceIdField = value
                    Me.RaisePropertyChanged("IlceId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Integer members, it raises PropertyChanged only when the new value
        ''' differs. Setting IsyeriTuru from 0 to 3 raises one event, and setting 3 again raises
        ''' none.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsyeriTuru() As Integer
            Get
                Return Me.IsyeriTuruField
            End Get
            Set
                If (Me.IsyeriTuruField.Equals(value) <> true) Then
                    Me.IsyeriTuruField = value
                    Me.RaisePropertyChanged("IsyeriTuru")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SubeAdi() As String
            Get
                Return Me.SubeAdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SubeAdiField, value) <> true) Then
                    Me.SubeAdiField = value
                    Me.RaisePropertyChanged("SubeAdi")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The seven classes share no base type, and each declares its own event and this method.
        ''' Any change to the notification pattern must be repeated in every class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
