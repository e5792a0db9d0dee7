' Shows a modal dialog that queries notification records from a web service, lists them in a
' DevExpress grid with one numeric column per branch, splits each record's remaining quantity over
' the branches and sends one new notification per share. ShowPresenter stores the credentials
' before ShowDialog, so Load and every request can use them. sorgula rebuilds the single table in
' ds that btnDagit fills with shares and bildirimleri_kaydet reads, passing each share to
' BuildSingleIstek through form fields rather than parameters. Label printing merges selected rows
' with a second query into ds_Etiket for FastReport, and typed product codes are kept in a local
' database over OleDb.
Imports ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference

Public Class BildirimSorguPresenter
    ''' <summary>
    ''' Credentials stored by ShowPresenter and copied into each service request. userName also goes
    ''' out as TcKimlikVergiNo in the branch and depot queries, as the owner number in the label
    ''' query and as the sVergiNo key in the local tables.
    ''' </summary>
    Dim userName As String
    Dim password As String
    Dim servicePassword As String

    ''' <summary>
    ''' Last query result (list) and last label result (liste); each is turned into a DataTable
    ''' right after it is received.
    ''' </summary>
    Dim list As List(Of BildirimSorguDTO)
    Dim liste As List(Of BildirimEtiketDTO)

    ''' <summary>
    ''' Branch list from GetSubeList, with a "Seçiniz" entry of Id 0 at index 0. Each branch Id, as
    ''' text, names a distribution column in ds's table and a grid column.
    ''' </summary>
    Dim sube As New List(Of GenelServiceReference.SubeDTO)
    Dim depo As New List(Of GenelServiceReference.DepoDTO)
    ''' <summary>
    ''' ds keeps the one table from the latest successful sorgula; ds_e keeps the table from the
    ''' latest dataload.
    ''' </summary>
    Dim ds As New DataSet
    Dim ds_e As New DataSet
    ''' <summary>
    ''' Shared by sorgula and dataload, so after a label print dt refers to the label table while ds
    ''' still holds the query table.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Row last committed by GridView1_CellValueChanged.
    ''' </summary>
    Dim dr As DataRow

    ''' <summary>
    ''' Filled by listeleri_yukle. bsSifat and bsIkinciKisiSifat are also read back by list position
    ''' when a record is built.
    ''' </summary>
    Private bsSifat As New BindingSource
    Private bsBildirimTurleri As New BindingSource
    Private bsBelgeTipleri As New BindingSource
    Private bsIkinciKisiSifat As New BindingSource
    Private bsMalBilgileriIl As New BindingSource
    Private bsMalBilgileriIlce As New BindingSource
    Private bsMalBilgileriBelde As New BindingSource
    Private bsMalBilgileriUrun As New BindingSource
    Private bsMalBilgileriUretimSekli As New BindingSource
    Private bsMalBilgileriUrunCinsi As New BindingSource
    Private bsMalBilgileriMiktarBirimi As New BindingSource
    Private bsIsletmeTuru As New BindingSource
    Private bsMalBilgileriUlke As New BindingSource
    Private bsGidecegiYerUlke As New BindingSource
    Private bsGidecegiYerIl As New BindingSource
    Private bsGidecegiYerIlce As New BindingSource
    Private bsGidecegiYerBelde As New BindingSource
    Private bsGidecegiYerHalIciIsYeri As New BindingSource

    ''' <summary>
    ''' Fixed IDs sent unchanged in every record: nBildirimTuruID through GetBildirimTuru and
    ''' nBelgeTipiID as the destination document type. nSifatID is used as a list position in
    ''' bsSifat, not as an Id.
    ''' </summary>
    Private nBildirimTuruID As Long = 196
    Private nBelgeTipiID As Long = 207
    Private nSifatID As Long = 8

    ''' <summary>
    ''' nIsletmeTuruID goes into the destination unchanged; nIsyeriTuruID is overwritten with each
    ''' target branch's IsyeriTuru in bildirimleri_kaydet.
    ''' </summary>
    Private nIsletmeTuruID As Long = 19
    Private nIsyeriTuruID As Long = 19

    ''' <summary>
    ''' Empty until bildirimleri_kaydet copies a row's KunyeNo into it before each BuildSingleIstek
    ''' call; GetReferansKunyeNo converts it to Int64.
    ''' </summary>
    Private sKunyeNo As String = ""
    ''' <summary>
    ''' Default country Id, replaced by GetUlkeListesi when the country list holds an entry named
    ''' "TURKIYE".
    ''' </summary>
    Private nUlkeID As Long = 201

    Private IsyeriID As Integer = 0

    ''' <summary>
    ''' Scratch values for one record. bildirimleri_kaydet writes them per branch share and
    ''' BuildSingleIstek reads them, so the two must run in that order for each share. nBeldeID,
    ''' nIlceID and nIlID are set once in Load instead.
    ''' </summary>
    Private nIsyeriID As Long
    Private nBeldeID As Long
    Private nIlceID As Long
    Private nIlID As Long
    Private nUrunCinsi As Long
    Private nUrun As Long
    Private nUretimSekli As Long
    Private nMiktarBirimi As Long
    Private sBelde As Long
    Private sIlce As Long
    Private sIl As Long
    Private nMalinNiteligi As Long
    Private lBirimFiyat As Decimal
    Private nMiktar As Decimal


    Private errorPresenter As MessagePresenter

    ''' <summary>
    ''' Runs inside ShowDialog, after ShowPresenter has stored the credentials that every service
    ''' call below needs.
    ''' </summary>
    Private Sub BildirimSorguPresenter_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Setting the index raises cmbKunyeTuru_SelectedIndexChanged, which disables btnEtiket for
        ' index 0.
        cmbKunyeTuru.SelectedIndex = 0
        ' Both dates start at today, so a date-range query without other input covers one day.
        dtBaslangicTarihi.Value = DateTime.Today.Date
        dtBitisTarihi.Value = DateTime.Today.Date
        ' sube must be filled first, because sorgula, btnDagit and bildirimleri_kaydet all iterate
        ' over it.
        sube = GetSubeList(userName)
        sec_Sube.DataSource = sube
        sec_Sube.ValueMember = "Id"
        sec_Sube.DisplayMember = "Adres"

        GetUreticiListesi()
        ' Loads the lookup lists; it also sets nUlkeID through GetUlkeListesi, which
        ' BuildSingleIstek later reads.
        listeleri_yukle()

        ' Index 0 is the placeholder with IsyeriTuru 0, so it never matches. When several branches
        ' have IsyeriTuru 12 the last one wins; when none does, the location fields stay 0, and
        ' those are the values dataload and every record's destination receive.
        Dim SayacA As Integer = 0
        For SayacA = 0 To sube.Count - 1
            If sube(SayacA).IsyeriTuru = 12 Then
                nBeldeID = sube(SayacA).BeldeId
                nIlceID = sube(SayacA).IlceId
                nIlID = sube(SayacA).IlId
                IsyeriID = sube(SayacA).Id
            End If
        Next

        Try
            ' A missing key makes OpenSubKey return Nothing and the chained call throw, which
            ' lands in the Catch. A missing value under an existing key returns Nothing without an
            ' exception and leaves the box empty rather than filled with the default.
            txt_sPlakaNo.Text = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("HAL").GetValue("sPlakaNo")
        Catch ex As Exception
            txt_sPlakaNo.Text = "06ABC123"
            ' Without write access to the machine hive the default is only shown, not stored.
            Try
                Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("HAL").SetValue("sPlakaNo", txt_sPlakaNo.Text)
            Catch exYaz As Exception
            End Try
        End Try

        btnSorgula.Focus()
        btnSorgula.Select()
    End Sub

    Private Function GetUreticiListesi() As List(Of BildirimMalBilgileriDTO)

        Dim mList As New List(Of BildirimMalBilgileriDTO)

        mList.Add(New BildirimMalBilgileriDTO() With {.GelenUlkeId = 0, .UretimIlceId = 0})

        Return mList
    End Function

    ''' <summary>
    ''' Sets the shared Service credentials before using Service.Genel, then puts a "Seçiniz" entry
    ''' with Id 0 at the top of the returned list.
    ''' </summary>
    Private Function GetIsyerleriListesi() As List(Of GenelServiceReference.HalIciIsyeriDTO)
        Service.UserName = userName
        Service.ServicePassword = servicePassword
        Service.Password = password

        Dim mList As New List(Of GenelServiceReference.HalIciIsyeriDTO)
        mList = Service.Genel.GetIsyeriListesi
        mList.Insert(0, New GenelServiceReference.HalIciIsyeriDTO() With {.Id = 0, .IsyeriAdi = "Seçiniz"})
        Return mList
    End Function

    ''' <summary>
    ''' Load passes userName as TcKimlikNo. The response is used without checking IslemKodu, so a
    ''' response without Sonuc throws out of Load.
    ''' </summary>
    Private Function GetSubeList(ByVal TcKimlikNo As String) As List(Of GenelServiceReference.SubeDTO)
        Dim mList As New List(Of GenelServiceReference.SubeDTO)

        Using genelService As New GenelServiceReference.GenelServiceClient()
            Dim genelResponse As GenelServiceReference.BaseResponseMessageOf_SubelerCevap = Nothing

            Dim message As GenelServiceReference.BaseRequestMessageOf_SubelerIstek = New GenelServiceReference.BaseRequestMessageOf_SubelerIstek()
            message.UserName = userName
            message.Password = password
            message.ServicePassword = servicePassword
            message.Istek = New GenelServiceReference.SubelerIstek()
            message.Istek.TcKimlikVergiNo = TcKimlikNo

            genelResponse = genelService.GenelServisSubeler(message)
            mList = genelResponse.Sonuc.Subeler
            ' The placeholder keeps Id 0 and default IsyeriTuru 0, which is why the IsyeriTuru
            ' checks in Load, sorgula, btnDagit and bildirimleri_kaydet never select it.
            mList.Insert(0, New GenelServiceReference.SubeDTO() With {.Id = 0, .SubeAdi = "Seçiniz"})
        End Using

        Return mList
    End Function

    ''' <summary>
    ''' The second party is the logged-in user: TcKimlikVergiNo is userName, the contact fields are
    ''' empty and not abroad.
    ''' </summary>
    Private Function GetIkinciKisiBilgileri() As IkinciKisiBilgileriDTO
        Dim ikinciKisi As New IkinciKisiBilgileriDTO()
        ikinciKisi.YurtDisiMi = False
        ikinciKisi.TcKimlikVergiNo = userName
        ikinciKisi.Eposta = ""
        ikinciKisi.AdSoyad = ""
        ikinciKisi.CepTel = ""
        Dim Sifat As SifatDTO = DirectCast(bsIkinciKisiSifat.DataSource, List(Of SifatDTO))(8)
        ' KisiSifat is the fixed value 7, not taken from the list read just above.
        ikinciKisi.KisiSifat = 7
        Return ikinciKisi
    End Function

    ''' <summary>
    ''' Queries the depots for userName and puts a "Seçiniz" entry with Id 0 first.
    ''' </summary>
    Private Function GetDepoList() As List(Of GenelServiceReference.DepoDTO)
        Dim mList As New List(Of GenelServiceReference.DepoDTO)

        Using genelService As New GenelServiceReference.GenelServiceClient()
            Dim genelResponse As GenelServiceReference.BaseResponseMessageOf_DepolarCevap = Nothing

            Dim message As GenelServiceReference.BaseRequestMessageOf_DepolarIstek = New GenelServiceReference.BaseRequestMessageOf_DepolarIstek()
            message.UserName = userName
            message.Password = password
            message.ServicePassword = servicePassword
            message.Istek = New GenelServiceReference.DepolarIstek()
            message.Istek.TcKimlikVergiNo = userName

            genelResponse = genelService.GenelServisDepolar(message)
            mList = genelResponse.Sonuc.Depolar
            mList.Insert(0, New GenelServiceReference.DepoDTO() With {.Id = 0, .DepoAdi = "Seçiniz"})
        End Using

        Return mList
    End Function

    ''' <summary>
    ''' Fetches the product list with an empty request and puts a "Seçiniz" entry with Id 0 first.
    ''' </summary>
    Private Function GetUrunList() As List(Of UrunServiceReference.UrunDTO)
        Dim mList As New List(Of UrunServiceReference.UrunDTO)

        Using urunService As New UrunServiceReference.UrunServiceClient()
            Dim urunResponse As UrunServiceReference.BaseResponseMessageOf_UrunlerCevap = Nothing

            Dim message As UrunServiceReference.BaseRequestMessageOf_UrunlerIstek = New UrunServiceReference.BaseRequestMessageOf_UrunlerIstek()
            message.UserName = userName
            message.Password = password
            message.ServicePassword = servicePassword
            message.Istek = New UrunServiceReference.UrunlerIstek()

            urunResponse = urunService.UrunServiceUrunler(message)
            mList = urunResponse.Sonuc.Urunler
            mList.Insert(0, New UrunServiceReference.UrunDTO() With {.Id = 0, .UrunAdi = "Seçiniz"})
        End Using

        Return mList
    End Function

    ''' <summary>
    ''' The form's only entry point in this code: the credentials must be in place before ShowDialog
    ''' raises Load.
    ''' </summary>
    Public Sub ShowPresenter(ByVal userName As String, ByVal password As String, ByVal servicePassword As String)
        Me.userName = userName
        Me.password = password
        Me.servicePassword = servicePassword
        ' Modal, so the call returns when btnClose hides the form.
        Me.ShowDialog()
    End Sub

    Private Sub btnSorgula_Click(sender As System.Object, e As System.EventArgs) Handles btnSorgula.Click
        sorgula()
    End Sub

    ''' <summary>
    ''' Builds one of three request shapes, calls the query service and rebuilds ds and the grid
    ''' from the answer.
    ''' </summary>
    Private Sub sorgula()

        Dim response As BaseResponseMessageOf_BildirimSorguCevap = Nothing

        Dim istek As BildirimSorguIstek = Nothing

        ' Priority: a non-blank UniqueId wins, then a non-zero künye number, then the date range.
        ' With UniqueId "X" and künye 123 both filled, only UniqueId "X" is sent.
        If Not String.IsNullOrWhiteSpace(txtUniqueId.Text) Then
            istek = New BildirimSorguIstek()
            istek.UniqueId = txtUniqueId.Text
        ElseIf Not nmKunyeNo.Value = 0 Then
            istek = New BildirimSorguIstek()
            istek.KunyeNo = Convert.ToInt64(nmKunyeNo.Value)
        Else
            istek = New BildirimSorguIstek()
            ' The service's KunyeTuru is one-based: combo index 0 is sent as 1 and index 1 as 2.
            istek.KunyeTuru = cmbKunyeTuru.SelectedIndex + 1
            istek.BaslangicTarihi = dtBaslangicTarihi.Value.Date
            istek.BitisTarihi = dtBitisTarihi.Value.Date
            istek.KalanMiktariSifirdanBuyukOlanlar = chkKalanMiktariSifirdanBuyukOlanlar.Checked
        End If

        Dim message As New BaseRequestMessageOf_BildirimSorguIstek
        message.UserName = userName
        message.Password = password
        message.ServicePassword = servicePassword
        message.Istek = istek

        ' The Finally restores the cursor even when the call throws; the exception still leaves
        ' sorgula.
        Cursor.Current = Cursors.WaitCursor
        Try
            Using bildirimService As New BildirimServiceClient()
                response = bildirimService.BildirimServisBildirimSorgu(message)
            End Using
        Finally
            Cursor.Current = Cursors.Default
        End Try

        ' Three outcomes: a Sonuc with HataKodu 0 fills the grid, a Sonuc with an error code shows
        ' it, and without Sonuc the first entry of HataKodlari or else IslemKodu is shown.
        If Not response.Sonuc Is Nothing Then
            If response.Sonuc.HataKodu = 0 Then
                bsBildirimSorgu.DataSource = response.Sonuc.Bildirimler
                list = bsBildirimSorgu.DataSource
                ' An empty result gives a table with no DTO columns and no rows, so the loops
                ' below and btnDagit find nothing to process.
                dt = ConvertToDataTable(list)

                Dim SayacA As Integer = 0

                ' Every branch, the placeholder "0" included, gets a Double column in the fresh
                ' table, but only branches with IsyeriTuru 19 get a visible grid column.
                For SayacA = 0 To sube.Count - 1
                    dt.Columns.Add(sube(SayacA).Id.ToString, GetType(Double))

                    ' Columns(name) returns Nothing for an absent column, so Contains is false and
                    ' the column is added. Grid columns outlive each query, so a branch column is
                    ' added on the first query only.
                    If Not GridView1.Columns.Contains(GridView1.Columns(sube(SayacA).Id.ToString)) And sube(SayacA).IsyeriTuru = 19 Then
                        GridView1.Columns.AddField(sube(SayacA).Id.ToString)
                        GridView1.Columns(sube(SayacA).Id.ToString).Visible = True
                        ' FieldName is the branch Id as text, tying the grid column to the
                        ' DataTable column of the same name.
                        GridView1.Columns(sube(SayacA).Id.ToString).FieldName = sube(SayacA).Id
                        GridView1.Columns(sube(SayacA).Id.ToString).Caption = sube(SayacA).Adres
                    End If

                Next

                ' The old table is dropped so Tables(0), read by btnDagit and bildirimleri_kaydet,
                ' is always the latest result.
                ds.Tables.Clear()
                ds.Tables.Add(dt)

                ' Only for künye type index 1, the same one that enables label printing, local
                ' product codes and prices are filled in. Each lookup swallows its own error, so
                ' one failing row does not stop the rest.
                If cmbKunyeTuru.SelectedIndex = 1 Then
                    Dim row As DataRow
                    For Each row In ds.Tables(0).Rows
                        Try
                            ' The local key is userName plus "MalinAdi|MalinCinsi", for example
                            ' "Domates|Sofralık"; tutar_hesapla writes under the same key, so a
                            ' code typed into the grid is found by the next query.
                            row("MalinKodu") = KeyCode.sorgula_String("SET TRANSACTION ISOLATION LEVEL READ UNCOMMITTED" + " Select sModel from tbEFaturaKodlama Where sVergiNo = '" + SqlMetin(userName) + "' and sKodu = '" + SqlMetin(row("MalinAdi")) + "|" + SqlMetin(row("MalinCinsi")) + "'")
                        Catch ex As Exception
                        End Try

                        Try
                            If Not row("MalinKodu").ToString = "" Then
                                ' Price for price type KeyCode.sFiyat1 of the stock item whose
                                ' code equals the mapped MalinKodu; rows without a code get 0.
                                row("MalinSatisFiyati") = KeyCode.sorgula_decimal("SET TRANSACTION ISOLATION LEVEL READ UNCOMMITTED " + " Select lFiyat from tbStokFiyati Where sFiyatTipi = '" + SqlMetin(KeyCode.sFiyat1) + "' and nStokID IN (Select nStokID from tbStok Where sKodu = '" + SqlMetin(row("MalinKodu")) + "') ")
                            Else
                                row("MalinSatisFiyati") = 0
                            End If
                        Catch ex As Exception
                        End Try
                    Next
                End If

                ' The grid is bound to the table itself, so edits in it change ds.Tables(0)
                ' directly.
                GridControl1.DataSource = ds.Tables(0)
            Else
                MessageBox.Show(String.Format("Hata Kodu : {0}, Hata Mesajı : {1}", response.Sonuc.HataKodu, response.Sonuc.Mesaj))
            End If
        ElseIf Not response.HataKodlari Is Nothing AndAlso response.HataKodlari.Count > 0 Then
            MessageBox.Show(String.Format("Hata Kodu : {0}, Hata Mesajı : {1}", response.HataKodlari(0).HataKodu, response.HataKodlari(0).Mesaj))
        Else
            MessageBox.Show(response.IslemKodu)
        End If

    End Sub


    ''' <summary>
    ''' Hides rather than closes, so ShowDialog returns while the form's fields and tables stay as
    ''' they are.
    ''' </summary>
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
    End Sub

#Region "Helpers"

    ''' <summary>
    ''' Builds one column per public property of the first item's runtime type, then one row per
    ''' item, reading each property by name from that item's own type. An empty list returns a table
    ''' with no columns.
    ''' </summary>
    Public Shared Function ConvertToDataTable(Of t)(ByVal list As IList(Of t)) As DataTable
        Dim dt = New DataTable()

        If Not list.Any Then
            Return dt
        End If

        Dim template As t = list.First

        ' Columns come from the first item alone, so every later item must expose the same
        ' property names.
        Dim props = template.GetType.GetProperties

        For Each prop As Reflection.PropertyInfo In props
            dt.Columns.Add(prop.Name, prop.PropertyType)
        Next

        For Each Item As t In list
            Dim row = dt.NewRow()
            For Each prop In props
                Dim item2 = Item.GetType.GetProperty(prop.Name)
                row(prop.Name) = item2.GetValue(Item, Nothing)
            Next
            dt.Rows.Add(row)
        Next

        Return dt
    End Function

