' Defines wrapped SOAP message contracts for three service operations, plus a WCF proxy class that
' sends them. Each request pairs a query object with UserName, Password and ServicePassword
' strings. Each response carries a list of ErrorModel entries, an IslemKodu string and a typed
' Sonuc result. A caller builds a request and passes it to the matching UrunServiceClient method.
' That method hands it unchanged to the channel ClientBase builds from the chosen endpoint, and
' returns the reply message as it arrives.
Imports System.ServiceModel
Imports System.Collections.Generic

Namespace UrunServiceReference

''' <summary>
''' IsWrapped:=true makes WCF place every body member inside one element named by WrapperName in
''' WrapperNamespace. Both names must match the service's contract for this operation, or the
''' request will not line up with what the service reads.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_UrunBirimleriIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
Public Class BaseRequestMessageOf_UrunBirimleriIstek
    
    ''' <summary>
    ''' Order fixes the sequence of body elements on the wire: query object, Password,
    ''' ServicePassword, then UserName. Changing an Order value changes the XML element order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
    Public Istek As UrunBirimleriIstek
    
    ''' <summary>
    ''' Both passwords travel as ordinary body elements beside the query, not as SOAP headers, so
    ''' they appear in every request message built from this class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
    Public Password As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
    Public ServicePassword As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
    Public UserName As String
    
    ''' <summary>
    ''' Leaves all four fields Nothing; a caller using this constructor must assign each field it
    ''' wants sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the four arguments straight into the fields with no validation; Nothing or empty
    ''' strings pass through as given.
    ''' </summary>
    Public Sub New(ByVal Istek As UrunBirimleriIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
        MyBase.New
        Me.Istek = Istek
        Me.Password = Password
        Me.ServicePassword = ServicePassword
        Me.UserName = UserName
    End Sub
End Class

''' <summary>
''' Response counterpart of the UrunBirimleri request, wrapped the same way under its own
''' WrapperName in the same namespace.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_UrunBirimleriCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
Public Class BaseResponseMessageOf_UrunBirimleriCevap
    
    ''' <summary>
    ''' Error entries returned by the service. If the element is absent from the reply, the field
    ''' keeps its default of Nothing, so test it before iterating.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
    Public HataKodlari As List(Of ErrorModel)
    
    ''' <summary>
    ''' Status code string sent second in the body; it is returned as received, and this class does
    ''' not interpret it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
    Public IslemKodu As String
    
    ''' <summary>
    ''' Typed result for the operation, read after IslemKodu because of its Order value of 2.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
    Public Sonuc As UrunBirimleriCevap
    
    ''' <summary>
    ''' Leaves HataKodlari, IslemKodu and Sonuc as Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal HataKodlari As List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As UrunBirimleriCevap)
        MyBase.New
        Me.HataKodlari = HataKodlari
        Me.IslemKodu = IslemKodu
        Me.Sonuc = Sonuc
    End Sub
End Class

''' <summary>
''' Same four-member layout as the UrunBirimleri request; only the wrapper name and the type of
''' Istek differ.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_UretimSekilleriIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
Public Class BaseRequestMessageOf_UretimSekilleriIstek
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
    Public Istek As UretimSekilleriIstek
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
    Public Password As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
    Public ServicePassword As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
    Public UserName As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Istek As UretimSekilleriIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
        MyBase.New
        Me.Istek = Istek
        Me.Password = Password
        Me.ServicePassword = ServicePassword
        Me.UserName = UserName
    End Sub
End Class

''' <summary>
''' Same three-member layout as the UrunBirimleri response, with Sonuc typed as
''' UretimSekilleriCevap.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_UretimSekilleriCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
Public Class BaseResponseMessageOf_UretimSekilleriCevap
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
    Public HataKodlari As List(Of ErrorModel)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
    Public IslemKodu As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
    Public Sonuc As UretimSekilleriCevap
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal HataKodlari As List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As UretimSekilleriCevap)
        MyBase.New
        Me.HataKodlari = HataKodlari
        Me.IslemKodu = IslemKodu
        Me.Sonuc = Sonuc
    End Sub
End Class

