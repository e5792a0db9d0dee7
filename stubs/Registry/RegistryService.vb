' Stand-in for the state's market registry web services (BildirimService, GenelService, UrunService):
' a WCF ServiceHost on this machine that implements the program's own contracts. Users, lists and
' the first künyeler come from its data file; the notifications it records stay in memory.
Imports System.Configuration
Imports System.ServiceModel
Imports B = ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference
Imports G = ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference
Imports U = ELVEDOR.JALTAZO.Bildirim.TestApp.UrunServiceReference

Module Program
    ''' <summary>
    ''' Serves one RegistryService through a ServiceHost for each contract, at the addresses the
    ''' program's App.config names (http://127.0.0.1:Port/BildirimService.svc and so on).
    ''' </summary>
    Sub Main()
        Dim data = XDocument.Load(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ConfigurationManager.AppSettings("DataFile"))).Root
        Dim service As New RegistryService(data)
        For Each contract In {GetType(B.IBildirimService), GetType(G.IGenelService), GetType(U.IUrunService)}
            Dim host As New ServiceHost(service, New Uri("http://127.0.0.1:" & ConfigurationManager.AppSettings("Port") & "/" & contract.Name.Substring(1) & ".svc"))
            host.AddServiceEndpoint(contract, New BasicHttpBinding With {.MaxReceivedMessageSize = 10485760}, "")
            host.Open()
        Next
        Console.WriteLine("Registry stand-in listening on 127.0.0.1:" & ConfigurationManager.AppSettings("Port"))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class RegistryService
    Implements B.IBildirimService, G.IGenelService, U.IUrunService

    Private ReadOnly data As XElement

    Public Sub New(data As XElement)
        Me.data = data
    End Sub

