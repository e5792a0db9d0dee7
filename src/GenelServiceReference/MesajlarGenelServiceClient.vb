' Defines request and response message wrappers for eight service operations, and a client that
' sends each request and returns the matching response. Every request wrapper holds an
' operation-specific Istek payload, then Password, ServicePassword and UserName, in body order 0
' to 3. Every response wrapper holds HataKodlari, IslemKodu and Sonuc, in body order 0 to 2.
' GenelServiceClient hands each request unchanged to the channel kept by its ClientBase, so a
' caller fills a request object, calls the matching GenelServis method and reads the wrapper that
' comes back. The channel is the only state held between calls.
Option Strict On
Option Explicit On


Namespace GenelServiceReference
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_IllerIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseRequestMessageOf_IllerIstek
        
        ''' <summary>
        ''' Because IsWrapped is true, all body members are written inside one wrapper element named
        ''' by WrapperName. Order sets their sequence there, so Istek comes first; renumbering any
        ''' member changes the element order that the other side reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IllerIstek
        
        ''' <summary>
        ''' Password, ServicePassword and UserName are body members, not message headers. The three
        ''' credential values therefore travel inside the body of every request, next to the
        ''' payload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public Password As String
        
        ''' <summary>
        ''' ServicePassword is kept separate from Password and comes between it and UserName at
        ''' Order 2. Both values are sent with each call; nothing here checks or merges them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public ServicePassword As String
        
        ''' <summary>
        ''' UserName is last in the wrapper at Order 3, after both password fields, even though
        ''' callers usually think of it first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
        Public UserName As String
        
        ''' <summary>
        ''' Leaves Istek and all three credential fields as Nothing; the caller must assign them
        ''' before passing the object to GenelServisIller.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the four arguments as given, with no check for Nothing or empty strings. Istek
        ''' keeps a reference to the caller's object, so later changes to that object before sending
        ''' are included in the message.
        ''' </summary>
        Public Sub New(ByVal Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IllerIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_IllerCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseResponseMessageOf_IllerCevap
        
        ''' <summary>
        ''' Error list returned by the service at Order 0. It stays Nothing when the response has no
        ''' such element, so check it before enumerating; an empty list and Nothing are different
        ''' cases.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel)
        
        ''' <summary>
        ''' IslemKodu is a plain string at Order 1. This code never parses it or compares it with
        ''' anything.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        ''' <summary>
        ''' Sonuc holds the operation's result payload at Order 2. Read it together with
        ''' HataKodlari, because nothing here ties the two together or stops both from being set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IllerCevap
        
        ''' <summary>
        ''' Builds an empty response with all three members Nothing, so the object can be created
        ''' before its members are filled in.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the list reference itself, not a copy, so the wrapper and the caller share one
        ''' list. Adding to HataKodlari afterwards changes both views.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IllerCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_IlcelerIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseRequestMessageOf_IlcelerIstek
        
        ''' <summary>
        ''' Same layout as the IllerIstek request: payload at Order 0 and the three credential
        ''' fields after it. Only the payload type IlcelerIstek and the wrapper name differ.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IlcelerIstek
        
        ''' <summary>
        ''' As in every request wrapper here, Password sits at Order 1 directly after the payload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public Password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public ServicePassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
        Public UserName As String
        
        ''' <summary>
        ''' Leaves all members Nothing; set Istek and the credentials before calling
        ''' GenelServisIlceler.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the four arguments without validation, in the same order as the other request
        ''' constructors.
        ''' </summary>
        Public Sub New(ByVal Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IlcelerIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_IlcelerCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseResponseMessageOf_IlcelerCevap
        
        ''' <summary>
        ''' HataKodlari at Order 0, holding the same ErrorModel type as every other response wrapper
        ''' in this namespace, so one piece of error-handling code can read any of them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        ''' <summary>
        ''' Sonuc is typed as IlcelerCevap, the only member whose type differs from the other
        ''' response wrappers.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IlcelerCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the arguments directly; the list is shared with the caller, not copied.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IlcelerCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_BeldelerIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseRequestMessageOf_BeldelerIstek
        
        ''' <summary>
        ''' Request for GenelServisBeldeler, with the BeldelerIstek payload first and the
        ''' credentials following at Orders 1 to 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BeldelerIstek
        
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
        ''' Assigns the payload and credentials as passed; Nothing values are kept as they are.
        ''' </summary>
        Public Sub New(ByVal Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BeldelerIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_BeldelerCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseResponseMessageOf_BeldelerCevap
        
        ''' <summary>
        ''' Error list of the Beldeler response; may be Nothing, so check before reading.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        ''' <summary>
        ''' Result payload typed as BeldelerCevap at Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BeldelerCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's list reference and payload object without copying.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BeldelerCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_UlkelerIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseRequestMessageOf_UlkelerIstek
        
        ''' <summary>
        ''' Request for GenelServisUlkeler. The payload UlkelerIstek is at Order 0 and the
        ''' credentials keep the same order as in every other request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.UlkelerIstek
        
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
        ''' Sets all four members in one step, so a request can be built in a single expression and
        ''' passed straight to the client.
        ''' </summary>
        Public Sub New(ByVal Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.UlkelerIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_UlkelerCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseResponseMessageOf_UlkelerCevap
        
        ''' <summary>
        ''' Error list of the Ulkeler response at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.UlkelerCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the three members directly, with the same sharing of the list reference as the
        ''' other response constructors.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.UlkelerCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_HalIciIsyeriIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseRequestMessageOf_HalIciIsyeriIstek
        
        ''' <summary>
        ''' Request for GenelServisHalIciIsyeri. Only the payload type and the wrapper name differ
        ''' from the other requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.HalIciIsyeriIstek
        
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
        ''' Copies the arguments unchanged; empty strings are sent as they are.
        ''' </summary>
        Public Sub New(ByVal Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.HalIciIsyeriIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_HalIciIsyeriCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseResponseMessageOf_HalIciIsyeriCevap
        
        ''' <summary>
        ''' Error list of the HalIciIsyeri response; it can be Nothing as well as empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.HalIciIsyeriCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the list, the code string and the HalIciIsyeriCevap payload as given.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.HalIciIsyeriCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_IsletmeTurleriIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseRequestMessageOf_IsletmeTurleriIstek
        
        ''' <summary>
        ''' Request for GenelServisIsletmeTurleri, carrying the IsletmeTurleriIstek payload followed
        ''' by the credentials.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IsletmeTurleriIstek
        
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
        ''' Assigns the payload and the three credential strings without any check.
        ''' </summary>
        Public Sub New(ByVal Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IsletmeTurleriIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_IsletmeTurleriCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseResponseMessageOf_IsletmeTurleriCevap
        
        ''' <summary>
        ''' Error list of the IsletmeTurleri response, read before trusting Sonuc.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IsletmeTurleriCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the references passed in, so the list is shared with the caller.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IsletmeTurleriCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_DepolarIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseRequestMessageOf_DepolarIstek
        
        ''' <summary>
        ''' Request for GenelServisDepolar, with the DepolarIstek payload at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.DepolarIstek
        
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
        ''' Fills the payload and credentials in the shared request layout.
        ''' </summary>
        Public Sub New(ByVal Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.DepolarIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_DepolarCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseResponseMessageOf_DepolarCevap
        
        ''' <summary>
        ''' Error list of the Depolar response at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.DepolarCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the three members as given.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.DepolarCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_SubelerIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseRequestMessageOf_SubelerIstek
        
        ''' <summary>
        ''' Request for GenelServisSubeler, the last of the eight request wrappers, with the same
        ''' four-member layout as the others.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.SubelerIstek
        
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
        ''' Copies the payload and credentials without validation.
        ''' </summary>
        Public Sub New(ByVal Istek As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.SubelerIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
            MyBase.New
            Me.Istek = Istek
            Me.Password = Password
            Me.ServicePassword = ServicePassword
            Me.UserName = UserName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_SubelerCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
    Partial Public Class BaseResponseMessageOf_SubelerCevap
        
        ''' <summary>
        ''' Error list of the Subeler response; it may be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
        Public HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
        Public IslemKodu As String
        
        ''' <summary>
        ''' Result payload typed as SubelerCevap at Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
        Public Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.SubelerCevap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the members directly, sharing the list reference with the caller.
        ''' </summary>
        Public Sub New(ByVal HataKodlari As System.Collections.Generic.List(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.SubelerCevap)
            MyBase.New
            Me.HataKodlari = HataKodlari
            Me.IslemKodu = IslemKodu
            Me.Sonuc = Sonuc
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GenelServiceClient
        Inherits System.ServiceModel.ClientBase(Of ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IGenelService)
        Implements ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IGenelService
        
        ''' <summary>
        ''' Takes the binding and address from the application configuration. ClientBase throws
        ''' InvalidOperationException if the configuration has no endpoint for the contract, or has
        ''' more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from the configuration, for when several endpoints exist
        ''' for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration endpoint but replaces its address with remoteAddress, so
        ''' the binding comes from configuration and only the target changes.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress object, which can carry
        ''' identity and headers besides the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all: the binding and the address are both supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sends one request and blocks until the response arrives. The channel is created and
        ''' opened on first use, and communication or fault errors surface as exceptions from this
        ''' call.
        ''' </summary>
        Public Function GenelServisIller(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseRequestMessageOf_IllerIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseResponseMessageOf_IllerCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IGenelService.GenelServisIller
            ' The request is passed unchanged; no credentials or defaults are added at this point.
            Return MyBase.Channel.GenelServisIller(request)
        End Function
        
        ''' <summary>
        ''' Same forwarding as GenelServisIller, for the Ilceler request and response pair.
        ''' </summary>
        Public Function GenelServisIlceler(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseRequestMessageOf_IlcelerIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseResponseMessageOf_IlcelerCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IGenelService.GenelServisIlceler
            Return MyBase.Channel.GenelServisIlceler(request)
        End Function
        
        ''' <summary>
        ''' Forwards the Beldeler request to the channel and returns its wrapper as received.
        ''' </summary>
        Public Function GenelServisBeldeler(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseRequestMessageOf_BeldelerIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseResponseMessageOf_BeldelerCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IGenelService.GenelServisBeldeler
            Return MyBase.Channel.GenelServisBeldeler(request)
        End Function
        
        ''' <summary>
        ''' Forwards the Ulkeler request; exceptions from the channel reach the caller unchanged.
        ''' </summary>
        Public Function GenelServisUlkeler(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseRequestMessageOf_UlkelerIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseResponseMessageOf_UlkelerCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IGenelService.GenelServisUlkeler
            Return MyBase.Channel.GenelServisUlkeler(request)
        End Function
        
        ''' <summary>
        ''' Forwards the HalIciIsyeri request to the same channel as the other operations.
        ''' </summary>
        Public Function GenelServisHalIciIsyeri(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseRequestMessageOf_HalIciIsyeriIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseResponseMessageOf_HalIciIsyeriCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IGenelService.GenelServisHalIciIsyeri
            Return MyBase.Channel.GenelServisHalIciIsyeri(request)
        End Function
        
        ''' <summary>
        ''' Forwards the IsletmeTurleri request and returns the typed response wrapper.
        ''' </summary>
        Public Function GenelServisIsletmeTurleri(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseRequestMessageOf_IsletmeTurleriIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseResponseMessageOf_IsletmeTurleriCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IGenelService.GenelServisIsletmeTurleri
            Return MyBase.Channel.GenelServisIsletmeTurleri(request)
        End Function
        
        ''' <summary>
        ''' Forwards the Depolar request without changing it.
        ''' </summary>
        Public Function GenelServisDepolar(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseRequestMessageOf_DepolarIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseResponseMessageOf_DepolarCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IGenelService.GenelServisDepolar
            Return MyBase.Channel.GenelServisDepolar(request)
        End Function
        
        ''' <summary>
        ''' Forwards the Subeler request, the last of the eight operations the client exposes.
        ''' </summary>
        Public Function GenelServisSubeler(ByVal request As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseRequestMessageOf_SubelerIstek) As ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.BaseResponseMessageOf_SubelerCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference.IGenelService.GenelServisSubeler
            Return MyBase.Channel.GenelServisSubeler(request)
        End Function
    End Class
End Namespace