''' <summary>
''' Same four-member layout again, with Istek typed as UrunCinsleriIstek and its own wrapper name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_UrunCinsleriIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
Public Class BaseRequestMessageOf_UrunCinsleriIstek
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
    Public Istek As UrunCinsleriIstek
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
    Public Password As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
    Public ServicePassword As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
    Public UserName As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Istek As UrunCinsleriIstek, ByVal Password As String, ByVal ServicePassword As String, ByVal UserName As String)
        MyBase.New
        Me.Istek = Istek
        Me.Password = Password
        Me.ServicePassword = ServicePassword
        Me.UserName = UserName
    End Sub
End Class

''' <summary>
''' Same three-member response layout, with Sonuc typed as UrunCinsleriCevap.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_UrunCinsleriCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
Public Class BaseResponseMessageOf_UrunCinsleriCevap
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
    Public HataKodlari As List(Of ErrorModel)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
    Public IslemKodu As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
    Public Sonuc As UrunCinsleriCevap
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal HataKodlari As List(Of ErrorModel), ByVal IslemKodu As String, ByVal Sonuc As UrunCinsleriCevap)
        MyBase.New
        Me.HataKodlari = HataKodlari
        Me.IslemKodu = IslemKodu
        Me.Sonuc = Sonuc
    End Sub
End Class

''' <summary>
''' Proxy for IUrunService. All channel creation, opening and closing is inherited from ClientBase,
''' so one instance can serve several calls until it is closed or faulted.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class UrunServiceClient
    Inherits System.ServiceModel.ClientBase(Of ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService)
    Implements ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService
    
    ''' <summary>
    ''' Takes the endpoint for IUrunService from the application configuration. ClientBase throws if
    ''' no endpoint, or more than one, is configured for that contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a configured endpoint by its name, for use when the configuration lists several
    ''' endpoints for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named configuration but replaces its address with the given URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but with the address given as an EndpointAddress object.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the endpoint entirely from code, so no configuration entry is needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Passes the request object to MyBase.Channel and returns the reply unchanged. ClientBase
    ''' creates and opens the channel on first use. Service faults and transport errors surface as
    ''' exceptions from this call rather than in the response fields.
    ''' </summary>
    Public Function UrunServiceMalinNiteligi(ByVal request As BaseRequestMessageOf_MalinNiteligiIstek) As BaseResponseMessageOf_MalinNiteligiCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService.UrunServiceMalinNiteligi
        Return MyBase.Channel.UrunServiceMalinNiteligi(request)
    End Function
    
    ''' <summary>
    ''' Like every method below, forwards through the shared channel, so a faulted channel makes
    ''' later calls on this instance fail as well.
    ''' </summary>
    Public Function UrunServiceUrunler(ByVal request As BaseRequestMessageOf_UrunlerIstek) As BaseResponseMessageOf_UrunlerCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService.UrunServiceUrunler
        Return MyBase.Channel.UrunServiceUrunler(request)
    End Function
    
    ''' <summary>
    ''' Sends a BaseRequestMessageOf_UrunBirimleriIstek and returns the deserialised
    ''' BaseResponseMessageOf_UrunBirimleriCevap.
    ''' </summary>
    Public Function UrunServiceUrunBirimleri(ByVal request As BaseRequestMessageOf_UrunBirimleriIstek) As BaseResponseMessageOf_UrunBirimleriCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService.UrunServiceUrunBirimleri
        Return MyBase.Channel.UrunServiceUrunBirimleri(request)
    End Function
    
    ''' <summary>
    ''' Sends the UretimSekilleri request and returns its response message.
    ''' </summary>
    Public Function UrunServiceUretimSekilleri(ByVal request As BaseRequestMessageOf_UretimSekilleriIstek) As BaseResponseMessageOf_UretimSekilleriCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService.UrunServiceUretimSekilleri
        Return MyBase.Channel.UrunServiceUretimSekilleri(request)
    End Function
    
    ''' <summary>
    ''' Sends the UrunCinsleri request and returns its response message without inspecting IslemKodu
    ''' or HataKodlari.
    ''' </summary>
    Public Function UrunServiceUrunCinsleri(ByVal request As BaseRequestMessageOf_UrunCinsleriIstek) As BaseResponseMessageOf_UrunCinsleriCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService.UrunServiceUrunCinsleri
        Return MyBase.Channel.UrunServiceUrunCinsleri(request)
    End Function
End Class

End Namespace