#Region "Rules shared by every call"

    ''' <summary>
    ''' Wrong credentials give ServisKullaniciHata and one error, without Sonuc. Otherwise Sonuc is
    ''' made, and IslemKodu tells whether it (or every entry of it) has HataKodu 0.
    ''' </summary>
    Private Function Answer(Of T As New)(request As Object, sonuc As Func(Of Object)) As T
        Dim response As Object = New T
        If Not data.<Kullanici>.Any(Function(k) k.@TcKimlikVergiNo = request.UserName AndAlso k.@Sifre = request.Password AndAlso k.@ServisSifresi = request.ServicePassword) Then
            response.IslemKodu = ServiceConstants.Global.ServisKullaniciHata
            Dim hatalar As Object = Activator.CreateInstance(GetType(T).GetField("HataKodlari").FieldType)
            Dim hata As Object = Activator.CreateInstance(hatalar.GetType.GetGenericArguments(0))
            hata.HataKodu = 11
            hata.Mesaj = "Lütfen Girdiğiniz Kullanıcı Bilgilerini Kontrol Ediniz."
            hatalar.Add(hata)
            response.HataKodlari = hatalar
            Return response
        End If
        SyncLock data
            response.Sonuc = sonuc()
        End SyncLock
        Dim cevaplar = If(TypeOf response.Sonuc Is IEnumerable, DirectCast(response.Sonuc, IEnumerable).Cast(Of Object), {response.Sonuc})
        response.IslemKodu = If(cevaplar.All(Function(c) c.HataKodu = 0), ServiceConstants.Global.ServisIslemBasarili, ServiceConstants.Global.ServisIslemBasarisiz)
        Return response
    End Function

    Private Shared Function Ad(list As IEnumerable(Of XElement), id As Object) As String
        Return list.Where(Function(x) x.@Id = CStr(id)).Select(Function(x) x.@Ad).FirstOrDefault
    End Function

    ''' <summary>The day of a künye's notification or production, kept as days before today.</summary>
    Private Shared Function Gun(kunye As XElement, name As String) As Date
        Return Date.Today.AddDays(-Val(kunye.Attribute(name).Value))
    End Function

    Private Function Kunyeler(malinSahibi As String) As IEnumerable(Of XElement)
        Return data.<Kunye>.Where(Function(k) k.@MalinSahibi = malinSahibi)
    End Function

    Private Shared Function Blank(text As String) As Boolean
        Return String.IsNullOrWhiteSpace(text)
    End Function

#End Region

#Region "GenelService"

    Public Function GenelServisIller(request As G.BaseRequestMessageOf_IllerIstek) As G.BaseResponseMessageOf_IllerCevap Implements G.IGenelService.GenelServisIller
        Return Answer(Of G.BaseResponseMessageOf_IllerCevap)(request, Function() New G.IllerCevap With {.Iller = data.<Il>.Select(Function(x) New G.IlDTO With {.Id = x.@Id, .IlAdi = x.@Ad}).ToList})
    End Function

    Public Function GenelServisIlceler(request As G.BaseRequestMessageOf_IlcelerIstek) As G.BaseResponseMessageOf_IlcelerCevap Implements G.IGenelService.GenelServisIlceler
        Return Answer(Of G.BaseResponseMessageOf_IlcelerCevap)(request, Function() New G.IlcelerCevap With {.Ilceler = data.<Il>.Where(Function(x) x.@Id = CStr(request.Istek.IlId)).<Ilce>.Select(Function(x) New G.IlceDTO With {.Id = x.@Id, .IlceAdi = x.@Ad}).ToList})
    End Function

    Public Function GenelServisBeldeler(request As G.BaseRequestMessageOf_BeldelerIstek) As G.BaseResponseMessageOf_BeldelerCevap Implements G.IGenelService.GenelServisBeldeler
        Return Answer(Of G.BaseResponseMessageOf_BeldelerCevap)(request, Function() New G.BeldelerCevap With {.Beldeler = data...<Ilce>.Where(Function(x) x.@Id = CStr(request.Istek.IlceId)).<Belde>.Select(Function(x) New G.BeldeDTO With {.Id = x.@Id, .BeldeAdi = x.@Ad}).ToList})
    End Function

    Public Function GenelServisUlkeler(request As G.BaseRequestMessageOf_UlkelerIstek) As G.BaseResponseMessageOf_UlkelerCevap Implements G.IGenelService.GenelServisUlkeler
        Return Answer(Of G.BaseResponseMessageOf_UlkelerCevap)(request, Function() New G.UlkelerCevap With {.Ulkeler = data.<Ulke>.Select(Function(x) New G.UlkeDTO With {.Id = x.@Id, .UlkeAdi = x.@Ad}).ToList})
    End Function

    Public Function GenelServisHalIciIsyeri(request As G.BaseRequestMessageOf_HalIciIsyeriIstek) As G.BaseResponseMessageOf_HalIciIsyeriCevap Implements G.IGenelService.GenelServisHalIciIsyeri
        ' Throws, so a client calling this gets a fault, where the registry service answers with
        ' the list of workplaces asked for.
        Throw New NotSupportedException()
    End Function

    Public Function GenelServisIsletmeTurleri(request As G.BaseRequestMessageOf_IsletmeTurleriIstek) As G.BaseResponseMessageOf_IsletmeTurleriCevap Implements G.IGenelService.GenelServisIsletmeTurleri
        Return Answer(Of G.BaseResponseMessageOf_IsletmeTurleriCevap)(request, Function() New G.IsletmeTurleriCevap With {.IsletmeTurleri = data.<IsletmeTuru>.Select(Function(x) New G.IsletmeTuruDTO With {.Id = x.@Id, .IsletmeTuruAdi = x.@Ad}).ToList})
    End Function

    Public Function GenelServisDepolar(request As G.BaseRequestMessageOf_DepolarIstek) As G.BaseResponseMessageOf_DepolarCevap Implements G.IGenelService.GenelServisDepolar
        ' Throws, so a client gets a fault instead of the answer the registry service returns.
        Throw New NotSupportedException()
    End Function

    ''' <summary>The branches of a TC / tax number, the caller's own when none is given.</summary>
    Public Function GenelServisSubeler(request As G.BaseRequestMessageOf_SubelerIstek) As G.BaseResponseMessageOf_SubelerCevap Implements G.IGenelService.GenelServisSubeler
        Dim tc = If(Blank(request.Istek?.TcKimlikVergiNo), request.UserName, request.Istek.TcKimlikVergiNo)
        Return Answer(Of G.BaseResponseMessageOf_SubelerCevap)(request, Function() New G.SubelerCevap With {.Subeler = data.<Sube>.Where(Function(x) x.@TcKimlikVergiNo = tc).Select(Function(x) New G.SubeDTO With {.Id = x.@Id, .SubeAdi = x.@Ad, .Adres = x.@Adres, .IsyeriTuru = x.@IsyeriTuru, .IlId = x.@IlId, .IlceId = x.@IlceId, .BeldeId = x.@BeldeId}).ToList})
    End Function

#End Region

