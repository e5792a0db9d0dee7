''' <summary>
''' Holds process-wide settings as public module fields: the connection string, firm and period
''' numbers, store and depot codes, and price type codes. Alongside them are helpers that run SQL
''' against sConnection. Each query helper creates and opens its own SqlConnection per call, sets no
''' command timeout, and closes the connection in Finally. sorgu_query rewrites table placeholders
''' from nFirmaNo and nDonemNo, so both must hold the intended values before a query is built.
''' sorgu_sayi turns an empty scalar result into a caller-chosen default. Two padding functions
''' produce fixed-width text.
''' </summary>
Module KeyCode
    'Karpins.........
    Public Const MyProductName As String = "Karpins"

    ''' <summary>
    ''' Shared datasets that nothing in this module fills or reads; whatever code uses them is
    ''' responsible for loading them.
    ''' </summary>
    Public ds_tbParamGenel As DataSet
    Public tbDepo As DataSet ' 2 ayrı depo için yapılmalıdır. Hangi masanın hangi depodan stok takip edeceğini belirtmek için gerekli

    Public sDatabaseGenel As String = "Business"
    Public nFirmaNo As Int32 = 100
    Public nDonemNo As Int32 = 1
    ''' <summary>
    ''' Every query helper builds its SqlConnection from this value, which starts empty, so it must
    ''' be assigned before any of them is called.
    ''' </summary>
    Public sConnection As String = ""
    Public connection As String = ""

    Public sDatabase As String = "EKSEN" ' KeyCode kullanılıyor mu
    Public sMagaza As String = "D001"  'SERVICE1.getir("Select * from tbMagaza") dbDefault değişkenini kullanıyor mu
    Public sDepo As String = "D001"
    Public sSubeMagaza As String = "001"
    Public sHareketTipi As String = "001"
    Public sSaticiRumuzu As String = ""
    Public sKullanici As String = ""
    Public bFiyatKdvHaric As Boolean = True '' daha sonra bu iş için yeni bir tablo gerekiyorsa eklenebilir
    Public Kullanici As Int32 = 1 ' Gerekli mi? KeyCode kullanılıyor mu  KULLANILMIYOR
    Public sDil As String = "TR"   ' Gerekli mi?  KULLANILMIYOR
    Public sBarcodeStd As String = "27"  ' KULLANILMIYOR ?????
    Public sBarcodeStd_Kg As Int32 = 2  'tbParamOkutucu.sBarcodeStd
    Public sBarcodeStd_Gr As Int32 = 3  'tbParamOkutucu.sBarcodeStd
    '' daha sonra bu iş için yeni bir tablo gerekiyorsa eklenebilir
    '' dış biriminden farklı lisans anahtarı verilecekse bu ayarlardan genel bir ini veya xml dosyasının yapılması daha uygun olacaktır.
    '' Server'daki config dosyasından uzak bilgisayar config kısmnın yapılması daha sonra planlanacaktır.
    ' dbDefault  ReadOnly KLİME SUNUCUDA VARSA APP SERVER KULLANILACAK

    ' Bunlar veritabanı alanı ile düzeltilecek
    Public sRaporUzanti As String = ".fr3"
    Public sFiyat1 As String = "1"
    Public sFiyat2 As String = "2"
    Public sFiyat3 As String = "3"
    Public sFiyat4 As String = "4"
    Public sFiyatA As String = "A"
    Public sFiyatM As String = "M"
    Public sAktifFiyatTipi As String = "1"
    Public sDateFormat As String = "DMY"

    ''' <summary>
    ''' The language argument is ignored and the text comes back unchanged.
    ''' </summary>
    Function sorgu_sDil(ByVal sOrjinal As String, ByVal sDil As String) As String
        Return sOrjinal
    End Function
    ''' <summary>
    ''' The firm number is appended after a literal "0" without padding, so firm 5 gives "F05" and
    ''' firm 1000 gives "F01000".
    ''' </summary>
    Function sorgu_query(ByVal query As String) As String
        ' With nFirmaNo 100 and nDonemNo 1, "*!F" becomes "F0100" and "!D" becomes "D0001". The
        ' period takes four digits, so period 12 gives "D0012".
        query = Replace(query, "*!F", "F0" & nFirmaNo.ToString)
        query = Replace(query, "!D", "D" & nDonemNo.ToString("0000"))
        Return query
    End Function
    ''' <summary>
    ''' A CommandTimeout of 0 lets the command wait without limit; the same setting is used in every
    ''' helper below.
    ''' </summary>
    Function sorgula_nSayi(ByVal query As String) As Int64
        Dim myCommand As New SqlClient.SqlCommand
        Dim myConnection As New SqlClient.SqlConnection(sConnection)
        myCommand.CommandTimeout = 0
        myCommand.CommandText = query
        myCommand.Connection = myConnection
        myConnection.Open()
        Dim mysayi As Int64 = 0
        Try
            ' Any error raised by the query is discarded and 0 is returned. A failure to open the
            ' connection happens before the Try, so it still reaches the caller.
            mysayi = myCommand.ExecuteScalar
        Catch ex As Exception
        Finally
            myConnection.Close()
        End Try
        Return mysayi
    End Function
    Function sorgula_decimal(ByVal query As String) As Decimal
        Dim myCommand As New SqlClient.SqlCommand
        Dim myConnection As New SqlClient.SqlConnection(sConnection)
        myCommand.CommandTimeout = 0
        myCommand.CommandText = query
        myCommand.Connection = myConnection
        myConnection.Open()
        Try
            ' The scalar converts implicitly to Decimal, so no rows (Nothing) gives 0; unlike
            ' sorgula_nSayi, query errors propagate.
            Dim dSayi As Decimal = myCommand.ExecuteScalar
            Return dSayi
        Finally
            myConnection.Close()
        End Try
    End Function
    Function sorgula_String(ByVal query As String) As String
        Dim myCommand As New SqlClient.SqlCommand
        Dim myConnection As New SqlClient.SqlConnection(sConnection)
        myCommand.CommandTimeout = 0
        myCommand.CommandText = query
        myCommand.Connection = myConnection
        myConnection.Open()
        Try
            Dim sData As String = myCommand.ExecuteScalar
            Return sData
        Finally
            myConnection.Close()
        End Try
    End Function
