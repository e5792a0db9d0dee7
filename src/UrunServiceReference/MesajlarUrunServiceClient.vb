Imports System.ServiceModel
Imports System.Collections.Generic

Namespace UrunServiceReference

''' <summary>
''' Request wrapper for the product-unit query. The credentials travel in the body next to the
''' query. Regenerating the service reference rewrites this file, so hand edits here do not last.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="BaseRequestMessageOf_UrunBirimleriIstek", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
Public Class BaseRequestMessageOf_UrunBirimleriIstek
    
    ''' <summary>
    ''' Order fixes the element sequence inside the wrapper as Istek, Password, ServicePassword,
    ''' UserName. Renumbering changes the message the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
    Public Istek As UrunBirimleriIstek
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
    Public Password As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
    Public ServicePassword As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=3)>  _
    Public UserName As String
    
    ''' <summary>
    ''' Leaves every member Nothing, so the caller fills them before sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters share the field names, so Me is what directs each assignment at the field.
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
''' Response wrapper: HataKodlari holds error entries, IslemKodu the result code and Sonuc the
''' payload. A member absent from the reply stays Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="BaseResponseMessageOf_UrunBirimleriCevap", WrapperNamespace:="http://www.elvedor.gov.tr//WebServices", IsWrapped:=true)>  _
Public Class BaseResponseMessageOf_UrunBirimleriCevap
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=0)>  _
    Public HataKodlari As List(Of ErrorModel)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=1)>  _
    Public IslemKodu As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", Order:=2)>  _
    Public Sonuc As UrunBirimleriCevap
    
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
''' Same layout and member order as the unit request, for production methods.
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
''' Same layout as the unit response, for production methods.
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
''' Same layout and member order as the unit request, for product kinds.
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
''' Same layout as the unit response, for product kinds.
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
''' Proxy over IUrunService. Each method forwards the request unchanged to the channel.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class UrunServiceClient
    Inherits System.ServiceModel.ClientBase(Of ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService)
    Implements ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService
    
    ''' <summary>
    ''' Uses the one endpoint configured for this contract. Creation fails if the configuration has
    ''' none or several.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The name must match an endpoint entry in the application configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' The given address replaces the address from the named endpoint entry.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Reads no configuration, so binding and address come entirely from the caller.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' The channel opens on first use. Each call waits for the reply or the timeout, and faults
    ''' surface as exceptions.
    ''' </summary>
    Public Function UrunServiceMalinNiteligi(ByVal request As BaseRequestMessageOf_MalinNiteligiIstek) As BaseResponseMessageOf_MalinNiteligiCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService.UrunServiceMalinNiteligi
        Return MyBase.Channel.UrunServiceMalinNiteligi(request)
    End Function
    
    Public Function UrunServiceUrunler(ByVal request As BaseRequestMessageOf_UrunlerIstek) As BaseResponseMessageOf_UrunlerCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService.UrunServiceUrunler
        Return MyBase.Channel.UrunServiceUrunler(request)
    End Function
    
    Public Function UrunServiceUrunBirimleri(ByVal request As BaseRequestMessageOf_UrunBirimleriIstek) As BaseResponseMessageOf_UrunBirimleriCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService.UrunServiceUrunBirimleri
        Return MyBase.Channel.UrunServiceUrunBirimleri(request)
    End Function
    
    Public Function UrunServiceUretimSekilleri(ByVal request As BaseRequestMessageOf_UretimSekilleriIstek) As BaseResponseMessageOf_UretimSekilleriCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService.UrunServiceUretimSekilleri
        Return MyBase.Channel.UrunServiceUretimSekilleri(request)
    End Function
    
    Public Function UrunServiceUrunCinsleri(ByVal request As BaseRequestMessageOf_UrunCinsleriIstek) As BaseResponseMessageOf_UrunCinsleriCevap Implements ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference.IUrunService.UrunServiceUrunCinsleri
        Return MyBase.Channel.UrunServiceUrunCinsleri(request)
    End Function
End Class

End Namespace

