' Declares the WCF contract for the Urun service: five request/reply operations. Each takes one
' BaseRequestMessageOf_ wrapper and blocks until the matching BaseResponseMessageOf_ wrapper
' returns. The operations are independent, with no shared state or required call order in the
' contract.
Option Strict On
Option Explicit On


Namespace UrunServiceReference
    
    ''' <summary>
    ''' Shares its XML namespace with the other two contracts. ConfigurationName is the key that a
    ''' client endpoint in configuration must use to bind to this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://www.elvedor.gov.tr//WebServices", ConfigurationName:="UrunServiceReference.IUrunService")>  _
    Public Interface IUrunService
        
        ''' <summary>
        ''' Names here use UrunService rather than the Servis form of the other contracts, and the
        ''' Action and ReplyAction strings repeat that spelling. The server's operation names must
        ''' match it exactly for dispatch to succeed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IUrunService/UrunServiceMalinNiteligi", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IUrunService/UrunServiceMalinNiteligiResponse")>  _
        Function UrunServiceMalinNiteligi(ByVal request As BaseRequestMessageOf_MalinNiteligiIstek) As BaseResponseMessageOf_MalinNiteligiCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IUrunService/UrunServiceUrunler", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IUrunService/UrunServiceUrunlerResponse")>  _
        Function UrunServiceUrunler(ByVal request As BaseRequestMessageOf_UrunlerIstek) As BaseResponseMessageOf_UrunlerCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IUrunService/UrunServiceUrunBirimleri", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IUrunService/UrunServiceUrunBirimleriResponse")>  _
        Function UrunServiceUrunBirimleri(ByVal request As BaseRequestMessageOf_UrunBirimleriIstek) As BaseResponseMessageOf_UrunBirimleriCevap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IUrunService/UrunServiceUretimSekilleri", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IUrunService/UrunServiceUretimSekilleriResponse")>  _
        Function UrunServiceUretimSekilleri(ByVal request As BaseRequestMessageOf_UretimSekilleriIstek) As BaseResponseMessageOf_UretimSekilleriCevap
        
        ''' <summary>
        ''' A request whose Action matches no server operation fails with a fault instead of
        ''' reaching any method. A rename on either side must therefore be mirrored in both
        ''' attributes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.elvedor.gov.tr//WebServices/IUrunService/UrunServiceUrunCinsleri", ReplyAction:="http://www.elvedor.gov.tr//WebServices/IUrunService/UrunServiceUrunCinsleriResponse")>  _
        Function UrunServiceUrunCinsleri(ByVal request As BaseRequestMessageOf_UrunCinsleriIstek) As BaseResponseMessageOf_UrunCinsleriCevap
        
    End Interface
    
End Namespace
