''' <summary>The screens that query the market registry (jobs 3 to 6, 8, 13 and 14), against its stand-in.</summary>
Public Class RegistryTests
    ''' <summary>
    ''' Plate 07ABC07 with document A-1 returns two künyeler, DOMATES first.
    ''' </summary>
    <Fact>
    Public Sub TopluKunyeListsTheKunyelerOfAPlateAndDocument()
        Using main = SignedIn()
            Use(Of TopluKunyePresenter)(main.btnTopluKunye, Sub(f)
                                                         ' Box finds controls by name through all nesting
                                                         ' levels and takes the first match, so these names
                                                         ' must exist on the form or indexing the empty
                                                         ' result throws.
                                                         Box(f, "txtPlakaNo").Text = "07ABC07"
                                                         Box(f, "txtBelgeNo").Text = "A-1"
                                                         f.btnSorgula.PerformClick()
                                                         Dim grid = DirectCast(Box(f, "dataGridView1"), DataGridView)
                                                         Assert.Equal(2, grid.Rows.Count)
                                                         ' Cells are read by column name, so renaming that
                                                         ' column breaks this check.
                                                         Assert.Equal("DOMATES", grid.Rows(0).Cells("malinAdiDataGridViewTextBoxColumn").Value)
                                                         ' Entegre Et answers with a message box only, whose
                                                         ' text Message returns after closing it.
                                                         Assert.Equal("Hazır Değil", Message(f.btnEntegreEt))
                                                     End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Refusals surface as the service's error code and message in one box, formatted as 'Hata Kodu
    ''' : n, Hata Mesajı : text'.
    ''' </summary>
    <Fact>
    Public Sub TopluKunyeShowsWrongCredentialsAndRefusedQueries()
        Using main = SignedIn()
            Use(Of TopluKunyePresenter)(main.btnTopluKunye, Sub(f)
                                                         ' Whitespace-only plate and document count as empty,
                                                         ' and the query is refused with code 3.
                                                         Box(f, "txtPlakaNo").Text = " "
                                                         Box(f, "txtBelgeNo").Text = " "
                                                         Assert.Equal("Hata Kodu : 3, Hata Mesajı : Plaka veya belge numarası giriniz.", Message(f.btnSorgula))
                                                     End Sub)
            ' The password is changed on the main window after Bağlan; the next TopluKunye screen
            ' gets code 11, so the credentials reach the query from that text box, not only from
            ' the registry.
            main.textBoxPassword.Text = "Yanlis"
            Use(Of TopluKunyePresenter)(main.btnTopluKunye, Sub(f)
                                                         Box(f, "txtPlakaNo").Text = "07ABC07"
                                                         Assert.Equal("Hata Kodu : 11, Hata Mesajı : Lütfen Girdiğiniz Kullanıcı Bilgilerini Kontrol Ediniz.", Message(f.btnSorgula))
                                                     End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub BildirimSorguOpensWithTheBranchesAndTheStoredPlate()
        ' The plate is stored under HAL before the main window starts, and BildirimSorgu must show
        ' it in txt_sPlakaNo when it opens.
        Settings("HAL").SetValue("sPlakaNo", "34PLK34")
        Using main = SignedIn()
            Use(Of BildirimSorguPresenter)(main.btnBildirimSorgula, Sub(f)
                                                                       ' The list begins with the Seçiniz entry, then each
                                                                       ' branch in the order received; a branch is compared
                                                                       ' by Adres where it has one and by SubeAdi
                                                                       ' otherwise.
                                                                       Assert.Equal({"Seçiniz", "KADIKOY MERKEZ DEPO", "MODA SUBESI", "BESIKTAS SUBESI", "KADIKOY SUBESI"}, f.sec_Sube.Items.Cast(Of GenelServiceReference.SubeDTO).Select(Function(s) If(s.Adres, s.SubeAdi)))
                                                                       Assert.Equal("34PLK34", f.txt_sPlakaNo.Text)
                                                                   End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' One screen serves five queries, each changing a single filter, so every step depends on the
    ''' filter values the one before left.
    ''' </summary>
    <Fact>
    Public Sub SorgulaTakesUniqueIdOverKunyeNoOverTheDateRange()
        Using main = SignedIn()
            Use(Of BildirimSorguPresenter)(main.btnBildirimSorgula, Sub(f)
                                                                       ' Reads the künye numbers from the bound DataTable
                                                                       ' in row order, untouched by any filter on the grid
                                                                       ' view.
                                                                       Dim kunyeler = Function() CType(f.GridControl1.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CLng(r("KunyeNo"))).ToArray()
                                                                       ' With both a unique id and a künye number filled,
                                                                       ' only the unique id's künye comes back.
                                                                       f.txtUniqueId.Text = "U-2026000002"
                                                                       f.nmKunyeNo.Value = 2026000001
                                                                       f.btnSorgula.PerformClick()
                                                                       Assert.Equal({2026000002L}, kunyeler())
                                                                       ' Clearing the unique id lets the künye number
                                                                       ' decide.
                                                                       f.txtUniqueId.Text = ""
                                                                       f.btnSorgula.PerformClick()
                                                                       Assert.Equal({2026000001L}, kunyeler())
                                                                       ' With the künye number at 0 and that check box
                                                                       ' ticked, the two künyeler it admits come back.
                                                                       f.nmKunyeNo.Value = 0
                                                                       f.chkKalanMiktariSifirdanBuyukOlanlar.Checked = True
                                                                       f.btnSorgula.PerformClick()
                                                                       Assert.Equal({2026000001L, 2026000002L}, kunyeler())
                                                                       f.chkKalanMiktariSifirdanBuyukOlanlar.Checked = False
                                                                       ' With the check box off and the start date five
                                                                       ' days back, all four künyeler come back, in that
                                                                       ' order.
                                                                       f.dtBaslangicTarihi.Value = Date.Today.AddDays(-5)
                                                                       f.btnSorgula.PerformClick()
                                                                       Assert.Equal({2026000001L, 2026000002L, 2026000003L, 2026000004L}, kunyeler())
                                                                       ' One Double column a branch; the IsyeriTuru 19 branches are shown with their address.
                                                                       Assert.Equal(GetType(Double), CType(f.GridControl1.DataSource, DataTable).Columns("101").DataType)
                                                                       Assert.Equal("MODA SUBESI", f.GridView1.Columns("101").Caption)
                                                                       ' Columns returns Nothing for an unknown key instead
                                                                       ' of throwing, which is how the absence of column
                                                                       ' 100 is detected.
                                                                       Assert.Null(f.GridView1.Columns("100"))
                                                                   End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Index 1 and a query with default filters give two rows; the view is filtered as soon as a
    ''' branch is chosen, with no new query.
    ''' </summary>
    <Fact>
    Public Sub SubeFilterKeepsTheRowsGoingToTheChosenBranch()
        Using main = SignedIn()
            Use(Of BildirimSorguPresenter)(main.btnBildirimSorgula, Sub(f)
                                                                       f.cmbKunyeTuru.SelectedIndex = 1
                                                                       f.btnSorgula.PerformClick()
                                                                       Assert.Equal(2, f.GridView1.RowCount)
                                                                       ' Value 102 keeps just 2026000102.
                                                                       f.sec_Sube.SelectedValue = 102
                                                                       Assert.Equal(1, f.GridView1.RowCount)
                                                                       Assert.Equal(2026000102L, f.GridView1.GetDataRow(0)("KunyeNo"))
                                                                       ' Index 0, the Seçiniz entry, removes the filter and
                                                                       ' both rows return.
                                                                       f.sec_Sube.SelectedIndex = 0
                                                                       Assert.Equal(2, f.GridView1.RowCount)
                                                                   End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Il 34 and Ilce 3401 with plate 07ABC07 give three rows; Ilce 3402 with the same plate gives
    ''' none.
    ''' </summary>
    <Fact>
    Public Sub EtiketListsTheLabelDataOfADestination()
        Using main = SignedIn()
            Use(Of BildirimEtiketPresenter)(main.btnEtiket, Sub(f)
                                                              ' SelectedValue picks entries by value, so both
                                                              ' combo boxes must already hold these codes when
                                                              ' they are set.
                                                              f.cmbIl.SelectedValue = 34
                                                              f.cmbIlce.SelectedValue = 3401
                                                              Box(f, "txtPlakaNo").Text = "07ABC07"
                                                              f.btnSorgula.PerformClick()
                                                              Dim grid = DirectCast(Box(f, "dataGridView1"), DataGridView)
                                                              Assert.Equal(3, grid.Rows.Count)
                                                              ' The first row carries the producer and the
                                                              ' production place, shown as 'ANTALYA / KUMLUCA'.
                                                              Assert.Equal("ALI CIFTCI", grid.Rows(0).Cells("UreticisininAdUnvani").Value)
                                                              Assert.Equal("ANTALYA / KUMLUCA", grid.Rows(0).Cells("UretimYeri").Value)
                                                              f.cmbIlce.SelectedValue = 3402
                                                              ' The second query refills the same grid, so the
                                                              ' reference taken earlier sees the empty result.
                                                              f.btnSorgula.PerformClick()
                                                              Assert.Equal(0, grid.Rows.Count)
                                                          End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub KayitliKisiShowsEachNumberThroughMessagePresenter()
        Using main = SignedIn()
            Use(Of KayitliKisiSorguPresenter)(main.btnKayitliKisiSorgula, Sub(f)
                                                                             ' The answer appears in the MessagePresenter
                                                                             ' window's txtMessage box rather than a message box,
                                                                             ' hence the window name given to Message.
                                                                             Box(f, "txtTcKimlikVergiNolar").Text = "33333333333" & vbNewLine & "44444444444"
                                                                             ' Numbers go in one per line; each gets its own
                                                                             ' answer line ending in a line break, with the sıfat
                                                                             ' codes joined by ', ' and left empty for an
                                                                             ' unregistered number.
                                                                             Assert.Equal("33333333333 : Kayıtlı, Sıfatlar : 2, 3" & vbNewLine & "44444444444 : Kayıtlı Değil, Sıfatlar : " & vbNewLine, Message(f.btnSorgula, "MessagePresenter"))
                                                                             Box(f, "txtTcKimlikVergiNolar").Text = ""
                                                                             ' An empty list is refused with code 2 in the same
                                                                             ' window.
                                                                             Assert.Equal("Hata Kodu : 2, Hata Mesajı : En az bir TC Kimlik / Vergi No giriniz.", Message(f.btnSorgula, "MessagePresenter"))
                                                                         End Sub)
        End Using
    End Sub

    ''' <summary>Reads a contract from the service's XML and writes it out again as it would be sent back.</summary>
    Private Function Resend(contract As Type, xml As String, ByRef received As Object) As String
        ' One serializer reads and writes, so anything kept on the object during reading is
        ' written out the same way.
        Dim serializer As New Runtime.Serialization.DataContractSerializer(contract)
        ' received is handed back ByRef so the caller can inspect or change the object that was
        ' read.
        received = serializer.ReadObject(System.Xml.XmlReader.Create(New IO.StringReader(xml)))
        Dim written As New IO.StringWriter
        ' Disposing the writer flushes it; reading written before that could give incomplete XML.
        Using writer = System.Xml.XmlWriter.Create(written)
            serializer.WriteObject(writer, received)
        End Using
        Return written.ToString
    End Function

    <Fact>
    Public Sub ContractsKeepUnknownElementsReportChangesAndReadPricesUnderAnyCulture()
        ' Five contracts from both service references; each must survive a read and write with an
        ' element it doesn't declare.
        For Each contract In {GetType(BildirimServiceReference.BildirimTurleriIstek), GetType(BildirimServiceReference.ErrorModel), GetType(GenelServiceReference.IllerIstek), GetType(GenelServiceReference.ErrorModel), GetType(GenelServiceReference.IllerCevap)}
            ' Its Name and Namespace give the root element the serializer expects, so the XML is
            ' built to match.
            Dim name = CType(contract.GetCustomAttributes(GetType(Runtime.Serialization.DataContractAttribute), False)(0), Runtime.Serialization.DataContractAttribute)
            Dim received As Object = Nothing
            ' None of these contracts declares Yeni, so it reaches the output only if the contract
            ' keeps unknown data on reading; the namespace declaration the writer adds is removed
            ' so the plain element text can be matched.
            Assert.Contains("<Yeni>7</Yeni>", Resend(contract, String.Format("<{0} xmlns=""{1}""><Yeni>7</Yeni></{0}>", name.Name, name.Namespace), received).Replace(" xmlns=""" & name.Namespace & """", ""))
            ' A grid bound to the replies sees a changed value.
            If contract.GetProperty("HataKodu") IsNot Nothing Then
                ' The BindingList type is built with reflection because the contract type is known
                ' only at run time.
                Dim bound = CType(Activator.CreateInstance(GetType(ComponentModel.BindingList(Of )).MakeGenericType(contract)), ComponentModel.IBindingList)
                bound.Add(received)
                Dim changes = 0
                ' A BindingList raises ItemChanged when an item's PropertyChanged fires, so a
                ' count of exactly one means setting HataKodu raises it once.
                AddHandler bound.ListChanged, Sub(sender, e) If e.ListChangedType = ComponentModel.ListChangedType.ItemChanged Then changes += 1
                ' Late bound, since received is typed Object.
                received.HataKodu = 5
                Assert.Equal(1, changes)
            End If
        Next

        ' A price read from a reply under one culture keeps its value under another.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Dim etiket As Object = Nothing
        Try
            ' tr-TR uses ',' as the decimal separator while the XML uses '.', so reading under it
            ' checks that prices are not parsed through the current culture.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("tr-TR")
            Resend(GetType(BildirimServiceReference.BildirimEtiketDTO), "<BildirimEtiketDTO xmlns=""http://schemas.datacontract.org/2004/07/ELVEDOR.JALTAZO.Bildirim.Model""><MalinEskiFiyati>14.25</MalinEskiFiyati><MalinSatisFiyati>12.5</MalinSatisFiyati></BildirimEtiketDTO>", etiket)
            ' Switching to the invariant culture before CDec keeps the conversion in the assertion
            ' from depending on tr-TR.
            Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
            Assert.Equal({14.25D, 12.5D}, {CDec(etiket.MalinEskiFiyati), CDec(etiket.MalinSatisFiyati)})
        Finally
            ' Restored in Finally so tests that run later on the same thread keep their culture
            ' even when an assertion fails.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub
End Class
