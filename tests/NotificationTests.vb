''' <summary>
''' Dağıt, Bildirim Yap, Nihai Tüketim codes and prices, code edits and the label preview (jobs 7
''' and 9 to 12), against both stand-ins. The künyeler recorded from belong to the registry
''' stand-in's second user, so that the other tests' queries stay as they are.
''' </summary>
Public Class NotificationTests
    ''' <summary>
    ''' Signs in with the 55555555555 credentials, which SignedIn writes to the HAL key before
    ''' pressing Bağlan; each test below that presses Dağıt or Bildirim Yap opens the screen through
    ''' this instead of the default user.
    ''' </summary>
    Private Function Owner() As WSBildirim
        Return SignedIn("55555555555", "Sifre5", "Kod5")
    End Function

    ''' <summary>
    ''' Sets the künye number and presses Sorgula; a non-zero number narrows the grid to that künye,
    ''' while 0 leaves it out so the other filters decide which rows come back.
    ''' </summary>
    Private Sub Query(f As BildirimSorguPresenter, kunyeNo As Long)
        f.nmKunyeNo.Value = kunyeNo
        f.btnSorgula.PerformClick()
    End Sub

    ''' <summary>Types a value into a grid cell as a user does; what the edit threw fails the test.</summary>
    Private Sub Edit(grid As DataGridView, column As String, text As String)
        ' Holds the exception DataGridView passes to DataError when a typed value can't be
        ' committed; it stays Nothing when the edit goes through.
        Dim failure As Exception = Nothing
        Dim onError As DataGridViewDataErrorEventHandler = Sub(sender, e) failure = e.Exception
        AddHandler grid.DataError, onError
        ' Only the first row is ever edited; making the cell current is what lets BeginEdit open
        ' an editor on it.
        grid.CurrentCell = grid.Rows(0).Cells(column)
        grid.BeginEdit(True)
        ' EditingControl exists only between BeginEdit and EndEdit, so the text has to be set in
        ' this window.
        grid.EditingControl.Text = text
        ' Committing pushes the text into the bound row, which is when the screen's own handlers
        ' react to the change and when DataError can fire.
        grid.EndEdit()
        ' Detached before asserting, so each Edit sees only the errors of its own commit.
        RemoveHandler grid.DataError, onError
        Assert.Null(failure)
    End Sub

    ''' <summary>
    ''' The click before any query must open no message box, since nothing is set up to answer one
    ''' and the test would stall on it.
    ''' </summary>
    <Fact>
    Public Sub DagitSpreadsTheRemainingQuantityAndGivesTheRoundingRemainderToOneBranch()
        Using main = Owner()
            Use(Of BildirimSorguPresenter)(main.btnBildirimSorgula, Sub(f)
                                                                       ' Before a query there is nothing to distribute.
                                                                       f.btnDagit.PerformClick()
                                                                       Query(f, 2026000201)
                                                                       ' Bildirim Yap starts disabled after a query and is
                                                                       ' turned on only by a completed distribution.
                                                                       Assert.False(f.btnBildirimYap.Enabled)
                                                                       ' Replies answers the confirmation with Yes and the
                                                                       ' completion box with OK and returns both texts in
                                                                       ' the order the boxes appeared.
                                                                       Assert.Equal({"Kalan Miktarları Şubelere Dağıtmak İstediğinize Emin misiniz...?", "İşlem Tamamlandı"}, Replies(f.btnDagit, "Yes", "OK"))
                                                                       Dim row = f.GridView1.GetDataRow(0)
                                                                       ' Distribution fills one column for each of branches
                                                                       ' 201, 202 and 203; the remaining 100 comes out as
                                                                       ' 33.333 + 33.334 + 33.333, the 0.001 left over by
                                                                       ' rounding going to the middle branch alone. Values
                                                                       ' are rounded to three places on read so binary
                                                                       ' noise in the Double cells does not fail the
                                                                       ' comparison.
                                                                       Assert.Equal({33.333, 33.334, 33.333}, {"201", "202", "203"}.Select(Function(c) Math.Round(CDbl(row(c)), 3)))
                                                                       Assert.True(f.btnBildirimYap.Enabled)
                                                                   End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Uses künye 2026000202, distributed first so every branch column has a quantity to record.
    ''' </summary>
    <Fact>
    Public Sub BildirimYapNeedsAPlateThenRecordsEachBranchAndQueriesAgain()
        Using main = Owner()
            Use(Of BildirimSorguPresenter)(main.btnBildirimSorgula, Sub(f)
                                                                       Query(f, 2026000202)
                                                                       Replies(f.btnDagit, "Yes", "OK")
                                                                       ' A single space counts as an empty plate, so the
                                                                       ' check trims before testing.
                                                                       f.txt_sPlakaNo.Text = " "
                                                                       ' The refusal is a lone OK box: no confirmation is
                                                                       ' asked and nothing is recorded.
                                                                       Assert.Equal({"Plaka Boş Bırakamazsınız"}, Replies(f.btnBildirimYap, "OK"))
                                                                       f.txt_sPlakaNo.Text = "34PLK55"
                                                                       ' Index 1 is the text of the box that follows Yes,
                                                                       ' the summary of what was recorded.
                                                                       Dim recorded = Replies(f.btnBildirimYap, "Yes", "OK")(1)
                                                                       ' One new künye number per branch gives three
                                                                       ' matches; the pattern leaves the last two digits
                                                                       ' free since the registry hands them out.
                                                                       Assert.Equal(3, Text.RegularExpressions.Regex.Matches(recorded, "bildirimin yeni künye numarası : 20260002\d\d").Count)
                                                                       ' After recording, the screen queries again; a
                                                                       ' KalanMiktar of 0 shows every distributed share was
                                                                       ' recorded against the reference künye.
                                                                       Assert.Equal(0.0, CDbl(f.GridView1.GetDataRow(0)("KalanMiktar")))
                                                                   End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Uses künye 2026000203, whose remaining 60 Dağıt splits as 20 to each of the three branches
    ''' before one share is raised.
    ''' </summary>
    <Fact>
    Public Sub TheRegistryRefusesAnEntryOverTheRemainingQuantity()
        Using main = Owner()
            Use(Of BildirimSorguPresenter)(main.btnBildirimSorgula, Sub(f)
                                                                       Query(f, 2026000203)
                                                                       f.txt_sPlakaNo.Text = "34PLK55"
                                                                       Replies(f.btnDagit, "Yes", "OK")
                                                                       ' 20 + 30 + 20 of the 60 left: the third entry finds 10.
                                                                       Edit(f.GridControl1, "202", "30")
                                                                       ' The summary text is split on line breaks with
                                                                       ' empty lines dropped, giving one line per branch in
                                                                       ' the order they were sent.
                                                                       Dim lines = Replies(f.btnBildirimYap, "Yes", "OK")(1).Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
                                                                       Assert.Equal(3, lines.Length)
                                                                       ' The branch raised to 30 is recorded, bringing the
                                                                       ' total to 20 + 30 = 50 of the 60.
                                                                       Assert.Contains("yeni künye numarası", lines(1))
                                                                       ' The third entry is refused, and the registry's
                                                                       ' error code and message end that branch's line: 60
                                                                       ' − 50 leaves only 10 for a share of 20.
                                                                       Assert.EndsWith("hata Kodu : 5, Hata Mesajı : Referans künyenin kalan miktarı yetersiz. Kalan : 10", lines(2))
                                                                       ' The requery still shows 10 left, so the refused
                                                                       ' share was not deducted.
                                                                       Assert.Equal(10.0, CDbl(f.GridView1.GetDataRow(0)("KalanMiktar")))
                                                                   End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Index 1 of cmbKunyeTuru is the kind these tests name Nihai Tüketim; künye 2026000101's code
    ''' and prices come from the database the sign-in connected to.
    ''' </summary>
    <Fact>
    Public Sub NihaiTuketimTakesCodesAndPricesFromTheDatabase()
        Using main = SignedIn()
            Use(Of BildirimSorguPresenter)(main.btnBildirimSorgula, Sub(f)
                                                                       f.cmbKunyeTuru.SelectedIndex = 1
                                                                       Query(f, 2026000101)
                                                                       Assert.Equal("DOM001", f.GridView1.GetDataRow(0)("MalinKodu"))
                                                                       Assert.Equal(24.9D, CDec(f.GridView1.GetDataRow(0)("MalinSatisFiyati")))
                                                                       ' FormattedValue is what the cell shows, so this
                                                                       ' checks the old price's display text and not only
                                                                       ' the stored value.
                                                                       Assert.Equal("21.5", f.GridControl1.Rows(0).Cells("MalinEskiFiyati").FormattedValue)
                                                                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub EditingACodeSavesTheMappingAndShowsThatCodesPrice()
        Using main = SignedIn()
            Use(Of BildirimSorguPresenter)(main.btnBildirimSorgula, Sub(f)
                                                                       f.cmbKunyeTuru.SelectedIndex = 1
                                                                       Query(f, 2026000102)
                                                                       ' Committing a new MalinKodu looks up that code's
                                                                       ' price and writes it into the row: BIB001 gives
                                                                       ' 39.75.
                                                                       Edit(f.GridControl1, "MalinKodu", "BIB001")
                                                                       Assert.Equal(39.75D, CDec(f.GridView1.GetDataRow(0)("MalinSatisFiyati")))
                                                                       ' A second edit on the same row replaces the first;
                                                                       ' ELM001's price is 18.
                                                                       Edit(f.GridControl1, "MalinKodu", "ELM001")
                                                                       Assert.Equal(18D, CDec(f.GridView1.GetDataRow(0)("MalinSatisFiyati")))
                                                                       ' The mapping is kept in tbEFaturaKodlama under the
                                                                       ' signed-in user's sVergiNo and the product key
                                                                       ' 'BIBER|SIVRI', and holds the last code entered.
                                                                       Assert.Equal("ELM001", KeyCode.sorgula_String("Select sModel from tbEFaturaKodlama Where sVergiNo = '11111111111' and sKodu = 'BIBER|SIVRI'"))
                                                                       ' Exactly one row for that key: the second edit
                                                                       ' updated the mapping instead of adding another.
                                                                       Assert.Equal(1L, KeyCode.sorgula_nStokID("Select COUNT(*) from tbEFaturaKodlama Where sKodu = 'BIBER|SIVRI'"))
                                                                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub EtiketPreviewsALabelOfTheSelectedRowWithItsProducer()
        ' The report file is reached by climbing four folders from the test output folder into
        ' src\Formlar\Etiket, so this depends on where the tests are built.
        Dim report = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "Formlar", "Etiket", "JALTAZO_Etiket.frx"))
        ' Filled by the preview handler with the table shown in the preview's grid.
        Dim labels As DataTable = Nothing
        ' Both watchers are set up before the click that opens the dialog, because WhenShown's
        ' timer runs inside the modal loop the click starts; the preview watcher is added before
        ' Open is pressed for the same reason.
        Dim preview As Action(Of BildirimSorguPresenter) = Sub(f)
                                                               WhenShown("Rapor Seç...", Sub(dialog)
                                                                                              WhenShown("ReportPreview", Sub(shown)
                                                                                                                             ' Copied so the rows outlive the preview window,
                                                                                                                             ' which is closed at once.
                                                                                                                             labels = CType(shown.Controls.OfType(Of DataGridView).First.DataSource, DataTable).Copy
                                                                                                                             shown.Close()
                                                                                                                         End Sub)
                                                                                              Dim all = Descendants(dialog)
                                                                                              ' The report is chosen by writing its full path into
                                                                                              ' the combo box already showing that file name,
                                                                                              ' searched among nested controls since Controls
                                                                                              ' holds only direct children.
                                                                                              all.OfType(Of ComboBox).First(Function(c) c.Text.EndsWith("JALTAZO_Etiket.frx")).Text = report
                                                                                              ' Captions are compared with '&' removed so a
                                                                                              ' mnemonic doesn't stop the match.
                                                                                              all.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                                                                                          End Sub)
                                                               f.btnEtiket.PerformClick()
                                                           End Sub
        Using main = SignedIn()
            Use(Of BildirimSorguPresenter)(main.btnBildirimSorgula, Sub(f)
                                                                       f.cmbKunyeTuru.SelectedIndex = 1
                                                                       ' Before a query there are no labels.
                                                                       preview(f)
                                                                       ' The preview still opens with no künye queried, but
                                                                       ' its table is empty.
                                                                       Assert.Equal(0, labels.Rows.Count)
                                                                       Query(f, 2026000101)
                                                                       preview(f)
                                                                       ' Single also checks that the label table holds
                                                                       ' exactly one row for the queried künye.
                                                                       Dim label = labels.Rows.Cast(Of DataRow).Single
                                                                       Assert.Equal({"2026000101", "DOMATES", "SALKIM", "ALI CIFTCI", "ANTALYA / KUMLUCA", "DOM001"}, {"MalinKunyeNo", "MalinAdi", "MalinCinsAdi", "UreticisininAdUnvani", "UretimYeri", "MalinKodu"}.Select(Function(c) label(c).ToString))
                                                                       ' Under a Şube filter the label is that of the row selected in the filtered grid.
                                                                       Query(f, 0)
                                                                       f.sec_Sube.SelectedValue = 102
                                                                       ' Row 0 of the filtered grid is 2026000102, the
                                                                       ' künye the label must carry.
                                                                       f.GridControl1.Rows(0).Selected = True
                                                                       preview(f)
                                                                       Assert.Equal("2026000102", labels.Rows.Cast(Of DataRow).Single()("MalinKunyeNo").ToString)
                                                                   End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Walks the whole control tree depth first, each control before its children; being lazy, it
    ''' reads the tree as it stands when enumerated.
    ''' </summary>
    Private Function Descendants(control As Control) As IEnumerable(Of Control)
        Return control.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function
End Class
