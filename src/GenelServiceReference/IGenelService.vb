' Declares the WCF contract for the Genel service: eight request/reply operations, each pairing a
' BaseRequestMessageOf_ Istek wrapper with the BaseResponseMessageOf_ Cevap wrapper of the same
' name part. It uses the same XML namespace as the Bildirim and Urun contracts, so their messages
' differ by the interface name embedded in each Action, not by namespace. Every operation takes a
' single request object, and none consumes another's result here.
Option Strict On
Option Explicit On


Namespace GenelServiceReference
    
    ''' <summary>
    ''' ConfigurationName ties this interface to a client endpoint entry in configuration. If the
    ''' two do not match, the proxy cannot find its endpoint and fails when it is built.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", ConfigurationName:="GenelServiceReference.IGenelService")>  _
    Public Interface IGenelService
        
        ''' <summary>
        ''' Here each Action and ReplyAction fits on one line. The pattern is the namespace, then
        ''' /IGenelService/, then the operation name, with Response appended for the reply. The
        ''' server must use the same strings to route the call and its answer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisIller", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisIllerResponse")>  _
        Function GenelServisIller(ByVal request As BaseRequestMessageOf_IllerIstek) As BaseResponseMessageOf_IllerCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisIlceler", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisIlcelerResponse")>  _
        Function GenelServisIlceler(ByVal request As BaseRequestMessageOf_IlcelerIstek) As BaseResponseMessageOf_IlcelerCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisBeldeler", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisBeldelerResponse")>  _
        Function GenelServisBeldeler(ByVal request As BaseRequestMessageOf_BeldelerIstek) As BaseResponseMessageOf_BeldelerCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisUlkeler", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisUlkelerResponse")>  _
        Function GenelServisUlkeler(ByVal request As BaseRequestMessageOf_UlkelerIstek) As BaseResponseMessageOf_UlkelerCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisHalIciIsyeri", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisHalIciIsyeriResponse")>  _
        Function GenelServisHalIciIsyeri(ByVal request As BaseRequestMessageOf_HalIciIsyeriIstek) As BaseResponseMessageOf_HalIciIsyeriCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisIsletmeTurleri", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisIsletmeTurleriResponse")>  _
        Function GenelServisIsletmeTurleri(ByVal request As BaseRequestMessageOf_IsletmeTurleriIstek) As BaseResponseMessageOf_IsletmeTurleriCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisDepolar", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisDepolarResponse")>  _
        Function GenelServisDepolar(ByVal request As BaseRequestMessageOf_DepolarIstek) As BaseResponseMessageOf_DepolarCevap
        
        ''' <summary>
        ''' WCF matches operations by Action rather than by their position, so reordering the
        ''' members of this interface leaves the wire contract unchanged. Adding a member only helps
        ''' if the server exposes an operation with the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisSubeler", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IGenelService/GenelServisSubelerResponse")>  _
        Function GenelServisSubeler(ByVal request As BaseRequestMessageOf_SubelerIstek) As BaseResponseMessageOf_SubelerCevap
        
    End Interface
    
End Namespace