#Region "UrunService"

    Public Function UrunServiceMalinNiteligi(request As U.BaseRequestMessageOf_MalinNiteligiIstek) As U.BaseResponseMessageOf_MalinNiteligiCevap Implements U.IUrunService.UrunServiceMalinNiteligi
        ' Throws, so a client gets a fault here, where the registry service returns an answer.
        Throw New NotSupportedException()
    End Function

    Public Function UrunServiceUrunler(request As U.BaseRequestMessageOf_UrunlerIstek) As U.BaseResponseMessageOf_UrunlerCevap Implements U.IUrunService.UrunServiceUrunler
        Return Answer(Of U.BaseResponseMessageOf_UrunlerCevap)(request, Function() New U.UrunlerCevap With {.Urunler = data.<Urun>.Select(Function(x) New U.UrunDTO With {.Id = x.@Id, .UrunAdi = x.@Ad}).ToList})
    End Function

    Public Function UrunServiceUrunBirimleri(request As U.BaseRequestMessageOf_UrunBirimleriIstek) As U.BaseResponseMessageOf_UrunBirimleriCevap Implements U.IUrunService.UrunServiceUrunBirimleri
        Return Answer(Of U.BaseResponseMessageOf_UrunBirimleriCevap)(request, Function() New U.UrunBirimleriCevap With {.UrunBirimleri = data.<Birim>.Select(Function(x) New U.UrunBirimiDTO With {.Id = x.@Id, .UrunBirimAdi = x.@Ad}).ToList})
    End Function

    Public Function UrunServiceUretimSekilleri(request As U.BaseRequestMessageOf_UretimSekilleriIstek) As U.BaseResponseMessageOf_UretimSekilleriCevap Implements U.IUrunService.UrunServiceUretimSekilleri
        Return Answer(Of U.BaseResponseMessageOf_UretimSekilleriCevap)(request, Function() New U.UretimSekilleriCevap With {.UretimSekilleri = data.<UretimSekli>.Select(Function(x) New U.UretimSekliDTO With {.Id = x.@Id, .UretimSekliAdi = x.@Ad}).ToList})
    End Function

    Public Function UrunServiceUrunCinsleri(request As U.BaseRequestMessageOf_UrunCinsleriIstek) As U.BaseResponseMessageOf_UrunCinsleriCevap Implements U.IUrunService.UrunServiceUrunCinsleri
        ' Throws, so a client gets a fault, where the registry service answers with the kinds
        ' asked for.
        Throw New NotSupportedException()
    End Function

#End Region