#End Region

    ''' <summary>
    ''' Splits each row's KalanMiktar over the branch columns created by sorgula.
    ''' </summary>
    Private Sub btnDagit_Click(sender As System.Object, e As System.EventArgs) Handles btnDagit.Click
        ' ds gets its first table only from a successful sorgula; before one, nothing is distributed.
        If ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
            If MessageBox.Show("Kalan Miktarları Şubelere Dağıtmak İstediğinize Emin misiniz...?", "Dikkat", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Dim row As DataRow
                For Each row In ds.Tables(0).Rows
                    Dim dKalanMiktar As Decimal = row("KalanMiktar")
                    ' The divisor is sube.Count minus 2, and the share is rounded to 3 decimals
                    ' through FormatNumber and CDbl. With the placeholder and four branches (Count
                    ' 5) and KalanMiktar 10: 10 / 3 gives Miktar 3.333. A Count of 2 makes the
                    ' divisor zero and the Decimal division throws.
                    Dim Miktar = CDbl(FormatNumber(dKalanMiktar / (sube.Count - 2), 3))

                    For i = 0 To sube.Count - 1
                        If sube(i).IsyeriTuru = 19 Then
                            row(sube(i).Id.ToString) = Miktar
                        End If
                        ' The column of the branch at index Count-2 is overwritten with Miktar
                        ' plus the rounding remainder, whatever its IsyeriTuru. In the example,
                        ' index 3 gets 3.333 + (10 − 3 × 3.333) = 3.334.
                        If i = sube.Count - 2 Then
                            row(sube(i).Id.ToString) = Miktar + (Convert.ToDouble(dKalanMiktar) - Miktar * (sube.Count - 2))
                        End If
                    Next
                Next
                MsgBox("İşlem Tamamlandı")

                ' Enabled only after a confirmed distribution, so the save step finds the share
                ' columns filled.
                btnBildirimYap.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rejects a blank or space-only plate before anything is sent; GetMalinGidecekYerBilgileri
    ''' copies the box as it is.
    ''' </summary>
    Private Sub btnBildirimYap_Click(sender As System.Object, e As System.EventArgs) Handles btnBildirimYap.Click
        If Trim(txt_sPlakaNo.Text) = "" Then
            MsgBox("Plaka Boş Bırakamazsınız", MsgBoxStyle.Critical, "Dikkat")
        Else
            If MessageBox.Show("Miktarları Bildirim Yapmak İstediğinize Emin misiniz...?", "Dikkat", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ' Saving then re-querying replaces ds with fresh rows, so the branch columns come
                ' back empty and must be distributed again before the next save.
                bildirimleri_kaydet()
                sorgula()
            End If

        End If
        ' The plate is written to the registry on every click, also when it is empty and when the
        ' user declines. Without write access to the machine hive it is not stored.
        Try
            Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("HAL").SetValue("sPlakaNo", txt_sPlakaNo.Text)
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Fills every lookup BindingSource. The Finally resets the cursor on both the early return and
    ''' on errors.
    ''' </summary>
    Private Sub listeleri_yukle()
        Cursor.Current = Cursors.WaitCursor

        Try
            Dim ilList As List(Of GenelServiceReference.IlDTO)
            Dim successSifat As Boolean = False
            Dim sifatList As List(Of SifatDTO) = GetSifatListesi(successSifat)
            ' Without a position list nothing else is loaded, and every BindingSource stays empty.
            If Not successSifat Then
                Return
            End If

            ' GetIlListesi goes through the shared Service object, which needs these credentials
            ' first.
            Service.UserName = userName
            Service.Password = password
            Service.ServicePassword = servicePassword

            ilList = GetIlListesi()
            ' GetUlkeListesi also updates nUlkeID as a side effect.
            Dim ulkeList As List(Of GenelServiceReference.UlkeDTO) = GetUlkeListesi()

            bsSifat.DataSource = sifatList
            bsBildirimTurleri.DataSource = GetBildirimTuruListesi()
            bsBelgeTipleri.DataSource = GetBelgeTipleriListesi()
            ' The same list object backs both position sources; ilList and ulkeList are likewise
            ' each shared by two sources.
            bsIkinciKisiSifat.DataSource = sifatList

            bsMalBilgileriIl.DataSource = ilList
            bsMalBilgileriIlce.DataSource = GetDefaultIlceListesi()
            bsMalBilgileriBelde.DataSource = GetDefaultBeldeListesi()
            bsMalBilgileriUrun.DataSource = GetUrunList()
            bsMalBilgileriUretimSekli.DataSource = GetUretimSekliList()
            bsMalBilgileriUrunCinsi.DataSource = GetDefaultUrunCinsiListesi()
            bsMalBilgileriMiktarBirimi.DataSource = GetUrunMiktarBirimiList()
            bsIsletmeTuru.DataSource = GetIsletmeTuruListesi()
            bsMalBilgileriUlke.DataSource = ulkeList

            bsGidecegiYerUlke.DataSource = ulkeList
            bsGidecegiYerIl.DataSource = ilList
            bsGidecegiYerIlce.DataSource = GetDefaultIlceListesi()
            bsGidecegiYerBelde.DataSource = GetDefaultBeldeListesi()
            bsGidecegiYerHalIciIsYeri.DataSource = GetDefaultHalIciIsyeriListesi()

        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

#Region "Helper Webservice Methods"

    ''' <summary>
    ''' Reports success through isSuccess. On failure it shows the service error and returns an
    ''' empty list without the placeholder.
    ''' </summary>
    Private Function GetSifatListesi(ByRef isSuccess As Boolean) As List(Of SifatDTO)
        Dim mList As New List(Of SifatDTO)
        isSuccess = False

        Dim bildirimService As New BildirimServiceClient()
        Try
            Dim response As BaseResponseMessageOf_SifatCevap = Nothing
            Dim message As BaseRequestMessageOf_SifatIstek = New BaseRequestMessageOf_SifatIstek()
            message.UserName = userName
            message.Password = password
            message.ServicePassword = servicePassword
            message.Istek = New SifatIstek()

            response = bildirimService.BildirimServisSifatListesi(message)

            ' Success is judged by IslemKodu only; the Sonuc error code is looked at just on
            ' failure.
            If response.IslemKodu = ServiceConstants.Global.ServisIslemBasarili Then
                mList = response.Sonuc.Sifatlar
                mList.Insert(0, New SifatDTO() With {.Id = 0, .SifatAdi = "Seçiniz"})
                isSuccess = True
            Else
                ' A Sonuc with HataKodu 0 on a failed IslemKodu shows no message at all.
                If Not response.Sonuc Is Nothing Then
                    If Not response.Sonuc.HataKodu = 0 Then
                        MessageBox.Show(String.Format("Hata Kodu : {0}, Hata Mesajı : {1}" & vbNewLine, response.Sonuc.HataKodu, response.Sonuc.Mesaj))
                    End If
                Else
                    ' The null-conditional reads leave the code and message blank when HataKodlari
                    ' is Nothing or empty.
                    MessageBox.Show(String.Format("Islem Kodu : {0}, Hata Kodu : {1}, Hata Mesajı : {2}" & vbNewLine, response.IslemKodu, response.HataKodlari?.FirstOrDefault()?.HataKodu, response.HataKodlari?.FirstOrDefault()?.Mesaj))
                End If
            End If
        Finally
            ' Disposed in Finally, so the client is released whether the call succeeds or throws.
            If Not bildirimService Is Nothing Then
                DirectCast(bildirimService, IDisposable).Dispose()
            End If
        End Try

        Return mList
    End Function

    ''' <summary>
    ''' Depends on the Service credentials set by listeleri_yukle before the call.
    ''' </summary>
    Private Function GetIlListesi() As List(Of GenelServiceReference.IlDTO)
        Dim mList As New List(Of GenelServiceReference.IlDTO)

        mList = Service.Genel.GetIlListesi
        mList.Insert(0, New GenelServiceReference.IlDTO() With {.Id = 0, .IlAdi = "Seçiniz"})
        Return mList
    End Function

    ''' <summary>
    ''' Returns the country list with a "Seçiniz" entry first and sets nUlkeID from it.
    ''' </summary>
    Private Function GetUlkeListesi() As List(Of GenelServiceReference.UlkeDTO)
        Dim mList As New List(Of GenelServiceReference.UlkeDTO)

        Using genelService As New GenelServiceReference.GenelServiceClient()
            Dim message As GenelServiceReference.BaseRequestMessageOf_UlkelerIstek = New GenelServiceReference.BaseRequestMessageOf_UlkelerIstek()
            message.UserName = userName
            message.Password = password
            message.ServicePassword = servicePassword
            message.Istek = New GenelServiceReference.UlkelerIstek()

            Dim genelResponse As GenelServiceReference.BaseResponseMessageOf_UlkelerCevap

            genelResponse = genelService.GenelServisUlkeler(message)

            mList = genelResponse.Sonuc.Ulkeler
            mList.Insert(0, New GenelServiceReference.UlkeDTO() With {.Id = 0, .UlkeAdi = "Seçiniz"})
        End Using

        ' Starts at 1 to skip the placeholder; if several entries carry the name, the last one
        ' wins, and with none nUlkeID keeps its earlier value.
        Dim SayacA As Integer = 0
        For SayacA = 1 To mList.Count - 1
            If mList(SayacA).UlkeAdi = "TURKIYE" Then
                nUlkeID = mList(SayacA).Id
            End If
        Next

        Return mList

    End Function

    Private Function GetBildirimTuruListesi() As List(Of BildirimTuruDTO)
        Dim mList As New List(Of BildirimTuruDTO)

        Using bildirimService As New BildirimServiceClient()
            Dim response As BaseResponseMessageOf_BildirimTurleriCevap = Nothing
            Dim message As BaseRequestMessageOf_BildirimTurleriIstek = New BaseRequestMessageOf_BildirimTurleriIstek()
            message.UserName = userName
            message.Password = password
            message.ServicePassword = servicePassword
            message.Istek = New BildirimTurleriIstek()

            response = bildirimService.BildirimServisBildirimTurleri(message)
            mList = response.Sonuc.BildirimTurleri
            mList.Insert(0, New BildirimTuruDTO() With {.Id = 0, .BildirimTuruAdi = "Seçiniz"})
        End Using

        Return mList
    End Function

    ''' <summary>
    ''' Declared without a return type, so the list comes back as Object and the BindingSource takes
    ''' it as is.
    ''' </summary>
    Private Function GetBelgeTipleriListesi()
        Dim mList As New List(Of BelgeTipiDTO)

        Using bildirimService As New BildirimServiceClient()
            Dim response As BaseResponseMessageOf_BelgeTipleriCevap = Nothing
            Dim message As BaseRequestMessageOf_BelgeTipleriIstek = New BaseRequestMessageOf_BelgeTipleriIstek()
            message.UserName = userName
            message.Password = password
            message.ServicePassword = servicePassword
            message.Istek = New BelgeTipleriIstek()

            response = bildirimService.BildirimServisBelgeTipleriListesi(message)
            mList = response.Sonuc.BelgeTipleri
            mList.Insert(0, New BelgeTipiDTO() With {.Id = 0, .BelgeTipiAdi = "Seçiniz"})
        End Using

        Return mList

    End Function

    ''' <summary>
    ''' These default lists hold only a "Seçiniz" entry with Id 0 and make no service call.
    ''' </summary>
    Private Function GetDefaultIlceListesi() As List(Of GenelServiceReference.IlceDTO)
        Dim mList As New List(Of GenelServiceReference.IlceDTO)
        mList.Add(New GenelServiceReference.IlceDTO() With {.Id = 0, .IlceAdi = "Seçiniz"})
        Return mList
    End Function

    Private Function GetDefaultBeldeListesi() As List(Of GenelServiceReference.BeldeDTO)
        Dim mList As New List(Of GenelServiceReference.BeldeDTO)
        mList.Add(New GenelServiceReference.BeldeDTO() With {.Id = 0, .BeldeAdi = "Seçiniz"})
        Return mList
    End Function

    ''' <summary>
    ''' Fetches production methods and puts a "Seçiniz" entry with Id 0 first.
    ''' </summary>
    Private Function GetUretimSekliList() As List(Of UrunServiceReference.UretimSekliDTO)
        Dim mList As New List(Of UrunServiceReference.UretimSekliDTO)

        Using urunService As New UrunServiceReference.UrunServiceClient()
            Dim urunResponse As UrunServiceReference.BaseResponseMessageOf_UretimSekilleriCevap = Nothing

            Dim message As UrunServiceReference.BaseRequestMessageOf_UretimSekilleriIstek = New UrunServiceReference.BaseRequestMessageOf_UretimSekilleriIstek()
            message.UserName = userName
            message.Password = password
            message.ServicePassword = servicePassword
            message.Istek = New UrunServiceReference.UretimSekilleriIstek()

            urunResponse = urunService.UrunServiceUretimSekilleri(message)
            mList = urunResponse.Sonuc.UretimSekilleri
            mList.Insert(0, New UrunServiceReference.UretimSekliDTO() With {.Id = 0, .UretimSekliAdi = "Seçiniz"})
        End Using

        Return mList
    End Function

    Private Function GetDefaultUrunCinsiListesi() As List(Of UrunServiceReference.UrunCinsiDTO)
        Dim mList As New List(Of UrunServiceReference.UrunCinsiDTO)
        mList.Add(New UrunServiceReference.UrunCinsiDTO() With {.Id = 0, .UrunCinsiAdi = "Seçiniz"})
        Return mList
    End Function

    ''' <summary>
    ''' Fetches quantity units and puts a "Seçiniz" entry with Id 0 first.
    ''' </summary>
    Private Function GetUrunMiktarBirimiList() As List(Of UrunServiceReference.UrunBirimiDTO)
        Dim mList As New List(Of UrunServiceReference.UrunBirimiDTO)

        Using urunService As New UrunServiceReference.UrunServiceClient()
            Dim urunResponse As UrunServiceReference.BaseResponseMessageOf_UrunBirimleriCevap = Nothing

            Dim message As UrunServiceReference.BaseRequestMessageOf_UrunBirimleriIstek = New UrunServiceReference.BaseRequestMessageOf_UrunBirimleriIstek()
            message.UserName = userName
            message.Password = password
            message.ServicePassword = servicePassword
            message.Istek = New UrunServiceReference.UrunBirimleriIstek()

            urunResponse = urunService.UrunServiceUrunBirimleri(message)
            mList = urunResponse.Sonuc.UrunBirimleri
            mList.Insert(0, New UrunServiceReference.UrunBirimiDTO() With {.Id = 0, .UrunBirimAdi = "Seçiniz"})
        End Using

        Return mList
    End Function

    ''' <summary>
    ''' Fetches business types and puts a "Seçiniz" entry with Id 0 first.
    ''' </summary>
    Private Function GetIsletmeTuruListesi() As List(Of GenelServiceReference.IsletmeTuruDTO)
        Dim mList As New List(Of GenelServiceReference.IsletmeTuruDTO)

        Using genelService As New GenelServiceReference.GenelServiceClient()
            Dim genelResponse As GenelServiceReference.BaseResponseMessageOf_IsletmeTurleriCevap = Nothing

            Dim message As GenelServiceReference.BaseRequestMessageOf_IsletmeTurleriIstek = New GenelServiceReference.BaseRequestMessageOf_IsletmeTurleriIstek()
            message.UserName = userName
            message.Password = password
            message.ServicePassword = servicePassword
            message.Istek = New GenelServiceReference.IsletmeTurleriIstek()

            genelResponse = genelService.GenelServisIsletmeTurleri(message)
            mList = genelResponse.Sonuc.IsletmeTurleri
            mList.Insert(0, New GenelServiceReference.IsletmeTuruDTO() With {.Id = 0, .IsletmeTuruAdi = "Seçiniz"})
        End Using

        Return mList
    End Function

    ''' <summary>
    ''' Single-placeholder list for the in-market workplace source, no service call.
    ''' </summary>
    Private Function GetDefaultHalIciIsyeriListesi() As List(Of GenelServiceReference.HalIciIsyeriDTO)
        Dim mList As New List(Of GenelServiceReference.HalIciIsyeriDTO)
        mList.Add(New GenelServiceReference.HalIciIsyeriDTO() With {.Id = 0, .IsyeriAdi = "Seçiniz"})
        Return mList
    End Function

