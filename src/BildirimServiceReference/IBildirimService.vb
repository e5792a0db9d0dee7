' Declares the request/reply contract a WCF client uses to reach the Bildirim service. Each of its
' nine operations takes one BaseRequestMessageOf_ wrapper and returns the BaseResponseMessageOf_
' wrapper with the same name part. Every member is a Function not marked IsOneWay, so each call
' blocks until a reply arrives or the channel faults. No operation takes another's result as a
' parameter, so the contract itself imposes no call order.
Option Strict On
Option Explicit On


Namespace BildirimServiceReference
    
    ''' <summary>
    ''' Namespace sets the XML namespace of the message bodies and is the prefix of every Action
    ''' below. ConfigurationName is the value an endpoint's contract setting in configuration must
    ''' equal for the client to find its address and binding. Renaming the interface alone leaves
    ''' that lookup intact, but changing this string breaks it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", ConfigurationName:="BildirimServiceReference.IBildirimService")>  _
    Public Interface IBildirimService
        
        ''' <summary>
        ''' Action is the SOAP action the server dispatches on, and ReplyAction is the one its reply
        ''' carries. Both are the namespace, then /IBildirimService/, then the operation name, with
        ''' Response appended for the reply. The &amp; _ split joins into one constant, so where the
        ''' line breaks never changes the value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisBildirimTurleri", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisBildirimTurleriRespon"& _ 
            "se")>  _
        Function BildirimServisBildirimTurleri(ByVal request As BaseRequestMessageOf_BildirimTurleriIstek) As BaseResponseMessageOf_BildirimTurleriCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisSifatListesi", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisSifatListesiRespo"& _ 
            "nse")>  _
        Function BildirimServisSifatListesi(ByVal request As BaseRequestMessageOf_SifatIstek) As BaseResponseMessageOf_SifatCevap
        
        ''' <summary>
        ''' This is the only operation in this contract whose request and response wrap lists, so
        ''' one call sends several BildirimKayitIstek items and receives BildirimKayitCevap items
        ''' back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisBildirimKaydet", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisBildirimKaydetRespons"& _ 
            "e")>  _
        Function BildirimServisBildirimKaydet(ByVal request As BaseRequestMessageOf_ListOf_BildirimKayitIstek) As BaseResponseMessageOf_ListOf_BildirimKayitCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisReferansKunyeler", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisReferansKunyelerResp"& _ 
            "onse")>  _
        Function BildirimServisReferansKunyeler(ByVal request As BaseRequestMessageOf_ReferansKunyeIstek) As BaseResponseMessageOf_ReferansKunyeCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisBildirimSorgu", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisBildirimSorguRespons"& _ 
            "e")>  _
        Function BildirimServisBildirimSorgu(ByVal request As BaseRequestMessageOf_BildirimSorguIstek) As BaseResponseMessageOf_BildirimSorguCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisKayitliKisiSorgu", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisKayitliKisiSorgu"& _ 
            "Response")>  _
        Function BildirimServisKayitliKisiSorgu(ByVal request As BaseRequestMessageOf_KayitliKisiSorguIstek) As BaseResponseMessageOf_KayitliKisiSorguCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisTopluKunye", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisTopluKunyeResponse")>  _
        Function BildirimServisTopluKunye(ByVal request As BaseRequestMessageOf_TopluKunyeIstek) As BaseResponseMessageOf_TopluKunyeCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisBildirimEtiket", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisBildirimEtiketResp"& _ 
            "onse")>  _
        Function BildirimServisBildirimEtiket(ByVal request As BaseRequestMessageOf_BildirimEtiketIstek) As BaseResponseMessageOf_BildirimEtiketCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisBelgeTipleriListesi", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IBildirimService/BildirimServisBelgeTipleriList"& _ 
            "esiResponse")>  _
        Function BildirimServisBelgeTipleriListesi(ByVal request As BaseRequestMessageOf_BelgeTipleriIstek) As BaseResponseMessageOf_BelgeTipleriCevap
        
    End Interface
    
End Namespace