#Region "BildirimService"

    Public Function BildirimServisBildirimTurleri(request As B.BaseRequestMessageOf_BildirimTurleriIstek) As B.BaseResponseMessageOf_BildirimTurleriCevap Implements B.IBildirimService.BildirimServisBildirimTurleri
        Return Answer(Of B.BaseResponseMessageOf_BildirimTurleriCevap)(request, Function() New B.BildirimTurleriCevap With {.BildirimTurleri = data.<BildirimTuru>.Select(Function(x) New B.BildirimTuruDTO With {.Id = x.@Id, .BildirimTuruAdi = x.@Ad}).ToList})
    End Function

    Public Function BildirimServisSifatListesi(request As B.BaseRequestMessageOf_SifatIstek) As B.BaseResponseMessageOf_SifatCevap Implements B.IBildirimService.BildirimServisSifatListesi
        Return Answer(Of B.BaseResponseMessageOf_SifatCevap)(request, Function() New B.SifatCevap With {.Sifatlar = data.<Sifat>.Select(Function(x) New B.SifatDTO With {.Id = x.@Id, .SifatAdi = x.@Ad}).ToList})
    End Function

    Public Function BildirimServisBelgeTipleriListesi(request As B.BaseRequestMessageOf_BelgeTipleriIstek) As B.BaseResponseMessageOf_BelgeTipleriCevap Implements B.IBildirimService.BildirimServisBelgeTipleriListesi
        Return Answer(Of B.BaseResponseMessageOf_BelgeTipleriCevap)(request, Function() New B.BelgeTipleriCevap With {.BelgeTipleri = data.<BelgeTipi>.Select(Function(x) New B.BelgeTipiDTO With {.Id = x.@Id, .BelgeTipiAdi = x.@Ad}).ToList})
    End Function

    ''' <summary>
    ''' The caller's künyeler by UniqueId, else by KunyeNo, else by kind, notification day within
    ''' the range and, when asked, a remaining quantity over zero.
    ''' </summary>
    Public Function BildirimServisBildirimSorgu(request As B.BaseRequestMessageOf_BildirimSorguIstek) As B.BaseResponseMessageOf_BildirimSorguCevap Implements B.IBildirimService.BildirimServisBildirimSorgu
        Return Answer(Of B.BaseResponseMessageOf_BildirimSorguCevap)(request, Function()
                                                                                  Dim istek = request.Istek
                                                                                  Dim bulunan = Kunyeler(request.UserName)
                                                                                  If Not Blank(istek.UniqueId) Then
                                                                                      bulunan = bulunan.Where(Function(k) k.@UniqueId = istek.UniqueId)
                                                                                  ElseIf istek.KunyeNo <> 0 Then
                                                                                      bulunan = bulunan.Where(Function(k) k.@KunyeNo = CStr(istek.KunyeNo))
                                                                                  Else
                                                                                      bulunan = bulunan.Where(Function(k) k.@KunyeTuru = CStr(istek.KunyeTuru) AndAlso Gun(k, "Gun") >= istek.BaslangicTarihi.Date AndAlso Gun(k, "Gun") <= istek.BitisTarihi.Date AndAlso (Not istek.KalanMiktariSifirdanBuyukOlanlar OrElse Val(k.@KalanMiktar) > 0))
                                                                                  End If
                                                                                  Return New B.BildirimSorguCevap With {.Bildirimler = bulunan.Select(AddressOf SorguDTO).ToList}
                                                                              End Function)
    End Function

    Private Function SorguDTO(k As XElement) As B.BildirimSorguDTO
        Return New B.BildirimSorguDTO With {.KunyeNo = k.@KunyeNo, .UniqueId = k.@UniqueId, .AracPlakaNo = k.@Plaka, .BelgeNo = k.@BelgeNo, .BelgeTipi = k.@BelgeTipi,
            .BildirimTarihi = Gun(k, "Gun"), .BildirimTuru = k.@BildirimTuru, .BildirimciTcKimlikVergiNo = k.@Bildirimci, .GidecekIsyeriId = k.@GidecekIsyeriId,
            .GidecekYerTuruId = k.@GidecekYerTuruId, .KalanMiktar = Val(k.@KalanMiktar), .MalinMiktari = Val(k.@Miktar), .MalinKodNo = k.@UrunId,
            .MalinAdi = Ad(data.<Urun>, k.@UrunId), .MalinCinsKodNo = k.@CinsId, .MalinCinsi = Ad(data...<Cins>, k.@CinsId), .MalinTuruKodNo = k.@UretimSekliId,
            .MalinTuru = Ad(data.<UretimSekli>, k.@UretimSekliId), .MiktarBirimId = k.@BirimId, .MiktarBirimiAd = Ad(data.<Birim>, k.@BirimId),
            .MalinSahibiTcKimlikVergiNo = k.@MalinSahibi, .UreticiTcKimlikVergiNo = k.@Uretici, .MalinEskiFiyati = Val(k.@EskiFiyat)}
    End Function

    Public Function BildirimServisReferansKunyeler(request As B.BaseRequestMessageOf_ReferansKunyeIstek) As B.BaseResponseMessageOf_ReferansKunyeCevap Implements B.IBildirimService.BildirimServisReferansKunyeler
        ' Throws, so a client asking for reference künyeler gets a fault instead of the registry
        ' service's answer.
        Throw New NotSupportedException()
    End Function

    ''' <summary>Whether each number is a registered person, and its sıfat ids.</summary>
    Public Function BildirimServisKayitliKisiSorgu(request As B.BaseRequestMessageOf_KayitliKisiSorguIstek) As B.BaseResponseMessageOf_KayitliKisiSorguCevap Implements B.IBildirimService.BildirimServisKayitliKisiSorgu
        Return Answer(Of B.BaseResponseMessageOf_KayitliKisiSorguCevap)(request, Function()
                                                                                     Dim numaralar As List(Of String) = request.Istek?.TcKimlikVergiNolar
                                                                                     If numaralar Is Nothing OrElse numaralar.Count = 0 Then Return New B.KayitliKisiSorguCevap With {.HataKodu = 2, .Mesaj = "En az bir TC Kimlik / Vergi No giriniz."}
                                                                                     Return New B.KayitliKisiSorguCevap With {.TcKimlikVergiNolar = numaralar.Select(Function(n)
                                                                                                                                                                    Dim kisi = data.<Kisi>.FirstOrDefault(Function(x) x.@TcKimlikVergiNo = n)
                                                                                                                                                                    Return New B.KayitliKisiSorguDTO With {.TcKimlikVergiNo = n, .KayitliKisiMi = kisi IsNot Nothing, .Sifatlari = If(kisi Is Nothing, New List(Of Integer), kisi.@Sifatlar.Split(","c).Select(AddressOf Integer.Parse).ToList)}
                                                                                                                                                                End Function).ToList}
                                                                                 End Function)
    End Function

    ''' <summary>The künyeler carried on a plate with a document on a day; a plate or a document must be given.</summary>
    Public Function BildirimServisTopluKunye(request As B.BaseRequestMessageOf_TopluKunyeIstek) As B.BaseResponseMessageOf_TopluKunyeCevap Implements B.IBildirimService.BildirimServisTopluKunye
        Return Answer(Of B.BaseResponseMessageOf_TopluKunyeCevap)(request, Function()
                                                                                 Dim istek = request.Istek
                                                                                 If Blank(istek.AracPlakaNo) AndAlso Blank(istek.BelgeNo) Then Return New B.TopluKunyeCevap With {.HataKodu = 3, .Mesaj = "Plaka veya belge numarası giriniz."}
                                                                                 Return New B.TopluKunyeCevap With {.Kunyeler = data.<Kunye>.Where(Function(k) (Blank(istek.AracPlakaNo) OrElse k.@Plaka = istek.AracPlakaNo.Trim) AndAlso (Blank(istek.BelgeNo) OrElse k.@BelgeNo = istek.BelgeNo.Trim) AndAlso Gun(k, "Gun") = istek.BildirimTarihi.Date).Select(Function(k) New B.TopluKunyeDTO With {
                                                                                     .MalinKunyeNo = k.@KunyeNo, .AracPlakaNo = k.@Plaka, .BelgeNo = k.@BelgeNo, .BelgeTipi = k.@BelgeTipi, .BelgeTipiAdi = Ad(data.<BelgeTipi>, k.@BelgeTipi),
                                                                                     .Bildirimci = k.@Bildirimci, .TcKimlikVergiNo = k.@Bildirimci, .GidecekYerIsletenTcKimlikVergiNo = k.@MalinSahibi, .MalinSahibiTcVergiNo = k.@MalinSahibi,
                                                                                     .KayitTarihi = Gun(k, "Gun"), .MalinAdi = Ad(data.<Urun>, k.@UrunId), .MalinMiktar = Val(k.@Miktar), .MiktarBirimId = k.@BirimId,
                                                                                     .MiktarBirimAd = Ad(data.<Birim>, k.@BirimId), .Nereden = k.@UretimYeri, .Nereye = Ad(data.<Il>, k.@IlId) & " / " & Ad(data...<Ilce>, k.@IlceId)}).ToList}
                                                                             End Function)
    End Function

    ''' <summary>Label data of the owner's künyeler of a day going to the il / ilçe / belde given.</summary>
    Public Function BildirimServisBildirimEtiket(request As B.BaseRequestMessageOf_BildirimEtiketIstek) As B.BaseResponseMessageOf_BildirimEtiketCevap Implements B.IBildirimService.BildirimServisBildirimEtiket
        Return Answer(Of B.BaseResponseMessageOf_BildirimEtiketCevap)(request, Function()
                                                                                   Dim istek = request.Istek
                                                                                   Return New B.BildirimEtiketCevap With {.Kunyeler = Kunyeler(istek.MalinSahibiTcKimlikNo).Where(Function(k) Gun(k, "Gun") = istek.BildirimTarihi.Date AndAlso
                                                                                       (istek.GidecekYerIlId = 0 OrElse k.@IlId = CStr(istek.GidecekYerIlId)) AndAlso (istek.GidecekYerIlceId = 0 OrElse k.@IlceId = CStr(istek.GidecekYerIlceId)) AndAlso
                                                                                       (istek.GidecekYerBeldeId = 0 OrElse k.@BeldeId = CStr(istek.GidecekYerBeldeId)) AndAlso
                                                                                       (Blank(istek.AracPlakaNo) OrElse k.@Plaka = istek.AracPlakaNo.Trim) AndAlso (Blank(istek.BelgeNo) OrElse k.@BelgeNo = istek.BelgeNo.Trim)).Select(Function(k) New B.BildirimEtiketDTO With {
                                                                                       .MalinKunyeNo = k.@KunyeNo, .KayitTarihi = Gun(k, "Gun"), .MalinAdi = Ad(data.<Urun>, k.@UrunId), .MalinCinsAdi = Ad(data...<Cins>, k.@CinsId),
                                                                                       .UretimSekliId = k.@UretimSekliId, .UretimSekliAdi = Ad(data.<UretimSekli>, k.@UretimSekliId), .UreticisininAdUnvani = k.@UreticiAdi,
                                                                                       .UretimYeri = k.@UretimYeri, .UretimTarihi = Gun(k, "UretimGun")}).ToList}
                                                                               End Function)
    End Function

    ''' <summary>
    ''' Records each notification against the caller's reference künye, which must hold at least
    ''' that quantity; a recorded one gets a new künye number and lowers the reference's remainder.
    ''' </summary>
    Public Function BildirimServisBildirimKaydet(request As B.BaseRequestMessageOf_ListOf_BildirimKayitIstek) As B.BaseResponseMessageOf_ListOf_BildirimKayitCevap Implements B.IBildirimService.BildirimServisBildirimKaydet
        Return Answer(Of B.BaseResponseMessageOf_ListOf_BildirimKayitCevap)(request, Function()
                                                                                         Dim cevaplar As New List(Of B.BildirimKayitCevap)
                                                                                         For Each istek As B.BildirimKayitIstek In request.Istek
                                                                                             cevaplar.Add(Kaydet(request.UserName, istek))
                                                                                         Next
                                                                                         Return cevaplar
                                                                                     End Function)
    End Function

    Private Function Kaydet(userName As String, istek As B.BildirimKayitIstek) As B.BildirimKayitCevap
        Dim mal = istek.BildirimMalBilgileri
        Dim yer = istek.MalinGidecekYerBilgileri
        Dim referans = Kunyeler(userName).FirstOrDefault(Function(k) k.@KunyeNo = CStr(istek.ReferansBildirimKunyeNo))
        If referans Is Nothing Then Return New B.BildirimKayitCevap With {.UniqueId = istek.UniqueId, .HataKodu = 4, .Mesaj = "Referans künye bulunamadı."}
        Dim kalan = Val(referans.@KalanMiktar)
        If mal.MalinMiktari <= 0 OrElse mal.MalinMiktari > kalan Then Return New B.BildirimKayitCevap With {.UniqueId = istek.UniqueId, .HataKodu = 5, .Mesaj = "Referans künyenin kalan miktarı yetersiz. Kalan : " & kalan}
        Dim yeniKunyeNo = data.<Kunye>.Max(Function(k) CLng(k.@KunyeNo)) + 1
        data.Add(<Kunye KunyeNo=<%= yeniKunyeNo %> UniqueId=<%= istek.UniqueId %> KunyeTuru="2" MalinSahibi=<%= userName %> Bildirimci=<%= userName %>
                     Uretici=<%= referans.@Uretici %> UreticiAdi=<%= referans.@UreticiAdi %> UretimYeri=<%= referans.@UretimYeri %> UretimGun=<%= referans.@UretimGun %>
                     UrunId=<%= mal.MalinKodNo %> CinsId=<%= mal.MalinCinsiId %> UretimSekliId=<%= mal.UretimSekli %> BirimId=<%= mal.MiktarBirimId %>
                     Miktar=<%= mal.MalinMiktari %> KalanMiktar=<%= mal.MalinMiktari %> Plaka=<%= If(yer.AracPlakaNo, "") %> BelgeNo=<%= If(yer.BelgeNo, "") %>
                     BelgeTipi=<%= yer.BelgeTipi %> BildirimTuru=<%= istek.BildirimTuru %> Gun="0" GidecekIsyeriId=<%= yer.GidecekIsyeriId %>
                     GidecekYerTuruId=<%= yer.GidecekYerIsletmeTuruId %> IlId=<%= yer.GidecekYerIlId %> IlceId=<%= yer.GidecekYerIlceId %> BeldeId=<%= yer.GidecekYerBeldeId %>
                     Referans=<%= referans.@KunyeNo %>/>)
        referans.SetAttributeValue("KalanMiktar", Math.Round(kalan - mal.MalinMiktari, 3))
        Return New B.BildirimKayitCevap With {.UniqueId = istek.UniqueId, .YeniKunyeNo = yeniKunyeNo, .KayitTarihi = Date.Today, .MalinMiktari = mal.MalinMiktari,
            .MalinKodNo = mal.MalinKodNo, .AracPlakaNo = yer.AracPlakaNo, .BelgeNo = yer.BelgeNo, .UreticisininAdUnvani = referans.@UreticiAdi}
    End Function

#End Region

End Class