#End Region

#Region "Build Single Requests"

    ''' <summary>
    ''' Assembles one save request purely from form fields, so bildirimleri_kaydet must set the
    ''' per-share fields first.
    ''' </summary>
    Private Function BuildSingleIstek() As BildirimKayitIstek
        Dim kayit As New BildirimKayitIstek()
        ' nSifatID is passed as a list position, not an Id; see GetBildirimciBilgileri.
        kayit.BildirimciBilgileri = GetBildirimciBilgileri(nSifatID)
        kayit.BildirimTuru = GetBildirimTuru(1)
        kayit.IkinciKisiBilgileri = GetIkinciKisiBilgileri()
        kayit.ReferansBildirimKunyeNo = GetReferansKunyeNo(sKunyeNo)
        ' Production location here is the target branch's belde, ilçe and il from sBelde, sIlce
        ' and sIl.
        kayit.BildirimMalBilgileri = GetMalBilgileri(nUlkeID, nUrunCinsi, nUrun, nUretimSekli, nMiktarBirimi, sBelde, sIlce, sIl, nMalinNiteligi, lBirimFiyat, nMiktar)
        ' Destination belde, ilce and il are the fields Load fills from the IsyeriTuru 12 branch.
        ' The production location comes from the target branch set in bildirimleri_kaydet.
        kayit.MalinGidecekYerBilgileri = GetMalinGidecekYerBilgileri(nUlkeID, nBeldeID, nIlceID, nIlID, nIsyeriTuruID, nBelgeTipiID, nIsyeriID)
        Return kayit
    End Function

    ''' <summary>
    ''' Turns a list position into a party role Id.
    ''' </summary>
    Private Function GetBildirimciBilgileri(ByVal Sifat As Integer) As BildirimciBilgileriDTO
        Dim bildirimciBilgileri As New BildirimciBilgileriDTO()

        ' Position, not Id: with nSifatID 8 the ninth entry is taken, since index 0 is the
        ' placeholder, and its Id is sent. A list shorter than nine entries makes the index throw.
        Dim nSifat As SifatDTO = DirectCast(bsSifat.DataSource, List(Of SifatDTO))(Sifat)
        bildirimciBilgileri.KisiSifat = nSifat.Id

        Return bildirimciBilgileri
    End Function

    ''' <summary>
    ''' Returns nBildirimTuruID whatever argument is passed.
    ''' </summary>
    Private Function GetBildirimTuru(ByVal BildirimTuru As String) As Integer
        Return nBildirimTuruID
    End Function

    ''' <summary>
    ''' Converts the künye number text to Int64; text that is not a number makes Convert throw.
    ''' </summary>
    Private Function GetReferansKunyeNo(ByVal nmReferansKunyeNo) As Long
        Return Convert.ToInt64(nmReferansKunyeNo)
    End Function

    ''' <summary>
    ''' The parameters shadow the fields of the same name, and the values arrive already set per
    ''' share by bildirimleri_kaydet.
    ''' </summary>
    Private Function GetMalBilgileri(ByVal sUlke As Long,
                                     ByVal nUrunCinsi As Long,
                                     ByVal sUrun As String,
                                     ByVal nUretimSekli As Long,
                                     ByVal nMiktarBirimi As Long,
                                     ByVal sBelde As String,
                                     ByVal sIlce As String,
                                     ByVal sIl As String,
                                     ByVal nMalinNiteligi As Long,
                                     ByVal lBirimFiyat As Decimal,
                                     ByVal nMiktar As Decimal) As BildirimMalBilgileriDTO

        Dim malBilgileri As New BildirimMalBilgileriDTO()

        ' Decimal amounts are converted to Double for the DTO; the price is 0 for every share
        ' saved by bildirimleri_kaydet.
        malBilgileri.GelenUlkeId = sUlke
        malBilgileri.MalinCinsiId = nUrunCinsi
        malBilgileri.MalinKodNo = sUrun
        malBilgileri.MalinNiteligi = nMalinNiteligi
        malBilgileri.MalinSatisFiyat = Convert.ToDouble(lBirimFiyat)
        malBilgileri.MiktarBirimId = nMiktarBirimi
        malBilgileri.MalinMiktari = Convert.ToDouble(nMiktar)
        malBilgileri.UretimBeldeId = sBelde
        malBilgileri.UretimIlceId = sIlce
        malBilgileri.UretimIlId = sIl
        malBilgileri.UretimSekli = nUretimSekli
        malBilgileri.AnalizeGonderilecekMi = False
        Return malBilgileri
    End Function

    ''' <summary>
    ''' The plate and document number come from the text boxes, not from the parameters.
    ''' </summary>
    Private Function GetMalinGidecekYerBilgileri(ByVal sUlke As String,
                                                 ByVal sBelde As String,
                                                 ByVal sIlce As String,
                                                 ByVal sIl As String,
                                                 ByVal sIsletmeTuru As String,
                                                 ByVal sBelgeTipi As String,
                                                 ByVal nIsyeriID As Integer) As MalinGidecekYerBilgileriDTO
        Dim gidecekYer As New MalinGidecekYerBilgileriDTO()
        ' An empty box is sent as Nothing rather than an empty string.
        gidecekYer.AracPlakaNo = If(txt_sPlakaNo.Text = String.Empty, Nothing, txt_sPlakaNo.Text)
        gidecekYer.GidecekIsyeriId = nIsyeriID
        gidecekYer.GidecekUlkeId = sUlke
        gidecekYer.GidecekYerBeldeId = sBelde
        gidecekYer.GidecekYerIlceId = sIlce
        gidecekYer.GidecekYerIlId = sIl
        ' The business type comes from nIsletmeTuruID and the document type from nBelgeTipiID,
        ' both fields of the form.
        gidecekYer.GidecekYerIsletmeTuruId = nIsletmeTuruID
        gidecekYer.BelgeNo = If(txt_sBelgeNo.Text = String.Empty, Nothing, txt_sBelgeNo.Text)
        gidecekYer.BelgeTipi = nBelgeTipiID
        Return gidecekYer
    End Function

