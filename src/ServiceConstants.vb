Public Class ServiceConstants

    ''' <summary>
    ''' Brackets are needed because Global is a reserved word in Visual Basic.
    ''' </summary>
    Public Class [Global]

        Public Const ServisIslemBasarili = "GTBWSRV0000001" 'Servis Başarıyla Sonuçlandı
        Public Const ServisIslemBasarisiz = "GTBWSRV0000002" 'Servis İşlemi Başarısız

        Public Const ServisBeklenmeyenHata = "GTBGLB00000001" 'Beklenmeyen Hata
        Public Const ServisKullaniciHata = "GTBGLB00000011" 'Lütfen Girdiğiniz Kullanıcı Bilgilerini Kontrol Ediniz.

    End Class

End Class
