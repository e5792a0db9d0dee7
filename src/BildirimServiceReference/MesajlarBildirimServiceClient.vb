' Defines the wrapped SOAP message shapes for several operations of a notification service, and a
' client that sends each one over a WCF channel. Every request class pairs a typed query object,
' Istek, with three credential strings. Every response class carries an error list, an operation
' code string and a typed result, Sonuc. A caller builds a request and passes it to the matching
' BildirimServiceClient method, which forwards it unchanged to ClientBase's Channel. WCF
' serializes the body members in their Order sequence and deserializes the reply into the paired
' response class. The constructor chosen for the client decides where its binding and address come
' from.
Option Strict On
Option Explicit On


Namespace BildirimServiceReference
    
    ''' <summary>
    ''' IsWrapped:=true puts the four body members inside one element named
    ''' BaseRequestMessageOf_BildirimSorguIstek in the given namespace. The wrapper name, the
    ''' namespaces and the Order values together must match what the service expects, so changing
    ''' any of them changes the message on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_BildirimSorguIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseRequestMessageOf_BildirimSorguIstek
        
        ''' <summary>
        ''' Order 0 makes the query object the first element inside the wrapper, ahead of the three
        ''' credential strings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As BildirimSorguIstek
        
        ''' <summary>
        ''' Password, ServicePassword and UserName are plain public fields, so they travel as
        ''' sibling body elements next to Istek rather than in a SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public Password As String
        
        ''' <summary>
        ''' Order 2 places ServicePassword between Password and UserName on the wire, whatever order
        ''' the constructor arguments take.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public ServicePassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
        Public UserName As String
        
        ''' <summary>
        ''' Leaves every field Nothing, so a caller can create the message first and assign the
        ''' query and credentials one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters have the same names as the fields, so the Me. qualifier is what makes
        ''' each line write to the field. Without it, each assignment would copy the parameter onto
        ''' itself and the field would stay Nothing.
        ''' </summary>
        Public Sub New(ByVal Istek As BildirimSorguIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    ''' <summary>
    ''' The response wrapper for BildirimSorgu, read back in Order sequence: error list first, then
    ''' the operation code, then the typed result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_BildirimSorguCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseResponseMessageOf_BildirimSorguCevap
        
        ''' <summary>
        ''' Nothing unless the reply or a constructor assigns it, so check for Nothing before
        ''' iterating or counting the errors.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ErrorModel)
        
        ''' <summary>
        ''' Returned as a string alongside the errors; this code does not interpret it in any way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        ''' <summary>
        ''' Holds the typed BildirimSorguCevap payload. Read it together with HataKodlari, because
        ''' the code here does not tie a populated result to an empty error list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As BildirimSorguCevap
        
        ''' <summary>
        ''' Gives the deserializer, or a caller, an empty instance with all three fields Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a complete reply in one step, which helps when creating fake responses without a
        ''' live service; the same Me. rule applies as in the request constructors.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As BildirimSorguCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    ''' <summary>
    ''' Same wrapped layout as the BildirimSorgu request, but Istek is a KayitliKisiSorguIstek and
    ''' the wrapper element carries this class's name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_KayitliKisiSorguIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseRequestMessageOf_KayitliKisiSorguIstek
        
        ''' <summary>
        ''' The KayitliKisiSorgu query object, serialized first inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As KayitliKisiSorguIstek
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public Password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public ServicePassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
        Public UserName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order is query, Password, ServicePassword, UserName; swapping two string
        ''' arguments compiles without error but sends the values in the wrong elements.
        ''' </summary>
        Public Sub New(ByVal Istek As KayitliKisiSorguIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply paired with BildirimServisKayitliKisiSorgu; only the Sonuc type and the wrapper
    ''' name differ from the other responses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_KayitliKisiSorguCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseResponseMessageOf_KayitliKisiSorguCevap
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        ''' <summary>
        ''' Typed as KayitliKisiSorguCevap, so a reply can be read only through this class and not
        ''' through another response class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As KayitliKisiSorguCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As KayitliKisiSorguCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for the TopluKunye operation, with the same credential trio and the same
    ''' Order sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_TopluKunyeIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseRequestMessageOf_TopluKunyeIstek
        
        ''' <summary>
        ''' The TopluKunyeIstek payload, which is element 0 of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As TopluKunyeIstek
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public Password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public ServicePassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
        Public UserName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Istek As TopluKunyeIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply wrapper for TopluKunye; the error list and operation code sit before the result,
    ''' as in every response here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_TopluKunyeCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseResponseMessageOf_TopluKunyeCevap
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        ''' <summary>
        ''' Typed as TopluKunyeCevap and left Nothing when the reply has no such element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As TopluKunyeCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As TopluKunyeCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for the BildirimEtiket operation, with the layout unchanged from the other
    ''' request classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_BildirimEtiketIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseRequestMessageOf_BildirimEtiketIstek
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As BildirimEtiketIstek
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public Password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public ServicePassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
        Public UserName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The same positional assignment as the other request constructors; all four values are
        ''' stored exactly as given, without any checking.
        ''' </summary>
        Public Sub New(ByVal Istek As BildirimEtiketIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply wrapper for BildirimEtiket, holding a BildirimEtiketCevap as its result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_BildirimEtiketCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseResponseMessageOf_BildirimEtiketCevap
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As BildirimEtiketCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As BildirimEtiketCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for the BelgeTipleri listing operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_BelgeTipleriIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseRequestMessageOf_BelgeTipleriIstek
        
        ''' <summary>
        ''' Even a listing request carries a typed Istek object and the credentials; the code here
        ''' does not decide whether Istek may be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As BelgeTipleriIstek
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public Password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public ServicePassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
        Public UserName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Istek As BelgeTipleriIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply wrapper for BelgeTipleri, holding a BelgeTipleriCevap as its result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_BelgeTipleriCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Public Class BaseResponseMessageOf_BelgeTipleriCevap
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As BelgeTipleriCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A convenience constructor for filling the three response fields at once.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As BelgeTipleriCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase creates the channel on first use of Channel and owns it. Close the client when
    ''' done, or Abort it after a fault, so the connection is released. Every interface method is a
    ''' one-line pass-through to that channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class BildirimServiceClient
        Inherits System.ServiceModel.ClientBase(Of ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.IBildirimService)
        Implements ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.IBildirimService
        
        ''' <summary>
        ''' Reads the binding and address from the application's configuration. ClientBase throws if
        ''' configuration lists no endpoint, or more than one, for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Chooses one of several configured endpoints by its name.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding from the named configuration entry but replaces its address with the
        ''' given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress, which can also carry identity
        ''' and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all: the caller supplies both the binding and the address in
        ''' code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sends the request synchronously and blocks until the reply arrives. A service fault is
        ''' raised as a FaultException, and transport problems as CommunicationException or
        ''' TimeoutException.
        ''' </summary>
        Public Function BildirimServisBildirimKaydet(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseRequestMessageOf_ListOf_BildirimKayitIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseResponseMessageOf_ListOf_BildirimKayitCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.IBildirimService.BildirimServisBildirimKaydet
            Return MyBase.Channel.BildirimServisBildirimKaydet(request)
        End Function
        
        ''' <summary>
        ''' Passes the request through without change. The first call on a new client also opens the
        ''' channel, so that call carries the connection cost.
        ''' </summary>
        Public Function BildirimServisReferansKunyeler(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseRequestMessageOf_ReferansKunyeIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseResponseMessageOf_ReferansKunyeCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.IBildirimService.BildirimServisReferansKunyeler
            Return MyBase.Channel.BildirimServisReferansKunyeler(request)
        End Function
        
        ''' <summary>
        ''' Forwards to the channel. Calls on one client share the same channel, and a faulted
        ''' channel makes every later call fail until a new client is created.
        ''' </summary>
        Public Function BildirimServisBildirimTurleri(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseRequestMessageOf_BildirimTurleriIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseResponseMessageOf_BildirimTurleriCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.IBildirimService.BildirimServisBildirimTurleri
            Return MyBase.Channel.BildirimServisBildirimTurleri(request)
        End Function
        
        Public Function BildirimServisSifatListesi(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseRequestMessageOf_SifatIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseResponseMessageOf_SifatCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.IBildirimService.BildirimServisSifatListesi
            Return MyBase.Channel.BildirimServisSifatListesi(request)
        End Function
        
        ''' <summary>
        ''' The caller fills in the BildirimSorgu request above, and the typed reply comes back as
        ''' BaseResponseMessageOf_BildirimSorguCevap.
        ''' </summary>
        Public Function BildirimServisBildirimSorgu(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseRequestMessageOf_BildirimSorguIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseResponseMessageOf_BildirimSorguCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.IBildirimService.BildirimServisBildirimSorgu
            Return MyBase.Channel.BildirimServisBildirimSorgu(request)
        End Function
        
        ''' <summary>
        ''' Sends a BaseRequestMessageOf_KayitliKisiSorguIstek and returns its paired response
        ''' wrapper directly to the caller.
        ''' </summary>
        Public Function BildirimServisKayitliKisiSorgu(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseRequestMessageOf_KayitliKisiSorguIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseResponseMessageOf_KayitliKisiSorguCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.IBildirimService.BildirimServisKayitliKisiSorgu
            Return MyBase.Channel.BildirimServisKayitliKisiSorgu(request)
        End Function
        
        ''' <summary>
        ''' Returns the TopluKunye reply as received, error list included; no errors are checked or
        ''' thrown here.
        ''' </summary>
        Public Function BildirimServisTopluKunye(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseRequestMessageOf_TopluKunyeIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseResponseMessageOf_TopluKunyeCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.IBildirimService.BildirimServisTopluKunye
            Return MyBase.Channel.BildirimServisTopluKunye(request)
        End Function
        
        ''' <summary>
        ''' Forwards to the channel like the others, with the BildirimEtiket request and reply
        ''' types.
        ''' </summary>
        Public Function BildirimServisBildirimEtiket(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseRequestMessageOf_BildirimEtiketIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseResponseMessageOf_BildirimEtiketCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.IBildirimService.BildirimServisBildirimEtiket
            Return MyBase.Channel.BildirimServisBildirimEtiket(request)
        End Function
        
        ''' <summary>
        ''' The last pass-through; adding a new operation means adding it to the interface, its
        ''' message classes and a matching forwarder here.
        ''' </summary>
        Public Function BildirimServisBelgeTipleriListesi(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseRequestMessageOf_BelgeTipleriIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BaseResponseMessageOf_BelgeTipleriCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.IBildirimService.BildirimServisBelgeTipleriListesi
            Return MyBase.Channel.BildirimServisBelgeTipleriListesi(request)
        End Function
    End Class
End Namespace