#End Region

    ''' <summary>
    ''' Sends one batch with one record per row and per IsyeriTuru 19 branch whose share is
    ''' positive, then lists each record's new künye number or error.
    ''' </summary>
    Private Sub bildirimleri_kaydet()
        Dim response As BaseResponseMessageOf_ListOf_BildirimKayitCevap = Nothing

        Dim row As DataRow
        Dim istek As BaseRequestMessageOf_ListOf_BildirimKayitIstek = New BaseRequestMessageOf_ListOf_BildirimKayitIstek()
        istek.UserName = userName
        istek.Password = password
        istek.ServicePassword = servicePassword
        ' The list is sent in one call even when no share qualifies.
        istek.Istek = New List(Of BildirimKayitIstek)

        ' Row counter added to each UniqueId; the GUID keeps ids unique, and the counter tells
        ' which row a result came from.
        Dim ic As Int32 = 0

        ' Reads the table filled by sorgula and btnDagit; btnDagit enables the button that leads
        ' here.
        For Each row In ds.Tables(0).Rows

            For i = 0 To sube.Count - 1
                If sube(i).IsyeriTuru = 19 Then

                    ' Only shares that KeyCode.sorgu_sayi reports above zero become records.
                    If KeyCode.sorgu_sayi(row(sube(i).Id.ToString), 0) > 0 Then
                        ' Amount rounded to 3 decimals, as in btnDagit; for example 3.3334 becomes
                        ' 3.333.
                        nMiktar = Convert.ToDouble(FormatNumber(row(sube(i).Id.ToString), 3))
                        sKunyeNo = row("KunyeNo")
                        lBirimFiyat = 0
                        nUrunCinsi = row("MalinCinsKodNo")
                        nUrun = row("MalinKodNo")
                        nUretimSekli = row("MalinTuruKodNo")
                        nMiktarBirimi = row("MiktarBirimId")
                        sBelde = sube(i).BeldeId
                        sIlce = sube(i).IlceId
                        sIl = sube(i).IlId
                        ' Quality fixed at 1 and price at 0; the MalinSatisFiyati column is not
                        ' sent.
                        nMalinNiteligi = 1
                        nIsyeriTuruID = sube(i).IsyeriTuru
                        nIsyeriID = sube(i).Id
                        Dim bildirimObject As BildirimKayitIstek = BuildSingleIstek()
                        ' Format "GUID counter", for example a new GUID followed by " 0" for every
                        ' share of the first row.
                        bildirimObject.UniqueId = String.Format("{0} {1}", Guid.NewGuid.ToString(), ic.ToString())
                        istek.Istek.Add(bildirimObject)
                    End If

                End If
            Next
            ic = ic + 1
        Next

        Cursor.Current = Cursors.WaitCursor
        Try
            Using bildirimService As New BildirimServiceClient()
                ' The cursor is restored even if the call throws, and the exception still leaves
                ' the method.
                response = bildirimService.BildirimServisBildirimKaydet(istek)
            End Using
        Finally
            Cursor.Current = Cursors.Default
        End Try

        Dim StringB As New System.Text.StringBuilder
        ' Without Sonuc only IslemKodu is shown. Otherwise one line per answer, and the message
        ' icon depends on the batch IslemKodu, not on the single answers.
        If Not response.Sonuc Is Nothing Then
            For Each cevap As BildirimKayitCevap In response.Sonuc
                If cevap Is Nothing OrElse cevap.HataKodu = 0 Then
                    StringB.AppendFormat("{0} unique id'li bildirimin yeni künye numarası : {1}" & vbNewLine, cevap.UniqueId, cevap.YeniKunyeNo)
                Else
                    StringB.AppendFormat("{0} unique id'li bildirimin hata Kodu : {1}, Hata Mesajı : {2}" & vbNewLine, cevap.UniqueId, cevap.HataKodu, cevap.Mesaj)
                End If
            Next
            If response.IslemKodu = ServiceConstants.Global.ServisIslemBasarili Then
                MessageBox.Show(StringB.ToString(), "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show(StringB.ToString(), "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Else
            MessageBox.Show(response.IslemKodu)
        End If
    End Sub

    ''' <summary>
    ''' Builds label rows from the selected grid rows plus producer data from dataload, then hands
    ''' them to report_create_etiket.
    ''' </summary>
    Private Sub raporla_etiket(ByVal nIslem As Integer)
        Dim ofd As New OpenFileDialog
        With ofd
            .Title = "Rapor Seç..."
            .Filter = "Rapor Dosyaları (*.frx) |*.frx"
            ' Suggests the default label template; the user may pick any .frx file.
            .FileName = "c:\Formlar\Etiket\JALTAZO_Etiket.frx"
            .InitialDirectory = "c:\Formlar\Etiket"
        End With

        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim sFile As String = ofd.FileName

            ' Row handles of the current, possibly filtered, view.
            Dim selection As Integer() = GridView1.GetSelectedRows
            Dim dr As DataRow
            Dim dr_kontrol As DataRow

            ' Earlier labels are removed so the report shows only this selection.
            ds_Etiket.Tables(0).Rows.Clear()

            ' Fills ds_e for the location set in Load; the request date comes from dtBitisTarihi
            ' inside dataload.
            dataload(dtBitisTarihi.Value, nIlID, nIlceID, nBeldeID)

            If Not selection Is Nothing Then
                ' Sorted so labels come out in grid order, not in click order.
                Array.Sort(selection)

                For Each i As Integer In selection

                    dr = GridView1.GetDataRow(i)

                    Dim row_gonder As DataRow = ds_Etiket.Tables(0).NewRow()

                    row_gonder("MalinKunyeNo") = dr("KunyeNo")
                    row_gonder("KayitTarihi") = dr("BildirimTarihi")
                    row_gonder("MalinAdi") = dr("MalinAdi")
                    row_gonder("MalinCinsAdi") = dr("MalinCinsi")
                    row_gonder("UretimSekliAdi") = dr("MalinTuru")

                    ' Producer fields come from ds_e rows with the same trimmed künye number; with
                    ' several matches the last one wins, and with none they stay empty.
                    For Each dr_kontrol In ds_e.Tables(0).Rows
                        If Trim(CType(dr("KunyeNo"), String)) = Trim(CType(dr_kontrol("MalinKunyeNo"), String)) Then
                            row_gonder("UreticisininAdUnvani") = dr_kontrol("UreticisininAdUnvani")
                            row_gonder("UretimTarihi") = dr_kontrol("UretimTarihi")
                            row_gonder("UretimYeri") = dr_kontrol("UretimYeri")
                        End If
                    Next

                    row_gonder("MalinSatisFiyati") = dr("MalinSatisFiyati")
                    row_gonder("MalinEskiFiyati") = dr("MalinEskiFiyati")
                    row_gonder("MalinKodu") = dr("MalinKodu")

                    ds_Etiket.Tables(0).Rows.Add(row_gonder)
                Next
            End If

            ' The selected row handles belong to the filtered grid, so the filter is lifted only
            ' after their rows are read.
            GridView1.ActiveFilterEnabled = False
            GridView1.ActiveFilterEnabled = True
            ' nIslem picks the report action: 0 previews, 1 opens the designer, 2 prints directly,
            ' 3 prints with the print dialog.
            report_create_etiket(nIslem, sFile)

        End If
    End Sub

    ''' <summary>
    ''' Loads the template, registers ds_Etiket as data, runs the action chosen by nIslem and
    ''' disposes the report; any other nIslem only loads and disposes.
    ''' </summary>
    Private Sub report_create_etiket(ByVal nIslem As Integer, ByVal sFile As String, Optional ByVal kriter As String = "", Optional ByVal bMiktarli As Integer = 1)

        Dim rpt As New FastReport.Report
        rpt.Load(sFile)
        rpt.RegisterData(ds_Etiket)
        rpt.ScriptLanguage = FastReport.Language.Vb

        rpt.PrintSettings.Collate = False
        If nIslem = 0 Then
            rpt.Show()
        ElseIf nIslem = 1 Then
            rpt.Design()
        ElseIf nIslem = 2 Then
            ' bMiktarli sets the copy count, 1 by default; the report is printed uncollated.
            rpt.PrintSettings.Copies = bMiktarli
            rpt.Print()
        ElseIf nIslem = 3 Then
            rpt.PrintSettings.Copies = bMiktarli
            rpt.PrintSettings.ShowDialog = True
            rpt.Print()
        End If

        rpt.Dispose()
        rpt = Nothing
    End Sub

    Private Sub btnEtiket_Click(sender As System.Object, e As System.EventArgs) Handles btnEtiket.Click
        raporla_etiket(0)
    End Sub

    ''' <summary>
    ''' Filters the grid to one target branch, or shows every row for the placeholder.
    ''' </summary>
    Private Sub sec_Sube_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles sec_Sube.SelectedIndexChanged
        ' Cleared first so a new choice replaces the old filter instead of adding to it.
        GridView1.ClearColumnsFilter()

        ' Compares the branch Id to 0, the Id of the placeholder entry.
        If Trim(sec_Sube.SelectedValue) <> 0 Then
            ' Only the rows going to exactly this Id are kept.
            GridView1.Columns("GidecekIsyeriId").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[GidecekIsyeriId] = " + sec_Sube.SelectedValue.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Asks the label service for the user's entries on dtBitisTarihi's date at the given location
    ''' and keeps the result as ds_e's single table.
    ''' </summary>
    Private Sub dataload(ByVal dteSorguTarihi As DateTime, ByVal IlId As Integer, ByVal IlceId As Integer, ByVal BeldeId As Integer)
        Dim response As BaseResponseMessageOf_BildirimEtiketCevap = Nothing

        Dim message As New BaseRequestMessageOf_BildirimEtiketIstek
        message.UserName = userName
        message.Password = password
        message.ServicePassword = servicePassword

        Dim istek As BildirimEtiketIstek

        istek = New BildirimEtiketIstek
        ' The owner number is userName; BelgeNo and plate are single spaces.
        istek.MalinSahibiTcKimlikNo = userName
        istek.BelgeNo = " "
        istek.AracPlakaNo = " "
        ' The date comes from the control, not from dteSorguTarihi.
        istek.BildirimTarihi = dtBitisTarihi.Value.Date
        istek.GidecekYerIlId = IlId
        istek.GidecekYerIlceId = IlceId
        istek.GidecekYerBeldeId = BeldeId
        message.Istek = istek

        Cursor.Current = Cursors.WaitCursor
        Try
            Using bildirimService As New BildirimServiceClient()
                response = bildirimService.BildirimServisBildirimEtiket(message)
            End Using
        Finally
            Cursor.Current = Cursors.Default
        End Try

        If Not response.Sonuc Is Nothing Then
            If response.Sonuc.HataKodu = 0 Then
                bsBildirimEtiket.DataSource = response.Sonuc.Kunyeler
                liste = bsBildirimEtiket.DataSource
                ' Overwrites the shared dt field; ds keeps its own table.
                dt = ConvertToDataTable(liste)

                ds_e.Tables.Clear()
                ds_e.Tables.Add(dt)

                Dim row As DataRow
                If ds.Tables.Count > 0 Then
                    For Each row In ds.Tables(0).Rows

                    Next
                End If

            Else
                MessageBox.Show(String.Format("Hata Kodu : {0}, Hata Mesajı : {1}", response.Sonuc.HataKodu, response.Sonuc.Mesaj))
            End If
        ElseIf Not response.HataKodlari Is Nothing AndAlso response.HataKodlari.Count > 0 Then
            MessageBox.Show(String.Format("Hata Kodu : {0}, Hata Mesajı : {1}", response.HataKodlari(0).HataKodu, response.HataKodlari(0).Mesaj))
        Else
            MessageBox.Show(response.IslemKodu)
        End If
    End Sub

    ''' <summary>
    ''' The label button follows the künye type: off for index 0, on for index 1, the only type for
    ''' which sorgula fills codes and prices. Other indexes leave it unchanged.
    ''' </summary>
    Private Sub cmbKunyeTuru_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbKunyeTuru.SelectedIndexChanged
        If cmbKunyeTuru.SelectedIndex = 0 Then
            btnEtiket.Enabled = False
        ElseIf cmbKunyeTuru.SelectedIndex = 1 Then
            btnEtiket.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Commits the editor and the row so tutar_hesapla reads the value just typed.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If GridView1.RowCount > 0 Then
            GridView1.PostEditor()
            dr = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            dr.EndEdit()
            tutar_hesapla()
        End If
    End Sub

    ''' <summary>
    ''' nSatirIndex is a grid row handle; -1 means the focused row.
    ''' </summary>
    Private Sub tutar_hesapla(Optional ByVal nSatirIndex As Integer = -1)
        If GridView1.RowCount > 0 Then
            Dim ptr As DataRow

            If nSatirIndex = -1 Then
                ptr = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            Else
                ptr = GridView1.GetDataRow(nSatirIndex)
            End If

            ' A blank code does nothing: no mapping is written and the price is not refreshed.
            If Trim(ptr("MalinKodu").ToString) <> "" Then

                ' Counts existing mappings first because the update changes nothing when no row
                ' has the key. 0 inserts a new row; otherwise the model of the existing rows is
                ' replaced.
                If KeyCode.sorgula_nStokID("SET TRANSACTION ISOLATION LEVEL READ UNCOMMITTED" + "  Select COUNT(*) from tbEFaturaKodlama Where sKodu = '" + SqlMetin(ptr("MalinAdi")) + "|" + SqlMetin(ptr("MalinCinsi")) + "' and sVergiNo = '" + SqlMetin(userName) + "' ") = 0 Then
                    tbEFaturaKodlama_kaydet_yeni(userName, ptr("MalinAdi").ToString + "|" + ptr("MalinCinsi").ToString, ptr("MalinKodu").ToString)
                Else
                    tbEFaturaKodlama_kaydet_duzelt(userName, ptr("MalinAdi").ToString + "|" + ptr("MalinCinsi").ToString, ptr("MalinKodu").ToString)
                End If

                ' Refreshes the price from the stock price table the same way sorgula does.
                ptr("MalinSatisFiyati") = KeyCode.sorgula_decimal("SET TRANSACTION ISOLATION LEVEL READ UNCOMMITTED " + " Select lFiyat from tbStokFiyati Where sFiyatTipi = '" + SqlMetin(KeyCode.sFiyat1) + "' and nStokID IN (Select nStokID from tbStok Where sKodu = '" + SqlMetin(ptr("MalinKodu")) + "') ")

            End If
        End If
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value stays inside a SQL literal: ab'c becomes ab''c.
    ''' Nothing and DBNull both turn into an empty string.
    ''' </summary>
    Private Function SqlMetin(ByVal deger As Object) As String
        Return Convert.ToString(deger).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Inserts a mapping row from key to model. The text passes through KeyCode.sorgu_query before
    ''' it runs.
    ''' </summary>
    Private Sub tbEFaturaKodlama_kaydet_yeni(ByVal sVergiNo As String, ByVal sKodu As String, ByVal sModel As String)
        Dim command As New OleDb.OleDbCommand
        Dim connect As New OleDb.OleDbConnection

        command.Connection = connect
        connect.ConnectionString = KeyCode.connection

        ' A timeout of 0 lets the command wait without a time limit.
        command.CommandTimeout = 0

        ' The connection is new, so it is always closed here and is opened each time.
        If connect.State = ConnectionState.Closed Then connect.Open()
        ' SET DATEFORMAT DMY and the isolation level run in the same batch as the insert.
        command.CommandText = KeyCode.sorgu_query("SET DATEFORMAT DMY SET TRANSACTION ISOLATION LEVEL READ UNCOMMITTED INSERT INTO tbEFaturaKodlama                       (sVergiNo, sKodu, sModel) VALUES     ('" + SqlMetin(sVergiNo) + "', '" + SqlMetin(sKodu) + "', '" + SqlMetin(sModel) + "')")
        Try
            command.ExecuteNonQuery()
        Finally
            connect.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sets sModel on every row with the given sVergiNo and sKodu; with no matching row nothing
    ''' changes.
    ''' </summary>
    Private Sub tbEFaturaKodlama_kaydet_duzelt(ByVal sVergiNo As String, ByVal sKodu As String, ByVal sModel As String)
        Dim command As New OleDb.OleDbCommand
        Dim connect As New OleDb.OleDbConnection

        command.Connection = connect
        connect.ConnectionString = KeyCode.connection

        command.CommandTimeout = 0

        If connect.State = ConnectionState.Closed Then connect.Open()
        command.CommandText = KeyCode.sorgu_query("SET DATEFORMAT DMY SET TRANSACTION ISOLATION LEVEL READ UNCOMMITTED UPDATE    tbEFaturaKodlama SET               sModel = '" + SqlMetin(sModel) + "' Where sVergiNo = '" + SqlMetin(sVergiNo) + "' and sKodu = '" + SqlMetin(sKodu) + "'")
        Try
            command.ExecuteNonQuery()
        Finally
            connect.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every row with the given sVergiNo and sKodu; the connection is closed in Finally as
    ''' in the other two writers.
    ''' </summary>
    Private Sub tbEFaturaKodlama_kaydet_sil(ByVal sVergiNo As String, ByVal sKodu As String, ByVal sModel As String)
        Dim command As New OleDb.OleDbCommand
        Dim connect As New OleDb.OleDbConnection

        command.Connection = connect
        connect.ConnectionString = KeyCode.connection

        command.CommandTimeout = 0

        If connect.State = ConnectionState.Closed Then connect.Open()
        command.CommandText = KeyCode.sorgu_query("SET DATEFORMAT DMY SET TRANSACTION ISOLATION LEVEL READ UNCOMMITTED DELETE FROM tbEFaturaKodlama Where sVergiNo = '" + SqlMetin(sVergiNo) + "' and sKodu = '" + SqlMetin(sKodu) + "'")
        Try
            command.ExecuteNonQuery()
        Finally
            connect.Close()
        End Try
    End Sub

End Class