''' <summary>
''' Holds the caller's credentials and the service calls that use them.
''' </summary>
Public NotInheritable Class Service

    ''' <summary>
    ''' Shared, so the whole process uses one set of credentials. Requests read them when they are
    ''' built, so a change applies from the next call on.
    ''' </summary>
    Private Shared m_UserName As String
    Private Shared m_Password As String
    Private Shared m_ServicePassword As String

    ''' <summary>
    ''' No instances; everything is reached through shared members.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Shared Property UserName As String
        Get
            Return m_UserName
        End Get
        Set(ByVal value As String)
            m_UserName = value
        End Set
    End Property
    Public Shared Property Password As String
        Get
            Return m_Password
        End Get
        Set(value As String)
            m_Password = value
        End Set
    End Property
    Public Shared Property ServicePassword As String
        Get
            Return m_ServicePassword
        End Get
        Set(value As String)
            m_ServicePassword = value
        End Set
    End Property

    Public NotInheritable Class Bildirim

        Private Sub New()
        End Sub

    End Class

    Public NotInheritable Class Genel

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Returns the provinces. UserName, Password and ServicePassword must be set beforehand,
        ''' because they are copied into the request as they stand.
        ''' </summary>
        Public Shared Function GetIlListesi() As List(Of GenelServiceReference.IlDTO)

            'Servis Cevabı Burada Set Ediliyor
            Dim ServisSonuc As New List(Of GenelServiceReference.IlDTO)

            ' A new client for every call. End Using disposes it, which closes the channel even
            ' when the call throws.
            Using Servis As New GenelServiceReference.GenelServiceClient()

                Dim _Response As GenelServiceReference.BaseResponseMessageOf_IllerCevap
                Dim _Request As GenelServiceReference.BaseRequestMessageOf_IllerIstek

                _Request = New GenelServiceReference.BaseRequestMessageOf_IllerIstek With {.UserName = UserName, .Password = Password, .ServicePassword = ServicePassword}

                ' An empty Istek object is sent rather than Nothing, because this query takes no
                ' filter.
                _Request.Istek = New GenelServiceReference.IllerIstek()

                _Response = Servis.GenelServisIller(_Request)
                ' If the reply's Sonuc is Nothing, this line raises NullReferenceException.
                ServisSonuc = _Response.Sonuc.Iller

            End Using

            Return ServisSonuc

        End Function
        ''' <summary>
        ''' Returns the districts of the province with id ilId.
        ''' </summary>
        Public Shared Function GetIlceListesi(ByVal ilId As Integer) As List(Of GenelServiceReference.IlceDTO)

            'Servis Cevabı Burada Set Ediliyor
            Dim ServisSonuc As New List(Of GenelServiceReference.IlceDTO)

            Using Servis As New GenelServiceReference.GenelServiceClient()

                Dim _Response As GenelServiceReference.BaseResponseMessageOf_IlcelerCevap
                Dim _Request As GenelServiceReference.BaseRequestMessageOf_IlcelerIstek

                _Request = New GenelServiceReference.BaseRequestMessageOf_IlcelerIstek With {.UserName = UserName, .Password = Password, .ServicePassword = ServicePassword}

                ' ilId is passed unchanged; the service decides which ids are valid.
                _Request.Istek = New GenelServiceReference.IlcelerIstek With {.IlId = ilId}

                _Response = Servis.GenelServisIlceler(_Request)
                ' If the reply's Sonuc is Nothing, this line raises NullReferenceException.
                ServisSonuc = _Response.Sonuc.Ilceler

            End Using

            Return ServisSonuc

        End Function
        ''' <summary>
        ''' Returns the towns of the district with id ilceId.
        ''' </summary>
        Public Shared Function GetBeldeListesi(ByVal ilceId As Integer) As List(Of GenelServiceReference.BeldeDTO)

            'Servis Cevabı Burada Set Ediliyor
            Dim ServisSonuc As New List(Of GenelServiceReference.BeldeDTO)

            Using Servis As New GenelServiceReference.GenelServiceClient()

                Dim _Response As GenelServiceReference.BaseResponseMessageOf_BeldelerCevap
                Dim _Request As GenelServiceReference.BaseRequestMessageOf_BeldelerIstek

                _Request = New GenelServiceReference.BaseRequestMessageOf_BeldelerIstek With {.UserName = UserName, .Password = Password, .ServicePassword = ServicePassword}

                ' ilceId is passed unchanged; the service decides which ids are valid.
                _Request.Istek = New GenelServiceReference.BeldelerIstek With {.IlceId = ilceId}

                _Response = Servis.GenelServisBeldeler(_Request)
                ServisSonuc = _Response.Sonuc.Beldeler

            End Using

            Return ServisSonuc

        End Function

        ''' <summary>
        ''' Returns the in-market workplaces. The query takes no filter, so an empty Istek is sent.
        ''' </summary>
        Public Shared Function GetIsyeriListesi() As List(Of GenelServiceReference.HalIciIsyeriDTO)

            'Servis Cevabı Burada Set Ediliyor
            Dim ServisSonuc As New List(Of GenelServiceReference.HalIciIsyeriDTO)

            Using Servis As New GenelServiceReference.GenelServiceClient()

                Dim _Response As GenelServiceReference.BaseResponseMessageOf_HalIciIsyeriCevap
                Dim _Request As GenelServiceReference.BaseRequestMessageOf_HalIciIsyeriIstek

                _Request = New GenelServiceReference.BaseRequestMessageOf_HalIciIsyeriIstek With {.UserName = UserName, .Password = Password, .ServicePassword = ServicePassword}

                _Request.Istek = New GenelServiceReference.HalIciIsyeriIstek()

                _Response = Servis.GenelServisHalIciIsyeri(_Request)
                ServisSonuc = _Response.Sonuc.Isyerleri

            End Using

            Return ServisSonuc

        End Function
        ''' <summary>
        ''' Returns the branches. The query takes no filter, so an empty Istek is sent.
        ''' </summary>
        Public Shared Function GetSubeListesi() As List(Of GenelServiceReference.SubeDTO)

            'Servis Cevabı Burada Set Ediliyor
            Dim ServisSonuc As New List(Of GenelServiceReference.SubeDTO)

            Using Servis As New GenelServiceReference.GenelServiceClient()

                Dim _Response As GenelServiceReference.BaseResponseMessageOf_SubelerCevap
                Dim _Request As GenelServiceReference.BaseRequestMessageOf_SubelerIstek

                _Request = New GenelServiceReference.BaseRequestMessageOf_SubelerIstek With {.UserName = UserName, .Password = Password, .ServicePassword = ServicePassword}

                _Request.Istek = New GenelServiceReference.SubelerIstek()

                _Response = Servis.GenelServisSubeler(_Request)
                ServisSonuc = _Response.Sonuc.Subeler

            End Using

            Return ServisSonuc

        End Function

    End Class

End Class