#Region "Grid Ozellik Degistirmek Icin...."
    ''' <summary>
    ''' Turkish letters are mapped to ASCII, then the text is padded on the right with spaces or cut
    ''' to the width. For example "Çay" at width "5" gives "Cay  ", and "Şeker" at width "3" gives
    ''' "Sek". A width that is not numeric makes CInt throw.
    ''' </summary>
    Public Function degeruzunlukkontrol(ByVal deger As String, ByVal uzunluk As String) As String
        deger = deger.Replace("İ", "I")
        deger = deger.Replace("Ş", "S")
        deger = deger.Replace("Ç", "C")
        deger = deger.Replace("Ğ", "G")
        deger = deger.Replace("Ü", "U")
        deger = deger.Replace("Ö", "O")

        deger = deger.Replace("ı", "i")
        deger = deger.Replace("ş", "s")
        deger = deger.Replace("ç", "c")
        deger = deger.Replace("ğ", "g")
        deger = deger.Replace("ü", "u")
        deger = deger.Replace("ö", "o")

        Dim i As Integer = CInt(uzunluk)
        Dim j As Integer = Len(deger)

        If Len(deger) < uzunluk Then
            Dim sayi As Integer = i - j
            For d As Integer = 1 To sayi
                ' Every space goes in at the original end position j, so the result is right
                ' padding.
                deger = deger.Insert(j, " ")
            Next
            Return deger
        Else
            Return Left(deger, CInt(uzunluk))
        End If
    End Function


    ''' <summary>
    ''' Negative widths become 1, and width "0" returns "". Shorter text is left-padded with sEkle,
    ''' so "42" at width "5" gives "00042". Longer text keeps its leftmost characters, so "123456"
    ''' at width "4" gives "1234". A multi-character sEkle is inserted whole on each pass, so "42",
    ''' "4", "ab" gives "abab42".
    ''' </summary>
    Public Function sayiuzunlukkontrol(ByVal deger As String, ByVal uzunluk As String, Optional ByVal sEkle As String = "0") As String
        If uzunluk < 0 Then
            uzunluk = 1
        End If
        Dim i As Integer = CInt(uzunluk)
        Dim j As Integer = Len(deger)

        If Len(deger) < uzunluk Then
            Dim sayi As Integer = i - j
            For d As Integer = 1 To sayi
                deger = deger.Insert(0, sEkle)
            Next
            Return deger
        Else
            Return Left(deger, CInt(uzunluk))
        End If
    End Function
#End Region
    ''' <summary>
    ''' Results go into a table named by sTable (default "TABLE1"). Because the connection is
    ''' already open, Fill leaves it open, and the Finally closes it even when Fill throws.
    ''' </summary>
    Public Function sorgu(ByVal query As String, Optional ByVal sTable As String = "TABLE1") As DataSet
        Dim myCommand As New SqlClient.SqlCommand
        Dim myAdapter As New SqlClient.SqlDataAdapter
        Dim myConnection As New SqlClient.SqlConnection(sConnection)
        myCommand.CommandTimeout = 0
        myAdapter.SelectCommand = myCommand
        myCommand.CommandText = query
        myCommand.Connection = myConnection
        myConnection.Open()
        Dim myData As New DataSet
        Try
            myAdapter.Fill(myData, sTable)
        Finally
            myConnection.Close()
        End Try
        myConnection = Nothing
        myCommand = Nothing
        Return myData
    End Function
    ''' <summary>
    ''' A numeric scalar comes back converted to Decimal; Int64 sonuc is converted the same way.
    ''' </summary>
    Function sorgu_sayi(ByVal deger As Object, ByVal sonuc As Int64) As Decimal
        ' Nothing (no rows), DBNull and an empty string all give "", so each is replaced by sonuc.
        If Convert.ToString(deger) = "" Then
            deger = sonuc
        End If
        Return deger
    End Function
    Function sorgu_lDovizKuru(ByVal sDovizCinsi As String) As Decimal
        Dim myCommand As New SqlClient.SqlCommand
        Dim myConnection As New SqlClient.SqlConnection(sConnection)
        myCommand.CommandTimeout = 0
        myCommand.Connection = myConnection
        If myConnection.State = ConnectionState.Closed Then
            myConnection.Open()
        End If
        ' Picks the newest buying rate dated on or before today. Today is concatenated into the
        ' SQL as text in the local date format, while the currency code goes in as a parameter.
        myCommand.CommandText = sorgu_query("SET TRANSACTION ISOLATION LEVEL READ UNCOMMITTED " & _
                                           "SELECT     TOP 1 ISNULL(lAlisKuru, 1) AS lKur " & _
                                           "FROM         tbDovizKuru " & _
                                           "WHERE     (dteKurTarihi <= '" & Today & "') AND (sDovizCinsi = @sDovizCinsi) " & _
                                           "ORDER BY dteKurTarihi DESC  ")
        ' A Nothing currency is sent as an empty string rather than as a null parameter value.
        myCommand.Parameters.AddWithValue("@sDovizCinsi", If(sDovizCinsi, ""))
        ' No rate, or a NULL rate, falls back to 1.
        Try
            Dim dKur As Decimal = sorgu_sayi(myCommand.ExecuteScalar, 1)
            Return dKur
        Finally
            myConnection.Close()
        End Try
    End Function
    Function sorgula_nStokID(ByVal query As String) As Int64
        Dim myCommand As New SqlClient.SqlCommand
        Dim myConnection As New SqlClient.SqlConnection(sConnection)
        myCommand.CommandTimeout = 0
        myCommand.Connection = myConnection
        If myConnection.State = ConnectionState.Closed Then
            myConnection.Open()
        End If
        myCommand.CommandText = query
        Dim nStokID = Nothing
        Try
            ' No row, a NULL result and any query error (below) all give 0. A returned 0 therefore
            ' does not tell a missing stock apart from a failed query.
            nStokID = sorgu_sayi(myCommand.ExecuteScalar, 0)
        Catch ex As Exception
            nStokID = 0
        Finally
            myConnection.Close()
        End Try
        Return nStokID
    End Function
End Module
